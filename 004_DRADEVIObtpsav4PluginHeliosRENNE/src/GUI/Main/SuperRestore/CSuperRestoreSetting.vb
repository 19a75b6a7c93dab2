Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main.SuperRestore
    ''' <summary>
    ''' What the super-restore wizard's panels share: the device, the backup to restore
    ''' (CommonBackupContainer, read from the file the management info names), the user's choice and
    ''' the result.
    ''' </summary>
    Public Class CSuperRestoreSetting

        Public Enum ERestoreProcess
            DoRestore
            WontRestore
        End Enum

        Public Property ManagementInfo As CDeviceManagementInfo
        Public Property CommonBackupContainer As BackupV719.CCommonBackupContainer
        Public Property RestoreProcess As ERestoreProcess = ERestoreProcess.DoRestore
        Public Property DataFolderPath As String = ""
        Public Property LogFolderPath As String = ""
        Public Property LogFilename As String = ""
        Public Property EndWithSuccess As Boolean
    End Class
End Namespace
