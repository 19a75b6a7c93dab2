Namespace GUI.MdiChild.AdminSetting.Fax
Partial Class MfpMultiLineSetting4
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    ''' <summary>
    ''' 使用終了時の処理。
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlTimeOfReceive4th = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlFaxIDMulti4 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlSoundEnable4th = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlDialType4th = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlLine4Setting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlNumberOfReceive4th = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlRingPattern4th = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlPausetime4th = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlFaxIdName4 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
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
        Me.lblName.Text = "ファクス増設回線設定"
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
        Me.grpSetting.Controls.Add(Me.ctlFaxIdName4)
        Me.grpSetting.Controls.Add(Me.ctlTimeOfReceive4th)
        Me.grpSetting.Controls.Add(Me.ctlFaxIDMulti4)
        Me.grpSetting.Controls.Add(Me.ctlSoundEnable4th)
        Me.grpSetting.Controls.Add(Me.ctlDialType4th)
        Me.grpSetting.Controls.Add(Me.ctlLine4Setting)
        Me.grpSetting.Controls.Add(Me.ctlNumberOfReceive4th)
        Me.grpSetting.Controls.Add(Me.ctlRingPattern4th)
        Me.grpSetting.Controls.Add(Me.ctlPausetime4th)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlTimeOfReceive4th
        '
        Me.ctlTimeOfReceive4th.HelpText = "着信時間を入力してください。(0-7)"
        Me.ctlTimeOfReceive4th.Location = New System.Drawing.Point(320, 227)
        Me.ctlTimeOfReceive4th.Name = "ctlTimeOfReceive4th"
        Me.ctlTimeOfReceive4th.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlTimeOfReceive4th.Size = New System.Drawing.Size(252, 104)
        Me.ctlTimeOfReceive4th.TabIndex = 13
        Me.ctlTimeOfReceive4th.TitleText = "着信時間設定"
        '
        'ctlFaxIDMulti4
        '
        Me.ctlFaxIDMulti4.HelpText = ""
        Me.ctlFaxIDMulti4.Location = New System.Drawing.Point(12, 240)
        Me.ctlFaxIDMulti4.Name = "ctlFaxIDMulti4"
        Me.ctlFaxIDMulti4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlFaxIDMulti4.Size = New System.Drawing.Size(240, 60)
        Me.ctlFaxIDMulti4.TabIndex = 12
        Me.ctlFaxIDMulti4.TitleText = "ファクスＩＤ"
        '
        'ctlSoundEnable4th
        '
        Me.ctlSoundEnable4th.HelpText = "回線モニター音の発信有無を設定します。"
        Me.ctlSoundEnable4th.Location = New System.Drawing.Point(320, 128)
        Me.ctlSoundEnable4th.Name = "ctlSoundEnable4th"
        Me.ctlSoundEnable4th.Size = New System.Drawing.Size(260, 104)
        Me.ctlSoundEnable4th.TabIndex = 11
        Me.ctlSoundEnable4th.TitleText = "回線モニター音を発信する"
        '
        'ctlDialType4th
        '
        Me.ctlDialType4th.HelpText = "ダイヤル方式を選択してください。"
        Me.ctlDialType4th.Location = New System.Drawing.Point(320, 24)
        Me.ctlDialType4th.Name = "ctlDialType4th"
        Me.ctlDialType4th.Size = New System.Drawing.Size(260, 100)
        Me.ctlDialType4th.TabIndex = 2
        Me.ctlDialType4th.TitleText = "ダイヤル方式"
        '
        'ctlLine4Setting
        '
        Me.ctlLine4Setting.HelpText = "回線2通信設定を選択してください。"
        Me.ctlLine4Setting.Location = New System.Drawing.Point(8, 24)
        Me.ctlLine4Setting.Name = "ctlLine4Setting"
        Me.ctlLine4Setting.Size = New System.Drawing.Size(252, 100)
        Me.ctlLine4Setting.TabIndex = 1
        Me.ctlLine4Setting.TitleText = "回線2通信設定"
        '
        'ctlNumberOfReceive4th
        '
        Me.ctlNumberOfReceive4th.HelpText = "着信回数を入力してください。(0-7)"
        Me.ctlNumberOfReceive4th.Location = New System.Drawing.Point(8, 128)
        Me.ctlNumberOfReceive4th.Name = "ctlNumberOfReceive4th"
        Me.ctlNumberOfReceive4th.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlNumberOfReceive4th.Size = New System.Drawing.Size(252, 104)
        Me.ctlNumberOfReceive4th.TabIndex = 0
        Me.ctlNumberOfReceive4th.TitleText = "着信回数設定"
        '
        'ctlRingPattern4th
        '
        Me.ctlRingPattern4th.HelpText = "リング検知パターン"
        Me.ctlRingPattern4th.Location = New System.Drawing.Point(320, 24)
        Me.ctlRingPattern4th.Name = "ctlRingPattern4th"
        Me.ctlRingPattern4th.Size = New System.Drawing.Size(260, 100)
        Me.ctlRingPattern4th.TabIndex = 2
        Me.ctlRingPattern4th.TitleText = "リング検知パターン"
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
        'ctlFaxIdName4
        '
        Me.ctlFaxIdName4.HelpText = "発信元を設定します。"
        Me.ctlFaxIdName4.Location = New System.Drawing.Point(557, 24)
        Me.ctlFaxIdName4.Name = "ctlFaxIdName4"
        Me.ctlFaxIdName4.Size = New System.Drawing.Size(213, 104)
        Me.ctlFaxIdName4.TabIndex = 15
        Me.ctlFaxIdName4.TitleText = "発信元設定"
        '
        'ctlPausetime4th
        '
        Me.ctlPausetime4th.HelpText = ""
        Me.ctlPausetime4th.Location = New System.Drawing.Point(236, 216)
        Me.ctlPausetime4th.Name = "ctlPausetime4th"
        Me.ctlPausetime4th.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlPausetime4th.Size = New System.Drawing.Size(228, 96)
        Me.ctlPausetime4th.TabIndex = 7
        Me.ctlPausetime4th.TitleText = "ポーズ時間"
        '
        'MfpMultiLineSetting4
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpMultiLineSetting4"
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
    Friend WithEvents ctlNumberOfReceive4th As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLine4Setting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlDialType4th As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlSoundEnable4th As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlTimeOfReceive4th As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlFaxIdName4 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlFaxIDMulti4 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlRingPattern4th As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlPausetime4th As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
End Class
End Namespace
