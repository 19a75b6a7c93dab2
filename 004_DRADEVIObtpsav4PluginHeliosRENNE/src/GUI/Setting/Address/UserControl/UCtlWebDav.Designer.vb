' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlWebDav
    Inherits System.Windows.Forms.UserControl

#Region " Windows フォーム デザイナで生成されたコード "

    'UserControl1 は、コンポーネント クラスをオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtFilePath As PsaInputText
    Friend WithEvents txtPortNo As PsaInputText
    Friend WithEvents txtPassword As PsaInputText
    Friend WithEvents txtUserID As PsaInputText
    Friend WithEvents chkProxy_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblPortNo_Acs As System.Windows.Forms.Label
    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents lblUserID_Acs As System.Windows.Forms.Label
    Friend WithEvents lblFilePath_Acs As System.Windows.Forms.Label
    Friend WithEvents chkSsl_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtHost As PsaInputText
    Friend WithEvents lblHost_Acs As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.txtHost = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtFilePath = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtPortNo = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.txtUserID = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.chkProxy_Acs = New System.Windows.Forms.CheckBox
        Me.chkSsl_Acs = New System.Windows.Forms.CheckBox
        Me.lblPortNo_Acs = New System.Windows.Forms.Label
        Me.lblPassword_Acs = New System.Windows.Forms.Label
        Me.lblUserID_Acs = New System.Windows.Forms.Label
        Me.lblFilePath_Acs = New System.Windows.Forms.Label
        Me.lblHost_Acs = New System.Windows.Forms.Label
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.txtHost)
        Me.grpSetting.Controls.Add(Me.txtFilePath)
        Me.grpSetting.Controls.Add(Me.txtPortNo)
        Me.grpSetting.Controls.Add(Me.txtPassword)
        Me.grpSetting.Controls.Add(Me.txtUserID)
        Me.grpSetting.Controls.Add(Me.chkProxy_Acs)
        Me.grpSetting.Controls.Add(Me.chkSsl_Acs)
        Me.grpSetting.Controls.Add(Me.lblPortNo_Acs)
        Me.grpSetting.Controls.Add(Me.lblPassword_Acs)
        Me.grpSetting.Controls.Add(Me.lblUserID_Acs)
        Me.grpSetting.Controls.Add(Me.lblFilePath_Acs)
        Me.grpSetting.Controls.Add(Me.lblHost_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 5)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 226)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "WebDav設定"
        '
        'txtHost
        '
        Me.txtHost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHost.Location = New System.Drawing.Point(156, 20)
        Me.txtHost.MaxLength = 32767
        Me.txtHost.Name = "txtHost"
        Me.txtHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtHost.Size = New System.Drawing.Size(408, 20)
        Me.txtHost.SupplementText = "Label1"
        Me.txtHost.TabIndex = 1
        Me.txtHost.TextReadOnly = False
        '
        'txtFilePath
        '
        Me.txtFilePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFilePath.Location = New System.Drawing.Point(156, 40)
        Me.txtFilePath.MaxLength = 32767
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtFilePath.Size = New System.Drawing.Size(408, 20)
        Me.txtFilePath.SupplementText = "Label1"
        Me.txtFilePath.TabIndex = 3
        Me.txtFilePath.TextReadOnly = False
        '
        'txtPortNo
        '
        Me.txtPortNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPortNo.Location = New System.Drawing.Point(156, 60)
        Me.txtPortNo.MaxLength = 32767
        Me.txtPortNo.Name = "txtPortNo"
        Me.txtPortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPortNo.Size = New System.Drawing.Size(408, 20)
        Me.txtPortNo.SupplementText = "Label1"
        Me.txtPortNo.TabIndex = 5
        Me.txtPortNo.TextReadOnly = False
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(156, 110)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(408, 20)
        Me.txtPassword.SupplementText = "Label1"
        Me.txtPassword.TabIndex = 10
        Me.txtPassword.TextReadOnly = False
        '
        'txtUserID
        '
        Me.txtUserID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Location = New System.Drawing.Point(156, 90)
        Me.txtUserID.MaxLength = 32767
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUserID.Size = New System.Drawing.Size(408, 20)
        Me.txtUserID.SupplementText = "Label1"
        Me.txtUserID.TabIndex = 8
        Me.txtUserID.TextReadOnly = False
        '
        'chkProxy_Acs
        '
        Me.chkProxy_Acs.Location = New System.Drawing.Point(16, 174)
        Me.chkProxy_Acs.Name = "chkProxy_Acs"
        Me.chkProxy_Acs.Size = New System.Drawing.Size(548, 20)
        Me.chkProxy_Acs.TabIndex = 12
        Me.chkProxy_Acs.Text = "プロキシON"
        '
        'chkSsl_Acs
        '
        Me.chkSsl_Acs.Location = New System.Drawing.Point(16, 154)
        Me.chkSsl_Acs.Name = "chkSsl_Acs"
        Me.chkSsl_Acs.Size = New System.Drawing.Size(548, 20)
        Me.chkSsl_Acs.TabIndex = 11
        Me.chkSsl_Acs.Text = "SSL送信ON"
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
        Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 110)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPassword_Acs.TabIndex = 9
        Me.lblPassword_Acs.Text = "パスワード:"
        '
        'lblUserID_Acs
        '
        Me.lblUserID_Acs.Location = New System.Drawing.Point(16, 90)
        Me.lblUserID_Acs.Name = "lblUserID_Acs"
        Me.lblUserID_Acs.Size = New System.Drawing.Size(136, 20)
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
        'UCtlWebDav
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlWebDav"
        Me.Size = New System.Drawing.Size(592, 236)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
