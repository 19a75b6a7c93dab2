Namespace GUI.MdiChild.AdminSetting.UserControl
    Partial Class UCtlAdminBinaryDivision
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

        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
        Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
        Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents txtItem As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText

        'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminBinaryDivision))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.lblTitleName_Acs = New System.Windows.Forms.Label()
            Me.chkData_Acs = New System.Windows.Forms.CheckBox()
            Me.txtItem = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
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
            Me.lblDetail.TabIndex = 3
            Me.lblDetail.Text = ""
            '
            'pctInformation
            '
            Me.pctInformation.Image = (CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image))
            Me.pctInformation.Location = New System.Drawing.Point(16, 68)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 80
            Me.pctInformation.TabStop = False
            '
            'lblTitleName_Acs
            '
            Me.lblTitleName_Acs.Location = New System.Drawing.Point(40, 34)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.Size = New System.Drawing.Size(148, 28)
            Me.lblTitleName_Acs.TabIndex = 1
            Me.lblTitleName_Acs.Text = "Label1"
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
            'txtItem
            '
            Me.txtItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtItem.Location = New System.Drawing.Point(192, 32)
            Me.txtItem.MaxLength = 32767
            Me.txtItem.Name = "txtItem"
            Me.txtItem.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtItem.Size = New System.Drawing.Size(368, 20)
            Me.txtItem.SupplementText = "Label1"
            Me.txtItem.TabIndex = 2
            '
            'UCtlAdminBinaryDivision
            '
            Me.Controls.Add(Me.txtItem)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Controls.Add(Me.lblTitleName_Acs)
            Me.Name = "UCtlAdminBinaryDivision"
            Me.Size = New System.Drawing.Size(576, 190)
            Me.ResumeLayout(False)

        End Sub
    End Class
End Namespace
