' Groups the User, Password and DomainName definition items and gives Copy and a typed Equals that
' cover all three. The search-server, print-easy and server-group settings reuse it for their
' LdapUser member.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of LdapUser (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CLdapUser
        Public Property User As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property DomainName As New CDefineItem

        Public Function Copy() As CLdapUser
            Dim objCopy As New CLdapUser
            objCopy.User = Me.User.Copy()
            objCopy.Password = Me.Password.Copy()
            objCopy.DomainName = Me.DomainName.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Compares User, then Password, then DomainName; a mismatch in User skips the other two
        ''' checks.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CLdapUser) As Boolean
            If Me.User.Equals(objInfo.User) = False Then Return False
            If Me.Password.Equals(objInfo.Password) = False Then Return False
            If Me.DomainName.Equals(objInfo.DomainName) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
