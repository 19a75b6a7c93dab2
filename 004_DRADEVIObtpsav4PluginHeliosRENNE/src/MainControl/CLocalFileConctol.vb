' Reads and writes encrypted device-settings backup containers through
' BackupV719.CBackupDataFactory, and reads only the first entry of MfpDataList. SaveLocalFile has
' two paths. It builds a new container from the management info when no source file name is given.
' Otherwise it loads an existing container, rewrites its key-mode and authentication settings, and
' saves it under a new name and key. GetDeviceData returns the result of Device.Copy() after
' checking each level of the container, while LoadLocalFile returns the stored Device itself
' without those checks.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace MainControl
Partial Public Class CLocalFileConctol

    ''' <summary>
    '''  ローカルファイル保存
    ''' </summary>
    ''' <param name="helpFolderPath">相対パス</param>
    Public Shared Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal helpFolderPath As String) As Boolean
        Dim backupData As BackupV719.CCommonBackupContainer
        Dim dataDevice As CDevice

        ' An empty load name selects the creation path: createNewDeviceData builds the device, and
        ' the container is saved at once, so the authentication rewrites below never apply to it.
        If loadFilename.Equals("") Then
            dataDevice = createNewDeviceData(_DeviceManagementInfo, helpFolderPath)

            backupData = BackupV719.CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), dataDevice)
            Return BackupV719.CBackupDataFactory.SaveWithCryptoTo(backupData, saveFileName, saveCryptoKey)

        End If

        ' When the load gives Nothing, the method returns False and nothing is saved.
        backupData = BackupV719.CBackupDataFactory.LoadFromFileWithCrypto(loadFilename, loadCryptoKey)
        If backupData Is Nothing Then
            Return False
        End If

        ' KeyMode is set to "None" on every load. The checks that follow map "MiddleServer" to
        ' "None" and "DeviceAndExtServer" to "Device", also setting DefaultAuthType, and leave
        ' other types as they are. A value changed by the first check cannot match the second.
        backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode = "None"
        If backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" Then
            backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "None"
        End If
        If backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
            backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "Device"
            backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Device"
        End If
        ' The VLAN settings get the same mapping, but only when IsVLANEnable is True.
        If backupData.MfpDataList.Item(0).IntegratedMfpData.Device.IsVLANEnable = True Then
            If backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" Then
                backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "None"
            End If
            If backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "Device"
                backupData.MfpDataList.Item(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Device"
            End If
        End If

        ' Only format version "4.0" is written. Any other version returns False after the
        ' in-memory edits, and no file is saved.
        If backupData.FileHeader.FileFormatVersion.Equals("4.0") Then
            Return BackupV719.CBackupDataFactory.SaveWithCryptoTo(backupData, saveFileName, saveCryptoKey)
        End If

        Return False
    End Function

    ''' <summary>
    ''' ローカルファイルに保存してあるデータを取得する
    ''' </summary>
    Public Shared Function GetDeviceData(ByVal loadFilename As String, ByVal loadCryptoKey As String) As CDevice
        Dim backupData As BackupV719.CCommonBackupContainer

        backupData = BackupV719.CBackupDataFactory.LoadFromFileWithCrypto(loadFilename, loadCryptoKey)
        If backupData Is Nothing Then
            Return Nothing
        End If
        ' Each level from MfpDataList down to IntegratedMfpData is checked in turn, and the first
        ' missing one returns Nothing. Device itself is not checked.
        If backupData.MfpDataList Is Nothing Then
            Return Nothing
        End If
        If backupData.MfpDataList.Count = 0 Then
            Return Nothing
        End If
        If backupData.MfpDataList.Item(0) Is Nothing Then
            Return Nothing
        End If
        If backupData.MfpDataList.Item(0).IntegratedMfpData Is Nothing Then
            Return Nothing
        End If

        ' Unlike LoadLocalFile, the value returned comes from Device.Copy() rather than the Device
        ' held in the container.
        Return backupData.MfpDataList.Item(0).IntegratedMfpData.Device.Copy()
    End Function

    ''' <summary>
    ''' バックアップファイルからデバイスオブジェクトを復元する
    ''' </summary>
    ''' <returns>復元されたデバイスオブジェクト</returns>
    Public Shared Function LoadLocalFile(ByVal _DataFolderPath As String, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal cryptoKey As String) As CDevice
        Dim backupData As BackupV719.CCommonBackupContainer
        Dim dataDevice As CDevice

        ' The path is plain concatenation, so _DataFolderPath must end with a separator:
        ' "C:\data\" & "dev.bin" gives "C:\data\dev.bin", while "C:\data" gives "C:\datadev.bin".
        backupData = BackupV719.CBackupDataFactory.LoadFromFileWithCrypto(_DataFolderPath & _DeviceManagementInfo.LocalFileName, cryptoKey)
        If backupData Is Nothing Then
            Return Nothing
        End If

        ' Nothing here checks that MfpDataList or its first entry exists, and the container's own
        ' Device instance is returned.
        dataDevice = backupData.MfpDataList.Item(0).IntegratedMfpData.Device
        Return dataDevice
    End Function

End Class
End Namespace
