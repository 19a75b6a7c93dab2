' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
    <Serializable()> Partial Public Class CAddressLink
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressLink
            Return CType(DeepCopy(Me), CAddressLink)
        End Function
    End Class
    <Serializable()> Partial Public Class CAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressRange
            Return CType(DeepCopy(Me), CAddressRange)
        End Function
    End Class
    <Serializable()> Partial Public Class CCommunity
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommunity
            Return CType(DeepCopy(Me), CCommunity)
        End Function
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
    <Serializable()> Partial Public Class CDistributedScanSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDistributedScanSetting
            Return CType(DeepCopy(Me), CDistributedScanSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CDpwsExtensionSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDpwsExtensionSetting
            Return CType(DeepCopy(Me), CDpwsExtensionSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CIkeInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIkeInfo
            Return CType(DeepCopy(Me), CIkeInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsec
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsec
            Return CType(DeepCopy(Me), CIpsec)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecManualAhAuthAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecManualAhAuthAlgorithmInfo
            Return CType(DeepCopy(Me), CIpsecManualAhAuthAlgorithmInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecManualEncryptionAlgorithmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecManualEncryptionAlgorithmInfo
            Return CType(DeepCopy(Me), CIpsecManualEncryptionAlgorithmInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecPolicyInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecPolicyInfo
            Return CType(DeepCopy(Me), CIpsecPolicyInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIpsecSaInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIpsecSaInfo
            Return CType(DeepCopy(Me), CIpsecSaInfo)
        End Function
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
    End Class
    <Serializable()> Partial Public Class CKeyboardLink
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CKeyboardLink
            Return CType(DeepCopy(Me), CKeyboardLink)
        End Function
    End Class
    <Serializable()> Partial Public Class CPfsInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPfsInfo
            Return CType(DeepCopy(Me), CPfsInfo)
        End Function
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
    End Class
    <Serializable()> Partial Public Class CProtocolAssign
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProtocolAssign
            Return CType(DeepCopy(Me), CProtocolAssign)
        End Function
    End Class
    <Serializable()> Partial Public Class CProtocolAssignInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProtocolAssignInfo
            Return CType(DeepCopy(Me), CProtocolAssignInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CProtocolAssignList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssign) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProtocolAssignList
            Return CType(DeepCopy(Me), CProtocolAssignList)
        End Function
    End Class
    <Serializable()> Partial Public Class CScanService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanService
            Return CType(DeepCopy(Me), CScanService)
        End Function
    End Class
    <Serializable()> Partial Public Class CWebDavServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavServerSetting
            Return CType(DeepCopy(Me), CWebDavServerSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CWebService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebService
            Return CType(DeepCopy(Me), CWebService)
        End Function
    End Class
End Namespace
