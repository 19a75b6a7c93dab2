' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
    Partial Class UCtlAdminAuthSystemSetting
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

        Friend WithEvents chkKerberos As System.Windows.Forms.CheckBox
        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents chkNTLMv1 As System.Windows.Forms.CheckBox
        Friend WithEvents chkDIGEST_MD5 As System.Windows.Forms.CheckBox
        Friend WithEvents chkCRAM_MD5 As System.Windows.Forms.CheckBox
        Friend WithEvents chkLOGIN As System.Windows.Forms.CheckBox
        Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
        Friend WithEvents chkPLAIN As System.Windows.Forms.CheckBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox

        'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminAuthSystemSetting))
            Me.chkKerberos = New System.Windows.Forms.CheckBox()
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.chkNTLMv1 = New System.Windows.Forms.CheckBox()
            Me.chkDIGEST_MD5 = New System.Windows.Forms.CheckBox()
            Me.chkCRAM_MD5 = New System.Windows.Forms.CheckBox()
            Me.chkLOGIN = New System.Windows.Forms.CheckBox()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.chkPLAIN = New System.Windows.Forms.CheckBox()
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.grpSetting.SuspendLayout()
            Me.SuspendLayout()
            '
            'chkKerberos
            '
            Me.chkKerberos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkKerberos.Location = New System.Drawing.Point(7, 20)
            Me.chkKerberos.Name = "chkKerberos"
            Me.chkKerberos.Size = New System.Drawing.Size(451, 20)
            Me.chkKerberos.TabIndex = 0
            Me.chkKerberos.Text = "Kerberos"
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 165)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(440, 27)
            Me.lblDetail.TabIndex = 1
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(18, 165)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 83
            Me.pctInformation.TabStop = False
            '
            'chkNTLMv1
            '
            Me.chkNTLMv1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkNTLMv1.Location = New System.Drawing.Point(7, 40)
            Me.chkNTLMv1.Name = "chkNTLMv1"
            Me.chkNTLMv1.Size = New System.Drawing.Size(451, 20)
            Me.chkNTLMv1.TabIndex = 84
            Me.chkNTLMv1.Text = "NTLM v1"
            '
            'chkDIGEST_MD5
            '
            Me.chkDIGEST_MD5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkDIGEST_MD5.Location = New System.Drawing.Point(7, 60)
            Me.chkDIGEST_MD5.Name = "chkDIGEST_MD5"
            Me.chkDIGEST_MD5.Size = New System.Drawing.Size(451, 20)
            Me.chkDIGEST_MD5.TabIndex = 85
            Me.chkDIGEST_MD5.Text = "DIGEST-MD5"
            '
            'chkCRAM_MD5
            '
            Me.chkCRAM_MD5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkCRAM_MD5.Location = New System.Drawing.Point(7, 80)
            Me.chkCRAM_MD5.Name = "chkCRAM_MD5"
            Me.chkCRAM_MD5.Size = New System.Drawing.Size(451, 20)
            Me.chkCRAM_MD5.TabIndex = 86
            Me.chkCRAM_MD5.Text = "CRAM-MD5"
            '
            'chkLOGIN
            '
            Me.chkLOGIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkLOGIN.Location = New System.Drawing.Point(7, 100)
            Me.chkLOGIN.Name = "chkLOGIN"
            Me.chkLOGIN.Size = New System.Drawing.Size(451, 20)
            Me.chkLOGIN.TabIndex = 87
            Me.chkLOGIN.Text = "LOGIN"
            '
            'grpSetting
            '
            Me.grpSetting.Controls.Add(Me.chkPLAIN)
            Me.grpSetting.Controls.Add(Me.chkKerberos)
            Me.grpSetting.Controls.Add(Me.chkLOGIN)
            Me.grpSetting.Controls.Add(Me.chkNTLMv1)
            Me.grpSetting.Controls.Add(Me.chkCRAM_MD5)
            Me.grpSetting.Controls.Add(Me.chkDIGEST_MD5)
            Me.grpSetting.Location = New System.Drawing.Point(16, 13)
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Size = New System.Drawing.Size(464, 146)
            Me.grpSetting.TabIndex = 88
            Me.grpSetting.TabStop = False
            Me.grpSetting.Text = "認証方式設定"
            '
            'chkPLAIN
            '
            Me.chkPLAIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkPLAIN.Location = New System.Drawing.Point(7, 121)
            Me.chkPLAIN.Name = "chkPLAIN"
            Me.chkPLAIN.Size = New System.Drawing.Size(451, 20)
            Me.chkPLAIN.TabIndex = 88
            Me.chkPLAIN.Text = "PLAIN"
            '
            'UCtlAdminAuthSystemSetting
            '
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlAdminAuthSystemSetting"
            Me.Size = New System.Drawing.Size(496, 204)
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.grpSetting.ResumeLayout(False)
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
    End Class
End Namespace
