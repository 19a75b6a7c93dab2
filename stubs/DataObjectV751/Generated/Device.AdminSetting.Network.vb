' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
    <Serializable()> Partial Public Class CCorrespondencePartAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property PfsInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfoList()
    End Class
    <Serializable()> Partial Public Class CDiffieHellman
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DiffieHellmanGroup As String = ""
        Public Property DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList()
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
        Public Property AdmissionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
        Public Property RejectionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
    End Class
    <Serializable()> Partial Public Class CEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AesCbc As String = ""
        Public Property AesCbcKey As String = ""
        Public Property AesManualKey As String = ""
        Public Property Des3Cbc As String = ""
        Public Property DesCbc As String = ""
        Public Property EspEncryptionAlgorithm As String = ""
        Public Property IsAesCbc As Boolean
        Public Property IsDes3Cbc As Boolean
        Public Property IsDesCbc As Boolean
    End Class
    <Serializable()> Partial Public Class CEspAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EspAuthAlgorithmXcbc As String = ""
        Public Property IsAesXcbc As Boolean
        Public Property IsMd5 As Boolean
        Public Property IsSha1 As Boolean
        Public Property IsSha2 As Boolean
        Public Property Md5 As String = ""
        Public Property Sha1 As String = ""
        Public Property Sha2 As String = ""
        Public Property Sha2Key As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFiltering
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Admission As String = ""
        Public Property IPv6Admission As String = ""
        Public Property IPv6Rejection As String = ""
        Public Property IsIPAddressFilteringEnable As Boolean
        Public Property IsPacketFilteringEnable As Boolean
        Public Property PacketFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPacketFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CPacketFiltering()
        Public Property Rejection As String = ""
    End Class
    <Serializable()> Partial Public Class CIke
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IkeInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfoList()
    End Class
    <Serializable()> Partial Public Class CIke1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DiffieHellmanGroup As String = ""
        Public Property EffectiveTime As String = ""
        Public Property EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo()
        Public Property EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo()
        Public Property IsEntry As Boolean
        Public Property NegotiationMode As String = ""
        Public Function Copy() As CIke1
            Return CType(DeepCopy(Me), CIke1)
        End Function
    End Class
    <Serializable()> Partial Public Class CIke2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DiffieHellman As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellman()
        Public Property EffectiveTime As String = ""
        Public Property EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo()
        Public Property EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo()
        Public Property IsEntry As Boolean
        Public Function Copy() As CIke2
            Return CType(DeepCopy(Me), CIke2)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecPolicy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Cookie As String = ""
        Public Property DeadPeerDetection As String = ""
        Public Property DefaultAction As String = ""
        Public Property IpsecPolicyList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyList()
        Public Property IpsecSettingPassedIcmp As String = ""
        Public Property IpsecSettingPassedIcmpV6 As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecSa
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IpsecSaInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList()
    End Class
    <Serializable()> Partial Public Class CLdap
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DefaultServer As String = ""
        Public Property IsEnable As Boolean
        Public Property ServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServerCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServerCollection()
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DomainFilter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDomainFilter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDomainFilter()
        Public Property MailReceiveSmtpAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailReceiveSmtpAuthentication()
        Public Function Copy() As CMailReceiveSmtp
            Return CType(DeepCopy(Me), CMailReceiveSmtp)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property SmtpAuthSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CSmtpAuthSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CSmtpAuthSettingList()
    End Class
    <Serializable()> Partial Public Class CMailSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication()
        Public Property BinaryDivision As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CBinaryDivision = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CBinaryDivision()
        Public Property EnableEncryption As Boolean
        Public Property EncryptionSetting As String = ""
        Public Property From As String = ""
        Public Property IsEnable As Boolean
        Public Property IsScanSending As Boolean
        Public Property IsStatusNotify As Boolean
        Public Property IsTotalCounterNotify As Boolean
        Public Property PortNo As String = ""
        Public Property SMTPServerLoadReductionSetting As String = ""
        Public Property ServerAddress As String = ""
        Public Property ServerLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CServerLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CServerLimit()
        Public Property SslTslPortNo As String = ""
        Public Property TimeOut As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CVerificationStrength()
    End Class
    <Serializable()> Partial Public Class CPrintFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property SmbPrinterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CSmbPrinterList()
        Public Function Copy() As CPrintFunction
            Return CType(DeepCopy(Me), CPrintFunction)
        End Function
    End Class
    <Serializable()> Partial Public Class CProtocolAssign
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ProtocolAssignList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignList()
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
        Public Property Dns As String = ""
        Public Property Ipsec As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsec = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsec()
        Public Function Copy() As CTcpipGeneral
            Return CType(DeepCopy(Me), CTcpipGeneral)
        End Function
    End Class
    <Serializable()> Partial Public Class CWindowsNetwork
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property PrintFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CPrintFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CPrintFunction()
        Public Property SmbServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmbServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmbServerSetting()
    End Class
End Namespace
