' Wraps a single Enable item so that it can be copied and compared like the other setting groups.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CContentsID
#Region "メンバ変数"
    Private myEnable As New CDefineItem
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
#End Region
    ''' <summary>
    ''' The new object reuses this instance's Enable value directly.
    ''' </summary>
    Public Function Copy() As CContentsID
      Dim copyObj As New CContentsID
      copyObj.Enable = Me.Enable
      Return copyObj
    End Function
    ''' <summary>
    ''' The result is the Enable comparison alone, and objInfo must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CContentsID) As Boolean
      ' Contents ID設定
      If Me.Enable.Equals(objInfo.Enable) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
