' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719
    <Serializable()> Partial Public Class CAdminDeviceInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdminDeviceInfo
            Return CType(DeepCopy(Me), CAdminDeviceInfo)
        End Function
        Public Property CounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CCounterInfo
        Public Property DevicePartStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevicePartStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevicePartStatus
        Public Property EnableFunctionInfo2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CEnableFunctionInfo2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CEnableFunctionInfo2
        Public Property ExternalCertificateInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfoList
        Public Property StorageInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorageInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorageInf
    End Class
    <Serializable()> Partial Public Class CCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCounterInfo
            Return CType(DeepCopy(Me), CCounterInfo)
        End Function
        Public Property CopyCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfoList
        Public Property DetailCounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDetailCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDetailCounterInfo
        Public Property PaperSheetInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo
        Public Property PrintCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfoList
        Public Property ScanFaxCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfoList
        Public Property TotalCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfoList
    End Class
    <Serializable()> Partial Public Class CDetailCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDetailCounterInfo
            Return CType(DeepCopy(Me), CDetailCounterInfo)
        End Function
        Public Property BySizeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfoList
        Public Property ModeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfoList
    End Class
    <Serializable()> Partial Public Class CDevice
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevice
            Return CType(DeepCopy(Me), CDevice)
        End Function
        Public Property AdminDeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CAdminDeviceInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CAdminDeviceInfo
        Public Property DeviceData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB01 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB01VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB02 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataB02VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property DeviceDataVLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public Property FWVersion As String = ""
        Public Property FoolsCap As String = ""
        Public Property HostAddress As String = ""
        Public Property IsA4Device As Boolean
        Public Property IsMonoMachine As Boolean
        Public Property IsVLANEnable As Boolean
        Public Property MacAddress As String = ""
        Public Property ModelName As String = ""
        Public Property SysName As String = ""
        Public Property SysObjectId As String = ""
        Public Enum DeviceModelType
            DeviceType_Mosel20 = 0
            DeviceType_Mosel08 = 1
            DeviceType_Mosel17 = 2
        End Enum
    End Class
    <Serializable()> Partial Public Class CDeviceModelType
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceModelType
            Return CType(DeepCopy(Me), CDeviceModelType)
        End Function
    End Class
    <Serializable()> Partial Public Class CDevicePartStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevicePartStatus
            Return CType(DeepCopy(Me), CDevicePartStatus)
        End Function
        Public Property Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CHdd
    End Class
    <Serializable()> Partial Public Class CEnableFunctionInfo2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnableFunctionInfo2
            Return CType(DeepCopy(Me), CEnableFunctionInfo2)
        End Function
        Public Property FunctionBitStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CFunctionBitStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CFunctionBitStatus
    End Class
    <Serializable()> Partial Public Class CExternalCertificateInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CExternalCertificateInfo
            Return CType(DeepCopy(Me), CExternalCertificateInfo)
        End Function
        Public Property SubjectEmailAddress As String = ""
    End Class
    <Serializable()> Partial Public Class CExternalCertificateInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CExternalCertificateInfoList
            Return CType(DeepCopy(Me), CExternalCertificateInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CFunctionBitStatus
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFunctionBitStatus
            Return CType(DeepCopy(Me), CFunctionBitStatus)
        End Function
        Public Property IsHighiyEfficient As Boolean
        Public Property IsLinearized_Pdf As Boolean
        Public Property IsOcr As Boolean
        Public Property IsPdf_A As Boolean
        Public Property IsSEARCHABLE_PDF As Boolean
        Public Property IsVoiceGuidance As Boolean
        Public Property IsWebBrowser As Boolean
    End Class
    <Serializable()> Partial Public Class CPaperSheetInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPaperSheetInfo
            Return CType(DeepCopy(Me), CPaperSheetInfo)
        End Function
        Public Property BlackCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList
        Public Property Count As Long
        Public Property CounterType As String = ""
        Public Property DoubleColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList
        Public Property FullColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList
    End Class
    <Serializable()> Partial Public Class CStorage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStorage
            Return CType(DeepCopy(Me), CStorage)
        End Function
        Public Property RamList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CRamList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CRamList
    End Class
    <Serializable()> Partial Public Class CStorageInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStorageInf
            Return CType(DeepCopy(Me), CStorageInf)
        End Function
        Public Property HardDiskList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CHardDiskList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CHardDiskList
        Public Property Storage As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorage = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorage
    End Class
End Namespace
