Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FIkeSettingRdo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip '備考ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider 'ヘルプ
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label '必須入力ラベル
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents grpEncryptionAlgorithm As System.Windows.Forms.GroupBox
    Friend WithEvents rdoEncryptionAlgorithmOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEncryptionAlgorithmDesCbc_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEncryptionAlgorithm3DesCbc_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents grpAuthAlgorithm As System.Windows.Forms.GroupBox
    Friend WithEvents rdoAuthAlgorithmOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAuthAlgorithmMd5_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAuthAlgorithmSha1_Acs As System.Windows.Forms.RadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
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
        Me.grpEncryptionAlgorithm = New System.Windows.Forms.GroupBox()
        Me.rdoEncryptionAlgorithmOff_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoEncryptionAlgorithmDesCbc_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoEncryptionAlgorithm3DesCbc_Acs = New System.Windows.Forms.RadioButton()
        Me.grpAuthAlgorithm = New System.Windows.Forms.GroupBox()
        Me.rdoAuthAlgorithmOff_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoAuthAlgorithmMd5_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoAuthAlgorithmSha1_Acs = New System.Windows.Forms.RadioButton()
        Me.grpEncryptionAlgorithm.SuspendLayout()
        Me.grpAuthAlgorithm.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 288)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(112, 32)
        Me.lnkHelp.TabIndex = 7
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
        Me.lblNecessary.TabIndex = 8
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
        Me.pnlButtons.Location = New System.Drawing.Point(0, 278)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
        Me.pnlButtons.TabIndex = 9
        '
        'grpEncryptionAlgorithm
        '
        Me.grpEncryptionAlgorithm.Controls.Add(Me.rdoEncryptionAlgorithmOff_Acs)
        Me.grpEncryptionAlgorithm.Controls.Add(Me.rdoEncryptionAlgorithmDesCbc_Acs)
        Me.grpEncryptionAlgorithm.Controls.Add(Me.rdoEncryptionAlgorithm3DesCbc_Acs)
        Me.grpEncryptionAlgorithm.Location = New System.Drawing.Point(12, 20)
        Me.grpEncryptionAlgorithm.Name = "grpEncryptionAlgorithm"
        Me.grpEncryptionAlgorithm.Size = New System.Drawing.Size(212, 236)
        Me.grpEncryptionAlgorithm.TabIndex = 12
        Me.grpEncryptionAlgorithm.TabStop = False
        Me.grpEncryptionAlgorithm.Text = "暗号化アルゴリズム"
        '
        'rdoEncryptionAlgorithmOff_Acs
        '
        Me.rdoEncryptionAlgorithmOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEncryptionAlgorithmOff_Acs.Location = New System.Drawing.Point(12, 36)
        Me.rdoEncryptionAlgorithmOff_Acs.Name = "rdoEncryptionAlgorithmOff_Acs"
        Me.rdoEncryptionAlgorithmOff_Acs.Size = New System.Drawing.Size(196, 28)
        Me.rdoEncryptionAlgorithmOff_Acs.TabIndex = 0
        Me.rdoEncryptionAlgorithmOff_Acs.Text = "使用しない"
        '
        'rdoEncryptionAlgorithmDesCbc_Acs
        '
        Me.rdoEncryptionAlgorithmDesCbc_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEncryptionAlgorithmDesCbc_Acs.Location = New System.Drawing.Point(12, 68)
        Me.rdoEncryptionAlgorithmDesCbc_Acs.Name = "rdoEncryptionAlgorithmDesCbc_Acs"
        Me.rdoEncryptionAlgorithmDesCbc_Acs.Size = New System.Drawing.Size(196, 28)
        Me.rdoEncryptionAlgorithmDesCbc_Acs.TabIndex = 1
        Me.rdoEncryptionAlgorithmDesCbc_Acs.Text = "DES_CBC"
        '
        'rdoEncryptionAlgorithm3DesCbc_Acs
        '
        Me.rdoEncryptionAlgorithm3DesCbc_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEncryptionAlgorithm3DesCbc_Acs.Location = New System.Drawing.Point(12, 100)
        Me.rdoEncryptionAlgorithm3DesCbc_Acs.Name = "rdoEncryptionAlgorithm3DesCbc_Acs"
        Me.rdoEncryptionAlgorithm3DesCbc_Acs.Size = New System.Drawing.Size(196, 28)
        Me.rdoEncryptionAlgorithm3DesCbc_Acs.TabIndex = 2
        Me.rdoEncryptionAlgorithm3DesCbc_Acs.Text = "3DES_CBC"
        '
        'grpAuthAlgorithm
        '
        Me.grpAuthAlgorithm.Controls.Add(Me.rdoAuthAlgorithmOff_Acs)
        Me.grpAuthAlgorithm.Controls.Add(Me.rdoAuthAlgorithmMd5_Acs)
        Me.grpAuthAlgorithm.Controls.Add(Me.rdoAuthAlgorithmSha1_Acs)
        Me.grpAuthAlgorithm.Location = New System.Drawing.Point(244, 20)
        Me.grpAuthAlgorithm.Name = "grpAuthAlgorithm"
        Me.grpAuthAlgorithm.Size = New System.Drawing.Size(212, 236)
        Me.grpAuthAlgorithm.TabIndex = 13
        Me.grpAuthAlgorithm.TabStop = False
        Me.grpAuthAlgorithm.Text = "認証アルゴリズム"
        '
        'rdoAuthAlgorithmOff_Acs
        '
        Me.rdoAuthAlgorithmOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAuthAlgorithmOff_Acs.Location = New System.Drawing.Point(12, 36)
        Me.rdoAuthAlgorithmOff_Acs.Name = "rdoAuthAlgorithmOff_Acs"
        Me.rdoAuthAlgorithmOff_Acs.Size = New System.Drawing.Size(196, 28)
        Me.rdoAuthAlgorithmOff_Acs.TabIndex = 0
        Me.rdoAuthAlgorithmOff_Acs.Text = "使用しない"
        '
        'rdoAuthAlgorithmMd5_Acs
        '
        Me.rdoAuthAlgorithmMd5_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAuthAlgorithmMd5_Acs.Location = New System.Drawing.Point(12, 68)
        Me.rdoAuthAlgorithmMd5_Acs.Name = "rdoAuthAlgorithmMd5_Acs"
        Me.rdoAuthAlgorithmMd5_Acs.Size = New System.Drawing.Size(196, 28)
        Me.rdoAuthAlgorithmMd5_Acs.TabIndex = 1
        Me.rdoAuthAlgorithmMd5_Acs.Text = "MD5"
        '
        'rdoAuthAlgorithmSha1_Acs
        '
        Me.rdoAuthAlgorithmSha1_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAuthAlgorithmSha1_Acs.Location = New System.Drawing.Point(12, 100)
        Me.rdoAuthAlgorithmSha1_Acs.Name = "rdoAuthAlgorithmSha1_Acs"
        Me.rdoAuthAlgorithmSha1_Acs.Size = New System.Drawing.Size(196, 28)
        Me.rdoAuthAlgorithmSha1_Acs.TabIndex = 2
        Me.rdoAuthAlgorithmSha1_Acs.Text = "SHA1"
        '
        'FIkeSettingRdo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 326)
        Me.Controls.Add(Me.grpEncryptionAlgorithm)
        Me.Controls.Add(Me.grpAuthAlgorithm)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#IKE")
        Me.Name = "FIkeSettingRdo"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Ipsec情報 - IKE情報リスト"
        Me.grpEncryptionAlgorithm.ResumeLayout(False)
        Me.grpAuthAlgorithm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
