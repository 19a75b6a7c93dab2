' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
    <Serializable()> Partial Public Class CCorrespondencePartAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PfsInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList()
    End Class
    <Serializable()> Partial Public Class CDiffieHellman
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DiffieHellmanGroup As String = ""
        Public DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList()
    End Class
    <Serializable()> Partial Public Class CDiffieHellmanList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CDomainFilter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AdmissionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
        Public RejectionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
    End Class
    <Serializable()> Partial Public Class CEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AesCbc As String = ""
        Public AesCbcKey As String = ""
        Public AesManualKey As String = ""
        Public Des3Cbc As String = ""
        Public DesCbc As String = ""
        Public EspEncryptionAlgorithm As String = ""
        Public IsAesCbc As Boolean
        Public IsDes3Cbc As Boolean
        Public IsDesCbc As Boolean
    End Class
    <Serializable()> Partial Public Class CEspAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EspAuthAlgorithmXcbc As String = ""
        Public IsAesXcbc As Boolean
        Public IsMd5 As Boolean
        Public IsSha1 As Boolean
        Public IsSha2 As Boolean
        Public Md5 As String = ""
        Public Sha1 As String = ""
        Public Sha2 As String = ""
        Public Sha2Key As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Admission As String = ""
        Public IPv6Admission As String = ""
        Public IPv6Rejection As String = ""
        Public IsIPAddressFilteringEnable As Boolean
        Public IsPacketFilteringEnable As Boolean
        Public PacketFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPacketFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPacketFiltering()
        Public Rejection As String = ""
    End Class
    <Serializable()> Partial Public Class CIke
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IkeInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfoList()
    End Class
    <Serializable()> Partial Public Class CIke1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DiffieHellmanGroup As String = ""
        Public EffectiveTime As String = ""
        Public EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo()
        Public EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo()
        Public IsEntry As Boolean
        Public NegotiationMode As String = ""
        Public Function Copy() As CIke1
            Return CType(DeepCopy(Me), CIke1)
        End Function
    End Class
    <Serializable()> Partial Public Class CIke2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DiffieHellman As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman()
        Public EffectiveTime As String = ""
        Public EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo()
        Public EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo()
        Public IsEntry As Boolean
        Public Function Copy() As CIke2
            Return CType(DeepCopy(Me), CIke2)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecPolicy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Cookie As String = ""
        Public DeadPeerDetection As String = ""
        Public DefaultAction As String = ""
        Public IpsecPolicyList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyList()
        Public IpsecSettingPassedIcmp As String = ""
        Public IpsecSettingPassedIcmpV6 As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecSa
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IpsecSaInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList()
    End Class
    <Serializable()> Partial Public Class CLdap
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DefaultServer As String = ""
        Public IsEnable As Boolean
        Public ServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServerCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServerCollection()
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DomainFilter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDomainFilter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDomainFilter()
        Public MailReceiveSmtpAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication()
        Public Function Copy() As CMailReceiveSmtp
            Return CType(DeepCopy(Me), CMailReceiveSmtp)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public SmtpAuthSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CSmtpAuthSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CSmtpAuthSettingList()
    End Class
    <Serializable()> Partial Public Class CMailSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication()
        Public BinaryDivision As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CBinaryDivision = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CBinaryDivision()
        Public EnableEncryption As Boolean
        Public EncryptionSetting As String = ""
        Public From As String = ""
        Public IsEnable As Boolean
        Public IsScanSending As Boolean
        Public IsStatusNotify As Boolean
        Public IsTotalCounterNotify As Boolean
        Public PortNo As String = ""
        Public SMTPServerLoadReductionSetting As String = ""
        Public ServerAddress As String = ""
        Public ServerLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CServerLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CServerLimit()
        Public SslTslPortNo As String = ""
        Public TimeOut As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CVerificationStrength()
    End Class
    <Serializable()> Partial Public Class CPrintFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public SmbPrinterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinterList()
        Public Function Copy() As CPrintFunction
            Return CType(DeepCopy(Me), CPrintFunction)
        End Function
    End Class
    <Serializable()> Partial Public Class CProtocolAssign
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ProtocolAssignList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList()
    End Class
    <Serializable()> Partial Public Class CSmbPrinter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CSmbPrinterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinter) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CTcpipGeneral
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Dns As String = ""
        Public Ipsec As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsec = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsec()
        Public Function Copy() As CTcpipGeneral
            Return CType(DeepCopy(Me), CTcpipGeneral)
        End Function
    End Class
    <Serializable()> Partial Public Class CWindowsNetwork
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PrintFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CPrintFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CPrintFunction()
        Public SmbServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmbServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmbServerSetting()
    End Class
End Namespace
