' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement (host interface library):
' the management info the host keeps for one registered device and hands to a plugin.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

    <Serializable()>
    Public Class CLoadConfig
        Public Property FunctionKind As EFunction
        Public Property DoLoad As Boolean = True
        Public Property LoadOption As ELoadOption = ELoadOption.FunctionOnly
        Public Property LastAccessDate As DateTime = DateTime.MinValue
        Public Property CanOperate As Boolean = True
        Public Property DoWrite As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal _FunctionKind As EFunction, ByVal _DoLoad As Boolean)
            FunctionKind = _FunctionKind
            DoLoad = _DoLoad
        End Sub

        Public Function Copy() As CLoadConfig
            Return CType(MemberwiseClone(), CLoadConfig)
        End Function
    End Class

    <Serializable()>
    Public Class CLoadConfigCollection
        Inherits CollectionBase

        Default Public Property Item(ByVal index As Integer) As CLoadConfig
            Get
                Return CType(List(index), CLoadConfig)
            End Get
            Set(ByVal value As CLoadConfig)
                List(index) = value
            End Set
        End Property

        ''' <summary>The config of a function kind (aliases of one kind find the same), Nothing when absent.</summary>
        Public ReadOnly Property ItemByFunction(ByVal _Function As EFunction) As CLoadConfig
            Get
                For Each c As CLoadConfig In List
                    If c.FunctionKind = _Function Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(ByVal value As CLoadConfig) As Integer
            Return List.Add(value)
        End Function

        Public Sub Remove(ByVal value As CLoadConfig)
            List.Remove(value)
        End Sub

        Public Function Copy() As CLoadConfigCollection
            Dim ret As New CLoadConfigCollection
            For Each c As CLoadConfig In List
                ret.Add(c.Copy())
            Next
            Return ret
        End Function
    End Class

    <Serializable()>
    Public Class CSuperRestoreInfo
        Public Property Enable As Boolean
        Public Property FileName As String = ""
        Public Function Copy() As CSuperRestoreInfo
            Return CType(MemberwiseClone(), CSuperRestoreInfo)
        End Function
    End Class

    <Serializable()>
    Public Class CAdminInfo
        Public Property Password As String = ""
        Public Property SavePassword As Boolean
        Public Function Copy() As CAdminInfo
            Return CType(MemberwiseClone(), CAdminInfo)
        End Function
    End Class

    <Serializable()>
    Public Class COpenApiInfo
        Public Property OpenApiUserName As String = ""
        Public Property OpenApiPassword As String = ""
        Public Property SaveOpenApiUserPassword As Boolean
        Public Property Port As Integer = 9090
        Public Property SslPort As Integer = 9091
        Public Property SSLOn As Boolean
        Public Property IsConnected As Boolean
        Public Property KMNetHttpdOpenAPiUri As String = ""
        Public Property KMNetHttpdOpenAPiSslUri As String = ""
        Public Function Copy() As COpenApiInfo
            Return CType(MemberwiseClone(), COpenApiInfo)
        End Function
    End Class

    <Serializable()>
    Public Class CAccessPermission
        Public Property FunctionKind As EFunction
        Public Property HavePermission As Boolean = True
        Public Function Copy() As CAccessPermission
            Return CType(MemberwiseClone(), CAccessPermission)
        End Function
    End Class

    <Serializable()>
    Public Class CAccessPermissionCollection
        Inherits CollectionBase
        Default Public Property Item(ByVal index As Integer) As CAccessPermission
            Get
                Return CType(List(index), CAccessPermission)
            End Get
            Set(ByVal value As CAccessPermission)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CAccessPermission) As Integer
            Return List.Add(value)
        End Function
        Public Function Copy() As CAccessPermissionCollection
            Dim ret As New CAccessPermissionCollection
            For Each c As CAccessPermission In List
                ret.Add(c.Copy())
            Next
            Return ret
        End Function
    End Class

    ''' <summary>
    ''' What the host knows of one registered device: where it is, how it was identified, which
    ''' functions the user chose to load, the admin and OpenAPI logins, and the local-file mode.
    ''' </summary>
    <Serializable()>
    Public Class CDeviceManagementInfo
        Public Property HostAddress As String = "127.0.0.1"
        Public Property MacAddress As String = ""
        Public Property SysObjectId As String = ""
        Public Property SysName As String = ""
        Public Property ModelName As String = ""
        Public Property FWVersion As String = ""
        Public Property RegisterName As String = ""
        Public Property GroupName As String = ""
        Public Property MarketArea As String = "Japan"
        Public Property IsLocalFileManagement As Boolean
        Public Property LocalFileName As String = ""
        Public Property KeyIndex As Integer
        Public Property IsSelected1 As Boolean
        Public Property IsSelected2 As Boolean
        Public Property ShowOnList As Boolean = True
        Public Property Status As Integer
        Public Property AccessLimitOn As Boolean
        Public Property LoadConfigList As CLoadConfigCollection = DefaultLoadConfigList()
        Public Property SuperRestoreInfo As New CSuperRestoreInfo
        Public Property AdminInfo As New CAdminInfo
        Public Property OpenApiInfo As New COpenApiInfo
        Public Property AccessPermissionList As New CAccessPermissionCollection

        ''' <summary>
        ''' A new device loads device info, address, admin and auth settings; the host also keeps a config,
        ''' not loaded, for each other function kind its plugins ask about.
        ''' </summary>
        Private Shared Function DefaultLoadConfigList() As CLoadConfigCollection
            Dim ret As New CLoadConfigCollection
            ret.Add(New CLoadConfig(EFunction.DeviceInfo, True))
            ret.Add(New CLoadConfig(EFunction.Group, True))
            ret.Add(New CLoadConfig(EFunction.Paper, True))
            ret.Add(New CLoadConfig(EFunction.UserBox, True))
            ret.Add(New CLoadConfig(EFunction.Rate1, False))
            ret.Add(New CLoadConfig(EFunction.Rate2, False))
            ret.Add(New CLoadConfig(EFunction.PageControl, False))
            ret.Add(New CLoadConfig(EFunction.BookMark, False))
            ret.Add(New CLoadConfig(EFunction.DevicePermission, False))
            ret.Add(New CLoadConfig(EFunction.WindowsNetwork, False))
            ret.Add(New CLoadConfig(EFunction.ESecurity, False))
            ret.Add(New CLoadConfig(EFunction.Setting, False))
            Return ret
        End Function

        ''' <summary>True when the config of that function kind exists and is set to load.</summary>
        Public Function IsLoadFunction(ByVal _Function As EFunction) As Boolean
            Dim c As CLoadConfig = LoadConfigList.ItemByFunction(_Function)
            Return c IsNot Nothing AndAlso c.DoLoad
        End Function

        Public Function Copy() As CDeviceManagementInfo
            Dim ret As CDeviceManagementInfo = CType(MemberwiseClone(), CDeviceManagementInfo)
            ret.LoadConfigList = LoadConfigList.Copy()
            ret.SuperRestoreInfo = SuperRestoreInfo.Copy()
            ret.AdminInfo = AdminInfo.Copy()
            ret.OpenApiInfo = OpenApiInfo.Copy()
            ret.AccessPermissionList = AccessPermissionList.Copy()
            Return ret
        End Function
    End Class
End Namespace
