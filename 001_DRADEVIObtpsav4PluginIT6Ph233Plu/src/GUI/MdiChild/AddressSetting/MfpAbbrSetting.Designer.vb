Namespace GUI.MdiChild.AddressSetting
Partial Class MfpAbbrSetting
    Inherits AbstractMfpView

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents EditContextMenu As ContextMenu
    Friend WithEvents ctmEdit As MenuItem
    Friend WithEvents ctmLine1 As MenuItem
    Friend WithEvents ctmRemove As MenuItem
    Friend WithEvents ctmCopy As MenuItem
    Friend WithEvents ctmPaste As MenuItem
    Friend WithEvents ctmLine2 As MenuItem
    Friend WithEvents ctmSearch As MenuItem
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCopy_Acs As System.Windows.Forms.Button
    Friend WithEvents btnPaste_Acs As System.Windows.Forms.Button
    Friend WithEvents btnFind_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnChangeNo_AcsD As System.Windows.Forms.Button
    Friend WithEvents ctlIconList As Setting.Address.UserControl.UCtlIconListAddress
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblDialItemCount As System.Windows.Forms.Label
    Friend WithEvents lstDial As System.Windows.Forms.ListView

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>The group screen's layout: the list with its title and count on the left, the buttons on the right.</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ctmEdit = New MenuItem("Edit")
        Me.ctmLine1 = New MenuItem("-")
        Me.ctmRemove = New MenuItem("Delete")
        Me.ctmCopy = New MenuItem("Copy")
        Me.ctmPaste = New MenuItem("Paste")
        Me.ctmLine2 = New MenuItem("-")
        Me.ctmSearch = New MenuItem("Find")
        Me.EditContextMenu = New ContextMenu(New MenuItem() {Me.ctmEdit, Me.ctmLine1, Me.ctmRemove, Me.ctmCopy, Me.ctmPaste, Me.ctmLine2, Me.ctmSearch})
        Me.pnlButton = New System.Windows.Forms.Panel()
        Me.btnEdit_AcsD = New System.Windows.Forms.Button()
        Me.btnDelete_Acs = New System.Windows.Forms.Button()
        Me.btnCopy_Acs = New System.Windows.Forms.Button()
        Me.btnPaste_Acs = New System.Windows.Forms.Button()
        Me.btnFind_AcsD = New System.Windows.Forms.Button()
        Me.btnChangeNo_AcsD = New System.Windows.Forms.Button()
        Me.ctlIconList = New Setting.Address.UserControl.UCtlIconListAddress()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblDialItemCount = New System.Windows.Forms.Label()
        Me.lstDial = New System.Windows.Forms.ListView()
        Me.pnlButton.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.SuspendLayout()
        Dim intTop As Integer = 36
        For Each objButton As Button In New Button() {btnEdit_AcsD, btnDelete_Acs, btnCopy_Acs, btnPaste_Acs, btnFind_AcsD, btnChangeNo_AcsD}
            objButton.SetBounds(8, intTop, 144, 29)
            objButton.Enabled = False
            objButton.TabIndex = (intTop - 36) \ 32
            intTop += 32
        Next
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Text = "Edit..."
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Text = "Delete..."
        Me.btnCopy_Acs.Name = "btnCopy_Acs"
        Me.btnCopy_Acs.Text = "Copy"
        Me.btnPaste_Acs.Name = "btnPaste_Acs"
        Me.btnPaste_Acs.Text = "Paste"
        Me.btnFind_AcsD.Name = "btnFind_AcsD"
        Me.btnFind_AcsD.Text = "Find..."
        Me.btnChangeNo_AcsD.Name = "btnChangeNo_AcsD"
        Me.btnChangeNo_AcsD.Text = "Change No..."
        Me.ctlIconList.Name = "ctlIconList"
        Me.ctlIconList.SetBounds(8, 8, 28, 20)
        Me.pnlButton.Controls.AddRange(New Control() {ctlIconList, btnEdit_AcsD, btnDelete_Acs, btnCopy_Acs, btnPaste_Acs, btnFind_AcsD, btnChangeNo_AcsD})
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Width = 160
        ' docked: the title, the count right-aligned below it, the list filling the rest
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Height = 22
        Me.lblTitle.Text = "Speed Dial:"
        Me.lblDialItemCount.Name = "lblDialItemCount"
        Me.lblDialItemCount.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDialItemCount.Height = 22
        Me.lblDialItemCount.Text = "entries"
        Me.lblDialItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lstDial.ContextMenu = Me.EditContextMenu
        Me.lstDial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDial.Name = "lstDial"
        Me.pnlTitle.Controls.AddRange(New Control() {lstDial, lblDialItemCount, lblTitle})
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTitle.Name = "pnlTitle"
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlButton)
        Me.Name = "MfpAbbrSetting"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.pnlButton.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
