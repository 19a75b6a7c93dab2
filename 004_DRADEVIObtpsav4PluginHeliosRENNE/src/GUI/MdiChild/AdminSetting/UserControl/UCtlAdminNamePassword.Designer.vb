' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminNamePassword
    Inherits System.Windows.Forms.UserControl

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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminNamePassword))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblUserName_Acs = New System.Windows.Forms.Label
        Me.lblPassword_Acs = New System.Windows.Forms.Label
        Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.chkEnable_Acs = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 104)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 80)
        Me.lblDetail.TabIndex = 0
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 104)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 85
        Me.pctInformation.TabStop = False
        '
        'lblUserName_Acs
        '
        Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 8)
        Me.lblUserName_Acs.Name = "lblUserName_Acs"
        Me.lblUserName_Acs.Size = New System.Drawing.Size(148, 28)
        Me.lblUserName_Acs.TabIndex = 0
        Me.lblUserName_Acs.Text = "Label1"
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 66)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(148, 28)
        Me.lblPassword_Acs.TabIndex = 4
        Me.lblPassword_Acs.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(168, 8)
        Me.txtUserName.MaxLength = 32767
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUserName.Size = New System.Drawing.Size(392, 20)
        Me.txtUserName.SupplementText = "Label1"
        Me.txtUserName.TabIndex = 1
        Me.txtUserName.TextReadOnly = False
        AddHandler Me.txtUserName.TextChanged, AddressOf Me.txtUserName_TextChanged
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(168, 66)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(392, 20)
        Me.txtPassword.SupplementText = "Label1"
        Me.txtPassword.TabIndex = 5
        Me.txtPassword.TextReadOnly = False
        AddHandler Me.txtPassword.TextChanged, AddressOf Me.txtPassword_TextChanged
        '
        'chkEnable_Acs
        '
        Me.chkEnable_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnable_Acs.Location = New System.Drawing.Point(16, 42)
        Me.chkEnable_Acs.Name = "chkEnable_Acs"
        Me.chkEnable_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkEnable_Acs.TabIndex = 3
        Me.chkEnable_Acs.Text = "CheckBox1"
        AddHandler Me.chkEnable_Acs.CheckedChanged, AddressOf Me.chkEnable_Acs_CheckedChanged
        '
        'UCtlAdminNamePassword
        '
        Me.Controls.Add(Me.chkEnable_Acs)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblPassword_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblUserName_Acs)
        Me.Name = "UCtlAdminNamePassword"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.ResumeLayout(False)

    End Sub
    Friend lblDetail As System.Windows.Forms.TextBox
    Friend pctInformation As System.Windows.Forms.PictureBox
    Friend lblUserName_Acs As System.Windows.Forms.Label
    Friend lblPassword_Acs As System.Windows.Forms.Label
    Friend txtUserName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend txtPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend chkEnable_Acs As System.Windows.Forms.CheckBox

End Class
End Namespace
