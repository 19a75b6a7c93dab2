' Counterpart of plugin 004's FEdit (data objects V751 instead of V719).
Namespace GUI.Setting.Authentication.Track
Partial Class FEdit
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lblTrackName_Acs = New System.Windows.Forms.Label
        Me.hlpTrackEdit = New System.Windows.Forms.HelpProvider
        Me.ttpTrackEdit = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.pnlFooter = New System.Windows.Forms.Panel
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.txtTrackName = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText
        Me.txtTrackInfo = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText
        Me.clbEnabled = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlCheckList
        Me.tbFuncLimit = New System.Windows.Forms.TabControl
        Me.tabBasicInformation = New System.Windows.Forms.TabPage
        Me.dgvFunctionLimit = New System.Windows.Forms.DataGridView
        Me.colPlugin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colInst = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.lblSetByFunc = New System.Windows.Forms.Label
        Me.tabCounterLimit = New System.Windows.Forms.TabPage
        Me.ctlLimit = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingAll
        Me.tabBoxLimit = New System.Windows.Forms.TabPage
        Me.ctlBoxLimit = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingNum
        Me.tabAccountStop = New System.Windows.Forms.TabPage
        Me.ctlAccountStop = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlAccountStop
        Me.tabCustomPattern = New System.Windows.Forms.TabPage
        Me.grpScanCustomPattern = New System.Windows.Forms.GroupBox
        Me.chkScanCustomPatternEnable = New System.Windows.Forms.CheckBox
        Me.lblScanCustomPattern = New System.Windows.Forms.Label
        Me.cmbScanCustomPattern = New System.Windows.Forms.ComboBox
        Me.grpCustomPattern = New System.Windows.Forms.GroupBox
        Me.chkCopyCustomPatternEnable = New System.Windows.Forms.CheckBox
        Me.cmbCopyCustomPattern = New System.Windows.Forms.ComboBox
        Me.lblCopyCustomPattern = New System.Windows.Forms.Label
        Me.pnlFooter.SuspendLayout()
        Me.tbFuncLimit.SuspendLayout()
        Me.tabBasicInformation.SuspendLayout()
        CType(Me.dgvFunctionLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCounterLimit.SuspendLayout()
        Me.tabBoxLimit.SuspendLayout()
        Me.tabAccountStop.SuspendLayout()
        Me.tabCustomPattern.SuspendLayout()
        Me.grpScanCustomPattern.SuspendLayout()
        Me.grpCustomPattern.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTrackName_Acs
        '
        Me.lblTrackName_Acs.Location = New System.Drawing.Point(8, 16)
        Me.lblTrackName_Acs.Name = "lblTrackName_Acs"
        Me.lblTrackName_Acs.Size = New System.Drawing.Size(208, 20)
        Me.lblTrackName_Acs.TabIndex = 0
        Me.lblTrackName_Acs.Tag = "03041"
        Me.lblTrackName_Acs.Text = "部門名"
        Me.lblTrackName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hlpTrackEdit
        '
        Me.hlpTrackEdit.HelpNamespace = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        Me.ttpTrackEdit.SetToolTip(Me.btnCancel, "40017")
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(358, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        Me.ttpTrackEdit.SetToolTip(Me.btnOK, "40016")
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.lblNecessary)
        Me.pnlFooter.Controls.Add(Me.lnkHelp)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Controls.Add(Me.btnOK)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 362)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(592, 44)
        Me.pnlFooter.TabIndex = 7
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(132, 16)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(176, 16)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*;必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(13, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTrackName
        '
        Me.txtTrackName.Location = New System.Drawing.Point(220, 16)
        Me.txtTrackName.MaxLength = 19
        Me.txtTrackName.Name = "txtTrackName"
        Me.txtTrackName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTrackName.Size = New System.Drawing.Size(364, 20)
        Me.txtTrackName.SupplementText = "(全角xx字、半角xx字以内)"
        Me.txtTrackName.TabIndex = 1
        Me.txtTrackName.TextReadOnly = False
        '
        'txtPassword
        '
        Me.txtPassword.LabelSupplement = "(全角xx字、半角xx字以内)"
        Me.txtPassword.LabelTitle = "パスワード"
        Me.txtPassword.Location = New System.Drawing.Point(8, 40)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(576, 20)
        Me.txtPassword.TabIndex = 2
        '
        'txtTrackInfo
        '
        Me.txtTrackInfo.LabelSupplement = "(全角xx字、半角xx字以内)"
        Me.txtTrackInfo.LabelTitle = "部門情報"
        Me.txtTrackInfo.Location = New System.Drawing.Point(8, 64)
        Me.txtTrackInfo.Name = "txtTrackInfo"
        Me.txtTrackInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTrackInfo.Size = New System.Drawing.Size(576, 20)
        Me.txtTrackInfo.TabIndex = 3
        '
        'clbEnabled
        '
        Me.clbEnabled.Enabled = False
        Me.clbEnabled.Location = New System.Drawing.Point(534, 88)
        Me.clbEnabled.Name = "clbEnabled"
        Me.clbEnabled.Size = New System.Drawing.Size(50, 15)
        Me.clbEnabled.TabIndex = 5
        Me.clbEnabled.Visible = False
        '
        'tbFuncLimit
        '
        Me.tbFuncLimit.Controls.Add(Me.tabBasicInformation)
        Me.tbFuncLimit.Controls.Add(Me.tabCounterLimit)
        Me.tbFuncLimit.Controls.Add(Me.tabBoxLimit)
        Me.tbFuncLimit.Controls.Add(Me.tabAccountStop)
        Me.tbFuncLimit.Controls.Add(Me.tabCustomPattern)
        Me.tbFuncLimit.Location = New System.Drawing.Point(8, 103)
        Me.tbFuncLimit.Name = "tbFuncLimit"
        Me.tbFuncLimit.SelectedIndex = 0
        Me.tbFuncLimit.Size = New System.Drawing.Size(576, 253)
        Me.tbFuncLimit.TabIndex = 8
        '
        'tabBasicInformation
        '
        Me.tabBasicInformation.Controls.Add(Me.dgvFunctionLimit)
        Me.tabBasicInformation.Controls.Add(Me.lblSetByFunc)
        Me.tabBasicInformation.Location = New System.Drawing.Point(4, 21)
        Me.tabBasicInformation.Name = "tabBasicInformation"
        Me.tabBasicInformation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBasicInformation.Size = New System.Drawing.Size(568, 228)
        Me.tabBasicInformation.TabIndex = 3
        Me.tabBasicInformation.Text = "機能制限"
        Me.tabBasicInformation.UseVisualStyleBackColor = True
        '
        'dgvFunctionLimit
        '
        Me.dgvFunctionLimit.AllowUserToAddRows = False
        Me.dgvFunctionLimit.AllowUserToDeleteRows = False
        Me.dgvFunctionLimit.AllowUserToResizeRows = False
        Me.dgvFunctionLimit.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvFunctionLimit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvFunctionLimit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFunctionLimit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPlugin, Me.colInst})
        Me.dgvFunctionLimit.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvFunctionLimit.Location = New System.Drawing.Point(5, 47)
        Me.dgvFunctionLimit.MultiSelect = False
        Me.dgvFunctionLimit.Name = "dgvFunctionLimit"
        Me.dgvFunctionLimit.RowHeadersVisible = False
        Me.dgvFunctionLimit.RowTemplate.Height = 21
        Me.dgvFunctionLimit.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFunctionLimit.ShowEditingIcon = False
        Me.dgvFunctionLimit.Size = New System.Drawing.Size(556, 168)
        Me.dgvFunctionLimit.TabIndex = 6
        '
        'colPlugin
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.colPlugin.DefaultCellStyle = DataGridViewCellStyle1
        Me.colPlugin.HeaderText = "プラグイン"
        Me.colPlugin.Name = "colPlugin"
        Me.colPlugin.ReadOnly = True
        Me.colPlugin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colPlugin.Width = 250
        '
        'colInst
        '
        Me.colInst.HeaderText = "インストール"
        Me.colInst.Name = "colInst"
        Me.colInst.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colInst.Width = 80
        '
        'lblSetByFunc
        '
        Me.lblSetByFunc.Location = New System.Drawing.Point(3, 16)
        Me.lblSetByFunc.Name = "lblSetByFunc"
        Me.lblSetByFunc.Size = New System.Drawing.Size(208, 28)
        Me.lblSetByFunc.TabIndex = 5
        Me.lblSetByFunc.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_txtItem_lblSupplement_ToolTip
        Me.lblSetByFunc.Text = "機能ごとの許可設定："
        '
        'tabCounterLimit
        '
        Me.tabCounterLimit.Controls.Add(Me.ctlLimit)
        Me.tabCounterLimit.Location = New System.Drawing.Point(4, 21)
        Me.tabCounterLimit.Name = "tabCounterLimit"
        Me.tabCounterLimit.Size = New System.Drawing.Size(568, 228)
        Me.tabCounterLimit.TabIndex = 0
        Me.tabCounterLimit.Text = "カウンタ上限値"
        Me.tabCounterLimit.UseVisualStyleBackColor = True
        '
        'ctlLimit
        '
        Me.ctlLimit.LabelCounterValue = "カウンタ値"
        Me.ctlLimit.LabelLimitSetting = "上限値設定"
        Me.ctlLimit.LabelLimitValue = "現在の上限値"
        Me.ctlLimit.Location = New System.Drawing.Point(4, 8)
        Me.ctlLimit.Name = "ctlLimit"
        Me.ctlLimit.Size = New System.Drawing.Size(556, 132)
        Me.ctlLimit.TabIndex = 1
        '
        'tabBoxLimit
        '
        Me.tabBoxLimit.Controls.Add(Me.ctlBoxLimit)
        Me.tabBoxLimit.Location = New System.Drawing.Point(4, 21)
        Me.tabBoxLimit.Name = "tabBoxLimit"
        Me.tabBoxLimit.Size = New System.Drawing.Size(568, 228)
        Me.tabBoxLimit.TabIndex = 1
        Me.tabBoxLimit.Text = "ボックス上限値"
        Me.tabBoxLimit.UseVisualStyleBackColor = True
        '
        'ctlBoxLimit
        '
        Me.ctlBoxLimit.LabelLimitSetting = "上限値設定"
        Me.ctlBoxLimit.Location = New System.Drawing.Point(4, 8)
        Me.ctlBoxLimit.Name = "ctlBoxLimit"
        Me.ctlBoxLimit.Size = New System.Drawing.Size(556, 132)
        Me.ctlBoxLimit.TabIndex = 0
        '
        'tabAccountStop
        '
        Me.tabAccountStop.Controls.Add(Me.ctlAccountStop)
        Me.tabAccountStop.Location = New System.Drawing.Point(4, 21)
        Me.tabAccountStop.Name = "tabAccountStop"
        Me.tabAccountStop.Size = New System.Drawing.Size(568, 228)
        Me.tabAccountStop.TabIndex = 2
        Me.tabAccountStop.Text = "一時利用停止"
        Me.tabAccountStop.UseVisualStyleBackColor = True
        '
        'ctlAccountStop
        '
        Me.ctlAccountStop.Location = New System.Drawing.Point(3, 12)
        Me.ctlAccountStop.Name = "ctlAccountStop"
        Me.ctlAccountStop.Size = New System.Drawing.Size(429, 113)
        Me.ctlAccountStop.TabIndex = 0
        Me.ctlAccountStop.TitleText = "利用を一時停止する"
        '
        'tabCustomPattern
        '
        Me.tabCustomPattern.Controls.Add(Me.grpScanCustomPattern)
        Me.tabCustomPattern.Controls.Add(Me.grpCustomPattern)
        Me.tabCustomPattern.Location = New System.Drawing.Point(4, 21)
        Me.tabCustomPattern.Name = "tabCustomPattern"
        Me.tabCustomPattern.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCustomPattern.Size = New System.Drawing.Size(568, 228)
        Me.tabCustomPattern.TabIndex = 4
        Me.tabCustomPattern.Text = "パネル設定"
        Me.tabCustomPattern.UseVisualStyleBackColor = True
        '
        'grpScanCustomPattern
        '
        Me.grpScanCustomPattern.Controls.Add(Me.chkScanCustomPatternEnable)
        Me.grpScanCustomPattern.Controls.Add(Me.lblScanCustomPattern)
        Me.grpScanCustomPattern.Controls.Add(Me.cmbScanCustomPattern)
        Me.grpScanCustomPattern.Location = New System.Drawing.Point(6, 98)
        Me.grpScanCustomPattern.Name = "grpScanCustomPattern"
        Me.grpScanCustomPattern.Size = New System.Drawing.Size(556, 75)
        Me.grpScanCustomPattern.TabIndex = 13
        Me.grpScanCustomPattern.TabStop = False
        Me.grpScanCustomPattern.Text = "スキャンパネル"
        '
        'chkScanCustomPatternEnable
        '
        Me.chkScanCustomPatternEnable.AutoSize = True
        Me.chkScanCustomPatternEnable.Location = New System.Drawing.Point(15, 18)
        Me.chkScanCustomPatternEnable.Name = "chkScanCustomPatternEnable"
        Me.chkScanCustomPatternEnable.Size = New System.Drawing.Size(194, 16)
        Me.chkScanCustomPatternEnable.TabIndex = 0
        Me.chkScanCustomPatternEnable.Text = "スキャンカスタムパターンを有効にする"
        Me.chkScanCustomPatternEnable.UseVisualStyleBackColor = True
        '
        'lblScanCustomPattern
        '
        Me.lblScanCustomPattern.Location = New System.Drawing.Point(112, 40)
        Me.lblScanCustomPattern.Name = "lblScanCustomPattern"
        Me.lblScanCustomPattern.Size = New System.Drawing.Size(198, 30)
        Me.lblScanCustomPattern.TabIndex = 1
        Me.lblScanCustomPattern.Text = "スキャンカスタムパターン"
        '
        'cmbScanCustomPattern
        '
        Me.cmbScanCustomPattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScanCustomPattern.FormattingEnabled = True
        Me.cmbScanCustomPattern.Location = New System.Drawing.Point(316, 37)
        Me.cmbScanCustomPattern.Name = "cmbScanCustomPattern"
        Me.cmbScanCustomPattern.Size = New System.Drawing.Size(219, 20)
        Me.cmbScanCustomPattern.TabIndex = 2
        '
        'grpCustomPattern
        '
        Me.grpCustomPattern.Controls.Add(Me.chkCopyCustomPatternEnable)
        Me.grpCustomPattern.Controls.Add(Me.cmbCopyCustomPattern)
        Me.grpCustomPattern.Controls.Add(Me.lblCopyCustomPattern)
        Me.grpCustomPattern.Location = New System.Drawing.Point(6, 17)
        Me.grpCustomPattern.Name = "grpCustomPattern"
        Me.grpCustomPattern.Size = New System.Drawing.Size(556, 75)
        Me.grpCustomPattern.TabIndex = 12
        Me.grpCustomPattern.TabStop = False
        Me.grpCustomPattern.Text = "コピーパネル"
        '
        'chkCopyCustomPatternEnable
        '
        Me.chkCopyCustomPatternEnable.AutoSize = True
        Me.chkCopyCustomPatternEnable.Location = New System.Drawing.Point(15, 18)
        Me.chkCopyCustomPatternEnable.Name = "chkCopyCustomPatternEnable"
        Me.chkCopyCustomPatternEnable.Size = New System.Drawing.Size(185, 16)
        Me.chkCopyCustomPatternEnable.TabIndex = 0
        Me.chkCopyCustomPatternEnable.Text = "コピーカスタムパターンを有効にする"
        Me.chkCopyCustomPatternEnable.UseVisualStyleBackColor = True
        '
        'cmbCopyCustomPattern
        '
        Me.cmbCopyCustomPattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCopyCustomPattern.FormattingEnabled = True
        Me.cmbCopyCustomPattern.Location = New System.Drawing.Point(316, 37)
        Me.cmbCopyCustomPattern.Name = "cmbCopyCustomPattern"
        Me.cmbCopyCustomPattern.Size = New System.Drawing.Size(219, 20)
        Me.cmbCopyCustomPattern.TabIndex = 2
        '
        'lblCopyCustomPattern
        '
        Me.lblCopyCustomPattern.Location = New System.Drawing.Point(112, 40)
        Me.lblCopyCustomPattern.Name = "lblCopyCustomPattern"
        Me.lblCopyCustomPattern.Size = New System.Drawing.Size(198, 30)
        Me.lblCopyCustomPattern.TabIndex = 1
        Me.lblCopyCustomPattern.Text = "コピーカスタムパターン"
        '
        'FEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.tbFuncLimit)
        Me.Controls.Add(Me.clbEnabled)
        Me.Controls.Add(Me.txtTrackInfo)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtTrackName)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.lblTrackName_Acs)
        Me.hlpTrackEdit.SetHelpKeyword(Me, "/data/ABU2_authTrackEdit.html")
        Me.Name = "FEdit"
        Me.hlpTrackEdit.SetShowHelp(Me, True)
        Me.Text = "FEdit"
        Me.pnlFooter.ResumeLayout(False)
        Me.tbFuncLimit.ResumeLayout(False)
        Me.tabBasicInformation.ResumeLayout(False)
        CType(Me.dgvFunctionLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCounterLimit.ResumeLayout(False)
        Me.tabBoxLimit.ResumeLayout(False)
        Me.tabAccountStop.ResumeLayout(False)
        Me.tabCustomPattern.ResumeLayout(False)
        Me.grpScanCustomPattern.ResumeLayout(False)
        Me.grpScanCustomPattern.PerformLayout()
        Me.grpCustomPattern.ResumeLayout(False)
        Me.grpCustomPattern.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hlpTrackEdit As System.Windows.Forms.HelpProvider
    Friend WithEvents ttpTrackEdit As System.Windows.Forms.ToolTip
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtTrackName As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText
    Friend WithEvents txtTrackInfo As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText
    Friend WithEvents clbEnabled As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlCheckList
    Friend WithEvents lblTrackName_Acs As System.Windows.Forms.Label
    Friend WithEvents tbFuncLimit As System.Windows.Forms.TabControl
    Friend WithEvents tabCounterLimit As System.Windows.Forms.TabPage
    Friend WithEvents tabBoxLimit As System.Windows.Forms.TabPage
    Friend WithEvents ctlLimit As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingAll
    Friend WithEvents tabAccountStop As System.Windows.Forms.TabPage
    Friend WithEvents ctlAccountStop As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlAccountStop
    Friend WithEvents tabBasicInformation As System.Windows.Forms.TabPage
    Friend WithEvents lblSetByFunc As System.Windows.Forms.Label
    Friend WithEvents dgvFunctionLimit As System.Windows.Forms.DataGridView
    Friend WithEvents colPlugin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInst As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents tabCustomPattern As System.Windows.Forms.TabPage
    Friend WithEvents lblScanCustomPattern As System.Windows.Forms.Label
    Friend WithEvents cmbScanCustomPattern As System.Windows.Forms.ComboBox
    Friend WithEvents lblCopyCustomPattern As System.Windows.Forms.Label
    Friend WithEvents cmbCopyCustomPattern As System.Windows.Forms.ComboBox
    Friend WithEvents chkCopyCustomPatternEnable As System.Windows.Forms.CheckBox
    Friend WithEvents grpCustomPattern As System.Windows.Forms.GroupBox
    Friend WithEvents grpScanCustomPattern As System.Windows.Forms.GroupBox
    Friend WithEvents chkScanCustomPatternEnable As System.Windows.Forms.CheckBox
    Friend WithEvents ctlBoxLimit As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingNum
End Class
End Namespace
