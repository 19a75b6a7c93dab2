' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719
    <Serializable()> Partial Public Class CDevice
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevice
            Return CType(DeepCopy(Me), CDevice)
        End Function
        Public Property DeviceData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB01 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB01VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB02 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB02VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataVLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property IsA4Device As Boolean
        Public Property IsMonoMachine As Boolean
        Public Property SysObjectId As String = ""
    End Class
End Namespace
