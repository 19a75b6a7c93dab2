Namespace Define.Objects.Auth.Parameter.AuthSetting

    Partial Public Class CActiveDirectoryInfo
        ''' <summary>
        ''' The SPNEGO authentication server name the Active Directory edit dialog checks. Like the
        ''' other items of this holder it comes from the definition file; Copy and Equals leave it
        ''' out, so a copy holds a fresh item.
        ''' </summary>
        Public Property SPNEGOAuthServerName As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    End Class
End Namespace
