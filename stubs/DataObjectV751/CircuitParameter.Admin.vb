' Stand-in for the maker's device data library DRADEVIO.bt.psa.v4.DataObjectV751: the fax circuit's
' VoIP line setting, which plugin 001's fax admin screen (MfpFaxSetting, UCtlAdminVoIPSetting) reads
' and writes, and whether the device offers it.

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    Partial Public Class CCircuitParameter
        Public IsVoIPSettingEnable As Boolean
        Public VoIPSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting()
    End Class
End Namespace
