' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
    <Serializable()> Partial Public Class CAddressInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressInfo
            Return CType(DeepCopy(Me), CAddressInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CProgramPageName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramPageName
            Return CType(DeepCopy(Me), CProgramPageName)
        End Function
    End Class
    <Serializable()> Partial Public Class CProgramPageNameList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProgramPageNameList
            Return CType(DeepCopy(Me), CProgramPageNameList)
        End Function
    End Class
End Namespace
