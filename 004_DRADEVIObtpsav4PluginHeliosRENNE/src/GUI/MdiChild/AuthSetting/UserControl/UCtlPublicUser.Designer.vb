Namespace GUI.MdiChild.AuthSetting.UserControl
    Partial Class UCtlPublicUser
        Inherits System.Windows.Forms.UserControl

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private components As System.ComponentModel.IContainer

        'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlPublicUser))
            Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
            Me.chkData_Acs = New System.Windows.Forms.CheckBox()
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.chkLogin_Acs = New System.Windows.Forms.CheckBox()
            Me.cmbAddressManualInput = New System.Windows.Forms.ComboBox()
            Me.lblAddressManualInput = New System.Windows.Forms.Label()
            Me.dgvFunctionLimit = New System.Windows.Forms.DataGridView()
            Me.colPlugin = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.colInst = New System.Windows.Forms.DataGridViewComboBoxColumn()
            Me.clbFunctionPermission = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckList()
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvFunctionLimit, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'chkData_Acs
            '
            Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkData_Acs.Location = New System.Drawing.Point(16, 4)
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.Size = New System.Drawing.Size(456, 20)
            Me.chkData_Acs.TabIndex = 0
            Me.chkData_Acs.Text = "CheckBox1"
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 190)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(432, 68)
            Me.lblDetail.TabIndex = 2
            '
            'pctInformation
            '
            Me.pctInformation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(18, 188)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 86
            Me.pctInformation.TabStop = False
            '
            'chkLogin_Acs
            '
            Me.chkLogin_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkLogin_Acs.Location = New System.Drawing.Point(36, 28)
            Me.chkLogin_Acs.Name = "chkLogin_Acs"
            Me.chkLogin_Acs.Size = New System.Drawing.Size(436, 20)
            Me.chkLogin_Acs.TabIndex = 87
            Me.chkLogin_Acs.Text = "Default login is permitted"
            '
            'cmbAddressManualInput
            '
            Me.cmbAddressManualInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cmbAddressManualInput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbAddressManualInput.DropDownWidth = 180
            Me.cmbAddressManualInput.Enabled = False
            Me.cmbAddressManualInput.FormattingEnabled = True
            Me.cmbAddressManualInput.Location = New System.Drawing.Point(447, 134)
            Me.cmbAddressManualInput.Name = "cmbAddressManualInput"
            Me.cmbAddressManualInput.Size = New System.Drawing.Size(25, 20)
            Me.cmbAddressManualInput.TabIndex = 88
            Me.cmbAddressManualInput.Visible = False
            '
            'lblAddressManualInput
            '
            Me.lblAddressManualInput.Location = New System.Drawing.Point(286, 137)
            Me.lblAddressManualInput.Name = "lblAddressManualInput"
            Me.lblAddressManualInput.Size = New System.Drawing.Size(13, 17)
            Me.lblAddressManualInput.TabIndex = 89
            Me.lblAddressManualInput.Text = "手動宛先入力許可："
            Me.lblAddressManualInput.Visible = False
            '
            'dgvFunctionLimit
            '
            Me.dgvFunctionLimit.AllowUserToAddRows = False
            Me.dgvFunctionLimit.AllowUserToDeleteRows = False
            Me.dgvFunctionLimit.AllowUserToResizeRows = False
            Me.dgvFunctionLimit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.dgvFunctionLimit.BackgroundColor = System.Drawing.SystemColors.Window
            Me.dgvFunctionLimit.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.dgvFunctionLimit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
            Me.dgvFunctionLimit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPlugin, Me.colInst})
            Me.dgvFunctionLimit.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
            Me.dgvFunctionLimit.Location = New System.Drawing.Point(36, 52)
            Me.dgvFunctionLimit.MultiSelect = False
            Me.dgvFunctionLimit.Name = "dgvFunctionLimit"
            Me.dgvFunctionLimit.RowHeadersVisible = False
            Me.dgvFunctionLimit.RowTemplate.Height = 21
            Me.dgvFunctionLimit.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.dgvFunctionLimit.ShowEditingIcon = False
            Me.dgvFunctionLimit.Size = New System.Drawing.Size(436, 132)
            Me.dgvFunctionLimit.TabIndex = 90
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
            'clbFunctionPermission
            '
            Me.clbFunctionPermission.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.clbFunctionPermission.Enabled = False
            Me.clbFunctionPermission.Location = New System.Drawing.Point(425, 114)
            Me.clbFunctionPermission.Name = "clbFunctionPermission"
            Me.clbFunctionPermission.Size = New System.Drawing.Size(47, 14)
            Me.clbFunctionPermission.TabIndex = 1
            Me.clbFunctionPermission.Visible = False
            '
            'UCtlPublicUser
            '
            Me.Controls.Add(Me.dgvFunctionLimit)
            Me.Controls.Add(Me.lblAddressManualInput)
            Me.Controls.Add(Me.cmbAddressManualInput)
            Me.Controls.Add(Me.chkLogin_Acs)
            Me.Controls.Add(Me.clbFunctionPermission)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlPublicUser"
            Me.Size = New System.Drawing.Size(488, 266)
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvFunctionLimit, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

        Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
        Friend WithEvents clbFunctionPermission As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckList
        Friend WithEvents cmbAddressManualInput As System.Windows.Forms.ComboBox
        Friend WithEvents lblAddressManualInput As System.Windows.Forms.Label
        Friend WithEvents dgvFunctionLimit As DataGridView
        Friend WithEvents colPlugin As DataGridViewTextBoxColumn
        Friend WithEvents colInst As DataGridViewComboBoxColumn
        Friend WithEvents chkLogin_Acs As CheckBox
    End Class
End Namespace
