Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpIppSetting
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlIppAuthSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIppAuthSetting()
        Me.ctlIppSslSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlHTTPVersionSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlIppPrinterUri7 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri6 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri5 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri4 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri3 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri2 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri1 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterUri8 = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppInfo = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppLocation = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterName = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlIppPrinterAttribute = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppJobOperation = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppJobAttribute = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppJobCancel = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppJobEnable = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppPrintJob = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppAcceptingJob = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIppSetting = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 920)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(956, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(947, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "IPP設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(932, 728)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlIppAuthSetting)
        Me.grpSetting.Controls.Add(Me.ctlIppSslSetting)
        Me.grpSetting.Controls.Add(Me.ctlHTTPVersionSetting)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri7)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri6)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri5)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri4)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri3)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri2)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri1)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri8)
        Me.grpSetting.Controls.Add(Me.ctlIppInfo)
        Me.grpSetting.Controls.Add(Me.ctlIppLocation)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterName)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterAttribute)
        Me.grpSetting.Controls.Add(Me.ctlIppJobOperation)
        Me.grpSetting.Controls.Add(Me.ctlIppJobAttribute)
        Me.grpSetting.Controls.Add(Me.ctlIppJobCancel)
        Me.grpSetting.Controls.Add(Me.ctlIppJobEnable)
        Me.grpSetting.Controls.Add(Me.ctlIppPrintJob)
        Me.grpSetting.Controls.Add(Me.ctlIppAcceptingJob)
        Me.grpSetting.Controls.Add(Me.ctlIppSetting)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(932, 708)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlIppAuthSetting
        '
        Me.ctlIppAuthSetting.HelpText = "IPP印刷に認証機能を使用するかどうかを設定します。「設定しない」を選択すると書込み時に認証方式は「" &
    "requesting-user-name」に設定されます。"
        Me.ctlIppAuthSetting.Location = New System.Drawing.Point(4, 368)
        Me.ctlIppAuthSetting.Name = "ctlIppAuthSetting"
        Me.ctlIppAuthSetting.Size = New System.Drawing.Size(408, 184)
        Me.ctlIppAuthSetting.TabIndex = 26
        Me.ctlIppAuthSetting.TitleAuthMode = "認証方式"
        Me.ctlIppAuthSetting.TitleDoSetting = "認証設定する"
        Me.ctlIppAuthSetting.TitleEnablePassword = "パスワードを設定する"
        Me.ctlIppAuthSetting.TitleUserAuthSync = "ユーザー認証連動"
        Me.ctlIppAuthSetting.TitleUserAuthLogin = "IPP印刷時ユーザー認証情報"
        Me.ctlIppAuthSetting.TitlePassword = "パスワード"
        Me.ctlIppAuthSetting.TitleRealm = "Realm"
        Me.ctlIppAuthSetting.TitleExpirationDate = "ExpirationDate"
        Me.ctlIppAuthSetting.TitleUserName = "ユーザ名"
        '
        'ctlIppSslSetting
        '
        Me.ctlIppSslSetting.HelpText = ""
        Me.ctlIppSslSetting.Location = New System.Drawing.Point(21, 112)
        Me.ctlIppSslSetting.Name = "ctlIppSslSetting"
        Me.ctlIppSslSetting.Size = New System.Drawing.Size(197, 107)
        Me.ctlIppSslSetting.TabIndex = 4
        Me.ctlIppSslSetting.TitleText = "SSL設定"
        '
        'ctlHTTPVersionSetting
        '
        Me.ctlHTTPVersionSetting.HelpText = ""
        Me.ctlHTTPVersionSetting.Location = New System.Drawing.Point(21, 112)
        Me.ctlHTTPVersionSetting.Name = "ctlHTTPVersionSetting"
        Me.ctlHTTPVersionSetting.Size = New System.Drawing.Size(197, 107)
        Me.ctlHTTPVersionSetting.TabIndex = 4
        Me.ctlHTTPVersionSetting.TitleText = "HTTPバージョン設定"
        '
        'ctlIppPrinterUri7
        '
        Me.ctlIppPrinterUri7.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri7.Location = New System.Drawing.Point(420, 328)
        Me.ctlIppPrinterUri7.Name = "ctlIppPrinterUri7"
        Me.ctlIppPrinterUri7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri7.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri7.TabIndex = 19
        Me.ctlIppPrinterUri7.TitleText = "プリンタURI7"
        '
        'ctlIppPrinterUri6
        '
        Me.ctlIppPrinterUri6.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri6.Location = New System.Drawing.Point(676, 532)
        Me.ctlIppPrinterUri6.Name = "ctlIppPrinterUri6"
        Me.ctlIppPrinterUri6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri6.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri6.TabIndex = 18
        Me.ctlIppPrinterUri6.TitleText = "プリンタURI6"
        '
        'ctlIppPrinterUri5
        '
        Me.ctlIppPrinterUri5.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri5.Location = New System.Drawing.Point(676, 428)
        Me.ctlIppPrinterUri5.Name = "ctlIppPrinterUri5"
        Me.ctlIppPrinterUri5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri5.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri5.TabIndex = 16
        Me.ctlIppPrinterUri5.TitleText = "プリンタURI5"
        '
        'ctlIppPrinterUri4
        '
        Me.ctlIppPrinterUri4.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri4.Location = New System.Drawing.Point(676, 324)
        Me.ctlIppPrinterUri4.Name = "ctlIppPrinterUri4"
        Me.ctlIppPrinterUri4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri4.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri4.TabIndex = 15
        Me.ctlIppPrinterUri4.TitleText = "プリンタURI4"
        '
        'ctlIppPrinterUri3
        '
        Me.ctlIppPrinterUri3.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri3.Location = New System.Drawing.Point(676, 220)
        Me.ctlIppPrinterUri3.Name = "ctlIppPrinterUri3"
        Me.ctlIppPrinterUri3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri3.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri3.TabIndex = 14
        Me.ctlIppPrinterUri3.TitleText = "プリンタURI3"
        '
        'ctlIppPrinterUri2
        '
        Me.ctlIppPrinterUri2.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri2.Location = New System.Drawing.Point(676, 116)
        Me.ctlIppPrinterUri2.Name = "ctlIppPrinterUri2"
        Me.ctlIppPrinterUri2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri2.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri2.TabIndex = 13
        Me.ctlIppPrinterUri2.TitleText = "プリンタURI2"
        '
        'ctlIppPrinterUri1
        '
        Me.ctlIppPrinterUri1.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri1.Location = New System.Drawing.Point(676, 16)
        Me.ctlIppPrinterUri1.Name = "ctlIppPrinterUri1"
        Me.ctlIppPrinterUri1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri1.Size = New System.Drawing.Size(252, 96)
        Me.ctlIppPrinterUri1.TabIndex = 12
        Me.ctlIppPrinterUri1.TitleText = "プリンタURI1"
        '
        'ctlIppPrinterUri8
        '
        Me.ctlIppPrinterUri8.HelpText = "プリンタのURIを表示します。"
        Me.ctlIppPrinterUri8.Location = New System.Drawing.Point(420, 432)
        Me.ctlIppPrinterUri8.Name = "ctlIppPrinterUri8"
        Me.ctlIppPrinterUri8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterUri8.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterUri8.TabIndex = 11
        Me.ctlIppPrinterUri8.TitleText = "プリンタURI8"
        '
        'ctlIppInfo
        '
        Me.ctlIppInfo.HelpText = "プリンタ情報を入力してください。"
        Me.ctlIppInfo.Location = New System.Drawing.Point(420, 220)
        Me.ctlIppInfo.Name = "ctlIppInfo"
        Me.ctlIppInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppInfo.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppInfo.TabIndex = 10
        Me.ctlIppInfo.TitleText = "プリンタ情報"
        '
        'ctlIppLocation
        '
        Me.ctlIppLocation.HelpText = "プリンタ設置場所を入力してください。"
        Me.ctlIppLocation.Location = New System.Drawing.Point(420, 116)
        Me.ctlIppLocation.Name = "ctlIppLocation"
        Me.ctlIppLocation.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppLocation.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppLocation.TabIndex = 9
        Me.ctlIppLocation.TitleText = "プリンタ設置場所"
        '
        'ctlIppPrinterName
        '
        Me.ctlIppPrinterName.HelpText = "プリンタ名を入力してください。"
        Me.ctlIppPrinterName.Location = New System.Drawing.Point(420, 12)
        Me.ctlIppPrinterName.Name = "ctlIppPrinterName"
        Me.ctlIppPrinterName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIppPrinterName.Size = New System.Drawing.Size(252, 100)
        Me.ctlIppPrinterName.TabIndex = 8
        Me.ctlIppPrinterName.TitleText = "プリンタ名"
        '
        'ctlIppPrinterAttribute
        '
        Me.ctlIppPrinterAttribute.HelpText = "プリンタ属性取得オペレーションの有効・無効を設定します。"
        Me.ctlIppPrinterAttribute.Location = New System.Drawing.Point(212, 280)
        Me.ctlIppPrinterAttribute.Name = "ctlIppPrinterAttribute"
        Me.ctlIppPrinterAttribute.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppPrinterAttribute.TabIndex = 7
        Me.ctlIppPrinterAttribute.TitleText = "プリンタ属性取得オペレーション"
        '
        'ctlIppJobOperation
        '
        Me.ctlIppJobOperation.HelpText = "ジョブ取得オペレーションの有効・無効を設定します。"
        Me.ctlIppJobOperation.Location = New System.Drawing.Point(212, 192)
        Me.ctlIppJobOperation.Name = "ctlIppJobOperation"
        Me.ctlIppJobOperation.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppJobOperation.TabIndex = 6
        Me.ctlIppJobOperation.TitleText = "ジョブ取得オペレーション"
        '
        'ctlIppJobAttribute
        '
        Me.ctlIppJobAttribute.HelpText = "ジョブ属性取得オペレーションの有効・無効を設定します。"
        Me.ctlIppJobAttribute.Location = New System.Drawing.Point(212, 104)
        Me.ctlIppJobAttribute.Name = "ctlIppJobAttribute"
        Me.ctlIppJobAttribute.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppJobAttribute.TabIndex = 5
        Me.ctlIppJobAttribute.TitleText = "ジョブ属性取得オペレーション"
        '
        'ctlIppJobCancel
        '
        Me.ctlIppJobCancel.HelpText = "キャンセルジョブオペレーションの有効・無効を設定します。"
        Me.ctlIppJobCancel.Location = New System.Drawing.Point(212, 16)
        Me.ctlIppJobCancel.Name = "ctlIppJobCancel"
        Me.ctlIppJobCancel.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppJobCancel.TabIndex = 4
        Me.ctlIppJobCancel.TitleText = "キャンセルジョブオペレーション"
        '
        'ctlIppJobEnable
        '
        Me.ctlIppJobEnable.HelpText = "有効ジョブオペレーションの有効・無効を設定します。"
        Me.ctlIppJobEnable.Location = New System.Drawing.Point(4, 280)
        Me.ctlIppJobEnable.Name = "ctlIppJobEnable"
        Me.ctlIppJobEnable.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppJobEnable.TabIndex = 3
        Me.ctlIppJobEnable.TitleText = "有効ジョブオペレーション"
        '
        'ctlIppPrintJob
        '
        Me.ctlIppPrintJob.HelpText = "印刷ジョブオペレーションの有効・無効を設定します。"
        Me.ctlIppPrintJob.Location = New System.Drawing.Point(4, 192)
        Me.ctlIppPrintJob.Name = "ctlIppPrintJob"
        Me.ctlIppPrintJob.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppPrintJob.TabIndex = 2
        Me.ctlIppPrintJob.TitleText = "印刷ジョブオペレーション"
        '
        'ctlIppAcceptingJob
        '
        Me.ctlIppAcceptingJob.HelpText = "IPPジョブの受け付け許可するかどうかを指定します。"
        Me.ctlIppAcceptingJob.Location = New System.Drawing.Point(4, 104)
        Me.ctlIppAcceptingJob.Name = "ctlIppAcceptingJob"
        Me.ctlIppAcceptingJob.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppAcceptingJob.TabIndex = 1
        Me.ctlIppAcceptingJob.TitleText = "IPPジョブ許可"
        '
        'ctlIppSetting
        '
        Me.ctlIppSetting.HelpText = "IPPでの印刷を有効にするか、無効にするかを設定します。"
        Me.ctlIppSetting.Location = New System.Drawing.Point(4, 16)
        Me.ctlIppSetting.Name = "ctlIppSetting"
        Me.ctlIppSetting.Size = New System.Drawing.Size(204, 84)
        Me.ctlIppSetting.TabIndex = 0
        Me.ctlIppSetting.TitleText = "IPP設定"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(932, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(932, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(932, 168)
        Me.lstSetting.TabIndex = 12
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(944, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 920)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(932, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MfpIppSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIppSetting"
        Me.Size = New System.Drawing.Size(956, 952)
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
    Friend WithEvents ctlIppSetting As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppAcceptingJob As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppPrintJob As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobEnable As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobCancel As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobAttribute As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobOperation As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppPrinterAttribute As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppPrinterName As UserControl.UCtlAdminText
    Friend WithEvents ctlIppLocation As UserControl.UCtlAdminText
    Friend WithEvents ctlIppInfo As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri8 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri1 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri2 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri3 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri4 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri5 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri6 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri7 As UserControl.UCtlAdminText
    Friend WithEvents ctlIppAuthSetting As UserControl.UCtlAdminIppAuthSetting
    Friend WithEvents ctlIppSslSetting As UserControl.UCtlAdminCombo
    Friend WithEvents ctlHTTPVersionSetting As UserControl.UCtlAdminCombo
End Class
End Namespace
