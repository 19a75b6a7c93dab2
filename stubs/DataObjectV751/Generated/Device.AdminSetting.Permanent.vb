' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
    <Serializable()> Partial Public Class CAuthDeviceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BiometricAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CBiometricAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CBiometricAuthSetting()
        Public CardAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CCardAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CCardAuthSetting()
        Public DeviceAuthMethod As String = ""
        Public IsBiometric As Boolean
        Public IsCard As Boolean
        Public IsCardAuth As Boolean
        Public PrinterJobStoreMode As String = ""
        Public Function Copy() As CAuthDeviceSetting
            Return CType(DeepCopy(Me), CAuthDeviceSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CBiometricAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BioActionSetting As String = ""
        Public BiometricAuthDeviceType As String = ""
        Public PinCodeDigit As String = ""
    End Class
    <Serializable()> Partial Public Class CBoxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public UsbList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CUsbList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CUsbList()
    End Class
    <Serializable()> Partial Public Class CCardAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CardActionSetting As String = ""
        Public CardType As String = ""
        Public CardType2 As String = ""
        Public EnableCardTypeList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList()
        Public IsMultiCardTypeSelectEnable As Boolean
        Public PinCodeDigit As String = ""
    End Class
    <Serializable()> Partial Public Class CDateTimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ComDateTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTime()
    End Class
    <Serializable()> Partial Public Class CEmail
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ContentNo As String = ""
        Public SubjectNo As String = ""
    End Class
    <Serializable()> Partial Public Class CFileListStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public RegistFileStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStampCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStampCollection()
    End Class
    <Serializable()> Partial Public Class CHeaderFooterInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public HeaderFooterStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStampCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStampCollection()
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enable As String = ""
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStampCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStamp) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CLineSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Line2Setting As String = ""
        Public Line3Setting As String = ""
        Public Line4Setting As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter()
        Public LineSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CLineSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CLineSetting()
        Public MultiLinesFaxID As String = ""
    End Class
    <Serializable()> Partial Public Class COperationLevel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public FromAddressLock2 As String = ""
    End Class
    <Serializable()> Partial Public Class CPermanentFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter()
        Public EnableSenderInfoApportion As Boolean
        Public FaxID As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFaxID = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFaxID()
        Public FaxSendCircuitSetting As String = ""
        Public FaxSender As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender()
        Public Forwarding As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CForwarding = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CForwarding()
        Public FunctionInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFunctionInfo()
        Public Information As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInformation = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInformation()
        Public MultiLinesSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CMultiLinesSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CMultiLinesSetting()
        Public SendReceiveMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendReceiveMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendReceiveMode()
    End Class
    <Serializable()> Partial Public Class CRealTwainDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PanelLockTimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicenceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ReferLicenceGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList()
        Public Function Copy() As CReferLicenceSetting
            Return CType(DeepCopy(Me), CReferLicenceSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CRegistFileStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DownloadFileID As String = ""
        Public Entry As String = ""
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CRegistFileStampCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStamp) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CScan
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ADFSkewSetting As String = ""
        Public CompactPDFOperationSetting As String = ""
        Public CompactPdfQuality As String = ""
        Public CompressJpeg As String = ""
        Public CompressMono As String = ""
        Public ContentSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection()
        Public PrefixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection()
        Public PrefixSuffixDefaultNo As String = ""
        Public ScanDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanDefault()
        Public ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanFunction()
        Public ScanToUsb As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanToUsb = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanToUsb()
        Public SubjectSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection()
        Public SuffixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection()
        Public Function Copy() As CScan
            Return CType(DeepCopy(Me), CScan)
        End Function
    End Class
    <Serializable()> Partial Public Class CScanDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public SendDetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSendDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSendDetailMode()
    End Class
    <Serializable()> Partial Public Class CScanFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public RealTwainDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRealTwainDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRealTwainDefault()
    End Class
    <Serializable()> Partial Public Class CScanToUsb
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSecurity
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsFipsModeEnable As Boolean
        Public Property IsPasswordAgreement As Boolean
        Public IsPkiMode As Boolean
        Public Property IsSerurityLevelHigh As Boolean
        Public MinPasswordLength As String = ""
        Public PasswordAgreement As String = ""
        Public SecurityLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CSendDetailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Email As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CEmail = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CEmail()
    End Class
    <Serializable()> Partial Public Class CTsi
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AbbrNo As String = ""
        Public BoxNo As String = ""
        Public Destination As String = ""
        Public Enable As String = ""
        Public GroupAbbrNo As String = ""
        Public IsDestinationAbbr As Boolean
        Public IsDestinationBox As Boolean
        Public TsiConfiguration2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiConfiguration2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiConfiguration2()
        Public TsiInfo As String = ""
        Public TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList()
    End Class
    <Serializable()> Partial Public Class CTsiConfiguration2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enable As String = ""
        Public TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList()
    End Class
    <Serializable()> Partial Public Class CTsiList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsi) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CWeeklyTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public LearningSetting As String = ""
    End Class
End Namespace
