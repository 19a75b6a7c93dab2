' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status
    <Serializable()> Partial Public Class CPrinterStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public GetStatusDisplayString As String = ""
        Public StatusByEnum As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus
        Public Enum EDevicePrinterStatus
            [BUSY] = 0
            [BUSY_ERROR] = 1
            [ERROR_] = 2
            [LOWPOWER] = 3
            [NOT_READY] = 4
            [OFFLINE_ERROR] = 5
            [READY] = 6
            [WARMING_UP] = 7
        End Enum
    End Class
    <Serializable()> Partial Public Class CScannerStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public GetStatusDisplayString As String = ""
        Public StatusByEnum As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus
        Public Enum EDeviceScannerStatus
            [BUSY] = 0
            [BUSY_ERROR] = 1
            [ERROR_] = 2
            [LOWPOWER] = 3
            [NOT_READY] = 4
            [OFFLINE_ERROR] = 5
            [READY] = 6
            [WARMING_UP] = 7
        End Enum
    End Class
End Namespace
