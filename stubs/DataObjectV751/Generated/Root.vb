' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751
    <Serializable()> Partial Public Class CAdminDeviceInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CCounterInfo()
        Public DevicePartStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevicePartStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevicePartStatus()
        Public StatusInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CStatusInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CStatusInfo()
    End Class
    <Serializable()> Partial Public Class CCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CopyCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CCopyCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CCopyCounterInfoList()
        Public DetailCounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDetailCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDetailCounterInfo()
        Public PaperSheetInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPaperSheetInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPaperSheetInfo()
        Public PrintCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPrintCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPrintCounterInfoList()
        Public ScanFaxCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CScanFaxCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CScanFaxCounterInfoList()
        Public TotalCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CTotalCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CTotalCounterInfoList()
    End Class
    <Serializable()> Partial Public Class CDetailCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BySizeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.Parameter.CBySizeCounterInfoList()
        Public ModeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CModeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CModeCounterInfoList()
    End Class
    <Serializable()> Partial Public Class CDevice
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AdminDeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CAdminDeviceInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CAdminDeviceInfo()
        Public DeviceData As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public DeviceDataB01 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public DeviceDataB01VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public DeviceDataB02 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public DeviceDataB02VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public DeviceDataVLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData()
        Public FWVersion As String = ""
        Public Property GetMyModelType As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice.DeviceModelType
        Public HostAddress As String = ""
        Public Property IsA4Device As Boolean
        Public Property IsDenebDevice As Boolean
        Public Property IsFalcon25And3Device As Boolean
        Public Property IsFalcon3Device As Boolean
        Public Property IsFalconBK3Device As Boolean
        Public IsFalconBKDevice As Boolean
        Public IsFalconDevice As Boolean
        Public Property IsGeneric As Boolean
        Public Property IsHeliosRENNEVO_Chinese_Device As Boolean
        Public Property IsHeliosRENNEVO_Device As Boolean
        Public Property IsHeliosRENNEVO_IPFaxT38_Unsupported_Device As Boolean
        Public Property IsHeliosRENNEVO_Other_Device As Boolean
        Public IsMonoMachine As Boolean
        Public Property IsOthersChinaMarketArea2 As Boolean
        Public Property IsOthersMarketArea2 As Boolean
        Public Property IsSparrowBKDevice As Boolean
        Public IsSparrowBK_MFP_0_1 As Boolean
        Public Property IsSparrowDevice As Boolean
        Public IsSparrowHDevice As Boolean
        Public Property IsSparrow_2_AIO_Device As Boolean
        Public IsSparrow_MFP_Device As Boolean
        Public IsVLANEnable As Boolean
        Public MacAddress As String = ""
        Public ModelName As String = ""
        Public SysName As String = ""
        Public SysObjectId As String = ""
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
        Public Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CHdd()
    End Class
    <Serializable()> Partial Public Class CHdd
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Installed As String = ""
        Public IsExist As Boolean
        Public IsInstalled As Boolean
    End Class
    <Serializable()> Partial Public Class CPaperSheetInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BlackCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList()
        Public DoubleColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList()
        Public FullColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Counter.CPaperSheetInfoList()
    End Class
    <Serializable()> Partial Public Class CPowerStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public LowPower As String = ""
        Public Sleep As String = ""
        Public SubPower As String = ""
        Public SuperWarp As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramKeyConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public MaxValue As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageNameInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ProgramKeyPerPage As String = ""
        Public ProgramPageNameList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CProgramPageNameList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CProgramPageNameList()
    End Class
    <Serializable()> Partial Public Class CStatusInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PowerStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPowerStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CPowerStatus()
        Public PrinterStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CPrinterStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CPrinterStatus()
        Public ScannerStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CScannerStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminInfo.Status.CScannerStatus()
        Public SystemStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CSystemStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CSystemStatus()
    End Class
    <Serializable()> Partial Public Class CSystemStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AdminMode As String = ""
        Public DeviceLock As String = ""
        Public Interrupt As String = ""
        Public ProgramUpdate As String = ""
        Public ServiceMode As String = ""
        Public TwainLock As String = ""
    End Class
End Namespace
