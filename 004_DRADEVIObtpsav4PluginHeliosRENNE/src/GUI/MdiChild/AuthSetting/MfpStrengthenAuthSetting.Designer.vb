Namespace GUI.MdiChild.AuthSetting
Partial Class MfpStrengthenAuthSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If (disposing AndAlso components IsNot Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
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
    Friend WithEvents ctlEnable As UserControl.UCtlCheck
    Friend WithEvents ctlHostName As UserControl.UCtlText
    Friend WithEvents ctlActiveDirectoryDomainName As UserControl.UCtlText
    Friend WithEvents ctlActiveDirectoryAdminUser As UserControl.UCtlCheckText2
    Friend WithEvents ctlTimeOut As UserControl.UCtlText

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
        Me.ctlEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck()
        Me.ctlHostName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText()
        Me.ctlActiveDirectoryAdminUser = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText2()
        Me.ctlActiveDirectoryDomainName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText()
        Me.ctlTimeOut = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText()
        Me.lblDetail = New System.Windows.Forms.Label()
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
        Me.lblMode.Text = "外部サーバー設定"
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
        Me.grpSetting.Controls.Add(Me.ctlEnable)
        Me.grpSetting.Controls.Add(Me.ctlHostName)
        Me.grpSetting.Controls.Add(Me.ctlActiveDirectoryDomainName)
        Me.grpSetting.Controls.Add(Me.ctlActiveDirectoryAdminUser)
        Me.grpSetting.Controls.Add(Me.ctlTimeOut)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(812, 452)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlEnable
        '
        Me.ctlEnable.HelpText = "認証強化設定を使用するかどうかを設定します。"
        Me.ctlEnable.Location = New System.Drawing.Point(285, 344)
        Me.ctlEnable.Name = "ctlEnable"
        Me.ctlEnable.Size = New System.Drawing.Size(203, 105)
        Me.ctlEnable.TabIndex = 41
        Me.ctlEnable.TitleText = "認証強化設定を使用する"
        '
        'ctlHostName
        '
        Me.ctlHostName.HelpText = "ホスト名を入力します。"
        Me.ctlHostName.Location = New System.Drawing.Point(285, 344)
        Me.ctlHostName.Name = "ctlHostName"
        Me.ctlHostName.Size = New System.Drawing.Size(203, 105)
        Me.ctlHostName.TabIndex = 41
        Me.ctlHostName.TitleText = "ホスト名"
        '
        'ctlActiveDirectoryDomainName
        '
        Me.ctlActiveDirectoryDomainName.HelpText = "ドメイン名を入力します。"
        Me.ctlActiveDirectoryDomainName.Location = New System.Drawing.Point(6, 188)
        Me.ctlActiveDirectoryDomainName.Name = "ctlActiveDirectoryDomainName"
        Me.ctlActiveDirectoryDomainName.Size = New System.Drawing.Size(243, 148)
        Me.ctlActiveDirectoryDomainName.TabIndex = 30
        Me.ctlActiveDirectoryDomainName.TitleText = "ドメイン名"
        '
        'ctlActiveDirectoryAdminUser
        '
        Me.ctlActiveDirectoryAdminUser.HelpText = "アカウント名、パスワードを入力します。"
        Me.ctlActiveDirectoryAdminUser.Location = New System.Drawing.Point(6, 188)
        Me.ctlActiveDirectoryAdminUser.Name = "ctlActiveDirectoryAdminUser"
        Me.ctlActiveDirectoryAdminUser.Size = New System.Drawing.Size(243, 148)
        Me.ctlActiveDirectoryAdminUser.TabIndex = 30
        '
        'ctlTimeOut
        '
        Me.ctlTimeOut.HelpText = "通信タイムアウトを入力します。(単位:秒)"
        Me.ctlTimeOut.Location = New System.Drawing.Point(6, 188)
        Me.ctlTimeOut.Name = "ctlTimeOut"
        Me.ctlTimeOut.Size = New System.Drawing.Size(243, 148)
        Me.ctlTimeOut.TabIndex = 30
        Me.ctlTimeOut.TitleText = "通信タイムアウト"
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
        'MfpJobExecutionSetting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpJobExecutionSetting"
        Me.Size = New System.Drawing.Size(836, 696)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDispMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
