Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpMailReseiveSmtpSetting
    Inherits AbstractMfpView

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' コンポーネント
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlMlRcvSmtpDomainFilterRejection = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListMailReceiveSmtpDomainFilter()
        Me.ctlMlRcvSmtpDomainFilterAdmission = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListMailReceiveSmtpDomainFilter()
        Me.ctlMlRcvSmtpAuthSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListMailReceiveSmtpAuth()
        Me.ctlMlRcvSmtpDsnResult = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlMlRcvSmtpMaxConnectCount = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlMlRcvSmtpDigestMd5Use = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlMlRcvSmtpCramMd5Use = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlMlRcvSmtpPlainUse = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlMlRcvSmtpLoginUse = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlMlRcvSmtpAuthType = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlMlRcvSmtpTimeOut = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlMlRcvSmtpSslPortNo = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlMlRcvSmtpPortNo = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlMlRcvSmtpEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlMlRcvSmtpSslType = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminSslTypeText()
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 9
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
        Me.lblName.Size = New System.Drawing.Size(1015, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "メール受信SMTP設定"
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
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpSslType)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpDomainFilterRejection)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpDomainFilterAdmission)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpAuthSetting)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpDsnResult)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpMaxConnectCount)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpDigestMd5Use)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpCramMd5Use)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpPlainUse)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpLoginUse)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpAuthType)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpTimeOut)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpSslPortNo)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpPortNo)
        Me.grpSetting.Controls.Add(Me.ctlMlRcvSmtpEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlMlRcvSmtpDomainFilterRejection
        '
        Me.ctlMlRcvSmtpDomainFilterRejection.HelpText = ""
        Me.ctlMlRcvSmtpDomainFilterRejection.Location = New System.Drawing.Point(604, 308)
        Me.ctlMlRcvSmtpDomainFilterRejection.Name = "ctlMlRcvSmtpDomainFilterRejection"
        Me.ctlMlRcvSmtpDomainFilterRejection.Size = New System.Drawing.Size(260, 188)
        Me.ctlMlRcvSmtpDomainFilterRejection.TabIndex = 22
        '
        'ctlMlRcvSmtpDomainFilterAdmission
        '
        Me.ctlMlRcvSmtpDomainFilterAdmission.HelpText = ""
        Me.ctlMlRcvSmtpDomainFilterAdmission.Location = New System.Drawing.Point(340, 308)
        Me.ctlMlRcvSmtpDomainFilterAdmission.Name = "ctlMlRcvSmtpDomainFilterAdmission"
        Me.ctlMlRcvSmtpDomainFilterAdmission.Size = New System.Drawing.Size(260, 188)
        Me.ctlMlRcvSmtpDomainFilterAdmission.TabIndex = 21
        '
        'ctlMlRcvSmtpAuthSetting
        '
        Me.ctlMlRcvSmtpAuthSetting.HelpText = ""
        Me.ctlMlRcvSmtpAuthSetting.Location = New System.Drawing.Point(8, 308)
        Me.ctlMlRcvSmtpAuthSetting.Name = "ctlMlRcvSmtpAuthSetting"
        Me.ctlMlRcvSmtpAuthSetting.Size = New System.Drawing.Size(328, 188)
        Me.ctlMlRcvSmtpAuthSetting.TabIndex = 20
        '
        'ctlMlRcvSmtpDsnResult
        '
        Me.ctlMlRcvSmtpDsnResult.HelpText = "DSN応答の使用有無を設定します。"
        Me.ctlMlRcvSmtpDsnResult.Location = New System.Drawing.Point(464, 20)
        Me.ctlMlRcvSmtpDsnResult.Name = "ctlMlRcvSmtpDsnResult"
        Me.ctlMlRcvSmtpDsnResult.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpDsnResult.TabIndex = 16
        Me.ctlMlRcvSmtpDsnResult.TitleText = "DSN応答を使用する"
        '
        'ctlMlRcvSmtpMaxConnectCount
        '
        Me.ctlMlRcvSmtpMaxConnectCount.HelpText = "最大接続数を入力してください。"
        Me.ctlMlRcvSmtpMaxConnectCount.Location = New System.Drawing.Point(464, 116)
        Me.ctlMlRcvSmtpMaxConnectCount.Name = "ctlMlRcvSmtpMaxConnectCount"
        Me.ctlMlRcvSmtpMaxConnectCount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMlRcvSmtpMaxConnectCount.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpMaxConnectCount.TabIndex = 15
        Me.ctlMlRcvSmtpMaxConnectCount.TitleText = "最大接続数"
        '
        'ctlMlRcvSmtpDigestMd5Use
        '
        Me.ctlMlRcvSmtpDigestMd5Use.HelpText = "DigestMd5の使用有無を設定します。"
        Me.ctlMlRcvSmtpDigestMd5Use.Location = New System.Drawing.Point(464, 212)
        Me.ctlMlRcvSmtpDigestMd5Use.Name = "ctlMlRcvSmtpDigestMd5Use"
        Me.ctlMlRcvSmtpDigestMd5Use.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpDigestMd5Use.TabIndex = 14
        Me.ctlMlRcvSmtpDigestMd5Use.TitleText = "DigestMd5を使用する"
        '
        'ctlMlRcvSmtpCramMd5Use
        '
        Me.ctlMlRcvSmtpCramMd5Use.HelpText = "Cram-Md5の使用有無を設定します。"
        Me.ctlMlRcvSmtpCramMd5Use.Location = New System.Drawing.Point(692, 212)
        Me.ctlMlRcvSmtpCramMd5Use.Name = "ctlMlRcvSmtpCramMd5Use"
        Me.ctlMlRcvSmtpCramMd5Use.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpCramMd5Use.TabIndex = 13
        Me.ctlMlRcvSmtpCramMd5Use.TitleText = "Cram-Md5を使用する"
        '
        'ctlMlRcvSmtpPlainUse
        '
        Me.ctlMlRcvSmtpPlainUse.HelpText = "Plainの使用有無を設定します。"
        Me.ctlMlRcvSmtpPlainUse.Location = New System.Drawing.Point(236, 212)
        Me.ctlMlRcvSmtpPlainUse.Name = "ctlMlRcvSmtpPlainUse"
        Me.ctlMlRcvSmtpPlainUse.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpPlainUse.TabIndex = 12
        Me.ctlMlRcvSmtpPlainUse.TitleText = "Plainを使用する"
        '
        'ctlMlRcvSmtpLoginUse
        '
        Me.ctlMlRcvSmtpLoginUse.HelpText = "Loginの使用有無を設定します。"
        Me.ctlMlRcvSmtpLoginUse.Location = New System.Drawing.Point(236, 116)
        Me.ctlMlRcvSmtpLoginUse.Name = "ctlMlRcvSmtpLoginUse"
        Me.ctlMlRcvSmtpLoginUse.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpLoginUse.TabIndex = 11
        Me.ctlMlRcvSmtpLoginUse.TitleText = "Loginを使用する"
        '
        'ctlMlRcvSmtpAuthType
        '
        Me.ctlMlRcvSmtpAuthType.HelpText = "認証方式を選択します。"
        Me.ctlMlRcvSmtpAuthType.Location = New System.Drawing.Point(236, 20)
        Me.ctlMlRcvSmtpAuthType.Name = "ctlMlRcvSmtpAuthType"
        Me.ctlMlRcvSmtpAuthType.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpAuthType.TabIndex = 10
        Me.ctlMlRcvSmtpAuthType.TitleText = "認証方式"
        '
        'ctlMlRcvSmtpTimeOut
        '
        Me.ctlMlRcvSmtpTimeOut.HelpText = "タイムアウトを入力してください。"
        Me.ctlMlRcvSmtpTimeOut.Location = New System.Drawing.Point(692, 116)
        Me.ctlMlRcvSmtpTimeOut.Name = "ctlMlRcvSmtpTimeOut"
        Me.ctlMlRcvSmtpTimeOut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMlRcvSmtpTimeOut.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpTimeOut.TabIndex = 9
        Me.ctlMlRcvSmtpTimeOut.TitleText = "タイムアウト設定"
        '
        'ctlMlRcvSmtpSslPortNo
        '
        Me.ctlMlRcvSmtpSslPortNo.HelpText = "SSLポート番号を入力してください。"
        Me.ctlMlRcvSmtpSslPortNo.Location = New System.Drawing.Point(692, 20)
        Me.ctlMlRcvSmtpSslPortNo.Name = "ctlMlRcvSmtpSslPortNo"
        Me.ctlMlRcvSmtpSslPortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMlRcvSmtpSslPortNo.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpSslPortNo.TabIndex = 8
        Me.ctlMlRcvSmtpSslPortNo.TitleText = "SSLポート番号"
        '
        'ctlMlRcvSmtpPortNo
        '
        Me.ctlMlRcvSmtpPortNo.HelpText = "ポート番号を入力してください。"
        Me.ctlMlRcvSmtpPortNo.Location = New System.Drawing.Point(8, 212)
        Me.ctlMlRcvSmtpPortNo.Name = "ctlMlRcvSmtpPortNo"
        Me.ctlMlRcvSmtpPortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMlRcvSmtpPortNo.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpPortNo.TabIndex = 7
        Me.ctlMlRcvSmtpPortNo.TitleText = "ポート番号"
        '
        'ctlMlRcvSmtpEnable
        '
        Me.ctlMlRcvSmtpEnable.HelpText = "メール受信SMTPの使用有無を設定します。"
        Me.ctlMlRcvSmtpEnable.Location = New System.Drawing.Point(8, 20)
        Me.ctlMlRcvSmtpEnable.Name = "ctlMlRcvSmtpEnable"
        Me.ctlMlRcvSmtpEnable.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpEnable.TabIndex = 1
        Me.ctlMlRcvSmtpEnable.TitleText = "メール受信SMTPを使用する"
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
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 12
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlMlRcvSmtpSslType
        '
        Me.ctlMlRcvSmtpSslType.HelpText = "SSL設定内容の表示です。"
        Me.ctlMlRcvSmtpSslType.Location = New System.Drawing.Point(8, 116)
        Me.ctlMlRcvSmtpSslType.Name = "ctlMlRcvSmtpSslType"
        Me.ctlMlRcvSmtpSslType.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMlRcvSmtpSslType.Size = New System.Drawing.Size(224, 92)
        Me.ctlMlRcvSmtpSslType.TabIndex = 26
        Me.ctlMlRcvSmtpSslType.TitleText = "SSL設定情報"
        '
        'MfpMailReseiveSmtpSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpMailReseiveSmtpSetting"
        Me.Size = New System.Drawing.Size(1024, 768)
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
    Friend WithEvents ctlMlRcvSmtpEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMlRcvSmtpTimeOut As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMlRcvSmtpSslPortNo As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMlRcvSmtpPortNo As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMlRcvSmtpAuthType As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlMlRcvSmtpLoginUse As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMlRcvSmtpPlainUse As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMlRcvSmtpCramMd5Use As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMlRcvSmtpDigestMd5Use As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMlRcvSmtpMaxConnectCount As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMlRcvSmtpDsnResult As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMlRcvSmtpAuthSetting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListMailReceiveSmtpAuth
    Friend WithEvents ctlMlRcvSmtpDomainFilterAdmission As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListMailReceiveSmtpDomainFilter
    Friend WithEvents ctlMlRcvSmtpDomainFilterRejection As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListMailReceiveSmtpDomainFilter
    Friend WithEvents ctlMlRcvSmtpSslType As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminSslTypeText

End Class
End Namespace
