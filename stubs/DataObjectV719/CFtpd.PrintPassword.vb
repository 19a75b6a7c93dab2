' Stands in for part of the maker's DRADEVIO.bt.psa.v4.DataObjectV719 (FTP server settings):
' the FTP print password that plugin 004's FTP admin screen (MfpFtpSetting) edits.
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
    Partial Public Class CFtpd
        Public PrintPassword As String = ""
    End Class
End Namespace
