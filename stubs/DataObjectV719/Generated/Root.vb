' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719
    <Serializable()> Partial Public Class CAdminDeviceInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdminDeviceInfo
            Return CType(DeepCopy(Me), CAdminDeviceInfo)
        End Function
        Public CounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CCounterInfo
        Public DevicePartStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevicePartStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevicePartStatus
        Public EnableFunctionInfo2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CEnableFunctionInfo2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CEnableFunctionInfo2
        Public ExternalCertificateInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CExternalCertificateInfoList
        Public StorageInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorageInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorageInf
    End Class
    <Serializable()> Partial Public Class CCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCounterInfo
            Return CType(DeepCopy(Me), CCounterInfo)
        End Function
        Public CopyCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CCopyCounterInfoList
        Public DetailCounterInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDetailCounterInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDetailCounterInfo
        Public PaperSheetInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CPaperSheetInfo
        Public PrintCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPrintCounterInfoList
        Public ScanFaxCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CScanFaxCounterInfoList
        Public TotalCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CTotalCounterInfoList
    End Class
    <Serializable()> Partial Public Class CDetailCounterInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDetailCounterInfo
            Return CType(DeepCopy(Me), CDetailCounterInfo)
        End Function
        Public BySizeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CBySizeCounterInfoList
        Public ModeCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CModeCounterInfoList
    End Class
    <Serializable()> Partial Public Class CDevice
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevice
            Return CType(DeepCopy(Me), CDevice)
        End Function
        Public AdminDeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CAdminDeviceInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CAdminDeviceInfo
        Public DeviceData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public DeviceDataB01 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public DeviceDataB01VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public DeviceDataB02 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public DeviceDataB02VLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public DeviceDataVLAN As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData
        Public FWVersion As String = ""
        Public FoolsCap As String = ""
        Public HostAddress As String = ""
        Public Property IsA4Device As Boolean
        Public IsMonoMachine As Boolean
        Public IsVLANEnable As Boolean
        Public MacAddress As String = ""
        Public ModelName As String = ""
        Public SysName As String = ""
        Public SysObjectId As String = ""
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
        Public Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CHdd
    End Class
    <Serializable()> Partial Public Class CEnableFunctionInfo2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEnableFunctionInfo2
            Return CType(DeepCopy(Me), CEnableFunctionInfo2)
        End Function
        Public FunctionBitStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CFunctionBitStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CFunctionBitStatus
    End Class
    <Serializable()> Partial Public Class CExternalCertificateInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CExternalCertificateInfo
            Return CType(DeepCopy(Me), CExternalCertificateInfo)
        End Function
        Public SubjectEmailAddress As String = ""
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
        Public IsHighiyEfficient As Boolean
        Public IsLinearized_Pdf As Boolean
        Public IsOcr As Boolean
        Public IsPdf_A As Boolean
        Public IsSEARCHABLE_PDF As Boolean
        Public IsVoiceGuidance As Boolean
        Public IsWebBrowser As Boolean
    End Class
    <Serializable()> Partial Public Class CPaperSheetInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPaperSheetInfo
            Return CType(DeepCopy(Me), CPaperSheetInfo)
        End Function
        Public BlackCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList
        Public Count As Long
        Public CounterType As String = ""
        Public DoubleColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList
        Public FullColorCounterInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter.CPaperSheetInfoList
    End Class
    <Serializable()> Partial Public Class CStorage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStorage
            Return CType(DeepCopy(Me), CStorage)
        End Function
        Public RamList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CRamList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CRamList
    End Class
    <Serializable()> Partial Public Class CStorageInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStorageInf
            Return CType(DeepCopy(Me), CStorageInf)
        End Function
        Public HardDiskList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CHardDiskList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Storage.CHardDiskList
        Public Storage As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorage = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.CStorage
    End Class
End Namespace
