' Counterpart of plugin 004's GUI.MdiChild.AdminSetting.Fax.FLineSetting, on V751: the fax line dialog
' UCtlAdminVoIPSetting opens to edit one line.
Namespace GUI.MdiChild.AdminSetting.Fax
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLineSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkV8V34ProtocolTx_Acs = New System.Windows.Forms.CheckBox()
        Me.chkV8V34Protocol_Acs = New System.Windows.Forms.CheckBox()
        Me.cmbV17TxMaxSpeed = New System.Windows.Forms.ComboBox()
        Me.lblV17TxMaxSpeed_Acs = New System.Windows.Forms.Label()
        Me.lblV17RxMaxSpeed_Acs = New System.Windows.Forms.Label()
        Me.cmbV17RxMaxSpeed = New System.Windows.Forms.ComboBox()
        Me.cmbCordingAbility = New System.Windows.Forms.ComboBox()
        Me.lblCordingAbility_Acs = New System.Windows.Forms.Label()
        Me.chkECM_Acs = New System.Windows.Forms.CheckBox()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.SuspendLayout()
        '
        'chkV8V34ProtocolTx_Acs
        '
        Me.chkV8V34ProtocolTx_Acs.AutoSize = True
        Me.chkV8V34ProtocolTx_Acs.Location = New System.Drawing.Point(10, 24)
        Me.chkV8V34ProtocolTx_Acs.Name = "chkV8V34ProtocolTx_Acs"
        Me.chkV8V34ProtocolTx_Acs.Size = New System.Drawing.Size(137, 17)
        Me.chkV8V34ProtocolTx_Acs.TabIndex = 1
        Me.chkV8V34ProtocolTx_Acs.Text = "V8/V34プロトコル(送信)"
        Me.chkV8V34ProtocolTx_Acs.UseVisualStyleBackColor = True
        '
        'chkV8V34Protocol_Acs
        '
        Me.chkV8V34Protocol_Acs.AutoSize = True
        Me.chkV8V34Protocol_Acs.Location = New System.Drawing.Point(10, 54)
        Me.chkV8V34Protocol_Acs.Name = "chkV8V34Protocol_Acs"
        Me.chkV8V34Protocol_Acs.Size = New System.Drawing.Size(137, 17)
        Me.chkV8V34Protocol_Acs.TabIndex = 2
        Me.chkV8V34Protocol_Acs.Text = "V8/V34プロトコル(受信)"
        Me.chkV8V34Protocol_Acs.UseVisualStyleBackColor = True
        '
        'cmbV17TxMaxSpeed
        '
        Me.cmbV17TxMaxSpeed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbV17TxMaxSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbV17TxMaxSpeed.FormattingEnabled = True
        Me.cmbV17TxMaxSpeed.Location = New System.Drawing.Point(230, 84)
        Me.cmbV17TxMaxSpeed.Name = "cmbV17TxMaxSpeed"
        Me.cmbV17TxMaxSpeed.Size = New System.Drawing.Size(142, 21)
        Me.cmbV17TxMaxSpeed.TabIndex = 4
        '
        'lblV17TxMaxSpeed_Acs
        '
        Me.lblV17TxMaxSpeed_Acs.AutoSize = True
        Me.lblV17TxMaxSpeed_Acs.Location = New System.Drawing.Point(10, 84)
        Me.lblV17TxMaxSpeed_Acs.Name = "lblV17TxMaxSpeed_Acs"
        Me.lblV17TxMaxSpeed_Acs.Size = New System.Drawing.Size(98, 13)
        Me.lblV17TxMaxSpeed_Acs.TabIndex = 3
        Me.lblV17TxMaxSpeed_Acs.Text = "V17送信最大速度"
        '
        'lblV17RxMaxSpeed_Acs
        '
        Me.lblV17RxMaxSpeed_Acs.AutoSize = True
        Me.lblV17RxMaxSpeed_Acs.Location = New System.Drawing.Point(10, 120)
        Me.lblV17RxMaxSpeed_Acs.Name = "lblV17RxMaxSpeed_Acs"
        Me.lblV17RxMaxSpeed_Acs.Size = New System.Drawing.Size(98, 13)
        Me.lblV17RxMaxSpeed_Acs.TabIndex = 5
        Me.lblV17RxMaxSpeed_Acs.Text = "V17受信最大速度"
        '
        'cmbV17RxMaxSpeed
        '
        Me.cmbV17RxMaxSpeed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbV17RxMaxSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbV17RxMaxSpeed.FormattingEnabled = True
        Me.cmbV17RxMaxSpeed.Location = New System.Drawing.Point(230, 120)
        Me.cmbV17RxMaxSpeed.Name = "cmbV17RxMaxSpeed"
        Me.cmbV17RxMaxSpeed.Size = New System.Drawing.Size(142, 21)
        Me.cmbV17RxMaxSpeed.TabIndex = 6
        '
        'cmbCordingAbility
        '
        Me.cmbCordingAbility.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCordingAbility.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCordingAbility.FormattingEnabled = True
        Me.cmbCordingAbility.Location = New System.Drawing.Point(230, 155)
        Me.cmbCordingAbility.Name = "cmbCordingAbility"
        Me.cmbCordingAbility.Size = New System.Drawing.Size(142, 21)
        Me.cmbCordingAbility.TabIndex = 8
        '
        'lblCordingAbility_Acs
        '
        Me.lblCordingAbility_Acs.AutoSize = True
        Me.lblCordingAbility_Acs.Location = New System.Drawing.Point(10, 155)
        Me.lblCordingAbility_Acs.Name = "lblCordingAbility_Acs"
        Me.lblCordingAbility_Acs.Size = New System.Drawing.Size(91, 13)
        Me.lblCordingAbility_Acs.TabIndex = 7
        Me.lblCordingAbility_Acs.Text = "符号化方式能力"
        '
        'chkECM_Acs
        '
        Me.chkECM_Acs.AutoSize = True
        Me.chkECM_Acs.Location = New System.Drawing.Point(10, 190)
        Me.chkECM_Acs.Name = "chkECM_Acs"
        Me.chkECM_Acs.Size = New System.Drawing.Size(73, 17)
        Me.chkECM_Acs.TabIndex = 9
        Me.chkECM_Acs.Text = "ECM機能"
        Me.chkECM_Acs.UseVisualStyleBackColor = True
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 273)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(112, 35)
        Me.lnkHelp.TabIndex = 12
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.LinkClicked, AddressOf Me.lnkHelp_LinkClicked
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 273)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(230, 273)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        AddHandler Me.btnOK.Click, AddressOf Me.btnOK_Click
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'FLineSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 321)
        Me.Controls.Add(Me.cmbV17TxMaxSpeed)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkECM_Acs)
        Me.Controls.Add(Me.cmbCordingAbility)
        Me.Controls.Add(Me.lblCordingAbility_Acs)
        Me.Controls.Add(Me.cmbV17RxMaxSpeed)
        Me.Controls.Add(Me.lblV17RxMaxSpeed_Acs)
        Me.Controls.Add(Me.lblV17TxMaxSpeed_Acs)
        Me.Controls.Add(Me.chkV8V34Protocol_Acs)
        Me.Controls.Add(Me.chkV8V34ProtocolTx_Acs)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminFAX.html")
        Me.Name = "FLineSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FLineSetting"
        AddHandler Me.Load, AddressOf Me.FLineSetting_Load
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private chkV8V34ProtocolTx_Acs As System.Windows.Forms.CheckBox
    Private chkV8V34Protocol_Acs As System.Windows.Forms.CheckBox
    Private cmbV17TxMaxSpeed As System.Windows.Forms.ComboBox
    Private lblV17TxMaxSpeed_Acs As System.Windows.Forms.Label
    Private lblV17RxMaxSpeed_Acs As System.Windows.Forms.Label
    Private cmbV17RxMaxSpeed As System.Windows.Forms.ComboBox
    Private cmbCordingAbility As System.Windows.Forms.ComboBox
    Private lblCordingAbility_Acs As System.Windows.Forms.Label
    Private chkECM_Acs As System.Windows.Forms.CheckBox
    Friend lnkHelp As System.Windows.Forms.LinkLabel
    Friend btnCancel As System.Windows.Forms.Button
    Friend btnOK As System.Windows.Forms.Button
    Private ToolTip1 As System.Windows.Forms.ToolTip
    Friend HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
End Namespace
