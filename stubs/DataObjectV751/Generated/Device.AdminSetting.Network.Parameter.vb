' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
    <Serializable()> Partial Public Class CAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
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
        Public AesGmac As String = ""
        Public AesGmacKey As String = ""
        Public AesXcbc As String = ""
        Public AhAuthAlgorithm As String = ""
        Public Md5 As String = ""
        Public Sha1 As String = ""
        Public Sha2 As String = ""
        Public Sha2Key As String = ""
        Public Sha2ManualKey As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthSystemSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsCram_Md5 As Boolean
        Public IsDigest_Md5 As Boolean
        Public IsKerberos As Boolean
        Public IsLogin As Boolean
        Public IsNtlm_v1 As Boolean
        Public IsPlain As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthenticationUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DomainName As String = ""
        Public IsPasswordEnable As Boolean
        Public Password As String = ""
        Public User As String = ""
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
        Public DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CDiffieHellmanList()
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
        Public AesCbc As String = ""
        Public AesCbcKey As String = ""
        Public AesCtr As String = ""
        Public AesCtrKey As String = ""
        Public AesGcm As String = ""
        Public AesGcm64 As String = ""
        Public AesGcm64Key As String = ""
        Public AesGcmKey As String = ""
        Public AesGmac As String = ""
        Public AesGmacKey As String = ""
        Public AesNull As String = ""
        Public Des3Cbc As String = ""
        Public DesCbc As String = ""
    End Class
    <Serializable()> Partial Public Class CIkeInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthenticationAlgorithm As String = ""
        Public EncryptionAlgorithm As String = ""
        Public IsEntry As Boolean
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
        Public AuthenticationType As String = ""
        Public ExpirationDate As String = ""
        Public IsEnable As Boolean
        Public IsPasswordEnable As Boolean
        Public IsUserAuthSyncEnable As Boolean
        Public Password As String = ""
        Public Realm As String = ""
        Public UserAuthLogin As String = ""
        Public UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsec
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CorrespondencePartAddress As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CCorrespondencePartAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CCorrespondencePartAddress()
        Public Ike As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke()
        Public Ike1 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke1()
        Public Ike2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIke2()
        Public IpsecPolicy As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecPolicy = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecPolicy()
        Public IpsecSa As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecSa = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CIpsecSa()
        Public Property IsEnable As Boolean
        Public ProtocolAssign As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CProtocolAssign = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CProtocolAssign()
    End Class
    <Serializable()> Partial Public Class CIpsecManual
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo()
        Public EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEncryptionAlgorithmInfo()
        Public ManualRcvAuthKey As String = ""
        Public ManualRcvEncKey As String = ""
        Public ManualSendAuthKey As String = ""
        Public ManualSendEncKey As String = ""
        Public SaManualRcvSaIndex As String = ""
        Public SaManualSendSaIndex As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Action As String = ""
        Public CorrespondencePartAddressNo As String = ""
        Public Index As String = ""
        Public IpsecSaNo As String = ""
        Public IsEntry As Boolean
        Public Name As String = ""
        Public ProtocolAssignNo As String = ""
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
        Public AhAuthAlgorithm As String = ""
        Public AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAhAuthAlgorithmInfo()
        Public AhAuthenticationAlg As String = ""
        Public CapsuleMode As String = ""
        Public DiffieHellman1 As String = ""
        Public DiffieHellman2 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDiffieHellman2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDiffieHellman2()
        Public EncryptionAlg As String = ""
        Public Esn As String = ""
        Public EspAuthAlgorithm As String = ""
        Public EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CEspAuthAlgorithmInfo()
        Public EspAuthenticationAlg As String = ""
        Public EspEncryptionAlgorithm As String = ""
        Public EspEncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo()
        Public Index As String = ""
        Public IpsecManual As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecManual = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecManual()
        Public IsEntry As Boolean
        Public KeyExchange As String = ""
        Public KeyExchangeAuth As String = ""
        Public KeyExchangeAuthPeer As String = ""
        Public Name As String = ""
        Public PerfectForwardSecrecy As String = ""
        Public ReplayDetection As String = ""
        Public ScrapTime As String = ""
        Public SecurityProtocol As String = ""
        Public TunnelEndPoint As String = ""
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
        Public AuthenticationMethod As String = ""
        Public AuthenticationUserList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUserCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CAuthenticationUserCollection()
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
        Public Index As String = ""
        Public IsEntry As Boolean
        Public IsPasswordEnable As Boolean
        Public Password As String = ""
        Public PasswordEnable As String = ""
        Public User As String = ""
        Public Function Copy() As CMailReceiveSmtpAuthSetting
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomain
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DomainInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDomainInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter.CDomainInfoList()
        Public IsEnable As Boolean
        Public Function Copy() As CMailReceiveSmtpDomain
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomain)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Domain As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomainInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CMailSendAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public OauthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.COauthSetting()
        Public PopBeforeSmtpSetting As String = ""
        Public SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.CSmtpAuthSetting()
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CPfsInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Index As String = ""
        Public IpAddress As String = ""
        Public IpAddressRange As String = ""
        Public IpsecAddrType As String = ""
        Public IsEntry As Boolean
        Public IsPreSharedKeyEnable As Boolean
        Public KeyId As String = ""
        Public Name As String = ""
        Public PreSharedKey As String = ""
        Public PreSharedKeyHex As String = ""
        Public PreSharedKeyString As String = ""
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
        Public Address As String = ""
        Public Index As String = ""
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
        Public DstPortFrom As String = ""
        Public DstPortTo As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
        Public Name As String = ""
        Public PortAssign As String = ""
        Public ProtocolDiscrimination As String = ""
        Public SrcPortFrom As String = ""
        Public SrcPortTo As String = ""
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
        Public IsCN As Boolean
        Public IsChain As Boolean
        Public IsExpirationDate As Boolean
        Public IsKeyDirections As Boolean
        Public IsLapseConfirmation As Boolean
    End Class
End Namespace
