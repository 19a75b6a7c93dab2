' Counterpart of plugin 004's dialog of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting
    ''' <summary>
    ''' Edits one permitted address of the mail-print limit list (UCtlAdminMailPlintMailReceivePrintLimit):
    ''' the list fills lblNo and txtAddress and reads txtAddress back after OK.
    ''' </summary>
    Public Class FPermissionAddressEdit
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' lblNoTitle and lblAddress get fixed captions, while lblNo and txtAddress are left empty
        ''' here; because they are Friend, the calling list fills and reads them directly instead of
        ''' through properties.
        ''' </summary>
        Friend lblNoTitle As Label
        Friend lblNo As Label
        Friend lblAddress As Label
        Friend txtAddress As TextBox
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button

        Private myParameterInfo As CParameterInfo

        Public Sub New(ByVal _ParameterInfo As CParameterInfo)
            MyBase.New()
            myParameterInfo = _ParameterInfo
            Me.lblNoTitle = New Label()
            Me.lblNo = New Label()
            Me.lblAddress = New Label()
            Me.txtAddress = New TextBox()
            Me.btnOK = New Button()
            Me.btnCancel = New Button()
            ' Every control is placed with SetBounds, so layout is suspended while they are built,
            ' and ResumeLayout(False) adds them without forcing an extra layout pass.
            Me.SuspendLayout()
            Me.lblNoTitle.Text = Library.CResource.GetResource("ListColumn_No", "", "No.")
            Me.lblNoTitle.SetBounds(12, 16, 120, 20)
            Me.lblNo.Name = "lblNo"
            Me.lblNo.SetBounds(140, 16, 200, 20)
            Me.lblAddress.Text = Library.CResource.GetResource("ColumnName_PermissionAddress", "", "Address")
            Me.lblAddress.SetBounds(12, 46, 120, 20)
            Me.txtAddress.Name = "txtAddress"
            Me.txtAddress.SetBounds(140, 44, 260, 22)
            ' MaxLength only limits what the user types; text assigned to txtAddress in code is
            ' not cut to 128 characters.
            Me.txtAddress.MaxLength = 128
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Text = Library.CResource.GetResource("Button_OK", "", "OK")
            Me.btnOK.SetBounds(232, 84, 80, 26)
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Text = Library.CResource.GetResource("Button_Cancel", "", "Cancel")
            Me.btnCancel.SetBounds(320, 84, 80, 26)
            Me.Controls.AddRange(New Control() {Me.lblNoTitle, Me.lblNo, Me.lblAddress, Me.txtAddress, Me.btnOK, Me.btnCancel})
            ' Enter clicks btnOK and Escape clicks btnCancel, so both keys reach the handlers
            ' below.
            Me.AcceptButton = Me.btnOK
            Me.CancelButton = Me.btnCancel
            Me.ClientSize = New Drawing.Size(412, 122)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.Text = Library.CResource.GetResource("PermissionAddress_Edit", "", "")
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>
        ''' Nothing is checked here: an empty or unchanged address still returns OK, and setting
        ''' DialogResult closes the modal dialog so the caller can read txtAddress.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            Me.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>
        ''' Closes with Cancel; the text box keeps what was typed, and it is left to the caller to
        ''' ignore it on this result.
        ''' </summary>
        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            Me.DialogResult = DialogResult.Cancel
        End Sub
    End Class
End Namespace
