Namespace GUI.Setting.Authentication.AuthServer
    Partial Class FEditLDAP
        Inherits System.Windows.Forms.Form

        'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
            Me.pnlMain = New System.Windows.Forms.Panel()
            Me.grpInfo = New System.Windows.Forms.GroupBox()
            Me.lblSearchBase_Acs = New System.Windows.Forms.Label()
            Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.txtUser = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.chkSearchAttributeAuth = New System.Windows.Forms.CheckBox()
            Me.lblPassword = New System.Windows.Forms.Label()
            Me.lblUser = New System.Windows.Forms.Label()
            Me.txtSearchAttribute = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.lblSearchAttribute_Acs = New System.Windows.Forms.Label()
            Me.lblAuthMethod_Acs = New System.Windows.Forms.Label()
            Me.cmbAuthMethod = New System.Windows.Forms.ComboBox()
            Me.chkSslOn_Acs = New System.Windows.Forms.CheckBox()
            Me.ctlSearchBase = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlLdapSearchBase()
            Me.lblSearchBase2_Acs = New System.Windows.Forms.Label()
            Me.ctlSearchBase2 = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlLdapSearchBase()
            Me.lblSearchBase3_Acs = New System.Windows.Forms.Label()
            Me.ctlSearchBase3 = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlLdapSearchBase()
            Me.txtTimeOut = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.lblTimeOut_Acs = New System.Windows.Forms.Label()
            Me.txtSslPortNumber = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.lblSslPortNumber_Acs = New System.Windows.Forms.Label()
            Me.txtPortNumber = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.lblPortNumber_Acs = New System.Windows.Forms.Label()
            Me.txtHost = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
            Me.lblHost_Acs = New System.Windows.Forms.Label()
            Me.hlpHelp = New System.Windows.Forms.HelpProvider()
            Me.pnlButtons = New System.Windows.Forms.Panel()
            Me.lblNecessary = New System.Windows.Forms.Label()
            Me.btnOK = New System.Windows.Forms.Button()
            Me.lnkHelp = New System.Windows.Forms.LinkLabel()
            Me.btnCancel = New System.Windows.Forms.Button()
            Me.ttlToolTip = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlMain.SuspendLayout()
            Me.grpInfo.SuspendLayout()
            Me.pnlButtons.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlMain
            '
            Me.pnlMain.Controls.Add(Me.grpInfo)
            Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlMain.Location = New System.Drawing.Point(0, 0)
            Me.pnlMain.Name = "pnlMain"
            Me.pnlMain.Size = New System.Drawing.Size(584, 610)
            Me.pnlMain.TabIndex = 0
            '
            'grpInfo
            '
            Me.grpInfo.Controls.Add(Me.lblSearchBase_Acs)
            Me.grpInfo.Controls.Add(Me.lblAuthMethod_Acs)
            Me.grpInfo.Controls.Add(Me.lblSearchBase3_Acs)
            Me.grpInfo.Controls.Add(Me.lblSearchBase2_Acs)
            Me.grpInfo.Controls.Add(Me.txtPassword)
            Me.grpInfo.Controls.Add(Me.txtUser)
            Me.grpInfo.Controls.Add(Me.chkSearchAttributeAuth)
            Me.grpInfo.Controls.Add(Me.lblPassword)
            Me.grpInfo.Controls.Add(Me.lblUser)
            Me.grpInfo.Controls.Add(Me.txtSearchAttribute)
            Me.grpInfo.Controls.Add(Me.lblSearchAttribute_Acs)
            Me.grpInfo.Controls.Add(Me.cmbAuthMethod)
            Me.grpInfo.Controls.Add(Me.chkSslOn_Acs)
            Me.grpInfo.Controls.Add(Me.ctlSearchBase)
            Me.grpInfo.Controls.Add(Me.ctlSearchBase2)
            Me.grpInfo.Controls.Add(Me.ctlSearchBase3)
            Me.grpInfo.Controls.Add(Me.txtTimeOut)
            Me.grpInfo.Controls.Add(Me.lblTimeOut_Acs)
            Me.grpInfo.Controls.Add(Me.txtSslPortNumber)
            Me.grpInfo.Controls.Add(Me.lblSslPortNumber_Acs)
            Me.grpInfo.Controls.Add(Me.txtPortNumber)
            Me.grpInfo.Controls.Add(Me.lblPortNumber_Acs)
            Me.grpInfo.Controls.Add(Me.txtHost)
            Me.grpInfo.Controls.Add(Me.lblHost_Acs)
            Me.grpInfo.Location = New System.Drawing.Point(12, 20)
            Me.grpInfo.Name = "grpInfo"
            Me.grpInfo.Size = New System.Drawing.Size(568, 564)
            Me.grpInfo.TabIndex = 4
            Me.grpInfo.TabStop = False
            Me.grpInfo.Text = "LDAP設定"
            '
            'lblSearchBase_Acs
            '
            Me.lblSearchBase_Acs.Location = New System.Drawing.Point(12, 178)
            Me.lblSearchBase_Acs.Name = "lblSearchBase1_Acs"
            Me.lblSearchBase_Acs.Size = New System.Drawing.Size(135, 40)
            Me.lblSearchBase_Acs.TabIndex = 23
            Me.lblSearchBase_Acs.Text = "検索ベース1"
            '
            'txtPassword
            '
            Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtPassword.Location = New System.Drawing.Point(249, 532)
            Me.txtPassword.MaxLength = 32767
            Me.txtPassword.Name = "txtPassword"
            Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
            Me.txtPassword.Size = New System.Drawing.Size(300, 21)
            Me.txtPassword.SupplementText = "Label1"
            Me.txtPassword.TabIndex = 35
            Me.txtPassword.TextReadOnly = False
            '
            'txtUser
            '
            Me.txtUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtUser.Location = New System.Drawing.Point(249, 498)
            Me.txtUser.MaxLength = 32767
            Me.txtUser.Name = "txtUser"
            Me.txtUser.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtUser.Size = New System.Drawing.Size(300, 22)
            Me.txtUser.SupplementText = "Label1"
            Me.txtUser.TabIndex = 33
            Me.txtUser.TextReadOnly = False
            '
            'chkSearchAttributeAuth
            '
            Me.chkSearchAttributeAuth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkSearchAttributeAuth.Location = New System.Drawing.Point(13, 473)
            Me.chkSearchAttributeAuth.Name = "chkSearchAttributeAuth"
            Me.chkSearchAttributeAuth.Size = New System.Drawing.Size(358, 22)
            Me.chkSearchAttributeAuth.TabIndex = 31
            Me.chkSearchAttributeAuth.Text = "検索属性による認証を有効にする"
            '
            'lblPassword
            '
            Me.lblPassword.Location = New System.Drawing.Point(151, 528)
            Me.lblPassword.Name = "lblPassword"
            Me.lblPassword.Size = New System.Drawing.Size(92, 31)
            Me.lblPassword.TabIndex = 34
            Me.lblPassword.Text = "パスワード:"
            Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lblUser
            '
            Me.lblUser.Location = New System.Drawing.Point(151, 498)
            Me.lblUser.Name = "lblUser"
            Me.lblUser.Size = New System.Drawing.Size(92, 30)
            Me.lblUser.TabIndex = 32
            Me.lblUser.Text = "ログイン名:"
            Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'txtSearchAttribute
            '
            Me.txtSearchAttribute.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtSearchAttribute.Location = New System.Drawing.Point(156, 431)
            Me.txtSearchAttribute.MaxLength = 32767
            Me.txtSearchAttribute.Name = "txtSearchAttribute"
            Me.txtSearchAttribute.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtSearchAttribute.Size = New System.Drawing.Size(396, 22)
            Me.txtSearchAttribute.SupplementText = "Label1"
            Me.txtSearchAttribute.TabIndex = 30
            Me.txtSearchAttribute.TextReadOnly = False
            '
            'lblSearchAttribute_Acs
            '
            Me.lblSearchAttribute_Acs.Location = New System.Drawing.Point(11, 423)
            Me.lblSearchAttribute_Acs.Name = "lblSearchAttribute_Acs"
            Me.lblSearchAttribute_Acs.Size = New System.Drawing.Size(140, 30)
            Me.lblSearchAttribute_Acs.TabIndex = 29
            Me.lblSearchAttribute_Acs.Text = "検索属性:"
            Me.lblSearchAttribute_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lblAuthMethod_Acs
            '
            Me.lblAuthMethod_Acs.Location = New System.Drawing.Point(12, 107)
            Me.lblAuthMethod_Acs.Name = "lblAuthMethod_Acs"
            Me.lblAuthMethod_Acs.Size = New System.Drawing.Size(140, 28)
            Me.lblAuthMethod_Acs.TabIndex = 7
            Me.lblAuthMethod_Acs.Text = "認証方式:"
            Me.lblAuthMethod_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'cmbAuthMethod
            '
            Me.cmbAuthMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbAuthMethod.Location = New System.Drawing.Point(156, 116)
            Me.cmbAuthMethod.Name = "cmbAuthMethod"
            Me.cmbAuthMethod.Size = New System.Drawing.Size(216, 21)
            Me.cmbAuthMethod.TabIndex = 8
            '
            'chkSslOn_Acs
            '
            Me.chkSslOn_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkSslOn_Acs.Location = New System.Drawing.Point(14, 51)
            Me.chkSslOn_Acs.Name = "chkSslOn_Acs"
            Me.chkSslOn_Acs.Size = New System.Drawing.Size(138, 22)
            Me.chkSslOn_Acs.TabIndex = 2
            Me.chkSslOn_Acs.Text = "SSL ON"
            '
            'ctlSearchBase
            '
            Me.ctlSearchBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.ctlSearchBase.Location = New System.Drawing.Point(154, 174)
            Me.ctlSearchBase.Name = "ctlSearchBase1"
            Me.ctlSearchBase.RadioText1 = "EntireTree"
            Me.ctlSearchBase.RadioText2 = "OneHierarchy"
            Me.ctlSearchBase.Size = New System.Drawing.Size(398, 84)
            Me.ctlSearchBase.TabIndex = 24
            Me.ctlSearchBase.TitleText = "検索ベース1"
            '
            'lblSearchBase2_Acs
            '
            Me.lblSearchBase2_Acs.Location = New System.Drawing.Point(12, 261)
            Me.lblSearchBase2_Acs.Name = "lblSearchBase2_Acs"
            Me.lblSearchBase2_Acs.Size = New System.Drawing.Size(135, 40)
            Me.lblSearchBase2_Acs.TabIndex = 25
            Me.lblSearchBase2_Acs.Text = "検索ベース2"
            '
            'ctlSearchBase2
            '
            Me.ctlSearchBase2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.ctlSearchBase2.Location = New System.Drawing.Point(154, 257)
            Me.ctlSearchBase2.Name = "ctlSearchBase2"
            Me.ctlSearchBase2.RadioText1 = "EntireTree"
            Me.ctlSearchBase2.RadioText2 = "OneHierarchy"
            Me.ctlSearchBase2.Size = New System.Drawing.Size(398, 84)
            Me.ctlSearchBase2.TabIndex = 26
            Me.ctlSearchBase2.TitleText = "検索ベース2"
            '
            'lblSearchBase3_Acs
            '
            Me.lblSearchBase3_Acs.Location = New System.Drawing.Point(12, 343)
            Me.lblSearchBase3_Acs.Name = "lblSearchBase3_Acs"
            Me.lblSearchBase3_Acs.Size = New System.Drawing.Size(135, 40)
            Me.lblSearchBase3_Acs.TabIndex = 27
            Me.lblSearchBase3_Acs.Text = "検索ベース3"
            '
            'ctlSearchBase3
            '
            Me.ctlSearchBase3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.ctlSearchBase3.Location = New System.Drawing.Point(154, 339)
            Me.ctlSearchBase3.Name = "ctlSearchBase3"
            Me.ctlSearchBase3.RadioText1 = "EntireTree"
            Me.ctlSearchBase3.RadioText2 = "OneHierarchy"
            Me.ctlSearchBase3.Size = New System.Drawing.Size(398, 84)
            Me.ctlSearchBase3.TabIndex = 28
            Me.ctlSearchBase3.TitleText = "検索ベース3"
            '
            'txtTimeOut
            '
            Me.txtTimeOut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtTimeOut.Location = New System.Drawing.Point(156, 146)
            Me.txtTimeOut.MaxLength = 32767
            Me.txtTimeOut.Name = "txtTimeOut"
            Me.txtTimeOut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtTimeOut.Size = New System.Drawing.Size(280, 22)
            Me.txtTimeOut.SupplementText = "Label1"
            Me.txtTimeOut.TabIndex = 10
            Me.txtTimeOut.TextReadOnly = False
            '
            'lblTimeOut_Acs
            '
            Me.lblTimeOut_Acs.Location = New System.Drawing.Point(12, 142)
            Me.lblTimeOut_Acs.Name = "lblTimeOut_Acs"
            Me.lblTimeOut_Acs.Size = New System.Drawing.Size(140, 30)
            Me.lblTimeOut_Acs.TabIndex = 9
            Me.lblTimeOut_Acs.Text = "タイムアウト:"
            Me.lblTimeOut_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'txtSslPortNumber
            '
            Me.txtSslPortNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtSslPortNumber.Location = New System.Drawing.Point(298, 86)
            Me.txtSslPortNumber.MaxLength = 32767
            Me.txtSslPortNumber.Name = "txtSslPortNumber"
            Me.txtSslPortNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtSslPortNumber.Size = New System.Drawing.Size(254, 21)
            Me.txtSslPortNumber.SupplementText = "Label1"
            Me.txtSslPortNumber.TabIndex = 6
            Me.txtSslPortNumber.TextReadOnly = False
            '
            'lblSslPortNumber_Acs
            '
            Me.lblSslPortNumber_Acs.Location = New System.Drawing.Point(154, 81)
            Me.lblSslPortNumber_Acs.Name = "lblSslPortNumber_Acs"
            Me.lblSslPortNumber_Acs.Size = New System.Drawing.Size(140, 31)
            Me.lblSslPortNumber_Acs.TabIndex = 5
            Me.lblSslPortNumber_Acs.Text = "SSLポート番号:"
            Me.lblSslPortNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'txtPortNumber
            '
            Me.txtPortNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtPortNumber.Location = New System.Drawing.Point(298, 55)
            Me.txtPortNumber.MaxLength = 32767
            Me.txtPortNumber.Name = "txtPortNumber"
            Me.txtPortNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtPortNumber.Size = New System.Drawing.Size(254, 22)
            Me.txtPortNumber.SupplementText = "Label1"
            Me.txtPortNumber.TabIndex = 4
            Me.txtPortNumber.TextReadOnly = False
            '
            'lblPortNumber_Acs
            '
            Me.lblPortNumber_Acs.Location = New System.Drawing.Point(154, 51)
            Me.lblPortNumber_Acs.Name = "lblPortNumber_Acs"
            Me.lblPortNumber_Acs.Size = New System.Drawing.Size(140, 30)
            Me.lblPortNumber_Acs.TabIndex = 3
            Me.lblPortNumber_Acs.Text = "ポート番号:"
            Me.lblPortNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'txtHost
            '
            Me.txtHost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtHost.Location = New System.Drawing.Point(156, 22)
            Me.txtHost.MaxLength = 32767
            Me.txtHost.Name = "txtHost"
            Me.txtHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtHost.Size = New System.Drawing.Size(396, 21)
            Me.txtHost.SupplementText = "Label1"
            Me.txtHost.TabIndex = 1
            Me.txtHost.TextReadOnly = False
            '
            'lblHost_Acs
            '
            Me.lblHost_Acs.Location = New System.Drawing.Point(12, 17)
            Me.lblHost_Acs.Name = "lblHost_Acs"
            Me.lblHost_Acs.Size = New System.Drawing.Size(140, 31)
            Me.lblHost_Acs.TabIndex = 0
            Me.lblHost_Acs.Text = "サーバアドレス:"
            Me.lblHost_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'pnlButtons
            '
            Me.pnlButtons.Controls.Add(Me.lblNecessary)
            Me.pnlButtons.Controls.Add(Me.btnOK)
            Me.pnlButtons.Controls.Add(Me.lnkHelp)
            Me.pnlButtons.Controls.Add(Me.btnCancel)
            Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.pnlButtons.Location = New System.Drawing.Point(0, 610)
            Me.pnlButtons.Name = "pnlButtons"
            Me.pnlButtons.Size = New System.Drawing.Size(584, 52)
            Me.pnlButtons.TabIndex = 1
            '
            'lblNecessary
            '
            Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblNecessary.Location = New System.Drawing.Point(108, 13)
            Me.lblNecessary.Name = "lblNecessary"
            Me.lblNecessary.Size = New System.Drawing.Size(216, 30)
            Me.lblNecessary.TabIndex = 3
            Me.lblNecessary.Tag = "40689"
            Me.lblNecessary.Text = "必須:*"
            Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'btnOK
            '
            Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnOK.Location = New System.Drawing.Point(348, 13)
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Size = New System.Drawing.Size(108, 28)
            Me.btnOK.TabIndex = 0
            Me.btnOK.Tag = "02274"
            Me.btnOK.Text = "OK"
            '
            'lnkHelp
            '
            Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
            Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.lnkHelp.Location = New System.Drawing.Point(16, 13)
            Me.lnkHelp.Name = "lnkHelp"
            Me.lnkHelp.Size = New System.Drawing.Size(88, 30)
            Me.lnkHelp.TabIndex = 2
            Me.lnkHelp.TabStop = True
            Me.lnkHelp.Tag = "02611"
            Me.lnkHelp.Text = "ヘルプ(F1)"
            Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'btnCancel
            '
            Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnCancel.Location = New System.Drawing.Point(464, 13)
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Size = New System.Drawing.Size(108, 28)
            Me.btnCancel.TabIndex = 1
            Me.btnCancel.Tag = "02124"
            Me.btnCancel.Text = "キャンセル"
            '
            'FEditLDAP
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(584, 662)
            Me.Controls.Add(Me.pnlMain)
            Me.Controls.Add(Me.pnlButtons)
            Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#LDAP")
            Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
            Me.Name = "FEditLDAP"
            Me.hlpHelp.SetShowHelp(Me, True)
            Me.hlpHelp.HelpNamespace = ""
            Me.Text = "FEditLDAP"
            Me.pnlMain.ResumeLayout(False)
            Me.grpInfo.ResumeLayout(False)
            Me.pnlButtons.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents pnlMain As System.Windows.Forms.Panel
        Friend WithEvents hlpHelp As System.Windows.Forms.HelpProvider
        Friend WithEvents pnlButtons As System.Windows.Forms.Panel
        Friend WithEvents lblNecessary As System.Windows.Forms.Label
        Friend WithEvents btnOK As System.Windows.Forms.Button
        Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
        Friend WithEvents btnCancel As System.Windows.Forms.Button
        Friend WithEvents ttlToolTip As System.Windows.Forms.ToolTip
        Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
        Friend WithEvents txtSearchAttribute As GUI.UserComponent.PsaInputText
        Friend WithEvents lblSearchAttribute_Acs As System.Windows.Forms.Label
        Friend WithEvents lblAuthMethod_Acs As System.Windows.Forms.Label
        Friend WithEvents cmbAuthMethod As System.Windows.Forms.ComboBox
        Friend WithEvents chkSslOn_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents lblSearchBase_Acs As System.Windows.Forms.Label
        Friend WithEvents ctlSearchBase As MdiChild.AuthSetting.UserControl.UCtlLdapSearchBase
        Friend WithEvents lblSearchBase2_Acs As System.Windows.Forms.Label
        Friend WithEvents ctlSearchBase2 As MdiChild.AuthSetting.UserControl.UCtlLdapSearchBase
        Friend WithEvents lblSearchBase3_Acs As System.Windows.Forms.Label
        Friend WithEvents ctlSearchBase3 As MdiChild.AuthSetting.UserControl.UCtlLdapSearchBase
        Friend WithEvents txtTimeOut As GUI.UserComponent.PsaInputText
        Friend WithEvents lblTimeOut_Acs As System.Windows.Forms.Label
        Friend WithEvents txtSslPortNumber As GUI.UserComponent.PsaInputText
        Friend WithEvents lblSslPortNumber_Acs As System.Windows.Forms.Label
        Friend WithEvents txtPortNumber As GUI.UserComponent.PsaInputText
        Friend WithEvents lblPortNumber_Acs As System.Windows.Forms.Label
        Friend WithEvents txtHost As GUI.UserComponent.PsaInputText
        Friend WithEvents lblHost_Acs As System.Windows.Forms.Label
        Friend WithEvents chkSearchAttributeAuth As System.Windows.Forms.CheckBox
        Friend WithEvents lblPassword As System.Windows.Forms.Label
        Friend WithEvents lblUser As System.Windows.Forms.Label
        Friend WithEvents txtUser As GUI.UserComponent.PsaInputText
        Friend WithEvents txtPassword As GUI.UserComponent.PsaInputText
    End Class
End Namespace
