Namespace GUI.MdiChild.AuthSetting
Partial Class MfpAuthProhibitionSetting
	Inherits AbstractMfpView

    'AbstractMfpViewから継承したFormがコンポーネントをクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
	
	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.pnlDispMode = New System.Windows.Forms.Panel()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlAuthDataRegisterLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlOverlayLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlFromAddressLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlMagnificationLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlAddressLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlDeleteJobLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlPriorityJobChangeLock = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.ctlOriginalSizeAutoDetectByUser = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.ctlProgramFunctionByUser = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo()
        Me.pnlMode.SuspendLayout()
        Me.pnlDispMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(824, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 696)
        Me.pnlRight.TabIndex = 4
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 696)
        Me.pnlLeft.TabIndex = 5
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.pnlDispMode)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(12, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(812, 32)
        Me.pnlMode.TabIndex = 6
        '
        'pnlDispMode
        '
        Me.pnlDispMode.Controls.Add(Me.lblMode)
        Me.pnlDispMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDispMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlDispMode.Name = "pnlDispMode"
        Me.pnlDispMode.Size = New System.Drawing.Size(812, 32)
        Me.pnlDispMode.TabIndex = 4
        '
        'lblMode
        '
        Me.lblMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMode.Location = New System.Drawing.Point(0, 0)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(812, 32)
        Me.lblMode.TabIndex = 3
        Me.lblMode.Text = "ユーザ禁止設定"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(812, 20)
        Me.lblTitle_Acs.TabIndex = 7
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(812, 168)
        Me.lstSetting.TabIndex = 8
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(812, 4)
        Me.Splitter1.TabIndex = 9
        Me.Splitter1.TabStop = False
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(812, 472)
        Me.pnlDetail.TabIndex = 10
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlProgramFunctionByUser)
        Me.grpSetting.Controls.Add(Me.ctlAuthDataRegisterLock)
        Me.grpSetting.Controls.Add(Me.ctlOverlayLock)
        Me.grpSetting.Controls.Add(Me.ctlFromAddressLock)
        Me.grpSetting.Controls.Add(Me.ctlMagnificationLock)
        Me.grpSetting.Controls.Add(Me.ctlAddressLock)
        Me.grpSetting.Controls.Add(Me.ctlDeleteJobLock)
        Me.grpSetting.Controls.Add(Me.ctlPriorityJobChangeLock)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(812, 452)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlAuthDataRegisterLock
        '
        Me.ctlAuthDataRegisterLock.HelpText = "ユーザーに対し認証情報の登録を禁止するか設定します。"
        Me.ctlAuthDataRegisterLock.Location = New System.Drawing.Point(8, 342)
        Me.ctlAuthDataRegisterLock.Name = "ctlAuthDataRegisterLock"
        Me.ctlAuthDataRegisterLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlAuthDataRegisterLock.TabIndex = 12
        Me.ctlAuthDataRegisterLock.TitleText = "認証情報登録"
        '
        'ctlOverlayLock
        '
        Me.ctlOverlayLock.HelpText = "ユーザーに対し登録オーバーレイの変更を禁止するか設定します。"
        Me.ctlOverlayLock.Location = New System.Drawing.Point(410, 244)
        Me.ctlOverlayLock.Name = "ctlOverlayLock"
        Me.ctlOverlayLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlOverlayLock.TabIndex = 11
        Me.ctlOverlayLock.TitleText = "登録オーバーレイ変更"
        '
        'ctlFromAddressLock
        '
        Me.ctlFromAddressLock.HelpText = "ユーザーに対しFromアドレスの変更を禁止するか設定します。"
        Me.ctlFromAddressLock.Location = New System.Drawing.Point(6, 244)
        Me.ctlFromAddressLock.Name = "ctlFromAddressLock"
        Me.ctlFromAddressLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlFromAddressLock.TabIndex = 10
        Me.ctlFromAddressLock.TitleText = "Fromアドレス変更"
        '
        'ctlMagnificationLock
        '
        Me.ctlMagnificationLock.HelpText = "ユーザーに対し登録倍率変更を禁止するか設定します。"
        Me.ctlMagnificationLock.Location = New System.Drawing.Point(410, 131)
        Me.ctlMagnificationLock.Name = "ctlMagnificationLock"
        Me.ctlMagnificationLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlMagnificationLock.TabIndex = 9
        Me.ctlMagnificationLock.TitleText = "登録倍率変更"
        '
        'ctlAddressLock
        '
        Me.ctlAddressLock.HelpText = "ユーザーに対し宛先変更を禁止するか設定します。"
        Me.ctlAddressLock.Location = New System.Drawing.Point(6, 131)
        Me.ctlAddressLock.Name = "ctlAddressLock"
        Me.ctlAddressLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlAddressLock.TabIndex = 8
        Me.ctlAddressLock.TitleText = "登録宛先変更"
        '
        'ctlDeleteJobLock
        '
        Me.ctlDeleteJobLock.HelpText = "ユーザーに対し他のユーザーのジョブの削除を禁止するか設定します。"
        Me.ctlDeleteJobLock.Location = New System.Drawing.Point(410, 18)
        Me.ctlDeleteJobLock.Name = "ctlDeleteJobLock"
        Me.ctlDeleteJobLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlDeleteJobLock.TabIndex = 7
        Me.ctlDeleteJobLock.TitleText = "他ユーザジョブ削除"
        '
        'ctlPriorityJobChangeLock
        '
        Me.ctlPriorityJobChangeLock.HelpText = "ユーザーに対しジョブの優先順位の変更を禁止するか設定します。"
        Me.ctlPriorityJobChangeLock.Location = New System.Drawing.Point(6, 18)
        Me.ctlPriorityJobChangeLock.Name = "ctlPriorityJobChangeLock"
        Me.ctlPriorityJobChangeLock.Size = New System.Drawing.Size(396, 107)
        Me.ctlPriorityJobChangeLock.TabIndex = 6
        Me.ctlPriorityJobChangeLock.TitleText = "ジョブ優先順位変更"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(812, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ctlOriginalSizeAutoDetectByUser
        '
        Me.ctlOriginalSizeAutoDetectByUser.HelpText = "ユーザーに対し原稿サイズ自動設定の変更を禁止するか設定します。"
        Me.ctlOriginalSizeAutoDetectByUser.Location = New System.Drawing.Point(408, 294)
        Me.ctlOriginalSizeAutoDetectByUser.Name = "ctlOriginalSizeAutoDetectByUser"
        Me.ctlOriginalSizeAutoDetectByUser.Size = New System.Drawing.Size(396, 107)
        Me.ctlOriginalSizeAutoDetectByUser.TabIndex = 13
        Me.ctlOriginalSizeAutoDetectByUser.TitleText = "原稿サイズ自動設定"
        Me.ctlOriginalSizeAutoDetectByUser.Visible = False
        '
        'ctlProgramFunctionByUser
        '
        Me.ctlProgramFunctionByUser.HelpText = "ユーザーに対しプログラム機能の変更を禁止するか設定します。"
        Me.ctlProgramFunctionByUser.Location = New System.Drawing.Point(413, 339)
        Me.ctlProgramFunctionByUser.Name = "ctlProgramFunctionByUser"
        Me.ctlProgramFunctionByUser.Size = New System.Drawing.Size(396, 107)
        Me.ctlProgramFunctionByUser.TabIndex = 14
        Me.ctlProgramFunctionByUser.TitleText = "プログラム機能"
        '
        'MfpAuthProhibitionSetting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpAuthProhibitionSetting"
        Me.Size = New System.Drawing.Size(836, 696)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDispMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents pnlRight As System.Windows.Forms.Panel
	Friend WithEvents pnlLeft As System.Windows.Forms.Panel
	Friend WithEvents pnlMode As System.Windows.Forms.Panel
	Friend WithEvents pnlDispMode As System.Windows.Forms.Panel
	Friend WithEvents lblMode As System.Windows.Forms.Label
	Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
	Friend WithEvents lstSetting As System.Windows.Forms.ListView
	Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
	Friend WithEvents pnlDetail As System.Windows.Forms.Panel
	Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
	Friend WithEvents lblDetail As System.Windows.Forms.Label
	Friend WithEvents ctlPriorityJobChangeLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlDeleteJobLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlAddressLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlMagnificationLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlFromAddressLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlOverlayLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlAuthDataRegisterLock As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlProgramFunctionByUser As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
	Friend WithEvents ctlOriginalSizeAutoDetectByUser As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
End Class
End Namespace
