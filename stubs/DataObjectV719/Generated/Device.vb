' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device
    <Serializable()> Partial Public Class CAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddress
            Return CType(DeepCopy(Me), CAddress)
        End Function
        Public Property AbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
        Public Property GroupAbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbrCollection
        Public Property ProgramKeyCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKeyCollection
    End Class
    <Serializable()> Partial Public Class CAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthentication
            Return CType(DeepCopy(Me), CAuthentication)
        End Function
        Public Property AuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting
        Public Property TrackInfoCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
        Public Property UserInfoCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
    End Class
    <Serializable()> Partial Public Class CDeviceAdminSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceAdminSetting
            Return CType(DeepCopy(Me), CDeviceAdminSetting)
        End Function
        Public Property DeviceDetailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceDetailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceDetailInfo
        Public Property NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting
        Public Property PermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDevicePermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDevicePermanentSetting
    End Class
    <Serializable()> Partial Public Class CDeviceData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceData
            Return CType(DeepCopy(Me), CDeviceData)
        End Function
        Public Property Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAddress
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthentication
        Public Property DeviceAdminSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting
    End Class
    <Serializable()> Partial Public Class CDeviceDetailInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceDetailInfo
            Return CType(DeepCopy(Me), CDeviceDetailInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CNetworkFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFax
            Return CType(DeepCopy(Me), CNetworkFax)
        End Function
    End Class
End Namespace
