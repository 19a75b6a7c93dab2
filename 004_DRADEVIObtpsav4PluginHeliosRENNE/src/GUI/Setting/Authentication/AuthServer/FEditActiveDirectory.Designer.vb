' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.AuthServer
Partial Class FEditActiveDirectory
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso IsNothing(components) = False Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.grpInfo = New System.Windows.Forms.GroupBox()
        Me.txtActiveDirectoryDCHostName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtActiveDirectorySiteName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.rdoActiveDirectorySRVReordFalse_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoActiveDirectorySRVReordTrue_Acs = New System.Windows.Forms.RadioButton()
        Me.lblActiveDirectoryDCHostName_Acs = New System.Windows.Forms.Label()
        Me.lblActiveDirectorySiteName_Acs = New System.Windows.Forms.Label()
        Me.lblActiveDirectorySRVReord_Acs = New System.Windows.Forms.Label()
        Me.txtTimeout = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblTimeout_Acs = New System.Windows.Forms.Label()
        Me.txtDomain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblDomain_Acs = New System.Windows.Forms.Label()
        Me.pnlSPNEGOAuthServerNameChange = New System.Windows.Forms.Panel()
        Me.lblSPNEGOAuthServerName_Acs = New System.Windows.Forms.Label()
        Me.txtSPNEGOAuthServerName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblSPNEGOAuthServerNameChange_Acs = New System.Windows.Forms.Label()
        Me.rdoSPNEGOAuthServerNameChangeTrue_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoSPNEGOAuthServerNameChangeFalse_Acs = New System.Windows.Forms.RadioButton()
        Me.hlpHelp = New System.Windows.Forms.HelpProvider()
        Me.ttlToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlButtons.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.grpInfo.SuspendLayout()
        Me.pnlSPNEGOAuthServerNameChange.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.lblNecessary)
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 311)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 52)
        Me.pnlButtons.TabIndex = 1
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(108, 13)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(116, 30)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "必須:*"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(236, 13)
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
        Me.lnkHelp.Location = New System.Drawing.Point(12, 13)
        Me.lnkHelp.Name = "lnkHelp"
        Me.hlpHelp.SetShowHelp(Me.lnkHelp, False)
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
        Me.btnCancel.Location = New System.Drawing.Point(352, 13)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 28)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.grpInfo)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(472, 311)
        Me.pnlMain.TabIndex = 0
        '
        'grpInfo
        '
        Me.grpInfo.Controls.Add(Me.lblSPNEGOAuthServerName_Acs)
        Me.grpInfo.Controls.Add(Me.txtSPNEGOAuthServerName)
        Me.grpInfo.Controls.Add(Me.txtActiveDirectoryDCHostName)
        Me.grpInfo.Controls.Add(Me.txtActiveDirectorySiteName)
        Me.grpInfo.Controls.Add(Me.rdoActiveDirectorySRVReordFalse_Acs)
        Me.grpInfo.Controls.Add(Me.rdoActiveDirectorySRVReordTrue_Acs)
        Me.grpInfo.Controls.Add(Me.lblActiveDirectoryDCHostName_Acs)
        Me.grpInfo.Controls.Add(Me.lblActiveDirectorySiteName_Acs)
        Me.grpInfo.Controls.Add(Me.lblActiveDirectorySRVReord_Acs)
        Me.grpInfo.Controls.Add(Me.txtTimeout)
        Me.grpInfo.Controls.Add(Me.lblTimeout_Acs)
        Me.grpInfo.Controls.Add(Me.txtDomain)
        Me.grpInfo.Controls.Add(Me.lblDomain_Acs)
        Me.grpInfo.Controls.Add(Me.pnlSPNEGOAuthServerNameChange)
        Me.grpInfo.Location = New System.Drawing.Point(14, 20)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(448, 285)
        Me.grpInfo.TabIndex = 4
        Me.grpInfo.TabStop = False
        Me.grpInfo.Text = "Active Directory設定"
        '
        'txtActiveDirectoryDCHostName
        '
        Me.txtActiveDirectoryDCHostName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtActiveDirectoryDCHostName.Location = New System.Drawing.Point(156, 157)
        Me.txtActiveDirectoryDCHostName.MaxLength = 32767
        Me.txtActiveDirectoryDCHostName.Name = "txtActiveDirectoryDCHostName"
        Me.txtActiveDirectoryDCHostName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtActiveDirectoryDCHostName.Size = New System.Drawing.Size(280, 22)
        Me.txtActiveDirectoryDCHostName.SupplementText = "Label1"
        Me.txtActiveDirectoryDCHostName.TabIndex = 10
        Me.txtActiveDirectoryDCHostName.TextReadOnly = False
        '
        'txtActiveDirectorySiteName
        '
        Me.txtActiveDirectorySiteName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtActiveDirectorySiteName.Location = New System.Drawing.Point(156, 127)
        Me.txtActiveDirectorySiteName.MaxLength = 32767
        Me.txtActiveDirectorySiteName.Name = "txtActiveDirectorySiteName"
        Me.txtActiveDirectorySiteName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtActiveDirectorySiteName.Size = New System.Drawing.Size(280, 22)
        Me.txtActiveDirectorySiteName.SupplementText = "Label1"
        Me.txtActiveDirectorySiteName.TabIndex = 8
        Me.txtActiveDirectorySiteName.TextReadOnly = False
        '
        'rdoActiveDirectorySRVReordFalse_Acs
        '
        Me.rdoActiveDirectorySRVReordFalse_Acs.Location = New System.Drawing.Point(279, 91)
        Me.rdoActiveDirectorySRVReordFalse_Acs.Name = "rdoActiveDirectorySRVReordFalse_Acs"
        Me.rdoActiveDirectorySRVReordFalse_Acs.Size = New System.Drawing.Size(128, 19)
        Me.rdoActiveDirectorySRVReordFalse_Acs.TabIndex = 6
        Me.rdoActiveDirectorySRVReordFalse_Acs.Text = "不可"
        '
        'rdoActiveDirectorySRVReordTrue_Acs
        '
        Me.rdoActiveDirectorySRVReordTrue_Acs.Location = New System.Drawing.Point(156, 91)
        Me.rdoActiveDirectorySRVReordTrue_Acs.Name = "rdoActiveDirectorySRVReordTrue_Acs"
        Me.rdoActiveDirectorySRVReordTrue_Acs.Size = New System.Drawing.Size(117, 19)
        Me.rdoActiveDirectorySRVReordTrue_Acs.TabIndex = 5
        Me.rdoActiveDirectorySRVReordTrue_Acs.Text = "許可"
        '
        'lblActiveDirectoryDCHostName_Acs
        '
        Me.lblActiveDirectoryDCHostName_Acs.Location = New System.Drawing.Point(10, 160)
        Me.lblActiveDirectoryDCHostName_Acs.Name = "lblActiveDirectoryDCHostName_Acs"
        Me.lblActiveDirectoryDCHostName_Acs.Size = New System.Drawing.Size(142, 19)
        Me.lblActiveDirectoryDCHostName_Acs.TabIndex = 9
        Me.lblActiveDirectoryDCHostName_Acs.Text = "DCホスト名:"
        '
        'lblActiveDirectorySiteName_Acs
        '
        Me.lblActiveDirectorySiteName_Acs.Location = New System.Drawing.Point(10, 130)
        Me.lblActiveDirectorySiteName_Acs.Name = "lblActiveDirectorySiteName_Acs"
        Me.lblActiveDirectorySiteName_Acs.Size = New System.Drawing.Size(142, 19)
        Me.lblActiveDirectorySiteName_Acs.TabIndex = 7
        Me.lblActiveDirectorySiteName_Acs.Text = "サイト名:"
        '
        'lblActiveDirectorySRVReord_Acs
        '
        Me.lblActiveDirectorySRVReord_Acs.Location = New System.Drawing.Point(10, 91)
        Me.lblActiveDirectorySRVReord_Acs.Name = "lblActiveDirectorySRVReord_Acs"
        Me.lblActiveDirectorySRVReord_Acs.Size = New System.Drawing.Size(142, 30)
        Me.lblActiveDirectorySRVReord_Acs.TabIndex = 4
        Me.lblActiveDirectorySRVReord_Acs.Text = "サイト名、DCホスト名指定:"
        '
        'txtTimeout
        '
        Me.txtTimeout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimeout.Location = New System.Drawing.Point(156, 54)
        Me.txtTimeout.MaxLength = 32767
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTimeout.Size = New System.Drawing.Size(280, 22)
        Me.txtTimeout.SupplementText = "Label1"
        Me.txtTimeout.TabIndex = 3
        Me.txtTimeout.TextReadOnly = False
        '
        'lblTimeout_Acs
        '
        Me.lblTimeout_Acs.Location = New System.Drawing.Point(10, 57)
        Me.lblTimeout_Acs.Name = "lblTimeout_Acs"
        Me.lblTimeout_Acs.Size = New System.Drawing.Size(142, 29)
        Me.lblTimeout_Acs.TabIndex = 2
        Me.lblTimeout_Acs.Text = "タイムアウト時間:"
        '
        'txtDomain
        '
        Me.txtDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDomain.Location = New System.Drawing.Point(156, 23)
        Me.txtDomain.MaxLength = 32767
        Me.txtDomain.Name = "txtDomain"
        Me.txtDomain.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDomain.Size = New System.Drawing.Size(280, 21)
        Me.txtDomain.SupplementText = "Label1"
        Me.txtDomain.TabIndex = 1
        Me.txtDomain.TextReadOnly = False
        '
        'lblDomain_Acs
        '
        Me.lblDomain_Acs.Location = New System.Drawing.Point(10, 23)
        Me.lblDomain_Acs.Name = "lblDomain_Acs"
        Me.lblDomain_Acs.Size = New System.Drawing.Size(142, 21)
        Me.lblDomain_Acs.TabIndex = 0
        Me.lblDomain_Acs.Text = "ドメイン名:"
        Me.lblDomain_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSPNEGOAuthServerNameChange
        '
        Me.pnlSPNEGOAuthServerNameChange.Controls.Add(Me.rdoSPNEGOAuthServerNameChangeTrue_Acs)
        Me.pnlSPNEGOAuthServerNameChange.Controls.Add(Me.lblSPNEGOAuthServerNameChange_Acs)
        Me.pnlSPNEGOAuthServerNameChange.Controls.Add(Me.rdoSPNEGOAuthServerNameChangeFalse_Acs)
        Me.pnlSPNEGOAuthServerNameChange.Location = New System.Drawing.Point(7, 192)
        Me.pnlSPNEGOAuthServerNameChange.Name = "pnlSPNEGOAuthServerNameChange"
        Me.pnlSPNEGOAuthServerNameChange.Size = New System.Drawing.Size(389, 40)
        Me.pnlSPNEGOAuthServerNameChange.TabIndex = 14
        '
        'lblSPNEGOAuthServerName_Acs
        '
        Me.lblSPNEGOAuthServerName_Acs.Location = New System.Drawing.Point(8, 242)
        Me.lblSPNEGOAuthServerName_Acs.Name = "lblSPNEGOAuthServerName_Acs"
        Me.lblSPNEGOAuthServerName_Acs.Size = New System.Drawing.Size(142, 35)
        Me.lblSPNEGOAuthServerName_Acs.TabIndex = 15
        Me.lblSPNEGOAuthServerName_Acs.Text = "SPNEGO認証許可サーバーホスト名:"
        '
        'txtSPNEGOAuthServerName
        '
        Me.txtSPNEGOAuthServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSPNEGOAuthServerName.Location = New System.Drawing.Point(154, 242)
        Me.txtSPNEGOAuthServerName.MaxLength = 32767
        Me.txtSPNEGOAuthServerName.Name = "txtSPNEGOAuthServerName"
        Me.txtSPNEGOAuthServerName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSPNEGOAuthServerName.Size = New System.Drawing.Size(280, 22)
        Me.txtSPNEGOAuthServerName.SupplementText = "Label1"
        Me.txtSPNEGOAuthServerName.TabIndex = 16
        Me.txtSPNEGOAuthServerName.TextReadOnly = False
        '
        'lblSPNEGOAuthServerNameChange_Acs
        '
        Me.lblSPNEGOAuthServerNameChange_Acs.Location = New System.Drawing.Point(1, 7)
        Me.lblSPNEGOAuthServerNameChange_Acs.Name = "lblSPNEGOAuthServerNameChange_Acs"
        Me.lblSPNEGOAuthServerNameChange_Acs.Size = New System.Drawing.Size(142, 33)
        Me.lblSPNEGOAuthServerNameChange_Acs.TabIndex = 11
        Me.lblSPNEGOAuthServerNameChange_Acs.Text = "SPNEGO認証許可サーバー変更可否:"
        '
        'rdoSPNEGOAuthServerNameChangeTrue_Acs
        '
        Me.rdoSPNEGOAuthServerNameChangeTrue_Acs.Location = New System.Drawing.Point(149, 7)
        Me.rdoSPNEGOAuthServerNameChangeTrue_Acs.Name = "rdoSPNEGOAuthServerNameChangeTrue_Acs"
        Me.rdoSPNEGOAuthServerNameChangeTrue_Acs.Size = New System.Drawing.Size(117, 19)
        Me.rdoSPNEGOAuthServerNameChangeTrue_Acs.TabIndex = 12
        Me.rdoSPNEGOAuthServerNameChangeTrue_Acs.Text = "変更する"
        '
        'rdoSPNEGOAuthServerNameChangeFalse_Acs
        '
        Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.Location = New System.Drawing.Point(269, 7)
        Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.Name = "rdoSPNEGOAuthServerNameChangeFalse_Acs"
        Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.Size = New System.Drawing.Size(117, 19)
        Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.TabIndex = 13
        Me.rdoSPNEGOAuthServerNameChangeFalse_Acs.Text = "変更しない"
        '
        'hlpHelp
        '
        Me.hlpHelp.HelpNamespace = ""
        '
        'FEditActiveDirectory
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 363)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlButtons)
        Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#AD")
        Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FEditActiveDirectory"
        Me.hlpHelp.SetShowHelp(Me, True)
        Me.Text = "FEditActiveDirectory"
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.grpInfo.ResumeLayout(False)
        Me.pnlSPNEGOAuthServerNameChange.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents hlpHelp As System.Windows.Forms.HelpProvider
    Friend WithEvents ttlToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtDomain As GUI.UserComponent.PsaInputText
    Friend WithEvents lblDomain_Acs As System.Windows.Forms.Label
    Friend WithEvents txtTimeout As GUI.UserComponent.PsaInputText
    Friend WithEvents lblTimeout_Acs As System.Windows.Forms.Label
    Friend WithEvents lblActiveDirectoryDCHostName_Acs As System.Windows.Forms.Label
    Friend WithEvents lblActiveDirectorySiteName_Acs As System.Windows.Forms.Label
    Friend WithEvents lblActiveDirectorySRVReord_Acs As System.Windows.Forms.Label
    Friend WithEvents txtActiveDirectoryDCHostName As GUI.UserComponent.PsaInputText
    Friend WithEvents txtActiveDirectorySiteName As GUI.UserComponent.PsaInputText
    Friend WithEvents lblSPNEGOAuthServerNameChange_Acs As System.Windows.Forms.Label
    Friend WithEvents rdoSPNEGOAuthServerNameChangeFalse_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSPNEGOAuthServerNameChangeTrue_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents lblSPNEGOAuthServerName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSPNEGOAuthServerName As GUI.UserComponent.PsaInputText
    Friend WithEvents rdoActiveDirectorySRVReordFalse_Acs As System.Windows.Forms.RadioButton
    Private WithEvents pnlSPNEGOAuthServerNameChange As System.Windows.Forms.Panel
    Friend WithEvents rdoActiveDirectorySRVReordTrue_Acs As System.Windows.Forms.RadioButton

End Class
End Namespace
