Namespace GUI.MdiChild.AdminSetting
Partial Class MfpAppSetting
    Inherits AbstractMfpView

    'コンポーネント デザイナに必要です。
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
    Friend ctlAppSetting As UserControl.UCtlAdminAppSetting
    Friend lblName As System.Windows.Forms.Label

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.pnlLeft = New Panel()
        Me.pnlMode = New Panel()
        Me.lblName = New Label()
        Me.pnlDetail = New Panel()
        Me.grpSetting = New GroupBox()
        Me.ctlAppSetting = New UserControl.UCtlAdminAppSetting(Me.m_DeviceInfo, m_ParameterInfo)
        Me.lblDetail = New Label()
        Me.Splitter1 = New Splitter()
        Me.lstSetting = New ListView()
        Me.pnlRight = New Panel()
        Me.lblTitle_Acs = New Label()
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = DockStyle.Left
        Me.pnlLeft.Location = New Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New Size(12, 568)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = DockStyle.Top
        Me.pnlMode.Location = New Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New Size(800, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        Me.lblName.Location = New Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New Size(792, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "登録アプリケーション"
        Me.lblName.TextAlign = ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = DockStyle.Fill
        Me.pnlDetail.Location = New Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New Size(776, 376)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlAppSetting)
        Me.grpSetting.Dock = DockStyle.Fill
        Me.grpSetting.Location = New Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlAppSetting
        '
        Me.ctlAppSetting.HelpText = "登録アプリケーションが所属する登録アプリケーショングループを設定します。"
        Me.ctlAppSetting.Location = New Point(6, 18)
        Me.ctlAppSetting.Name = "ctlAppSetting"
        Me.ctlAppSetting.Size = New Size(528, 207)
        Me.ctlAppSetting.TabIndex = 0
        '
        'lblDetail
        '
        Me.lblDetail.Dock = DockStyle.Top
        Me.lblDetail.Location = New Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New Size(776, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = DockStyle.Top
        Me.Splitter1.Location = New Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New Size(776, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = DockStyle.Top
        Me.lstSetting.ForeColor = SystemColors.WindowText
        Me.lstSetting.Location = New Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New Size(776, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        AddHandler Me.lstSetting.SelectedIndexChanged, New EventHandler(AddressOf Me.lstSetting_SelectedIndexChanged)
        '
        'pnlRight
        '
        Me.pnlRight.Dock = DockStyle.Right
        Me.pnlRight.Location = New Point(788, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New Size(12, 568)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = DockStyle.Top
        Me.lblTitle_Acs.Location = New Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New Size(776, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = ContentAlignment.MiddleLeft
        '
        'MfpAppSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpAppSetting"
        Me.Size = New Size(800, 600)
        AddHandler Me.Load, New EventHandler(AddressOf Me.MfpAppSetting_Load)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
