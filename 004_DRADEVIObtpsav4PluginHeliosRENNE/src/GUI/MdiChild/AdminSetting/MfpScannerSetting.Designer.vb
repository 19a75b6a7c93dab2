Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Namespace GUI.MdiChild.AdminSetting
Partial Class MfpScannerSetting
    Inherits AbstractMfpView

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.ctlPdf_A = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlSearchablePdfFileNameCreate = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckTextCheck()
        Me.ctlScanFileNameSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckComboText()
        Me.ctlGraphicOutline = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlOcrSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlCompressCompactPDF = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlCompactPDFOperationSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlADFSkewSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlCompressJPEG = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlCompressMono = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlTwainLockTime = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlLinearizedPdf = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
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
        Me.lblName.Text = "スキャナ設定"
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
        Me.grpSetting.Controls.Add(Me.ctlLinearizedPdf)
        Me.grpSetting.Controls.Add(Me.ctlPdf_A)
        Me.grpSetting.Controls.Add(Me.ctlSearchablePdfFileNameCreate)
        Me.grpSetting.Controls.Add(Me.ctlScanFileNameSetting)
        Me.grpSetting.Controls.Add(Me.ctlGraphicOutline)
        Me.grpSetting.Controls.Add(Me.ctlOcrSetting)
        Me.grpSetting.Controls.Add(Me.ctlCompressCompactPDF)
        Me.grpSetting.Controls.Add(Me.ctlCompactPDFOperationSetting)
        Me.grpSetting.Controls.Add(Me.ctlCompressJPEG)
        Me.grpSetting.Controls.Add(Me.ctlCompressMono)
        Me.grpSetting.Controls.Add(Me.ctlTwainLockTime)
        Me.grpSetting.Controls.Add(Me.ctlADFSkewSetting)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(776, 356)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlPdf_A
        '
        Me.ctlPdf_A.HelpText = "PDF/Aデフォルトキー設定を選択してください。"
        Me.ctlPdf_A.Location = New System.Drawing.Point(489, 234)
        Me.ctlPdf_A.Name = "ctlPdf_A"
        Me.ctlPdf_A.Size = New System.Drawing.Size(127, 100)
        Me.ctlPdf_A.TabIndex = 9
        Me.ctlPdf_A.TitleText = "PDFのWeb表示最適化デフォルトキーを設定する"
        '
        'ctlSearchablePdfFileNameCreate
        '
        Me.ctlSearchablePdfFileNameCreate.CheckSubText = "CheckBox1"
        Me.ctlSearchablePdfFileNameCreate.CheckText = "CheckBox1"
        Me.ctlSearchablePdfFileNameCreate.HelpText = "サーチャブルPDFのファイル名生成方法を選択してください"
        Me.ctlSearchablePdfFileNameCreate.LabelText = "Port Number (ASCII Mode)***********"
        Me.ctlSearchablePdfFileNameCreate.Location = New System.Drawing.Point(266, 248)
        Me.ctlSearchablePdfFileNameCreate.Name = "ctlSearchablePdfFileNameCreate"
        Me.ctlSearchablePdfFileNameCreate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlSearchablePdfFileNameCreate.Size = New System.Drawing.Size(232, 105)
        Me.ctlSearchablePdfFileNameCreate.TabIndex = 8
        '
        'ctlScanFileNameSetting
        '
        Me.ctlScanFileNameSetting.CheckText = "CheckBox1"
        Me.ctlScanFileNameSetting.HelpText = ""
        Me.ctlScanFileNameSetting.LabelText = "Label1"
        Me.ctlScanFileNameSetting.Location = New System.Drawing.Point(258, 18)
        Me.ctlScanFileNameSetting.Name = "ctlScanFileNameSetting"
        Me.ctlScanFileNameSetting.NameLabelText = "Label1"
        Me.ctlScanFileNameSetting.Size = New System.Drawing.Size(267, 116)
        Me.ctlScanFileNameSetting.TabIndex = 7
        '
        'ctlGraphicOutline
        '
        Me.ctlGraphicOutline.HelpText = "図形のアウトライン化の読取レベルを選択してください。"
        Me.ctlGraphicOutline.Location = New System.Drawing.Point(516, 18)
        Me.ctlGraphicOutline.Name = "ctlGraphicOutline"
        Me.ctlGraphicOutline.Size = New System.Drawing.Size(244, 100)
        Me.ctlGraphicOutline.TabIndex = 6
        Me.ctlGraphicOutline.TitleText = "図形のアウトライン化の読取レベルの設定"
        '
        'ctlOcrSetting
        '
        Me.ctlOcrSetting.HelpText = "OCR動作時の優先項目を選択してください。"
        Me.ctlOcrSetting.Location = New System.Drawing.Point(516, 124)
        Me.ctlOcrSetting.Name = "ctlOcrSetting"
        Me.ctlOcrSetting.Size = New System.Drawing.Size(244, 100)
        Me.ctlOcrSetting.TabIndex = 5
        Me.ctlOcrSetting.TitleText = "OCR動作時の設定"
        '
        'ctlCompressCompactPDF
        '
        Me.ctlCompressCompactPDF.HelpText = "コンパクトPDF圧縮方法を選択してください。"
        Me.ctlCompressCompactPDF.Location = New System.Drawing.Point(266, 128)
        Me.ctlCompressCompactPDF.Name = "ctlCompressCompactPDF"
        Me.ctlCompressCompactPDF.Size = New System.Drawing.Size(244, 100)
        Me.ctlCompressCompactPDF.TabIndex = 4
        Me.ctlCompressCompactPDF.TitleText = "コンパクトPDF圧縮方法"
        '
        'ctlCompactPDFOperationSetting
        '
        Me.ctlCompactPDFOperationSetting.HelpText = "コンパクトPDF設定を選択してください。"
        Me.ctlCompactPDFOperationSetting.Location = New System.Drawing.Point(266, 128)
        Me.ctlCompactPDFOperationSetting.Name = "ctlCompactPDFOperationSetting"
        Me.ctlCompactPDFOperationSetting.Size = New System.Drawing.Size(244, 100)
        Me.ctlCompactPDFOperationSetting.TabIndex = 4
        Me.ctlCompactPDFOperationSetting.TitleText = "コンパクトPDF設定"
        '
        'ctlADFSkewSetting
        '
        Me.ctlADFSkewSetting.HelpText = "ADF傾き補正を設定します。"
        Me.ctlADFSkewSetting.Location = New System.Drawing.Point(266, 128)
        Me.ctlADFSkewSetting.Name = "ctlADFSkewSetting"
        Me.ctlADFSkewSetting.Size = New System.Drawing.Size(244, 100)
        Me.ctlADFSkewSetting.TabIndex = 4
        Me.ctlADFSkewSetting.TitleText = "ADF傾き補正設定"
        '
        'ctlCompressJPEG
        '
        Me.ctlCompressJPEG.HelpText = "JPEG圧縮方法を選択してください。"
        Me.ctlCompressJPEG.Location = New System.Drawing.Point(8, 228)
        Me.ctlCompressJPEG.Name = "ctlCompressJPEG"
        Me.ctlCompressJPEG.Size = New System.Drawing.Size(244, 100)
        Me.ctlCompressJPEG.TabIndex = 2
        Me.ctlCompressJPEG.TitleText = "JPEG圧縮方法"
        '
        'ctlCompressMono
        '
        Me.ctlCompressMono.HelpText = "白黒2値圧縮方法を選択してください。"
        Me.ctlCompressMono.Location = New System.Drawing.Point(8, 124)
        Me.ctlCompressMono.Name = "ctlCompressMono"
        Me.ctlCompressMono.Size = New System.Drawing.Size(244, 100)
        Me.ctlCompressMono.TabIndex = 1
        Me.ctlCompressMono.TitleText = "白黒2値圧縮方法"
        '
        'ctlTwainLockTime
        '
        Me.ctlTwainLockTime.HelpText = "TWAINスキャンによる装置の操作ロック自動解除時間を入力してください。"
        Me.ctlTwainLockTime.Location = New System.Drawing.Point(8, 20)
        Me.ctlTwainLockTime.Name = "ctlTwainLockTime"
        Me.ctlTwainLockTime.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlTwainLockTime.Size = New System.Drawing.Size(244, 100)
        Me.ctlTwainLockTime.TabIndex = 0
        Me.ctlTwainLockTime.TitleText = "Twainパネルロック時間"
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
        'ctlLinearizedPdf
        '
        Me.ctlLinearizedPdf.HelpText = "PDFのWeb表示最適化デフォルトキー設定を設定してください。"
        Me.ctlLinearizedPdf.Location = New System.Drawing.Point(622, 239)
        Me.ctlLinearizedPdf.Name = "ctlLinearizedPdf"
        Me.ctlLinearizedPdf.Size = New System.Drawing.Size(138, 89)
        Me.ctlLinearizedPdf.TabIndex = 10
        Me.ctlLinearizedPdf.TitleText = "PDF/Aデフォルトキー設定"
        '
        'MfpScannerSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpScannerSetting"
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

    Friend WithEvents ctlTwainLockTime As UCtlAdminText
    Friend WithEvents ctlCompressMono As UCtlAdminCombo
    Friend WithEvents ctlCompressJPEG As UCtlAdminCombo
    Friend WithEvents ctlOcrSetting As UCtlAdminCombo
    Friend WithEvents ctlGraphicOutline As UCtlAdminCombo
    Friend WithEvents ctlScanFileNameSetting As UCtlAdminCheckComboText
    Friend WithEvents ctlSearchablePdfFileNameCreate As UCtlAdminCheckTextCheck
    Friend WithEvents ctlPdf_A As UCtlAdminCombo
    Friend WithEvents ctlLinearizedPdf As UCtlAdminCheck
    Friend WithEvents ctlCompressCompactPDF As UCtlAdminCombo
    Friend WithEvents ctlCompactPDFOperationSetting As UCtlAdminCombo
    Friend WithEvents ctlADFSkewSetting As UCtlAdminCombo
End Class
End Namespace
