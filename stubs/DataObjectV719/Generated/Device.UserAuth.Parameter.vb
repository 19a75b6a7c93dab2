' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
    <Serializable()> Partial Public Class CAuthCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthCounter
            Return CType(DeepCopy(Me), CAuthCounter)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthDataSearch
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthDataSearch
            Return CType(DeepCopy(Me), CAuthDataSearch)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthMode
            Return CType(DeepCopy(Me), CAuthMode)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthUserSetting
            Return CType(DeepCopy(Me), CAuthUserSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationServerInfo
            Return CType(DeepCopy(Me), CAuthenticationServerInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAuthenticationServerInfoList
            Return CType(DeepCopy(Me), CAuthenticationServerInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CCardInformationWriteSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardInformationWriteSetting
            Return CType(DeepCopy(Me), CCardInformationWriteSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CEmpowermentAuthority
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmpowermentAuthority
            Return CType(DeepCopy(Me), CEmpowermentAuthority)
        End Function
    End Class
    <Serializable()> Partial Public Class CIPAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressRange
            Return CType(DeepCopy(Me), CIPAddressRange)
        End Function
    End Class
    <Serializable()> Partial Public Class CIPAddressRangeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIPAddressRangeList
            Return CType(DeepCopy(Me), CIPAddressRangeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIPAddressRangeSettings
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressRangeSettings
            Return CType(DeepCopy(Me), CIPAddressRangeSettings)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIccServerGroupInfo
            Return CType(DeepCopy(Me), CIccServerGroupInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIccServerGroupInfoList
            Return CType(DeepCopy(Me), CIccServerGroupInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIccServerGroupServerInfo
            Return CType(DeepCopy(Me), CIccServerGroupServerInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIccServerGroupServerInfoList
            Return CType(DeepCopy(Me), CIccServerGroupServerInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintEasyAuthServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintEasyAuthServerSetting
            Return CType(DeepCopy(Me), CPrintEasyAuthServerSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintEasyAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintEasyAuthentication
            Return CType(DeepCopy(Me), CPrintEasyAuthentication)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerDownLimitSettingInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerDownLimitSettingInfo
            Return CType(DeepCopy(Me), CServerDownLimitSettingInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerGroupInfo
            Return CType(DeepCopy(Me), CServerGroupInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CServerGroupInfoList
            Return CType(DeepCopy(Me), CServerGroupInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerGroupSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerGroupSetting
            Return CType(DeepCopy(Me), CServerGroupSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerSetting
            Return CType(DeepCopy(Me), CServerSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSimpleServerGroupInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSimpleServerGroupInfoList
            Return CType(DeepCopy(Me), CSimpleServerGroupInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSimpleServerGroupServerInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupServerInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackCounter
            Return CType(DeepCopy(Me), CTrackCounter)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackSetting
            Return CType(DeepCopy(Me), CTrackSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CUserAndTrack
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserAndTrack
            Return CType(DeepCopy(Me), CUserAndTrack)
        End Function
    End Class
End Namespace
