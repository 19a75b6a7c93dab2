' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
	<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class UCtlAdminCombo
		Inherits System.Windows.Forms.UserControl

		'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
		<System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
			MyBase.Dispose(disposing)
		End Sub

		'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

		Friend WithEvents lblDetail As System.Windows.Forms.TextBox
		Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
		Friend WithEvents cmbData As System.Windows.Forms.ComboBox
		Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
        'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminCombo))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.cmbData = New System.Windows.Forms.ComboBox()
            Me.lblTitle_Acs = New System.Windows.Forms.Label()
            Me.SuspendLayout()
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 72)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(440, 120)
            Me.lblDetail.TabIndex = 2
            Me.lblDetail.Text = ""
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(16, 72)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 64
            Me.pctInformation.TabStop = False
            '
            'cmbData
            '
            Me.cmbData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cmbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbData.Location = New System.Drawing.Point(16, 32)
            Me.cmbData.Name = "cmbData"
            Me.cmbData.Size = New System.Drawing.Size(464, 20)
            Me.cmbData.TabIndex = 1
            '
            'lblTitle_Acs
            '
            Me.lblTitle_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblTitle_Acs.Location = New System.Drawing.Point(16, 8)
            Me.lblTitle_Acs.Name = "lblTitle_Acs"
            Me.lblTitle_Acs.Size = New System.Drawing.Size(464, 20)
            Me.lblTitle_Acs.TabIndex = 0
            Me.lblTitle_Acs.Text = "Label1"
            Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'UCtlAdminCombo
            '
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Controls.Add(Me.cmbData)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Name = "UCtlAdminCombo"
            Me.Size = New System.Drawing.Size(496, 204)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
