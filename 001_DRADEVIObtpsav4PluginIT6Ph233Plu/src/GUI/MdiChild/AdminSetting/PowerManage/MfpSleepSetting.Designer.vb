Namespace GUI.MdiChild.AdminSetting.PowerManage
Partial Class MfpSleepSetting
    Inherits AbstractMfpView

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: 以下のプロシージャは Windows Form デザイナで必要です。
    'それを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlDeepSleep = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlFaxScanPowerSave = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlPowerOff = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminPowerOff()
        Me.ctlFaxPowerSave = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlSleepMode = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.ctlLowPowerValue = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlSavePowerKey = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlManualStapleSetting = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTextAndCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlElectrostaticSensor = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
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
        Me.lblName.Text = "パワーセーブ設定"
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
        Me.grpSetting.Controls.Add(Me.ctlElectrostaticSensor)
        Me.grpSetting.Controls.Add(Me.ctlDeepSleep)
        Me.grpSetting.Controls.Add(Me.ctlFaxScanPowerSave)
        Me.grpSetting.Controls.Add(Me.ctlPowerOff)
        Me.grpSetting.Controls.Add(Me.ctlFaxPowerSave)
        Me.grpSetting.Controls.Add(Me.ctlSleepMode)
        Me.grpSetting.Controls.Add(Me.ctlLowPowerValue)
        Me.grpSetting.Controls.Add(Me.ctlSavePowerKey)
        Me.grpSetting.Controls.Add(Me.ctlManualStapleSetting)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlDeepSleep
        '
        Me.ctlDeepSleep.HelpText = "パワーセーブ中の消費電力量を抑制するか選択してください"
        Me.ctlDeepSleep.Location = New System.Drawing.Point(521, 121)
        Me.ctlDeepSleep.Name = "ctlDeepSleep"
        Me.ctlDeepSleep.Size = New System.Drawing.Size(249, 86)
        Me.ctlDeepSleep.TabIndex = 7
        Me.ctlDeepSleep.TitleText = "パワーセーブ中の消費電力量を抑制する"
        '
        'ctlFaxScanPowerSave
        '
        Me.ctlFaxScanPowerSave.HelpText = "ファクススキャンパワーセーブを使用するか選択してください"
        Me.ctlFaxScanPowerSave.Location = New System.Drawing.Point(521, 29)
        Me.ctlFaxScanPowerSave.Name = "ctlFaxScanPowerSave"
        Me.ctlFaxScanPowerSave.Size = New System.Drawing.Size(249, 86)
        Me.ctlFaxScanPowerSave.TabIndex = 6
        Me.ctlFaxScanPowerSave.TitleText = "ファクススキャンパワーセーブを設定する"
        '
        'ctlPowerOff
        '
        Me.ctlPowerOff.CheckText = "CheckBox1"
        Me.ctlPowerOff.HelpText = ""
        Me.ctlPowerOff.LabelText = "Port Number (ASCII Mode)***********"
        Me.ctlPowerOff.Location = New System.Drawing.Point(318, 222)
        Me.ctlPowerOff.Name = "ctlPowerOff"
        Me.ctlPowerOff.Size = New System.Drawing.Size(354, 101)
        Me.ctlPowerOff.TabIndex = 5
        '
        'ctlFaxPowerSave
        '
        Me.ctlFaxPowerSave.HelpText = "ファクスパワーセーブを使用するか選択してください"
        Me.ctlFaxPowerSave.Location = New System.Drawing.Point(316, 130)
        Me.ctlFaxPowerSave.Name = "ctlFaxPowerSave"
        Me.ctlFaxPowerSave.Size = New System.Drawing.Size(249, 86)
        Me.ctlFaxPowerSave.TabIndex = 4
        Me.ctlFaxPowerSave.TitleText = "ファクスパワーセーブを設定する"
        '
        'ctlSleepMode
        '
        Me.ctlSleepMode.CheckText = "スリープする"
        Me.ctlSleepMode.HelpText = "スリープするまでの時間を分単位で入力してください。({0}-{1})"
        Me.ctlSleepMode.LabelText = "スリープ時間"
        Me.ctlSleepMode.Location = New System.Drawing.Point(8, 132)
        Me.ctlSleepMode.Name = "ctlSleepMode"
        Me.ctlSleepMode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlSleepMode.Size = New System.Drawing.Size(428, 108)
        Me.ctlSleepMode.TabIndex = 2
        '
        'ctlLowPowerValue
        '
        Me.ctlLowPowerValue.HelpText = "ローパワーするまでの時間を分単位で入力してください。({0}-{1})"
        Me.ctlLowPowerValue.Location = New System.Drawing.Point(316, 20)
        Me.ctlLowPowerValue.Name = "ctlLowPowerValue"
        Me.ctlLowPowerValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLowPowerValue.Size = New System.Drawing.Size(304, 104)
        Me.ctlLowPowerValue.TabIndex = 1
        Me.ctlLowPowerValue.TitleText = "ローパワー"
        '
        'ctlSavePowerKey
        '
        Me.ctlSavePowerKey.HelpText = "パワーセーブキー節電切替モードを選択してください。"
        Me.ctlSavePowerKey.Location = New System.Drawing.Point(8, 20)
        Me.ctlSavePowerKey.Name = "ctlSavePowerKey"
        Me.ctlSavePowerKey.Size = New System.Drawing.Size(304, 104)
        Me.ctlSavePowerKey.TabIndex = 0
        Me.ctlSavePowerKey.TitleText = "パワーセーブキー節電切替モード"
        '
        'ctlManualStapleSetting
        '
        Me.ctlManualStapleSetting.CheckText = "ctlManualStapleSetting"
        Me.ctlManualStapleSetting.HelpText = ""
        Me.ctlManualStapleSetting.LabelText = "Label1"
        Me.ctlManualStapleSetting.Location = New System.Drawing.Point(16, 18)
        Me.ctlManualStapleSetting.Name = "ctlManualStapleSetting"
        Me.ctlManualStapleSetting.Size = New System.Drawing.Size(608, 159)
        Me.ctlManualStapleSetting.TabIndex = 15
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
        'ctlElectrostaticSensor
        '
        Me.ctlElectrostaticSensor.HelpText = "パネルタッチによる電力復帰を選択してください"
        Me.ctlElectrostaticSensor.Location = New System.Drawing.Point(28, 246)
        Me.ctlElectrostaticSensor.Name = "ctlElectrostaticSensor"
        Me.ctlElectrostaticSensor.Size = New System.Drawing.Size(249, 86)
        Me.ctlElectrostaticSensor.TabIndex = 8
        Me.ctlElectrostaticSensor.TitleText = "パネルタッチによる電力復帰"
        '
        'MfpSleepSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpSleepSetting"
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
    Friend WithEvents ctlSavePowerKey As UserControl.UCtlAdminCombo
    Friend WithEvents ctlLowPowerValue As UserControl.UCtlAdminText
    Friend WithEvents ctlFaxPowerSave As UserControl.UCtlAdminCheck
    Friend WithEvents ctlPowerOff As UserControl.UCtlAdminPowerOff
    Friend WithEvents ctlFaxScanPowerSave As UserControl.UCtlAdminCheck
    Friend WithEvents ctlManualStapleSetting As UserControl.UCtlAdminTextAndCheck
    Friend WithEvents ctlDeepSleep As UserControl.UCtlAdminCombo
    Friend WithEvents ctlElectrostaticSensor As UserControl.UCtlAdminCheck
    Friend WithEvents ctlSleepMode As UserControl.UCtlAdminCheckText
End Class
End Namespace
