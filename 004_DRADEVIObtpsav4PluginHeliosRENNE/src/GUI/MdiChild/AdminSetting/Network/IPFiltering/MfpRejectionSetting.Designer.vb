Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
Partial Class MfpRejectionSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' IPフィルタリング（拒否）コントロールクラス
    ''' デストラクタ
    ''' </summary>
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

    Friend ToolTip1 As System.Windows.Forms.ToolTip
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
    Friend ctlIPFilteringRejectionRange5 As UserControl.UCtlAdminIpRangeSetting
    Friend ctlIPFilteringRejectionRange4 As UserControl.UCtlAdminIpRangeSetting
    Friend ctlIPFilteringRejectionRange3 As UserControl.UCtlAdminIpRangeSetting
    Friend ctlIPFilteringRejectionRange2 As UserControl.UCtlAdminIpRangeSetting
    Friend ctlIPFilteringRejectionRange1 As UserControl.UCtlAdminIpRangeSetting
    Friend ctlIPFilteringRejectionEnable As UserControl.UCtlAdminCheck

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
        Me.ctlIPFilteringRejectionRange5 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting()
        Me.ctlIPFilteringRejectionRange4 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting()
        Me.ctlIPFilteringRejectionRange3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting()
        Me.ctlIPFilteringRejectionRange2 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting()
        Me.ctlIPFilteringRejectionRange1 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting()
        Me.ctlIPFilteringRejectionEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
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
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(791, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "IPフィルタリング（拒否）設定"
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
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringRejectionRange5)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringRejectionRange4)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringRejectionRange3)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringRejectionRange2)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringRejectionRange1)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringRejectionEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlIPFilteringRejectionRange5
        '
        Me.ctlIPFilteringRejectionRange5.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPFilteringRejectionRange5.Location = New System.Drawing.Point(380, 212)
        Me.ctlIPFilteringRejectionRange5.Name = "ctlIPFilteringRejectionRange5"
        Me.ctlIPFilteringRejectionRange5.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringRejectionRange5.TabIndex = 11
        Me.ctlIPFilteringRejectionRange5.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringRejectionRange5.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringRejectionRange4
        '
        Me.ctlIPFilteringRejectionRange4.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPFilteringRejectionRange4.Location = New System.Drawing.Point(380, 116)
        Me.ctlIPFilteringRejectionRange4.Name = "ctlIPFilteringRejectionRange4"
        Me.ctlIPFilteringRejectionRange4.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringRejectionRange4.TabIndex = 10
        Me.ctlIPFilteringRejectionRange4.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringRejectionRange4.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringRejectionRange3
        '
        Me.ctlIPFilteringRejectionRange3.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPFilteringRejectionRange3.Location = New System.Drawing.Point(380, 20)
        Me.ctlIPFilteringRejectionRange3.Name = "ctlIPFilteringRejectionRange3"
        Me.ctlIPFilteringRejectionRange3.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringRejectionRange3.TabIndex = 9
        Me.ctlIPFilteringRejectionRange3.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringRejectionRange3.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringRejectionRange2
        '
        Me.ctlIPFilteringRejectionRange2.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPFilteringRejectionRange2.Location = New System.Drawing.Point(4, 184)
        Me.ctlIPFilteringRejectionRange2.Name = "ctlIPFilteringRejectionRange2"
        Me.ctlIPFilteringRejectionRange2.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringRejectionRange2.TabIndex = 8
        Me.ctlIPFilteringRejectionRange2.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringRejectionRange2.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringRejectionRange1
        '
        Me.ctlIPFilteringRejectionRange1.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPFilteringRejectionRange1.Location = New System.Drawing.Point(4, 88)
        Me.ctlIPFilteringRejectionRange1.Name = "ctlIPFilteringRejectionRange1"
        Me.ctlIPFilteringRejectionRange1.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringRejectionRange1.TabIndex = 7
        Me.ctlIPFilteringRejectionRange1.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringRejectionRange1.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringRejectionEnable
        '
        Me.ctlIPFilteringRejectionEnable.HelpText = "IPフィルタリング（拒否）機能の有効/無効を設定します。"
        Me.ctlIPFilteringRejectionEnable.Location = New System.Drawing.Point(4, 20)
        Me.ctlIPFilteringRejectionEnable.Name = "ctlIPFilteringRejectionEnable"
        Me.ctlIPFilteringRejectionEnable.Size = New System.Drawing.Size(372, 68)
        Me.ctlIPFilteringRejectionEnable.TabIndex = 6
        Me.ctlIPFilteringRejectionEnable.TitleText = "IPフィルタリング（拒否）を有効にする"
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
        'MfpRejectionSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpRejectionSetting"
        Me.Size = New System.Drawing.Size(800, 600)
        AddHandler Me.Load, AddressOf Me.MfpIpFilterringRejection_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
