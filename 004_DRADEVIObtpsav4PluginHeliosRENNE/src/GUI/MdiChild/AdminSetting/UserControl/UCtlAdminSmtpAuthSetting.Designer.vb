' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminSmtpAuthSetting
    Inherits System.Windows.Forms.UserControl

    'UserControl は、コンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminSmtpAuthSetting))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblUserName_Acs = New System.Windows.Forms.Label
        Me.lblPassword_Acs = New System.Windows.Forms.Label
        Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.chkEnablePassword_Acs = New System.Windows.Forms.CheckBox
        Me.cmbAuthenticationType = New System.Windows.Forms.ComboBox
        Me.lblFromAddressChange_Acs = New System.Windows.Forms.Label
        Me.cmbFromAddressChange = New System.Windows.Forms.ComboBox
        Me.lblAuthType_Acs = New System.Windows.Forms.Label
        Me.txtRealm = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblRealm_Acs = New System.Windows.Forms.Label
        Me.txtSmtpTime = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblSmtpTime_Acs = New System.Windows.Forms.Label
        Me.cmbUseUserAuthentication = New System.Windows.Forms.ComboBox
        Me.lblUseUserAuthentication_Acs = New System.Windows.Forms.Label
        Me.lblMailFromType_Acs = New System.Windows.Forms.Label
        Me.lblMailFromAddress_Acs = New System.Windows.Forms.Label
        Me.cmbMailFromType = New System.Windows.Forms.ComboBox
        Me.txtMailFromAddress = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblOAuthProviderType_Acs = New System.Windows.Forms.Label
        Me.cmbOAuthProviderType = New System.Windows.Forms.ComboBox
        Me.lblEnableTokenAutoDelete_Acs = New System.Windows.Forms.Label
        Me.cmbEnableTokenAutoDelete = New System.Windows.Forms.ComboBox
        Me.lblClientID_Acs = New System.Windows.Forms.Label
        Me.txtClientID = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblAuthorizationURLBase_Acs = New System.Windows.Forms.Label
        Me.txtAuthorizationURLBase = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblAccessTokenAcquisitionURL_Acs = New System.Windows.Forms.Label
        Me.txtAccessTokenAcquisitionURL = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblAccessScope_Acs = New System.Windows.Forms.Label
        Me.txtAccessScope = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 410)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(486, 77)
        Me.lblDetail.TabIndex = 41
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 410)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 40
        Me.pctInformation.TabStop = False
        '
        'lblUserName_Acs
        '
        Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 134)
        Me.lblUserName_Acs.Name = "lblUserName_Acs"
        Me.lblUserName_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblUserName_Acs.TabIndex = 10
        Me.lblUserName_Acs.Text = "Label1"
        Me.lblUserName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 186)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblPassword_Acs.TabIndex = 13
        Me.lblPassword_Acs.Text = "Label1"
        Me.lblPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(188, 134)
        Me.txtUserName.MaxLength = 32767
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUserName.Size = New System.Drawing.Size(338, 20)
        Me.txtUserName.SupplementText = "Label1"
        Me.txtUserName.TabIndex = 11
        Me.txtUserName.TextReadOnly = False
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(188, 186)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(338, 20)
        Me.txtPassword.SupplementText = "Label1"
        Me.txtPassword.TabIndex = 14
        Me.txtPassword.TextReadOnly = False
        '
        'chkEnablePassword_Acs
        '
        Me.chkEnablePassword_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnablePassword_Acs.Location = New System.Drawing.Point(16, 160)
        Me.chkEnablePassword_Acs.Name = "chkEnablePassword_Acs"
        Me.chkEnablePassword_Acs.Size = New System.Drawing.Size(510, 20)
        Me.chkEnablePassword_Acs.TabIndex = 12
        Me.chkEnablePassword_Acs.Text = "CheckBox1"
        '
        'cmbAuthenticationType
        '
        Me.cmbAuthenticationType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAuthenticationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAuthenticationType.Location = New System.Drawing.Point(188, 4)
        Me.cmbAuthenticationType.Name = "cmbAuthenticationType"
        Me.cmbAuthenticationType.Size = New System.Drawing.Size(338, 21)
        Me.cmbAuthenticationType.TabIndex = 1
        '
        'lblFromAddressChange_Acs
        '
        Me.lblFromAddressChange_Acs.Location = New System.Drawing.Point(16, 82)
        Me.lblFromAddressChange_Acs.Name = "lblFromAddressChange_Acs"
        Me.lblFromAddressChange_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblFromAddressChange_Acs.TabIndex = 6
        Me.lblFromAddressChange_Acs.Text = "Fromアドレス変更設定(&C):"
        Me.lblFromAddressChange_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbFromAddressChange
        '
        Me.cmbFromAddressChange.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFromAddressChange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFromAddressChange.Location = New System.Drawing.Point(188, 82)
        Me.cmbFromAddressChange.Name = "cmbFromAddressChange"
        Me.cmbFromAddressChange.Size = New System.Drawing.Size(338, 21)
        Me.cmbFromAddressChange.TabIndex = 7
        '
        'lblAuthType_Acs
        '
        Me.lblAuthType_Acs.Location = New System.Drawing.Point(16, 4)
        Me.lblAuthType_Acs.Name = "lblAuthType_Acs"
        Me.lblAuthType_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblAuthType_Acs.TabIndex = 0
        Me.lblAuthType_Acs.Text = "Label1"
        Me.lblAuthType_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRealm
        '
        Me.txtRealm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRealm.Location = New System.Drawing.Point(188, 212)
        Me.txtRealm.MaxLength = 32767
        Me.txtRealm.Name = "txtRealm"
        Me.txtRealm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRealm.Size = New System.Drawing.Size(338, 20)
        Me.txtRealm.SupplementText = "Label1"
        Me.txtRealm.TabIndex = 16
        Me.txtRealm.TextReadOnly = False
        '
        'lblRealm_Acs
        '
        Me.lblRealm_Acs.Location = New System.Drawing.Point(16, 212)
        Me.lblRealm_Acs.Name = "lblRealm_Acs"
        Me.lblRealm_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblRealm_Acs.TabIndex = 15
        Me.lblRealm_Acs.Text = "Label1"
        Me.lblRealm_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmtpTime
        '
        Me.txtSmtpTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSmtpTime.Location = New System.Drawing.Point(188, 56)
        Me.txtSmtpTime.MaxLength = 32767
        Me.txtSmtpTime.Name = "txtSmtpTime"
        Me.txtSmtpTime.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSmtpTime.Size = New System.Drawing.Size(338, 20)
        Me.txtSmtpTime.SupplementText = "Label1"
        Me.txtSmtpTime.TabIndex = 5
        Me.txtSmtpTime.TextReadOnly = False
        '
        'lblSmtpTime_Acs
        '
        Me.lblSmtpTime_Acs.Location = New System.Drawing.Point(16, 56)
        Me.lblSmtpTime_Acs.Name = "lblSmtpTime_Acs"
        Me.lblSmtpTime_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblSmtpTime_Acs.TabIndex = 4
        Me.lblSmtpTime_Acs.Text = "Label1"
        Me.lblSmtpTime_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbUseUserAuthentication
        '
        Me.cmbUseUserAuthentication.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUseUserAuthentication.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUseUserAuthentication.Location = New System.Drawing.Point(188, 30)
        Me.cmbUseUserAuthentication.Name = "cmbUseUserAuthentication"
        Me.cmbUseUserAuthentication.Size = New System.Drawing.Size(338, 21)
        Me.cmbUseUserAuthentication.TabIndex = 3
        '
        'lblUseUserAuthentication_Acs
        '
        Me.lblUseUserAuthentication_Acs.Location = New System.Drawing.Point(16, 30)
        Me.lblUseUserAuthentication_Acs.Name = "lblUseUserAuthentication_Acs"
        Me.lblUseUserAuthentication_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblUseUserAuthentication_Acs.TabIndex = 2
        Me.lblUseUserAuthentication_Acs.Text = "Label1"
        Me.lblUseUserAuthentication_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMailFromType_Acs
        '
        Me.lblMailFromType_Acs.Location = New System.Drawing.Point(16, 294)
        Me.lblMailFromType_Acs.Name = "lblMailFromType_Acs"
        Me.lblMailFromType_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblMailFromType_Acs.TabIndex = 17
        Me.lblMailFromType_Acs.Text = "Label1"
        Me.lblMailFromType_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMailFromAddress_Acs
        '
        Me.lblMailFromAddress_Acs.Location = New System.Drawing.Point(16, 108)
        Me.lblMailFromAddress_Acs.Name = "lblMailFromAddress_Acs"
        Me.lblMailFromAddress_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblMailFromAddress_Acs.TabIndex = 8
        Me.lblMailFromAddress_Acs.Text = "Label1"
        Me.lblMailFromAddress_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbMailFromType
        '
        Me.cmbMailFromType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMailFromType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMailFromType.Location = New System.Drawing.Point(188, 294)
        Me.cmbMailFromType.Name = "cmbMailFromType"
        Me.cmbMailFromType.Size = New System.Drawing.Size(338, 21)
        Me.cmbMailFromType.TabIndex = 18
        '
        'txtMailFromAddress
        '
        Me.txtMailFromAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMailFromAddress.Location = New System.Drawing.Point(188, 108)
        Me.txtMailFromAddress.MaxLength = 32767
        Me.txtMailFromAddress.Name = "txtMailFromAddress"
        Me.txtMailFromAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMailFromAddress.Size = New System.Drawing.Size(338, 20)
        Me.txtMailFromAddress.SupplementText = "Label1"
        Me.txtMailFromAddress.TabIndex = 9
        Me.txtMailFromAddress.TextReadOnly = False
        '
        'lblOAuthProviderType_Acs
        '
        Me.lblOAuthProviderType_Acs.Location = New System.Drawing.Point(16, 238)
        Me.lblOAuthProviderType_Acs.Name = "lblOAuthProviderType_Acs"
        Me.lblOAuthProviderType_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblOAuthProviderType_Acs.TabIndex = 19
        Me.lblOAuthProviderType_Acs.Text = "OAuth2.0プロバイダー"
        Me.lblOAuthProviderType_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbOAuthProviderType
        '
        Me.cmbOAuthProviderType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbOAuthProviderType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOAuthProviderType.Location = New System.Drawing.Point(188, 238)
        Me.cmbOAuthProviderType.Name = "cmbOAuthProviderType"
        Me.cmbOAuthProviderType.Size = New System.Drawing.Size(338, 21)
        Me.cmbOAuthProviderType.TabIndex = 20
        '
        'lblEnableTokenAutoDelete_Acs
        '
        Me.lblEnableTokenAutoDelete_Acs.Location = New System.Drawing.Point(16, 264)
        Me.lblEnableTokenAutoDelete_Acs.Name = "lblEnableTokenAutoDelete_Acs"
        Me.lblEnableTokenAutoDelete_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblEnableTokenAutoDelete_Acs.TabIndex = 21
        Me.lblEnableTokenAutoDelete_Acs.Text = "リフレッシュトークン（ユーザー）自動削除"
        Me.lblEnableTokenAutoDelete_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbEnableTokenAutoDelete
        '
        Me.cmbEnableTokenAutoDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbEnableTokenAutoDelete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableTokenAutoDelete.Location = New System.Drawing.Point(188, 264)
        Me.cmbEnableTokenAutoDelete.Name = "cmbEnableTokenAutoDelete"
        Me.cmbEnableTokenAutoDelete.Size = New System.Drawing.Size(338, 21)
        Me.cmbEnableTokenAutoDelete.TabIndex = 22
        '
        'lblClientID_Acs
        '
        Me.lblClientID_Acs.Location = New System.Drawing.Point(16, 290)
        Me.lblClientID_Acs.Name = "lblClientID_Acs"
        Me.lblClientID_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblClientID_Acs.TabIndex = 23
        Me.lblClientID_Acs.Text = "Label1"
        Me.lblClientID_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtClientID
        '
        Me.txtClientID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClientID.Location = New System.Drawing.Point(188, 290)
        Me.txtClientID.MaxLength = 32767
        Me.txtClientID.Name = "txtClientID"
        Me.txtClientID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtClientID.Size = New System.Drawing.Size(338, 20)
        Me.txtClientID.SupplementText = "Label1"
        Me.txtClientID.TabIndex = 24
        Me.txtClientID.TextReadOnly = False
        '
        'lblAuthorizationURLBase_Acs
        '
        Me.lblAuthorizationURLBase_Acs.Location = New System.Drawing.Point(16, 316)
        Me.lblAuthorizationURLBase_Acs.Name = "lblAuthorizationURLBase_Acs"
        Me.lblAuthorizationURLBase_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblAuthorizationURLBase_Acs.TabIndex = 25
        Me.lblAuthorizationURLBase_Acs.Text = "Label1"
        Me.lblAuthorizationURLBase_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAuthorizationURLBase
        '
        Me.txtAuthorizationURLBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthorizationURLBase.Location = New System.Drawing.Point(188, 316)
        Me.txtAuthorizationURLBase.MaxLength = 32767
        Me.txtAuthorizationURLBase.Name = "txtAuthorizationURLBase"
        Me.txtAuthorizationURLBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAuthorizationURLBase.Size = New System.Drawing.Size(338, 20)
        Me.txtAuthorizationURLBase.SupplementText = "Label1"
        Me.txtAuthorizationURLBase.TabIndex = 26
        Me.txtAuthorizationURLBase.TextReadOnly = False
        '
        'lblAccessTokenAcquisitionURL_Acs
        '
        Me.lblAccessTokenAcquisitionURL_Acs.Location = New System.Drawing.Point(16, 342)
        Me.lblAccessTokenAcquisitionURL_Acs.Name = "lblAccessTokenAcquisitionURL_Acs"
        Me.lblAccessTokenAcquisitionURL_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblAccessTokenAcquisitionURL_Acs.TabIndex = 27
        Me.lblAccessTokenAcquisitionURL_Acs.Text = "Label1"
        Me.lblAccessTokenAcquisitionURL_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccessTokenAcquisitionURL
        '
        Me.txtAccessTokenAcquisitionURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccessTokenAcquisitionURL.Location = New System.Drawing.Point(188, 342)
        Me.txtAccessTokenAcquisitionURL.MaxLength = 32767
        Me.txtAccessTokenAcquisitionURL.Name = "txtAccessTokenAcquisitionURL"
        Me.txtAccessTokenAcquisitionURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAccessTokenAcquisitionURL.Size = New System.Drawing.Size(338, 20)
        Me.txtAccessTokenAcquisitionURL.SupplementText = "Label1"
        Me.txtAccessTokenAcquisitionURL.TabIndex = 28
        Me.txtAccessTokenAcquisitionURL.TextReadOnly = False
        '
        'lblAccessScope_Acs
        '
        Me.lblAccessScope_Acs.Location = New System.Drawing.Point(16, 368)
        Me.lblAccessScope_Acs.Name = "lblAccessScope_Acs"
        Me.lblAccessScope_Acs.Size = New System.Drawing.Size(168, 24)
        Me.lblAccessScope_Acs.TabIndex = 29
        Me.lblAccessScope_Acs.Text = "Label1"
        Me.lblAccessScope_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccessScope
        '
        Me.txtAccessScope.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccessScope.Location = New System.Drawing.Point(188, 368)
        Me.txtAccessScope.MaxLength = 32767
        Me.txtAccessScope.Name = "txtAccessScope"
        Me.txtAccessScope.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAccessScope.Size = New System.Drawing.Size(338, 20)
        Me.txtAccessScope.SupplementText = "Label1"
        Me.txtAccessScope.TabIndex = 30
        Me.txtAccessScope.TextReadOnly = False
        '
        'UCtlAdminSmtpAuthSetting
        '
        Me.Controls.Add(Me.cmbUseUserAuthentication)
        Me.Controls.Add(Me.lblUseUserAuthentication_Acs)
        Me.Controls.Add(Me.txtSmtpTime)
        Me.Controls.Add(Me.lblSmtpTime_Acs)
        Me.Controls.Add(Me.txtRealm)
        Me.Controls.Add(Me.lblRealm_Acs)
        Me.Controls.Add(Me.cmbAuthenticationType)
        Me.Controls.Add(Me.cmbFromAddressChange)
        Me.Controls.Add(Me.lblFromAddressChange_Acs)
        Me.Controls.Add(Me.lblAuthType_Acs)
        Me.Controls.Add(Me.chkEnablePassword_Acs)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblPassword_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblUserName_Acs)
        Me.Controls.Add(Me.lblMailFromAddress_Acs)
        Me.Controls.Add(Me.lblMailFromType_Acs)
        Me.Controls.Add(Me.txtMailFromAddress)
        Me.Controls.Add(Me.cmbMailFromType)
        Me.Controls.Add(Me.lblOAuthProviderType_Acs)
        Me.Controls.Add(Me.lblEnableTokenAutoDelete_Acs)
        Me.Controls.Add(Me.cmbOAuthProviderType)
        Me.Controls.Add(Me.cmbEnableTokenAutoDelete)
        Me.Controls.Add(Me.txtClientID)
        Me.Controls.Add(Me.lblClientID_Acs)
        Me.Controls.Add(Me.txtAuthorizationURLBase)
        Me.Controls.Add(Me.lblAuthorizationURLBase_Acs)
        Me.Controls.Add(Me.txtAccessTokenAcquisitionURL)
        Me.Controls.Add(Me.lblAccessTokenAcquisitionURL_Acs)
        Me.Controls.Add(Me.txtAccessScope)
        Me.Controls.Add(Me.lblAccessScope_Acs)
        Me.Name = "UCtlAdminSmtpAuthSetting"
        Me.Size = New System.Drawing.Size(542, 500)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label
    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtUserName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents cmbAuthenticationType As System.Windows.Forms.ComboBox
    Friend WithEvents lblFromAddressChange_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbFromAddressChange As System.Windows.Forms.ComboBox
    Friend WithEvents chkEnablePassword_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtRealm As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblRealm_Acs As System.Windows.Forms.Label
    Friend WithEvents lblAuthType_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSmtpTime As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents cmbUseUserAuthentication As System.Windows.Forms.ComboBox
    Friend WithEvents lblUseUserAuthentication_Acs As System.Windows.Forms.Label
    Friend WithEvents lblMailFromType_Acs As System.Windows.Forms.Label
    Friend WithEvents lblMailFromAddress_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbMailFromType As System.Windows.Forms.ComboBox
    Friend WithEvents txtMailFromAddress As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSmtpTime_Acs As System.Windows.Forms.Label
    Friend WithEvents lblOAuthProviderType_Acs As System.Windows.Forms.Label
    Friend WithEvents lblEnableTokenAutoDelete_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbOAuthProviderType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnableTokenAutoDelete As System.Windows.Forms.ComboBox
    Friend WithEvents lblClientID_Acs As System.Windows.Forms.Label
    Friend WithEvents txtClientID As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblAuthorizationURLBase_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAuthorizationURLBase As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblAccessTokenAcquisitionURL_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAccessTokenAcquisitionURL As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblAccessScope_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAccessScope As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText

End Class
End Namespace
