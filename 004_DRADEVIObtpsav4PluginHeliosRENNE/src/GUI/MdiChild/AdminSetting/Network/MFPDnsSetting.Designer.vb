Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpDnsSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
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
        Me.ctlDnsHostName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminDnsHost()
        Me.ctlDynamicDnsSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlDNSServerSetting1 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlDNSServerSetting2 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlDNSServerSetting3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlDnsServerAutoObtain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlDnsDomainAutoObtain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlDnsSearchDomainAutoObtain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlIpv6DnsServerAutoObtain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlLlmnr = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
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
        Me.pnlLeft.TabIndex = 1
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(1024, 32)
        Me.pnlMode.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(1015, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "DNS設定"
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
        Me.grpSetting.Controls.Add(Me.ctlLlmnr)
        Me.grpSetting.Controls.Add(Me.ctlIpv6DnsServerAutoObtain)
        Me.grpSetting.Controls.Add(Me.ctlDnsSearchDomainAutoObtain)
        Me.grpSetting.Controls.Add(Me.ctlDnsHostName)
        Me.grpSetting.Controls.Add(Me.ctlDynamicDnsSetting)
        Me.grpSetting.Controls.Add(Me.ctlDNSServerSetting1)
        Me.grpSetting.Controls.Add(Me.ctlDNSServerSetting2)
        Me.grpSetting.Controls.Add(Me.ctlDNSServerSetting3)
        Me.grpSetting.Controls.Add(Me.ctlDnsServerAutoObtain)
        Me.grpSetting.Controls.Add(Me.ctlDnsDomainAutoObtain)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlDnsHostName
        '
        Me.ctlDnsHostName.HelpText = "各項目を入力します。ドメイン名＋ホスト名＋「.」の文字数が255文字を超える入力はできません。"
        Me.ctlDnsHostName.Location = New System.Drawing.Point(8, 120)
        Me.ctlDnsHostName.Name = "ctlDnsHostName"
        Me.ctlDnsHostName.Size = New System.Drawing.Size(384, 160)
        Me.ctlDnsHostName.TabIndex = 11
        Me.ctlDnsHostName.TitleTextDefaultDomain = "デフォルトドメイン名"
        Me.ctlDnsHostName.TitleTextHostName = "ホスト名"
        Me.ctlDnsHostName.TitleTextSearchDomain1 = "検索ドメイン名1"
        Me.ctlDnsHostName.TitleTextSearchDomain2 = "検索ドメイン名2"
        Me.ctlDnsHostName.TitleTextSearchDomain3 = "検索ドメイン名3"
        '
        'ctlDynamicDnsSetting
        '
        Me.ctlDynamicDnsSetting.HelpText = "DynamicDNS設定の有効・無効を設定します。"
        Me.ctlDynamicDnsSetting.Location = New System.Drawing.Point(480, 332)
        Me.ctlDynamicDnsSetting.Name = "ctlDynamicDnsSetting"
        Me.ctlDynamicDnsSetting.Size = New System.Drawing.Size(232, 100)
        Me.ctlDynamicDnsSetting.TabIndex = 10
        Me.ctlDynamicDnsSetting.TitleText = "DynamicDNSを設定する"
        '
        'ctlDNSServerSetting1
        '
        Me.ctlDNSServerSetting1.HelpText = "DNSサーバ設定1を入力してください。"
        Me.ctlDNSServerSetting1.Location = New System.Drawing.Point(244, 16)
        Me.ctlDNSServerSetting1.Name = "ctlDNSServerSetting1"
        Me.ctlDNSServerSetting1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlDNSServerSetting1.Size = New System.Drawing.Size(232, 100)
        Me.ctlDNSServerSetting1.TabIndex = 6
        Me.ctlDNSServerSetting1.TitleText = "DNSサーバ設定1"
        '
        'ctlDNSServerSetting2
        '
        Me.ctlDNSServerSetting2.HelpText = "DNSサーバ設定2を入力してください。"
        Me.ctlDNSServerSetting2.Location = New System.Drawing.Point(480, 124)
        Me.ctlDNSServerSetting2.Name = "ctlDNSServerSetting2"
        Me.ctlDNSServerSetting2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlDNSServerSetting2.Size = New System.Drawing.Size(232, 100)
        Me.ctlDNSServerSetting2.TabIndex = 8
        Me.ctlDNSServerSetting2.TitleText = "DNSサーバ設定2"
        '
        'ctlDNSServerSetting3
        '
        Me.ctlDNSServerSetting3.HelpText = "DNSサーバ設定3を入力してください。"
        Me.ctlDNSServerSetting3.Location = New System.Drawing.Point(480, 228)
        Me.ctlDNSServerSetting3.Name = "ctlDNSServerSetting3"
        Me.ctlDNSServerSetting3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlDNSServerSetting3.Size = New System.Drawing.Size(232, 100)
        Me.ctlDNSServerSetting3.TabIndex = 9
        Me.ctlDNSServerSetting3.TitleText = "DNSサーバ設定3"
        '
        'ctlDnsServerAutoObtain
        '
        Me.ctlDnsServerAutoObtain.HelpText = "DNSサーバ自動取得の有効・無効を設定します。"
        Me.ctlDnsServerAutoObtain.Location = New System.Drawing.Point(480, 20)
        Me.ctlDnsServerAutoObtain.Name = "ctlDnsServerAutoObtain"
        Me.ctlDnsServerAutoObtain.Size = New System.Drawing.Size(232, 100)
        Me.ctlDnsServerAutoObtain.TabIndex = 7
        Me.ctlDnsServerAutoObtain.TitleText = "DNSサーバを自動取得する"
        '
        'ctlDnsDomainAutoObtain
        '
        Me.ctlDnsDomainAutoObtain.HelpText = "DNSドメイン名自動取得の有効・無効を設定します。"
        Me.ctlDnsDomainAutoObtain.Location = New System.Drawing.Point(8, 16)
        Me.ctlDnsDomainAutoObtain.Name = "ctlDnsDomainAutoObtain"
        Me.ctlDnsDomainAutoObtain.Size = New System.Drawing.Size(232, 100)
        Me.ctlDnsDomainAutoObtain.TabIndex = 1
        Me.ctlDnsDomainAutoObtain.TitleText = "DNSドメイン名を自動取得する"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(1000, 20)
        Me.lblDetail.TabIndex = 0
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 5
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 4
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 3
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 2
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlDnsSearchDomainAutoObtain
        '
        Me.ctlDnsSearchDomainAutoObtain.HelpText = ""
        Me.ctlDnsSearchDomainAutoObtain.Location = New System.Drawing.Point(17, 300)
        Me.ctlDnsSearchDomainAutoObtain.Name = "ctlDnsSearchDomainAutoObtain"
        Me.ctlDnsSearchDomainAutoObtain.Size = New System.Drawing.Size(496, 204)
        Me.ctlDnsSearchDomainAutoObtain.TabIndex = 12
        Me.ctlDnsSearchDomainAutoObtain.TitleText = "DNS検索ドメイン名自動取得設定を表示する(&B)"
        '
        'ctlIpv6DnsServerAutoObtain
        '
        Me.ctlIpv6DnsServerAutoObtain.HelpText = ""
        Me.ctlIpv6DnsServerAutoObtain.Location = New System.Drawing.Point(520, 465)
        Me.ctlIpv6DnsServerAutoObtain.Name = "ctlIpv6DnsServerAutoObtain"
        Me.ctlIpv6DnsServerAutoObtain.Size = New System.Drawing.Size(496, 204)
        Me.ctlIpv6DnsServerAutoObtain.TabIndex = 13
        Me.ctlIpv6DnsServerAutoObtain.TitleText = "DNSサーバ自動取得(IPv6)を表示する(&B)"
        '
        'ctlLlmnr
        '
        Me.ctlLlmnr.HelpText = ""
        Me.ctlLlmnr.Location = New System.Drawing.Point(790, 397)
        Me.ctlLlmnr.Name = "ctlLlmnr"
        Me.ctlLlmnr.Size = New System.Drawing.Size(496, 204)
        Me.ctlLlmnr.TabIndex = 14
        Me.ctlLlmnr.TitleText = "LLMNR設定を表示する(&B)"
        '
        'MfpDnsSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpDnsSetting"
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

    Friend WithEvents ctlDnsDomainAutoObtain As UserControl.UCtlAdminCheck
    Friend WithEvents ctlDnsServerAutoObtain As UserControl.UCtlAdminCheck
    Friend WithEvents ctlDNSServerSetting2 As UserControl.UCtlAdminText
    Friend WithEvents ctlDNSServerSetting3 As UserControl.UCtlAdminText
    Friend WithEvents ctlDNSServerSetting1 As UserControl.UCtlAdminText
    Friend WithEvents ctlDynamicDnsSetting As UserControl.UCtlAdminCheck
    Friend WithEvents ctlDnsSearchDomainAutoObtain As UserControl.UCtlAdminCheck
    Friend WithEvents ctlLlmnr As UserControl.UCtlAdminCheck
    Friend WithEvents ctlIpv6DnsServerAutoObtain As UserControl.UCtlAdminCheck
    Friend WithEvents ctlDnsHostName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminDnsHost

End Class
End Namespace
