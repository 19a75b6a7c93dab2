' Holds an AutoInfo item and a Line item. Copy and Equals both cover exactly these two properties.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CCommLine
#Region "メンバ変数"
    Private myAutoInfo As New CDefineItem
    Private myLine As New CDefineItem
#End Region
#Region "プロパティ"
    Public Property AutoInfo() As CDefineItem
      Get
        Return myAutoInfo
      End Get
      Set(ByVal value As CDefineItem)
        myAutoInfo = value
      End Set
    End Property
    Public Property Line() As CDefineItem
      Get
        Return myLine
      End Get
      Set(ByVal value As CDefineItem)
        myLine = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Both items are assigned directly, with no Copy call on them.
    ''' </summary>
    Public Function Copy() As CCommLine
      Dim copyObj As New CCommLine
      copyObj.AutoInfo = Me.AutoInfo
      copyObj.Line = Me.Line
      Return copyObj
    End Function
    ''' <summary>
    ''' AutoInfo is checked first; if it differs, Line is never compared. A Nothing objInfo raises
    ''' an exception on the first property read.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CCommLine) As Boolean
      ' サイレント自動
      If Me.AutoInfo.Equals(objInfo.AutoInfo) = False Then Return False
      ' 使用回線
      If Me.Line.Equals(objInfo.Line) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
