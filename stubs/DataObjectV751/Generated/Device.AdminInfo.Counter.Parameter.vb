' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter
    <Serializable()> Partial Public Class CBySizeCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Count As String = ""
        Public PaperType As String = ""
        Public SizeCode As String = ""
    End Class
    <Serializable()> Partial Public Class CBySizeCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
End Namespace
