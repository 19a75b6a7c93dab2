' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
Partial Class UCtlFtp

    'UserControlはDispose処理を上書きしてコンポーネントの一覧をクリーンしてください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkProxy_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassive_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnonymous_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblPortNo_Acs As System.Windows.Forms.Label
    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents lblUserID_Acs As System.Windows.Forms.Label
    Friend WithEvents lblFilePath_Acs As System.Windows.Forms.Label
    Friend WithEvents lblHost_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtUserID As UserComponent.PsaInputText
    Friend WithEvents txtPassword As UserComponent.PsaInputText
    Friend WithEvents txtPortNo As UserComponent.PsaInputText
    Friend WithEvents txtFilePath As UserComponent.PsaInputText
    Friend WithEvents txtHost As UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.txtHost = New UserComponent.PsaInputText()
        Me.txtFilePath = New UserComponent.PsaInputText()
        Me.txtPortNo = New UserComponent.PsaInputText()
        Me.txtPassword = New UserComponent.PsaInputText()
        Me.txtUserID = New UserComponent.PsaInputText()
        Me.chkProxy_Acs = New System.Windows.Forms.CheckBox()
        Me.chkPassive_Acs = New System.Windows.Forms.CheckBox()
        Me.chkAnonymous_Acs = New System.Windows.Forms.CheckBox()
        Me.lblPortNo_Acs = New System.Windows.Forms.Label()
        Me.lblPassword_Acs = New System.Windows.Forms.Label()
        Me.lblUserID_Acs = New System.Windows.Forms.Label()
        Me.lblFilePath_Acs = New System.Windows.Forms.Label()
        Me.lblHost_Acs = New System.Windows.Forms.Label()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grpSetting.Controls.Add(Me.txtHost)
        Me.grpSetting.Controls.Add(Me.txtFilePath)
        Me.grpSetting.Controls.Add(Me.txtPortNo)
        Me.grpSetting.Controls.Add(Me.txtPassword)
        Me.grpSetting.Controls.Add(Me.txtUserID)
        Me.grpSetting.Controls.Add(Me.chkProxy_Acs)
        Me.grpSetting.Controls.Add(Me.chkPassive_Acs)
        Me.grpSetting.Controls.Add(Me.chkAnonymous_Acs)
        Me.grpSetting.Controls.Add(Me.lblPortNo_Acs)
        Me.grpSetting.Controls.Add(Me.lblPassword_Acs)
        Me.grpSetting.Controls.Add(Me.lblUserID_Acs)
        Me.grpSetting.Controls.Add(Me.lblFilePath_Acs)
        Me.grpSetting.Controls.Add(Me.lblHost_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 226)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "FTP設定"
        '
        'txtHost
        '
        Me.txtHost.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtHost.Location = New System.Drawing.Point(156, 20)
        Me.txtHost.MaxLength = 32767
        Me.txtHost.Name = "txtHost"
        Me.txtHost.PasswordChar = ChrW(0)
        Me.txtHost.Size = New System.Drawing.Size(408, 20)
        Me.txtHost.SupplementText = "Label1"
        Me.txtHost.TabIndex = 1
        '
        'txtFilePath
        '
        Me.txtFilePath.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtFilePath.Location = New System.Drawing.Point(156, 40)
        Me.txtFilePath.MaxLength = 32767
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.PasswordChar = ChrW(0)
        Me.txtFilePath.Size = New System.Drawing.Size(408, 20)
        Me.txtFilePath.SupplementText = "Label1"
        Me.txtFilePath.TabIndex = 3
        '
        'txtPortNo
        '
        Me.txtPortNo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtPortNo.Location = New System.Drawing.Point(156, 60)
        Me.txtPortNo.MaxLength = 32767
        Me.txtPortNo.Name = "txtPortNo"
        Me.txtPortNo.PasswordChar = ChrW(0)
        Me.txtPortNo.Size = New System.Drawing.Size(408, 20)
        Me.txtPortNo.SupplementText = "Label1"
        Me.txtPortNo.TabIndex = 5
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtPassword.Location = New System.Drawing.Point(260, 120)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.Size = New System.Drawing.Size(304, 20)
        Me.txtPassword.SupplementText = "Label1"
        Me.txtPassword.TabIndex = 10
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtUserID.Location = New System.Drawing.Point(260, 84)
        Me.txtUserID.MaxLength = 32767
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.PasswordChar = ChrW(0)
        Me.txtUserID.Size = New System.Drawing.Size(304, 20)
        Me.txtUserID.SupplementText = "Label1"
        Me.txtUserID.TabIndex = 8
        '
        'chkProxy_Acs
        '
        Me.chkProxy_Acs.Location = New System.Drawing.Point(16, 174)
        Me.chkProxy_Acs.Name = "chkProxy_Acs"
        Me.chkProxy_Acs.Size = New System.Drawing.Size(548, 20)
        Me.chkProxy_Acs.TabIndex = 12
        Me.chkProxy_Acs.Text = "プロキシON"
        '
        'chkPassive_Acs
        '
        Me.chkPassive_Acs.Location = New System.Drawing.Point(16, 154)
        Me.chkPassive_Acs.Name = "chkPassive_Acs"
        Me.chkPassive_Acs.Size = New System.Drawing.Size(548, 20)
        Me.chkPassive_Acs.TabIndex = 11
        Me.chkPassive_Acs.Text = "PassiveモードON"
        '
        'chkAnonymous_Acs
        '
        Me.chkAnonymous_Acs.Location = New System.Drawing.Point(16, 84)
        Me.chkAnonymous_Acs.Name = "chkAnonymous_Acs"
        Me.chkAnonymous_Acs.Size = New System.Drawing.Size(136, 20)
        Me.chkAnonymous_Acs.TabIndex = 6
        Me.chkAnonymous_Acs.Text = "AnonymousON"
        '
        'lblPortNo_Acs
        '
        Me.lblPortNo_Acs.Location = New System.Drawing.Point(16, 60)
        Me.lblPortNo_Acs.Name = "lblPortNo_Acs"
        Me.lblPortNo_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPortNo_Acs.TabIndex = 4
        Me.lblPortNo_Acs.Text = "ポート番号:"
        Me.lblPortNo_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.Location = New System.Drawing.Point(156, 120)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(102, 33)
        Me.lblPassword_Acs.TabIndex = 9
        Me.lblPassword_Acs.Text = "パスワード:"
        '
        'lblUserID_Acs
        '
        Me.lblUserID_Acs.Location = New System.Drawing.Point(156, 84)
        Me.lblUserID_Acs.Name = "lblUserID_Acs"
        Me.lblUserID_Acs.Size = New System.Drawing.Size(102, 36)
        Me.lblUserID_Acs.TabIndex = 7
        Me.lblUserID_Acs.Text = "ユーザID:"
        '
        'lblFilePath_Acs
        '
        Me.lblFilePath_Acs.Location = New System.Drawing.Point(16, 40)
        Me.lblFilePath_Acs.Name = "lblFilePath_Acs"
        Me.lblFilePath_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblFilePath_Acs.TabIndex = 2
        Me.lblFilePath_Acs.Text = "ファイルパス:"
        Me.lblFilePath_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHost_Acs
        '
        Me.lblHost_Acs.Location = New System.Drawing.Point(16, 20)
        Me.lblHost_Acs.Name = "lblHost_Acs"
        Me.lblHost_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblHost_Acs.TabIndex = 0
        Me.lblHost_Acs.Text = "ホストアドレス:"
        Me.lblHost_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlFtp
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlFtp"
        Me.Size = New System.Drawing.Size(592, 236)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
