Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpWebDavServerSetting
    Inherits AbstractMfpView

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlWebDavSvrPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminPasswordReInput()
        Me.ctlWebDavSvrSSL = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlWebDavSvrEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.txtTitle)
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(529, 32)
        Me.pnlMode.TabIndex = 9
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Location = New System.Drawing.Point(4, 8)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(512, 20)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.TabStop = False
        Me.txtTitle.Text = "WebDAVサーバ設定:"
        '
        'lblName
        '
        Me.lblName.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblName.Location = New System.Drawing.Point(520, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(4, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "AppleTalk設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblName.Visible = False
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 440)
        Me.pnlLeft.TabIndex = 10
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(517, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 440)
        Me.pnlRight.TabIndex = 11
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(505, 168)
        Me.lstSetting.TabIndex = 14
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(505, 20)
        Me.lblTitle_Acs.TabIndex = 13
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(505, 248)
        Me.pnlDetail.TabIndex = 15
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlWebDavSvrPassword)
        Me.grpSetting.Controls.Add(Me.ctlWebDavSvrSSL)
        Me.grpSetting.Controls.Add(Me.ctlWebDavSvrEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(505, 228)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlWebDavSvrPassword
        '
        Me.ctlWebDavSvrPassword.CheckText = "カウンタパスワードを設定する"
        Me.ctlWebDavSvrPassword.HelpText = ""
        Me.ctlWebDavSvrPassword.LabelOldPasswordText = "現在のパスワード"
        Me.ctlWebDavSvrPassword.LabelRePasswordText = "新しいパスワード（再入力）"
        Me.ctlWebDavSvrPassword.LabelText = "新しいパスワード"
        Me.ctlWebDavSvrPassword.Location = New System.Drawing.Point(281, 148)
        Me.ctlWebDavSvrPassword.Name = "ctlWebDavSvrPassword"
        Me.ctlWebDavSvrPassword.PasswordChar = "*"c
        Me.ctlWebDavSvrPassword.Size = New System.Drawing.Size(167, 70)
        Me.ctlWebDavSvrPassword.TabIndex = 5
        '
        'ctlWebDavSvrSSL
        '
        Me.ctlWebDavSvrSSL.HelpText = ""
        Me.ctlWebDavSvrSSL.Location = New System.Drawing.Point(21, 112)
        Me.ctlWebDavSvrSSL.Name = "ctlWebDavSvrSSL"
        Me.ctlWebDavSvrSSL.Size = New System.Drawing.Size(197, 107)
        Me.ctlWebDavSvrSSL.TabIndex = 4
        Me.ctlWebDavSvrSSL.TitleText = "SSL設定"
        '
        'ctlWebDavSvrEnable
        '
        Me.ctlWebDavSvrEnable.HelpText = "a"
        Me.ctlWebDavSvrEnable.Location = New System.Drawing.Point(106, 14)
        Me.ctlWebDavSvrEnable.Name = "ctlWebDavSvrEnable"
        Me.ctlWebDavSvrEnable.Size = New System.Drawing.Size(267, 140)
        Me.ctlWebDavSvrEnable.TabIndex = 3
        Me.ctlWebDavSvrEnable.TitleText = "WebDAVサーバ設定有効"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(505, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(505, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'MfpWebDavServerSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpWebDavServerSetting"
        Me.Size = New System.Drawing.Size(529, 472)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlMode.PerformLayout()
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents ctlWebDavSvrSSL As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlWebDavSvrEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ctlWebDavSvrPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminPasswordReInput
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
End Class
End Namespace
