' Guides the user through exporting a device to a single file. A save dialog picks the path, and a
' Yes/No message asks before an existing file is replaced. A key-entry form then collects the
' crypto key, and CLocalFileConctol.ExportToFile performs the export. Execute returns False both
' on cancel and on export failure, so callers read UserCancel to tell the two apart.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DataObject.Device
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CLocalFileConctol

Namespace GUI.Main.FileIO
    Public Class CFileExportAll
        Private m_ParentForm As System.Windows.Forms.Form
        ''' <summary>
        ''' Reset at each Execute and set only when the user backs out of a dialog.
        ''' </summary>
        Public UserCancel As Boolean

        Public Sub New(ByVal _parent As System.Windows.Forms.Form)
            m_ParentForm = _parent
        End Sub

        Public Function Execute(ByVal _Device As DataObjectV751.CDevice, ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _HelpFolderPath As String, ByVal _MessageBoxTitle As String) As Boolean
            Me.UserCancel = False

            Dim FolderPath As String
            Dim CryptoKey As String
            Dim diaSave As System.Windows.Forms.SaveFileDialog
            '' SaveFilePanel
            diaSave = New System.Windows.Forms.SaveFileDialog()
            diaSave.DefaultExt = CConst.MFP_FILE_EXT
            diaSave.Filter = CConst.MFP_FILE_FILTER
            ' The File.Exists check below asks about overwriting through CMessageBox instead of
            ' this built-in prompt.
            diaSave.OverwritePrompt = False
            If diaSave.ShowDialog(m_ParentForm) = System.Windows.Forms.DialogResult.Cancel Then
                Me.UserCancel = True
                Return False
            End If
            If System.IO.File.Exists(diaSave.FileName) Then
                Dim msgObj As Library.CMessageBox = New Library.CMessageBox(_MessageBoxTitle)
                If msgObj.ShowYesNoMsg("Message_FileExists") = System.Windows.Forms.DialogResult.No Then
                    Me.UserCancel = True
                    Return False
                End If
                msgObj = Nothing
            End If
            FolderPath = diaSave.FileName

            '' CryptoKeyInputForm
            Dim frm As FInputCryptoKey
            frm = New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoBackUp)
            frm.EnableConfirm = True
            ' Any result other than OK counts as a cancel, and the form is disposed on both paths.
            If frm.ShowDialog(m_ParentForm) <> DialogResult.OK Then
                frm.Dispose()
                Me.UserCancel = True
                Return False
            End If
            CryptoKey = frm.Key
            frm.Dispose()

            ' The chosen file name is passed as FolderPath, and ExportToFile's result becomes
            ' Execute's result.
            Return MainControl.CLocalFileConctol.ExportToFile(_Device, _DeviceManagementInfo, FolderPath, CryptoKey)

        End Function
    End Class

End Namespace
