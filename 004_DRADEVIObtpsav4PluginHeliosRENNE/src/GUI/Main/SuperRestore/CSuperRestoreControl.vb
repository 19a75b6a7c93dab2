Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main.SuperRestore
    ''' <summary>
    ''' Super restore at first load: a wizard function (change counter area, change authentication
    ''' mode, auth restore) left the device half written and saved its backup (the management
    ''' info's SuperRestoreInfo names the file). Init reads that backup; Execute runs the wizard
    ''' that writes it back. A restore that was done or declined clears SuperRestoreInfo.
    ''' </summary>
    Public Class CSuperRestoreControl

        Private m_Setting As New CSuperRestoreSetting
        Private m_HelpFolderPath As String

        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _HelpFolderPath As String)
            m_Setting.ManagementInfo = _DeviceManagementInfo
            m_Setting.LogFolderPath = _LogFolderPath
            m_Setting.DataFolderPath = _DataFolderPath
            m_Setting.LogFilename = "SuperRestore_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".log"
            m_HelpFolderPath = _HelpFolderPath
        End Sub

        Public ReadOnly Property DeviceManagementInfo() As CDeviceManagementInfo
            Get
                Return m_Setting.ManagementInfo
            End Get
        End Property

        ''' <summary>
        ''' Reads the backup (a file name relative to the data folder, or a full path). False when
        ''' there is none to restore or it cannot be read with the key.
        ''' </summary>
        Public Function Init(ByVal _DataFolderPath As String, ByVal _CryptoKey As String) As Boolean
            Dim strFile As String = m_Setting.ManagementInfo.SuperRestoreInfo.FileName
            If String.IsNullOrEmpty(strFile) Then
                Return False
            End If
            If Not IO.Path.IsPathRooted(strFile) Then
                strFile = _DataFolderPath & strFile
            End If
            If Not IO.File.Exists(strFile) Then
                Return False
            End If
            Try
                m_Setting.CommonBackupContainer = BackupV719.CBackupDataFactory.LoadFromFileWithCrypto(strFile, _CryptoKey)
            Catch ex As Exception
                Return False
            End Try
            Return m_Setting.CommonBackupContainer IsNot Nothing AndAlso m_Setting.CommonBackupContainer.MfpDataList.Count > 0
        End Function

        ''' <summary>
        ''' Runs the wizard. False when it was cancelled; otherwise SuperRestoreInfo is cleared when
        ''' the restore succeeded or was declined, and stays set when it failed.
        ''' </summary>
        Public Function Execute() As Boolean
            Dim objWizard As New FSuperRestoreWizard(m_HelpFolderPath)
            objWizard.SuperRestoreSetting = m_Setting
            Dim enmResult As DialogResult = objWizard.ShowDialog()
            objWizard.Dispose()
            If m_Setting.RestoreProcess = CSuperRestoreSetting.ERestoreProcess.WontRestore OrElse m_Setting.EndWithSuccess Then
                m_Setting.ManagementInfo.SuperRestoreInfo.Enable = False
                m_Setting.ManagementInfo.SuperRestoreInfo.FileName = ""
                Return True
            End If
            Return enmResult <> DialogResult.Cancel
        End Function

    End Class
End Namespace
