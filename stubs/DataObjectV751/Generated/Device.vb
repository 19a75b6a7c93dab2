' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    <Serializable()> Partial Public Class CAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbrCollection()
        Public GroupAbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbrCollection()
        Public ProgramKeyCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKeyCollection()
        Public ProgramKeyConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramKeyConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramKeyConfiguration()
        Public ProgramPageNameInf As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramPageNameInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramPageNameInf()
        Public Function Copy() As CAddress
            Return CType(DeepCopy(Me), CAddress)
        End Function
    End Class
    <Serializable()> Partial Public Class CAppOptionInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsFileTypeNoLicence As Boolean
        Public IsUserControlCnt As Boolean
    End Class
    <Serializable()> Partial Public Class CApplicationKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ApplicationId1 As String = ""
        Public ApplicationId2 As String = ""
        Public ApplicationId3 As String = ""
        Public ApplicationId4 As String = ""
        Public Key1 As String = ""
        Public Key2 As String = ""
        Public Key3 As String = ""
        Public Key4 As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public MaxEntry As String = "1000"
    End Class
    <Serializable()> Partial Public Class CAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthCapability()
        Public AuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting()
        Public OauthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting()
        Public PopBeforeSmtpSetting As String = ""
        Public SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting()
        Public TrackCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfoCollection()
        Public [Type] As String = ""
        Public UserCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfoCollection()
        Public Function Copy() As CAuthentication
            Return CType(DeepCopy(Me), CAuthentication)
        End Function
    End Class
    <Serializable()> Partial Public Class CAutoPowerOff
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public Time As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTime()
    End Class
    <Serializable()> Partial Public Class CBinaryDivision
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DispDivisionSize As String = ""
        Public DivisionSize As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitMonitorSound
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public ReceiveVolume As String = ""
        Public SendVolume As String = ""
        Public Volume As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitParameter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitMonitorSound()
        Public DialType As String = ""
        Public IntervalOfReDial As String = ""
        Public IsAnsweringDevice As Boolean
        Public IsAutoCircuitChange As Boolean
        Public IsExternalPhoneSeparation As Boolean
        Public IsManualReceptionV34 As Boolean
        Public IsTelFaxVoiceCheck As Boolean
        Public NumberOfReDial As String = ""
        Public NumberOfReceive As String = ""
        Public OuterTelephone As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COuterTelephone = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COuterTelephone()
        Public Pausetime As String = ""
        Public ReceiveType As String = ""
        Public RingPattern As String = ""
        Public TimeOfReceive As String = ""
    End Class
    <Serializable()> Partial Public Class CCompulsionBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BoxDesignationName As String = ""
        Public BoxDesignationNumber As String = ""
        Public IsGenFormatAutoCnv As Boolean
        Public IsSmbEncryption As Boolean
    End Class
    <Serializable()> Partial Public Class CDeepSleep
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ExtendedEnable As String = ""
    End Class
    <Serializable()> Partial Public Class CDeviceAdminSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DeviceDetailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceDetailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceDetailInfo()
        Public NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkSetting()
        Public PermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.CDevicePermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.CDevicePermanentSetting()
        Public Function Copy() As CDeviceAdminSetting
            Return CType(DeepCopy(Me), CDeviceAdminSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CDeviceBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BulletinBoardBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList()
        Public RelayBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList()
        Public UserBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList()
        Public Function Copy() As CDeviceBox
            Return CType(DeepCopy(Me), CDeviceBox)
        End Function
    End Class
    <Serializable()> Partial Public Class CDeviceData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Address As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAddress()
        Public Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication()
        Public DeviceAdminSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceAdminSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceAdminSetting()
        Public DeviceBox As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceBox()
        Public Function Copy() As CDeviceData
            Return CType(DeepCopy(Me), CDeviceData)
        End Function
    End Class
    <Serializable()> Partial Public Class CDeviceDetailInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DeviceGeneralInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo()
        Public LoadingOption As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CLoadingOption = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CLoadingOption()
        Public SupportFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CSupportFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CSupportFunction()
        Public SystemConnection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSystemConnection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSystemConnection()
    End Class
    <Serializable()> Partial Public Class CDpwsExtensionSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ProxySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySettingCollection()
    End Class
    <Serializable()> Partial Public Class CFaxID
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ID As String = ""
    End Class
    <Serializable()> Partial Public Class CFileSharingSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsSmbFileSharing As Boolean
    End Class
    <Serializable()> Partial Public Class CFunctionInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsDisplayDestinationCheck As Boolean
        Public IsInputTwiceRegistration As Boolean
        Public IsInputTwiceSend As Boolean
        Public SendAuthPassword As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendAuthPassword = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendAuthPassword()
    End Class
    <Serializable()> Partial Public Class CGroupAffiliationAppCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CGroupAffiliationApp) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CHttp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public WebDavServerSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CIfax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public MaxResolutionSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CInformation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public FontHeight As String = ""
        Public IsPrintReceiversName As Boolean
        Public Rti As String = ""
        Public Tti As String = ""
    End Class
    <Serializable()> Partial Public Class CInputUnit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public TrayList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTrayCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTrayCollection()
    End Class
    <Serializable()> Partial Public Class CLowPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CMailFromSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public FromAddressChange As String = ""
        Public MailFromAddress As String = ""
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CMailReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public MailReceivePrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceivePrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceivePrint()
    End Class
    <Serializable()> Partial Public Class CMailReceivePrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CompulsionBox As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCompulsionBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCompulsionBox()
    End Class
    <Serializable()> Partial Public Class CManualStapleSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsManualStaplePriority As Boolean
        Public StapleStartTime As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkFaxPermanentInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public NetworkFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkFaxSetting()
    End Class
    <Serializable()> Partial Public Class CNetworkFaxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public TypeInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AndroidPanel As String = ""
        Public Bonjour As String = ""
        Public FtpClient As String = ""
        Public Http As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CHttp = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CHttp()
        Public IPFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIPFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIPFiltering()
        Public Ipp As String = ""
        Public Ldap As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CLdap = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CLdap()
        Public MailReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceive()
        Public MailSend As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailSend()
        Public Ntp As String = ""
        Public RawPort As String = ""
        Public SingleSignOnService As String = ""
        Public Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmime()
        Public Snmp As String = ""
        Public TcpSocket As String = ""
        Public TcpipGeneral As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral()
        Public WebDav As String = ""
        Public WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CWebService = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CWebService()
        Public WindowsNetwork As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CWindowsNetwork = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CWindowsNetwork()
    End Class
    <Serializable()> Partial Public Class COauthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AccessScope As String = ""
        Public AccessTokenAcquisitionURL As String = ""
        Public AuthorizationURLBase As String = ""
        Public ClientID As String = ""
        Public EnableTokenAutoDelete As String = ""
        Public OauthProviderType As String = ""
    End Class
    <Serializable()> Partial Public Class COpenapiApp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class COpenapiAppCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiApp) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class COpenapiAppGroupCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class COpenapiAppSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public OpenapiAppGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppGroupCollection()
        Public OpenapiAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppCollection()
    End Class
    <Serializable()> Partial Public Class CPacketFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AddressRangeList As String = ""
        Public IsDefaultPolicyEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ApplicationKey As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CApplicationKey = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CApplicationKey()
        Public GroupAffiliationAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CGroupAffiliationAppCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CGroupAffiliationAppCollection()
        Public OpenapiAppSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppSetting()
        Public SoftKeySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting()
    End Class
    <Serializable()> Partial Public Class CPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AutoPowerOff As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAutoPowerOff = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAutoPowerOff()
        Public DeepSleep As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeepSleep = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeepSleep()
        Public IsElectrostaticSensor As Boolean
        Public IsFaxPowerSave As Boolean
        Public IsFaxScanPowerSave As Boolean
        Public LowPower As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CLowPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CLowPower()
        Public ManualStapleSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CManualStapleSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CManualStapleSetting()
        Public SavePowerKey As String = ""
        Public SleepMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSleepMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSleepMode()
    End Class
    <Serializable()> Partial Public Class CProxySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CProxySettingCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySetting) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CSendAuthPassword
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CSendReceiveMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsReceivePrintPermissionAll As Boolean
    End Class
    <Serializable()> Partial Public Class CServerLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public LimitSize As String = ""
    End Class
    <Serializable()> Partial Public Class CSleepMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public FileSharingSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFileSharingSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFileSharingSetting()
    End Class
    <Serializable()> Partial Public Class CSmime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthSystemSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthSystemSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthSystemSetting()
        Public IsPasswordEnable As Boolean
        Public MailFromSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailFromSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailFromSetting()
        Public Password As String = ""
        Public Realm As String = ""
        Public UseUserAuthentication As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CSystemConnection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsPrefixSuffix As Boolean
    End Class
    <Serializable()> Partial Public Class CSystemPermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public KeyMode As String = ""
    End Class
    <Serializable()> Partial Public Class CTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Hour As String = ""
        Public Minute As String = ""
    End Class
    <Serializable()> Partial Public Class CTray
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CTrayCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTray) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CUsbList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ScanToUsb As String = ""
        Public UsbPrint As String = ""
        Public UsbToBox As String = ""
    End Class
    <Serializable()> Partial Public Class CWebService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DistributedScanSetting As String = ""
        Public DpwsExtensionSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDpwsExtensionSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDpwsExtensionSetting()
        Public PrintService As String = ""
        Public ScanService As String = ""
        Public WebService As String = ""
    End Class
End Namespace
