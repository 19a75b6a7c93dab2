Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MfpIPv6RejectionSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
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
        Me.ctlIPv6FilteringRejectionRange5 = New UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringRejectionRange4 = New UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringRejectionRange3 = New UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringRejectionRange2 = New UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringRejectionRange1 = New UserControl.UCtlAdminIpv6RangeSetting()
        Me.ctlIPv6FilteringRejectionEnable = New UserControl.UCtlAdminCheck()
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
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringRejectionRange5)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringRejectionRange4)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringRejectionRange3)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringRejectionRange2)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringRejectionRange1)
        Me.grpSetting.Controls.Add(Me.ctlIPv6FilteringRejectionEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlIPv6FilteringRejectionRange5
        '
        Me.ctlIPv6FilteringRejectionRange5.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringRejectionRange5.Location = New System.Drawing.Point(380, 212)
        Me.ctlIPv6FilteringRejectionRange5.Name = "ctlIPv6FilteringRejectionRange5"
        Me.ctlIPv6FilteringRejectionRange5.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringRejectionRange5.TabIndex = 11
        Me.ctlIPv6FilteringRejectionRange5.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringRejectionRange5.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringRejectionRange4
        '
        Me.ctlIPv6FilteringRejectionRange4.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringRejectionRange4.Location = New System.Drawing.Point(380, 116)
        Me.ctlIPv6FilteringRejectionRange4.Name = "ctlIPv6FilteringRejectionRange4"
        Me.ctlIPv6FilteringRejectionRange4.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringRejectionRange4.TabIndex = 10
        Me.ctlIPv6FilteringRejectionRange4.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringRejectionRange4.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringRejectionRange3
        '
        Me.ctlIPv6FilteringRejectionRange3.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringRejectionRange3.Location = New System.Drawing.Point(380, 20)
        Me.ctlIPv6FilteringRejectionRange3.Name = "ctlIPv6FilteringRejectionRange3"
        Me.ctlIPv6FilteringRejectionRange3.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringRejectionRange3.TabIndex = 9
        Me.ctlIPv6FilteringRejectionRange3.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringRejectionRange3.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringRejectionRange2
        '
        Me.ctlIPv6FilteringRejectionRange2.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringRejectionRange2.Location = New System.Drawing.Point(4, 184)
        Me.ctlIPv6FilteringRejectionRange2.Name = "ctlIPv6FilteringRejectionRange2"
        Me.ctlIPv6FilteringRejectionRange2.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringRejectionRange2.TabIndex = 8
        Me.ctlIPv6FilteringRejectionRange2.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringRejectionRange2.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringRejectionRange1
        '
        Me.ctlIPv6FilteringRejectionRange1.HelpText = "IPフィルタリングを拒否するアドレスの範囲を入力します。"
        Me.ctlIPv6FilteringRejectionRange1.Location = New System.Drawing.Point(4, 88)
        Me.ctlIPv6FilteringRejectionRange1.Name = "ctlIPv6FilteringRejectionRange1"
        Me.ctlIPv6FilteringRejectionRange1.Size = New System.Drawing.Size(372, 96)
        Me.ctlIPv6FilteringRejectionRange1.TabIndex = 7
        Me.ctlIPv6FilteringRejectionRange1.TitleFrom = "開始アドレス"
        Me.ctlIPv6FilteringRejectionRange1.TitleTill = "終了アドレス"
        '
        'ctlIPv6FilteringRejectionEnable
        '
        Me.ctlIPv6FilteringRejectionEnable.HelpText = "IPフィルタリング（拒否）機能の有効/無効を設定します。"
        Me.ctlIPv6FilteringRejectionEnable.Location = New System.Drawing.Point(4, 20)
        Me.ctlIPv6FilteringRejectionEnable.Name = "ctlIPv6FilteringRejectionEnable"
        Me.ctlIPv6FilteringRejectionEnable.Size = New System.Drawing.Size(372, 68)
        Me.ctlIPv6FilteringRejectionEnable.TabIndex = 6
        Me.ctlIPv6FilteringRejectionEnable.TitleText = "IPフィルタリング（拒否）を有効にする"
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
        'MfpIPv6RejectionSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIPv6RejectionSetting"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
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
    Friend WithEvents ctlIPv6FilteringRejectionRange5 As UserControl.UCtlAdminIpv6RangeSetting
    Friend WithEvents ctlIPv6FilteringRejectionRange4 As UserControl.UCtlAdminIpv6RangeSetting
    Friend WithEvents ctlIPv6FilteringRejectionRange3 As UserControl.UCtlAdminIpv6RangeSetting
    Friend WithEvents ctlIPv6FilteringRejectionRange2 As UserControl.UCtlAdminIpv6RangeSetting
    Friend WithEvents ctlIPv6FilteringRejectionRange1 As UserControl.UCtlAdminIpv6RangeSetting
    Friend WithEvents ctlIPv6FilteringRejectionEnable As UserControl.UCtlAdminCheck
End Class
End Namespace
