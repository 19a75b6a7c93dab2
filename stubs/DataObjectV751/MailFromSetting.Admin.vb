' Stand-in for the maker's device data library DRADEVIO.bt.psa.v4.DataObjectV751: a device's mail
' From address starts as the administrator's fixed address (the first of the choices plugin 001's
' SMTP authentication control offers; the control needs one of them selected).

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    Partial Public Class CMailFromSetting
        Public Sub New()
            FromAddressChange = "FixedAdminAddress"
        End Sub
    End Class
End Namespace
