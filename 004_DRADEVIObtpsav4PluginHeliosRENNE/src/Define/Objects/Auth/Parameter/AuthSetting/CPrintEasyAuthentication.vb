' Defines the PrintEasyAuthentication group as an outer holder whose only member is a
' server-settings object, together with that server-settings class of fourteen definition items.
' Copying or comparing the outer object delegates straight to CPrintEasyAuthServerSetting. That
' class copies or compares its fourteen members in declaration order and hands LdapUser to
' CLdapUser. Its members match those of CAuthDataSearchServerSetting except that UserNameAttribute
' and GetUserName are absent. The two classes share no code, so changing a common item in one
' leaves the other as it was.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Definition items of PrintEasyAuthentication (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CPrintEasyAuthentication
        ''' <summary>
        ''' Starts as a new server-settings instance, so Copy and Equals on the outer object can
        ''' call it without a Nothing check.
        ''' </summary>
        Public Property ServerSetting As New CPrintEasyAuthServerSetting


        Public Function Copy() As CPrintEasyAuthentication
            Dim objCopy As New CPrintEasyAuthentication
            objCopy.ServerSetting = Me.ServerSetting.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' The outer comparison is True exactly when CPrintEasyAuthServerSetting.Equals finds all
        ''' fourteen members equal.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CPrintEasyAuthentication) As Boolean
            If Me.ServerSetting.Equals(objInfo.ServerSetting) = False Then Return False
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Definition items of the PrintEasyAuthentication ServerSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CPrintEasyAuthServerSetting
        Public Property TimeOut As New CDefineItem
        Public Property ServerAddress As New CDefineItem
        Public Property SearchBase As New CDefineItem
        Public Property SearchBase2 As New CDefineItem
        Public Property SearchBase3 As New CDefineItem
        Public Property SearchAttribute As New CDefineItem
        Public Property SslPortNo As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property SslOn As New CDefineItem
        Public Property VerificationStrength As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CVerificationStrength
        Public Property AuthenticationMethod As New CDefineItem
        Public Property LdapUser As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.Parameter.AuthSetting.CLdapUser
        Public Property Referral As New CDefineItem
        Public Property SynchronizedServer As New CDefineItem

        Public Function Copy() As CPrintEasyAuthServerSetting
            ' Each of the fourteen defaults created here is replaced before the instance is
            ' returned.
            Dim objCopy As New CPrintEasyAuthServerSetting
            objCopy.TimeOut = Me.TimeOut.Copy()
            objCopy.ServerAddress = Me.ServerAddress.Copy()
            objCopy.SearchBase = Me.SearchBase.Copy()
            objCopy.SearchBase2 = Me.SearchBase2.Copy()
            objCopy.SearchBase3 = Me.SearchBase3.Copy()
            objCopy.SearchAttribute = Me.SearchAttribute.Copy()
            objCopy.SslPortNo = Me.SslPortNo.Copy()
            objCopy.PortNo = Me.PortNo.Copy()
            objCopy.SslOn = Me.SslOn.Copy()
            objCopy.VerificationStrength = Me.VerificationStrength.Copy()
            objCopy.AuthenticationMethod = Me.AuthenticationMethod.Copy()
            objCopy.LdapUser = Me.LdapUser.Copy()
            objCopy.Referral = Me.Referral.Copy()
            objCopy.SynchronizedServer = Me.SynchronizedServer.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Stops at the first unequal member. For example, settings that differ in PortNo and
        ''' Referral return False at PortNo, the eighth check, and Referral is never compared.
        ''' objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CPrintEasyAuthServerSetting) As Boolean
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.ServerAddress.Equals(objInfo.ServerAddress) = False Then Return False
            If Me.SearchBase.Equals(objInfo.SearchBase) = False Then Return False
            If Me.SearchBase2.Equals(objInfo.SearchBase2) = False Then Return False
            If Me.SearchBase3.Equals(objInfo.SearchBase3) = False Then Return False
            If Me.SearchAttribute.Equals(objInfo.SearchAttribute) = False Then Return False
            If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            If Me.SslOn.Equals(objInfo.SslOn) = False Then Return False
            If Me.VerificationStrength.Equals(objInfo.VerificationStrength) = False Then Return False
            If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then Return False
            ' Resolves to CLdapUser.Equals from the CLdapUser class.
            If Me.LdapUser.Equals(objInfo.LdapUser) = False Then Return False
            If Me.Referral.Equals(objInfo.Referral) = False Then Return False
            If Me.SynchronizedServer.Equals(objInfo.SynchronizedServer) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
