Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminNprinterNo
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
    Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblSupplement As System.Windows.Forms.Label

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmbData As System.Windows.Forms.ComboBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminNprinterNo))
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblTitleName_Acs = New System.Windows.Forms.Label()
        Me.chkData_Acs = New System.Windows.Forms.CheckBox()
        Me.lblSupplement = New System.Windows.Forms.Label()
        Me.cmbData = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 68)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 116)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 64)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 80
        Me.pctInformation.TabStop = False
        '
        'lblTitleName_Acs
        '
        Me.lblTitleName_Acs.Location = New System.Drawing.Point(40, 32)
        Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
        Me.lblTitleName_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblTitleName_Acs.TabIndex = 1
        Me.lblTitleName_Acs.Text = "Label1"
        Me.lblTitleName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkData_Acs.TabIndex = 0
        Me.chkData_Acs.Text = "CheckBox1"
        '
        'lblSupplement
        '
        Me.lblSupplement.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSupplement.Location = New System.Drawing.Point(284, 32)
        Me.lblSupplement.Name = "lblSupplement"
        Me.lblSupplement.Size = New System.Drawing.Size(276, 20)
        Me.lblSupplement.TabIndex = 3
        Me.lblSupplement.Text = "Label1"
        Me.lblSupplement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbData
        '
        Me.cmbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbData.Location = New System.Drawing.Point(192, 32)
        Me.cmbData.Name = "cmbData"
        Me.cmbData.Size = New System.Drawing.Size(88, 20)
        Me.cmbData.TabIndex = 2
        '
        'UCtlAdminNprinterNo
        '
        Me.Controls.Add(Me.cmbData)
        Me.Controls.Add(Me.lblSupplement)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitleName_Acs)
        Me.Name = "UCtlAdminNprinterNo"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
