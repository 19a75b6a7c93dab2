Namespace GUI.MdiChild.AuthSetting
Partial Class MfpAuthLdapServerSetting
    Inherits AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    '必要なコンポーネント デザイナで使用されます
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        Me.ctlGetUserName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlRadioTextBox
        Me.ctlSslOn = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText
        Me.ctlLdapUser = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlLdapAuthSetting
        Me.ctlSynchronizedServer = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlAuthServerSelect
        Me.ctlReferral = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
        Me.ctlPortNo = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText
        Me.ctlVerificationStrength = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckCertificate
        Me.ctlSearchAttribute = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText
        Me.ctlSearchBase = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlAlternateServerSearchBase
        Me.ctlSearchBase2 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlAlternateServerSearchBase
        Me.ctlSearchBase3 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlAlternateServerSearchBase
        Me.ctlServerAddress = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText
        Me.ctlTimeOut = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlText
        Me.lblDetail = New System.Windows.Forms.Label
        Me.ctlLdapServerEnable = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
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
        Me.grpSetting.Controls.Add(Me.ctlLdapServerEnable)
        Me.grpSetting.Controls.Add(Me.ctlGetUserName)
        Me.grpSetting.Controls.Add(Me.ctlSslOn)
        Me.grpSetting.Controls.Add(Me.ctlLdapUser)
        Me.grpSetting.Controls.Add(Me.ctlSynchronizedServer)
        Me.grpSetting.Controls.Add(Me.ctlReferral)
        Me.grpSetting.Controls.Add(Me.ctlPortNo)
        Me.grpSetting.Controls.Add(Me.ctlVerificationStrength)
        Me.grpSetting.Controls.Add(Me.ctlSearchAttribute)
        Me.grpSetting.Controls.Add(Me.ctlSearchBase)
        Me.grpSetting.Controls.Add(Me.ctlSearchBase2)
        Me.grpSetting.Controls.Add(Me.ctlSearchBase3)
        Me.grpSetting.Controls.Add(Me.ctlServerAddress)
        Me.grpSetting.Controls.Add(Me.ctlTimeOut)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(812, 452)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlGetUserName
        '
        Me.ctlGetUserName.HelpText = ""
        Me.ctlGetUserName.Location = New System.Drawing.Point(187, 127)
        Me.ctlGetUserName.Name = "ctlGetUserName"
        Me.ctlGetUserName.RadioWithoutText = "カードIDを使用する"
        Me.ctlGetUserName.RadioWithText = "ユーザー名とする属性を使用する"
        Me.ctlGetUserName.Size = New System.Drawing.Size(211, 73)
        Me.ctlGetUserName.TabIndex = 32
        Me.ctlGetUserName.TextBoxTitle = "ユーザー名とする属性"
        Me.ctlGetUserName.TitleText = "ユーザー名の取得"
        '
        'ctlSslOn
        '
        Me.ctlSslOn.CheckText = "SSLを使用して接続する"
        Me.ctlSslOn.HelpText = ""
        Me.ctlSslOn.LabelText = "ポート番号(SSL)"
        Me.ctlSslOn.Location = New System.Drawing.Point(6, 204)
        Me.ctlSslOn.Name = "ctlSslOn"
        Me.ctlSslOn.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlSslOn.Size = New System.Drawing.Size(146, 85)
        Me.ctlSslOn.TabIndex = 31
        '
        'ctlLdapUser
        '
        Me.ctlLdapUser.HelpText = "LDAPサーバーへの認証方式とログインするための情報を設定します。"
        Me.ctlLdapUser.Location = New System.Drawing.Point(421, 124)
        Me.ctlLdapUser.Name = "ctlLdapUser"
        Me.ctlLdapUser.Size = New System.Drawing.Size(391, 76)
        Me.ctlLdapUser.TabIndex = 30
        Me.ctlLdapUser.TitleAuthMode = "認証方式"
        Me.ctlLdapUser.TitleDomainName = "ドメイン名"
        Me.ctlLdapUser.TitleEnablePassword = "パスワードを設定する"
        Me.ctlLdapUser.TitlePassword = "パスワード"
        Me.ctlLdapUser.TitleUserName = "ログイン名"
        '
        'ctlSynchronizedServer
        '
        Me.ctlSynchronizedServer.ButtonText = "編集"
        Me.ctlSynchronizedServer.HelpText = "連携する外部認証サーバーを設定します。"
        Me.ctlSynchronizedServer.IDLabelText = "ID:"
        Me.ctlSynchronizedServer.Location = New System.Drawing.Point(187, 340)
        Me.ctlSynchronizedServer.Name = "ctlSynchronizedServer"
        Me.ctlSynchronizedServer.Size = New System.Drawing.Size(219, 106)
        Me.ctlSynchronizedServer.TabIndex = 33
        Me.ctlSynchronizedServer.TitleText = "連携する外部認証サーバー"
        '
        'ctlReferral
        '
        Me.ctlReferral.HelpText = "referralを使用するかを設定します。"
        Me.ctlReferral.Location = New System.Drawing.Point(6, 379)
        Me.ctlReferral.Name = "ctlReferral"
        Me.ctlReferral.Size = New System.Drawing.Size(185, 67)
        Me.ctlReferral.TabIndex = 28
        Me.ctlReferral.TitleText = "referralを使用する"
        '
        'ctlPortNo
        '
        Me.ctlPortNo.HelpText = "1～65535"
        Me.ctlPortNo.Location = New System.Drawing.Point(366, 206)
        Me.ctlPortNo.Name = "ctlPortNo"
        Me.ctlPortNo.Size = New System.Drawing.Size(214, 83)
        Me.ctlPortNo.TabIndex = 24
        Me.ctlPortNo.TitleText = "Port番号"
        '
        'ctlVerificationStrength
        '
        Me.ctlVerificationStrength.HelpText = ""
        Me.ctlVerificationStrength.Location = New System.Drawing.Point(175, 206)
        Me.ctlVerificationStrength.Name = "ctlVerificationStrength"
        Me.ctlVerificationStrength.Size = New System.Drawing.Size(185, 73)
        Me.ctlVerificationStrength.TabIndex = 23
        '
        'ctlSearchAttribute
        '
        Me.ctlSearchAttribute.HelpText = "64文字 NULL不可"
        Me.ctlSearchAttribute.Location = New System.Drawing.Point(6, 111)
        Me.ctlSearchAttribute.Name = "ctlSearchAttribute"
        Me.ctlSearchAttribute.Size = New System.Drawing.Size(163, 89)
        Me.ctlSearchAttribute.TabIndex = 19
        Me.ctlSearchAttribute.TitleText = "検索属性"
        '
        'ctlSearchBase
        '
        Me.ctlSearchBase.HelpText = ""
        Me.ctlSearchBase.Location = New System.Drawing.Point(366, 18)
        Me.ctlSearchBase.Name = "ctlSearchBase"
        Me.ctlSearchBase.Size = New System.Drawing.Size(188, 100)
        Me.ctlSearchBase.TabIndex = 18
        Me.ctlSearchBase.TitleText = "検索ベース1"
        '
        'ctlSearchBase2
        '
        Me.ctlSearchBase2.HelpText = ""
        Me.ctlSearchBase2.Location = New System.Drawing.Point(366, 18)
        Me.ctlSearchBase2.Name = "ctlSearchBase2"
        Me.ctlSearchBase2.Size = New System.Drawing.Size(188, 100)
        Me.ctlSearchBase2.TabIndex = 18
        Me.ctlSearchBase2.TitleText = "検索ベース2"
        '
        'ctlSearchBase3
        '
        Me.ctlSearchBase3.HelpText = ""
        Me.ctlSearchBase3.Location = New System.Drawing.Point(366, 18)
        Me.ctlSearchBase3.Name = "ctlSearchBase3"
        Me.ctlSearchBase3.Size = New System.Drawing.Size(188, 100)
        Me.ctlSearchBase3.TabIndex = 18
        Me.ctlSearchBase3.TitleText = "検索ベース3"
        '
        'ctlServerAddress
        '
        Me.ctlServerAddress.HelpText = "253byte IPv4、IPv6アドレス、ホスト名設定可能"
        Me.ctlServerAddress.Location = New System.Drawing.Point(175, 18)
        Me.ctlServerAddress.Name = "ctlServerAddress"
        Me.ctlServerAddress.Size = New System.Drawing.Size(185, 95)
        Me.ctlServerAddress.TabIndex = 17
        Me.ctlServerAddress.TitleText = "サーバーアドレス"
        '
        'ctlTimeOut
        '
        Me.ctlTimeOut.HelpText = "5～300(秒)"
        Me.ctlTimeOut.Location = New System.Drawing.Point(6, 18)
        Me.ctlTimeOut.Name = "ctlTimeOut"
        Me.ctlTimeOut.Size = New System.Drawing.Size(163, 102)
        Me.ctlTimeOut.TabIndex = 16
        Me.ctlTimeOut.TitleText = "タイムアウト"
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
        'ctlLdapServerEnable
        '
        Me.ctlLdapServerEnable.HelpText = "referralを使用するかを設定します。"
        Me.ctlLdapServerEnable.Location = New System.Drawing.Point(512, 327)
        Me.ctlLdapServerEnable.Name = "ctlLdapServerEnable"
        Me.ctlLdapServerEnable.Size = New System.Drawing.Size(252, 67)
        Me.ctlLdapServerEnable.TabIndex = 34
        Me.ctlLdapServerEnable.TitleText = "LDAP-ICカード認証を有効にする"
        '
        'MfpAuthLdapServerSetting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpAuthLdapServerSetting"
        AddHandler Me.Load, AddressOf Me.MfpAuthLdapServerSetting_Load
        Me.Size = New System.Drawing.Size(836, 696)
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
    Friend ctlPortNo As UserControl.UCtlText
    Friend ctlVerificationStrength As UserControl.UCtlCheckCertificate
    Friend ctlSearchAttribute As UserControl.UCtlText
    Friend ctlSearchBase As UserControl.UCtlAlternateServerSearchBase
    Friend ctlSearchBase2 As UserControl.UCtlAlternateServerSearchBase
    Friend ctlSearchBase3 As UserControl.UCtlAlternateServerSearchBase
    Friend ctlServerAddress As UserControl.UCtlText
    Friend ctlTimeOut As UserControl.UCtlText
    Friend ctlReferral As UserControl.UCtlCheck
    Friend ctlGetUserName As UserControl.UCtlRadioTextBox
    Friend ctlSslOn As UserControl.UCtlCheckText
    Friend ctlLdapUser As UserControl.UCtlLdapAuthSetting
    Friend ctlSynchronizedServer As UserControl.UCtlAuthServerSelect
    Friend ctlLdapServerEnable As UserControl.UCtlCheck
End Class
End Namespace
