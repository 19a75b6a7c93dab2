Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Shows the SSL type of the SMTP receive server (set read-only by CMailReseiveSmtpSetting);
    ''' a text editor as UCtlAdminText.
    ''' </summary>
    Public Class UCtlAdminSslTypeText
        Inherits UCtlAdminText
    End Class

End Namespace
