Namespace GUI.MdiChild.AdminSetting.Fax
Partial Class MfpSendAuth
    Inherits DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents ctlInputTwiceRegistration As UserControl.UCtlAdminCheck
    Friend WithEvents ctlAdminSendAuthPassword As UserControl.UCtlAdminSendAuthPassword
    Friend WithEvents ctlInputTwiceSend As UserControl.UCtlAdminCheck


    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlAdminSendAuthPassword = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminSendAuthPassword
        Me.ctlInputTwiceRegistration = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlInputTwiceSend = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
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
        'ToolTip1
        '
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
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.grpSetting.Controls.Add(Me.ctlAdminSendAuthPassword)
        Me.grpSetting.Controls.Add(Me.ctlInputTwiceRegistration)
        Me.grpSetting.Controls.Add(Me.ctlInputTwiceSend)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlAdminSendAuthPassword
        '
        Me.ctlAdminSendAuthPassword.CheckSubText = "送信承認パスワード機能を有効にする"
        Me.ctlAdminSendAuthPassword.CheckText = "宛先確認表示機能を有効にする"
        Me.ctlAdminSendAuthPassword.HelpText = ""
        Me.ctlAdminSendAuthPassword.LabelText = "送信承認パスワード"
        Me.ctlAdminSendAuthPassword.Location = New System.Drawing.Point(538, 18)
        Me.ctlAdminSendAuthPassword.Name = "ctlAdminSendAuthPassword"
        Me.ctlAdminSendAuthPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlAdminSendAuthPassword.Size = New System.Drawing.Size(232, 104)
        Me.ctlAdminSendAuthPassword.TabIndex = 13
        '
        'ctlInputTwiceRegistration
        '
        Me.ctlInputTwiceRegistration.HelpText = "宛先2度入力機能（登録）の有効・無効を設定します。"
        Me.ctlInputTwiceRegistration.Location = New System.Drawing.Point(272, 18)
        Me.ctlInputTwiceRegistration.Name = "ctlInputTwiceRegistration"
        Me.ctlInputTwiceRegistration.Size = New System.Drawing.Size(260, 104)
        Me.ctlInputTwiceRegistration.TabIndex = 12
        Me.ctlInputTwiceRegistration.TitleText = "宛先2度入力機能（登録）を有効にする"
        '
        'ctlInputTwiceSend
        '
        Me.ctlInputTwiceSend.HelpText = "宛先2度入力機能（送信）の有効・無効を設定します。"
        Me.ctlInputTwiceSend.Location = New System.Drawing.Point(6, 18)
        Me.ctlInputTwiceSend.Name = "ctlInputTwiceSend"
        Me.ctlInputTwiceSend.Size = New System.Drawing.Size(260, 104)
        Me.ctlInputTwiceSend.TabIndex = 11
        Me.ctlInputTwiceSend.TitleText = "宛先2度入力機能（送信）を有効にする"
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
        'MfpSendAuth
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpSendAuth"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
