' Counterpart of plugin 004's dialog of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting.Common
    ''' <summary>
    ''' Edit dialog of one or more setting entries (an IKE, IPsec SA, PFS or address-range entry):
    ''' each entry is shown in a property grid on its own tab and edited in place; OK keeps the
    ''' edits, Cancel closes without them (callers hand in copies). The IKE, IPsec SA and PFS entry
    ''' dialogs of the admin list controls are built on it.
    ''' </summary>
    Public Class FPropertyEdit
        Inherits System.Windows.Forms.Form

        Protected myParameterInfo As CParameterInfo
        Protected WithEvents btnOK As Button
        Protected WithEvents btnCancel As Button
        Private tabEntries As TabControl

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal strTitleResource As String)
            MyBase.New()
            myParameterInfo = objParameterInfo
            Me.tabEntries = New TabControl()
            Me.btnOK = New Button()
            Me.btnCancel = New Button()
            Me.SuspendLayout()
            Me.tabEntries.Name = "tabEntries"
            Me.tabEntries.SetBounds(8, 8, 464, 380)
            Me.tabEntries.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Text = Library.CResource.GetResource("Button_OK", "", "OK")
            Me.btnOK.SetBounds(304, 396, 80, 26)
            Me.btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Text = Library.CResource.GetResource("Button_Cancel", "", "Cancel")
            Me.btnCancel.SetBounds(392, 396, 80, 26)
            Me.btnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Me.Controls.AddRange(New Control() {Me.tabEntries, Me.btnOK, Me.btnCancel})
            Me.AcceptButton = Me.btnOK
            Me.CancelButton = Me.btnCancel
            Me.ClientSize = New Drawing.Size(480, 430)
            Me.FormBorderStyle = FormBorderStyle.Sizable
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.Text = Library.CResource.GetResource(strTitleResource, "", "")
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>Shows objEntry for editing on a tab titled by strTabResource; Nothing shows no tab.</summary>
        Protected Sub AddEntry(ByVal strTabResource As String, ByVal objEntry As Object)
            If objEntry Is Nothing Then Return
            Dim objPage As New TabPage(Library.CResource.GetResource(strTabResource, "", ""))
            Dim objGrid As New PropertyGrid()
            objGrid.Dock = DockStyle.Fill
            objGrid.ToolbarVisible = False
            objGrid.SelectedObject = objEntry
            objPage.Controls.Add(objGrid)
            Me.tabEntries.TabPages.Add(objPage)
        End Sub

        ''' <summary>Removes the tabs, so the entries can be shown again (e.g. after being replaced).</summary>
        Protected Sub ClearEntries()
            Me.tabEntries.TabPages.Clear()
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            Me.DialogResult = DialogResult.Cancel
        End Sub

    End Class
End Namespace
