' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCtlAdminCheckCertificate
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
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminCheckCertificate))
		Me.chkExpirationDate = New System.Windows.Forms.CheckBox()
		Me.lblDetail = New System.Windows.Forms.TextBox()
		Me.pctInformation = New System.Windows.Forms.PictureBox()
		Me.chkCN = New System.Windows.Forms.CheckBox()
		Me.chkKeyDirections = New System.Windows.Forms.CheckBox()
		Me.chkChain = New System.Windows.Forms.CheckBox()
		Me.chkLapseConfirmation = New System.Windows.Forms.CheckBox()
		Me.grpSetting = New System.Windows.Forms.GroupBox()
		CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpSetting.SuspendLayout()
		Me.SuspendLayout()
		'
		'chkExpirationDate
		'
		Me.chkExpirationDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkExpirationDate.Location = New System.Drawing.Point(7, 20)
		Me.chkExpirationDate.Name = "chkExpirationDate"
		Me.chkExpirationDate.Size = New System.Drawing.Size(451, 20)
		Me.chkExpirationDate.TabIndex = 0
		Me.chkExpirationDate.Text = "有効期限"
		'
		'lblDetail
		'
		Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
		Or System.Windows.Forms.AnchorStyles.Left) _
		Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblDetail.Location = New System.Drawing.Point(40, 149)
		Me.lblDetail.Multiline = True
		Me.lblDetail.Name = "lblDetail"
		Me.lblDetail.ReadOnly = True
		Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.lblDetail.Size = New System.Drawing.Size(440, 43)
		Me.lblDetail.TabIndex = 1
		'
		'pctInformation
		'
		Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
		Me.pctInformation.Location = New System.Drawing.Point(16, 149)
		Me.pctInformation.Name = "pctInformation"
		Me.pctInformation.Size = New System.Drawing.Size(16, 16)
		Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pctInformation.TabIndex = 83
		Me.pctInformation.TabStop = False
		'
		'chkCN
		'
		Me.chkCN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkCN.Location = New System.Drawing.Point(7, 40)
		Me.chkCN.Name = "chkCN"
		Me.chkCN.Size = New System.Drawing.Size(451, 20)
		Me.chkCN.TabIndex = 84
		Me.chkCN.Text = "CN"
		'
		'chkKeyDirections
		'
		Me.chkKeyDirections.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkKeyDirections.Location = New System.Drawing.Point(7, 60)
		Me.chkKeyDirections.Name = "chkKeyDirections"
		Me.chkKeyDirections.Size = New System.Drawing.Size(451, 20)
		Me.chkKeyDirections.TabIndex = 85
		Me.chkKeyDirections.Text = "鍵使用法"
		'
		'chkChain
		'
		Me.chkChain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkChain.Location = New System.Drawing.Point(7, 80)
		Me.chkChain.Name = "chkChain"
		Me.chkChain.Size = New System.Drawing.Size(451, 20)
		Me.chkChain.TabIndex = 86
		Me.chkChain.Text = "チェーン"
		'
		'chkLapseConfirmation
		'
		Me.chkLapseConfirmation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
		Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkLapseConfirmation.Location = New System.Drawing.Point(7, 100)
		Me.chkLapseConfirmation.Name = "chkLapseConfirmation"
		Me.chkLapseConfirmation.Size = New System.Drawing.Size(451, 20)
		Me.chkLapseConfirmation.TabIndex = 87
		Me.chkLapseConfirmation.Text = "失効確認"
		'
		'grpSetting
		'
		Me.grpSetting.Controls.Add(Me.chkExpirationDate)
		Me.grpSetting.Controls.Add(Me.chkLapseConfirmation)
		Me.grpSetting.Controls.Add(Me.chkCN)
		Me.grpSetting.Controls.Add(Me.chkChain)
		Me.grpSetting.Controls.Add(Me.chkKeyDirections)
		Me.grpSetting.Location = New System.Drawing.Point(16, 13)
		Me.grpSetting.Name = "grpSetting"
		Me.grpSetting.Size = New System.Drawing.Size(464, 130)
		Me.grpSetting.TabIndex = 88
		Me.grpSetting.TabStop = False
		Me.grpSetting.Text = "証明書検証強度設定"
		'
		'UCtlAdminCheckCertificate
		'
		Me.Controls.Add(Me.grpSetting)
		Me.Controls.Add(Me.lblDetail)
		Me.Controls.Add(Me.pctInformation)
		Me.Name = "UCtlAdminCheckCertificate"
		Me.Size = New System.Drawing.Size(496, 204)
		CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpSetting.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents chkExpirationDate As System.Windows.Forms.CheckBox
	Friend WithEvents lblDetail As System.Windows.Forms.TextBox
	Friend WithEvents chkCN As System.Windows.Forms.CheckBox
	Friend WithEvents chkKeyDirections As System.Windows.Forms.CheckBox
	Friend WithEvents chkChain As System.Windows.Forms.CheckBox
	Friend WithEvents chkLapseConfirmation As System.Windows.Forms.CheckBox
	Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
	Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
End Class
End Namespace
