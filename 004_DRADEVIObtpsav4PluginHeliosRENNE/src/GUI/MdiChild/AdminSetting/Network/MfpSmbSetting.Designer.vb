Namespace GUI.MdiChild.AdminSetting.Network
    Partial Class MfpSmbSetting
#Region "Windows フォーム デザイナで必要です。"

        ''' <summary>
        ''' Dispose
        ''' </summary>
        ''' <param name="disposing"></param>
        ''' <remarks></remarks>
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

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
        Friend WithEvents ctlPrintFunctionEnable As UserControl.UCtlAdminCheck
        Friend WithEvents ctlNetBiosName As UserControl.UCtlAdminText
        Friend WithEvents ctlPrintServiceName As UserControl.UCtlAdminText
        Friend WithEvents ctlWorkGroup As UserControl.UCtlAdminText
        Friend WithEvents ctlWinsEnable As UserControl.UCtlAdminCheck
        Friend WithEvents ctlPrimaryWinsServerIpAddress As UserControl.UCtlAdminText
        Friend WithEvents ctlSecondaryWinsServerIpAddress As UserControl.UCtlAdminText
        Friend WithEvents ctlSmbSendingEnable As UserControl.UCtlAdminCheck
        Friend WithEvents ctlNtlmUserAuth As UserControl.UCtlAdminCheck
        Friend WithEvents ctlNtlmSetting As UserControl.UCtlAdminCombo
        Friend WithEvents ctlWinsAutoObtainSetting As UserControl.UCtlAdminCheck
        Friend WithEvents ctlDirectHosting As UserControl.UCtlAdminCheck
        Friend WithEvents ctlDfsSetting As UserControl.UCtlAdminCheck
        Friend WithEvents ctlDefaultDomainName As UserControl.UCtlAdminText
        Friend WithEvents ctlAuthInfoRegister As UserControl.UCtlAdminCheck
        Friend WithEvents ctlAuthInfoQuotation As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSmbServerEnable As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSmbFileSharing As UserControl.UCtlAdminCheck
        Friend WithEvents ctlSmbProtocol As UserControl.UCtlAdminCombo
        Friend WithEvents ctlWinsNodeTypeSetting As UserControl.UCtlAdminCombo
        Friend WithEvents ctlClientSmbMsgSigningSetting As UserControl.UCtlAdminCombo
        Friend WithEvents ctlServerSmbMsgSigningSetting As UserControl.UCtlAdminCombo
        Friend WithEvents ctlSmbBrowsing As UserControl.UCtlAdminCheck

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlLeft = New System.Windows.Forms.Panel()
            Me.pnlMode = New System.Windows.Forms.Panel()
            Me.lblName = New System.Windows.Forms.Label()
            Me.pnlDetail = New System.Windows.Forms.Panel()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.ctlSmbProtocol = New UserControl.UCtlAdminCombo()
            Me.ctlSmbFileSharing = New UserControl.UCtlAdminCheck()
            Me.ctlSmbServerEnable = New UserControl.UCtlAdminCheck()
            Me.ctlDefaultDomainName = New UserControl.UCtlAdminText()
            Me.ctlAuthInfoRegister = New UserControl.UCtlAdminCheck()
            Me.ctlAuthInfoQuotation = New UserControl.UCtlAdminCheck()
            Me.ctlDfsSetting = New UserControl.UCtlAdminCheck()
            Me.ctlWinsNodeTypeSetting = New UserControl.UCtlAdminCombo()
            Me.ctlDirectHosting = New UserControl.UCtlAdminCheck()
            Me.ctlWinsAutoObtainSetting = New UserControl.UCtlAdminCheck()
            Me.ctlNtlmSetting = New UserControl.UCtlAdminCombo()
            Me.ctlNtlmUserAuth = New UserControl.UCtlAdminCheck()
            Me.ctlSmbSendingEnable = New UserControl.UCtlAdminCheck()
            Me.ctlSecondaryWinsServerIpAddress = New UserControl.UCtlAdminText()
            Me.ctlPrimaryWinsServerIpAddress = New UserControl.UCtlAdminText()
            Me.ctlWinsEnable = New UserControl.UCtlAdminCheck()
            Me.ctlWorkGroup = New UserControl.UCtlAdminText()
            Me.ctlPrintServiceName = New UserControl.UCtlAdminText()
            Me.ctlNetBiosName = New UserControl.UCtlAdminText()
            Me.ctlPrintFunctionEnable = New UserControl.UCtlAdminCheck()
            Me.ctlClientSmbMsgSigningSetting = New UserControl.UCtlAdminCombo()
            Me.ctlServerSmbMsgSigningSetting = New UserControl.UCtlAdminCombo()
            Me.ctlSmbBrowsing = New UserControl.UCtlAdminCheck()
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
            Me.pnlLeft.Size = New System.Drawing.Size(12, 684)
            Me.pnlLeft.TabIndex = 9
            '
            'pnlMode
            '
            Me.pnlMode.Controls.Add(Me.lblName)
            Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
            Me.pnlMode.Location = New System.Drawing.Point(0, 0)
            Me.pnlMode.Name = "pnlMode"
            Me.pnlMode.Size = New System.Drawing.Size(804, 32)
            Me.pnlMode.TabIndex = 8
            '
            'lblName
            '
            Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblName.Location = New System.Drawing.Point(4, 8)
            Me.lblName.Name = "lblName"
            Me.lblName.Size = New System.Drawing.Size(795, 20)
            Me.lblName.TabIndex = 0
            Me.lblName.Text = "SMB設定"
            Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'pnlDetail
            '
            Me.pnlDetail.Controls.Add(Me.grpSetting)
            Me.pnlDetail.Controls.Add(Me.lblDetail)
            Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
            Me.pnlDetail.Name = "pnlDetail"
            Me.pnlDetail.Size = New System.Drawing.Size(780, 492)
            Me.pnlDetail.TabIndex = 14
            '
            'grpSetting
            '
            Me.grpSetting.Controls.Add(Me.ctlSmbProtocol)
            Me.grpSetting.Controls.Add(Me.ctlSmbFileSharing)
            Me.grpSetting.Controls.Add(Me.ctlSmbServerEnable)
            Me.grpSetting.Controls.Add(Me.ctlDefaultDomainName)
            Me.grpSetting.Controls.Add(Me.ctlAuthInfoRegister)
            Me.grpSetting.Controls.Add(Me.ctlAuthInfoQuotation)
            Me.grpSetting.Controls.Add(Me.ctlDfsSetting)
            Me.grpSetting.Controls.Add(Me.ctlWinsNodeTypeSetting)
            Me.grpSetting.Controls.Add(Me.ctlDirectHosting)
            Me.grpSetting.Controls.Add(Me.ctlWinsAutoObtainSetting)
            Me.grpSetting.Controls.Add(Me.ctlNtlmSetting)
            Me.grpSetting.Controls.Add(Me.ctlNtlmUserAuth)
            Me.grpSetting.Controls.Add(Me.ctlSmbSendingEnable)
            Me.grpSetting.Controls.Add(Me.ctlSecondaryWinsServerIpAddress)
            Me.grpSetting.Controls.Add(Me.ctlPrimaryWinsServerIpAddress)
            Me.grpSetting.Controls.Add(Me.ctlWinsEnable)
            Me.grpSetting.Controls.Add(Me.ctlWorkGroup)
            Me.grpSetting.Controls.Add(Me.ctlPrintServiceName)
            Me.grpSetting.Controls.Add(Me.ctlNetBiosName)
            Me.grpSetting.Controls.Add(Me.ctlPrintFunctionEnable)
            Me.grpSetting.Controls.Add(Me.ctlClientSmbMsgSigningSetting)
            Me.grpSetting.Controls.Add(Me.ctlServerSmbMsgSigningSetting)
            Me.grpSetting.Controls.Add(Me.ctlSmbBrowsing)
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grpSetting.Location = New System.Drawing.Point(0, 20)
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Size = New System.Drawing.Size(780, 472)
            Me.grpSetting.TabIndex = 6
            Me.grpSetting.TabStop = False
            '
            'ctlSmbProtocol
            '
            Me.ctlSmbProtocol.HelpText = "選択します。"
            Me.ctlSmbProtocol.Location = New System.Drawing.Point(403, 187)
            Me.ctlSmbProtocol.Name = "ctlSmbProtocol"
            Me.ctlSmbProtocol.Size = New System.Drawing.Size(202, 119)
            Me.ctlSmbProtocol.TabIndex = 20
            Me.ctlSmbProtocol.TitleText = "SMB認証プロトコル"
            '
            'ctlSmbFileSharing
            '
            Me.ctlSmbFileSharing.HelpText = ""
            Me.ctlSmbFileSharing.Location = New System.Drawing.Point(223, 190)
            Me.ctlSmbFileSharing.Name = "ctlSmbFileSharing"
            Me.ctlSmbFileSharing.Size = New System.Drawing.Size(174, 92)
            Me.ctlSmbFileSharing.TabIndex = 19
            Me.ctlSmbFileSharing.TitleText = "SMBファイル共有を有効にする"
            '
            'ctlSmbServerEnable
            '
            Me.ctlSmbServerEnable.HelpText = ""
            Me.ctlSmbServerEnable.Location = New System.Drawing.Point(47, 190)
            Me.ctlSmbServerEnable.Name = "ctlSmbServerEnable"
            Me.ctlSmbServerEnable.Size = New System.Drawing.Size(170, 92)
            Me.ctlSmbServerEnable.TabIndex = 18
            Me.ctlSmbServerEnable.TitleText = "SMBサーバー設定を有効にする"
            '
            'ctlDefaultDomainName
            '
            Me.ctlDefaultDomainName.HelpText = "デフォルトドメイン名を入力してください。先頭に「*」は使用できません。"
            Me.ctlDefaultDomainName.Location = New System.Drawing.Point(534, 194)
            Me.ctlDefaultDomainName.Name = "ctlDefaultDomainName"
            Me.ctlDefaultDomainName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlDefaultDomainName.Size = New System.Drawing.Size(240, 112)
            Me.ctlDefaultDomainName.TabIndex = 17
            Me.ctlDefaultDomainName.TitleText = "デフォルトドメイン名 "
            '
            'ctlAuthInfoRegister
            '
            Me.ctlAuthInfoRegister.HelpText = "認証情報の登録を可能とする・拒否するを設定します。"
            Me.ctlAuthInfoRegister.Location = New System.Drawing.Point(534, 106)
            Me.ctlAuthInfoRegister.Name = "ctlAuthInfoRegister"
            Me.ctlAuthInfoRegister.Size = New System.Drawing.Size(240, 88)
            Me.ctlAuthInfoRegister.TabIndex = 16
            Me.ctlAuthInfoRegister.TitleText = "認証情報登録可否設定"
            '
            'ctlAuthInfoQuotation
            '
            Me.ctlAuthInfoQuotation.HelpText = "認証情報の引用をする・しないを設定します。"
            Me.ctlAuthInfoQuotation.Location = New System.Drawing.Point(534, 18)
            Me.ctlAuthInfoQuotation.Name = "ctlAuthInfoQuotation"
            Me.ctlAuthInfoQuotation.Size = New System.Drawing.Size(240, 88)
            Me.ctlAuthInfoQuotation.TabIndex = 15
            Me.ctlAuthInfoQuotation.TitleText = "認証情報引用設定"
            '
            'ctlDfsSetting
            '
            Me.ctlDfsSetting.HelpText = ""
            Me.ctlDfsSetting.Location = New System.Drawing.Point(3, 15)
            Me.ctlDfsSetting.Name = "ctlDfsSetting"
            Me.ctlDfsSetting.Size = New System.Drawing.Size(214, 38)
            Me.ctlDfsSetting.TabIndex = 14
            Me.ctlDfsSetting.TitleText = "DFS設定を有効にする(&B)"
            '
            'ctlWinsNodeTypeSetting
            '
            Me.ctlWinsNodeTypeSetting.HelpText = "WINSサーバのノードタイプを指定します。"
            Me.ctlWinsNodeTypeSetting.Location = New System.Drawing.Point(488, 400)
            Me.ctlWinsNodeTypeSetting.Name = "ctlWinsNodeTypeSetting"
            Me.ctlWinsNodeTypeSetting.Size = New System.Drawing.Size(192, 64)
            Me.ctlWinsNodeTypeSetting.TabIndex = 13
            Me.ctlWinsNodeTypeSetting.TitleText = "WINSサーバ ノードタイプ設定"
            '
            'ctlDirectHosting
            '
            Me.ctlDirectHosting.HelpText = "Direct Hostingを使用するかどうかの設定を行います。"
            Me.ctlDirectHosting.Location = New System.Drawing.Point(488, 312)
            Me.ctlDirectHosting.Name = "ctlDirectHosting"
            Me.ctlDirectHosting.Size = New System.Drawing.Size(224, 88)
            Me.ctlDirectHosting.TabIndex = 12
            Me.ctlDirectHosting.TitleText = "Direct Hostingを使用する"
            Me.ctlDirectHosting.chkData_Acs.Enabled = False
            '
            'ctlWinsAutoObtainSetting
            '
            Me.ctlWinsAutoObtainSetting.HelpText = "WINSサーバの設定を自動的に取得するかどうかを設定します。"
            Me.ctlWinsAutoObtainSetting.Location = New System.Drawing.Point(248, 108)
            Me.ctlWinsAutoObtainSetting.Name = "ctlWinsAutoObtainSetting"
            Me.ctlWinsAutoObtainSetting.Size = New System.Drawing.Size(240, 112)
            Me.ctlWinsAutoObtainSetting.TabIndex = 11
            Me.ctlWinsAutoObtainSetting.TitleText = "WINS自動取得設定"
            '
            'ctlNtlmSetting
            '
            Me.ctlNtlmSetting.HelpText = "ユーザ認証（NTLM)に使用するNTLMのバージョンを指定します。"
            Me.ctlNtlmSetting.Location = New System.Drawing.Point(492, 200)
            Me.ctlNtlmSetting.Name = "ctlNtlmSetting"
            Me.ctlNtlmSetting.Size = New System.Drawing.Size(240, 112)
            Me.ctlNtlmSetting.TabIndex = 10
            Me.ctlNtlmSetting.TitleText = "NTLM設定"
            '
            'ctlNtlmUserAuth
            '
            Me.ctlNtlmUserAuth.HelpText = "SMB送信機能にユーザ認証機能を使用するかどうかを指定します。"
            Me.ctlNtlmUserAuth.Location = New System.Drawing.Point(492, 108)
            Me.ctlNtlmUserAuth.Name = "ctlNtlmUserAuth"
            Me.ctlNtlmUserAuth.Size = New System.Drawing.Size(240, 88)
            Me.ctlNtlmUserAuth.TabIndex = 9
            Me.ctlNtlmUserAuth.TitleText = "ユーザ認証（NTLM）"
            '
            'ctlSmbSendingEnable
            '
            Me.ctlSmbSendingEnable.HelpText = "SMB送信設定の有効・無効を設定します。"
            Me.ctlSmbSendingEnable.Location = New System.Drawing.Point(492, 16)
            Me.ctlSmbSendingEnable.Name = "ctlSmbSendingEnable"
            Me.ctlSmbSendingEnable.Size = New System.Drawing.Size(240, 88)
            Me.ctlSmbSendingEnable.TabIndex = 8
            Me.ctlSmbSendingEnable.TitleText = "SMB送信設定"
            '
            'ctlSecondaryWinsServerIpAddress
            '
            Me.ctlSecondaryWinsServerIpAddress.HelpText = "Secondary WINSサーバアドレスを入力してください。"
            Me.ctlSecondaryWinsServerIpAddress.Location = New System.Drawing.Point(248, 340)
            Me.ctlSecondaryWinsServerIpAddress.Name = "ctlSecondaryWinsServerIpAddress"
            Me.ctlSecondaryWinsServerIpAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlSecondaryWinsServerIpAddress.Size = New System.Drawing.Size(240, 112)
            Me.ctlSecondaryWinsServerIpAddress.TabIndex = 7
            Me.ctlSecondaryWinsServerIpAddress.TitleText = "Secondary WINSサーバアドレス"
            '
            'ctlPrimaryWinsServerIpAddress
            '
            Me.ctlPrimaryWinsServerIpAddress.HelpText = "Primary WINSサーバアドレスを入力してください。"
            Me.ctlPrimaryWinsServerIpAddress.Location = New System.Drawing.Point(248, 224)
            Me.ctlPrimaryWinsServerIpAddress.Name = "ctlPrimaryWinsServerIpAddress"
            Me.ctlPrimaryWinsServerIpAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlPrimaryWinsServerIpAddress.Size = New System.Drawing.Size(240, 112)
            Me.ctlPrimaryWinsServerIpAddress.TabIndex = 6
            Me.ctlPrimaryWinsServerIpAddress.TitleText = "Primary WINSサーバアドレス"
            '
            'ctlWinsEnable
            '
            Me.ctlWinsEnable.HelpText = "WINS設定の有効・無効を設定します。"
            Me.ctlWinsEnable.Location = New System.Drawing.Point(248, 16)
            Me.ctlWinsEnable.Name = "ctlWinsEnable"
            Me.ctlWinsEnable.Size = New System.Drawing.Size(240, 88)
            Me.ctlWinsEnable.TabIndex = 4
            Me.ctlWinsEnable.TitleText = "WINS設定"
            '
            'ctlWorkGroup
            '
            Me.ctlWorkGroup.HelpText = "ワークグループを入力してください。(半角15文字以内）"
            Me.ctlWorkGroup.Location = New System.Drawing.Point(4, 340)
            Me.ctlWorkGroup.Name = "ctlWorkGroup"
            Me.ctlWorkGroup.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlWorkGroup.Size = New System.Drawing.Size(240, 112)
            Me.ctlWorkGroup.TabIndex = 3
            Me.ctlWorkGroup.TitleText = "ワークグループ"
            '
            'ctlPrintServiceName
            '
            Me.ctlPrintServiceName.HelpText = "プリンタの説明（コメント）を入力してください。（半角12文字以内）"
            Me.ctlPrintServiceName.Location = New System.Drawing.Point(4, 224)
            Me.ctlPrintServiceName.Name = "ctlPrintServiceName"
            Me.ctlPrintServiceName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlPrintServiceName.Size = New System.Drawing.Size(240, 112)
            Me.ctlPrintServiceName.TabIndex = 2
            Me.ctlPrintServiceName.TitleText = "プリントサービス名"
            '
            'ctlNetBiosName
            '
            Me.ctlNetBiosName.HelpText = "SMBで使う装置名を入力してください。"
            Me.ctlNetBiosName.Location = New System.Drawing.Point(4, 108)
            Me.ctlNetBiosName.Name = "ctlNetBiosName"
            Me.ctlNetBiosName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlNetBiosName.Size = New System.Drawing.Size(240, 112)
            Me.ctlNetBiosName.TabIndex = 1
            Me.ctlNetBiosName.TitleText = "NetBIOS名"
            '
            'ctlPrintFunctionEnable
            '
            Me.ctlPrintFunctionEnable.HelpText = "SMBでの印刷の有効・無効を設定します。"
            Me.ctlPrintFunctionEnable.Location = New System.Drawing.Point(4, 16)
            Me.ctlPrintFunctionEnable.Name = "ctlPrintFunctionEnable"
            Me.ctlPrintFunctionEnable.Size = New System.Drawing.Size(240, 88)
            Me.ctlPrintFunctionEnable.TabIndex = 0
            Me.ctlPrintFunctionEnable.TitleText = "プリント設定"
            '
            'ctlClientSmbMsgSigningSetting
            '
            Me.ctlClientSmbMsgSigningSetting.HelpText = "SMB署名設定"
            Me.ctlClientSmbMsgSigningSetting.Location = New System.Drawing.Point(488, 400)
            Me.ctlClientSmbMsgSigningSetting.Name = "ctlClientSmbMsgSigningSetting"
            Me.ctlClientSmbMsgSigningSetting.Size = New System.Drawing.Size(192, 64)
            Me.ctlClientSmbMsgSigningSetting.TabIndex = 13
            Me.ctlClientSmbMsgSigningSetting.TitleText = "SMB署名設定を選択します。"
            '
            'ctlServerSmbMsgSigningSetting
            '
            Me.ctlServerSmbMsgSigningSetting.HelpText = "SMB署名設定"
            Me.ctlServerSmbMsgSigningSetting.Location = New System.Drawing.Point(488, 400)
            Me.ctlServerSmbMsgSigningSetting.Name = "ctlServerSmbMsgSigningSetting"
            Me.ctlServerSmbMsgSigningSetting.Size = New System.Drawing.Size(192, 64)
            Me.ctlServerSmbMsgSigningSetting.TabIndex = 13
            Me.ctlServerSmbMsgSigningSetting.TitleText = "SMB署名設定を選択します。"
            '
            'ctlSmbBrowsing
            '
            Me.ctlSmbBrowsing.HelpText = "SMBブラウジング設定のサブフォルダ検索の有効・無効を設定します。"
            Me.ctlSmbBrowsing.Location = New System.Drawing.Point(534, 106)
            Me.ctlSmbBrowsing.Name = "ctlSmbBrowsing"
            Me.ctlSmbBrowsing.Size = New System.Drawing.Size(240, 88)
            Me.ctlSmbBrowsing.TabIndex = 16
            Me.ctlSmbBrowsing.TitleText = "サブフォルダ検索を有効にする"
            '
            'lblDetail
            '
            Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
            Me.lblDetail.Location = New System.Drawing.Point(0, 0)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Size = New System.Drawing.Size(780, 20)
            Me.lblDetail.TabIndex = 5
            Me.lblDetail.Text = "設定"
            Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            '
            'Splitter1
            '
            Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Splitter1.Location = New System.Drawing.Point(12, 220)
            Me.Splitter1.Name = "Splitter1"
            Me.Splitter1.Size = New System.Drawing.Size(780, 4)
            Me.Splitter1.TabIndex = 13
            Me.Splitter1.TabStop = False
            '
            'lstSetting
            '
            Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
            Me.lstSetting.Location = New System.Drawing.Point(12, 52)
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Size = New System.Drawing.Size(780, 168)
            Me.lstSetting.TabIndex = 12
            Me.lstSetting.UseCompatibleStateImageBehavior = False
            '
            'pnlRight
            '
            Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
            Me.pnlRight.Location = New System.Drawing.Point(792, 32)
            Me.pnlRight.Name = "pnlRight"
            Me.pnlRight.Size = New System.Drawing.Size(12, 684)
            Me.pnlRight.TabIndex = 10
            '
            'lblTitle_Acs
            '
            Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
            Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
            Me.lblTitle_Acs.Name = "lblTitle_Acs"
            Me.lblTitle_Acs.Size = New System.Drawing.Size(780, 20)
            Me.lblTitle_Acs.TabIndex = 11
            Me.lblTitle_Acs.Text = "設定リスト"
            Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'MfpSmbSetting
            '
            Me.Controls.Add(Me.pnlDetail)
            Me.Controls.Add(Me.Splitter1)
            Me.Controls.Add(Me.lstSetting)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Controls.Add(Me.pnlLeft)
            Me.Controls.Add(Me.pnlRight)
            Me.Controls.Add(Me.pnlMode)
            Me.Name = "MfpSmbSetting"
            Me.Size = New System.Drawing.Size(804, 716)
            Me.pnlMode.ResumeLayout(False)
            Me.pnlDetail.ResumeLayout(False)
            Me.grpSetting.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

#End Region

    End Class
End Namespace
