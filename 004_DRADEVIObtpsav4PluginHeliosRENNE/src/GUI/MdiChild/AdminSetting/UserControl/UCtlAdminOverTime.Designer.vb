' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminOverTime
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox

    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents chkEnable_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetting_Acs As System.Windows.Forms.CheckBox

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminOverTime))
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblPassword_Acs = New System.Windows.Forms.Label()
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.chkEnable_Acs = New System.Windows.Forms.CheckBox()
        Me.chkSetting_Acs = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 92)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 92)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 92)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 85
        Me.pctInformation.TabStop = False
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.Location = New System.Drawing.Point(32, 56)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblPassword_Acs.TabIndex = 2
        Me.lblPassword_Acs.Text = "Label1"
        Me.lblPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(184, 56)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(376, 20)
        Me.txtPassword.SupplementText = "Label1"
        Me.txtPassword.TabIndex = 3
        '
        'chkEnable_Acs
        '
        Me.chkEnable_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnable_Acs.Location = New System.Drawing.Point(32, 32)
        Me.chkEnable_Acs.Name = "chkEnable_Acs"
        Me.chkEnable_Acs.Size = New System.Drawing.Size(528, 20)
        Me.chkEnable_Acs.TabIndex = 1
        Me.chkEnable_Acs.Text = "CheckBox1"
        '
        'chkSetting_Acs
        '
        Me.chkSetting_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSetting_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkSetting_Acs.Name = "chkSetting_Acs"
        Me.chkSetting_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkSetting_Acs.TabIndex = 0
        Me.chkSetting_Acs.Text = "CheckBox1"
        '
        'UCtlAdminOverTime
        '
        Me.Controls.Add(Me.chkSetting_Acs)
        Me.Controls.Add(Me.chkEnable_Acs)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblPassword_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminOverTime"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
