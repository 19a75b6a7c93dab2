' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
    <Serializable()> Partial Public Class CAuthDeviceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BiometricAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CBiometricAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CBiometricAuthSetting()
        Public Property CardAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CCardAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CCardAuthSetting()
        Public Property DeviceAuthMethod As String = ""
        Public Property IsBiometric As Boolean
        Public Property IsCard As Boolean
        Public Property IsCardAuth As Boolean
        Public Property PrinterJobStoreMode As String = ""
        Public Function Copy() As CAuthDeviceSetting
            Return CType(DeepCopy(Me), CAuthDeviceSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CBiometricAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BioActionSetting As String = ""
        Public Property BiometricAuthDeviceType As String = ""
        Public Property PinCodeDigit As String = ""
    End Class
    <Serializable()> Partial Public Class CBoxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property UsbList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CUsbList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CUsbList()
    End Class
    <Serializable()> Partial Public Class CCardAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CardActionSetting As String = ""
        Public Property CardType As String = ""
        Public Property CardType2 As String = ""
        Public Property EnableCardTypeList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeList()
        Public Property IsMultiCardTypeSelectEnable As Boolean
        Public Property PinCodeDigit As String = ""
    End Class
    <Serializable()> Partial Public Class CDateTimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ComDateTime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CCommonTime()
    End Class
    <Serializable()> Partial Public Class CEmail
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ContentNo As String = ""
        Public Property SubjectNo As String = ""
    End Class
    <Serializable()> Partial Public Class CFileListStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property RegistFileStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStampCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRegistFileStampCollection()
    End Class
    <Serializable()> Partial Public Class CHeaderFooterInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property HeaderFooterStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStampCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CHeaderFooterStampCollection()
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Enable As String = ""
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
        Public Property Line2Setting As String = ""
        Public Property Line3Setting As String = ""
        Public Property Line4Setting As String = ""
    End Class
    <Serializable()> Partial Public Class CMultiLinesSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter()
        Public Property LineSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CLineSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CLineSetting()
        Public Property MultiLinesFaxID As String = ""
    End Class
    <Serializable()> Partial Public Class COperationLevel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property FromAddressLock2 As String = ""
    End Class
    <Serializable()> Partial Public Class CPermanentFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitParameter()
        Public Property EnableSenderInfoApportion As Boolean
        Public Property FaxID As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFaxID = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFaxID()
        Public Property FaxSendCircuitSetting As String = ""
        Public Property FaxSender As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender()
        Public Property Forwarding As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CForwarding = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CForwarding()
        Public Property FunctionInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFunctionInfo()
        Public Property Information As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInformation = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CInformation()
        Public Property MultiLinesSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CMultiLinesSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CMultiLinesSetting()
        Public Property SendReceiveMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendReceiveMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendReceiveMode()
    End Class
    <Serializable()> Partial Public Class CRealTwainDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property PanelLockTimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicenceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ReferLicenceGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList()
        Public Function Copy() As CReferLicenceSetting
            Return CType(DeepCopy(Me), CReferLicenceSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CRegistFileStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DownloadFileID As String = ""
        Public Property Entry As String = ""
        Public Property Name As String = ""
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
        Public Property ADFSkewSetting As String = ""
        Public Property CompactPDFOperationSetting As String = ""
        Public Property CompactPdfQuality As String = ""
        Public Property CompressJpeg As String = ""
        Public Property CompressMono As String = ""
        Public Property ContentSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection()
        Public Property PrefixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection()
        Public Property PrefixSuffixDefaultNo As String = ""
        Public Property ScanDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanDefault()
        Public Property ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanFunction()
        Public Property ScanToUsb As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanToUsb = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CScanToUsb()
        Public Property SubjectSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection()
        Public Property SuffixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection()
        Public Function Copy() As CScan
            Return CType(DeepCopy(Me), CScan)
        End Function
    End Class
    <Serializable()> Partial Public Class CScanDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property SendDetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSendDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CSendDetailMode()
    End Class
    <Serializable()> Partial Public Class CScanFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property RealTwainDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRealTwainDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CRealTwainDefault()
    End Class
    <Serializable()> Partial Public Class CScanToUsb
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSecurity
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsFipsModeEnable As Boolean
        Public Property IsPasswordAgreement As Boolean
        Public Property IsPkiMode As Boolean
        Public Property IsSerurityLevelHigh As Boolean
        Public Property MinPasswordLength As String = ""
        Public Property PasswordAgreement As String = ""
        Public Property SecurityLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CSendDetailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Email As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CEmail = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CEmail()
    End Class
    <Serializable()> Partial Public Class CTsi
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AbbrNo As String = ""
        Public Property BoxNo As String = ""
        Public Property Destination As String = ""
        Public Property Enable As String = ""
        Public Property GroupAbbrNo As String = ""
        Public Property IsDestinationAbbr As Boolean
        Public Property IsDestinationBox As Boolean
        Public Property TsiConfiguration2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiConfiguration2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiConfiguration2()
        Public Property TsiInfo As String = ""
        Public Property TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList()
    End Class
    <Serializable()> Partial Public Class CTsiConfiguration2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Enable As String = ""
        Public Property TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.CTsiList()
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
        Public Property LearningSetting As String = ""
    End Class
End Namespace
