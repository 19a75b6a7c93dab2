Namespace GUI.MdiChild.AdminSetting.Network
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpSmimeSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    ''' <summary>
    ''' dispose処理
    ''' - 終了処理の場合のみcomponentsのDispose()を行う
    ''' </summary>
    ''' <param name="disposing">dispose起因フラグ</param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlSmimeSignatureMethod = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlSmimeCheckCertificate = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificateOffCN()
        Me.ctlSmimeCondition = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminBoolText()
        Me.ctlSmimeEncryption = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlSmimeSignature = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlSmimePrintInfomation = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlSmimeAutomaticObtain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlSmimeUntrustedMail = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlSmimeEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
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
        Me.lblName.Text = "SMIME設定"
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
        Me.grpSetting.Controls.Add(Me.ctlSmimeSignatureMethod)
        Me.grpSetting.Controls.Add(Me.ctlSmimeCheckCertificate)
        Me.grpSetting.Controls.Add(Me.ctlSmimeCondition)
        Me.grpSetting.Controls.Add(Me.ctlSmimeEncryption)
        Me.grpSetting.Controls.Add(Me.ctlSmimeSignature)
        Me.grpSetting.Controls.Add(Me.ctlSmimePrintInfomation)
        Me.grpSetting.Controls.Add(Me.ctlSmimeAutomaticObtain)
        Me.grpSetting.Controls.Add(Me.ctlSmimeUntrustedMail)
        Me.grpSetting.Controls.Add(Me.ctlSmimeEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlSmimeSignatureMethod
        '
        Me.ctlSmimeSignatureMethod.HelpText = "デジタル署名方法を選択します。"
        Me.ctlSmimeSignatureMethod.Location = New System.Drawing.Point(37, 349)
        Me.ctlSmimeSignatureMethod.Name = "ctlSmimeSignatureMethod"
        Me.ctlSmimeSignatureMethod.Size = New System.Drawing.Size(232, 104)
        Me.ctlSmimeSignatureMethod.TabIndex = 9
        Me.ctlSmimeSignatureMethod.TitleText = "デジタル署名方法"
        '
        'ctlSmimeCheckCertificate
        '
        Me.ctlSmimeCheckCertificate.HelpText = ""
        Me.ctlSmimeCheckCertificate.Location = New System.Drawing.Point(680, 20)
        Me.ctlSmimeCheckCertificate.Name = "ctlSmimeCheckCertificate"
        Me.ctlSmimeCheckCertificate.Size = New System.Drawing.Size(496, 204)
        Me.ctlSmimeCheckCertificate.TabIndex = 8
        '
        'ctlSmimeCondition
        '
        Me.ctlSmimeCondition.HelpText = "S/MIME設定の変更可／不可の表示です。"
        Me.ctlSmimeCondition.Location = New System.Drawing.Point(4, 236)
        Me.ctlSmimeCondition.Name = "ctlSmimeCondition"
        Me.ctlSmimeCondition.Size = New System.Drawing.Size(228, 92)
        Me.ctlSmimeCondition.TabIndex = 7
        Me.ctlSmimeCondition.TitleText = "S/MIME設定"
        '
        'ctlSmimeEncryption
        '
        Me.ctlSmimeEncryption.HelpText = "メール本文の暗号化種類を選択します。"
        Me.ctlSmimeEncryption.Location = New System.Drawing.Point(228, 128)
        Me.ctlSmimeEncryption.Name = "ctlSmimeEncryption"
        Me.ctlSmimeEncryption.Size = New System.Drawing.Size(232, 104)
        Me.ctlSmimeEncryption.TabIndex = 6
        Me.ctlSmimeEncryption.TitleText = "メール本文の暗号化種類"
        '
        'ctlSmimeSignature
        '
        Me.ctlSmimeSignature.HelpText = "デジタル署名の実行方法を選択します。"
        Me.ctlSmimeSignature.Location = New System.Drawing.Point(228, 20)
        Me.ctlSmimeSignature.Name = "ctlSmimeSignature"
        Me.ctlSmimeSignature.Size = New System.Drawing.Size(232, 104)
        Me.ctlSmimeSignature.TabIndex = 5
        Me.ctlSmimeSignature.TitleText = "デジタル署名"
        '
        'ctlSmimePrintInfomation
        '
        Me.ctlSmimePrintInfomation.HelpText = "S/MIME情報のプリント有無を設定します。"
        Me.ctlSmimePrintInfomation.Location = New System.Drawing.Point(464, 236)
        Me.ctlSmimePrintInfomation.Name = "ctlSmimePrintInfomation"
        Me.ctlSmimePrintInfomation.Size = New System.Drawing.Size(220, 104)
        Me.ctlSmimePrintInfomation.TabIndex = 4
        Me.ctlSmimePrintInfomation.TitleText = "S/MIME情報をプリントする"
        '
        'ctlSmimeAutomaticObtain
        '
        Me.ctlSmimeAutomaticObtain.HelpText = "証明書の自動取得有無を設定します。"
        Me.ctlSmimeAutomaticObtain.Location = New System.Drawing.Point(464, 128)
        Me.ctlSmimeAutomaticObtain.Name = "ctlSmimeAutomaticObtain"
        Me.ctlSmimeAutomaticObtain.Size = New System.Drawing.Size(220, 104)
        Me.ctlSmimeAutomaticObtain.TabIndex = 3
        Me.ctlSmimeAutomaticObtain.TitleText = "証明書を自動取得する"
        '
        'ctlSmimeUntrustedMail
        '
        Me.ctlSmimeUntrustedMail.HelpText = "信頼できないメールの受信有無を設定します。"
        Me.ctlSmimeUntrustedMail.Location = New System.Drawing.Point(464, 20)
        Me.ctlSmimeUntrustedMail.Name = "ctlSmimeUntrustedMail"
        Me.ctlSmimeUntrustedMail.Size = New System.Drawing.Size(220, 104)
        Me.ctlSmimeUntrustedMail.TabIndex = 2
        Me.ctlSmimeUntrustedMail.TitleText = "信頼できないメールを受信する"
        '
        'ctlSmimeEnable
        '
        Me.ctlSmimeEnable.HelpText = "S/MIME設定の有効・無効を設定します。"
        Me.ctlSmimeEnable.Location = New System.Drawing.Point(4, 128)
        Me.ctlSmimeEnable.Name = "ctlSmimeEnable"
        Me.ctlSmimeEnable.Size = New System.Drawing.Size(220, 104)
        Me.ctlSmimeEnable.TabIndex = 1
        Me.ctlSmimeEnable.TitleText = "S/MIME設定を有効にする"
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
        Me.lstSetting.UseCompatibleStateImageBehavior = False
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
        'MfpSmimeSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpSmimeSetting"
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
    Friend WithEvents ctlSmimeEncryption As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlSmimeSignature As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlSmimePrintInfomation As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSmimeAutomaticObtain As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSmimeUntrustedMail As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSmimeEnable As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSmimeCheckCertificate As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificateOffCN
    Friend WithEvents ctlSmimeSignatureMethod As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlSmimeCondition As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminBoolText
End Class
End Namespace
