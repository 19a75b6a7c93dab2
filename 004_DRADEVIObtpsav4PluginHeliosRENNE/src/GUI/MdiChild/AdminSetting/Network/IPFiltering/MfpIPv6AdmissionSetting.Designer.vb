Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
Partial Class MfpIPv6AdmissionSetting
    Inherits AbstractMfpView

    'AbstractMfpView はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlIPv6FilteringAdmissionRange5 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringAdmissionRange4 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringAdmissionRange3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringAdmissionRange2 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringAdmissionRange1 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringAdmissionEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 568)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(800, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(792, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "IPフィルタリング（許可）設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(776, 376)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringAdmissionRange5)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringAdmissionRange4)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringAdmissionRange3)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringAdmissionRange2)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringAdmissionRange1)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringAdmissionEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlIPv6FilteringAdmissionRange5
        '
        Me.ctlIPv6FilteringAdmissionRange5.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringAdmissionRange5.Location = New System.Drawing.Point(380, 212)
        Me.ctlIPv6FilteringAdmissionRange5.Name = "ctlIPv6FilteringAdmissionRange5"
        Me.ctlIPv6FilteringAdmissionRange5.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringAdmissionRange5.TabIndex = 5
        Me.ctlIPv6FilteringAdmissionRange5.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringAdmissionRange5.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringAdmissionRange4
        '
        Me.ctlIPv6FilteringAdmissionRange4.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringAdmissionRange4.Location = New System.Drawing.Point(380, 116)
        Me.ctlIPv6FilteringAdmissionRange4.Name = "ctlIPv6FilteringAdmissionRange4"
        Me.ctlIPv6FilteringAdmissionRange4.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringAdmissionRange4.TabIndex = 4
        Me.ctlIPv6FilteringAdmissionRange4.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringAdmissionRange4.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringAdmissionRange3
        '
        Me.ctlIPv6FilteringAdmissionRange3.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringAdmissionRange3.Location = New System.Drawing.Point(380, 20)
        Me.ctlIPv6FilteringAdmissionRange3.Name = "ctlIPv6FilteringAdmissionRange3"
        Me.ctlIPv6FilteringAdmissionRange3.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringAdmissionRange3.TabIndex = 3
        Me.ctlIPv6FilteringAdmissionRange3.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringAdmissionRange3.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringAdmissionRange2
        '
        Me.ctlIPv6FilteringAdmissionRange2.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringAdmissionRange2.Location = New System.Drawing.Point(4, 196)
        Me.ctlIPv6FilteringAdmissionRange2.Name = "ctlIPv6FilteringAdmissionRange2"
        Me.ctlIPv6FilteringAdmissionRange2.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringAdmissionRange2.TabIndex = 2
        Me.ctlIPv6FilteringAdmissionRange2.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringAdmissionRange2.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringAdmissionRange1
        '
        Me.ctlIPv6FilteringAdmissionRange1.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringAdmissionRange1.Location = New System.Drawing.Point(4, 100)
        Me.ctlIPv6FilteringAdmissionRange1.Name = "ctlIPv6FilteringAdmissionRange1"
        Me.ctlIPv6FilteringAdmissionRange1.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringAdmissionRange1.TabIndex = 1
        Me.ctlIPv6FilteringAdmissionRange1.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringAdmissionRange1.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringAdmissionEnable
        '
        Me.ctlIPv6FilteringAdmissionEnable.HelpText = "IPフィルタリング（許可）機能の有効/無効を設定します。"
        Me.ctlIPv6FilteringAdmissionEnable.Location = New System.Drawing.Point(4, 20)
        Me.ctlIPv6FilteringAdmissionEnable.Name = "ctlIPv6FilteringAdmissionEnable"
        Me.ctlIPv6FilteringAdmissionEnable.Size = New System.Drawing.Size(372, 80)
        Me.ctlIPv6FilteringAdmissionEnable.TabIndex = 0
        Me.ctlIPv6FilteringAdmissionEnable.TitleText = "IPフィルタリング（許可）を有効にする"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(776, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(776, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(776, 168)
        Me.lstSetting.TabIndex = 12
        AddHandler Me.lstSetting.SelectedIndexChanged, AddressOf Me.lstSetting_SelectedIndexChanged
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(788, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 568)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(776, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MfpIPv6AdmissionSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIPv6AdmissionSetting"
        Me.Size = New System.Drawing.Size(800, 600)
        AddHandler Me.Load, AddressOf Me.MfpIpFilterringAdmission_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend ToolTip1 As System.Windows.Forms.ToolTip
#Region "従来からのコントロール"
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
#End Region
    Friend ctlIPv6FilteringAdmissionEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlIPv6FilteringAdmissionRange1 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting
    Friend ctlIPv6FilteringAdmissionRange2 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting
    Friend ctlIPv6FilteringAdmissionRange4 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting
    Friend ctlIPv6FilteringAdmissionRange3 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting
    Friend ctlIPv6FilteringAdmissionRange5 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpv6RangeSetting
End Class
End Namespace
