' Reads and writes encrypted backup containers that hold device settings. SaveLocalFile either
' builds a new container from device management info or loads an existing one, adjusts its
' authentication settings, and writes it under a new name and key. GetDeviceData and LoadLocalFile
' both load a container and return the Device of its first MFP entry. GetDeviceData checks each
' level for Nothing and returns the result of Copy. LoadLocalFile builds the path itself and
' returns the loaded Device unchanged. All methods are shared and keep no state between calls.
Imports System
Imports System.IO
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.PersistentV751
Imports DRADEVIO.bt.psa.v4.BackupV751


Namespace MainControl


Partial Public Class CLocalFileConctol


    ''' <summary>
    ''' 機器管理
    ''' </summary>
    Public Shared Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String, ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal helpFolderPath As String) As Boolean
        Dim containerObj As BackupV751.CCommonBackupContainer
        Dim saveResult As Boolean

        Dim deviceObj As DataObjectV751.CDevice = Nothing

        ' An empty load name selects the new-file path. Any other name is treated as an existing
        ' encrypted file to update.
        If loadFilename.Equals("") = True Then

            '新規ファイル

            '新規のオブジェクト作成
            deviceObj = createNewDeviceData(_DeviceManagementInfo, helpFolderPath)
            ' The device management info is converted before it is packed with the fresh device
            ' object, so both parts go into one container.
            containerObj = BackupV751.CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), deviceObj)
            saveResult = BackupV751.CBackupDataFactory.SaveWithCryptoTo(containerObj, saveFileName, saveCryptoKey)

        Else
            '更新

            '更新のオブジェクト作成
            containerObj = BackupV751.CBackupDataFactory.LoadFromFileWithCrypto(loadFilename, loadCryptoKey)
            ' A file that cannot be loaded or decrypted ends the method with False, and nothing is
            ' written.
            If containerObj Is Nothing Then
                Return False
            End If

            'AuthTypeがMiddleServerならNone、DeviceAndExtServerならDeviceに変える
            containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode = "None"
            ' The checks run in order and only on the first MFP entry. "MiddleServer" becomes
            ' "None", which the next check does not match. "DeviceAndExtServer" becomes "Device"
            ' for both AuthType and DefaultAuthType. Any other value is left as it is.
            If containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" Then
                containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "None"
            End If
            If containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType = "Device"
                containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Device"
            End If

            ' The VLAN copy of the settings gets the same authentication mapping, but only when
            ' VLAN is enabled. Its KeyMode is not touched.
            If containerObj.MfpDataList(0).IntegratedMfpData.Device.IsVLANEnable Then

                If containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer" Then
                    containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "None"
                End If
                If containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                    containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType = "Device"
                    containerObj.MfpDataList(0).IntegratedMfpData.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Device"
                End If

            End If

            'Versionが4.0の場合は、ファイルに出力する
            If containerObj.FileHeader.FileFormatVersion.Equals("4.0") Then

                ' Only a container whose header reads "4.0" is written, with the save key, which
                ' may differ from the load key.
                saveResult = BackupV751.CBackupDataFactory.SaveWithCryptoTo(containerObj, saveFileName, saveCryptoKey)
            Else

                ' For any other version nothing is written, and the changes made above are lost
                ' with the container.
                saveResult = False
            End If

        End If

        ' Assigning to the function name sets its return value.
        SaveLocalFile = saveResult

    End Function

    ''' <summary>
    ''' Get Device Setting
    ''' </summary>
    Public Shared Function GetDeviceData(ByVal loadFilename As String, ByVal loadCryptoKey As String) As DataObjectV751.CDevice

        Dim containerObj As BackupV751.CCommonBackupContainer

        'ファイルから読み込み
        containerObj = BackupV751.CBackupDataFactory.LoadFromFileWithCrypto(loadFilename, loadCryptoKey)

        ' Each level down to IntegratedMfpData is checked in turn, and Nothing is returned at the
        ' first gap. Device itself is not checked.
        If containerObj Is Nothing Then
            Return Nothing
        End If

        If containerObj.MfpDataList Is Nothing Then
            Return Nothing
        End If
        If containerObj.MfpDataList.Count = 0 Then
            Return Nothing
        End If
        If containerObj.MfpDataList(0) Is Nothing Then
            Return Nothing
        End If
        If containerObj.MfpDataList(0).IntegratedMfpData Is Nothing Then
            Return Nothing
        End If

        Return containerObj.MfpDataList(0).IntegratedMfpData.Device.Copy

    End Function

    ''' <summary>
    ''' Local File Reading
    ''' </summary>
    Public Shared Function LoadLocalFile(ByVal _DataFolderPath As String, ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal cryptoKey As String) As DataObjectV751.CDevice

        Dim containerObj As BackupV751.CCommonBackupContainer


        ' The folder and file name are joined by plain concatenation, so the folder must already
        ' end with a path separator.
        containerObj = BackupV751.CBackupDataFactory.LoadFromFileWithCrypto(_DataFolderPath & _DeviceManagementInfo.LocalFileName, cryptoKey)
        If containerObj Is Nothing Then
            Return Nothing
        End If

        ' Unlike GetDeviceData, there are no checks on the list, and the Device object is returned
        ' as loaded, without Copy.
        Return containerObj.MfpDataList(0).IntegratedMfpData.Device


    End Function

End Class
End Namespace
