' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo
    <Serializable()> Partial Public Class CDeviceGeneralInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public GeneralContact As String = ""
    End Class
    <Serializable()> Partial Public Class CLoadingOption
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BiometricAuthDeviceType As String = ""
        Public BiometricAuthenticationDevice As String = ""
        Public EnableCardType As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardType()
        Public Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd()
        Public InputUnit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInputUnit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInputUnit()
    End Class
    <Serializable()> Partial Public Class CSupportFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AppOption As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAppOptionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAppOptionInfo()
        Public IsAllowIPFilterSetting As Boolean
        Public IsLocalInterfaceKit As Boolean
        Public IsManualStapleFunction As Boolean
        Public IsOfdSupport As Boolean
        Public IsSupportFax As Boolean
        Public IsSupportFax2nd As Boolean
        Public IsSupportFax3rd As Boolean
        Public IsSupportFax4th As Boolean
        Public IsSupportIfax As Boolean
        Public IsSupportScan As Boolean
        Public TouchPanel As String = ""
    End Class
End Namespace
