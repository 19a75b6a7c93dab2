' Define tree of the e-mail send (SMTP) authentication items the admin SMTP authentication control
' reads (UCtlAdminSmtpAuthSetting.InitControl), in the style of DefineObjects.vb: each member a
' CDefineItem or a node.

Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
    Public Class CAuthentication
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PopBeforeSmtpSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CSmtpAuthSetting
        Public Property OauthSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.COauthSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.COauthSetting
    End Class
    Public Class CSmtpAuthSetting
        Public Property User As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Password As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Realm As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MailFromSetting As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CMailFromSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend.CMailFromSetting
    End Class
    Public Class CMailFromSetting
        Public Property Type As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MailFromAddress As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property FromAddressChange As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
    Public Class COauthSetting
        Public Property OAuthProviderType As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ClientID As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AuthorizationURLBase As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AccessTokenAcquisitionURL As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AccessScope As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property EnableTokenAutoDelete As Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem = New Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace
