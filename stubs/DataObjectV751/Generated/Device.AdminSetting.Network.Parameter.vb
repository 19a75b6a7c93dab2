' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
    <Serializable()> Partial Public Class CAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEntry As Boolean
    End Class
    <Serializable()> Partial Public Class CAddressRangeCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAddressRange) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CAhAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AesGmac As String = ""
        Public Property AesGmacKey As String = ""
        Public Property AesXcbc As String = ""
        Public Property AhAuthAlgorithm As String = ""
        Public Property Md5 As String = ""
        Public Property Sha1 As String = ""
        Public Property Sha2 As String = ""
        Public Property Sha2Key As String = ""
        Public Property Sha2ManualKey As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthSystemSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsCram_Md5 As Boolean
        Public Property IsDigest_Md5 As Boolean
        Public Property IsKerberos As Boolean
        Public Property IsLogin As Boolean
        Public Property IsNtlm_v1 As Boolean
        Public Property IsPlain As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthenticationUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DomainName As String = ""
        Public Property IsPasswordEnable As Boolean
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationUserCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUser) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CDiffieHellman2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList()
    End Class
    <Serializable()> Partial Public Class CDomainInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CEspEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AesCbc As String = ""
        Public Property AesCbcKey As String = ""
        Public Property AesCtr As String = ""
        Public Property AesCtrKey As String = ""
        Public Property AesGcm As String = ""
        Public Property AesGcm64 As String = ""
        Public Property AesGcm64Key As String = ""
        Public Property AesGcmKey As String = ""
        Public Property AesGmac As String = ""
        Public Property AesGmacKey As String = ""
        Public Property AesNull As String = ""
        Public Property Des3Cbc As String = ""
        Public Property DesCbc As String = ""
    End Class
    <Serializable()> Partial Public Class CIkeInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationAlgorithm As String = ""
        Public Property EncryptionAlgorithm As String = ""
        Public Property IsEntry As Boolean
    End Class
    <Serializable()> Partial Public Class CIkeInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CIppAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationType As String = ""
        Public Property ExpirationDate As String = ""
        Public Property IsEnable As Boolean
        Public Property IsPasswordEnable As Boolean
        Public Property IsUserAuthSyncEnable As Boolean
        Public Property Password As String = ""
        Public Property Realm As String = ""
        Public Property UserAuthLogin As String = ""
        Public Property UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsec
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CorrespondencePartAddress As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CCorrespondencePartAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CCorrespondencePartAddress()
        Public Property Ike As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke()
        Public Property Ike1 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke1()
        Public Property Ike2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke2()
        Public Property IpsecPolicy As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecPolicy = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecPolicy()
        Public Property IpsecSa As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecSa = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecSa()
        Public Property IsEnable As Boolean
        Public Property ProtocolAssign As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CProtocolAssign = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CProtocolAssign()
    End Class
    <Serializable()> Partial Public Class CIpsecManual
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo()
        Public Property EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo()
        Public Property ManualRcvAuthKey As String = ""
        Public Property ManualRcvEncKey As String = ""
        Public Property ManualSendAuthKey As String = ""
        Public Property ManualSendEncKey As String = ""
        Public Property SaManualRcvSaIndex As String = ""
        Public Property SaManualSendSaIndex As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Action As String = ""
        Public Property CorrespondencePartAddressNo As String = ""
        Public Property Index As String = ""
        Public Property IpsecSaNo As String = ""
        Public Property IsEntry As Boolean
        Public Property Name As String = ""
        Public Property ProtocolAssignNo As String = ""
        Public Function Copy() As CIpsecPolicyInfo
            Return CType(DeepCopy(Me), CIpsecPolicyInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecSaInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AhAuthAlgorithm As String = ""
        Public Property AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo()
        Public Property AhAuthenticationAlg As String = ""
        Public Property CapsuleMode As String = ""
        Public Property DiffieHellman1 As String = ""
        Public Property DiffieHellman2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDiffieHellman2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDiffieHellman2()
        Public Property EncryptionAlg As String = ""
        Public Property Esn As String = ""
        Public Property EspAuthAlgorithm As String = ""
        Public Property EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo()
        Public Property EspAuthenticationAlg As String = ""
        Public Property EspEncryptionAlgorithm As String = ""
        Public Property EspEncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo()
        Public Property Index As String = ""
        Public Property IpsecManual As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecManual = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecManual()
        Public Property IsEntry As Boolean
        Public Property KeyExchange As String = ""
        Public Property KeyExchangeAuth As String = ""
        Public Property KeyExchangeAuthPeer As String = ""
        Public Property Name As String = ""
        Public Property PerfectForwardSecrecy As String = ""
        Public Property ReplayDetection As String = ""
        Public Property ScrapTime As String = ""
        Public Property SecurityProtocol As String = ""
        Public Property TunnelEndPoint As String = ""
        Public Function Copy() As CIpsecSaInfo
            Return CType(DeepCopy(Me), CIpsecSaInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecSaInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIpsecSaInfoList
            Return CType(DeepCopy(Me), CIpsecSaInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CLdapServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationMethod As String = ""
        Public Property AuthenticationUserList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUserCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUserCollection()
    End Class
    <Serializable()> Partial Public Class CLdapServerCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CLdapServer) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property IsPasswordEnable As Boolean
        Public Property Password As String = ""
        Public Property PasswordEnable As String = ""
        Public Property User As String = ""
        Public Function Copy() As CMailReceiveSmtpAuthSetting
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DomainInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDomainInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDomainInfoList()
        Public Property IsEnable As Boolean
        Public Function Copy() As CMailReceiveSmtpDomain
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomain)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Domain As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomainInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailSendAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property OauthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting()
        Public Property PopBeforeSmtpSetting As String = ""
        Public Property SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting()
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CPfsInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Index As String = ""
        Public Property IpAddress As String = ""
        Public Property IpAddressRange As String = ""
        Public Property IpsecAddrType As String = ""
        Public Property IsEntry As Boolean
        Public Property IsPreSharedKeyEnable As Boolean
        Public Property KeyId As String = ""
        Public Property Name As String = ""
        Public Property PreSharedKey As String = ""
        Public Property PreSharedKeyHex As String = ""
        Public Property PreSharedKeyString As String = ""
        Public Function Copy() As CPfsInfo
            Return CType(DeepCopy(Me), CPfsInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CPfsInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPfsInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPfsInfoList
            Return CType(DeepCopy(Me), CPfsInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Address As String = ""
        Public Property Index As String = ""
        Public Function Copy() As CPrintLimit
            Return CType(DeepCopy(Me), CPrintLimit)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintLimitList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CPrintLimit) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrintLimitList
            Return CType(DeepCopy(Me), CPrintLimitList)
        End Function
    End Class
    <Serializable()> Partial Public Class CProtocolAssignInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DstPortFrom As String = ""
        Public Property DstPortTo As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property Name As String = ""
        Public Property PortAssign As String = ""
        Public Property ProtocolDiscrimination As String = ""
        Public Property SrcPortFrom As String = ""
        Public Property SrcPortTo As String = ""
        Public Function Copy() As CProtocolAssignInfo
            Return CType(DeepCopy(Me), CProtocolAssignInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CProtocolAssignList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProtocolAssignList
            Return CType(DeepCopy(Me), CProtocolAssignList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSmtpAuthSettingList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CVerificationStrength
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsCN As Boolean
        Public Property IsChain As Boolean
        Public Property IsExpirationDate As Boolean
        Public Property IsKeyDirections As Boolean
        Public Property IsLapseConfirmation As Boolean
    End Class
End Namespace
