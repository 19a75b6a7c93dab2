' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminMailPlintCompulsionBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminMailPlintCompulsionBox))
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.chkCompulsionBox_Ace = New System.Windows.Forms.CheckBox()
        Me.lblBoxID = New System.Windows.Forms.TextBox()
        Me.lblBoxName = New System.Windows.Forms.TextBox()
        Me.lblTitleBoxName = New System.Windows.Forms.Label()
        Me.btnUnSelect_Acs = New System.Windows.Forms.Button()
        Me.btnBrowse_AcsD = New System.Windows.Forms.Button()
        Me.lblTitleBoxID = New System.Windows.Forms.Label()
        Me.rdoSelectList_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoCreateBox_Ace = New System.Windows.Forms.RadioButton()
        Me.txtCreateBoxName = New System.Windows.Forms.TextBox()
        Me.lblTitleCreateBoxName = New System.Windows.Forms.Label()
        Me.lblCreateBoxName = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.chkGenFormatAutoCnv = New System.Windows.Forms.CheckBox()
        Me.chkSmbEncryption = New System.Windows.Forms.CheckBox()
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
        Me.lblDetail.Location = New System.Drawing.Point(40, 265)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 72)
        Me.lblDetail.TabIndex = 3
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(18, 265)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 80
        Me.pctInformation.TabStop = False
        '
        'chkCompulsionBox_Ace
        '
        Me.chkCompulsionBox_Ace.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCompulsionBox_Ace.Location = New System.Drawing.Point(18, 8)
        Me.chkCompulsionBox_Ace.Name = "chkCompulsionBox_Ace"
        Me.chkCompulsionBox_Ace.Size = New System.Drawing.Size(498, 20)
        Me.chkCompulsionBox_Ace.TabIndex = 95
        Me.chkCompulsionBox_Ace.Text = "ボックス保存機能を有効にする"
        '
        'lblBoxID
        '
        Me.lblBoxID.Location = New System.Drawing.Point(210, 57)
        Me.lblBoxID.Name = "lblBoxID"
        Me.lblBoxID.ReadOnly = True
        Me.lblBoxID.Size = New System.Drawing.Size(108, 19)
        Me.lblBoxID.TabIndex = 98
        '
        'lblBoxName
        '
        Me.lblBoxName.Location = New System.Drawing.Point(210, 81)
        Me.lblBoxName.Name = "lblBoxName"
        Me.lblBoxName.ReadOnly = True
        Me.lblBoxName.Size = New System.Drawing.Size(240, 19)
        Me.lblBoxName.TabIndex = 100
        '
        'lblTitleBoxName
        '
        Me.lblTitleBoxName.Location = New System.Drawing.Point(56, 84)
        Me.lblTitleBoxName.Name = "lblTitleBoxName"
        Me.lblTitleBoxName.Size = New System.Drawing.Size(136, 31)
        Me.lblTitleBoxName.TabIndex = 99
        Me.lblTitleBoxName.Text = "ボックス名"
        '
        'btnUnSelect_Acs
        '
        Me.btnUnSelect_Acs.Location = New System.Drawing.Point(331, 109)
        Me.btnUnSelect_Acs.Name = "btnUnSelect_Acs"
        Me.btnUnSelect_Acs.Size = New System.Drawing.Size(119, 23)
        Me.btnUnSelect_Acs.TabIndex = 102
        Me.btnUnSelect_Acs.Text = "解除"
        '
        'btnBrowse_AcsD
        '
        Me.btnBrowse_AcsD.Location = New System.Drawing.Point(210, 109)
        Me.btnBrowse_AcsD.Name = "btnBrowse_AcsD"
        Me.btnBrowse_AcsD.Size = New System.Drawing.Size(116, 23)
        Me.btnBrowse_AcsD.TabIndex = 101
        Me.btnBrowse_AcsD.Text = "参照"
        '
        'lblTitleBoxID
        '
        Me.lblTitleBoxID.Location = New System.Drawing.Point(56, 57)
        Me.lblTitleBoxID.Name = "lblTitleBoxID"
        Me.lblTitleBoxID.Size = New System.Drawing.Size(136, 20)
        Me.lblTitleBoxID.TabIndex = 97
        Me.lblTitleBoxID.Text = "ボックスNo."
        Me.lblTitleBoxID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoSelectList_Acs
        '
        Me.rdoSelectList_Acs.Location = New System.Drawing.Point(40, 33)
        Me.rdoSelectList_Acs.Name = "rdoSelectList_Acs"
        Me.rdoSelectList_Acs.Size = New System.Drawing.Size(520, 20)
        Me.rdoSelectList_Acs.TabIndex = 96
        Me.rdoSelectList_Acs.Text = "ボックス一覧から選択"
        '
        'rdoCreateBox_Ace
        '
        Me.rdoCreateBox_Ace.Location = New System.Drawing.Point(40, 138)
        Me.rdoCreateBox_Ace.Name = "rdoCreateBox_Ace"
        Me.rdoCreateBox_Ace.Size = New System.Drawing.Size(520, 20)
        Me.rdoCreateBox_Ace.TabIndex = 103
        Me.rdoCreateBox_Ace.Text = "共有ボックスを自動作成"
        '
        'txtCreateBoxName
        '
        Me.txtCreateBoxName.Location = New System.Drawing.Point(210, 161)
        Me.txtCreateBoxName.Name = "txtCreateBoxName"
        Me.txtCreateBoxName.Size = New System.Drawing.Size(152, 19)
        Me.txtCreateBoxName.TabIndex = 105
        '
        'lblTitleCreateBoxName
        '
        Me.lblTitleCreateBoxName.Location = New System.Drawing.Point(56, 164)
        Me.lblTitleCreateBoxName.Name = "lblTitleCreateBoxName"
        Me.lblTitleCreateBoxName.Size = New System.Drawing.Size(148, 31)
        Me.lblTitleCreateBoxName.TabIndex = 104
        Me.lblTitleCreateBoxName.Text = "ボックス名"
        '
        'lblCreateBoxName
        '
        Me.lblCreateBoxName.Location = New System.Drawing.Point(368, 164)
        Me.lblCreateBoxName.Name = "lblCreateBoxName"
        Me.lblCreateBoxName.Size = New System.Drawing.Size(190, 31)
        Me.lblCreateBoxName.TabIndex = 106
        Me.lblCreateBoxName.Text = "(全角10文字、半角20文字以内)"
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(56, 188)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(148, 31)
        Me.lblPassword.TabIndex = 106
        Me.lblPassword.Text = "パスワード"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(210, 185)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(152, 19)
        Me.txtPassword.TabIndex = 107
        Me.txtPassword.MaxLength = 64
        '
        'chkGenFormatAutoCnv
        '
        Me.chkGenFormatAutoCnv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGenFormatAutoCnv.Location = New System.Drawing.Point(58, 216)
        Me.chkGenFormatAutoCnv.Name = "chkGenFormatAutoCnv"
        Me.chkGenFormatAutoCnv.Size = New System.Drawing.Size(502, 20)
        Me.chkGenFormatAutoCnv.TabIndex = 108
        Me.chkGenFormatAutoCnv.Text = "SMBフォルダー文章登録する"
        '
        'chkSmbEncryption
        '
        Me.chkSmbEncryption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSmbEncryption.Location = New System.Drawing.Point(58, 241)
        Me.chkSmbEncryption.Name = "chkSmbEncryption"
        Me.chkSmbEncryption.Size = New System.Drawing.Size(502, 20)
        Me.chkSmbEncryption.TabIndex = 109
        Me.chkSmbEncryption.Text = "SMBフォルダー暗号化設定を有効にする"
        '
        'UCtlAdminMailPlintCompulsionBox
        '
        Me.Controls.Add(Me.chkSmbEncryption)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.chkGenFormatAutoCnv)
        Me.Controls.Add(Me.lblCreateBoxName)
        Me.Controls.Add(Me.txtCreateBoxName)
        Me.Controls.Add(Me.lblTitleCreateBoxName)
        Me.Controls.Add(Me.rdoCreateBox_Ace)
        Me.Controls.Add(Me.lblBoxID)
        Me.Controls.Add(Me.lblBoxName)
        Me.Controls.Add(Me.lblTitleBoxName)
        Me.Controls.Add(Me.btnUnSelect_Acs)
        Me.Controls.Add(Me.btnBrowse_AcsD)
        Me.Controls.Add(Me.lblTitleBoxID)
        Me.Controls.Add(Me.rdoSelectList_Acs)
        Me.Controls.Add(Me.chkCompulsionBox_Ace)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminMailPlintCompulsionBox"
        Me.Size = New System.Drawing.Size(576, 308)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents chkCompulsionBox_Ace As System.Windows.Forms.CheckBox
    Friend WithEvents lblBoxID As System.Windows.Forms.TextBox
    Friend WithEvents lblBoxName As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleBoxName As System.Windows.Forms.Label
    Friend WithEvents btnUnSelect_Acs As System.Windows.Forms.Button
    Friend WithEvents btnBrowse_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblTitleBoxID As System.Windows.Forms.Label
    Friend WithEvents rdoSelectList_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCreateBox_Ace As System.Windows.Forms.RadioButton
    Friend WithEvents txtCreateBoxName As System.Windows.Forms.TextBox
    Friend WithEvents lblTitleCreateBoxName As System.Windows.Forms.Label
    Friend WithEvents lblCreateBoxName As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkGenFormatAutoCnv As System.Windows.Forms.CheckBox
    Friend WithEvents chkSmbEncryption As System.Windows.Forms.CheckBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
End Class
End Namespace
