' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AuthSetting.UserControl
    Partial Class UCtlLdapAuthSetting
        Inherits System.Windows.Forms.UserControl

#Region " Windows フォーム デザイナで生成されたコード "

        'UserControl1 はコンポーネント コンストラクタをオーバーライドします。
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用すると変更できます。  
        'コード エディタを使って変更しないでください。
        Friend WithEvents txtUserName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
        Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
        Friend WithEvents txtDomainName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Friend WithEvents lblDomainName_Acs As System.Windows.Forms.Label
        Friend WithEvents lblAuthType_Acs As System.Windows.Forms.Label
        Friend WithEvents cmbAuthenticationType As System.Windows.Forms.ComboBox
        Friend WithEvents chkEnablePassword_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlLdapAuthSetting))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.lblUserName_Acs = New System.Windows.Forms.Label()
            Me.lblPassword_Acs = New System.Windows.Forms.Label()
            Me.lblDomainName_Acs = New System.Windows.Forms.Label()
            Me.lblAuthType_Acs = New System.Windows.Forms.Label()
            Me.cmbAuthenticationType = New System.Windows.Forms.ComboBox()
            Me.chkEnablePassword_Acs = New System.Windows.Forms.CheckBox()
            Me.txtDomainName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
            Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
            Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 136)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(440, 58)
            Me.lblDetail.TabIndex = 2
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(10, 136)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 68
            Me.pctInformation.TabStop = False
            '
            'lblUserName_Acs
            '
            Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 29)
            Me.lblUserName_Acs.Name = "lblUserName_Acs"
            Me.lblUserName_Acs.Size = New System.Drawing.Size(164, 20)
            Me.lblUserName_Acs.TabIndex = 2
            Me.lblUserName_Acs.Text = "Label1"
            '
            'lblPassword_Acs
            '
            Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 85)
            Me.lblPassword_Acs.Name = "lblPassword_Acs"
            Me.lblPassword_Acs.Size = New System.Drawing.Size(164, 20)
            Me.lblPassword_Acs.TabIndex = 5
            Me.lblPassword_Acs.Text = "Label1"
            '
            'lblDomainName_Acs
            '
            Me.lblDomainName_Acs.Location = New System.Drawing.Point(16, 110)
            Me.lblDomainName_Acs.Name = "lblDomainName_Acs"
            Me.lblDomainName_Acs.Size = New System.Drawing.Size(164, 20)
            Me.lblDomainName_Acs.TabIndex = 7
            Me.lblDomainName_Acs.Text = "Label1"
            '
            'lblAuthType_Acs
            '
            Me.lblAuthType_Acs.Location = New System.Drawing.Point(16, 4)
            Me.lblAuthType_Acs.Name = "lblAuthType_Acs"
            Me.lblAuthType_Acs.Size = New System.Drawing.Size(164, 20)
            Me.lblAuthType_Acs.TabIndex = 0
            Me.lblAuthType_Acs.Text = "Label1"
            '
            'cmbAuthenticationType
            '
            Me.cmbAuthenticationType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cmbAuthenticationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbAuthenticationType.Location = New System.Drawing.Point(196, 4)
            Me.cmbAuthenticationType.Name = "cmbAuthenticationType"
            Me.cmbAuthenticationType.Size = New System.Drawing.Size(278, 21)
            Me.cmbAuthenticationType.TabIndex = 1
            '
            'chkEnablePassword_Acs
            '
            Me.chkEnablePassword_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkEnablePassword_Acs.Location = New System.Drawing.Point(18, 55)
            Me.chkEnablePassword_Acs.Name = "chkEnablePassword_Acs"
            Me.chkEnablePassword_Acs.Size = New System.Drawing.Size(462, 20)
            Me.chkEnablePassword_Acs.TabIndex = 4
            Me.chkEnablePassword_Acs.Text = "CheckBox1"
            '
            'txtDomainName
            '
            Me.txtDomainName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtDomainName.Location = New System.Drawing.Point(196, 110)
            Me.txtDomainName.MaxLength = 32767
            Me.txtDomainName.Name = "txtDomainName"
            Me.txtDomainName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtDomainName.Size = New System.Drawing.Size(278, 20)
            Me.txtDomainName.SupplementText = "Label1"
            Me.txtDomainName.TabIndex = 8
            Me.txtDomainName.TextReadOnly = False
            '
            'txtPassword
            '
            Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtPassword.Location = New System.Drawing.Point(196, 85)
            Me.txtPassword.MaxLength = 32767
            Me.txtPassword.Name = "txtPassword"
            Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
            Me.txtPassword.Size = New System.Drawing.Size(278, 20)
            Me.txtPassword.SupplementText = "Label1"
            Me.txtPassword.TabIndex = 6
            Me.txtPassword.TextReadOnly = False
            '
            'txtUserName
            '
            Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtUserName.Location = New System.Drawing.Point(196, 29)
            Me.txtUserName.MaxLength = 32767
            Me.txtUserName.Name = "txtUserName"
            Me.txtUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtUserName.Size = New System.Drawing.Size(278, 20)
            Me.txtUserName.SupplementText = "Label1"
            Me.txtUserName.TabIndex = 3
            Me.txtUserName.TextReadOnly = False
            '
            'UCtlLdapAuthSetting
            '
            Me.Controls.Add(Me.chkEnablePassword_Acs)
            Me.Controls.Add(Me.cmbAuthenticationType)
            Me.Controls.Add(Me.lblAuthType_Acs)
            Me.Controls.Add(Me.txtDomainName)
            Me.Controls.Add(Me.lblDomainName_Acs)
            Me.Controls.Add(Me.txtPassword)
            Me.Controls.Add(Me.lblPassword_Acs)
            Me.Controls.Add(Me.txtUserName)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Controls.Add(Me.lblUserName_Acs)
            Me.Name = "UCtlLdapAuthSetting"
            Me.Size = New System.Drawing.Size(496, 204)
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

#End Region

    End Class
End Namespace
