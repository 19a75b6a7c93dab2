' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting
    <Serializable()> Partial Public Class CDevicePermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthDeviceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CAuthDeviceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CAuthDeviceSetting()
        Public Box As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CBoxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CBoxSetting()
        Public CommonPaperHandling As String = ""
        Public DateTimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CDateTimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CDateTimeSetting()
        Public Fax As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CPermanentFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CPermanentFax()
        Public Ifax As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CIfax = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CIfax()
        Public NetworkFaxPermanentInf As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkFaxPermanentInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkFaxPermanentInf()
        Public OperationLevel As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.COperationLevel = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.COperationLevel()
        Public Panel As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPanel = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPanel()
        Public Power As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPower()
        Public ReferLicenceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CReferLicenceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CReferLicenceSetting()
        Public Scan As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScan = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScan()
        Public Security As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSecurity = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSecurity()
        Public SystemPermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSystemPermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSystemPermanentSetting()
        Public Tsi As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi()
        Public WeeklyTimer As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CWeeklyTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CWeeklyTimer()
        Public WorkingDaySetting As String = ""
    End Class
End Namespace
