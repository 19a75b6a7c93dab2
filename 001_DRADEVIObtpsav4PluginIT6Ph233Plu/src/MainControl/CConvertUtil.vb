' Copies a v2 plugin device management record into a new v4 backup record, one property at a time.
' The two nested collections go through private helpers that rebuild each item and map enum
' members by name. The helper does this by formatting the source value with ToString and passing
' that text to Enum.Parse for the target enum type. The source record and its AdminInfo and
' OpenApiInfo objects are read directly, so a Nothing there raises NullReferenceException. A
' Nothing collection comes through as Nothing.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.BackupV751.MfpData.DeviceManagement

Namespace MainControl

    Public Class CConvertUtil


        Public Shared Function ConvertDeviceManagementInfo(ByVal source As CDeviceManagementInfo) As CBackupDeviceManagementInfo
            'Convert deviceManagement to CBackupDeviceManagementInfo
            Dim deviceManagementInfo As New CBackupDeviceManagementInfo
            deviceManagementInfo.AccessLimitOn = source.AccessLimitOn
            If IsNothing(source.AccessPermissionList) Then
                deviceManagementInfo.AccessPermissionList = Nothing
            Else
                ' The access permission list gets the Copy of the converted collection, whereas
                ' LoadConfigList below gets the helper's collection as returned.
                deviceManagementInfo.AccessPermissionList = convertAccessPermessionList(source.AccessPermissionList).Copy
            End If
            ' The password is copied as the same string value, without any conversion.
            deviceManagementInfo.AdminInfo.Password = source.AdminInfo.Password
            deviceManagementInfo.FWVersion = source.FWVersion
            deviceManagementInfo.GroupName = source.GroupName
            deviceManagementInfo.HostAddress = source.HostAddress
            deviceManagementInfo.IsLocalFileManagement = source.IsLocalFileManagement
            deviceManagementInfo.IsSelected1 = source.IsSelected1
            deviceManagementInfo.IsSelected2 = source.IsSelected2
            deviceManagementInfo.KeyIndex = source.KeyIndex
            deviceManagementInfo.LoadConfigList = convertLoadConfigList(source.LoadConfigList)
            deviceManagementInfo.LocalFileName = source.LocalFileName
            deviceManagementInfo.MacAddress = source.MacAddress
            deviceManagementInfo.MarketArea = source.MarketArea
            deviceManagementInfo.ModelName = source.ModelName
            ' Only the OpenApiInfo fields listed here are carried over; the target's OpenApiInfo
            ' object itself is not replaced.
            deviceManagementInfo.OpenApiInfo.IsConnected = source.OpenApiInfo.IsConnected
            deviceManagementInfo.OpenApiInfo.KMNetHttpdOpenAPiSslUri = source.OpenApiInfo.KMNetHttpdOpenAPiSslUri
            deviceManagementInfo.OpenApiInfo.KMNetHttpdOpenAPiUri = source.OpenApiInfo.KMNetHttpdOpenAPiUri
            deviceManagementInfo.OpenApiInfo.OpenApiPassword = source.OpenApiInfo.OpenApiPassword
            deviceManagementInfo.OpenApiInfo.OpenApiUserName = source.OpenApiInfo.OpenApiUserName
            deviceManagementInfo.OpenApiInfo.Port = source.OpenApiInfo.Port
            deviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword = source.OpenApiInfo.SaveOpenApiUserPassword
            deviceManagementInfo.OpenApiInfo.SSLOn = source.OpenApiInfo.SSLOn
            deviceManagementInfo.OpenApiInfo.SslPort = source.OpenApiInfo.SslPort
            deviceManagementInfo.OpenApiInfo.Port = source.OpenApiInfo.Port
            deviceManagementInfo.RegisterName = source.RegisterName
            deviceManagementInfo.ShowOnList = source.ShowOnList
            deviceManagementInfo.Status = source.Status
            deviceManagementInfo.SysName = source.SysName
            deviceManagementInfo.SysObjectId = source.SysObjectId

            Return deviceManagementInfo
        End Function
        Private Shared Function convertAccessPermessionList(ByVal sourceList As v2.Plugin.InterfaceDefine.DeviceManagement.CAccessPermissionCollection) As v4.BackupV751.MfpData.DeviceManagement.CAccessPermissionCollection
            If IsNothing(sourceList) Then Return Nothing
            Dim convertList As New v4.BackupV751.MfpData.DeviceManagement.CAccessPermissionCollection
            ' An empty source list yields an empty collection rather than Nothing.
            For i As Integer = 0 To sourceList.Count - 1
                Dim accessPermission As New v4.BackupV751.MfpData.DeviceManagement.CAccessPermission
                ' The mapping goes by member name, not numeric value. A source member named like a
                ' target member maps to it even if the numbers differ, and a name missing from
                ' EFunction makes Enum.Parse throw ArgumentException. An unnamed source value
                ' formats as digits, which Enum.Parse accepts as that number.
                accessPermission.FunctionKind = _
                    CType([Enum].Parse(GetType(v4.BackupV751.MfpData.DeviceManagement.CEnumDefine.EFunction), sourceList(i).FunctionKind.ToString), v4.BackupV751.MfpData.DeviceManagement.CEnumDefine.EFunction)
                accessPermission.HavePermission = sourceList(i).HavePermission
                convertList.Add(accessPermission)
            Next
            Return convertList
        End Function

        Private Shared Function convertLoadConfigList(ByVal sourceList As v2.Plugin.InterfaceDefine.DeviceManagement.CLoadConfigCollection) As v4.BackupV751.MfpData.DeviceManagement.CLoadConfigCollection
            If IsNothing(sourceList) Then Return Nothing
            Dim convertList As New v4.BackupV751.MfpData.DeviceManagement.CLoadConfigCollection
            For i As Integer = 0 To sourceList.Count - 1
                Dim loadConfig As New v4.BackupV751.MfpData.DeviceManagement.CLoadConfig
                loadConfig.FunctionKind = _
                    CType([Enum].Parse(GetType(v4.BackupV751.MfpData.DeviceManagement.CEnumDefine.EFunction), sourceList.Item(i).FunctionKind.ToString), v4.BackupV751.MfpData.DeviceManagement.CEnumDefine.EFunction)
                loadConfig.CanOperate = sourceList.Item(i).CanOperate
                loadConfig.DoLoad = sourceList.Item(i).DoLoad
                loadConfig.DoWrite = sourceList.Item(i).DoWrite
                ' The date is copied unchanged, so it keeps its original Kind and value.
                loadConfig.LastAccessDate = sourceList.Item(i).LastAccessDate
                ' LoadOption is converted the same way, by name into ELoadOption, and also throws
                ' when the name is missing from the target enum.
                loadConfig.LoadOption = _
                    CType([Enum].Parse(GetType(v4.BackupV751.MfpData.DeviceManagement.CEnumDefine.ELoadOption), sourceList.Item(i).LoadOption.ToString), v4.BackupV751.MfpData.DeviceManagement.CEnumDefine.ELoadOption)

                convertList.Add(loadConfig)
            Next
            Return convertList
        End Function


    End Class

End Namespace
