' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
Partial Class UCtlFax

    'UserControlはDispose処理を上書きしてコンポーネントの一覧をクリーンしてください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkComm_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkG3_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumber As UserComponent.PsaInputText
    Friend WithEvents grpV34ECM As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNoSetting_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoV34_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoECM_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents chkCheck_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents cmbLine As System.Windows.Forms.ComboBox
    Friend WithEvents lblLine_Acs As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.lblLine_Acs = New System.Windows.Forms.Label()
        Me.cmbLine = New System.Windows.Forms.ComboBox()
        Me.chkCheck_Acs = New System.Windows.Forms.CheckBox()
        Me.grpV34ECM = New System.Windows.Forms.GroupBox()
        Me.rdoECM_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoV34_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoNoSetting_Acs = New System.Windows.Forms.RadioButton()
        Me.txtNumber = New UserComponent.PsaInputText()
        Me.chkComm_Acs = New System.Windows.Forms.CheckBox()
        Me.chkG3_Acs = New System.Windows.Forms.CheckBox()
        Me.lblNumber_Acs = New System.Windows.Forms.Label()
        Me.grpSetting.SuspendLayout()
        Me.grpV34ECM.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grpSetting.Controls.Add(Me.lblLine_Acs)
        Me.grpSetting.Controls.Add(Me.cmbLine)
        Me.grpSetting.Controls.Add(Me.chkCheck_Acs)
        Me.grpSetting.Controls.Add(Me.grpV34ECM)
        Me.grpSetting.Controls.Add(Me.txtNumber)
        Me.grpSetting.Controls.Add(Me.chkComm_Acs)
        Me.grpSetting.Controls.Add(Me.chkG3_Acs)
        Me.grpSetting.Controls.Add(Me.lblNumber_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "ダイアル設定"
        '
        'lblLine_Acs
        '
        Me.lblLine_Acs.Location = New System.Drawing.Point(296, 156)
        Me.lblLine_Acs.Name = "lblLine_Acs"
        Me.lblLine_Acs.Size = New System.Drawing.Size(116, 32)
        Me.lblLine_Acs.TabIndex = 6
        Me.lblLine_Acs.Text = "回線指定XXXXXXXXXXXXXX"
        '
        'cmbLine
        '
        Me.cmbLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine.Location = New System.Drawing.Point(416, 154)
        Me.cmbLine.Name = "cmbLine"
        Me.cmbLine.Size = New System.Drawing.Size(144, 20)
        Me.cmbLine.TabIndex = 7
        '
        'chkCheck_Acs
        '
        Me.chkCheck_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.chkCheck_Acs.Location = New System.Drawing.Point(48, 96)
        Me.chkCheck_Acs.Name = "chkCheck_Acs"
        Me.chkCheck_Acs.Size = New System.Drawing.Size(236, 20)
        Me.chkCheck_Acs.TabIndex = 4
        Me.chkCheck_Acs.Text = "Dest. Check Before Tx."
        '
        'grpV34ECM
        '
        Me.grpV34ECM.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grpV34ECM.Controls.Add(Me.rdoECM_Acs)
        Me.grpV34ECM.Controls.Add(Me.rdoV34_Acs)
        Me.grpV34ECM.Controls.Add(Me.rdoNoSetting_Acs)
        Me.grpV34ECM.Location = New System.Drawing.Point(292, 52)
        Me.grpV34ECM.Name = "grpV34ECM"
        Me.grpV34ECM.Size = New System.Drawing.Size(268, 96)
        Me.grpV34ECM.TabIndex = 5
        Me.grpV34ECM.TabStop = False
        Me.grpV34ECM.Text = "ECM・V34"
        '
        'rdoECM_Acs
        '
        Me.rdoECM_Acs.Location = New System.Drawing.Point(16, 68)
        Me.rdoECM_Acs.Name = "rdoECM_Acs"
        Me.rdoECM_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoECM_Acs.TabIndex = 2
        Me.rdoECM_Acs.Text = "ECM オフ"
        '
        'rdoV34_Acs
        '
        Me.rdoV34_Acs.Location = New System.Drawing.Point(16, 44)
        Me.rdoV34_Acs.Name = "rdoV34_Acs"
        Me.rdoV34_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoV34_Acs.TabIndex = 1
        Me.rdoV34_Acs.Text = "V34 オフ"
        '
        'rdoNoSetting_Acs
        '
        Me.rdoNoSetting_Acs.Location = New System.Drawing.Point(16, 20)
        Me.rdoNoSetting_Acs.Name = "rdoNoSetting_Acs"
        Me.rdoNoSetting_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoNoSetting_Acs.TabIndex = 0
        Me.rdoNoSetting_Acs.Text = "設定しない"
        '
        'txtNumber
        '
        Me.txtNumber.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtNumber.Location = New System.Drawing.Point(156, 20)
        Me.txtNumber.MaxLength = 32767
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.PasswordChar = ChrW(0)
        Me.txtNumber.Size = New System.Drawing.Size(404, 20)
        Me.txtNumber.SupplementText = "Label1"
        Me.txtNumber.TabIndex = 1
        '
        'chkComm_Acs
        '
        Me.chkComm_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.chkComm_Acs.Location = New System.Drawing.Point(48, 72)
        Me.chkComm_Acs.Name = "chkComm_Acs"
        Me.chkComm_Acs.Size = New System.Drawing.Size(236, 20)
        Me.chkComm_Acs.TabIndex = 3
        Me.chkComm_Acs.Text = "海外通信機能ON"
        '
        'chkG3_Acs
        '
        Me.chkG3_Acs.Location = New System.Drawing.Point(32, 48)
        Me.chkG3_Acs.Name = "chkG3_Acs"
        Me.chkG3_Acs.Size = New System.Drawing.Size(252, 20)
        Me.chkG3_Acs.TabIndex = 2
        Me.chkG3_Acs.Text = "Specify an each G3 address"
        '
        'lblNumber_Acs
        '
        Me.lblNumber_Acs.Location = New System.Drawing.Point(16, 20)
        Me.lblNumber_Acs.Name = "lblNumber_Acs"
        Me.lblNumber_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblNumber_Acs.TabIndex = 0
        Me.lblNumber_Acs.Text = "宛先:"
        Me.lblNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlFax
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlFax"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.grpV34ECM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
