' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box
    <Serializable()> Partial Public Class CBoxAttribute
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Attribute As String = ""
    End Class
    <Serializable()> Partial Public Class CBoxInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BoxID As String = ""
        Public ComInf As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CComInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CComInf()
        Public CreateInf As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CCreateInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CCreateInf()
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public IsGenFormatAutoCnv As Boolean
        Public IsSmbEncryption As Boolean
        Public ServerName As String = ""
        Public TrackID As String = ""
    End Class
    <Serializable()> Partial Public Class CComInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BoxAttribute As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxAttribute()
        Public BoxName As String = ""
    End Class
    <Serializable()> Partial Public Class CCreateInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CUserBoxList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
End Namespace
