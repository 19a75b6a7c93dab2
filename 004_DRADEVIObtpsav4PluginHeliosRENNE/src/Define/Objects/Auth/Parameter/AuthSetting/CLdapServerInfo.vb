' Collects the eleven definition items for one LDAP server, including the nested
' CSearchAttributeAuth, and supports copying them and comparing them member by member. Copy fills
' a new instance from each member's own Copy. The typed Equals checks the same eleven members in
' declaration order and ends at the first mismatch. Unlike the search-server settings, this class
' has no LdapUser or VerificationStrength member, so neither affects a copy or a comparison here.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of LdapServerInfo (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CLdapServerInfo
        Public Property ServerAddress As New CDefineItem
        Public Property SslOn As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property SslPortNo As New CDefineItem
        Public Property AuthenticationMethod As New CDefineItem
        Public Property TimeOut As New CDefineItem
        Public Property SearchBase As New CDefineItem
        Public Property SearchBase2 As New CDefineItem
        Public Property SearchBase3 As New CDefineItem
        Public Property SearchAttribute As New CDefineItem
        ''' <summary>
        ''' Copied and compared only through CSearchAttributeAuth's own Copy and Equals, so what
        ''' those methods cover decides how deep this member goes.
        ''' </summary>
        Public Property SearchAttributeAuth As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CSearchAttributeAuth

        Public Function Copy() As CLdapServerInfo
            Dim objCopy As New CLdapServerInfo
            objCopy.ServerAddress = Me.ServerAddress.Copy()
            objCopy.SslOn = Me.SslOn.Copy()
            objCopy.PortNo = Me.PortNo.Copy()
            objCopy.SslPortNo = Me.SslPortNo.Copy()
            objCopy.AuthenticationMethod = Me.AuthenticationMethod.Copy()
            objCopy.TimeOut = Me.TimeOut.Copy()
            objCopy.SearchBase = Me.SearchBase.Copy()
            objCopy.SearchBase2 = Me.SearchBase2.Copy()
            objCopy.SearchBase3 = Me.SearchBase3.Copy()
            objCopy.SearchAttribute = Me.SearchAttribute.Copy()
            objCopy.SearchAttributeAuth = Me.SearchAttributeAuth.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' This is an overload taking CLdapServerInfo; a call with an Object-typed argument goes to
        ''' the inherited Object.Equals instead. Passing Nothing throws on the first member access.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CLdapServerInfo) As Boolean
            If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            If Me.SslOn.Equals(objInfo.SslOn) = False Then Return False
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
            If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then Return False
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.SearchBase.Equals(objInfo.SearchBase) = False Then Return False
            If Me.SearchBase2.Equals(objInfo.SearchBase2) = False Then Return False
            If Me.SearchBase3.Equals(objInfo.SearchBase3) = False Then Return False
            If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then Return False
            If Me.SearchAttributeAuth.Equals(objInfo.SearchAttributeAuth) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
