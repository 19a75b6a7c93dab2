' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
    <Serializable()> Partial Public Class CDeviceNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceNetworkSetting
            Return CType(DeepCopy(Me), CDeviceNetworkSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CDevicePermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevicePermanentSetting
            Return CType(DeepCopy(Me), CDevicePermanentSetting)
        End Function
    End Class
End Namespace
