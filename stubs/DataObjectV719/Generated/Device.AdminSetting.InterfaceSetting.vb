' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.InterfaceSetting):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.InterfaceSetting
    <Serializable()> Partial Public Class CEthernet
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEthernet
            Return CType(DeepCopy(Me), CEthernet)
        End Function
        Public [Type] As String = ""
    End Class
End Namespace
