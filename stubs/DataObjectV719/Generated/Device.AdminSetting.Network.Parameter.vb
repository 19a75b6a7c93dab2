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
        Public Property IsBluetoothLe As Boolean
        Public Property IsConnectionlimit As Boolean
        Public Property IsNfc As Boolean
    End Class
    <Serializable()> Partial Public Class CAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressRange
            Return CType(DeepCopy(Me), CAddressRange)
        End Function
        Public Property AddressInOut As String = ""
        Public Property AddressPolicy As String = ""
        Public Property AddressType As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ''' <summary>The flag form of Enable ("On"/"Off"), which the packet filter screen's Enable/Disable set; declared before Enable, so a stored Enable is read last.</summary>
        Public Property IsEnable As Boolean
            Get
                Return Enable = "On"
            End Get
            Set(ByVal value As Boolean)
                Enable = If(value, "On", "Off")
            End Set
        End Property
        Public Property Enable As String = ""
        Public Property EndAddress As String = ""
        Public Property IPv4Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIPv4Address
        Public Property IPv6Address As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property IsExist As Boolean
        Public Property MacAddress As String = ""
        Public Property StartAddress As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthSystemSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthSystemSetting
            Return CType(DeepCopy(Me), CAuthSystemSetting)
        End Function
        Public Property IsCram_Md5 As Boolean = True
        Public Property IsDigest_Md5 As Boolean = True
        Public Property IsKerberos As Boolean = True
        Public Property IsLogin As Boolean = True
        Public Property IsNtlm_v1 As Boolean = True
        Public Property IsPlain As Boolean = True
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
        Public Property AccessRight As String = ""
        Public Property CommunityName As String = ""
        Public Property Index As String = ""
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
        Public Property PfsInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList
    End Class
    <Serializable()> Partial Public Class CDiffieHellman
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDiffieHellman
            Return CType(DeepCopy(Me), CDiffieHellman)
        End Function
        Public Property DiffieHellmanGroup As String = ""
        Public Property DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList
    End Class
    <Serializable()> Partial Public Class CDiffieHellman2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDiffieHellman2
            Return CType(DeepCopy(Me), CDiffieHellman2)
        End Function
        Public Property DiffieHellmanList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellmanList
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
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CDpwsExtensionSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDpwsExtensionSetting
            Return CType(DeepCopy(Me), CDpwsExtensionSetting)
        End Function
        Public Property IsEnable As Boolean
        Public Property ProxySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProxySettingList
    End Class
    <Serializable()> Partial Public Class CEspAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEspAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CEspAuthAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CEspEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEspEncryptionAlgorithmInfo
            Return CType(DeepCopy(Me), CEspEncryptionAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CIPv4Address
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPv4Address
            Return CType(DeepCopy(Me), CIPv4Address)
        End Function
        Public Property EndAddress As String = ""
        Public Property StartAddress As String = ""
    End Class
    <Serializable()> Partial Public Class CIke
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIke
            Return CType(DeepCopy(Me), CIke)
        End Function
        Public Property IkeInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfoList
    End Class
    <Serializable()> Partial Public Class CIke1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIke1
            Return CType(DeepCopy(Me), CIke1)
        End Function
        Public Property DiffieHellmanGroup As String = ""
        Public Property EffectiveTime As String = ""
        Public Property EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo
        Public Property EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo
        Public Property IsEntry As Boolean
        Public Property NegotiationMode As String = ""
    End Class
    <Serializable()> Partial Public Class CIke2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIke2
            Return CType(DeepCopy(Me), CIke2)
        End Function
        Public Property DiffieHellman As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman
        Public Property EffectiveTime As String = ""
        Public Property EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo
        Public Property EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo
        Public Property IsEntry As Boolean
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
        Public Property AuthenticationType As String = ""
        Public Property Enable As String = ""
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
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsec
            Return CType(DeepCopy(Me), CIpsec)
        End Function
        Public Property CorrespondencePartAddress As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCorrespondencePartAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CCorrespondencePartAddress
        Public Property Enable As String = ""
        Public Property Ike As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke
        Public Property Ike1 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke1
        Public Property Ike2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIke2
        Public Property IpsecPolicy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicy
        Public Property IpsecSa As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSa = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSa
        Public Property IsEnable As Boolean
        Public Property ProtocolAssign As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo
    End Class
    <Serializable()> Partial Public Class CIpsecManual
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecManual
            Return CType(DeepCopy(Me), CIpsecManual)
        End Function
        Public Property AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualAhAuthAlgorithmInfo
        Public Property EncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo
        Public Property ManualRcvAuthKey As String = ""
        Public Property ManualRcvEncKey As String = ""
        Public Property ManualSendAuthKey As String = ""
        Public Property ManualSendEncKey As String = ""
        Public Property SaManualRcvSaIndex As String = ""
        Public Property SaManualSendSaIndex As String = ""
    End Class
    <Serializable()> Partial Public Class CIpsecManualAhAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecManualAhAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CIpsecManualAhAuthAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CIpsecManualEncryptionAlgorithmInfo
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CEncryptionAlgorithmInfo
        Public Shadows Function Copy() As CIpsecManualEncryptionAlgorithmInfo
            Return CType(DeepCopy(Me), CIpsecManualEncryptionAlgorithmInfo)
        End Function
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
    <Serializable()> Partial Public Class CIpsecPolicy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecPolicy
            Return CType(DeepCopy(Me), CIpsecPolicy)
        End Function
        Public Property Cookie As String = ""
        Public Property DeadPeerDetection As String = ""
        Public Property DefaultAction As String = ""
        Public Property IpsecPolicyList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyList
        Public Property IpsecSettingPassedIcmp As String = ""
        Public Property IpsecSettingPassedIcmpV6 As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecPolicyInfo
            Return CType(DeepCopy(Me), CIpsecPolicyInfo)
        End Function
        Public Property Action As String = ""
        Public Property CorrespondencePartAddressNo As Integer
        Public Property Detection As String = ""
        Public Property Index As String = ""
        Public Property IpsecSaNo As String = ""
        Public Property IsEntry As Boolean
        Public Property Name As String = ""
        Public Property ProtocolAssignNo As String = ""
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
        Public Property IpsecSaInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
    End Class
    <Serializable()> Partial Public Class CIpsecSaInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecSaInfo
            Return CType(DeepCopy(Me), CIpsecSaInfo)
        End Function
        Public Property AhAuthAlgorithm As String = ""
        Public Property AhAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAhAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAhAuthAlgorithmInfo
        Public Property AhAuthenticationAlg As String = ""
        Public Property CapsuleMode As String = ""
        Public Property DiffieHellman1 As String = ""
        Public Property DiffieHellman2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDiffieHellman2
        Public Property EncryptionAlg As String = ""
        Public Property Entry As String = ""
        Public Property Esn As String = ""
        Public Property EspAuthAlgorithm As String = ""
        Public Property EspAuthAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspAuthAlgorithmInfo
        Public Property EspAuthenticationAlg As String = ""
        Public Property EspEncryptionAlgorithm As String = ""
        Public Property EspEncryptionAlgorithmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CEspEncryptionAlgorithmInfo
        Public Property Index As String = ""
        Public Property IpsecManual As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManual = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManual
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
        Public Property AutoInfo As String = ""
        Public Property GatewayAddress As String = ""
        Public Property GlobalAddress As String = ""
        Public Property IsAuto As Boolean
        Public Property IsDhcp As Boolean
        Public Property LinkLocalAddress As String = ""
        Public Property PrefixLength As String = ""
    End Class
    <Serializable()> Partial Public Class CKeyboardLink
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CKeyboardLink
            Return CType(DeepCopy(Me), CKeyboardLink)
        End Function
        Public Property IsBluetoothLe As Boolean
        Public Property IsConnectionlimit As Boolean
        Public Property IsNfc As Boolean
    End Class
    <Serializable()> Partial Public Class CLdapServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdapServer
            Return CType(DeepCopy(Me), CLdapServer)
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
    <Serializable()> Partial Public Class CMailReceiveSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpAuthSetting
            Return CType(DeepCopy(Me), CMailReceiveSmtpAuthSetting)
        End Function
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property IsPasswordEnable As Boolean
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CMailReceiveSmtpDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailReceiveSmtpDomainInfo
            Return CType(DeepCopy(Me), CMailReceiveSmtpDomainInfo)
        End Function
        Public Property Domain As String = ""
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
    End Class
    <Serializable()> Partial Public Class CMailSendAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailSendAuthentication
            Return CType(DeepCopy(Me), CMailSendAuthentication)
        End Function
        Public Property OauthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.COauthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.COauthSetting
        Public Property PopBeforeSmtpSetting As String = ""
        Public Property SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSmtpAuthSetting
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class COauthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COauthSetting
            Return CType(DeepCopy(Me), COauthSetting)
        End Function
        Public Property AccessScope As String = ""
        Public Property AccessTokenAcquisitionURL As String = ""
        Public Property AuthorizationURLBase As String = ""
        Public Property ClientID As String = ""
        Public Property EnableTokenAutoDelete As String = ""
        Public Property OauthProviderType As String = ""
    End Class
    <Serializable()> Partial Public Class CPfsInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPfsInfo
            Return CType(DeepCopy(Me), CPfsInfo)
        End Function
        Public Property Address As String = ""
        Public Property CapsuleMode As String = ""
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IpAddress As String = ""
        Public Property IpAddressRange As String = ""
        Public Property IpsecAddrType As String = ""
        Public Property IsEntry As Boolean
        Public Property IsPerfectForwardSecrecy As Boolean
        Public Property IsPreSharedKeyEnable As Boolean
        Public Property KeyId As String = ""
        Public Property Name As String = ""
        Public Property PerfectForwardSecrecy As String = ""
        Public Property PreSharedKey As String = ""
        Public Property PreSharedKeyHex As String = ""
        Public Property PreSharedKeyString As String = ""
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
        Public Property Address As String = ""
        Public Property Index As String = ""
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
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property IsWsdPrint As Boolean
        Public Property PlaceName As String = ""
        Public Property PrinterInfo As String = ""
        Public Property PrinterName As String = ""
        Public Property WsdPrint As String = ""
    End Class
    <Serializable()> Partial Public Class CProtocolAssignInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProtocolAssignInfo
            Return CType(DeepCopy(Me), CProtocolAssignInfo)
        End Function
        Public Property DstPortFrom As String = ""
        Public Property DstPortTo As String = ""
        Public Property IcmpMsgType As String = ""
        Public Property Icmpv6MsgType As String = ""
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property Name As String = ""
        Public Property PortAssign As String = ""
        Public Property ProtocolAssignList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList
        Public Property ProtocolDiscrimination As String = ""
        Public Property SrcPortFrom As String = ""
        Public Property SrcPortTo As String = ""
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
        Public Property Address As String = ""
        Public Property Directory As String = ""
        Public Property Index As String = ""
        Public Property IsSsl As Boolean
        Public Property PortNo As String = ""
        Public Property Ssl As String = ""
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
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property PlaceName As String = ""
        Public Property ScannerInfo As String = ""
        Public Property ScannerName As String = ""
        Public Property TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CSecurityContext
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSecurityContext
            Return CType(DeepCopy(Me), CSecurityContext)
        End Function
        Public Property LifeTime As String = ""
        Public Property ServiceID As String = ""
    End Class
    <Serializable()> Partial Public Class CSnmpUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSnmpUser
            Return CType(DeepCopy(Me), CSnmpUser)
        End Function
        Public Property AccessType As String = ""
        Public Property AuthPassword As String = ""
        Public Property AuthPasswordRe As String = ""
        Public Property CurrentAuthPassword As String = ""
        Public Property CurrentPrivacyPassword As String = ""
        Public Property Index As String = ""
        Public Property IsEnableAuthPassword As Boolean
        Public Property IsEnablePrivacyPassword As Boolean
        Public Property PrivacyPassword As String = ""
        Public Property PrivacyPasswordRe As String = ""
        Public Property UserName As String = ""
    End Class
    <Serializable()> Partial Public Class CTcpipAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTcpipAddress
            Return CType(DeepCopy(Me), CTcpipAddress)
        End Function
        Public Property AutoConfigList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAutoConfigListCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAutoConfigListCollection
        Public Property Gateway As String = ""
        Public Property IpAddress As String = ""
        Public Property IpDefinitionMethod As String = ""
        Public Property Subnetmask As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavServerSetting
            Return CType(DeepCopy(Me), CWebDavServerSetting)
        End Function
        Public Property CounterPassword As String = ""
        Public Property CurrentCounterPassword As String = ""
        Public Property Enable As String = ""
        Public Property IsCounterPasswordWrite As Boolean
        Public Property IsEnable As Boolean
        Public Property IsInitialPasswordCheck As Boolean
        Public Property ReinputPass As String = ""
        Public Property Ssl As String = ""
    End Class
    <Serializable()> Partial Public Class CWebService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebService
            Return CType(DeepCopy(Me), CWebService)
        End Function
        Public Property EnableSsl As String = ""
        Public Property FriendlyName As String = ""
        Public Property IsEnableSsl As Boolean
        Public Property IsPublicationService As Boolean
        Public Property PublicationService As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CWebServiceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebServiceSetting
            Return CType(DeepCopy(Me), CWebServiceSetting)
        End Function
        Public Property DistributedScanSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDistributedScanSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDistributedScanSetting
        Public Property DpwsExtensionSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDpwsExtensionSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CDpwsExtensionSetting
        Public Property PrintService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPrintService
        Public Property ScanService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CScanService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CScanService
        Public Property WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebService
    End Class
End Namespace
