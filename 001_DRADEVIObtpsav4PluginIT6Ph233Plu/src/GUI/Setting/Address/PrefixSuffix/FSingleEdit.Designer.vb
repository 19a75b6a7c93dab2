' Counterpart of plugin 004's FSingleEdit.Designer.vb (data objects V751 instead of V719).
Namespace GUI.Setting.Address.PrefixSuffix
Partial Class FSingleEdit
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ttpEdit = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblSuffix_Acs = New System.Windows.Forms.Label()
        Me.lblPrefix_Acs = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtPrefix = New GUI.UserComponent.PsaInputText()
        Me.txtSuffix = New GUI.UserComponent.PsaInputText()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSuffix_Acs
        '
        Me.lblSuffix_Acs.Location = New System.Drawing.Point(8, 100)
        Me.lblSuffix_Acs.Name = "lblSuffix_Acs"
        Me.lblSuffix_Acs.Size = New System.Drawing.Size(104, 21)
        Me.lblSuffix_Acs.TabIndex = 4
        Me.lblSuffix_Acs.Text = "Suffix:"
        Me.lblSuffix_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrefix_Acs
        '
        Me.lblPrefix_Acs.Location = New System.Drawing.Point(8, 59)
        Me.lblPrefix_Acs.Name = "lblPrefix_Acs"
        Me.lblPrefix_Acs.Size = New System.Drawing.Size(104, 21)
        Me.lblPrefix_Acs.TabIndex = 2
        Me.lblPrefix_Acs.Text = "Prefix:"
        Me.lblPrefix_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumber
        '
        Me.lblNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumber.Location = New System.Drawing.Point(116, 15)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(100, 22)
        Me.lblNumber.TabIndex = 1
        Me.lblNumber.Text = "1"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(8, 15)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(104, 27)
        Me.lblNo.TabIndex = 0
        Me.lblNo.Text = "No."
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 159)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(392, 47)
        Me.pnlButtons.TabIndex = 7
        '
        'lnkHelp
        '
        Me.lnkHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(11, 17)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(117, 18)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.LinkClicked, AddressOf Me.lnkHelp_LinkClicked
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(272, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 25)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(156, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 25)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        AddHandler Me.btnOK.Click, AddressOf Me.btnOK_Click
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(116, 61)
        Me.txtPrefix.MaxLength = 32767
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPrefix.Size = New System.Drawing.Size(268, 21)
        Me.txtPrefix.SupplementText = "Label1"
        Me.txtPrefix.TabIndex = 3
        Me.txtPrefix.TextReadOnly = False
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(116, 100)
        Me.txtSuffix.MaxLength = 32767
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSuffix.Size = New System.Drawing.Size(268, 21)
        Me.txtSuffix.SupplementText = "Label1"
        Me.txtSuffix.TabIndex = 5
        Me.txtSuffix.TextReadOnly = False
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(8, 140)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(372, 16)
        Me.lblNecessary.TabIndex = 6
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FSingleEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(392, 206)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.txtSuffix)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.lblSuffix_Acs)
        Me.Controls.Add(Me.lblPrefix_Acs)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblNo)
        Me.HelpProvider1.HelpNamespace = ""
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPrefix.html")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSingleEdit"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FSingleEdit"
        AddHandler Me.Load, AddressOf Me.FSingleEdit_Load
        AddHandler Me.KeyDown, AddressOf Me.FSingleEdit_KeyDown
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend ttpEdit As ToolTip
    Friend lblNo As Label
    Friend pnlButtons As Panel
    Friend lnkHelp As LinkLabel
    Friend btnCancel As Button
    Friend btnOK As Button
    Friend lblNumber As Label
    Friend txtPrefix As GUI.UserComponent.PsaInputText
    Friend txtSuffix As GUI.UserComponent.PsaInputText
    Friend lblSuffix_Acs As Label
    Friend lblPrefix_Acs As Label
    Friend lblNecessary As Label
    Friend HelpProvider1 As HelpProvider
End Class
End Namespace
