Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpRawSetting

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlRawPort1 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlRawPort2 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.ctlRawPort6 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.ctlRawPort5 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.ctlRawPort4 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.ctlRawPort3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(1024, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(1016, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "RAWポート設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(1000, 544)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlRawPort3)
        Me.grpSetting.Controls.Add(Me.ctlRawPort6)
        Me.grpSetting.Controls.Add(Me.ctlRawPort5)
        Me.grpSetting.Controls.Add(Me.ctlRawPort4)
        Me.grpSetting.Controls.Add(Me.ctlRawPort2)
        Me.grpSetting.Controls.Add(Me.ctlRawPort1)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlRawPort1
        '
        Me.ctlRawPort1.CheckText = "Rawポート1を有効にする"
        Me.ctlRawPort1.HelpText = "RAWポート1の有効･無効を設定し、ポート番号を入力します"
        Me.ctlRawPort1.LabelText = "ポート番号"
        Me.ctlRawPort1.Location = New System.Drawing.Point(4, 20)
        Me.ctlRawPort1.Name = "ctlRawPort1"
        Me.ctlRawPort1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlRawPort1.Size = New System.Drawing.Size(404, 88)
        Me.ctlRawPort1.TabIndex = 0
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(1000, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 12
        AddHandler Me.lstSetting.SelectedIndexChanged, AddressOf Me.lstSetting_SelectedIndexChanged
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlRawPort2
        '
        Me.ctlRawPort2.CheckText = "Rawポート2を有効にする"
        Me.ctlRawPort2.HelpText = "RAWポート2の有効･無効を設定し、ポート番号を入力します"
        Me.ctlRawPort2.LabelText = "ポート番号"
        Me.ctlRawPort2.Location = New System.Drawing.Point(4, 112)
        Me.ctlRawPort2.Name = "ctlRawPort2"
        Me.ctlRawPort2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlRawPort2.Size = New System.Drawing.Size(404, 88)
        Me.ctlRawPort2.TabIndex = 1
        '
        'ctlRawPort6
        '
        Me.ctlRawPort6.CheckText = "Rawポート6を有効にする"
        Me.ctlRawPort6.HelpText = "RAWポート6の有効･無効を設定し、ポート番号を入力します"
        Me.ctlRawPort6.LabelText = "ポート番号"
        Me.ctlRawPort6.Location = New System.Drawing.Point(412, 204)
        Me.ctlRawPort6.Name = "ctlRawPort6"
        Me.ctlRawPort6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlRawPort6.Size = New System.Drawing.Size(404, 88)
        Me.ctlRawPort6.TabIndex = 5
        '
        'ctlRawPort5
        '
        Me.ctlRawPort5.CheckText = "Rawポート5を有効にする"
        Me.ctlRawPort5.HelpText = "RAWポート5の有効･無効を設定し、ポート番号を入力します"
        Me.ctlRawPort5.LabelText = "ポート番号"
        Me.ctlRawPort5.Location = New System.Drawing.Point(412, 112)
        Me.ctlRawPort5.Name = "ctlRawPort5"
        Me.ctlRawPort5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlRawPort5.Size = New System.Drawing.Size(404, 88)
        Me.ctlRawPort5.TabIndex = 4
        '
        'ctlRawPort4
        '
        Me.ctlRawPort4.CheckText = "Rawポート4を有効にする"
        Me.ctlRawPort4.HelpText = "RAWポート4の有効･無効を設定し、ポート番号を入力します"
        Me.ctlRawPort4.LabelText = "ポート番号"
        Me.ctlRawPort4.Location = New System.Drawing.Point(412, 20)
        Me.ctlRawPort4.Name = "ctlRawPort4"
        Me.ctlRawPort4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlRawPort4.Size = New System.Drawing.Size(404, 88)
        Me.ctlRawPort4.TabIndex = 3
        '
        'ctlRawPort3
        '
        Me.ctlRawPort3.CheckText = "Rawポート3を有効にする"
        Me.ctlRawPort3.HelpText = "RAWポート3の有効･無効を設定し、ポート番号を入力します"
        Me.ctlRawPort3.LabelText = "ポート番号"
        Me.ctlRawPort3.Location = New System.Drawing.Point(4, 204)
        Me.ctlRawPort3.Name = "ctlRawPort3"
        Me.ctlRawPort3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlRawPort3.Size = New System.Drawing.Size(404, 88)
        Me.ctlRawPort3.TabIndex = 2
        '
        'MfpRawSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpRawSetting"
        Me.Size = New System.Drawing.Size(1024, 768)
        AddHandler Me.Load, AddressOf Me.MfpRawSetting_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend pnlLeft As System.Windows.Forms.Panel
    Friend pnlMode As System.Windows.Forms.Panel
    Friend pnlDetail As System.Windows.Forms.Panel
    Friend grpSetting As System.Windows.Forms.GroupBox
    Friend lblDetail As System.Windows.Forms.Label
    Friend Splitter1 As System.Windows.Forms.Splitter
    Friend lstSetting As System.Windows.Forms.ListView
    Friend pnlRight As System.Windows.Forms.Panel
    Friend lblTitle_Acs As System.Windows.Forms.Label
    Friend lblName As System.Windows.Forms.Label
    Friend ctlRawPort1 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend ctlRawPort2 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend ctlRawPort6 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend ctlRawPort5 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend ctlRawPort4 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend ctlRawPort3 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
End Class
End Namespace
