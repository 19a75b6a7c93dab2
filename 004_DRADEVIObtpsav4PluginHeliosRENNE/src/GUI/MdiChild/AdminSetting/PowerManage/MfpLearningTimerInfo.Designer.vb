Namespace GUI.MdiChild.AdminSetting.PowerManage
Partial Class MfpLearningTimerInfo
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
    'Windows フォーム デザイナを使用して修正できます。  
    'コード エディタを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.ctlLearningTimerSun = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlLearningTimerSat = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlLearningTimerFri = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlLearningTimerThu = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlLearningTimerWed = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlLearningTimerTue = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlLearningTimerMon = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
        Me.ctlAdminWeeklyTimerLearningSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminWeeklyTimerLearningSetting
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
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
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'ctlLearningTimerSun
        '
        Me.ctlLearningTimerSun.CheckText = "日曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerSun.HelpText = "日曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerSun.Location = New System.Drawing.Point(504, 16)
        Me.ctlLearningTimerSun.Name = "ctlLearningTimerSun"
        Me.ctlLearningTimerSun.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerSun.TabIndex = 26
        Me.ctlLearningTimerSun.TitleOffTime = "OFF"
        Me.ctlLearningTimerSun.TitleOnTime = "ON"
        '
        'ctlLearningTimerSat
        '
        Me.ctlLearningTimerSat.CheckText = "土曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerSat.HelpText = "土曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerSat.Location = New System.Drawing.Point(256, 272)
        Me.ctlLearningTimerSat.Name = "ctlLearningTimerSat"
        Me.ctlLearningTimerSat.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerSat.TabIndex = 25
        Me.ctlLearningTimerSat.TitleOffTime = "OFF"
        Me.ctlLearningTimerSat.TitleOnTime = "ON"
        '
        'ctlLearningTimerFri
        '
        Me.ctlLearningTimerFri.CheckText = "金曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerFri.HelpText = "金曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerFri.Location = New System.Drawing.Point(256, 144)
        Me.ctlLearningTimerFri.Name = "ctlLearningTimerFri"
        Me.ctlLearningTimerFri.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerFri.TabIndex = 24
        Me.ctlLearningTimerFri.TitleOffTime = "OFF"
        Me.ctlLearningTimerFri.TitleOnTime = "ON"
        '
        'ctlLearningTimerThu
        '
        Me.ctlLearningTimerThu.CheckText = "木曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerThu.HelpText = "木曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerThu.Location = New System.Drawing.Point(256, 16)
        Me.ctlLearningTimerThu.Name = "ctlLearningTimerThu"
        Me.ctlLearningTimerThu.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerThu.TabIndex = 23
        Me.ctlLearningTimerThu.TitleOffTime = "OFF"
        Me.ctlLearningTimerThu.TitleOnTime = "ON"
        '
        'ctlLearningTimerWed
        '
        Me.ctlLearningTimerWed.CheckText = "水曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerWed.HelpText = "水曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerWed.Location = New System.Drawing.Point(8, 272)
        Me.ctlLearningTimerWed.Name = "ctlLearningTimerWed"
        Me.ctlLearningTimerWed.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerWed.TabIndex = 22
        Me.ctlLearningTimerWed.TitleOffTime = "OFF"
        Me.ctlLearningTimerWed.TitleOnTime = "ON"
        '
        'ctlLearningTimerTue
        '
        Me.ctlLearningTimerTue.CheckText = "火曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerTue.HelpText = "火曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerTue.Location = New System.Drawing.Point(8, 144)
        Me.ctlLearningTimerTue.Name = "ctlLearningTimerTue"
        Me.ctlLearningTimerTue.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerTue.TabIndex = 21
        Me.ctlLearningTimerTue.TitleOffTime = "OFF"
        Me.ctlLearningTimerTue.TitleOnTime = "ON"
        '
        'ctlLearningTimerMon
        '
        Me.ctlLearningTimerMon.CheckText = "月曜日の使用時刻制限を有効にする"
        Me.ctlLearningTimerMon.HelpText = "月曜日の使用時刻制限の有無、電源のON/OFF時刻を入力します。"
        Me.ctlLearningTimerMon.Location = New System.Drawing.Point(8, 16)
        Me.ctlLearningTimerMon.Name = "ctlLearningTimerMon"
        Me.ctlLearningTimerMon.Size = New System.Drawing.Size(244, 124)
        Me.ctlLearningTimerMon.TabIndex = 20
        Me.ctlLearningTimerMon.TitleOffTime = "OFF"
        Me.ctlLearningTimerMon.TitleOnTime = "ON"
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(512, 20)
        Me.lblTitle_Acs.TabIndex = 18
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 10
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
        Me.lblName.Size = New System.Drawing.Size(528, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "学習済みウィークリータイマー"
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
        'ctlAdminWeeklyTimerLearningSetting
        '
        Me.ctlAdminWeeklyTimerLearningSetting.HelpText = ""
        Me.ctlAdminWeeklyTimerLearningSetting.Location = New System.Drawing.Point(754, 18)
        Me.ctlAdminWeeklyTimerLearningSetting.Name = "ctlAdminWeeklyTimerLearningSetting"
        Me.ctlAdminWeeklyTimerLearningSetting.Size = New System.Drawing.Size(222, 101)
        Me.ctlAdminWeeklyTimerLearningSetting.TabIndex = 27
        Me.ctlAdminWeeklyTimerLearningSetting.TitleText = "学習機能を有効にする"
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlAdminWeeklyTimerLearningSetting)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerSun)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerSat)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerFri)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerThu)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerWed)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerTue)
        Me.grpSetting.Controls.Add(Me.ctlLearningTimerMon)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 478)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'MfpLearningTimerInfo
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpLearningTimerInfo"
        Me.Size = New System.Drawing.Size(536, 492)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents ctlLearningTimerMon As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlLearningTimerTue As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlLearningTimerThu As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlLearningTimerWed As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlLearningTimerSat As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlLearningTimerFri As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlLearningTimerSun As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTimeRange
    Friend WithEvents ctlAdminWeeklyTimerLearningSetting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminWeeklyTimerLearningSetting
End Class
End Namespace
