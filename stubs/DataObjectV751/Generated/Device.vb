' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device
    <Serializable()> Partial Public Class CAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbrCollection()
        Public Property GroupAbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbrCollection()
        Public Property ProgramKeyCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKeyCollection()
        Public Property ProgramKeyConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramKeyConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramKeyConfiguration()
        Public Property ProgramPageNameInf As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramPageNameInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.CProgramPageNameInf()
        Public Function Copy() As CAddress
            Return CType(DeepCopy(Me), CAddress)
        End Function
    End Class
    <Serializable()> Partial Public Class CAppOptionInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsFileTypeNoLicence As Boolean
        Public Property IsUserControlCnt As Boolean
    End Class
    <Serializable()> Partial Public Class CApplicationKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ApplicationId1 As String = ""
        Public Property ApplicationId2 As String = ""
        Public Property ApplicationId3 As String = ""
        Public Property ApplicationId4 As String = ""
        Public Property Key1 As String = ""
        Public Property Key2 As String = ""
        Public Property Key3 As String = ""
        Public Property Key4 As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property MaxEntry As String = "1000"
    End Class
    <Serializable()> Partial Public Class CAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthCapability()
        Public Property AuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting()
        Public Property OauthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting()
        Public Property PopBeforeSmtpSetting As String = ""
        Public Property SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting()
        Public Property TrackCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfoCollection()
        Public Property [Type] As String = ""
        Public Property UserCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfoCollection()
        Public Function Copy() As CAuthentication
            Return CType(DeepCopy(Me), CAuthentication)
        End Function
    End Class
    <Serializable()> Partial Public Class CAutoPowerOff
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
        Public Property Time As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTime()
    End Class
    <Serializable()> Partial Public Class CBinaryDivision
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DispDivisionSize As String = ""
        Public Property DivisionSize As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitMonitorSound
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property ReceiveVolume As String = ""
        Public Property SendVolume As String = ""
        Public Property Volume As String = ""
    End Class
    <Serializable()> Partial Public Class CCircuitParameter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCircuitMonitorSound()
        Public Property DialType As String = ""
        Public Property IntervalOfReDial As String = ""
        Public Property IsAnsweringDevice As Boolean
        Public Property IsAutoCircuitChange As Boolean
        Public Property IsExternalPhoneSeparation As Boolean
        Public Property IsManualReceptionV34 As Boolean
        Public Property IsTelFaxVoiceCheck As Boolean
        Public Property NumberOfReDial As String = ""
        Public Property NumberOfReceive As String = ""
        Public Property OuterTelephone As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COuterTelephone = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.COuterTelephone()
        Public Property Pausetime As String = ""
        Public Property ReceiveType As String = ""
        Public Property RingPattern As String = ""
        Public Property TimeOfReceive As String = ""
    End Class
    <Serializable()> Partial Public Class CCompulsionBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BoxDesignationName As String = ""
        Public Property BoxDesignationNumber As String = ""
        Public Property IsGenFormatAutoCnv As Boolean
        Public Property IsSmbEncryption As Boolean
    End Class
    <Serializable()> Partial Public Class CDeepSleep
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ExtendedEnable As String = ""
    End Class
    <Serializable()> Partial Public Class CDeviceAdminSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DeviceDetailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceDetailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceDetailInfo()
        Public Property NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkSetting()
        Public Property PermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.CDevicePermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.CDevicePermanentSetting()
        Public Function Copy() As CDeviceAdminSetting
            Return CType(DeepCopy(Me), CDeviceAdminSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CDeviceBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BulletinBoardBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList()
        Public Property RelayBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList()
        Public Property UserBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CUserBoxList()
        Public Function Copy() As CDeviceBox
            Return CType(DeepCopy(Me), CDeviceBox)
        End Function
    End Class
    <Serializable()> Partial Public Class CDeviceData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Address As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAddress()
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication()
        Public Property DeviceAdminSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceAdminSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceAdminSetting()
        Public Property DeviceBox As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceBox()
        Public Function Copy() As CDeviceData
            Return CType(DeepCopy(Me), CDeviceData)
        End Function
    End Class
    <Serializable()> Partial Public Class CDeviceDetailInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DeviceGeneralInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo()
        Public Property LoadingOption As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CLoadingOption = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CLoadingOption()
        Public Property SupportFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CSupportFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo.CSupportFunction()
        Public Property SystemConnection As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSystemConnection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSystemConnection()
    End Class
    <Serializable()> Partial Public Class CDpwsExtensionSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ProxySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CProxySettingCollection()
    End Class
    <Serializable()> Partial Public Class CFaxID
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ID As String = ""
    End Class
    <Serializable()> Partial Public Class CFileSharingSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsSmbFileSharing As Boolean
    End Class
    <Serializable()> Partial Public Class CFunctionInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsDisplayDestinationCheck As Boolean
        Public Property IsInputTwiceRegistration As Boolean
        Public Property IsInputTwiceSend As Boolean
        Public Property SendAuthPassword As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendAuthPassword = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSendAuthPassword()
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
        Public Property WebDavServerSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CIfax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property MaxResolutionSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CInformation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property FontHeight As String = ""
        Public Property IsPrintReceiversName As Boolean
        Public Property Rti As String = ""
        Public Property Tti As String = ""
    End Class
    <Serializable()> Partial Public Class CInputUnit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property TrayList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTrayCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CTrayCollection()
    End Class
    <Serializable()> Partial Public Class CLowPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CMailFromSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property FromAddressChange As String = ""
        Public Property MailFromAddress As String = ""
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CMailReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property MailReceivePrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceivePrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceivePrint()
    End Class
    <Serializable()> Partial Public Class CMailReceivePrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CompulsionBox As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCompulsionBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CCompulsionBox()
    End Class
    <Serializable()> Partial Public Class CManualStapleSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsManualStaplePriority As Boolean
        Public Property StapleStartTime As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkFaxPermanentInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property NetworkFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CNetworkFaxSetting()
    End Class
    <Serializable()> Partial Public Class CNetworkFaxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property TypeInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AndroidPanel As String = ""
        Public Property Bonjour As String = ""
        Public Property FtpClient As String = ""
        Public Property Http As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CHttp = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CHttp()
        Public Property IPFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIPFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIPFiltering()
        Public Property Ipp As String = ""
        Public Property Ldap As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CLdap = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CLdap()
        Public Property MailReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailReceive()
        Public Property MailSend As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailSend()
        Public Property Ntp As String = ""
        Public Property RawPort As String = ""
        Public Property SingleSignOnService As String = ""
        Public Property Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmime = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmime()
        Public Property Snmp As String = ""
        Public Property TcpSocket As String = ""
        Public Property TcpipGeneral As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral()
        Public Property WebDav As String = ""
        Public Property WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CWebService = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CWebService()
        Public Property WindowsNetwork As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CWindowsNetwork = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CWindowsNetwork()
    End Class
    <Serializable()> Partial Public Class COauthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AccessScope As String = ""
        Public Property AccessTokenAcquisitionURL As String = ""
        Public Property AuthorizationURLBase As String = ""
        Public Property ClientID As String = ""
        Public Property EnableTokenAutoDelete As String = ""
        Public Property OauthProviderType As String = ""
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
        Public Property OpenapiAppGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppGroupCollection()
        Public Property OpenapiAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppCollection()
    End Class
    <Serializable()> Partial Public Class CPacketFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AddressRangeList As String = ""
        Public Property IsDefaultPolicyEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ApplicationKey As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CApplicationKey = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CApplicationKey()
        Public Property GroupAffiliationAppList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CGroupAffiliationAppCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CGroupAffiliationAppCollection()
        Public Property OpenapiAppSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COpenapiAppSetting()
        Public Property SoftKeySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSoftKeySetting()
    End Class
    <Serializable()> Partial Public Class CPower
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AutoPowerOff As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAutoPowerOff = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAutoPowerOff()
        Public Property DeepSleep As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeepSleep = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeepSleep()
        Public Property IsElectrostaticSensor As Boolean
        Public Property IsFaxPowerSave As Boolean
        Public Property IsFaxScanPowerSave As Boolean
        Public Property LowPower As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CLowPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CLowPower()
        Public Property ManualStapleSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CManualStapleSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CManualStapleSetting()
        Public Property SavePowerKey As String = ""
        Public Property SleepMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSleepMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSleepMode()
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
        Public Property IsEnable As Boolean
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CSendReceiveMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsReceivePrintPermissionAll As Boolean
    End Class
    <Serializable()> Partial Public Class CServerLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
        Public Property LimitSize As String = ""
    End Class
    <Serializable()> Partial Public Class CSleepMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property FileSharingSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFileSharingSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CFileSharingSetting()
    End Class
    <Serializable()> Partial Public Class CSmime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthSystemSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthSystemSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthSystemSetting()
        Public Property IsPasswordEnable As Boolean
        Public Property MailFromSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailFromSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CMailFromSetting()
        Public Property Password As String = ""
        Public Property Realm As String = ""
        Public Property UseUserAuthentication As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CSystemConnection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsPrefixSuffix As Boolean
    End Class
    <Serializable()> Partial Public Class CSystemPermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property KeyMode As String = ""
    End Class
    <Serializable()> Partial Public Class CTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Hour As String = ""
        Public Property Minute As String = ""
    End Class
    <Serializable()> Partial Public Class CTray
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Name As String = ""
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
        Public Property ScanToUsb As String = ""
        Public Property UsbPrint As String = ""
        Public Property UsbToBox As String = ""
    End Class
    <Serializable()> Partial Public Class CWebService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DistributedScanSetting As String = ""
        Public Property DpwsExtensionSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDpwsExtensionSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDpwsExtensionSetting()
        Public Property PrintService As String = ""
        Public Property ScanService As String = ""
        Public Property WebService As String = ""
    End Class
End Namespace
