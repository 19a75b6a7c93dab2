Namespace GUI.MdiChild.AuthSetting.UserControl
Partial Class UCtlEmpowermentAuthority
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

    Friend chkEdit_Acs As System.Windows.Forms.CheckBox
    Friend chkBoxAdmin_Acs As System.Windows.Forms.CheckBox
    Friend chkAdmin_Acs As System.Windows.Forms.CheckBox
    Friend cmbAdminType As System.Windows.Forms.ComboBox
    Friend lblAdminType As System.Windows.Forms.Label
    Friend chkSecurity_Acs As System.Windows.Forms.CheckBox
    Friend chkNetwork_Acs As System.Windows.Forms.CheckBox
    Friend chkEditAdminType As System.Windows.Forms.CheckBox
    Friend chkAuthentication_Acs As System.Windows.Forms.CheckBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkAdmin_Acs = New System.Windows.Forms.CheckBox()
        Me.chkEdit_Acs = New System.Windows.Forms.CheckBox()
        Me.chkBoxAdmin_Acs = New System.Windows.Forms.CheckBox()
        Me.cmbAdminType = New System.Windows.Forms.ComboBox()
        Me.lblAdminType = New System.Windows.Forms.Label()
        Me.chkSecurity_Acs = New System.Windows.Forms.CheckBox()
        Me.chkNetwork_Acs = New System.Windows.Forms.CheckBox()
        Me.chkAuthentication_Acs = New System.Windows.Forms.CheckBox()
        Me.chkEditAdminType = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'chkAdmin_Acs
        '
        Me.chkAdmin_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdmin_Acs.Location = New System.Drawing.Point(18, 39)
        Me.chkAdmin_Acs.Name = "chkAdmin_Acs"
        Me.chkAdmin_Acs.Size = New System.Drawing.Size(464, 20)
        Me.chkAdmin_Acs.TabIndex = 0
        Me.chkAdmin_Acs.Text = "Admin"
        AddHandler Me.chkAdmin_Acs.CheckedChanged, AddressOf Me.chkAdmin_Acs_CheckedChanged
        '
        'chkEdit_Acs
        '
        Me.chkEdit_Acs.AutoSize = True
        Me.chkEdit_Acs.Location = New System.Drawing.Point(18, 15)
        Me.chkEdit_Acs.Name = "chkEdit_Acs"
        Me.chkEdit_Acs.Size = New System.Drawing.Size(69, 17)
        Me.chkEdit_Acs.TabIndex = 1
        Me.chkEdit_Acs.Text = "編集する"
        Me.chkEdit_Acs.UseVisualStyleBackColor = True
        AddHandler Me.chkEdit_Acs.CheckedChanged, AddressOf Me.chkEdit_Acs_CheckedChanged
        '
        'chkBoxAdmin_Acs
        '
        Me.chkBoxAdmin_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBoxAdmin_Acs.Location = New System.Drawing.Point(18, 180)
        Me.chkBoxAdmin_Acs.Name = "chkBoxAdmin_Acs"
        Me.chkBoxAdmin_Acs.Size = New System.Drawing.Size(244, 35)
        Me.chkBoxAdmin_Acs.TabIndex = 6
        Me.chkBoxAdmin_Acs.Text = "BoxAdmin"
        AddHandler Me.chkBoxAdmin_Acs.CheckedChanged, AddressOf Me.chkBoxAdmin_Acs_CheckedChanged
        '
        'cmbAdminType
        '
        Me.cmbAdminType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAdminType.Location = New System.Drawing.Point(286, 86)
        Me.cmbAdminType.Name = "cmbAdminType"
        Me.cmbAdminType.Size = New System.Drawing.Size(207, 21)
        Me.cmbAdminType.TabIndex = 2
        AddHandler Me.cmbAdminType.SelectedValueChanged, AddressOf Me.cmbAdminType_SelectedValueChanged
        '
        'lblAdminType
        '
        Me.lblAdminType.Location = New System.Drawing.Point(92, 89)
        Me.lblAdminType.Name = "lblAdminType"
        Me.lblAdminType.Size = New System.Drawing.Size(170, 44)
        Me.lblAdminType.TabIndex = 0
        Me.lblAdminType.Text = "AdminType"
        '
        'chkSecurity_Acs
        '
        Me.chkSecurity_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSecurity_Acs.Location = New System.Drawing.Point(286, 113)
        Me.chkSecurity_Acs.Name = "chkSecurity_Acs"
        Me.chkSecurity_Acs.Size = New System.Drawing.Size(263, 20)
        Me.chkSecurity_Acs.TabIndex = 3
        Me.chkSecurity_Acs.Text = "Security"
        AddHandler Me.chkSecurity_Acs.CheckedChanged, AddressOf Me.chkSecurity_Acs_CheckedChanged
        '
        'chkNetwork_Acs
        '
        Me.chkNetwork_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNetwork_Acs.Location = New System.Drawing.Point(286, 137)
        Me.chkNetwork_Acs.Name = "chkNetwork_Acs"
        Me.chkNetwork_Acs.Size = New System.Drawing.Size(263, 20)
        Me.chkNetwork_Acs.TabIndex = 4
        Me.chkNetwork_Acs.Text = "Network"
        AddHandler Me.chkNetwork_Acs.CheckedChanged, AddressOf Me.chkNetwork_Acs_CheckedChanged
        '
        'chkAuthentication_Acs
        '
        Me.chkAuthentication_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAuthentication_Acs.Location = New System.Drawing.Point(286, 157)
        Me.chkAuthentication_Acs.Name = "chkAuthentication_Acs"
        Me.chkAuthentication_Acs.Size = New System.Drawing.Size(263, 33)
        Me.chkAuthentication_Acs.TabIndex = 5
        Me.chkAuthentication_Acs.Text = "Authentication"
        AddHandler Me.chkAuthentication_Acs.CheckedChanged, AddressOf Me.chkAuthentication_Acs_CheckedChanged
        '
        'chkEditAdminType
        '
        Me.chkEditAdminType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEditAdminType.Location = New System.Drawing.Point(18, 62)
        Me.chkEditAdminType.Name = "chkEditAdminType"
        Me.chkEditAdminType.Size = New System.Drawing.Size(464, 20)
        Me.chkEditAdminType.TabIndex = 7
        Me.chkEditAdminType.Text = "EditAdminType"
        AddHandler Me.chkEditAdminType.CheckedChanged, AddressOf Me.chkEditAdminType_CheckedChanged
        '
        'UCtlEmpowermentAuthority
        '
        Me.Controls.Add(Me.chkEditAdminType)
        Me.Controls.Add(Me.chkEdit_Acs)
        Me.Controls.Add(Me.chkAdmin_Acs)
        Me.Controls.Add(Me.chkBoxAdmin_Acs)
        Me.Controls.Add(Me.cmbAdminType)
        Me.Controls.Add(Me.lblAdminType)
        Me.Controls.Add(Me.chkSecurity_Acs)
        Me.Controls.Add(Me.chkNetwork_Acs)
        Me.Controls.Add(Me.chkAuthentication_Acs)
        Me.Name = "UCtlEmpowermentAuthority"
        Me.Size = New System.Drawing.Size(496, 204)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
