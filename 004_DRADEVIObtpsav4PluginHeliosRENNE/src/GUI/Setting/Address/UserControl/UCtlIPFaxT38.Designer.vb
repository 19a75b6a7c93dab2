' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
Partial Class UCtlIPFaxT38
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.lblConnectionMode_Acs = New System.Windows.Forms.Label()
        Me.cmbConnectionMode = New System.Windows.Forms.ComboBox()
        Me.lblLineSetting_Acs = New System.Windows.Forms.Label()
        Me.cmbLineSetting = New System.Windows.Forms.ComboBox()
        Me.grpTransmissionMethod = New System.Windows.Forms.GroupBox()
        Me.lblPortNumber_Acs = New System.Windows.Forms.Label()
        Me.lblSipUserName_Acs = New System.Windows.Forms.Label()
        Me.rdoSipServerMethod_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoDirectMethod_Acs = New System.Windows.Forms.RadioButton()
        Me.lbIIPAddressURI_Acs = New System.Windows.Forms.Label()
        Me.txtPortNumber = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtSipUserName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtIPAddressURI = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.grpSetting.SuspendLayout()
        Me.grpTransmissionMethod.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.lblConnectionMode_Acs)
        Me.grpSetting.Controls.Add(Me.cmbConnectionMode)
        Me.grpSetting.Controls.Add(Me.lblLineSetting_Acs)
        Me.grpSetting.Controls.Add(Me.cmbLineSetting)
        Me.grpSetting.Controls.Add(Me.grpTransmissionMethod)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(580, 256)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "IPFaxT38設定"
        '
        'lblConnectionMode_Acs
        '
        Me.lblConnectionMode_Acs.Location = New System.Drawing.Point(16, 208)
        Me.lblConnectionMode_Acs.Name = "lblConnectionMode_Acs"
        Me.lblConnectionMode_Acs.Size = New System.Drawing.Size(145, 19)
        Me.lblConnectionMode_Acs.TabIndex = 3
        Me.lblConnectionMode_Acs.Text = "接続モード"
        '
        'cmbConnectionMode
        '
        Me.cmbConnectionMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConnectionMode.Location = New System.Drawing.Point(170, 206)
        Me.cmbConnectionMode.Name = "cmbConnectionMode"
        Me.cmbConnectionMode.Size = New System.Drawing.Size(144, 21)
        Me.cmbConnectionMode.TabIndex = 4
        '
        'lblLineSetting_Acs
        '
        Me.lblLineSetting_Acs.Location = New System.Drawing.Point(16, 21)
        Me.lblLineSetting_Acs.Name = "lblLineSetting_Acs"
        Me.lblLineSetting_Acs.Size = New System.Drawing.Size(145, 19)
        Me.lblLineSetting_Acs.TabIndex = 0
        Me.lblLineSetting_Acs.Text = "回線指定"
        '
        'cmbLineSetting
        '
        Me.cmbLineSetting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineSetting.Location = New System.Drawing.Point(170, 19)
        Me.cmbLineSetting.Name = "cmbLineSetting"
        Me.cmbLineSetting.Size = New System.Drawing.Size(144, 21)
        Me.cmbLineSetting.TabIndex = 1
        '
        'grpTransmissionMethod
        '
        Me.grpTransmissionMethod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTransmissionMethod.Controls.Add(Me.txtPortNumber)
        Me.grpTransmissionMethod.Controls.Add(Me.lblPortNumber_Acs)
        Me.grpTransmissionMethod.Controls.Add(Me.txtSipUserName)
        Me.grpTransmissionMethod.Controls.Add(Me.lblSipUserName_Acs)
        Me.grpTransmissionMethod.Controls.Add(Me.rdoSipServerMethod_Acs)
        Me.grpTransmissionMethod.Controls.Add(Me.rdoDirectMethod_Acs)
        Me.grpTransmissionMethod.Controls.Add(Me.txtIPAddressURI)
        Me.grpTransmissionMethod.Controls.Add(Me.lbIIPAddressURI_Acs)
        Me.grpTransmissionMethod.Location = New System.Drawing.Point(19, 46)
        Me.grpTransmissionMethod.Name = "grpTransmissionMethod"
        Me.grpTransmissionMethod.Size = New System.Drawing.Size(555, 148)
        Me.grpTransmissionMethod.TabIndex = 2
        Me.grpTransmissionMethod.TabStop = False
        Me.grpTransmissionMethod.Text = "送信方法設定"
        '
        'lblPortNumber_Acs
        '
        Me.lblPortNumber_Acs.Location = New System.Drawing.Point(33, 69)
        Me.lblPortNumber_Acs.Name = "lblPortNumber_Acs"
        Me.lblPortNumber_Acs.Size = New System.Drawing.Size(200, 20)
        Me.lblPortNumber_Acs.TabIndex = 3
        Me.lblPortNumber_Acs.Text = "ポート番号"
        Me.lblPortNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSipUserName_Acs
        '
        Me.lblSipUserName_Acs.Location = New System.Drawing.Point(33, 121)
        Me.lblSipUserName_Acs.Name = "lblSipUserName_Acs"
        Me.lblSipUserName_Acs.Size = New System.Drawing.Size(220, 20)
        Me.lblSipUserName_Acs.TabIndex = 6
        Me.lblSipUserName_Acs.Text = "SIPユーザ名"
        Me.lblSipUserName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoSipServerMethod_Acs
        '
        Me.rdoSipServerMethod_Acs.Location = New System.Drawing.Point(16, 95)
        Me.rdoSipServerMethod_Acs.Name = "rdoSipServerMethod_Acs"
        Me.rdoSipServerMethod_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoSipServerMethod_Acs.TabIndex = 5
        Me.rdoSipServerMethod_Acs.Text = "SIPサーバ経由"
        '
        'rdoDirectMethod_Acs
        '
        Me.rdoDirectMethod_Acs.Location = New System.Drawing.Point(16, 20)
        Me.rdoDirectMethod_Acs.Name = "rdoDirectMethod_Acs"
        Me.rdoDirectMethod_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoDirectMethod_Acs.TabIndex = 0
        Me.rdoDirectMethod_Acs.Text = "送信先 直接指定"
        '
        'lbIIPAddressURI_Acs
        '
        Me.lbIIPAddressURI_Acs.Location = New System.Drawing.Point(33, 46)
        Me.lbIIPAddressURI_Acs.Name = "lbIIPAddressURI_Acs"
        Me.lbIIPAddressURI_Acs.Size = New System.Drawing.Size(200, 20)
        Me.lbIIPAddressURI_Acs.TabIndex = 1
        Me.lbIIPAddressURI_Acs.Text = "IPアドレス/URI"
        Me.lbIIPAddressURI_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPortNumber
        '
        Me.txtPortNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPortNumber.Location = New System.Drawing.Point(250, 69)
        Me.txtPortNumber.MaxLength = 32767
        Me.txtPortNumber.Name = "txtPortNumber"
        Me.txtPortNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPortNumber.Size = New System.Drawing.Size(300, 20)
        Me.txtPortNumber.SupplementText = "Label1"
        Me.txtPortNumber.TabIndex = 4
        Me.txtPortNumber.TextReadOnly = False
        '
        'txtSipUserName
        '
        Me.txtSipUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSipUserName.Location = New System.Drawing.Point(250, 121)
        Me.txtSipUserName.MaxLength = 32767
        Me.txtSipUserName.Name = "txtSipUserName"
        Me.txtSipUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSipUserName.Size = New System.Drawing.Size(300, 20)
        Me.txtSipUserName.SupplementText = "Label1"
        Me.txtSipUserName.TabIndex = 7
        Me.txtSipUserName.TextReadOnly = False
        '
        'txtIPAddressURI
        '
        Me.txtIPAddressURI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIPAddressURI.Location = New System.Drawing.Point(250, 46)
        Me.txtIPAddressURI.MaxLength = 32767
        Me.txtIPAddressURI.Name = "txtIPAddressURI"
        Me.txtIPAddressURI.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIPAddressURI.Size = New System.Drawing.Size(300, 20)
        Me.txtIPAddressURI.SupplementText = "Label1"
        Me.txtIPAddressURI.TabIndex = 2
        Me.txtIPAddressURI.TextReadOnly = False
        '
        'UCtlIPFaxT38
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlIPFaxT38"
        Me.Size = New System.Drawing.Size(592, 270)
        Me.grpSetting.ResumeLayout(False)
        Me.grpTransmissionMethod.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbIIPAddressURI_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtIPAddressURI As GUI.UserComponent.PsaInputText
    Friend WithEvents grpTransmissionMethod As System.Windows.Forms.GroupBox
    Friend WithEvents rdoDirectMethod_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSipServerMethod_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents cmbLineSetting As System.Windows.Forms.ComboBox
    Friend WithEvents lblConnectionMode_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbConnectionMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtPortNumber As GUI.UserComponent.PsaInputText
    Friend WithEvents lblPortNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSipUserName As GUI.UserComponent.PsaInputText
    Friend WithEvents lblSipUserName_Acs As System.Windows.Forms.Label
    Friend WithEvents lblLineSetting_Acs As System.Windows.Forms.Label
End Class
End Namespace
