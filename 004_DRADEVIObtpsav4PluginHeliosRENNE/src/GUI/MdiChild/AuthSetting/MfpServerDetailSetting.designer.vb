Namespace GUI.MdiChild.AuthSetting
Partial Class MfpServerDetailSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.pnlDispMode = New System.Windows.Forms.Panel
        Me.lblMode = New System.Windows.Forms.Label
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlFax = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
        Me.ctlUsbRead = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlMobilePrint = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlWebBrowser = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlWebBrowser
        Me.ctlScanToUsb = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlAddressManualInput = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
        Me.ctlBox = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlPrintSend = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
        Me.ctlPrint = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
        Me.ctlScan = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
        Me.ctlCopy = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCombo
        Me.ctlServerReconnectSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlSelectReconnecting
        Me.ctlOverWriteUserInfo = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlAuthenticationCash = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlADReusableTime = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText
        Me.ctlEnableHomeAddress = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.lblDetail = New System.Windows.Forms.Label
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
        AddHandler Me.lstSetting.SelectedIndexChanged, AddressOf Me.lstSetting_SelectedIndexChanged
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
        Me.grpSetting.Controls.Add(Me.ctlFax)
        Me.grpSetting.Controls.Add(Me.ctlUsbRead)
        Me.grpSetting.Controls.Add(Me.ctlMobilePrint)
        Me.grpSetting.Controls.Add(Me.ctlWebBrowser)
        Me.grpSetting.Controls.Add(Me.ctlScanToUsb)
        Me.grpSetting.Controls.Add(Me.ctlAddressManualInput)
        Me.grpSetting.Controls.Add(Me.ctlBox)
        Me.grpSetting.Controls.Add(Me.ctlPrintSend)
        Me.grpSetting.Controls.Add(Me.ctlPrint)
        Me.grpSetting.Controls.Add(Me.ctlScan)
        Me.grpSetting.Controls.Add(Me.ctlCopy)
        Me.grpSetting.Controls.Add(Me.ctlServerReconnectSetting)
        Me.grpSetting.Controls.Add(Me.ctlOverWriteUserInfo)
        Me.grpSetting.Controls.Add(Me.ctlAuthenticationCash)
        Me.grpSetting.Controls.Add(Me.ctlADReusableTime)
        Me.grpSetting.Controls.Add(Me.ctlEnableHomeAddress)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(812, 452)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlFax
        '
        Me.ctlFax.HelpText = "外部サーバーユーザーのファクス操作を設定します"
        Me.ctlFax.Location = New System.Drawing.Point(285, 344)
        Me.ctlFax.Name = "ctlFax"
        Me.ctlFax.Size = New System.Drawing.Size(203, 105)
        Me.ctlFax.TabIndex = 41
        Me.ctlFax.TitleText = "ファクス操作"
        '
        'ctlUsbRead
        '
        Me.ctlUsbRead.HelpText = "外部サーバーユーザーの外部メモリー文書読込みの許可を設定します"
        Me.ctlUsbRead.Location = New System.Drawing.Point(285, 281)
        Me.ctlUsbRead.Name = "ctlUsbRead"
        Me.ctlUsbRead.Size = New System.Drawing.Size(203, 105)
        Me.ctlUsbRead.TabIndex = 40
        Me.ctlUsbRead.TitleText = "外部メモリー文書の読込みを許可します"
        '
        'ctlMobilePrint
        '
        Me.ctlMobilePrint.HelpText = "外部サーバーユーザーの携帯電話/PDAからの印字の許可を設定します"
        Me.ctlMobilePrint.Location = New System.Drawing.Point(285, 170)
        Me.ctlMobilePrint.Name = "ctlMobilePrint"
        Me.ctlMobilePrint.Size = New System.Drawing.Size(203, 105)
        Me.ctlMobilePrint.TabIndex = 39
        Me.ctlMobilePrint.TitleText = "携帯電話/PDAからの印字を許可します"
        Me.ctlMobilePrint.Visible = False
        '
        'ctlWebBrowser
        '
        Me.ctlWebBrowser.HelpText = "外部サーバーユーザーのWebブラウザーの使用許可を設定します"
        Me.ctlWebBrowser.Location = New System.Drawing.Point(606, 341)
        Me.ctlWebBrowser.Name = "ctlWebBrowser"
        Me.ctlWebBrowser.Size = New System.Drawing.Size(203, 105)
        Me.ctlWebBrowser.TabIndex = 38
        Me.ctlWebBrowser.TitleText = "Webブラウザーを許可します"
        '
        'ctlScanToUsb
        '
        Me.ctlScanToUsb.HelpText = "外部サーバーユーザーの外部メモリーへの保存許可を設定します"
        Me.ctlScanToUsb.Location = New System.Drawing.Point(609, 240)
        Me.ctlScanToUsb.Name = "ctlScanToUsb"
        Me.ctlScanToUsb.Size = New System.Drawing.Size(203, 105)
        Me.ctlScanToUsb.TabIndex = 37
        Me.ctlScanToUsb.TitleText = "外部メモリー保存を許可します"
        '
        'ctlAddressManualInput
        '
        Me.ctlAddressManualInput.HelpText = "外部サーバーユーザーの手動宛先入力を設定します"
        Me.ctlAddressManualInput.Location = New System.Drawing.Point(606, 129)
        Me.ctlAddressManualInput.Name = "ctlAddressManualInput"
        Me.ctlAddressManualInput.Size = New System.Drawing.Size(203, 105)
        Me.ctlAddressManualInput.TabIndex = 36
        Me.ctlAddressManualInput.TitleText = "手動宛先入力"
        '
        'ctlBox
        '
        Me.ctlBox.HelpText = "外部サーバーユーザーの蓄積文書操作を設定します"
        Me.ctlBox.Location = New System.Drawing.Point(481, 341)
        Me.ctlBox.Name = "ctlBox"
        Me.ctlBox.Size = New System.Drawing.Size(203, 105)
        Me.ctlBox.TabIndex = 35
        Me.ctlBox.TitleText = "蓄積文書操作を許可します"
        '
        'ctlPrintSend
        '
        Me.ctlPrintSend.HelpText = "外部サーバーユーザーの送信文書印字を設定します"
        Me.ctlPrintSend.Location = New System.Drawing.Point(603, 18)
        Me.ctlPrintSend.Name = "ctlPrintSend"
        Me.ctlPrintSend.Size = New System.Drawing.Size(203, 105)
        Me.ctlPrintSend.TabIndex = 34
        Me.ctlPrintSend.TitleText = "送信文書印字"
        '
        'ctlPrint
        '
        Me.ctlPrint.HelpText = "外部サーバーユーザーのプリンター印字を設定します"
        Me.ctlPrint.Location = New System.Drawing.Point(481, 240)
        Me.ctlPrint.Name = "ctlPrint"
        Me.ctlPrint.Size = New System.Drawing.Size(203, 105)
        Me.ctlPrint.TabIndex = 33
        Me.ctlPrint.TitleText = "プリンター印字"
        '
        'ctlScan
        '
        Me.ctlScan.HelpText = "外部サーバーユーザーのスキャン操作を設定します"
        Me.ctlScan.Location = New System.Drawing.Point(481, 129)
        Me.ctlScan.Name = "ctlScan"
        Me.ctlScan.Size = New System.Drawing.Size(203, 105)
        Me.ctlScan.TabIndex = 32
        Me.ctlScan.TitleText = "スキャン操作"
        '
        'ctlCopy
        '
        Me.ctlCopy.HelpText = "外部サーバーユーザーのコピー操作を設定します"
        Me.ctlCopy.Location = New System.Drawing.Point(481, 18)
        Me.ctlCopy.Name = "ctlCopy"
        Me.ctlCopy.Size = New System.Drawing.Size(203, 105)
        Me.ctlCopy.TabIndex = 31
        Me.ctlCopy.TitleText = "コピー操作"
        '
        'ctlServerReconnectSetting
        '
        Me.ctlServerReconnectSetting.HelpText = "外部サーバーへの再接続方法を設定します"
        Me.ctlServerReconnectSetting.Location = New System.Drawing.Point(6, 188)
        Me.ctlServerReconnectSetting.Name = "ctlServerReconnectSetting"
        Me.ctlServerReconnectSetting.Size = New System.Drawing.Size(243, 148)
        Me.ctlServerReconnectSetting.TabIndex = 30
        Me.ctlServerReconnectSetting.TitleText = "外部サーバー再接続設定"
        '
        'ctlOverWriteUserInfo
        '
        Me.ctlOverWriteUserInfo.HelpText = "外部サーバー認証時に既存のユーザー情報の上書きを許可するか設定します。"
        Me.ctlOverWriteUserInfo.Location = New System.Drawing.Point(276, 92)
        Me.ctlOverWriteUserInfo.Name = "ctlOverWriteUserInfo"
        Me.ctlOverWriteUserInfo.Size = New System.Drawing.Size(184, 72)
        Me.ctlOverWriteUserInfo.TabIndex = 28
        Me.ctlOverWriteUserInfo.TitleText = "ユーザー情報の上書きを許可する"
        '
        'ctlAuthenticationCash
        '
        Me.ctlAuthenticationCash.HelpText = "認証情報のキャッシュ機能を使用するか設定します。"
        Me.ctlAuthenticationCash.Location = New System.Drawing.Point(6, 92)
        Me.ctlAuthenticationCash.Name = "ctlAuthenticationCash"
        Me.ctlAuthenticationCash.Size = New System.Drawing.Size(184, 72)
        Me.ctlAuthenticationCash.TabIndex = 27
        Me.ctlAuthenticationCash.TitleText = "キャッシュ機能を使用する"
        '
        'ctlADReusableTime
        '
        Me.ctlADReusableTime.HelpText = "外部サーバ認証チケットの有効期限を設定します。"
        Me.ctlADReusableTime.Location = New System.Drawing.Point(276, 18)
        Me.ctlADReusableTime.Name = "ctlADReusableTime"
        Me.ctlADReusableTime.Size = New System.Drawing.Size(180, 68)
        Me.ctlADReusableTime.TabIndex = 26
        Me.ctlADReusableTime.TitleText = "認証チケット有効期限"
        '
        'ctlEnableHomeAddress
        '
        Me.ctlEnableHomeAddress.HelpText = ""
        Me.ctlEnableHomeAddress.Location = New System.Drawing.Point(6, 18)
        Me.ctlEnableHomeAddress.Name = "ctlEnableHomeAddress"
        Me.ctlEnableHomeAddress.Size = New System.Drawing.Size(216, 68)
        Me.ctlEnableHomeAddress.TabIndex = 25
        Me.ctlEnableHomeAddress.TitleText = "Home宛先を有効にする(&B)"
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
        'MfpServerDetailSetting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpServerDetailSetting"
        Me.Size = New System.Drawing.Size(836, 696)
        AddHandler Me.Load, AddressOf Me.MfpServerDetailSetting_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDispMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend pnlRight As System.Windows.Forms.Panel
    Friend pnlLeft As System.Windows.Forms.Panel
    Friend pnlMode As System.Windows.Forms.Panel
    Friend pnlDispMode As System.Windows.Forms.Panel
    Friend lblMode As System.Windows.Forms.Label
    Friend lblTitle_Acs As System.Windows.Forms.Label
    Friend lstSetting As System.Windows.Forms.ListView
    Friend Splitter1 As System.Windows.Forms.Splitter
    Friend pnlDetail As System.Windows.Forms.Panel
    Friend grpSetting As System.Windows.Forms.GroupBox
    Friend lblDetail As System.Windows.Forms.Label
    Friend ctlEnableHomeAddress As UserControl.UCtlCheck
    Friend ctlADReusableTime As UserControl.UCtlText
    Friend ctlOverWriteUserInfo As UserControl.UCtlCheck
    Friend ctlAuthenticationCash As UserControl.UCtlCheck
    Friend ctlServerReconnectSetting As UserControl.UCtlSelectReconnecting
    Friend ctlAddressManualInput As UserControl.UCtlCombo
    Friend ctlBox As UserControl.UCtlCheck
    Friend ctlPrintSend As UserControl.UCtlCombo
    Friend ctlPrint As UserControl.UCtlCombo
    Friend ctlScan As UserControl.UCtlCombo
    Friend ctlCopy As UserControl.UCtlCombo
    Friend ctlUsbRead As UserControl.UCtlCheck
    Friend ctlMobilePrint As UserControl.UCtlCheck
    Friend ctlWebBrowser As UserControl.UCtlWebBrowser
    Friend ctlScanToUsb As UserControl.UCtlCheck
    Friend ctlFax As UserControl.UCtlCombo

End Class
End Namespace
