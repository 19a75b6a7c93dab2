' Holds chapter settings: an enable flag, a copy flag, a paper source item and a page list. Copy
' gives the new object its own CPageList through CPageList.Copy and reuses the three CDefineItem
' values. Equals checks all four properties in declaration order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CChapter
#Region "メンバ変数"
    Private myEnable As New CDefineItem
    ''' <summary>
    ''' Exposed as the property CopyInfo, because a property named Copy could not coexist with the
    ''' Copy function in this class.
    ''' </summary>
    Private myCopy As New CDefineItem
    Private myPaperSource As New CDefineItem
    Private myPageList As New CPageList
#End Region
#Region "プロパティ"
    Public Property Enable() As CDefineItem
      Get
        Return myEnable
      End Get
      Set(ByVal value As CDefineItem)
        myEnable = value
      End Set
    End Property
    Public Property CopyInfo() As CDefineItem
      Get
        Return myCopy
      End Get
      Set(ByVal value As CDefineItem)
        myCopy = value
      End Set
    End Property
    Public Property PaperSource() As CDefineItem
      Get
        Return myPaperSource
      End Get
      Set(ByVal value As CDefineItem)
        myPaperSource = value
      End Set
    End Property
    Public Property PageList() As CPageList
      Get
        Return myPageList
      End Get
      Set(ByVal value As CPageList)
        myPageList = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' The page list is the only member that is duplicated; the three CDefineItem properties are
    ''' assigned directly.
    ''' </summary>
    Public Function Copy() As CChapter
      Dim copyObj As New CChapter
      copyObj.Enable = Me.Enable
      copyObj.CopyInfo = Me.CopyInfo
      copyObj.PaperSource = Me.PaperSource
      copyObj.PageList = Me.PageList.Copy()
      Return copyObj
    End Function
    ''' <summary>
    ''' Returns False at the first property that differs, so the page lists are compared only when
    ''' the three CDefineItem values already match.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CChapter) As Boolean

      ' チャプター設定
      If Me.Enable.Equals(objInfo.Enable) = False Then Return False
      ' チャプターコピーするかどうか
      If Me.CopyInfo.Equals(objInfo.CopyInfo) = False Then Return False
      ' チャプターコピー時の用紙種類
      If Me.PaperSource.Equals(objInfo.PaperSource) = False Then Return False
      ' チャプターリスト
      If Me.PageList.Equals(objInfo.PageList) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
