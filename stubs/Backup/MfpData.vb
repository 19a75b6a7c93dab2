' Stand-in for the maker's backup libraries DRADEVIO.bt.psa.v4.BackupV719 and BackupV751 (namespaces
' MfpData and MfpData.DeviceManagement): one saved device in a backup file, and the device management
' info the file keeps with it. This one source is compiled into each library, under the library's
' namespace as root namespace; the project imports the data objects of its version (CDevice).

Namespace MfpData

    ''' <summary>The saved device; in the file its values are kept by member name
    ''' (CDataObjectUtil.ToValues), so a backup stays readable when the data objects change.</summary>
    <Serializable()>
    Public Class CIntegratedMfpData
        Implements Runtime.Serialization.ISerializable

        Public Property Device As CDevice

        Public Sub New()
        End Sub

        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            Dim bytes As Byte() = CType(info.GetValue("Device", GetType(Byte())), Byte())
            If bytes Is Nothing Then Return
            Using ms As New IO.MemoryStream(bytes)
                Device = CType(CDataObjectUtil.FromValues(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(ms), GetType(CDevice)), CDevice)
            End Using
        End Sub

        Public Sub GetObjectData(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext) Implements Runtime.Serialization.ISerializable.GetObjectData
            Dim bytes As Byte() = Nothing
            If Device IsNot Nothing Then
                Using ms As New IO.MemoryStream
                    Call New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Serialize(ms, CDataObjectUtil.ToValues(Device))
                    bytes = ms.ToArray()
                End Using
            End If
            info.AddValue("Device", bytes, GetType(Byte()))
        End Sub
    End Class

    <Serializable()>
    Public Class CMfpData
        Public Property IntegratedMfpData As New CIntegratedMfpData
        Public Property DeviceManagementInfo As New DeviceManagement.CBackupDeviceManagementInfo
    End Class

    <Serializable()>
    Public Class CMfpDataCollection
        Inherits CollectionBase
        Default Public Property Item(ByVal index As Integer) As CMfpData
            Get
                Return CType(List(index), CMfpData)
            End Get
            Set(ByVal value As CMfpData)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CMfpData) As Integer
            Return List.Add(value)
        End Function
    End Class
End Namespace

Namespace MfpData.DeviceManagement

    Public NotInheritable Class CEnumDefine
        ''' <summary>The host's function kinds, under the same names and values as the host's.</summary>
        Public Enum EFunction
            DeviceInfo = 0
            Group = 1
            Paper = 2
            UserBox = 3
            Rate1 = 4
            Rate2 = 5
            PageControl = 6
            BulkCopy = 7
            BulkCopySource = 8
            BookMark = 9
            MarketArea = 10
            MakeOEMModel = 11
            DevicePermission = 12
            CopySettingEnvActionlist = 13
            WindowsNetwork = 14
            ESecurity = 15
            Setting = 16
            ' device information
            INFO = DeviceInfo
            ' address settings
            Address = Group
            EFAddress = Group
            eFunc_Address = Group
            FUNCTION_ADDRESS = Group
            EDIT_ADDRESS = Group
            ADDRESS_SETTING = Group
            ADDRESS_BOOK = Group
            AddressBook = Group
            EAddressBook = Group
            EFncAbr = Group
            EFncGAbr = Group
            EFncPKey = Group
            ' device admin settings
            Admin = Paper
            EFAdmin = Paper
            eFunc_DeviceAdmin = Paper
            FUNCTION_ADMIN = Paper
            EDIT_ADMIN = Paper
            ADMIN_SETTING = Paper
            AdminSetting = Paper
            LoadAdmin = Paper
            LoadDeviceAdminSetting = Paper
            ' authentication settings
            Auth = UserBox
            EFAuth = UserBox
            FUNCTION_AUTH = UserBox
            AUTH_SETTING = UserBox
            AUTHORIZE = UserBox
            FunctionRestrict = UserBox
        End Enum

        Public Enum ELoadOption
            NoLoad = 0
            FunctionOnly = 1
            Expand = 2
            DoReplace = 3
        End Enum
    End Class

    <Serializable()>
    Public Class CAccessPermission
        Public Property FunctionKind As CEnumDefine.EFunction
        Public Property HavePermission As Boolean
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
            For Each p As CAccessPermission In List
                ret.Add(New CAccessPermission With {.FunctionKind = p.FunctionKind, .HavePermission = p.HavePermission})
            Next
            Return ret
        End Function
    End Class

    <Serializable()>
    Public Class CLoadConfig
        Public Property FunctionKind As CEnumDefine.EFunction
        Public Property CanOperate As Boolean
        Public Property DoLoad As Boolean
        Public Property DoWrite As Boolean
        Public Property LastAccessDate As DateTime
        Public Property LoadOption As CEnumDefine.ELoadOption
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
        Public Function Add(ByVal value As CLoadConfig) As Integer
            Return List.Add(value)
        End Function
    End Class

    <Serializable()>
    Public Class CBackupAdminInfo
        Public Property Password As String = ""
    End Class

    <Serializable()>
    Public Class CBackupOpenApiInfo
        Public Property IsConnected As Boolean
        Public Property KMNetHttpdOpenAPiSslUri As String = ""
        Public Property KMNetHttpdOpenAPiUri As String = ""
        Public Property OpenApiPassword As String = ""
        Public Property OpenApiUserName As String = ""
        Public Property Port As Integer
        Public Property SaveOpenApiUserPassword As Boolean
        Public Property SSLOn As Boolean
        Public Property SslPort As Integer
    End Class

    ''' <summary>The device management info as a backup file keeps it.</summary>
    <Serializable()>
    Public Class CBackupDeviceManagementInfo
        Public Property AccessLimitOn As Boolean
        Public Property AccessPermissionList As CAccessPermissionCollection
        Public Property AdminInfo As New CBackupAdminInfo
        Public Property FWVersion As String = ""
        Public Property GroupName As String = ""
        Public Property HostAddress As String = ""
        Public Property IsLocalFileManagement As Boolean
        Public Property IsSelected1 As Boolean
        Public Property IsSelected2 As Boolean
        Public Property KeyIndex As Integer
        Public Property LoadConfigList As CLoadConfigCollection
        Public Property LocalFileName As String = ""
        Public Property MacAddress As String = ""
        Public Property MarketArea As String = ""
        Public Property ModelName As String = ""
        Public Property OpenApiInfo As New CBackupOpenApiInfo
        Public Property RegisterName As String = ""
        Public Property ShowOnList As Boolean
        Public Property Status As Integer
        Public Property SysName As String = ""
        Public Property SysObjectId As String = ""
    End Class
End Namespace
