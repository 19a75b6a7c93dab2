' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo
    <Serializable()> Partial Public Class CDeviceGeneralInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceGeneralInfo
            Return CType(DeepCopy(Me), CDeviceGeneralInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CSupportFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSupportFunction
            Return CType(DeepCopy(Me), CSupportFunction)
        End Function
    End Class
End Namespace
