' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
    <Serializable()> Partial Public Class CAdmission
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdmission
            Return CType(DeepCopy(Me), CAdmission)
        End Function
        Public AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CAhAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAhAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CAhAuthAlgorithmInfo)
        End Function
        Public AesGmac As String = ""
        Public AesGmacKey As String = ""
        Public AesXcbc As String = ""
        Public Md5 As String = ""
        Public Sha1 As String = ""
        Public Sha2 As String = ""
        Public Sha2Key As String = ""
    End Class
    <Serializable()> Partial Public Class CAndroidPanel
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAndroidPanel
            Return CType(DeepCopy(Me), CAndroidPanel)
        End Function
        Public AddressBookCollaboration As String = ""
        Public AddressLink As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressLink = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressLink
        Public AllowConnection As String = ""
        Public ConnectConfirmationScreen As String = ""
        Public ConnectionTimeout As String = ""
        Public ContinuedOperationCheckDisplay As String = ""
        Public DisplayMethod As String = ""
        Public KeyboardLink As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CKeyboardLink = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CKeyboardLink
        Public PreferredBootMode As String = ""
        Public RemoteKeyboard As String = ""
        Public ScanToAndroid As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationMethod
            Return CType(DeepCopy(Me), CAuthenticationMethod)
        End Function
        Public CramMd5Use As String = ""
        Public DigestMd5Use As String = ""
        Public IsCramMd5Use As Boolean
        Public IsDigestMd5Use As Boolean
        Public IsLoginUse As Boolean
        Public IsPlainUse As Boolean
        Public LoginUse As String = ""
        Public PlainUse As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationUser
            Return CType(DeepCopy(Me), CAuthenticationUser)
        End Function
        Public DomainName As String = ""
        Public Index As String = ""
        Public IsPasswordEnable As Boolean
        Public Password As String = ""
        Public User As String = ""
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
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CAutoReceiveCheck
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAutoReceiveCheck
            Return CType(DeepCopy(Me), CAutoReceiveCheck)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public PollingInterval As String = ""
    End Class
    <Serializable()> Partial Public Class CBinaryDivision
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBinaryDivision
            Return CType(DeepCopy(Me), CBinaryDivision)
        End Function
        Public DispDivisionSize As String = ""
        Public DivisionSize As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CCompulsionBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCompulsionBox
            Return CType(DeepCopy(Me), CCompulsionBox)
        End Function
        Public BoxDesignationName As String = ""
        Public BoxDesignationNumber As String = ""
        Public IsEnable As Boolean
        Public IsGenFormatAutoCnv As Boolean
        Public IsSmbEncryption As Boolean
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CDNSServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDNSServer
            Return CType(DeepCopy(Me), CDNSServer)
        End Function
        Public Index As String = ""
        Public IpAddress As String = ""
        Public Priority As String = ""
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
        Public CityName As String = ""
        Public FaxNo As String = ""
        Public FirstName As String = ""
        Public LastName As String = ""
        Public MailAddress As String = ""
        Public Name As String = ""
        Public Organization As String = ""
        Public OrganizationUnit As String = ""
    End Class
    <Serializable()> Partial Public Class CDns
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDns
            Return CType(DeepCopy(Me), CDns)
        End Function
        Public DNSServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDNSServerList
        Public DnsDomainAutoObtain As String = ""
        Public DnsSearchDomainList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomainList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDnsSearchDomainList
        Public DnsServerAutoObtain As String = ""
        Public DomainName As String = ""
        Public DynamicDnsSetting As String = ""
        Public HostName As String = ""
        Public IsDnsDomainAutoObtain As Boolean
        Public IsDnsSearchDomainAutoObtain As Boolean
        Public IsDnsServerAutoObtain As Boolean
        Public IsDynamicDnsSetting As Boolean
        Public IsIpv6DnsServerAutoObtain As Boolean
        Public IsLlmnr As Boolean
    End Class
    <Serializable()> Partial Public Class CDnsSearchDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDnsSearchDomain
            Return CType(DeepCopy(Me), CDnsSearchDomain)
        End Function
        Public DomainName As String = ""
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
        Public AdmissionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain
        Public RejectionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpDomain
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
        Public IsAesCbc As Boolean
        Public IsDes3Cbc As Boolean
        Public IsDesCbc As Boolean
    End Class
    <Serializable()> Partial Public Class CFileSharingSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFileSharingSetting
            Return CType(DeepCopy(Me), CFileSharingSetting)
        End Function
        Public IsSmbFileSharing As Boolean
    End Class
    <Serializable()> Partial Public Class CFtpClient
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpClient
            Return CType(DeepCopy(Me), CFtpClient)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public PortNo As String = ""
        Public Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy
        Public TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPFiltering
            Return CType(DeepCopy(Me), CIPFiltering)
        End Function
        Public Admission As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAdmission = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAdmission
        Public IPv6Admission As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Admission = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Admission
        Public IPv6Rejection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Rejection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPv6Rejection
        Public IsIPAddressFilteringEnable As Boolean
        Public IsPacketFilteringEnable As Boolean
        Public PacketFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPacketFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPacketFiltering
        Public Rejection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRejection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRejection
    End Class
    <Serializable()> Partial Public Class CIPv6Admission
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPv6Admission
            Return CType(DeepCopy(Me), CIPv6Admission)
        End Function
        Public AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CIPv6Rejection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPv6Rejection
            Return CType(DeepCopy(Me), CIPv6Rejection)
        End Function
        Public AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CIpp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpp
            Return CType(DeepCopy(Me), CIpp)
        End Function
        Public AcceptingJob As String = ""
        Public Enable As String = ""
        Public HTTPVersionSetting As String = ""
        Public Info As String = ""
        Public IppAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIppAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIppAuthentication
        Public IppSslSetting As String = ""
        Public IsAcceptingJob As Boolean
        Public IsEnable As Boolean
        Public Location As String = ""
        Public OperationList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperationList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.COperationList
        Public PrinterName As String = ""
        Public PrinterUriList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUriList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrinterUriList
    End Class
    <Serializable()> Partial Public Class CLdap
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdap
            Return CType(DeepCopy(Me), CLdap)
        End Function
        Public DefaultServer As String = ""
        Public Enable As String = ""
        Public IsDefaultDispEmail As Boolean
        Public IsDefaultDispFax As Boolean
        Public IsDefaultDispIfax As Boolean
        Public IsEnable As Boolean
        Public ServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerList
    End Class
    <Serializable()> Partial Public Class CMailReceive
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceive
            Return CType(DeepCopy(Me), CMailReceive)
        End Function
        Public Apop As String = ""
        Public AutoReceiveCheck As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoReceiveCheck = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoReceiveCheck
        Public Enable As String = ""
        Public IsApop As Boolean
        Public IsEnable As Boolean
        Public IsMdnResult As Boolean
        Public IsPasswordEnable As Boolean
        Public IsUserSslTsl As Boolean
        Public MailReceivePrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrint
        Public MdnResult As String = ""
        Public Password As String = ""
        Public PortNo As String = ""
        Public ServerAddress As String = ""
        Public SslTslPortNo As String = ""
        Public TimeOut As String = ""
        Public User As String = ""
        Public UserSslTsl As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CMailReceivePrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceivePrint
            Return CType(DeepCopy(Me), CMailReceivePrint)
        End Function
        Public CompulsionBox As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CCompulsionBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CCompulsionBox
        Public IsEnable As Boolean
        Public MailReceivePrintLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrintLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceivePrintLimit
    End Class
    <Serializable()> Partial Public Class CMailReceivePrintLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceivePrintLimit
            Return CType(DeepCopy(Me), CMailReceivePrintLimit)
        End Function
        Public IsEnable As Boolean
        Public PermissionAddressList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimitList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimitList
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtp
            Return CType(DeepCopy(Me), CMailReceiveSmtp)
        End Function
        Public DomainFilter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainFilter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainFilter
        Public DsnResult As String = ""
        Public Enable As String = ""
        Public IsDsnResult As Boolean
        Public IsEnable As Boolean
        Public MailReceiveSmtpAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication
        Public MaxConnectCount As String = ""
        Public PortNo As String = ""
        Public SslPortNo As String = ""
        Public SslType As String = ""
        Public TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpAuthentication
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthentication)
        End Function
        Public AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationMethod
        Public AuthenticationType As String = ""
        Public SmtpAuthSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmtpAuthSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmtpAuthSettingList
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpDomain
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomain)
        End Function
        Public DomainInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDomainInfoList
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CMailSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailSend
            Return CType(DeepCopy(Me), CMailSend)
        End Function
        Public Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailSendAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CMailSendAuthentication
        Public BinaryDivision As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CBinaryDivision = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CBinaryDivision
        Public Enable As String = ""
        Public EnableEncryption As Boolean
        Public EncryptionSetting As String = ""
        Public From As String = ""
        Public IsEnable As Boolean
        Public IsScanSending As Boolean
        Public IsStatusNotify As Boolean
        Public IsTotalCounterNotify As Boolean
        Public PortNo As String = ""
        Public ReplyTo As String = ""
        Public SMTPServerLoadReductionSetting As String = ""
        Public ScanSending As String = ""
        Public ServerAddress As String = ""
        Public ServerLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerLimit
        Public SslTslPortNo As String = ""
        Public StatusNotify As String = ""
        Public TimeOut As String = ""
        Public TotalCounterNotify As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CNtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNtp
            Return CType(DeepCopy(Me), CNtp)
        End Function
        Public AutoTimeSetting As String = ""
        Public Enable As String = ""
        Public IsAutoTimeSetting As Boolean
        Public IsEnable As Boolean
        Public IsIpv6ServerAddressAutoObtain As Boolean
        Public PollingTime As String = ""
        Public PortNo As String = ""
        Public ServerAddress As String = ""
    End Class
    <Serializable()> Partial Public Class COperation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COperation
            Return CType(DeepCopy(Me), COperation)
        End Function
        Public Enable As String = ""
        Public Index As String = ""
        Public IsEnable As Boolean
        Public [Type] As String = ""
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
        Public AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public IsDefaultPolicyEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CPermissionAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPermissionAddress
            Return CType(DeepCopy(Me), CPermissionAddress)
        End Function
        Public Address As String = ""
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
        Public Enable As String = ""
        Public Index As String = ""
        Public IsEnable As Boolean
        Public PortNo As String = ""
        Public PrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintSetting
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
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public SmbPrinterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbPrinterList
    End Class
    <Serializable()> Partial Public Class CPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintSetting
            Return CType(DeepCopy(Me), CPrintSetting)
        End Function
        Public Binding As String = ""
        Public Duplex As String = ""
        Public Enable As String = ""
        Public PrintNumber As String = ""
        Public Punch As String = ""
        Public Staple As String = ""
    End Class
    <Serializable()> Partial Public Class CPrinterUri
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrinterUri
            Return CType(DeepCopy(Me), CPrinterUri)
        End Function
        Public Index As String = ""
        Public Uri As String = ""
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
        Public IsPasswordEnable As Boolean
        Public Password As String = ""
        Public PortNo As String = ""
        Public ServerAddress As String = ""
        Public UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CRawPort
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRawPort
            Return CType(DeepCopy(Me), CRawPort)
        End Function
        Public PortSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSettingList
    End Class
    <Serializable()> Partial Public Class CRealTwainDefault
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRealTwainDefault
            Return CType(DeepCopy(Me), CRealTwainDefault)
        End Function
        Public PanelLockTimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CRejection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CRejection
            Return CType(DeepCopy(Me), CRejection)
        End Function
        Public AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CFilteringAddressRangeList
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CScanFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFunction
            Return CType(DeepCopy(Me), CScanFunction)
        End Function
        Public AuthInfoQuotation As String = ""
        Public AuthInfoRegister As String = ""
        Public DefaultDomainName As String = ""
        Public DfsSetting As String = ""
        Public Enable As String = ""
        Public IsAuthInfoQuotation As Boolean
        Public IsAuthInfoRegister As Boolean
        Public IsDfsSetting As Boolean
        Public IsEnable As Boolean
        Public IsNtlmUserAuthentication As Boolean
        Public NtlmSetting As String = ""
        Public RealTwainDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRealTwainDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRealTwainDefault
        Public SmbMsgSigningSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CSearchAttributeAuth
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchAttributeAuth
            Return CType(DeepCopy(Me), CSearchAttributeAuth)
        End Function
        Public IsEnable As Boolean
        Public IsPermission As Boolean
        Public Password As String = ""
        Public SearchAttribute As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServer
            Return CType(DeepCopy(Me), CServer)
        End Function
        Public AuthenticationMethod As String = ""
        Public AuthenticationUserList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUserList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAuthenticationUserList
        Public AutoLdapSearch As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoLdapSearch = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAutoLdapSearch
        Public DefaultSearchCondition As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDefaultSearchCondition = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDefaultSearchCondition
        Public Index As String = ""
        Public IsReferral As Boolean
        Public IsSslOn As Boolean
        Public LdapSearch As String = ""
        Public MaxResult As String = ""
        Public PortNo As String = ""
        Public Referral As String = ""
        Public SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth
        Public SearchBase As String = ""
        Public ServerAddress As String = ""
        Public ServerAuthenticationMethod As String = ""
        Public ServerName As String = ""
        Public SslOn As String = ""
        Public SslPortNo As String = ""
        Public TimeOut As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CServerCommon
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerCommon
            Return CType(DeepCopy(Me), CServerCommon)
        End Function
        Public IsSmbServer As Boolean
        Public SmbMsgSigningSetting As String = ""
        Public SmbProtocol As String = ""
    End Class
    <Serializable()> Partial Public Class CServerLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerLimit
            Return CType(DeepCopy(Me), CServerLimit)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public LimitSize As String = ""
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
        Public Index As String = ""
        Public Name As String = ""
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
        Public FileSharingSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFileSharingSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFileSharingSetting
        Public ServerCommon As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerCommon = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CServerCommon
    End Class
    <Serializable()> Partial Public Class CSmimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmimeSetting
            Return CType(DeepCopy(Me), CSmimeSetting)
        End Function
        Public AddressNo As String = ""
        Public AddressType As String = ""
        Public AutomaticObtain As String = ""
        Public CertData As Byte()
        Public CertSize As String = ""
        Public Condition As String = ""
        Public Enable As String = ""
        Public Encryption As String = ""
        Public IsAutomaticObtain As Boolean
        Public IsCondition As Boolean
        Public IsEnable As Boolean
        Public IsPrintInfomation As Boolean
        Public IsUntrustedMail As Boolean
        Public PrintInfomation As String = ""
        Public Signature As String = ""
        Public SignatureMethod As String = ""
        Public UntrustedMail As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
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
        Public CommunityList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunityList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunityList
        Public ContextName As String = ""
        Public Enable As String = ""
        Public EnableDiscoveryUser As String = ""
        Public EnableSnmpV1V2 As String = ""
        Public EnableSnmpV3 As String = ""
        Public IsEnable As Boolean
        Public IsEnableDiscoveryUser As Boolean
        Public IsEnableSnmpV1V2 As Boolean
        Public IsEnableSnmpV3 As Boolean
        Public IsWriteCommunityPermission As Boolean
        Public ReadUserSecurityLevel As String = ""
        Public Snmpv3AuthType As String = ""
        Public Snmpv3Encryption As String = ""
        Public UdpPortNo As String = ""
        Public UserList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUserList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CUserList
        Public WriteCommunityPermission As String = ""
        Public WriteUserSecurityLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CTcpSocket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpSocket
            Return CType(DeepCopy(Me), CTcpSocket)
        End Function
        Public AsciiMode As String = ""
        Public AsciiModePortNo As String = ""
        Public Enable As String = ""
        Public IsAsciiMode As Boolean
        Public IsEnable As Boolean
        Public IsUserSslTsl As Boolean
        Public PortNo As String = ""
        Public SslPortNo As String = ""
        Public UserSslTsl As String = ""
    End Class
    <Serializable()> Partial Public Class CTcpipGeneral
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpipGeneral
            Return CType(DeepCopy(Me), CTcpipGeneral)
        End Function
        Public Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CTcpipAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CTcpipAddress
        Public Dns As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDns = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CDns
        Public Enable As String = ""
        Public Ipsec As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsec = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsec
        Public Ipv6Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpv6Address = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpv6Address
        Public Ipv6Enable As String = ""
        Public IsIpv6Enable As Boolean
    End Class
    <Serializable()> Partial Public Class CUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUser
            Return CType(DeepCopy(Me), CUser)
        End Function
        Public AccessType As String = ""
        Public AuthPassword As String = ""
        Public AuthPasswordRe As String = ""
        Public CurrentAuthPassword As String = ""
        Public CurrentPrivacyPassword As String = ""
        Public IsEnableAuthPassword As Boolean
        Public IsEnablePrivacyPassword As Boolean
        Public PrivacyPassword As String = ""
        Public PrivacyPasswordRe As String = ""
        Public UserName As String = ""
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
        Public CN As String = ""
        Public Chain As String = ""
        Public ExpirationDate As String = ""
        Public IsCN As Boolean
        Public IsChain As Boolean
        Public IsExpirationDate As Boolean
        Public IsKeyDirections As Boolean
        Public IsLapseConfirmation As Boolean
        Public KeyDirections As String = ""
        Public LapseConfirmation As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavSetting
            Return CType(DeepCopy(Me), CWebDavSetting)
        End Function
        Public CertificationCharSet As String = ""
        Public Enable As String = ""
        Public HTTPVersionSetting As String = ""
        Public IsChunkSendEnable As Boolean
        Public IsEnable As Boolean
        Public Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy
        Public TimeOut As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CWindowsNetwork
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWindowsNetwork
            Return CType(DeepCopy(Me), CWindowsNetwork)
        End Function
        Public Comment As String = ""
        Public DirectHosting As String = ""
        Public Host As String = ""
        Public IsEnableDirectHosting As Boolean
        Public IsEnableSmbBrowsing As Boolean
        Public PrintFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPrintFunction
        Public ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CScanFunction
        Public SmbServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmbServerSetting
        Public Wins As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWins = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWins
        Public WorkGroup As String = ""
    End Class
    <Serializable()> Partial Public Class CWins
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWins
            Return CType(DeepCopy(Me), CWins)
        End Function
        Public AutoObtainSetting As String = ""
        Public Enable As String = ""
        Public IsAutoObtainSetting As Boolean
        Public IsEnable As Boolean
        Public NodeType As String = ""
        Public WinsServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWinsServerList
    End Class
    <Serializable()> Partial Public Class CWinsServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWinsServer
            Return CType(DeepCopy(Me), CWinsServer)
        End Function
        Public Index As String = ""
        Public IpAddress As String = ""
        Public Priority As String = ""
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
