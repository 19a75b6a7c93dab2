' Describes the SMTP mail-receive definition items and keeps authentication in a nested
' CAuthentication holder that has its own Copy and Equals. The outer Copy and Equals cover nine
' members in declaration order and pass the Authentication member to the nested class. The nested
' class in turn covers Type, the SMTP auth setting list and the authentication method. Equals on
' either level returns at the first unequal member.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of MailReceiveSmtp (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CMailReceiveSmtp
        Public Property Enable As New CDefineItem
        Public Property SslType As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property SslPortNo As New CDefineItem
        Public Property TimeOut As New CDefineItem
        ''' <summary>
        ''' Resolves to the nested CAuthentication class declared below, because a nested type name
        ''' takes precedence inside its containing class.
        ''' </summary>
        Public Property Authentication As New CAuthentication
        Public Property DomainFilter As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainFilter
        Public Property DsnResult As New CDefineItem
        Public Property MaxConnectCount As New CDefineItem

        ''' <summary>
        ''' Definition items of Authentication (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CAuthentication
            Public Property Type As New CDefineItem
            ''' <summary>
            ''' The setting list and the method holder take part only through their own Copy and
            ''' Equals methods.
            ''' </summary>
            Public Property SmtpAuthSettingList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CSmtpAuthSettingList
            Public Property AuthenticationMethod As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp.CAuthenticationMethod

            Public Function Copy() As CAuthentication
                Dim objCopy As New CAuthentication
                objCopy.Type = Me.Type.Copy()
                objCopy.SmtpAuthSettingList = Me.SmtpAuthSettingList.Copy()
                objCopy.AuthenticationMethod = Me.AuthenticationMethod.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Type is compared first, so a difference there skips both nested holders. objInfo
            ''' must not be Nothing.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CAuthentication) As Boolean
                If Me.Type.Equals(objInfo.Type) = False Then Return False
                If Me.SmtpAuthSettingList.Equals(objInfo.SmtpAuthSettingList) = False Then Return False
                If Me.AuthenticationMethod.Equals(objInfo.AuthenticationMethod) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Copies the nine members and passes Authentication through CAuthentication.Copy, so the
        ''' copy gets a newly created nested holder rather than the source's instance.
        ''' </summary>
        Public Function Copy() As CMailReceiveSmtp
            Dim objCopy As New CMailReceiveSmtp
            objCopy.Enable = Me.Enable.Copy()
            objCopy.SslType = Me.SslType.Copy()
            objCopy.PortNo = Me.PortNo.Copy()
            objCopy.SslPortNo = Me.SslPortNo.Copy()
            objCopy.TimeOut = Me.TimeOut.Copy()
            objCopy.Authentication = Me.Authentication.Copy()
            objCopy.DomainFilter = Me.DomainFilter.Copy()
            objCopy.DsnResult = Me.DsnResult.Copy()
            objCopy.MaxConnectCount = Me.MaxConnectCount.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: settings with different DomainFilter holders return False at the seventh check.
        ''' By then Authentication.Equals has already found all three nested members equal.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CMailReceiveSmtp) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.SslType.Equals(objInfo.SslType) = False Then Return False
            If Me.PortNo.Equals(objInfo.PortNo) = False Then Return False
            If Me.SslPortNo.Equals(objInfo.SslPortNo) = False Then Return False
            If Me.TimeOut.Equals(objInfo.TimeOut) = False Then Return False
            If Me.Authentication.Equals(objInfo.Authentication) = False Then Return False
            If Me.DomainFilter.Equals(objInfo.DomainFilter) = False Then Return False
            If Me.DsnResult.Equals(objInfo.DsnResult) = False Then Return False
            If Me.MaxConnectCount.Equals(objInfo.MaxConnectCount) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
