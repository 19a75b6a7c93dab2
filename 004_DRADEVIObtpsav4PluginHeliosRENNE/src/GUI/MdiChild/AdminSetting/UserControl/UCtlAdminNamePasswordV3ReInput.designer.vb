' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminNamePasswordV3ReInput
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminNamePasswordV3ReInput))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblUserName_Acs = New System.Windows.Forms.Label
        Me.lblAuthPassword_Acs = New System.Windows.Forms.Label
        Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtAuthPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtPrivPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblPrivPassword_Acs = New System.Windows.Forms.Label
        Me.cmbSecurityLevel = New System.Windows.Forms.ComboBox
        Me.lblSecurityLevel_Acs = New System.Windows.Forms.Label
        Me.chkEnableAuthPassword_Acs = New System.Windows.Forms.CheckBox
        Me.chkEnablePrivatePassword_Acs = New System.Windows.Forms.CheckBox
        Me.txtAuthPasswordOld = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblAuthPasswordOld_Acs = New System.Windows.Forms.Label
        Me.txtAuthPasswordRe = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblAuthPasswordRe_Acs = New System.Windows.Forms.Label
        Me.txtPrivPasswordOld = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblPrivPasswordOld_Acs = New System.Windows.Forms.Label
        Me.txtPrivPasswordRe = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblPrivPasswordRe_Acs = New System.Windows.Forms.Label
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
        Me.lblDetail.Location = New System.Drawing.Point(40, 243)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 36)
        Me.lblDetail.TabIndex = 10
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 243)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 85
        Me.pctInformation.TabStop = False
        '
        'lblUserName_Acs
        '
        Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 32)
        Me.lblUserName_Acs.Name = "lblUserName_Acs"
        Me.lblUserName_Acs.Size = New System.Drawing.Size(175, 20)
        Me.lblUserName_Acs.TabIndex = 2
        Me.lblUserName_Acs.Text = "Label1"
        Me.lblUserName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAuthPassword_Acs
        '
        Me.lblAuthPassword_Acs.Location = New System.Drawing.Point(32, 102)
        Me.lblAuthPassword_Acs.Name = "lblAuthPassword_Acs"
        Me.lblAuthPassword_Acs.Size = New System.Drawing.Size(198, 20)
        Me.lblAuthPassword_Acs.TabIndex = 5
        Me.lblAuthPassword_Acs.Text = "Label1"
        Me.lblAuthPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(200, 32)
        Me.txtUserName.MaxLength = 32767
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUserName.Size = New System.Drawing.Size(360, 20)
        Me.txtUserName.SupplementText = "Label1"
        Me.txtUserName.TabIndex = 3
        Me.txtUserName.TextReadOnly = False
        '
        'txtAuthPassword
        '
        Me.txtAuthPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthPassword.Location = New System.Drawing.Point(230, 102)
        Me.txtAuthPassword.MaxLength = 32767
        Me.txtAuthPassword.Name = "txtAuthPassword"
        Me.txtAuthPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAuthPassword.Size = New System.Drawing.Size(346, 20)
        Me.txtAuthPassword.SupplementText = "Label1"
        Me.txtAuthPassword.TabIndex = 6
        Me.txtAuthPassword.TextReadOnly = False
        '
        'txtPrivPassword
        '
        Me.txtPrivPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrivPassword.Location = New System.Drawing.Point(230, 193)
        Me.txtPrivPassword.MaxLength = 32767
        Me.txtPrivPassword.Name = "txtPrivPassword"
        Me.txtPrivPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPrivPassword.Size = New System.Drawing.Size(346, 20)
        Me.txtPrivPassword.SupplementText = "Label1"
        Me.txtPrivPassword.TabIndex = 9
        Me.txtPrivPassword.TextReadOnly = False
        '
        'lblPrivPassword_Acs
        '
        Me.lblPrivPassword_Acs.Location = New System.Drawing.Point(32, 193)
        Me.lblPrivPassword_Acs.Name = "lblPrivPassword_Acs"
        Me.lblPrivPassword_Acs.Size = New System.Drawing.Size(198, 20)
        Me.lblPrivPassword_Acs.TabIndex = 8
        Me.lblPrivPassword_Acs.Text = "Label1"
        Me.lblPrivPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSecurityLevel
        '
        Me.cmbSecurityLevel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSecurityLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecurityLevel.Location = New System.Drawing.Point(200, 8)
        Me.cmbSecurityLevel.Name = "cmbSecurityLevel"
        Me.cmbSecurityLevel.Size = New System.Drawing.Size(360, 20)
        Me.cmbSecurityLevel.TabIndex = 1
        '
        'lblSecurityLevel_Acs
        '
        Me.lblSecurityLevel_Acs.Location = New System.Drawing.Point(16, 8)
        Me.lblSecurityLevel_Acs.Name = "lblSecurityLevel_Acs"
        Me.lblSecurityLevel_Acs.Size = New System.Drawing.Size(175, 20)
        Me.lblSecurityLevel_Acs.TabIndex = 0
        Me.lblSecurityLevel_Acs.Text = "Label1"
        Me.lblSecurityLevel_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEnableAuthPassword_Acs
        '
        Me.chkEnableAuthPassword_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnableAuthPassword_Acs.Location = New System.Drawing.Point(16, 56)
        Me.chkEnableAuthPassword_Acs.Name = "chkEnableAuthPassword_Acs"
        Me.chkEnableAuthPassword_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkEnableAuthPassword_Acs.TabIndex = 4
        Me.chkEnableAuthPassword_Acs.Text = "CheckBox1"
        '
        'chkEnablePrivatePassword_Acs
        '
        Me.chkEnablePrivatePassword_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnablePrivatePassword_Acs.Location = New System.Drawing.Point(16, 146)
        Me.chkEnablePrivatePassword_Acs.Name = "chkEnablePrivatePassword_Acs"
        Me.chkEnablePrivatePassword_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkEnablePrivatePassword_Acs.TabIndex = 7
        Me.chkEnablePrivatePassword_Acs.Text = "CheckBox1"
        '
        'txtAuthPasswordOld
        '
        Me.txtAuthPasswordOld.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthPasswordOld.Location = New System.Drawing.Point(230, 79)
        Me.txtAuthPasswordOld.MaxLength = 32767
        Me.txtAuthPasswordOld.Name = "txtAuthPasswordOld"
        Me.txtAuthPasswordOld.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAuthPasswordOld.Size = New System.Drawing.Size(346, 20)
        Me.txtAuthPasswordOld.SupplementText = "Label1"
        Me.txtAuthPasswordOld.TabIndex = 87
        Me.txtAuthPasswordOld.TextReadOnly = False
        '
        'lblAuthPasswordOld_Acs
        '
        Me.lblAuthPasswordOld_Acs.Location = New System.Drawing.Point(32, 79)
        Me.lblAuthPasswordOld_Acs.Name = "lblAuthPasswordOld_Acs"
        Me.lblAuthPasswordOld_Acs.Size = New System.Drawing.Size(198, 20)
        Me.lblAuthPasswordOld_Acs.TabIndex = 86
        Me.lblAuthPasswordOld_Acs.Text = "Label1"
        Me.lblAuthPasswordOld_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAuthPasswordRe
        '
        Me.txtAuthPasswordRe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthPasswordRe.Location = New System.Drawing.Point(230, 124)
        Me.txtAuthPasswordRe.MaxLength = 32767
        Me.txtAuthPasswordRe.Name = "txtAuthPasswordRe"
        Me.txtAuthPasswordRe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAuthPasswordRe.Size = New System.Drawing.Size(346, 20)
        Me.txtAuthPasswordRe.SupplementText = "Label1"
        Me.txtAuthPasswordRe.TabIndex = 89
        Me.txtAuthPasswordRe.TextReadOnly = False
        '
        'lblAuthPasswordRe_Acs
        '
        Me.lblAuthPasswordRe_Acs.Location = New System.Drawing.Point(32, 125)
        Me.lblAuthPasswordRe_Acs.Name = "lblAuthPasswordRe_Acs"
        Me.lblAuthPasswordRe_Acs.Size = New System.Drawing.Size(198, 20)
        Me.lblAuthPasswordRe_Acs.TabIndex = 88
        Me.lblAuthPasswordRe_Acs.Text = "Label1"
        Me.lblAuthPasswordRe_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivPasswordOld
        '
        Me.txtPrivPasswordOld.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrivPasswordOld.Location = New System.Drawing.Point(230, 170)
        Me.txtPrivPasswordOld.MaxLength = 32767
        Me.txtPrivPasswordOld.Name = "txtPrivPasswordOld"
        Me.txtPrivPasswordOld.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPrivPasswordOld.Size = New System.Drawing.Size(346, 20)
        Me.txtPrivPasswordOld.SupplementText = "Label1"
        Me.txtPrivPasswordOld.TabIndex = 91
        Me.txtPrivPasswordOld.TextReadOnly = False
        '
        'lblPrivPasswordOld_Acs
        '
        Me.lblPrivPasswordOld_Acs.Location = New System.Drawing.Point(32, 170)
        Me.lblPrivPasswordOld_Acs.Name = "lblPrivPasswordOld_Acs"
        Me.lblPrivPasswordOld_Acs.Size = New System.Drawing.Size(198, 20)
        Me.lblPrivPasswordOld_Acs.TabIndex = 90
        Me.lblPrivPasswordOld_Acs.Text = "Label1"
        Me.lblPrivPasswordOld_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivPasswordRe
        '
        Me.txtPrivPasswordRe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrivPasswordRe.Location = New System.Drawing.Point(230, 216)
        Me.txtPrivPasswordRe.MaxLength = 32767
        Me.txtPrivPasswordRe.Name = "txtPrivPasswordRe"
        Me.txtPrivPasswordRe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPrivPasswordRe.Size = New System.Drawing.Size(346, 20)
        Me.txtPrivPasswordRe.SupplementText = "Label1"
        Me.txtPrivPasswordRe.TabIndex = 93
        Me.txtPrivPasswordRe.TextReadOnly = False
        '
        'lblPrivPasswordRe_Acs
        '
        Me.lblPrivPasswordRe_Acs.Location = New System.Drawing.Point(32, 216)
        Me.lblPrivPasswordRe_Acs.Name = "lblPrivPasswordRe_Acs"
        Me.lblPrivPasswordRe_Acs.Size = New System.Drawing.Size(198, 20)
        Me.lblPrivPasswordRe_Acs.TabIndex = 92
        Me.lblPrivPasswordRe_Acs.Text = "Label1"
        Me.lblPrivPasswordRe_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlAdminNamePasswordV3ReInput
        '
        Me.Controls.Add(Me.txtPrivPasswordRe)
        Me.Controls.Add(Me.lblPrivPasswordRe_Acs)
        Me.Controls.Add(Me.txtPrivPasswordOld)
        Me.Controls.Add(Me.lblPrivPasswordOld_Acs)
        Me.Controls.Add(Me.txtAuthPasswordRe)
        Me.Controls.Add(Me.lblAuthPasswordRe_Acs)
        Me.Controls.Add(Me.txtAuthPasswordOld)
        Me.Controls.Add(Me.lblAuthPasswordOld_Acs)
        Me.Controls.Add(Me.chkEnablePrivatePassword_Acs)
        Me.Controls.Add(Me.chkEnableAuthPassword_Acs)
        Me.Controls.Add(Me.cmbSecurityLevel)
        Me.Controls.Add(Me.lblSecurityLevel_Acs)
        Me.Controls.Add(Me.txtPrivPassword)
        Me.Controls.Add(Me.lblPrivPassword_Acs)
        Me.Controls.Add(Me.txtAuthPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblAuthPassword_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblUserName_Acs)
        Me.Name = "UCtlAdminNamePasswordV3ReInput"
        Me.Size = New System.Drawing.Size(576, 285)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtUserName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblAuthPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAuthPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents txtPrivPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblPrivPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbSecurityLevel As System.Windows.Forms.ComboBox
    Friend WithEvents lblSecurityLevel_Acs As System.Windows.Forms.Label
    Friend WithEvents chkEnableAuthPassword_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtAuthPasswordOld As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblAuthPasswordOld_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAuthPasswordRe As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblAuthPasswordRe_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPrivPasswordOld As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblPrivPasswordOld_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPrivPasswordRe As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblPrivPasswordRe_Acs As System.Windows.Forms.Label
    Friend WithEvents chkEnablePrivatePassword_Acs As System.Windows.Forms.CheckBox
End Class
End Namespace
