Namespace GUI.MdiChild.AdminSetting.Network
    Partial Class MfpSnmpSetting
        Inherits AbstractMfpView

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Component は component デザイナで必要です。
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
        Friend WithEvents ctlSnmpWriteCommunityPermission As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSnmpV3 As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSnmpV1V2 As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSnmpEnable As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSnmpUdpPortNo As UserControl.UCtlAdminText
        Friend WithEvents ctlSnmpReadCommunityName As UserControl.UCtlAdminText
        Friend WithEvents ctlSnmpContextName As UserControl.UCtlAdminText
        Friend WithEvents ctlSnmpWriteCommunityName As UserControl.UCtlAdminText
        Friend WithEvents ctlSnmpDiscoveryUser As UserControl.UCtlAdminCheckText
        Friend WithEvents ctlSnmpReadUserName As UserControl.UCtlAdminNamePasswordV3
        Friend WithEvents ctlSnmpWriteUserName As UserControl.UCtlAdminNamePasswordV3ReInput
        Friend WithEvents ctlV3AuthType As UserControl.UCtlAdminCombo
        Friend WithEvents ctlV3Encryption As UserControl.UCtlAdminCombo

        '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlLeft = New System.Windows.Forms.Panel()
            Me.pnlMode = New System.Windows.Forms.Panel()
            Me.lblName = New System.Windows.Forms.Label()
            Me.pnlDetail = New System.Windows.Forms.Panel()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.ctlV3Encryption = New UserControl.UCtlAdminCombo()
            Me.ctlV3AuthType = New UserControl.UCtlAdminCombo()
            Me.ctlSnmpWriteUserName = New UserControl.UCtlAdminNamePasswordV3ReInput()
            Me.ctlSnmpReadUserName = New UserControl.UCtlAdminNamePasswordV3()
            Me.ctlSnmpDiscoveryUser = New UserControl.UCtlAdminCheckText()
            Me.ctlSnmpContextName = New UserControl.UCtlAdminText()
            Me.ctlSnmpWriteCommunityName = New UserControl.UCtlAdminText()
            Me.ctlSnmpReadCommunityName = New UserControl.UCtlAdminText()
            Me.ctlSnmpUdpPortNo = New UserControl.UCtlAdminText()
            Me.ctlSnmpWriteCommunityPermission = New UserControl.UCtlAdminCheck()
            Me.ctlSnmpV3 = New UserControl.UCtlAdminCheck()
            Me.ctlSnmpV1V2 = New UserControl.UCtlAdminCheck()
            Me.ctlSnmpEnable = New UserControl.UCtlAdminCheck()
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
            Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            Me.lblName.Location = New System.Drawing.Point(4, 8)
            Me.lblName.Name = "lblName"
            Me.lblName.Size = New System.Drawing.Size(1015, 20)
            Me.lblName.TabIndex = 0
            Me.lblName.Text = "SNMP設定"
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
            Me.grpSetting.Controls.Add(Me.ctlV3Encryption)
            Me.grpSetting.Controls.Add(Me.ctlV3AuthType)
            Me.grpSetting.Controls.Add(Me.ctlSnmpWriteUserName)
            Me.grpSetting.Controls.Add(Me.ctlSnmpReadUserName)
            Me.grpSetting.Controls.Add(Me.ctlSnmpDiscoveryUser)
            Me.grpSetting.Controls.Add(Me.ctlSnmpContextName)
            Me.grpSetting.Controls.Add(Me.ctlSnmpWriteCommunityName)
            Me.grpSetting.Controls.Add(Me.ctlSnmpReadCommunityName)
            Me.grpSetting.Controls.Add(Me.ctlSnmpUdpPortNo)
            Me.grpSetting.Controls.Add(Me.ctlSnmpWriteCommunityPermission)
            Me.grpSetting.Controls.Add(Me.ctlSnmpV3)
            Me.grpSetting.Controls.Add(Me.ctlSnmpV1V2)
            Me.grpSetting.Controls.Add(Me.ctlSnmpEnable)
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grpSetting.Location = New System.Drawing.Point(0, 20)
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
            Me.grpSetting.TabIndex = 6
            Me.grpSetting.TabStop = False
            '
            'ctlV3Encryption
            '
            Me.ctlV3Encryption.HelpText = "SNMP V3の暗号化方式を選択してください。"
            Me.ctlV3Encryption.Location = New System.Drawing.Point(248, 436)
            Me.ctlV3Encryption.Name = "ctlV3Encryption"
            Me.ctlV3Encryption.Size = New System.Drawing.Size(228, 76)
            Me.ctlV3Encryption.TabIndex = 23
            Me.ctlV3Encryption.TitleText = "SNMP V3暗号化方式"
            '
            'ctlV3AuthType
            '
            Me.ctlV3AuthType.HelpText = "SNMP V3の認証方式を選択してください。"
            Me.ctlV3AuthType.Location = New System.Drawing.Point(8, 428)
            Me.ctlV3AuthType.Name = "ctlV3AuthType"
            Me.ctlV3AuthType.Size = New System.Drawing.Size(228, 76)
            Me.ctlV3AuthType.TabIndex = 22
            Me.ctlV3AuthType.TitleText = "SNMP V3認証方式"
            '
            'ctlSnmpWriteUserName
            '
            Me.ctlSnmpWriteUserName.HelpText = "Write設定のセキュリティレベル、ユーザ名、パスワードを設定します。"
            Me.ctlSnmpWriteUserName.Location = New System.Drawing.Point(486, 196)
            Me.ctlSnmpWriteUserName.Name = "ctlSnmpWriteUserName"
            Me.ctlSnmpWriteUserName.Size = New System.Drawing.Size(378, 148)
            Me.ctlSnmpWriteUserName.TabIndex = 21
            Me.ctlSnmpWriteUserName.TitleEnableAuthPassword = "パスワードを設定する"
            Me.ctlSnmpWriteUserName.TitleEnablePrivatePassword = "パスワードを設定する"
            Me.ctlSnmpWriteUserName.TitleTextOldPasswordAuth = "現在のパスワード(auth)"
            Me.ctlSnmpWriteUserName.TitleTextOldPasswordPriv = "現在のパスワード(priv)"
            Me.ctlSnmpWriteUserName.TitleTextPasswordAuth = "パスワード（auth）"
            Me.ctlSnmpWriteUserName.TitleTextPasswordPriv = "パスワード（priv）"
            Me.ctlSnmpWriteUserName.TitleTextReInputPasswordAuth = "パスワード(auth)(再入力)"
            Me.ctlSnmpWriteUserName.TitleTextReInputPasswordPriv = "パスワード（priv）(再入力)"
            Me.ctlSnmpWriteUserName.TitleTextSecurityLevel = "セキュリティレベル"
            Me.ctlSnmpWriteUserName.TitleTextUserName = "ユーザ名"
            '
            'ctlSnmpReadUserName
            '
            Me.ctlSnmpReadUserName.HelpText = "Read設定のセキュリティレベル、ユーザ名、パスワードを設定します。"
            Me.ctlSnmpReadUserName.Location = New System.Drawing.Point(484, 20)
            Me.ctlSnmpReadUserName.Name = "ctlSnmpReadUserName"
            Me.ctlSnmpReadUserName.Size = New System.Drawing.Size(380, 160)
            Me.ctlSnmpReadUserName.TabIndex = 20
            Me.ctlSnmpReadUserName.TitleEnableAuthPassword = "パスワードを設定する"
            Me.ctlSnmpReadUserName.TitleEnablePrivatePassword = "パスワードを設定する"
            Me.ctlSnmpReadUserName.TitleTextPasswordAuth = "パスワード（auth）"
            Me.ctlSnmpReadUserName.TitleTextPasswordPriv = "パスワード（priv）"
            Me.ctlSnmpReadUserName.TitleTextSecurityLevel = "セキュリティレベル"
            Me.ctlSnmpReadUserName.TitleTextUserName = "ユーザ名"
            '
            'ctlSnmpDiscoveryUser
            '
            Me.ctlSnmpDiscoveryUser.CheckText = "Discovery Userを許可する"
            Me.ctlSnmpDiscoveryUser.HelpText = "Discovery User許可の有効・無効を設定し、ユーザ名を入力ます。"
            Me.ctlSnmpDiscoveryUser.LabelText = "Discovery User Name"
            Me.ctlSnmpDiscoveryUser.Location = New System.Drawing.Point(484, 348)
            Me.ctlSnmpDiscoveryUser.Name = "ctlSnmpDiscoveryUser"
            Me.ctlSnmpDiscoveryUser.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlSnmpDiscoveryUser.Size = New System.Drawing.Size(336, 104)
            Me.ctlSnmpDiscoveryUser.TabIndex = 19
            '
            'ctlSnmpContextName
            '
            Me.ctlSnmpContextName.HelpText = "コンテキスト名を入力してください。"
            Me.ctlSnmpContextName.Location = New System.Drawing.Point(240, 332)
            Me.ctlSnmpContextName.Name = "ctlSnmpContextName"
            Me.ctlSnmpContextName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlSnmpContextName.Size = New System.Drawing.Size(240, 100)
            Me.ctlSnmpContextName.TabIndex = 9
            Me.ctlSnmpContextName.TitleText = "コンテキスト名"
            '
            'ctlSnmpWriteCommunityName
            '
            Me.ctlSnmpWriteCommunityName.HelpText = "Writeコミュニティ名を入力します"
            Me.ctlSnmpWriteCommunityName.Location = New System.Drawing.Point(240, 228)
            Me.ctlSnmpWriteCommunityName.Name = "ctlSnmpWriteCommunityName"
            Me.ctlSnmpWriteCommunityName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlSnmpWriteCommunityName.Size = New System.Drawing.Size(240, 100)
            Me.ctlSnmpWriteCommunityName.TabIndex = 8
            Me.ctlSnmpWriteCommunityName.TitleText = "Writeコミュニティ名"
            '
            'ctlSnmpReadCommunityName
            '
            Me.ctlSnmpReadCommunityName.HelpText = "Readコミュニティ名を入力します"
            Me.ctlSnmpReadCommunityName.Location = New System.Drawing.Point(240, 124)
            Me.ctlSnmpReadCommunityName.Name = "ctlSnmpReadCommunityName"
            Me.ctlSnmpReadCommunityName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlSnmpReadCommunityName.Size = New System.Drawing.Size(240, 100)
            Me.ctlSnmpReadCommunityName.TabIndex = 7
            Me.ctlSnmpReadCommunityName.TitleText = "Readコミュニティ名"
            '
            'ctlSnmpUdpPortNo
            '
            Me.ctlSnmpUdpPortNo.HelpText = "SNMPで使用するポート番号を入力します。"
            Me.ctlSnmpUdpPortNo.Location = New System.Drawing.Point(240, 20)
            Me.ctlSnmpUdpPortNo.Name = "ctlSnmpUdpPortNo"
            Me.ctlSnmpUdpPortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlSnmpUdpPortNo.Size = New System.Drawing.Size(240, 100)
            Me.ctlSnmpUdpPortNo.TabIndex = 6
            Me.ctlSnmpUdpPortNo.TitleText = "UDPポート番号"
            '
            'ctlSnmpWriteCommunityPermission
            '
            Me.ctlSnmpWriteCommunityPermission.HelpText = "Write許可設定の有効・無効を設定します。"
            Me.ctlSnmpWriteCommunityPermission.Location = New System.Drawing.Point(8, 340)
            Me.ctlSnmpWriteCommunityPermission.Name = "ctlSnmpWriteCommunityPermission"
            Me.ctlSnmpWriteCommunityPermission.Size = New System.Drawing.Size(228, 76)
            Me.ctlSnmpWriteCommunityPermission.TabIndex = 4
            Me.ctlSnmpWriteCommunityPermission.TitleText = "Write許可を設定する"
            '
            'ctlSnmpV3
            '
            Me.ctlSnmpV3.HelpText = "SNMP V3 (IP)の有効・無効を設定します。"
            Me.ctlSnmpV3.Location = New System.Drawing.Point(8, 180)
            Me.ctlSnmpV3.Name = "ctlSnmpV3"
            Me.ctlSnmpV3.Size = New System.Drawing.Size(228, 76)
            Me.ctlSnmpV3.TabIndex = 2
            Me.ctlSnmpV3.TitleText = "SNMP V3 (IP)を有効にする"
            '
            'ctlSnmpV1V2
            '
            Me.ctlSnmpV1V2.HelpText = "SNMP V1/V2c (IP)の有効・無効を設定します。"
            Me.ctlSnmpV1V2.Location = New System.Drawing.Point(8, 100)
            Me.ctlSnmpV1V2.Name = "ctlSnmpV1V2"
            Me.ctlSnmpV1V2.Size = New System.Drawing.Size(228, 76)
            Me.ctlSnmpV1V2.TabIndex = 1
            Me.ctlSnmpV1V2.TitleText = "SNMP V1/V2c (IP)を有効にする"
            '
            'ctlSnmpEnable
            '
            Me.ctlSnmpEnable.HelpText = "SNMP設定の有効・無効を設定します。"
            Me.ctlSnmpEnable.Location = New System.Drawing.Point(8, 20)
            Me.ctlSnmpEnable.Name = "ctlSnmpEnable"
            Me.ctlSnmpEnable.Size = New System.Drawing.Size(228, 76)
            Me.ctlSnmpEnable.TabIndex = 0
            Me.ctlSnmpEnable.TitleText = "SNMPを設定する"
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
            'MfpSnmpSetting
            '
            Me.Controls.Add(Me.pnlDetail)
            Me.Controls.Add(Me.Splitter1)
            Me.Controls.Add(Me.lstSetting)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Controls.Add(Me.pnlLeft)
            Me.Controls.Add(Me.pnlRight)
            Me.Controls.Add(Me.pnlMode)
            Me.Name = "MfpSnmpSetting"
            Me.Size = New System.Drawing.Size(1024, 768)
            Me.pnlMode.ResumeLayout(False)
            Me.pnlDetail.ResumeLayout(False)
            Me.grpSetting.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
    End Class
End Namespace
