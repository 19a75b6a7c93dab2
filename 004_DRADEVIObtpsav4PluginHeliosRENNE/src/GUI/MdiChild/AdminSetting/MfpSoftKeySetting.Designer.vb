Namespace GUI.MdiChild.AdminSetting
Partial Class MfpSoftKeySetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    'コンポーネント デザイナで必要です。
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
    Friend ctlSoftKey6 As UserControl.UCtlAdminSoftKey
    Friend ctlSoftKey5 As UserControl.UCtlAdminSoftKey
    Friend ctlSoftKey4 As UserControl.UCtlAdminSoftKey
    Friend ctlSoftKey3 As UserControl.UCtlAdminSoftKey
    Friend ctlSoftKey2 As UserControl.UCtlAdminSoftKey
    Friend ctlSoftKey1 As UserControl.UCtlAdminSoftKey
    Friend lblName As System.Windows.Forms.Label

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.ctlSoftKey1 = New UserControl.UCtlAdminSoftKey(m_DeviceInfo, m_ParameterInfo)
        Me.ctlSoftKey2 = New UserControl.UCtlAdminSoftKey(m_DeviceInfo, m_ParameterInfo)
        Me.ctlSoftKey3 = New UserControl.UCtlAdminSoftKey(m_DeviceInfo, m_ParameterInfo)
        Me.ctlSoftKey4 = New UserControl.UCtlAdminSoftKey(m_DeviceInfo, m_ParameterInfo)
        Me.ctlSoftKey5 = New UserControl.UCtlAdminSoftKey(m_DeviceInfo, m_ParameterInfo)
        Me.ctlSoftKey6 = New UserControl.UCtlAdminSoftKey(m_DeviceInfo, m_ParameterInfo)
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
        Me.lblName.Text = "ボックス設定"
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
        Me.grpSetting.Controls.Add(Me.ctlSoftKey6)
        Me.grpSetting.Controls.Add(Me.ctlSoftKey5)
        Me.grpSetting.Controls.Add(Me.ctlSoftKey4)
        Me.grpSetting.Controls.Add(Me.ctlSoftKey3)
        Me.grpSetting.Controls.Add(Me.ctlSoftKey2)
        Me.grpSetting.Controls.Add(Me.ctlSoftKey1)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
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
        Me.lstSetting.UseCompatibleStateImageBehavior = False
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
        'ctlSoftKey1
        '
        Me.ctlSoftKey1.HelpText = ""
        Me.ctlSoftKey1.Location = New System.Drawing.Point(512, 18)
        Me.ctlSoftKey1.Name = "ctlSoftKey1"
        Me.ctlSoftKey1.Size = New System.Drawing.Size(258, 137)
        Me.ctlSoftKey1.TabIndex = 3
        Me.ctlSoftKey1.TitleText = "Label1"
        '
        'ctlSoftKey2
        '
        Me.ctlSoftKey2.HelpText = ""
        Me.ctlSoftKey2.Location = New System.Drawing.Point(248, 18)
        Me.ctlSoftKey2.Name = "ctlSoftKey2"
        Me.ctlSoftKey2.Size = New System.Drawing.Size(258, 137)
        Me.ctlSoftKey2.TabIndex = 4
        Me.ctlSoftKey2.TitleText = "Label1"
        '
        'ctlSoftKey3
        '
        Me.ctlSoftKey3.HelpText = ""
        Me.ctlSoftKey3.Location = New System.Drawing.Point(6, 18)
        Me.ctlSoftKey3.Name = "ctlSoftKey3"
        Me.ctlSoftKey3.Size = New System.Drawing.Size(236, 137)
        Me.ctlSoftKey3.TabIndex = 5
        Me.ctlSoftKey3.TitleText = "Label1"
        '
        'ctlSoftKey4
        '
        Me.ctlSoftKey4.HelpText = ""
        Me.ctlSoftKey4.Location = New System.Drawing.Point(6, 18)
        Me.ctlSoftKey4.Name = "ctlSoftKey4"
        Me.ctlSoftKey4.Size = New System.Drawing.Size(236, 137)
        Me.ctlSoftKey4.TabIndex = 6
        Me.ctlSoftKey4.TitleText = "Label1"
        '
        'ctlSoftKey5
        '
        Me.ctlSoftKey5.HelpText = ""
        Me.ctlSoftKey5.Location = New System.Drawing.Point(6, 18)
        Me.ctlSoftKey5.Name = "ctlSoftKey5"
        Me.ctlSoftKey5.Size = New System.Drawing.Size(236, 137)
        Me.ctlSoftKey5.TabIndex = 7
        Me.ctlSoftKey5.TitleText = "Label1"
        '
        'ctlSoftKey6
        '
        Me.ctlSoftKey6.HelpText = ""
        Me.ctlSoftKey6.Location = New System.Drawing.Point(6, 18)
        Me.ctlSoftKey6.Name = "ctlSoftKey6"
        Me.ctlSoftKey6.Size = New System.Drawing.Size(236, 137)
        Me.ctlSoftKey6.TabIndex = 7
        Me.ctlSoftKey6.TitleText = "ソフトキー6(&O)"
        '
        'MfpSoftKeySetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpSoftKeySetting"
        Me.Size = New System.Drawing.Size(800, 600)
        AddHandler Load, AddressOf Me.MfpBoxSetting_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
