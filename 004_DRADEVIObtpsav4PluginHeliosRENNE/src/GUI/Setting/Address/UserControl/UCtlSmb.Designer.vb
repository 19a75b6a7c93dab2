' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
Partial Class UCtlSmb
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents lblUserID_Acs As System.Windows.Forms.Label
    Friend WithEvents lblFilePath_Acs As System.Windows.Forms.Label
    Friend WithEvents lblHost_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword As GUI.UserComponent.PsaInputText
    Friend WithEvents txtUserID As GUI.UserComponent.PsaInputText
    Friend WithEvents txtFilePath As GUI.UserComponent.PsaInputText
    Friend WithEvents txtHost As GUI.UserComponent.PsaInputText
    Friend WithEvents btnBrowse_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnBrowse_AcsD = New System.Windows.Forms.Button()
        Me.txtHost = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtFilePath = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtUserID = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblPassword_Acs = New System.Windows.Forms.Label()
        Me.lblUserID_Acs = New System.Windows.Forms.Label()
        Me.lblFilePath_Acs = New System.Windows.Forms.Label()
        Me.lblHost_Acs = New System.Windows.Forms.Label()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.lblMessage)
        Me.grpSetting.Controls.Add(Me.btnBrowse_AcsD)
        Me.grpSetting.Controls.Add(Me.txtHost)
        Me.grpSetting.Controls.Add(Me.txtFilePath)
        Me.grpSetting.Controls.Add(Me.txtUserID)
        Me.grpSetting.Controls.Add(Me.txtPassword)
        Me.grpSetting.Controls.Add(Me.lblPassword_Acs)
        Me.grpSetting.Controls.Add(Me.lblUserID_Acs)
        Me.grpSetting.Controls.Add(Me.lblFilePath_Acs)
        Me.grpSetting.Controls.Add(Me.lblHost_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "SMB設定"
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(156, 164)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(404, 24)
        Me.lblMessage.TabIndex = 9
        Me.lblMessage.Text = "英大文字、数字、記号のみ入力可"
        Me.lblMessage.Visible = False
        '
        'btnBrowse_AcsD
        '
        Me.btnBrowse_AcsD.Location = New System.Drawing.Point(452, 24)
        Me.btnBrowse_AcsD.Name = "btnBrowse_AcsD"
        Me.btnBrowse_AcsD.Size = New System.Drawing.Size(108, 23)
        Me.btnBrowse_AcsD.TabIndex = 2
        Me.btnBrowse_AcsD.Text = "参照"
        '
        'txtHost
        '
        Me.txtHost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHost.Location = New System.Drawing.Point(156, 24)
        Me.txtHost.MaxLength = 32767
        Me.txtHost.Name = "txtHost"
        Me.txtHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtHost.Size = New System.Drawing.Size(292, 20)
        Me.txtHost.SupplementText = "Label1"
        Me.txtHost.TabIndex = 1
        '
        'txtFilePath
        '
        Me.txtFilePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFilePath.Location = New System.Drawing.Point(156, 52)
        Me.txtFilePath.MaxLength = 32767
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtFilePath.Size = New System.Drawing.Size(404, 20)
        Me.txtFilePath.SupplementText = "Label1"
        Me.txtFilePath.TabIndex = 4
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Location = New System.Drawing.Point(156, 80)
        Me.txtUserID.MaxLength = 32767
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUserID.Size = New System.Drawing.Size(404, 20)
        Me.txtUserID.SupplementText = "Label1"
        Me.txtUserID.TabIndex = 6
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(156, 108)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(404, 20)
        Me.txtPassword.SupplementText = "Label1"
        Me.txtPassword.TabIndex = 8
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 108)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPassword_Acs.TabIndex = 7
        Me.lblPassword_Acs.Text = "パスワード:"
        Me.lblPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserID_Acs
        '
        Me.lblUserID_Acs.Location = New System.Drawing.Point(16, 80)
        Me.lblUserID_Acs.Name = "lblUserID_Acs"
        Me.lblUserID_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblUserID_Acs.TabIndex = 5
        Me.lblUserID_Acs.Text = "ユーザID:"
        Me.lblUserID_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFilePath_Acs
        '
        Me.lblFilePath_Acs.Location = New System.Drawing.Point(16, 52)
        Me.lblFilePath_Acs.Name = "lblFilePath_Acs"
        Me.lblFilePath_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblFilePath_Acs.TabIndex = 3
        Me.lblFilePath_Acs.Text = "ファイルパス:"
        Me.lblFilePath_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHost_Acs
        '
        Me.lblHost_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblHost_Acs.Name = "lblHost_Acs"
        Me.lblHost_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblHost_Acs.TabIndex = 0
        Me.lblHost_Acs.Text = "ホストアドレス:"
        Me.lblHost_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlSmb
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlSmb"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
End Namespace
