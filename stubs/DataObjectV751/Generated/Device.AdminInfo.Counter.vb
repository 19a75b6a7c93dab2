' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter
    <Serializable()> Partial Public Class CCopyCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enum ETotalCopyCounterType
            [Total] = 0
            [Total_Large] = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CModeCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CPaperSheetInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enum EPaperSheetType
            [Total] = 0
        End Enum
        Public Enum EPaperSheetTypeA4
            [PLACEHOLDER_] = 0
        End Enum
    End Class
    <Serializable()> Partial Public Class CPrintCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enum ETotalPrintCounterType
            [Total] = 0
            [Total_Large] = 1
        End Enum
        Public Enum ETotalPrintCounterTypeA4
            [Total] = 0
            [Total_Large] = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CScanFaxCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enum ETotalScanFaxCounterType
            [Total_Send] = 0
            [Total_Send_Large] = 1
        End Enum
    End Class
    <Serializable()> Partial Public Class CTotalCounterInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enum ETotalCounterType2
            [Document] = 0
            [DuplexTotal] = 1
            [Nin12in1] = 2
            [Nin14in1] = 3
            [Nin1Other] = 4
            [Paper] = 5
            [PaperSizeA3] = 6
            [PaperSizeA4] = 7
            [PaperSizeB4] = 8
            [PaperSizeB5] = 9
            [PaperSizeLedger] = 10
            [PaperSizeLegal] = 11
            [PaperSizeLetter] = 12
            [PaperSizeLong] = 13
            [PaperSizeOther] = 14
            [PaperSizeStatement] = 15
            [PaperTypeNormal] = 16
            [PaperTypeNotDuplex] = 17
            [PaperTypeOther] = 18
            [PaperTypeUser] = 19
            [PrintPageTotal] = 20
            [Total] = 21
        End Enum
    End Class
End Namespace
