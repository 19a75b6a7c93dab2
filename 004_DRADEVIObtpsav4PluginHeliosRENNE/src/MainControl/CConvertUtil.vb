' Copies an interface-layer device management record into the backup data object, field by field
' and including the nested admin and OpenApi settings. Both lists are rebuilt item by item rather
' than shared. Their enum fields are translated by member name through Enum.Parse, so a source
' value needs a same-named member in the backup EFunction or ELoadOption enum, or parsing throws
' ArgumentException. A Nothing source list produces a Nothing result list.
Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v4.BackupV719
Imports DRADEVIO.bt.psa.v4.BackupV719.MfpData.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719


Namespace MainControl
Public Class CConvertUtil

    ''' <summary>
    ''' Writes into ret.AdminInfo and ret.OpenApiInfo directly, so it relies on the
    ''' CBackupDeviceManagementInfo constructor having created those nested objects; source and its
    ''' nested objects must also be non-Nothing.
    ''' </summary>
    Public Shared Function ConvertDeviceManagementInfo(ByVal source As InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As CBackupDeviceManagementInfo
        Dim ret As New CBackupDeviceManagementInfo()
        ret.AccessLimitOn = source.AccessLimitOn
        Dim accessPermissionList As CAccessPermissionCollection = convertAccessPermessionList(source.AccessPermissionList)
        ' When the source has no permission list, ret keeps whatever list its constructor set up
        ' rather than being set to Nothing. Otherwise a Copy of the converted collection is
        ' stored.
        If accessPermissionList IsNot Nothing Then
            ret.AccessPermissionList = accessPermissionList.Copy()
        End If
        ret.AdminInfo.Password = source.AdminInfo.Password
        ret.FWVersion = source.FWVersion
        ret.GroupName = source.GroupName
        ret.HostAddress = source.HostAddress
        ret.IsLocalFileManagement = source.IsLocalFileManagement
        ret.IsSelected1 = source.IsSelected1
        ret.IsSelected2 = source.IsSelected2
        ret.KeyIndex = source.KeyIndex
        ' Assigned without a Nothing check, so a Nothing source list leaves this property Nothing,
        ' unlike the permission list above.
        ret.LoadConfigList = convertLoadConfigList(source.LoadConfigList)
        ret.LocalFileName = source.LocalFileName
        ret.MacAddress = source.MacAddress
        ret.MarketArea = source.MarketArea
        ret.ModelName = source.ModelName
        ret.OpenApiInfo.IsConnected = source.OpenApiInfo.IsConnected
        ret.OpenApiInfo.KMNetHttpdOpenAPiSslUri = source.OpenApiInfo.KMNetHttpdOpenAPiSslUri
        ret.OpenApiInfo.KMNetHttpdOpenAPiUri = source.OpenApiInfo.KMNetHttpdOpenAPiUri
        ret.OpenApiInfo.OpenApiPassword = source.OpenApiInfo.OpenApiPassword
        ret.OpenApiInfo.OpenApiUserName = source.OpenApiInfo.OpenApiUserName
        ret.OpenApiInfo.Port = source.OpenApiInfo.Port
        ret.OpenApiInfo.SaveOpenApiUserPassword = source.OpenApiInfo.SaveOpenApiUserPassword
        ret.OpenApiInfo.SSLOn = source.OpenApiInfo.SSLOn
        ret.OpenApiInfo.SslPort = source.OpenApiInfo.SslPort
        ret.OpenApiInfo.Port = source.OpenApiInfo.Port
        ret.RegisterName = source.RegisterName
        ret.ShowOnList = source.ShowOnList
        ret.Status = source.Status
        ret.SysName = source.SysName
        ret.SysObjectId = source.SysObjectId

        Return ret
    End Function
    ''' <summary>
    ''' AccessPermissionCollectionをコレクションに変換する。
    ''' </summary>
    Private Shared Function convertAccessPermessionList(ByVal sourceList As InterfaceDefine.DeviceManagement.CAccessPermissionCollection) As CAccessPermissionCollection
        ' Nothingチェック
        If sourceList Is Nothing Then
            Return Nothing
        End If
        Dim ret As New MfpData.DeviceManagement.CAccessPermissionCollection()
        Dim tmpAccessPermission As CAccessPermission
        ' 各コレクションのデータを移し替える
        For i As Integer = 0 To sourceList.Count - 1
            tmpAccessPermission = New CAccessPermission()
            ' Translation goes by name, not number: a source member named X becomes the backup
            ' member named X, even when the two enums give X different numeric values. The Object
            ' returned by Enum.Parse is converted implicitly on assignment.
            tmpAccessPermission.FunctionKind = [Enum].Parse(GetType(MfpData.DeviceManagement.CEnumDefine.EFunction), sourceList(i).FunctionKind.ToString())
            tmpAccessPermission.HavePermission = sourceList(i).HavePermission
            ret.Add(tmpAccessPermission)
        Next
        Return ret
    End Function

    ''' <summary>
    ''' LoadConfigCollectionをコレクションに変換する
    ''' </summary>
    Private Shared Function convertLoadConfigList(ByVal sourceList As InterfaceDefine.DeviceManagement.CLoadConfigCollection) As CLoadConfigCollection
        ' Nothingチェック
        If sourceList Is Nothing Then
            Return Nothing
        End If

        Dim ret As New CLoadConfigCollection()
        Dim obj As CLoadConfig

        For i As Integer = 0 To sourceList.Count - 1
            obj = New CLoadConfig()
            obj.FunctionKind = [Enum].Parse(GetType(MfpData.DeviceManagement.CEnumDefine.EFunction), sourceList(i).FunctionKind.ToString())
            obj.CanOperate = sourceList(i).CanOperate
            obj.DoLoad = sourceList(i).DoLoad
            obj.DoWrite = sourceList(i).DoWrite
            obj.LastAccessDate = sourceList(i).LastAccessDate
            ' The load option is translated by member name as well, so it fails the same way when
            ' the backup ELoadOption enum has no matching member.
            obj.LoadOption = [Enum].Parse(GetType(MfpData.DeviceManagement.CEnumDefine.ELoadOption), sourceList(i).LoadOption.ToString())
            ret.Add(obj)
        Next
        Return ret
    End Function
End Class
End Namespace
