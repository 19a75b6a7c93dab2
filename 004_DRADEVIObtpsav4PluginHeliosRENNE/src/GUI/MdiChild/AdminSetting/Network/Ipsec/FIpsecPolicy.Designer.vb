Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FIpsecPolicy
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
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel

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
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblName_Acs = New System.Windows.Forms.Label()
        Me.lblPfs_Acs = New System.Windows.Forms.Label()
        Me.txtPfs = New System.Windows.Forms.TextBox()
        Me.btnPfs = New System.Windows.Forms.Button()
        Me.lblAction_Acs = New System.Windows.Forms.Label()
        Me.cmbAction = New System.Windows.Forms.ComboBox()
        Me.cmbDetection = New System.Windows.Forms.ComboBox()
        Me.lblDetection_Acs = New System.Windows.Forms.Label()
        Me.btnProtocol = New System.Windows.Forms.Button()
        Me.txtProtocol = New System.Windows.Forms.TextBox()
        Me.lblProtocol_Acs = New System.Windows.Forms.Label()
        Me.btnSa = New System.Windows.Forms.Button()
        Me.txtSa = New System.Windows.Forms.TextBox()
        Me.lblSa_Acs = New System.Windows.Forms.Label()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_User_FEdit_cmbTrackName_lblTitle_Acs_ToolTip
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 7)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(112, 32)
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
        Me.lblNecessary.Location = New System.Drawing.Point(120, 7)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(232, 32)
        Me.lblNecessary.TabIndex = 1
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(358, 10)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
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
        Me.pnlButtons.Location = New System.Drawing.Point(0, 365)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(592, 48)
        Me.pnlButtons.TabIndex = 15
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(189, 15)
        Me.txtName.MaxLength = 32767
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(391, 20)
        Me.txtName.SupplementText = "(10文字以内)"
        Me.txtName.TabIndex = 1
        Me.txtName.TextReadOnly = False
        '
        'lblName_Acs
        '
        Me.lblName_Acs.Location = New System.Drawing.Point(12, 19)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblName_Acs.TabIndex = 0
        Me.lblName_Acs.Text = "グループ名:"
        '
        'lblPfs_Acs
        '
        Me.lblPfs_Acs.Location = New System.Drawing.Point(13, 135)
        Me.lblPfs_Acs.Name = "lblPfs_Acs"
        Me.lblPfs_Acs.Size = New System.Drawing.Size(170, 23)
        Me.lblPfs_Acs.TabIndex = 2
        Me.lblPfs_Acs.Text = "通信相手先:"
        '
        'txtPfs
        '
        Me.txtPfs.Location = New System.Drawing.Point(189, 132)
        Me.txtPfs.Name = "txtPfs"
        Me.txtPfs.ReadOnly = True
        Me.txtPfs.Size = New System.Drawing.Size(277, 19)
        Me.txtPfs.TabIndex = 3
        '
        'btnPfs
        '
        Me.btnPfs.Location = New System.Drawing.Point(472, 128)
        Me.btnPfs.Name = "btnPfs"
        Me.btnPfs.Size = New System.Drawing.Size(108, 26)
        Me.btnPfs.TabIndex = 4
        Me.btnPfs.Tag = "02274"
        Me.btnPfs.Text = "選択"
        '
        'lblAction_Acs
        '
        Me.lblAction_Acs.Location = New System.Drawing.Point(12, 58)
        Me.lblAction_Acs.Name = "lblAction_Acs"
        Me.lblAction_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblAction_Acs.TabIndex = 11
        Me.lblAction_Acs.Text = "動作:"
        '
        'cmbAction
        '
        Me.cmbAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAction.FormattingEnabled = True
        Me.cmbAction.Location = New System.Drawing.Point(189, 55)
        Me.cmbAction.Name = "cmbAction"
        Me.cmbAction.Size = New System.Drawing.Size(233, 20)
        Me.cmbAction.TabIndex = 12
        '
        'cmbDetection
        '
        Me.cmbDetection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDetection.FormattingEnabled = True
        Me.cmbDetection.Location = New System.Drawing.Point(189, 96)
        Me.cmbDetection.Name = "cmbDetection"
        Me.cmbDetection.Size = New System.Drawing.Size(233, 20)
        Me.cmbDetection.TabIndex = 14
        '
        'lblDetection_Acs
        '
        Me.lblDetection_Acs.Location = New System.Drawing.Point(12, 99)
        Me.lblDetection_Acs.Name = "lblDetection_Acs"
        Me.lblDetection_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblDetection_Acs.TabIndex = 13
        Me.lblDetection_Acs.Text = "方向:"
        '
        'btnProtocol
        '
        Me.btnProtocol.Location = New System.Drawing.Point(472, 163)
        Me.btnProtocol.Name = "btnProtocol"
        Me.btnProtocol.Size = New System.Drawing.Size(108, 26)
        Me.btnProtocol.TabIndex = 7
        Me.btnProtocol.Tag = "02274"
        Me.btnProtocol.Text = "選択"
        '
        'txtProtocol
        '
        Me.txtProtocol.Location = New System.Drawing.Point(189, 167)
        Me.txtProtocol.Name = "txtProtocol"
        Me.txtProtocol.ReadOnly = True
        Me.txtProtocol.Size = New System.Drawing.Size(277, 19)
        Me.txtProtocol.TabIndex = 6
        '
        'lblProtocol_Acs
        '
        Me.lblProtocol_Acs.Location = New System.Drawing.Point(13, 170)
        Me.lblProtocol_Acs.Name = "lblProtocol_Acs"
        Me.lblProtocol_Acs.Size = New System.Drawing.Size(170, 23)
        Me.lblProtocol_Acs.TabIndex = 5
        Me.lblProtocol_Acs.Text = "プロトコル:"
        '
        'btnSa
        '
        Me.btnSa.Location = New System.Drawing.Point(472, 198)
        Me.btnSa.Name = "btnSa"
        Me.btnSa.Size = New System.Drawing.Size(108, 26)
        Me.btnSa.TabIndex = 10
        Me.btnSa.Tag = "02274"
        Me.btnSa.Text = "選択"
        '
        'txtSa
        '
        Me.txtSa.Location = New System.Drawing.Point(189, 202)
        Me.txtSa.Name = "txtSa"
        Me.txtSa.ReadOnly = True
        Me.txtSa.Size = New System.Drawing.Size(277, 19)
        Me.txtSa.TabIndex = 9
        '
        'lblSa_Acs
        '
        Me.lblSa_Acs.Location = New System.Drawing.Point(13, 205)
        Me.lblSa_Acs.Name = "lblSa_Acs"
        Me.lblSa_Acs.Size = New System.Drawing.Size(170, 23)
        Me.lblSa_Acs.TabIndex = 8
        Me.lblSa_Acs.Text = "IPsecSA:"
        '
        'FIpsecPolicy
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 413)
        Me.Controls.Add(Me.btnSa)
        Me.Controls.Add(Me.txtSa)
        Me.Controls.Add(Me.lblSa_Acs)
        Me.Controls.Add(Me.btnProtocol)
        Me.Controls.Add(Me.txtProtocol)
        Me.Controls.Add(Me.lblProtocol_Acs)
        Me.Controls.Add(Me.cmbDetection)
        Me.Controls.Add(Me.lblDetection_Acs)
        Me.Controls.Add(Me.cmbAction)
        Me.Controls.Add(Me.lblAction_Acs)
        Me.Controls.Add(Me.btnPfs)
        Me.Controls.Add(Me.txtPfs)
        Me.Controls.Add(Me.lblPfs_Acs)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName_Acs)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#Policy")
        Me.Name = "FIpsecPolicy"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "ポリシー設定"
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtName As UserComponent.PsaInputText
    Friend WithEvents lblName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPfs As System.Windows.Forms.TextBox
    Friend WithEvents btnPfs As System.Windows.Forms.Button
    Friend WithEvents lblAction_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbAction As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDetection As System.Windows.Forms.ComboBox
    Friend WithEvents lblDetection_Acs As System.Windows.Forms.Label
    Friend WithEvents btnProtocol As System.Windows.Forms.Button
    Friend WithEvents txtProtocol As System.Windows.Forms.TextBox
    Friend WithEvents lblProtocol_Acs As System.Windows.Forms.Label
    Friend WithEvents btnSa As System.Windows.Forms.Button
    Friend WithEvents txtSa As System.Windows.Forms.TextBox
    Friend WithEvents lblSa_Acs As System.Windows.Forms.Label
    Friend WithEvents lblPfs_Acs As Windows.Forms.Label
End Class
End Namespace
