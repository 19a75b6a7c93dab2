' Counterpart of plugin 001's FProtocolAssign (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Partial Class FProtocolAssign
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents cmbProtocolDiscrimination As System.Windows.Forms.ComboBox
    Friend WithEvents lblPortAssign_Acs As System.Windows.Forms.Label
    Friend WithEvents lblSrcPort_Acs As System.Windows.Forms.Label
    Friend WithEvents txtName As GUI.UserComponent.PsaInputText
    Friend WithEvents lblName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSrcPort As GUI.UserComponent.PsaInputText
    Friend WithEvents txtDstPort As GUI.UserComponent.PsaInputText
    Friend WithEvents lblDstPort_Acs As System.Windows.Forms.Label
    Friend WithEvents lblNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents lblProtocolDiscrimination_Acs As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.cmbProtocolDiscrimination = New System.Windows.Forms.ComboBox()
        Me.lblPortAssign_Acs = New System.Windows.Forms.Label()
        Me.lblSrcPort_Acs = New System.Windows.Forms.Label()
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblName_Acs = New System.Windows.Forms.Label()
        Me.lblProtocolDiscrimination_Acs = New System.Windows.Forms.Label()
        Me.txtSrcPort = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtDstPort = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblDstPort_Acs = New System.Windows.Forms.Label()
        Me.lblNumber_Acs = New System.Windows.Forms.Label()
        Me.pnlButtons.SuspendLayout()
        Me.HelpProvider1.HelpNamespace = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 8)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(112, 34)
        Me.lnkHelp.TabIndex = 0
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(129, 8)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(112, 34)
        Me.lblNecessary.TabIndex = 1
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(247, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 28)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(361, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.lblNecessary)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 281)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 52)
        Me.pnlButtons.TabIndex = 19
        '
        'cmbProtocolDiscrimination
        '
        Me.cmbProtocolDiscrimination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProtocolDiscrimination.FormattingEnabled = True
        Me.cmbProtocolDiscrimination.Location = New System.Drawing.Point(190, 44)
        Me.cmbProtocolDiscrimination.Name = "cmbProtocolDiscrimination"
        Me.cmbProtocolDiscrimination.Size = New System.Drawing.Size(270, 21)
        Me.cmbProtocolDiscrimination.TabIndex = 3
        '
        'lblPortAssign_Acs
        '
        Me.lblPortAssign_Acs.Location = New System.Drawing.Point(12, 85)
        Me.lblPortAssign_Acs.Name = "lblPortAssign_Acs"
        Me.lblPortAssign_Acs.Size = New System.Drawing.Size(172, 30)
        Me.lblPortAssign_Acs.TabIndex = 4
        Me.lblPortAssign_Acs.Text = "ポート指定"
        '
        'lblSrcPort_Acs
        '
        Me.lblSrcPort_Acs.Location = New System.Drawing.Point(12, 125)
        Me.lblSrcPort_Acs.Name = "lblSrcPort_Acs"
        Me.lblSrcPort_Acs.Size = New System.Drawing.Size(172, 30)
        Me.lblSrcPort_Acs.TabIndex = 7
        Me.lblSrcPort_Acs.Text = "送信元ポート番号:"
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(189, 5)
        Me.txtName.MaxLength = 32767
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(279, 22)
        Me.txtName.SupplementText = "(10文字以内)"
        Me.txtName.TabIndex = 1
        Me.txtName.TextReadOnly = False
        '
        'lblName_Acs
        '
        Me.lblName_Acs.Location = New System.Drawing.Point(12, 10)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(171, 25)
        Me.lblName_Acs.TabIndex = 0
        Me.lblName_Acs.Text = "グループ名:"
        '
        'lblProtocolDiscrimination_Acs
        '
        Me.lblProtocolDiscrimination_Acs.Location = New System.Drawing.Point(12, 48)
        Me.lblProtocolDiscrimination_Acs.Name = "lblProtocolDiscrimination_Acs"
        Me.lblProtocolDiscrimination_Acs.Size = New System.Drawing.Size(171, 25)
        Me.lblProtocolDiscrimination_Acs.TabIndex = 2
        Me.lblProtocolDiscrimination_Acs.Text = "プロトコル:"
        '
        'txtSrcPort
        '
        Me.txtSrcPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSrcPort.Location = New System.Drawing.Point(189, 125)
        Me.txtSrcPort.MaxLength = 32767
        Me.txtSrcPort.Name = "txtSrcPort"
        Me.txtSrcPort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSrcPort.Size = New System.Drawing.Size(279, 21)
        Me.txtSrcPort.SupplementText = "(1-65535)"
        Me.txtSrcPort.TabIndex = 8
        Me.txtSrcPort.TextReadOnly = False
        '
        'txtDstPort
        '
        Me.txtDstPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDstPort.Location = New System.Drawing.Point(189, 166)
        Me.txtDstPort.MaxLength = 32767
        Me.txtDstPort.Name = "txtDstPort"
        Me.txtDstPort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDstPort.Size = New System.Drawing.Size(279, 22)
        Me.txtDstPort.SupplementText = "(1-65535)"
        Me.txtDstPort.TabIndex = 14
        Me.txtDstPort.TextReadOnly = False
        '
        'lblDstPort_Acs
        '
        Me.lblDstPort_Acs.Location = New System.Drawing.Point(12, 166)
        Me.lblDstPort_Acs.Name = "lblDstPort_Acs"
        Me.lblDstPort_Acs.Size = New System.Drawing.Size(172, 30)
        Me.lblDstPort_Acs.TabIndex = 13
        Me.lblDstPort_Acs.Text = "送信先ポート番号:"
        '
        'lblNumber_Acs
        '
        Me.lblNumber_Acs.Location = New System.Drawing.Point(187, 85)
        Me.lblNumber_Acs.Name = "lblNumber_Acs"
        Me.lblNumber_Acs.Size = New System.Drawing.Size(174, 30)
        Me.lblNumber_Acs.TabIndex = 20
        Me.lblNumber_Acs.Text = "単一指定"
        '
        'FProtocolAssign
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 333)
        Me.Controls.Add(Me.lblNumber_Acs)
        Me.Controls.Add(Me.lblDstPort_Acs)
        Me.Controls.Add(Me.txtDstPort)
        Me.Controls.Add(Me.txtSrcPort)
        Me.Controls.Add(Me.lblProtocolDiscrimination_Acs)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName_Acs)
        Me.Controls.Add(Me.lblSrcPort_Acs)
        Me.Controls.Add(Me.lblPortAssign_Acs)
        Me.Controls.Add(Me.cmbProtocolDiscrimination)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#Protocol")
        Me.Name = "FProtocolAssign"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "プロトコル設定"
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
