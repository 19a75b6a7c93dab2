' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminIpsecSetting
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminIpsecSetting))
        Me.chkData_Acs = New System.Windows.Forms.CheckBox()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.cmbDefaultAction = New System.Windows.Forms.ComboBox()
        Me.lblDefaultAction_Acs = New System.Windows.Forms.Label()
        Me.cmbCookie = New System.Windows.Forms.ComboBox()
        Me.lblCookie_Acs = New System.Windows.Forms.Label()
        Me.cmblIcmp = New System.Windows.Forms.ComboBox()
        Me.lblIcmp_Acs = New System.Windows.Forms.Label()
        Me.cmblIcmpv6 = New System.Windows.Forms.ComboBox()
        Me.lblIcmpv6_Acs = New System.Windows.Forms.Label()
        Me.lblDeadPeerDetection_Acs = New System.Windows.Forms.Label()
        Me.numDeadPeerDetection = New System.Windows.Forms.NumericUpDown()
        Me.lblDeadPeerDetection = New System.Windows.Forms.Label()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeadPeerDetection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(464, 20)
        Me.chkData_Acs.TabIndex = 0
        Me.chkData_Acs.Text = "IPsecを有効にする"
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 161)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(440, 31)
        Me.lblDetail.TabIndex = 1
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(18, 161)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 83
        Me.pctInformation.TabStop = False
        '
        'cmbDefaultAction
        '
        Me.cmbDefaultAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultAction.FormattingEnabled = True
        Me.cmbDefaultAction.Location = New System.Drawing.Point(215, 28)
        Me.cmbDefaultAction.Name = "cmbDefaultAction"
        Me.cmbDefaultAction.Size = New System.Drawing.Size(233, 20)
        Me.cmbDefaultAction.TabIndex = 85
        '
        'lblDefaultAction_Acs
        '
        Me.lblDefaultAction_Acs.Location = New System.Drawing.Point(38, 31)
        Me.lblDefaultAction_Acs.Name = "lblDefaultAction_Acs"
        Me.lblDefaultAction_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblDefaultAction_Acs.TabIndex = 84
        Me.lblDefaultAction_Acs.Text = "Default Action:"
        '
        'cmbCookie
        '
        Me.cmbCookie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCookie.FormattingEnabled = True
        Me.cmbCookie.Location = New System.Drawing.Point(215, 54)
        Me.cmbCookie.Name = "cmbCookie"
        Me.cmbCookie.Size = New System.Drawing.Size(233, 20)
        Me.cmbCookie.TabIndex = 87
        '
        'lblCookie_Acs
        '
        Me.lblCookie_Acs.Location = New System.Drawing.Point(38, 57)
        Me.lblCookie_Acs.Name = "lblCookie_Acs"
        Me.lblCookie_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblCookie_Acs.TabIndex = 86
        Me.lblCookie_Acs.Text = "Cookie:"
        '
        'cmblIcmp
        '
        Me.cmblIcmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblIcmp.FormattingEnabled = True
        Me.cmblIcmp.Location = New System.Drawing.Point(215, 80)
        Me.cmblIcmp.Name = "cmblIcmp"
        Me.cmblIcmp.Size = New System.Drawing.Size(233, 20)
        Me.cmblIcmp.TabIndex = 89
        '
        'lblIcmp_Acs
        '
        Me.lblIcmp_Acs.Location = New System.Drawing.Point(38, 83)
        Me.lblIcmp_Acs.Name = "lblIcmp_Acs"
        Me.lblIcmp_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblIcmp_Acs.TabIndex = 88
        Me.lblIcmp_Acs.Text = "ICMP:"
        '
        'cmblIcmpv6
        '
        Me.cmblIcmpv6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblIcmpv6.FormattingEnabled = True
        Me.cmblIcmpv6.Location = New System.Drawing.Point(215, 106)
        Me.cmblIcmpv6.Name = "cmblIcmpv6"
        Me.cmblIcmpv6.Size = New System.Drawing.Size(233, 20)
        Me.cmblIcmpv6.TabIndex = 91
        '
        'lblIcmpv6_Acs
        '
        Me.lblIcmpv6_Acs.Location = New System.Drawing.Point(38, 109)
        Me.lblIcmpv6_Acs.Name = "lblIcmpv6_Acs"
        Me.lblIcmpv6_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblIcmpv6_Acs.TabIndex = 90
        Me.lblIcmpv6_Acs.Text = "ICMP v6:"
        '
        'lblDeadPeerDetection_Acs
        '
        Me.lblDeadPeerDetection_Acs.Location = New System.Drawing.Point(38, 135)
        Me.lblDeadPeerDetection_Acs.Name = "lblDeadPeerDetection_Acs"
        Me.lblDeadPeerDetection_Acs.Size = New System.Drawing.Size(171, 23)
        Me.lblDeadPeerDetection_Acs.TabIndex = 92
        Me.lblDeadPeerDetection_Acs.Text = "Dead Peer Detection:"
        '
        'numDeadPeerDetection
        '
        Me.numDeadPeerDetection.BackColor = System.Drawing.SystemColors.Window
        Me.numDeadPeerDetection.Increment = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numDeadPeerDetection.Location = New System.Drawing.Point(215, 133)
        Me.numDeadPeerDetection.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numDeadPeerDetection.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numDeadPeerDetection.Name = "numDeadPeerDetection"
        Me.numDeadPeerDetection.ReadOnly = True
        Me.numDeadPeerDetection.Size = New System.Drawing.Size(120, 19)
        Me.numDeadPeerDetection.TabIndex = 94
        Me.numDeadPeerDetection.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lblDeadPeerDetection
        '
        Me.lblDeadPeerDetection.Location = New System.Drawing.Point(341, 135)
        Me.lblDeadPeerDetection.Name = "lblDeadPeerDetection"
        Me.lblDeadPeerDetection.Size = New System.Drawing.Size(139, 23)
        Me.lblDeadPeerDetection.TabIndex = 95
        Me.lblDeadPeerDetection.Text = "(15-120秒)"
        '
        'UCtlAdminIpsecSetting
        '
        Me.Controls.Add(Me.lblDeadPeerDetection)
        Me.Controls.Add(Me.numDeadPeerDetection)
        Me.Controls.Add(Me.lblDeadPeerDetection_Acs)
        Me.Controls.Add(Me.cmblIcmpv6)
        Me.Controls.Add(Me.lblIcmpv6_Acs)
        Me.Controls.Add(Me.cmblIcmp)
        Me.Controls.Add(Me.lblIcmp_Acs)
        Me.Controls.Add(Me.cmbCookie)
        Me.Controls.Add(Me.lblCookie_Acs)
        Me.Controls.Add(Me.cmbDefaultAction)
        Me.Controls.Add(Me.lblDefaultAction_Acs)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminIpsecSetting"
        Me.Size = New System.Drawing.Size(496, 204)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeadPeerDetection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents cmbDefaultAction As System.Windows.Forms.ComboBox
    Friend WithEvents lblDefaultAction_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbCookie As System.Windows.Forms.ComboBox
    Friend WithEvents lblCookie_Acs As System.Windows.Forms.Label
    Friend WithEvents cmblIcmp As System.Windows.Forms.ComboBox
    Friend WithEvents lblIcmp_Acs As System.Windows.Forms.Label
    Friend WithEvents cmblIcmpv6 As System.Windows.Forms.ComboBox
    Friend WithEvents lblIcmpv6_Acs As System.Windows.Forms.Label
    Friend WithEvents lblDeadPeerDetection_Acs As System.Windows.Forms.Label
    Friend WithEvents numDeadPeerDetection As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDeadPeerDetection As System.Windows.Forms.Label
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
End Class
End Namespace
