' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
    <Serializable()> Partial Public Class CAdmission
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdmission
            Return CType(DeepCopy(Me), CAdmission)
        End Function
        Public Property AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CAhAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAhAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CAhAuthAlgorithmInfo)
        End Function
        Public Property AesGmac As String = ""
        Public Property AesGmacKey As String = ""
        Public Property AesXcbc As String = ""
        Public Property Md5 As String = ""
        Public Property Sha1 As String = ""
        Public Property Sha2 As String = ""
        Public Property Sha2Key As String = ""
    End Class
    <Serializable()> Partial Public Class CAndroidPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAndroidPanel
            Return CType(DeepCopy(Me), CAndroidPanel)
        End Function
        Public Property AddressBookCollaboration As String = ""
        Public Property AddressLink As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressLink = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressLink
        Public Property AllowConnection As String = ""
        Public Property ConnectConfirmationScreen As String = ""
        Public Property ConnectionTimeout As String = ""
        Public Property ContinuedOperationCheckDisplay As String = ""
        Public Property DisplayMethod As String = ""
        Public Property KeyboardLink As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CKeyboardLink = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CKeyboardLink
        Public Property PreferredBootMode As String = ""
        Public Property RemoteKeyboard As String = ""
        Public Property ScanToAndroid As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationMethod
            Return CType(DeepCopy(Me), CAuthenticationMethod)
        End Function
        Public Property CramMd5Use As String = ""
        Public Property DigestMd5Use As String = ""
        Public Property IsCramMd5Use As Boolean
        Public Property IsDigestMd5Use As Boolean
        Public Property IsLoginUse As Boolean
        Public Property IsPlainUse As Boolean
        Public Property LoginUse As String = ""
        Public Property PlainUse As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationUser
            Return CType(DeepCopy(Me), CAuthenticationUser)
        End Function
        Public Property DomainName As String = ""
        Public Property Index As String = ""
        Public Property IsPasswordEnable As Boolean
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationUserList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUser) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAuthenticationUserList
            Return CType(DeepCopy(Me), CAuthenticationUserList)
        End Function
    End Class
    <Serializable()> Partial Public Class CAutoLdapSearch
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAutoLdapSearch
            Return CType(DeepCopy(Me), CAutoLdapSearch)
        End Function
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CAutoReceiveCheck
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAutoReceiveCheck
            Return CType(DeepCopy(Me), CAutoReceiveCheck)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property PollingInterval As String = ""
    End Class
    <Serializable()> Partial Public Class CBinaryDivision
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBinaryDivision
            Return CType(DeepCopy(Me), CBinaryDivision)
        End Function
        Public Property DispDivisionSize As String = ""
        Public Property DivisionSize As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CCompulsionBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCompulsionBox
            Return CType(DeepCopy(Me), CCompulsionBox)
        End Function
        Public Property BoxDesignationName As String = ""
        Public Property BoxDesignationNumber As String = ""
        Public Property IsEnable As Boolean
        Public Property IsGenFormatAutoCnv As Boolean
        Public Property IsSmbEncryption As Boolean
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CDNSServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDNSServer
            Return CType(DeepCopy(Me), CDNSServer)
        End Function
        Public Property Index As String = ""
        Public Property IpAddress As String = ""
        Public Property Priority As String = ""
    End Class
    <Serializable()> Partial Public Class CDNSServerList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServer) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CDNSServerList
            Return CType(DeepCopy(Me), CDNSServerList)
        End Function
    End Class
    <Serializable()> Partial Public Class CDefaultSearchCondition
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDefaultSearchCondition
            Return CType(DeepCopy(Me), CDefaultSearchCondition)
        End Function
        Public Property CityName As String = ""
        Public Property FaxNo As String = ""
        Public Property FirstName As String = ""
        Public Property LastName As String = ""
        Public Property MailAddress As String = ""
        Public Property Name As String = ""
        Public Property Organization As String = ""
        Public Property OrganizationUnit As String = ""
    End Class
    <Serializable()> Partial Public Class CDns
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDns
            Return CType(DeepCopy(Me), CDns)
        End Function
        Public Property DNSServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServerList
        Public Property DnsDomainAutoObtain As String = ""
        Public Property DnsSearchDomainList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomainList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomainList
        Public Property DnsServerAutoObtain As String = ""
        Public Property DomainName As String = ""
        Public Property DynamicDnsSetting As String = ""
        Public Property HostName As String = ""
        Public Property IsDnsDomainAutoObtain As Boolean
        Public Property IsDnsSearchDomainAutoObtain As Boolean
        Public Property IsDnsServerAutoObtain As Boolean
        Public Property IsDynamicDnsSetting As Boolean
        Public Property IsIpv6DnsServerAutoObtain As Boolean
        Public Property IsLlmnr As Boolean
    End Class
    <Serializable()> Partial Public Class CDnsSearchDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDnsSearchDomain
            Return CType(DeepCopy(Me), CDnsSearchDomain)
        End Function
        Public Property DomainName As String = ""
    End Class
    <Serializable()> Partial Public Class CDnsSearchDomainList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomain) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CDnsSearchDomainList
            Return CType(DeepCopy(Me), CDnsSearchDomainList)
        End Function
    End Class
    <Serializable()> Partial Public Class CDomainFilter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDomainFilter
            Return CType(DeepCopy(Me), CDomainFilter)
        End Function
        Public Property AdmissionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain
        Public Property RejectionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain
    End Class
    <Serializable()> Partial Public Class CDomainInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CDomainInfoList
            Return CType(DeepCopy(Me), CDomainInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEncryptionAlgorithmInfo
            Return CType(DeepCopy(Me), CEncryptionAlgorithmInfo)
        End Function
        Public Property IsAesCbc As Boolean
        Public Property IsDes3Cbc As Boolean
        Public Property IsDesCbc As Boolean
    End Class
    <Serializable()> Partial Public Class CFileSharingSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFileSharingSetting
            Return CType(DeepCopy(Me), CFileSharingSetting)
        End Function
        Public Property IsSmbFileSharing As Boolean
    End Class
    <Serializable()> Partial Public Class CFtpClient
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpClient
            Return CType(DeepCopy(Me), CFtpClient)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property PortNo As String = ""
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy
        Public Property TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPFiltering
            Return CType(DeepCopy(Me), CIPFiltering)
        End Function
        Public Property Admission As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAdmission = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAdmission
        Public Property IPv6Admission As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Admission = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Admission
        Public Property IPv6Rejection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Rejection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Rejection
        Public Property IsIPAddressFilteringEnable As Boolean
        Public Property IsPacketFilteringEnable As Boolean
        Public Property PacketFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPacketFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPacketFiltering
        Public Property Rejection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRejection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRejection
    End Class
    <Serializable()> Partial Public Class CIPv6Admission
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPv6Admission
            Return CType(DeepCopy(Me), CIPv6Admission)
        End Function
        Public Property AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CIPv6Rejection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPv6Rejection
            Return CType(DeepCopy(Me), CIPv6Rejection)
        End Function
        Public Property AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CIpp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpp
            Return CType(DeepCopy(Me), CIpp)
        End Function
        Public Property AcceptingJob As String = ""
        Public Property Enable As String = ""
        Public Property HTTPVersionSetting As String = ""
        Public Property Info As String = ""
        Public Property IppAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIppAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIppAuthentication
        Public Property IppSslSetting As String = ""
        Public Property IsAcceptingJob As Boolean
        Public Property IsEnable As Boolean
        Public Property Location As String = ""
        Public Property OperationList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperationList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperationList
        Public Property PrinterName As String = ""
        Public Property PrinterUriList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUriList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUriList
    End Class
    <Serializable()> Partial Public Class CLdap
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdap
            Return CType(DeepCopy(Me), CLdap)
        End Function
        Public Property DefaultServer As String = ""
        Public Property Enable As String = ""
        Public Property IsDefaultDispEmail As Boolean
        Public Property IsDefaultDispFax As Boolean
        Public Property IsDefaultDispIfax As Boolean
        Public Property IsEnable As Boolean
        Public Property ServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerList
    End Class
    <Serializable()> Partial Public Class CMailReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceive
            Return CType(DeepCopy(Me), CMailReceive)
        End Function
        Public Property Apop As String = ""
        Public Property AutoReceiveCheck As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoReceiveCheck = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoReceiveCheck
        Public Property Enable As String = ""
        Public Property IsApop As Boolean
        Public Property IsEnable As Boolean
        Public Property IsMdnResult As Boolean
        Public Property IsPasswordEnable As Boolean
        Public Property IsUserSslTsl As Boolean
        Public Property MailReceivePrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrint
        Public Property MdnResult As String = ""
        Public Property Password As String = ""
        Public Property PortNo As String = ""
        Public Property ServerAddress As String = ""
        Public Property SslTslPortNo As String = ""
        Public Property TimeOut As String = ""
        Public Property User As String = ""
        Public Property UserSslTsl As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CMailReceivePrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceivePrint
            Return CType(DeepCopy(Me), CMailReceivePrint)
        End Function
        Public Property CompulsionBox As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CCompulsionBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CCompulsionBox
        Public Property IsEnable As Boolean
        Public Property MailReceivePrintLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrintLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrintLimit
    End Class
    <Serializable()> Partial Public Class CMailReceivePrintLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceivePrintLimit
            Return CType(DeepCopy(Me), CMailReceivePrintLimit)
        End Function
        Public Property IsEnable As Boolean
        Public Property PermissionAddressList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimitList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimitList
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtp
            Return CType(DeepCopy(Me), CMailReceiveSmtp)
        End Function
        Public Property DomainFilter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainFilter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainFilter
        Public Property DsnResult As String = ""
        Public Property Enable As String = ""
        Public Property IsDsnResult As Boolean
        Public Property IsEnable As Boolean
        Public Property MailReceiveSmtpAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication
        Public Property MaxConnectCount As String = ""
        Public Property PortNo As String = ""
        Public Property SslPortNo As String = ""
        Public Property SslType As String = ""
        Public Property TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpAuthentication
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthentication)
        End Function
        Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationMethod
        Public Property AuthenticationType As String = ""
        Public Property SmtpAuthSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmtpAuthSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmtpAuthSettingList
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpDomain
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomain)
        End Function
        Public Property DomainInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainInfoList
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CMailSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailSend
            Return CType(DeepCopy(Me), CMailSend)
        End Function
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailSendAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailSendAuthentication
        Public Property BinaryDivision As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CBinaryDivision = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CBinaryDivision
        Public Property Enable As String = ""
        Public Property EnableEncryption As Boolean
        Public Property EncryptionSetting As String = ""
        Public Property From As String = ""
        Public Property IsEnable As Boolean
        Public Property IsScanSending As Boolean
        Public Property IsStatusNotify As Boolean
        Public Property IsTotalCounterNotify As Boolean
        Public Property PortNo As String = ""
        Public Property ReplyTo As String = ""
        Public Property SMTPServerLoadReductionSetting As String = ""
        Public Property ScanSending As String = ""
        Public Property ServerAddress As String = ""
        Public Property ServerLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerLimit
        Public Property SslTslPortNo As String = ""
        Public Property StatusNotify As String = ""
        Public Property TimeOut As String = ""
        Public Property TotalCounterNotify As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CNtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNtp
            Return CType(DeepCopy(Me), CNtp)
        End Function
        Public Property AutoTimeSetting As String = ""
        Public Property Enable As String = ""
        Public Property IsAutoTimeSetting As Boolean
        Public Property IsEnable As Boolean
        Public Property IsIpv6ServerAddressAutoObtain As Boolean
        Public Property PollingTime As String = ""
        Public Property PortNo As String = ""
        Public Property ServerAddress As String = ""
    End Class
    <Serializable()> Partial Public Class COperation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COperation
            Return CType(DeepCopy(Me), COperation)
        End Function
        Public Property Enable As String = ""
        Public Property Index As String = ""
        Public Property IsEnable As Boolean
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class COperationList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperation) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As COperationList
            Return CType(DeepCopy(Me), COperationList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPacketFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPacketFiltering
            Return CType(DeepCopy(Me), CPacketFiltering)
        End Function
        Public Property AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Property IsDefaultPolicyEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CPermissionAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPermissionAddress
            Return CType(DeepCopy(Me), CPermissionAddress)
        End Function
        Public Property Address As String = ""
    End Class
    <Serializable()> Partial Public Class CPermissionAddressList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPermissionAddress) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPermissionAddressList
            Return CType(DeepCopy(Me), CPermissionAddressList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPortSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPortSetting
            Return CType(DeepCopy(Me), CPortSetting)
        End Function
        Public Property Enable As String = ""
        Public Property Index As String = ""
        Public Property IsEnable As Boolean
        Public Property PortNo As String = ""
        Public Property PrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintSetting
    End Class
    <Serializable()> Partial Public Class CPortSettingList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPortSettingList
            Return CType(DeepCopy(Me), CPortSettingList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintFunction
            Return CType(DeepCopy(Me), CPrintFunction)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property SmbPrinterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinterList
    End Class
    <Serializable()> Partial Public Class CPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintSetting
            Return CType(DeepCopy(Me), CPrintSetting)
        End Function
        Public Property Binding As String = ""
        Public Property Duplex As String = ""
        Public Property Enable As String = ""
        Public Property PrintNumber As String = ""
        Public Property Punch As String = ""
        Public Property Staple As String = ""
    End Class
    <Serializable()> Partial Public Class CPrinterUri
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrinterUri
            Return CType(DeepCopy(Me), CPrinterUri)
        End Function
        Public Property Index As String = ""
        Public Property Uri As String = ""
    End Class
    <Serializable()> Partial Public Class CPrinterUriList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUri) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrinterUriList
            Return CType(DeepCopy(Me), CPrinterUriList)
        End Function
    End Class
    <Serializable()> Partial Public Class CProxy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProxy
            Return CType(DeepCopy(Me), CProxy)
        End Function
        Public Property IsPasswordEnable As Boolean
        Public Property Password As String = ""
        Public Property PortNo As String = ""
        Public Property ServerAddress As String = ""
        Public Property UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CRawPort
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRawPort
            Return CType(DeepCopy(Me), CRawPort)
        End Function
        Public Property PortSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSettingList
    End Class
    <Serializable()> Partial Public Class CRealTwainDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRealTwainDefault
            Return CType(DeepCopy(Me), CRealTwainDefault)
        End Function
        Public Property PanelLockTimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CRejection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRejection
            Return CType(DeepCopy(Me), CRejection)
        End Function
        Public Property AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CScanFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFunction
            Return CType(DeepCopy(Me), CScanFunction)
        End Function
        Public Property AuthInfoQuotation As String = ""
        Public Property AuthInfoRegister As String = ""
        Public Property DefaultDomainName As String = ""
        Public Property DfsSetting As String = ""
        Public Property Enable As String = ""
        Public Property IsAuthInfoQuotation As Boolean
        Public Property IsAuthInfoRegister As Boolean
        Public Property IsDfsSetting As Boolean
        Public Property IsEnable As Boolean
        Public Property IsNtlmUserAuthentication As Boolean
        Public Property NtlmSetting As String = ""
        Public Property RealTwainDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRealTwainDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRealTwainDefault
        Public Property SmbMsgSigningSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CSearchAttributeAuth
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchAttributeAuth
            Return CType(DeepCopy(Me), CSearchAttributeAuth)
        End Function
        Public Property IsEnable As Boolean
        Public Property IsPermission As Boolean
        Public Property Password As String = ""
        Public Property SearchAttribute As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServer
            Return CType(DeepCopy(Me), CServer)
        End Function
        Public Property AuthenticationMethod As String = ""
        Public Property AuthenticationUserList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUserList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUserList
        Public Property AutoLdapSearch As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoLdapSearch = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoLdapSearch
        Public Property DefaultSearchCondition As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDefaultSearchCondition = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDefaultSearchCondition
        Public Property Index As String = ""
        Public Property IsReferral As Boolean
        Public Property IsSslOn As Boolean
        Public Property LdapSearch As String = ""
        Public Property MaxResult As String = ""
        Public Property PortNo As String = ""
        Public Property Referral As String = ""
        Public Property SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth
        Public Property SearchBase As String = ""
        Public Property ServerAddress As String = ""
        Public Property ServerAuthenticationMethod As String = ""
        Public Property ServerName As String = ""
        Public Property SslOn As String = ""
        Public Property SslPortNo As String = ""
        Public Property TimeOut As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CServerCommon
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerCommon
            Return CType(DeepCopy(Me), CServerCommon)
        End Function
        Public Property IsSmbServer As Boolean
        Public Property SmbMsgSigningSetting As String = ""
        Public Property SmbProtocol As String = ""
    End Class
    <Serializable()> Partial Public Class CServerLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerLimit
            Return CType(DeepCopy(Me), CServerLimit)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property LimitSize As String = ""
    End Class
    <Serializable()> Partial Public Class CServerList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CLdapServer) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CServerList
            Return CType(DeepCopy(Me), CServerList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSmbPrinter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmbPrinter
            Return CType(DeepCopy(Me), CSmbPrinter)
        End Function
        Public Property Index As String = ""
        Public Property Name As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbPrinterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSmbPrinterList
            Return CType(DeepCopy(Me), CSmbPrinterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSmbServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmbServerSetting
            Return CType(DeepCopy(Me), CSmbServerSetting)
        End Function
        Public Property FileSharingSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFileSharingSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFileSharingSetting
        Public Property ServerCommon As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerCommon = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerCommon
    End Class
    <Serializable()> Partial Public Class CSmimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmimeSetting
            Return CType(DeepCopy(Me), CSmimeSetting)
        End Function
        Public Property AddressNo As String = ""
        Public Property AddressType As String = ""
        Public Property AutomaticObtain As String = ""
        Public Property CertData As Byte()
        Public Property CertSize As String = ""
        Public Property Condition As String = ""
        Public Property Enable As String = ""
        Public Property Encryption As String = ""
        Public Property IsAutomaticObtain As Boolean
        Public Property IsCondition As Boolean
        Public Property IsEnable As Boolean
        Public Property IsPrintInfomation As Boolean
        Public Property IsUntrustedMail As Boolean
        Public Property PrintInfomation As String = ""
        Public Property Signature As String = ""
        Public Property SignatureMethod As String = ""
        Public Property UntrustedMail As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CSmtpAuthSettingList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSmtpAuthSettingList
            Return CType(DeepCopy(Me), CSmtpAuthSettingList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSnmp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSnmp
            Return CType(DeepCopy(Me), CSnmp)
        End Function
        Public Property CommunityList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunityList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunityList
        Public Property ContextName As String = ""
        Public Property Enable As String = ""
        Public Property EnableDiscoveryUser As String = ""
        Public Property EnableSnmpV1V2 As String = ""
        Public Property EnableSnmpV3 As String = ""
        Public Property IsEnable As Boolean
        Public Property IsEnableDiscoveryUser As Boolean
        Public Property IsEnableSnmpV1V2 As Boolean
        Public Property IsEnableSnmpV3 As Boolean
        Public Property IsWriteCommunityPermission As Boolean
        Public Property ReadUserSecurityLevel As String = ""
        Public Property Snmpv3AuthType As String = ""
        Public Property Snmpv3Encryption As String = ""
        Public Property UdpPortNo As String = ""
        Public Property UserList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUserList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUserList
        Public Property WriteCommunityPermission As String = ""
        Public Property WriteUserSecurityLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CTcpSocket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpSocket
            Return CType(DeepCopy(Me), CTcpSocket)
        End Function
        Public Property AsciiMode As String = ""
        Public Property AsciiModePortNo As String = ""
        Public Property Enable As String = ""
        Public Property IsAsciiMode As Boolean
        Public Property IsEnable As Boolean
        Public Property IsUserSslTsl As Boolean
        Public Property PortNo As String = ""
        Public Property SslPortNo As String = ""
        Public Property UserSslTsl As String = ""
    End Class
    <Serializable()> Partial Public Class CTcpipGeneral
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpipGeneral
            Return CType(DeepCopy(Me), CTcpipGeneral)
        End Function
        Public Property Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CTcpipAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CTcpipAddress
        Public Property Dns As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDns = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDns
        Public Property Enable As String = ""
        Public Property Ipsec As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsec = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsec
        Public Property Ipv6Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpv6Address = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpv6Address
        Public Property Ipv6Enable As String = ""
        Public Property IsIpv6Enable As Boolean
    End Class
    <Serializable()> Partial Public Class CUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUser
            Return CType(DeepCopy(Me), CUser)
        End Function
        Public Property AccessType As String = ""
        Public Property AuthPassword As String = ""
        Public Property AuthPasswordRe As String = ""
        Public Property CurrentAuthPassword As String = ""
        Public Property CurrentPrivacyPassword As String = ""
        Public Property IsEnableAuthPassword As Boolean
        Public Property IsEnablePrivacyPassword As Boolean
        Public Property PrivacyPassword As String = ""
        Public Property PrivacyPasswordRe As String = ""
        Public Property UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CUserList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CUserList
            Return CType(DeepCopy(Me), CUserList)
        End Function
    End Class
    <Serializable()> Partial Public Class CVerificationStrength
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CVerificationStrength
            Return CType(DeepCopy(Me), CVerificationStrength)
        End Function
        Public Property CN As String = ""
        Public Property Chain As String = ""
        Public Property ExpirationDate As String = ""
        Public Property IsCN As Boolean
        Public Property IsChain As Boolean
        Public Property IsExpirationDate As Boolean
        Public Property IsKeyDirections As Boolean
        Public Property IsLapseConfirmation As Boolean
        Public Property KeyDirections As String = ""
        Public Property LapseConfirmation As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavSetting
            Return CType(DeepCopy(Me), CWebDavSetting)
        End Function
        Public Property CertificationCharSet As String = ""
        Public Property Enable As String = ""
        Public Property HTTPVersionSetting As String = ""
        Public Property IsChunkSendEnable As Boolean
        Public Property IsEnable As Boolean
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy
        Public Property TimeOut As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CWindowsNetwork
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWindowsNetwork
            Return CType(DeepCopy(Me), CWindowsNetwork)
        End Function
        Public Property Comment As String = ""
        Public Property DirectHosting As String = ""
        Public Property Host As String = ""
        Public Property IsEnableDirectHosting As Boolean
        Public Property IsEnableSmbBrowsing As Boolean
        Public Property PrintFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintFunction
        Public Property ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction
        Public Property SmbServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbServerSetting
        Public Property Wins As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWins = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWins
        Public Property WorkGroup As String = ""
    End Class
    <Serializable()> Partial Public Class CWins
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWins
            Return CType(DeepCopy(Me), CWins)
        End Function
        Public Property AutoObtainSetting As String = ""
        Public Property Enable As String = ""
        Public Property IsAutoObtainSetting As Boolean
        Public Property IsEnable As Boolean
        Public Property NodeType As String = ""
        Public Property WinsServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServerList
    End Class
    <Serializable()> Partial Public Class CWinsServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWinsServer
            Return CType(DeepCopy(Me), CWinsServer)
        End Function
        Public Property Index As String = ""
        Public Property IpAddress As String = ""
        Public Property Priority As String = ""
    End Class
    <Serializable()> Partial Public Class CWinsServerList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServer) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CWinsServerList
            Return CType(DeepCopy(Me), CWinsServerList)
        End Function
    End Class
End Namespace
