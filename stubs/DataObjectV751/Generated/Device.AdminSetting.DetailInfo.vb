' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo
    <Serializable()> Partial Public Class CDeviceGeneralInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property GeneralContact As String = ""
    End Class
    <Serializable()> Partial Public Class CLoadingOption
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BiometricAuthDeviceType As String = ""
        Public Property BiometricAuthenticationDevice As String = ""
        Public Property EnableCardType As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType()
        Public Property Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd()
        Public Property InputUnit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInputUnit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInputUnit()
    End Class
    <Serializable()> Partial Public Class CSupportFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AppOption As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAppOptionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAppOptionInfo()
        Public Property IsAllowIPFilterSetting As Boolean
        Public Property IsLocalInterfaceKit As Boolean
        Public Property IsManualStapleFunction As Boolean
        Public Property IsOfdSupport As Boolean
        Public Property IsSupportFax As Boolean
        Public Property IsSupportFax2nd As Boolean
        Public Property IsSupportFax3rd As Boolean
        Public Property IsSupportFax4th As Boolean
        Public Property IsSupportIfax As Boolean
        Public Property IsSupportScan As Boolean
        Public Property TouchPanel As String = ""
    End Class
End Namespace
