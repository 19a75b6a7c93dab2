Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpAdmissionSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    'UserControl はコンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlIPFilteringAdmissionRange5 = New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
        Me.ctlIPFilteringAdmissionRange4 = New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
        Me.ctlIPFilteringAdmissionRange3 = New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
        Me.ctlIPFilteringAdmissionRange2 = New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
        Me.ctlIPFilteringAdmissionRange1 = New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
        Me.ctlIPFilteringAdmissionEnable = New GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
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
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringAdmissionRange5)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringAdmissionRange4)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringAdmissionRange3)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringAdmissionRange2)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringAdmissionRange1)
        Me.grpSetting.Controls.Add(Me.ctlIPFilteringAdmissionEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlIPFilteringAdmissionRange5
        '
        Me.ctlIPFilteringAdmissionRange5.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPFilteringAdmissionRange5.Location = New System.Drawing.Point(380, 212)
        Me.ctlIPFilteringAdmissionRange5.Name = "ctlIPFilteringAdmissionRange5"
        Me.ctlIPFilteringAdmissionRange5.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringAdmissionRange5.TabIndex = 5
        Me.ctlIPFilteringAdmissionRange5.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringAdmissionRange5.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringAdmissionRange4
        '
        Me.ctlIPFilteringAdmissionRange4.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPFilteringAdmissionRange4.Location = New System.Drawing.Point(380, 116)
        Me.ctlIPFilteringAdmissionRange4.Name = "ctlIPFilteringAdmissionRange4"
        Me.ctlIPFilteringAdmissionRange4.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringAdmissionRange4.TabIndex = 4
        Me.ctlIPFilteringAdmissionRange4.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringAdmissionRange4.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringAdmissionRange3
        '
        Me.ctlIPFilteringAdmissionRange3.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPFilteringAdmissionRange3.Location = New System.Drawing.Point(380, 20)
        Me.ctlIPFilteringAdmissionRange3.Name = "ctlIPFilteringAdmissionRange3"
        Me.ctlIPFilteringAdmissionRange3.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringAdmissionRange3.TabIndex = 3
        Me.ctlIPFilteringAdmissionRange3.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringAdmissionRange3.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringAdmissionRange2
        '
        Me.ctlIPFilteringAdmissionRange2.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPFilteringAdmissionRange2.Location = New System.Drawing.Point(4, 196)
        Me.ctlIPFilteringAdmissionRange2.Name = "ctlIPFilteringAdmissionRange2"
        Me.ctlIPFilteringAdmissionRange2.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringAdmissionRange2.TabIndex = 2
        Me.ctlIPFilteringAdmissionRange2.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringAdmissionRange2.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringAdmissionRange1
        '
        Me.ctlIPFilteringAdmissionRange1.HelpText = "IPフィルタリングを許可するアドレスの範囲を入力します。"
        Me.ctlIPFilteringAdmissionRange1.Location = New System.Drawing.Point(4, 100)
        Me.ctlIPFilteringAdmissionRange1.Name = "ctlIPFilteringAdmissionRange1"
        Me.ctlIPFilteringAdmissionRange1.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPFilteringAdmissionRange1.TabIndex = 1
        Me.ctlIPFilteringAdmissionRange1.TitleFrom = "開始アドレス"
        Me.ctlIPFilteringAdmissionRange1.TitleTill = "終了アドレス"
        '
        'ctlIPFilteringAdmissionEnable
        '
        Me.ctlIPFilteringAdmissionEnable.HelpText = "IPフィルタリング（許可）機能の有効/無効を設定します。"
        Me.ctlIPFilteringAdmissionEnable.Location = New System.Drawing.Point(4, 20)
        Me.ctlIPFilteringAdmissionEnable.Name = "ctlIPFilteringAdmissionEnable"
        Me.ctlIPFilteringAdmissionEnable.Size = New System.Drawing.Size(372, 80)
        Me.ctlIPFilteringAdmissionEnable.TabIndex = 0
        Me.ctlIPFilteringAdmissionEnable.TitleText = "IPフィルタリング（許可）を有効にする"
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
        'MfpAdmissionSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpAdmissionSetting"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents ctlIPFilteringAdmissionEnable As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIPFilteringAdmissionRange1 As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
    Friend WithEvents ctlIPFilteringAdmissionRange2 As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
    Friend WithEvents ctlIPFilteringAdmissionRange4 As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
    Friend WithEvents ctlIPFilteringAdmissionRange3 As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
    Friend WithEvents ctlIPFilteringAdmissionRange5 As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpRangeSetting
End Class
End Namespace
