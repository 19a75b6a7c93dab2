' Counterpart of plugin 001's FIpsecSaOptionSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FIpsecSaOptionSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.grpSecurityProtocol = New System.Windows.Forms.GroupBox
        Me.rdoOff_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEsp_Acs = New System.Windows.Forms.RadioButton
        Me.rdoAh_Acs = New System.Windows.Forms.RadioButton
        Me.grpKeyExchange = New System.Windows.Forms.GroupBox
        Me.rdoManual_Acs = New System.Windows.Forms.RadioButton
        Me.rdoIke2_Acs = New System.Windows.Forms.RadioButton
        Me.rdoIke1_Acs = New System.Windows.Forms.RadioButton
        Me.grpSecurityProtocol.SuspendLayout()
        Me.grpKeyExchange.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 288)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(112, 32)
        Me.lnkHelp.TabIndex = 3
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(124, 288)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(112, 32)
        Me.lblNecessary.TabIndex = 4
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 292)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(356, 292)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'pnlButtons
        '
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 285)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
        Me.pnlButtons.TabIndex = 2
        '
        'grpSecurityProtocol
        '
        Me.grpSecurityProtocol.Controls.Add(Me.rdoOff_Acs)
        Me.grpSecurityProtocol.Controls.Add(Me.rdoEsp_Acs)
        Me.grpSecurityProtocol.Controls.Add(Me.rdoAh_Acs)
        Me.grpSecurityProtocol.Location = New System.Drawing.Point(10, 12)
        Me.grpSecurityProtocol.Name = "grpSecurityProtocol"
        Me.grpSecurityProtocol.Size = New System.Drawing.Size(448, 116)
        Me.grpSecurityProtocol.TabIndex = 0
        Me.grpSecurityProtocol.TabStop = False
        Me.grpSecurityProtocol.Text = "セキュリティプロトコル"
        '
        'rdoOff_Acs
        '
        Me.rdoOff_Acs.Location = New System.Drawing.Point(18, 78)
        Me.rdoOff_Acs.Name = "rdoOff_Acs"
        Me.rdoOff_Acs.Size = New System.Drawing.Size(424, 24)
        Me.rdoOff_Acs.TabIndex = 2
        Me.rdoOff_Acs.TabStop = True
        Me.rdoOff_Acs.Text = "使用しない"
        Me.rdoOff_Acs.UseVisualStyleBackColor = True
        Me.rdoOff_Acs.Visible = False
        '
        'rdoEsp_Acs
        '
        Me.rdoEsp_Acs.Location = New System.Drawing.Point(18, 48)
        Me.rdoEsp_Acs.Name = "rdoEsp_Acs"
        Me.rdoEsp_Acs.Size = New System.Drawing.Size(424, 24)
        Me.rdoEsp_Acs.TabIndex = 1
        Me.rdoEsp_Acs.TabStop = True
        Me.rdoEsp_Acs.Text = "ESP"
        Me.rdoEsp_Acs.UseVisualStyleBackColor = True
        '
        'rdoAh_Acs
        '
        Me.rdoAh_Acs.Checked = True
        Me.rdoAh_Acs.Location = New System.Drawing.Point(18, 18)
        Me.rdoAh_Acs.Name = "rdoAh_Acs"
        Me.rdoAh_Acs.Size = New System.Drawing.Size(424, 24)
        Me.rdoAh_Acs.TabIndex = 0
        Me.rdoAh_Acs.TabStop = True
        Me.rdoAh_Acs.Text = "AH"
        Me.rdoAh_Acs.UseVisualStyleBackColor = True
        '
        'grpKeyExchange
        '
        Me.grpKeyExchange.Controls.Add(Me.rdoManual_Acs)
        Me.grpKeyExchange.Controls.Add(Me.rdoIke2_Acs)
        Me.grpKeyExchange.Controls.Add(Me.rdoIke1_Acs)
        Me.grpKeyExchange.Location = New System.Drawing.Point(10, 134)
        Me.grpKeyExchange.Name = "grpKeyExchange"
        Me.grpKeyExchange.Size = New System.Drawing.Size(448, 116)
        Me.grpKeyExchange.TabIndex = 1
        Me.grpKeyExchange.TabStop = False
        Me.grpKeyExchange.Text = "鍵交換方式"
        '
        'rdoManual_Acs
        '
        Me.rdoManual_Acs.Location = New System.Drawing.Point(18, 78)
        Me.rdoManual_Acs.Name = "rdoManual_Acs"
        Me.rdoManual_Acs.Size = New System.Drawing.Size(424, 24)
        Me.rdoManual_Acs.TabIndex = 2
        Me.rdoManual_Acs.Text = "マニュアル"
        Me.rdoManual_Acs.UseVisualStyleBackColor = True
        '
        'rdoIke2_Acs
        '
        Me.rdoIke2_Acs.Location = New System.Drawing.Point(18, 48)
        Me.rdoIke2_Acs.Name = "rdoIke2_Acs"
        Me.rdoIke2_Acs.Size = New System.Drawing.Size(424, 24)
        Me.rdoIke2_Acs.TabIndex = 1
        Me.rdoIke2_Acs.TabStop = True
        Me.rdoIke2_Acs.Text = "IKEv2"
        Me.rdoIke2_Acs.UseVisualStyleBackColor = True
        '
        'rdoIke1_Acs
        '
        Me.rdoIke1_Acs.Checked = True
        Me.rdoIke1_Acs.Location = New System.Drawing.Point(18, 18)
        Me.rdoIke1_Acs.Name = "rdoIke1_Acs"
        Me.rdoIke1_Acs.Size = New System.Drawing.Size(424, 24)
        Me.rdoIke1_Acs.TabIndex = 0
        Me.rdoIke1_Acs.TabStop = True
        Me.rdoIke1_Acs.Text = "IKEv1"
        Me.rdoIke1_Acs.UseVisualStyleBackColor = True
        '
        'FIpsecSaOptionSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 333)
        Me.Controls.Add(Me.grpKeyExchange)
        Me.Controls.Add(Me.grpSecurityProtocol)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#DEST")
        Me.Name = "FIpsecSaOptionSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "IPsecSA 作成オプション"
        Me.grpSecurityProtocol.ResumeLayout(False)
        Me.grpKeyExchange.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpSecurityProtocol As System.Windows.Forms.GroupBox
    Friend WithEvents rdoOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEsp_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAh_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents grpKeyExchange As System.Windows.Forms.GroupBox
    Friend WithEvents rdoManual_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIke2_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIke1_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
End Class
End Namespace
