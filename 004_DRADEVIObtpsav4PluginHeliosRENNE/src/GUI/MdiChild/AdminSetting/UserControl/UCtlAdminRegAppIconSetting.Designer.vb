Namespace GUI.MdiChild.AdminSetting.UserControl
    Partial Class UCtlAdminRegAppIconSetting
        Inherits System.Windows.Forms.UserControl

        'コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents chkCustomIcon_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents Button_SelectIcon As System.Windows.Forms.Button
        Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminRegAppIconSetting))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.chkCustomIcon_Acs = New System.Windows.Forms.CheckBox()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.GroupBox1 = New System.Windows.Forms.GroupBox()
            Me.IconPictureBox = New System.Windows.Forms.PictureBox()
            Me.Button_SelectIcon = New System.Windows.Forms.Button()
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupBox1.SuspendLayout()
            CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(54, 181)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(450, 51)
            Me.lblDetail.TabIndex = 1
            Me.lblDetail.Text = "登録アプリケーションリストのカスタムアイコンを設定します。"
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(18, 179)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 83
            Me.pctInformation.TabStop = False
            '
            'chkCustomIcon_Acs
            '
            Me.chkCustomIcon_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkCustomIcon_Acs.Location = New System.Drawing.Point(40, 39)
            Me.chkCustomIcon_Acs.Name = "chkCustomIcon_Acs"
            Me.chkCustomIcon_Acs.Size = New System.Drawing.Size(464, 20)
            Me.chkCustomIcon_Acs.TabIndex = 0
            Me.chkCustomIcon_Acs.Text = "カスタムアイコンを使用する"
            '
            'Label1
            '
            Me.Label1.Location = New System.Drawing.Point(14, 9)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(156, 28)
            Me.Label1.TabIndex = 89
            Me.Label1.Text = "アイコン設定:"
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.Add(Me.IconPictureBox)
            Me.GroupBox1.Controls.Add(Me.Button_SelectIcon)
            Me.GroupBox1.Location = New System.Drawing.Point(71, 65)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(301, 110)
            Me.GroupBox1.TabIndex = 90
            Me.GroupBox1.TabStop = False
            Me.GroupBox1.Text = "アイコン"
            '
            'IconPictureBox
            '
            Me.IconPictureBox.Location = New System.Drawing.Point(32, 20)
            Me.IconPictureBox.Name = "IconPictureBox"
            Me.IconPictureBox.Size = New System.Drawing.Size(64, 80)
            Me.IconPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.IconPictureBox.TabIndex = 91
            Me.IconPictureBox.TabStop = False
            '
            'Button_SelectIcon
            '
            Me.Button_SelectIcon.Location = New System.Drawing.Point(139, 37)
            Me.Button_SelectIcon.Name = "Button_SelectIcon"
            Me.Button_SelectIcon.Size = New System.Drawing.Size(128, 34)
            Me.Button_SelectIcon.TabIndex = 0
            Me.Button_SelectIcon.Text = "選択"
            Me.Button_SelectIcon.UseVisualStyleBackColor = True
            '
            'UCtlAdminRegAppIconSetting
            '
            Me.Controls.Add(Me.GroupBox1)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.chkCustomIcon_Acs)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlAdminRegAppIconSetting"
            Me.Size = New System.Drawing.Size(536, 244)
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox1.ResumeLayout(False)
            CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

    End Class
End Namespace
