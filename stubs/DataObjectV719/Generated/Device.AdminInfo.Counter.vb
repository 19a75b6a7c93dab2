' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter
    <Serializable()> Partial Public Class CBySizeCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBySizeCounterInfo
            Return CType(DeepCopy(Me), CBySizeCounterInfo)
        End Function
        Public Count As String = ""
        Public PaperType As String = ""
        Public SizeCode As String = ""
    End Class
    <Serializable()> Partial Public Class CBySizeCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CBySizeCounterInfoList
            Return CType(DeepCopy(Me), CBySizeCounterInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CCopyCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCopyCounterInfo
            Return CType(DeepCopy(Me), CCopyCounterInfo)
        End Function
        Public Count As Long
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CCopyCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CCopyCounterInfoList
            Return CType(DeepCopy(Me), CCopyCounterInfoList)
        End Function
        Public Enum ETotalCopyCounterType
            Total = 0
            TotalLarge = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CModeCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CModeCounterInfo
            Return CType(DeepCopy(Me), CModeCounterInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CModeCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CModeCounterInfoList
            Return CType(DeepCopy(Me), CModeCounterInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPaperSheetInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPaperSheetInfoList
            Return CType(DeepCopy(Me), CPaperSheetInfoList)
        End Function
        Public Enum EPaperSheetType
            Total = 0
            TotalLarge = 1
        End Enum
        Public Enum EPaperSheetTypeA4
            Total = 0
            TotalLarge = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CPrintCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintCounterInfo
            Return CType(DeepCopy(Me), CPrintCounterInfo)
        End Function
        Public Count As Long
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CPrintCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrintCounterInfoList
            Return CType(DeepCopy(Me), CPrintCounterInfoList)
        End Function
        Public Enum ETotalPrintCounterType
            Total = 0
            TotalLarge = 1
        End Enum
        Public Enum ETotalPrintCounterTypeA4
            Total = 0
            TotalLarge = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CScanFaxCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFaxCounterInfo
            Return CType(DeepCopy(Me), CScanFaxCounterInfo)
        End Function
        Public Count As Long
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CScanFaxCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CScanFaxCounterInfoList
            Return CType(DeepCopy(Me), CScanFaxCounterInfoList)
        End Function
        Public Enum ETotalScanFaxCounterType
            Total = 0
            TotalLarge = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CTotalCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTotalCounterInfo
            Return CType(DeepCopy(Me), CTotalCounterInfo)
        End Function
        Public Count As Long
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CTotalCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTotalCounterInfoList
            Return CType(DeepCopy(Me), CTotalCounterInfoList)
        End Function
        Public Enum ETotalCounterType2
            Print = 0
            DuplexCount = 1
            OriginalCount = 2
            PaperCount = 3
            PrintPageTotal = 4
            Nin1Other = 5
            Nin1_2In1 = 6
            Nin1_4In1 = 7
            PaperSizeA3 = 8
            PaperSizeA4 = 9
            PaperSizeB4 = 10
            PaperSizeB5 = 11
            PaperSizeLedger = 12
            PaperSizeLegal = 13
            PaperSizeLetter = 14
            PaperSizeLong = 15
            PaperSizeOther = 16
            PaperSizeStatement = 17
            PaperTypeNormal = 18
            PaperTypeOther = 19
            PaperTypeUser = 20
        End Enum
    End Class
End Namespace
