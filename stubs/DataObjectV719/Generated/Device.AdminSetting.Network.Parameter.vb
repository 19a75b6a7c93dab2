' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
    <Serializable()> Partial Public Class CAddres
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddres
            Return CType(DeepCopy(Me), CAddres)
        End Function
    End Class
    <Serializable()> Partial Public Class CAddressLink
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressLink
            Return CType(DeepCopy(Me), CAddressLink)
        End Function
        Public IsBluetoothLe As Boolean
        Public IsConnectionlimit As Boolean
        Public IsNfc As Boolean
    End Class
    <Serializable()> Partial Public Class CAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressRange
            Return CType(DeepCopy(Me), CAddressRange)
        End Function
        Public AddressInOut As String = ""
        Public AddressPolicy As String = ""
        Public AddressType As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ''' <summary>The flag form of Enable ("On"/"Off"), which the packet filter screen's Enable/Disable set; declared before Enable, so a stored Enable is read last.</summary>
        Public Property IsEnable As Boolean
            Get
                Return Enable = "On"
            End Get
            Set(ByVal value As Boolean)
                Enable = If(value, "On", "Off")
            End Set
        End Property
        Public Enable As String = ""
        Public EndAddress As String = ""
        Public IPv4Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address
        Public IPv6Address As String = ""
        Public Index As String = ""
        Public Property IsEntry As Boolean
        Public IsExist As Boolean
        Public MacAddress As String = ""
        Public StartAddress As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthSystemSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthSystemSetting
            Return CType(DeepCopy(Me), CAuthSystemSetting)
        End Function
        Public IsCram_Md5 As Boolean = True
        Public IsDigest_Md5 As Boolean = True
        Public IsKerberos As Boolean = True
        Public IsLogin As Boolean = True
        Public IsNtlm_v1 As Boolean = True
        Public IsPlain As Boolean = True
    End Class
    <Serializable()> Partial Public Class CAutoConfigListCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAutoConfigListCollection
            Return CType(DeepCopy(Me), CAutoConfigListCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CCommunity
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommunity
            Return CType(DeepCopy(Me), CCommunity)
        End Function
        Public AccessRight As String = ""
        Public CommunityName As String = ""
        Public Index As String = ""
    End Class
    <Serializable()> Partial Public Class CCommunityList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CCommunityList
            Return CType(DeepCopy(Me), CCommunityList)
        End Function
    End Class
    <Serializable()> Partial Public Class CCorrespondencePartAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCorrespondencePartAddress
            Return CType(DeepCopy(Me), CCorrespondencePartAddress)
        End Function
        Public PfsInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList
    End Class
    <Serializable()> Partial Public Class CDiffieHellman
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDiffieHellman
            Return CType(DeepCopy(Me), CDiffieHellman)
        End Function
        Public DiffieHellmanGroup As String = ""
        Public DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList
    End Class
    <Serializable()> Partial Public Class CDiffieHellman2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDiffieHellman2
            Return CType(DeepCopy(Me), CDiffieHellman2)
        End Function
        Public DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList
    End Class
    <Serializable()> Partial Public Class CDiffieHellmanList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CDiffieHellmanList
            Return CType(DeepCopy(Me), CDiffieHellmanList)
        End Function
    End Class
    <Serializable()> Partial Public Class CDistributedScanSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDistributedScanSetting
            Return CType(DeepCopy(Me), CDistributedScanSetting)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CDpwsExtensionSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDpwsExtensionSetting
            Return CType(DeepCopy(Me), CDpwsExtensionSetting)
        End Function
        Public IsEnable As Boolean
        Public ProxySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySettingList
    End Class
    <Serializable()> Partial Public Class CEspAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEspAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CEspAuthAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CEspEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEspEncryptionAlgorithmInfo
            Return CType(DeepCopy(Me), CEspEncryptionAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CIPv4Address
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPv4Address
            Return CType(DeepCopy(Me), CIPv4Address)
        End Function
        Public EndAddress As String = ""
        Public StartAddress As String = ""
    End Class
    <Serializable()> Partial Public Class CIke
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIke
            Return CType(DeepCopy(Me), CIke)
        End Function
        Public IkeInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfoList
    End Class
    <Serializable()> Partial Public Class CIke1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIke1
            Return CType(DeepCopy(Me), CIke1)
        End Function
        Public DiffieHellmanGroup As String = ""
        Public EffectiveTime As String = ""
        Public EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo
        Public EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo
        Public IsEntry As Boolean
        Public NegotiationMode As String = ""
    End Class
    <Serializable()> Partial Public Class CIke2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIke2
            Return CType(DeepCopy(Me), CIke2)
        End Function
        Public DiffieHellman As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman
        Public EffectiveTime As String = ""
        Public EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo
        Public EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo
        Public IsEntry As Boolean
    End Class
    <Serializable()> Partial Public Class CIkeInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIkeInfo
            Return CType(DeepCopy(Me), CIkeInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIkeInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIkeInfoList
            Return CType(DeepCopy(Me), CIkeInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIppAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIppAuthentication
            Return CType(DeepCopy(Me), CIppAuthentication)
        End Function
        Public AuthenticationType As String = ""
        Public Enable As String = ""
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
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsec
            Return CType(DeepCopy(Me), CIpsec)
        End Function
        Public CorrespondencePartAddress As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCorrespondencePartAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCorrespondencePartAddress
        Public Enable As String = ""
        Public Ike As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke
        Public Ike1 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke1
        Public Ike2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke2
        Public IpsecPolicy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicy
        Public IpsecSa As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSa = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSa
        Public Property IsEnable As Boolean
        Public ProtocolAssign As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo
    End Class
    <Serializable()> Partial Public Class CIpsecManual
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecManual
            Return CType(DeepCopy(Me), CIpsecManual)
        End Function
        Public AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualAhAuthAlgorithmInfo
        Public EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo
        Public ManualRcvAuthKey As String = ""
        Public ManualRcvEncKey As String = ""
        Public ManualSendAuthKey As String = ""
        Public ManualSendEncKey As String = ""
        Public SaManualRcvSaIndex As String = ""
        Public SaManualSendSaIndex As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecManualAhAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecManualAhAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CIpsecManualAhAuthAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CIpsecManualEncryptionAlgorithmInfo
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CEncryptionAlgorithmInfo
        Public Shadows Function Copy() As CIpsecManualEncryptionAlgorithmInfo
            Return CType(DeepCopy(Me), CIpsecManualEncryptionAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CIpsecPolicy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecPolicy
            Return CType(DeepCopy(Me), CIpsecPolicy)
        End Function
        Public Cookie As String = ""
        Public DeadPeerDetection As String = ""
        Public DefaultAction As String = ""
        Public IpsecPolicyList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyList
        Public IpsecSettingPassedIcmp As String = ""
        Public IpsecSettingPassedIcmpV6 As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecPolicyInfo
            Return CType(DeepCopy(Me), CIpsecPolicyInfo)
        End Function
        Public Action As String = ""
        Public CorrespondencePartAddressNo As Integer
        Public Detection As String = ""
        Public Index As String = ""
        Public IpsecSaNo As String = ""
        Public IsEntry As Boolean
        Public Name As String = ""
        Public ProtocolAssignNo As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIpsecPolicyList
            Return CType(DeepCopy(Me), CIpsecPolicyList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecSa
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecSa
            Return CType(DeepCopy(Me), CIpsecSa)
        End Function
        Public IpsecSaInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
    End Class
    <Serializable()> Partial Public Class CIpsecSaInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecSaInfo
            Return CType(DeepCopy(Me), CIpsecSaInfo)
        End Function
        Public AhAuthAlgorithm As String = ""
        Public AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAhAuthAlgorithmInfo
        Public AhAuthenticationAlg As String = ""
        Public CapsuleMode As String = ""
        Public DiffieHellman1 As String = ""
        Public DiffieHellman2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman2
        Public EncryptionAlg As String = ""
        Public Entry As String = ""
        Public Esn As String = ""
        Public EspAuthAlgorithm As String = ""
        Public EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo
        Public EspAuthenticationAlg As String = ""
        Public EspEncryptionAlgorithm As String = ""
        Public EspEncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo
        Public Index As String = ""
        Public IpsecManual As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManual = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManual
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
    End Class
    <Serializable()> Partial Public Class CIpsecSaInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIpsecSaInfoList
            Return CType(DeepCopy(Me), CIpsecSaInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpv6Address
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpv6Address
            Return CType(DeepCopy(Me), CIpv6Address)
        End Function
        Public AutoInfo As String = ""
        Public GatewayAddress As String = ""
        Public GlobalAddress As String = ""
        Public IsAuto As Boolean
        Public IsDhcp As Boolean
        Public LinkLocalAddress As String = ""
        Public PrefixLength As String = ""
    End Class
    <Serializable()> Partial Public Class CKeyboardLink
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CKeyboardLink
            Return CType(DeepCopy(Me), CKeyboardLink)
        End Function
        Public IsBluetoothLe As Boolean
        Public IsConnectionlimit As Boolean
        Public IsNfc As Boolean
    End Class
    <Serializable()> Partial Public Class CLdapServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdapServer
            Return CType(DeepCopy(Me), CLdapServer)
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
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpAuthSetting
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthSetting)
        End Function
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
        Public IsPasswordEnable As Boolean
        Public Password As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomainInfo)
        End Function
        Public Domain As String = ""
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
    End Class
    <Serializable()> Partial Public Class CMailSendAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailSendAuthentication
            Return CType(DeepCopy(Me), CMailSendAuthentication)
        End Function
        Public OauthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.COauthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.COauthSetting
        Public PopBeforeSmtpSetting As String = ""
        Public SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSmtpAuthSetting
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class COauthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COauthSetting
            Return CType(DeepCopy(Me), COauthSetting)
        End Function
        Public AccessScope As String = ""
        Public AccessTokenAcquisitionURL As String = ""
        Public AuthorizationURLBase As String = ""
        Public ClientID As String = ""
        Public EnableTokenAutoDelete As String = ""
        Public OauthProviderType As String = ""
    End Class
    <Serializable()> Partial Public Class CPfsInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPfsInfo
            Return CType(DeepCopy(Me), CPfsInfo)
        End Function
        Public Address As String = ""
        Public CapsuleMode As String = ""
        Public Entry As String = ""
        Public Index As String = ""
        Public IpAddress As String = ""
        Public IpAddressRange As String = ""
        Public IpsecAddrType As String = ""
        Public IsEntry As Boolean
        Public IsPerfectForwardSecrecy As Boolean
        Public IsPreSharedKeyEnable As Boolean
        Public KeyId As String = ""
        Public Name As String = ""
        Public PerfectForwardSecrecy As String = ""
        Public PreSharedKey As String = ""
        Public PreSharedKeyHex As String = ""
        Public PreSharedKeyString As String = ""
    End Class
    <Serializable()> Partial Public Class CPfsInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPfsInfoList
            Return CType(DeepCopy(Me), CPfsInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintLimit
            Return CType(DeepCopy(Me), CPrintLimit)
        End Function
        Public Address As String = ""
        Public Index As String = ""
    End Class
    <Serializable()> Partial Public Class CPrintLimitList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintLimit) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrintLimitList
            Return CType(DeepCopy(Me), CPrintLimitList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintService
            Return CType(DeepCopy(Me), CPrintService)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public IsWsdPrint As Boolean
        Public PlaceName As String = ""
        Public PrinterInfo As String = ""
        Public PrinterName As String = ""
        Public WsdPrint As String = ""
    End Class
    <Serializable()> Partial Public Class CProtocolAssignInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProtocolAssignInfo
            Return CType(DeepCopy(Me), CProtocolAssignInfo)
        End Function
        Public DstPortFrom As String = ""
        Public DstPortTo As String = ""
        Public IcmpMsgType As String = ""
        Public Icmpv6MsgType As String = ""
        Public Index As String = ""
        Public IsEntry As Boolean
        Public Name As String = ""
        Public PortAssign As String = ""
        Public ProtocolAssignList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList
        Public ProtocolDiscrimination As String = ""
        Public SrcPortFrom As String = ""
        Public SrcPortTo As String = ""
    End Class
    <Serializable()> Partial Public Class CProtocolAssignList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProtocolAssignList
            Return CType(DeepCopy(Me), CProtocolAssignList)
        End Function
    End Class
    <Serializable()> Partial Public Class CProxySetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProxySetting
            Return CType(DeepCopy(Me), CProxySetting)
        End Function
        Public Address As String = ""
        Public Directory As String = ""
        Public Index As String = ""
        Public IsSsl As Boolean
        Public PortNo As String = ""
        Public Ssl As String = ""
    End Class
    <Serializable()> Partial Public Class CProxySettingList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySetting) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProxySettingList
            Return CType(DeepCopy(Me), CProxySettingList)
        End Function
    End Class
    <Serializable()> Partial Public Class CScanService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanService
            Return CType(DeepCopy(Me), CScanService)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public PlaceName As String = ""
        Public ScannerInfo As String = ""
        Public ScannerName As String = ""
        Public TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CSecurityContext
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSecurityContext
            Return CType(DeepCopy(Me), CSecurityContext)
        End Function
        Public LifeTime As String = ""
        Public ServiceID As String = ""
    End Class
    <Serializable()> Partial Public Class CSnmpUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSnmpUser
            Return CType(DeepCopy(Me), CSnmpUser)
        End Function
        Public AccessType As String = ""
        Public AuthPassword As String = ""
        Public AuthPasswordRe As String = ""
        Public CurrentAuthPassword As String = ""
        Public CurrentPrivacyPassword As String = ""
        Public Index As String = ""
        Public IsEnableAuthPassword As Boolean
        Public IsEnablePrivacyPassword As Boolean
        Public PrivacyPassword As String = ""
        Public PrivacyPasswordRe As String = ""
        Public UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CTcpipAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpipAddress
            Return CType(DeepCopy(Me), CTcpipAddress)
        End Function
        Public AutoConfigList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAutoConfigListCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAutoConfigListCollection
        Public Gateway As String = ""
        Public IpAddress As String = ""
        Public IpDefinitionMethod As String = ""
        Public Subnetmask As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavServerSetting
            Return CType(DeepCopy(Me), CWebDavServerSetting)
        End Function
        Public CounterPassword As String = ""
        Public CurrentCounterPassword As String = ""
        Public Enable As String = ""
        Public IsCounterPasswordWrite As Boolean
        Public IsEnable As Boolean
        Public IsInitialPasswordCheck As Boolean
        Public ReinputPass As String = ""
        Public Ssl As String = ""
    End Class
    <Serializable()> Partial Public Class CWebService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebService
            Return CType(DeepCopy(Me), CWebService)
        End Function
        Public EnableSsl As String = ""
        Public FriendlyName As String = ""
        Public IsEnableSsl As Boolean
        Public IsPublicationService As Boolean
        Public PublicationService As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CWebServiceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebServiceSetting
            Return CType(DeepCopy(Me), CWebServiceSetting)
        End Function
        Public DistributedScanSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDistributedScanSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDistributedScanSetting
        Public DpwsExtensionSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDpwsExtensionSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDpwsExtensionSetting
        Public PrintService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintService
        Public ScanService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CScanService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CScanService
        Public WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebService
    End Class
End Namespace
