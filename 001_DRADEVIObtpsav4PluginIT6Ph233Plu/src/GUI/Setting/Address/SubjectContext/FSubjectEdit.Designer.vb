Namespace GUI.Setting.Address.SubjectContext
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSubjectEdit
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend lblNecessary As System.Windows.Forms.Label
    Friend txtMailInfo As GUI.UserComponent.PsaInputText
    Friend pnlButtons As System.Windows.Forms.Panel
    Friend btnOK As System.Windows.Forms.Button
    Friend lnkHelp As System.Windows.Forms.LinkLabel
    Friend btnCancel As System.Windows.Forms.Button
    Friend lblTitle_Acs As System.Windows.Forms.Label
    Friend lblNumber As System.Windows.Forms.Label
    Friend ttlMailAddInfo As System.Windows.Forms.ToolTip
    Friend lblMailNo As System.Windows.Forms.Label
    Friend hlpMailAddInfo As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.txtMailInfo = New GUI.UserComponent.PsaInputText()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.ttlMailAddInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblMailNo = New System.Windows.Forms.Label()
        Me.hlpMailAddInfo = New System.Windows.Forms.HelpProvider()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblNecessary.Location = New System.Drawing.Point(8, 80)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(372, 16)
        Me.lblNecessary.TabIndex = 10
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMailInfo
        '
        Me.txtMailInfo.Location = New System.Drawing.Point(116, 48)
        Me.txtMailInfo.MaxLength = 32767
        Me.txtMailInfo.Name = "txtMailInfo"
        Me.txtMailInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMailInfo.Size = New System.Drawing.Size(268, 20)
        Me.txtMailInfo.SupplementText = "Label1"
        Me.txtMailInfo.TabIndex = 9
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 102)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(392, 44)
        Me.pnlButtons.TabIndex = 11
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        AddHandler Me.btnOK.Click, AddressOf btnOK_Click
        '
        'lnkHelp
        '
        Me.lnkHelp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(11, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(117, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.LinkClicked, AddressOf lnkHelp_LinkClicked
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(272, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        AddHandler Me.btnCancel.Click, AddressOf btnCancel_Click
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(104, 25)
        Me.lblTitle_Acs.TabIndex = 8
        Me.lblTitle_Acs.Text = "本文:"
        '
        'lblNumber
        '
        Me.lblNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumber.Location = New System.Drawing.Point(116, 16)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(100, 20)
        Me.lblNumber.TabIndex = 7
        Me.lblNumber.Text = "1"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMailNo
        '
        Me.lblMailNo.Location = New System.Drawing.Point(8, 16)
        Me.lblMailNo.Name = "lblMailNo"
        Me.lblMailNo.Size = New System.Drawing.Size(104, 20)
        Me.lblMailNo.TabIndex = 6
        Me.lblMailNo.Text = "No."
        Me.lblMailNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FSubjectEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(392, 146)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblMailNo)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.txtMailInfo)
        Me.hlpMailAddInfo.HelpNamespace = ""
        Me.hlpMailAddInfo.SetHelpKeyword(Me, "/data/ABU2_addressTitle.html")
        Me.Name = "FSubjectEdit"
        Me.hlpMailAddInfo.SetShowHelp(Me, True)
        Me.Text = "FSubjectEdit"
        AddHandler Me.Load, AddressOf FSingleEdit_Load
        AddHandler Me.KeyDown, AddressOf FSingleEdit_KeyDown
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
