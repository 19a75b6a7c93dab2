Namespace GUI.MdiChild.AdminSetting.Fax
Partial Class MfpMultiLineSetting3
    Inherits AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlTimeOfReceive3rd = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlFaxIDMulti3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSoundEnable3rd = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlDialType3rd = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlLine3Setting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlNumberOfReceive3rd = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlRingPattern3rd = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlPausetime3rd = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.ctlFaxIdName3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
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
        Me.grpSetting.Controls.Add(Me.ctlFaxIdName3)
        Me.grpSetting.Controls.Add(Me.ctlTimeOfReceive3rd)
        Me.grpSetting.Controls.Add(Me.ctlFaxIDMulti3)
        Me.grpSetting.Controls.Add(Me.ctlSoundEnable3rd)
        Me.grpSetting.Controls.Add(Me.ctlDialType3rd)
        Me.grpSetting.Controls.Add(Me.ctlLine3Setting)
        Me.grpSetting.Controls.Add(Me.ctlNumberOfReceive3rd)
        Me.grpSetting.Controls.Add(Me.ctlRingPattern3rd)
        Me.grpSetting.Controls.Add(Me.ctlPausetime3rd)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlTimeOfReceive3rd
        '
        Me.ctlTimeOfReceive3rd.HelpText = "着信時間を入力してください。(0-7)"
        Me.ctlTimeOfReceive3rd.Location = New System.Drawing.Point(320, 227)
        Me.ctlTimeOfReceive3rd.Name = "ctlTimeOfReceive3rd"
        Me.ctlTimeOfReceive3rd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlTimeOfReceive3rd.Size = New System.Drawing.Size(252, 104)
        Me.ctlTimeOfReceive3rd.TabIndex = 13
        Me.ctlTimeOfReceive3rd.TitleText = "着信時間設定"
        '
        'ctlFaxIDMulti3
        '
        Me.ctlFaxIDMulti3.HelpText = ""
        Me.ctlFaxIDMulti3.Location = New System.Drawing.Point(12, 240)
        Me.ctlFaxIDMulti3.Name = "ctlFaxIDMulti3"
        Me.ctlFaxIDMulti3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlFaxIDMulti3.Size = New System.Drawing.Size(240, 60)
        Me.ctlFaxIDMulti3.TabIndex = 12
        Me.ctlFaxIDMulti3.TitleText = "ファクスＩＤ"
        '
        'ctlSoundEnable3rd
        '
        Me.ctlSoundEnable3rd.HelpText = "回線モニター音の発信有無を設定します。"
        Me.ctlSoundEnable3rd.Location = New System.Drawing.Point(320, 128)
        Me.ctlSoundEnable3rd.Name = "ctlSoundEnable3rd"
        Me.ctlSoundEnable3rd.Size = New System.Drawing.Size(260, 104)
        Me.ctlSoundEnable3rd.TabIndex = 11
        Me.ctlSoundEnable3rd.TitleText = "回線モニター音を発信する"
        '
        'ctlDialType3rd
        '
        Me.ctlDialType3rd.HelpText = "リング検知パターン"
        Me.ctlDialType3rd.Location = New System.Drawing.Point(320, 24)
        Me.ctlDialType3rd.Name = "ctlDialType3rd"
        Me.ctlDialType3rd.Size = New System.Drawing.Size(260, 100)
        Me.ctlDialType3rd.TabIndex = 2
        Me.ctlDialType3rd.TitleText = "リング検知パターン"
        '
        'ctlLine3Setting
        '
        Me.ctlLine3Setting.HelpText = "回線2通信設定を選択してください。"
        Me.ctlLine3Setting.Location = New System.Drawing.Point(8, 24)
        Me.ctlLine3Setting.Name = "ctlLine3Setting"
        Me.ctlLine3Setting.Size = New System.Drawing.Size(252, 100)
        Me.ctlLine3Setting.TabIndex = 1
        Me.ctlLine3Setting.TitleText = "回線2通信設定"
        '
        'ctlNumberOfReceive3rd
        '
        Me.ctlNumberOfReceive3rd.HelpText = "着信回数を入力してください。(0-7)"
        Me.ctlNumberOfReceive3rd.Location = New System.Drawing.Point(8, 128)
        Me.ctlNumberOfReceive3rd.Name = "ctlNumberOfReceive3rd"
        Me.ctlNumberOfReceive3rd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlNumberOfReceive3rd.Size = New System.Drawing.Size(252, 104)
        Me.ctlNumberOfReceive3rd.TabIndex = 0
        Me.ctlNumberOfReceive3rd.TitleText = "着信回数設定"
        '
        'ctlRingPattern3rd
        '
        Me.ctlRingPattern3rd.HelpText = "リング検知パターン"
        Me.ctlRingPattern3rd.Location = New System.Drawing.Point(320, 24)
        Me.ctlRingPattern3rd.Name = "ctlRingPattern3rd"
        Me.ctlRingPattern3rd.Size = New System.Drawing.Size(260, 100)
        Me.ctlRingPattern3rd.TabIndex = 2
        Me.ctlRingPattern3rd.TitleText = "リング検知パターン"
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
        'ctlFaxIdName3
        '
        Me.ctlFaxIdName3.HelpText = "発信元を設定します。"
        Me.ctlFaxIdName3.Location = New System.Drawing.Point(557, 24)
        Me.ctlFaxIdName3.Name = "ctlFaxIdName3"
        Me.ctlFaxIdName3.Size = New System.Drawing.Size(213, 104)
        Me.ctlFaxIdName3.TabIndex = 15
        Me.ctlFaxIdName3.TitleText = "発信元設定"
        '
        'ctlPausetime3rd
        '
        Me.ctlPausetime3rd.HelpText = ""
        Me.ctlPausetime3rd.Location = New System.Drawing.Point(236, 216)
        Me.ctlPausetime3rd.Name = "ctlPausetime3rd"
        Me.ctlPausetime3rd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlPausetime3rd.Size = New System.Drawing.Size(228, 96)
        Me.ctlPausetime3rd.TabIndex = 7
        Me.ctlPausetime3rd.TitleText = "ポーズ時間"
        '
        'MfpMultiLineSetting3
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpMultiLineSetting3"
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
    Friend WithEvents ctlNumberOfReceive3rd As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLine3Setting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlDialType3rd As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlSoundEnable3rd As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlTimeOfReceive3rd As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlFaxIdName3 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlFaxIDMulti3 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlRingPattern3rd As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlPausetime3rd As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
End Class
End Namespace
