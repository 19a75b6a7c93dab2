' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
	Partial Class UCtlAdminListIpSecSa
		Inherits System.Windows.Forms.UserControl

        'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
        Friend WithEvents lstSetting As System.Windows.Forms.ListView
        Friend WithEvents btnClear_AcsD As System.Windows.Forms.Button
        Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
        Friend WithEvents EditContextMenu As System.Windows.Forms.ContextMenu
        Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
        Friend WithEvents ctmClear_AcsD As System.Windows.Forms.MenuItem
        Friend WithEvents lblCount As System.Windows.Forms.Label
		Friend WithEvents ctmEdit_AcsD As System.Windows.Forms.MenuItem
		'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使って変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminListIpSecSa))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.btnClear_AcsD = New System.Windows.Forms.Button()
            Me.btnEdit_AcsD = New System.Windows.Forms.Button()
            Me.EditContextMenu = New System.Windows.Forms.ContextMenu()
            Me.ctmEdit_AcsD = New System.Windows.Forms.MenuItem()
            Me.ctmLine1 = New System.Windows.Forms.MenuItem()
            Me.ctmClear_AcsD = New System.Windows.Forms.MenuItem()
            Me.lblCount = New System.Windows.Forms.Label()
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 148)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(520, 36)
            Me.lblDetail.TabIndex = 5
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(16, 148)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 85
            Me.pctInformation.TabStop = False
            '
            'lstSetting
            '
            Me.lstSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lstSetting.Location = New System.Drawing.Point(16, 24)
            Me.lstSetting.MultiSelect = False
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Size = New System.Drawing.Size(384, 112)
            Me.lstSetting.TabIndex = 1
            Me.lstSetting.UseCompatibleStateImageBehavior = False
            '
            'btnClear_AcsD
            '
            Me.btnClear_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnClear_AcsD.Image = CType(resources.GetObject("btnClear_AcsD.Image"), System.Drawing.Image)
            Me.btnClear_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnClear_AcsD.Location = New System.Drawing.Point(416, 59)
            Me.btnClear_AcsD.Name = "btnClear_AcsD"
            Me.btnClear_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnClear_AcsD.TabIndex = 4
            Me.btnClear_AcsD.Text = "クリア"
            '
            'btnEdit_AcsD
            '
            Me.btnEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
            Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnEdit_AcsD.Location = New System.Drawing.Point(416, 24)
            Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
            Me.btnEdit_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnEdit_AcsD.TabIndex = 3
            Me.btnEdit_AcsD.Tag = "02721"
            Me.btnEdit_AcsD.Text = "編集..."
            '
            'EditContextMenu
            '
            Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit_AcsD, Me.ctmLine1, Me.ctmClear_AcsD})
            '
            'ctmEdit_AcsD
            '
            Me.ctmEdit_AcsD.Index = 0
            Me.ctmEdit_AcsD.Text = "Edit"
            '
            'ctmLine1
            '
            Me.ctmLine1.Index = 1
            Me.ctmLine1.Text = "-"
            '
            'ctmClear_AcsD
            '
            Me.ctmClear_AcsD.Index = 2
            Me.ctmClear_AcsD.Text = "Delete"
            '
            'lblCount
            '
            Me.lblCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblCount.Location = New System.Drawing.Point(16, 0)
            Me.lblCount.Name = "lblCount"
            Me.lblCount.Size = New System.Drawing.Size(384, 24)
            Me.lblCount.TabIndex = 0
            Me.lblCount.Text = "Label1"
            Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'UCtlAdminListIpSecSa
            '
            Me.Controls.Add(Me.lblCount)
            Me.Controls.Add(Me.btnClear_AcsD)
            Me.Controls.Add(Me.btnEdit_AcsD)
            Me.Controls.Add(Me.lstSetting)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlAdminListIpSecSa"
            Me.Size = New System.Drawing.Size(576, 190)
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

	End Class

End Namespace
