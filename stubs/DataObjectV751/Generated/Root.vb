' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751
    <Serializable()> Partial Public Class CAdminDeviceInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CCounterInfo()
        Public Property DevicePartStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevicePartStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevicePartStatus()
        Public Property StatusInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CStatusInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CStatusInfo()
    End Class
    <Serializable()> Partial Public Class CCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CopyCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CCopyCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CCopyCounterInfoList()
        Public Property DetailCounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDetailCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDetailCounterInfo()
        Public Property PaperSheetInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPaperSheetInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPaperSheetInfo()
        Public Property PrintCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPrintCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPrintCounterInfoList()
        Public Property ScanFaxCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CScanFaxCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CScanFaxCounterInfoList()
        Public Property TotalCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CTotalCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CTotalCounterInfoList()
    End Class
    <Serializable()> Partial Public Class CDetailCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BySizeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfoList()
        Public Property ModeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CModeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CModeCounterInfoList()
    End Class
    <Serializable()> Partial Public Class CDevice
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AdminDeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CAdminDeviceInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CAdminDeviceInfo()
        Public Property DeviceData As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public Property DeviceDataB01 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public Property DeviceDataB01VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public Property DeviceDataB02 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public Property DeviceDataB02VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public Property DeviceDataVLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public Property FWVersion As String = ""
        Public Property GetMyModelType As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice.DeviceModelType
        Public Property HostAddress As String = ""
        Public Property IsA4Device As Boolean
        Public Property IsDenebDevice As Boolean
        Public Property IsFalcon25And3Device As Boolean
        Public Property IsFalcon3Device As Boolean
        Public Property IsFalconBK3Device As Boolean
        Public Property IsFalconBKDevice As Boolean
        Public Property IsFalconDevice As Boolean
        Public Property IsGeneric As Boolean
        Public Property IsHeliosRENNEVO_Chinese_Device As Boolean
        Public Property IsHeliosRENNEVO_Device As Boolean
        Public Property IsHeliosRENNEVO_IPFaxT38_Unsupported_Device As Boolean
        Public Property IsHeliosRENNEVO_Other_Device As Boolean
        Public Property IsMonoMachine As Boolean
        Public Property IsOthersChinaMarketArea2 As Boolean
        Public Property IsOthersMarketArea2 As Boolean
        Public Property IsSparrowBKDevice As Boolean
        Public Property IsSparrowBK_MFP_0_1 As Boolean
        Public Property IsSparrowDevice As Boolean
        Public Property IsSparrowHDevice As Boolean
        Public Property IsSparrow_2_AIO_Device As Boolean
        Public Property IsSparrow_MFP_Device As Boolean
        Public Property IsVLANEnable As Boolean
        Public Property MacAddress As String = ""
        Public Property ModelName As String = ""
        Public Property SysName As String = ""
        Public Property SysObjectId As String = ""
        Public Property WhatIsMyFaxMarketArea As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.FaxMarketAreaType
        Public Property WhatIsMyFoolsCap As String = ""
        Public Property WhatIsMyMarketArea As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.MarketAreaType
        Public Property WhatIsMyMarketArea2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.MarketAreaType2
        Public Function Copy() As CDevice
            Return CType(DeepCopy(Me), CDevice)
        End Function
        Public Enum DeviceModelType
            [ConnectService] = 0
            [Mpc] = 1
            [Mpc_CX] = 2
        End Enum
    End Class
    <Serializable()> Partial Public Class CDevicePartStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd()
    End Class
    <Serializable()> Partial Public Class CHdd
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Installed As String = ""
        Public Property IsExist As Boolean
        Public Property IsInstalled As Boolean
    End Class
    <Serializable()> Partial Public Class CPaperSheetInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BlackCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList()
        Public Property DoubleColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList()
        Public Property FullColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList()
    End Class
    <Serializable()> Partial Public Class CPowerStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property LowPower As String = ""
        Public Property Sleep As String = ""
        Public Property SubPower As String = ""
        Public Property SuperWarp As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramKeyConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property MaxValue As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageNameInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ProgramKeyPerPage As String = ""
        Public Property ProgramPageNameList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CProgramPageNameList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CProgramPageNameList()
    End Class
    <Serializable()> Partial Public Class CStatusInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property PowerStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPowerStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPowerStatus()
        Public Property PrinterStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CPrinterStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CPrinterStatus()
        Public Property ScannerStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CScannerStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CScannerStatus()
        Public Property SystemStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CSystemStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CSystemStatus()
    End Class
    <Serializable()> Partial Public Class CSystemStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AdminMode As String = ""
        Public Property DeviceLock As String = ""
        Public Property Interrupt As String = ""
        Public Property ProgramUpdate As String = ""
        Public Property ServiceMode As String = ""
        Public Property TwainLock As String = ""
    End Class
End Namespace
