' Holds five definition items for authorization settings, each a separate CDefineItem created by
' its property initializer. Copy builds a new instance and swaps in each item's Copy. Equals
' compares the five in declared order and stops at the first mismatch, so both methods must name
' the same members.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of AuthorizeSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAuthorizeSetting
        Public Property EnableAuthority As New CDefineItem
        Public Property ChangeAuthorizePassword As New CDefineItem
        Public Property PermitPrintLevel As New CDefineItem
        Public Property PermitChangeLevel As New CDefineItem
        Public Property ExtractImage As New CDefineItem

        Public Function Copy() As CAuthorizeSetting
            Dim objCopy As New CAuthorizeSetting
            objCopy.EnableAuthority = Me.EnableAuthority.Copy()
            objCopy.ChangeAuthorizePassword = Me.ChangeAuthorizePassword.Copy()
            objCopy.PermitPrintLevel = Me.PermitPrintLevel.Copy()
            objCopy.PermitChangeLevel = Me.PermitChangeLevel.Copy()
            objCopy.ExtractImage = Me.ExtractImage.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Returns True only when all five items compare equal. Passing Nothing throws at the first
        ''' member access.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthorizeSetting) As Boolean
            If Me.EnableAuthority.Equals(objInfo.EnableAuthority) = False Then Return False
            If Me.ChangeAuthorizePassword.Equals(objInfo.ChangeAuthorizePassword) = False Then Return False
            If Me.PermitPrintLevel.Equals(objInfo.PermitPrintLevel) = False Then Return False
            If Me.PermitChangeLevel.Equals(objInfo.PermitChangeLevel) = False Then Return False
            If Me.ExtractImage.Equals(objInfo.ExtractImage) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
