Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminListFaxIdName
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminListFaxIdName))
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.btnDelete_Acs = New System.Windows.Forms.Button()
        Me.btnEdit_AcsD = New System.Windows.Forms.Button()
        Me.EditContextMenu = New System.Windows.Forms.ContextMenu()
        Me.ctmEdit_AcsD = New System.Windows.Forms.MenuItem()
        Me.ctmRemove = New System.Windows.Forms.MenuItem()
        Me.ctmLine1 = New System.Windows.Forms.MenuItem()
        Me.ctmDefault_Acs = New System.Windows.Forms.MenuItem()
        Me.lblTextDefault = New System.Windows.Forms.Label()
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
        Me.lblDetail.Size = New System.Drawing.Size(311, 36)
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
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(335, 112)
        Me.lstSetting.TabIndex = 1
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'btnDelete_Acs
        '
        Me.btnDelete_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete_Acs.Image = CType(resources.GetObject("btnDelete_Acs.Image"), System.Drawing.Image)
        Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete_Acs.Location = New System.Drawing.Point(369, 56)
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Size = New System.Drawing.Size(191, 36)
        Me.btnDelete_Acs.TabIndex = 4
        Me.btnDelete_Acs.Text = "削除"
        '
        'btnEdit_AcsD
        '
        Me.btnEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
        Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit_AcsD.Location = New System.Drawing.Point(369, 16)
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Size = New System.Drawing.Size(191, 36)
        Me.btnEdit_AcsD.TabIndex = 3
        Me.btnEdit_AcsD.Tag = "02721"
        Me.btnEdit_AcsD.Text = "編集..."
        '
        'EditContextMenu
        '
        Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit_AcsD, Me.ctmRemove, Me.ctmLine1, Me.ctmDefault_Acs})
        '
        'ctmEdit_AcsD
        '
        Me.ctmEdit_AcsD.Index = 0
        Me.ctmEdit_AcsD.Text = "Edit"
        '
        'ctmRemove
        '
        Me.ctmRemove.Index = 1
        Me.ctmRemove.Text = "Delete"
        '
        'ctmLine1
        '
        Me.ctmLine1.Index = 2
        Me.ctmLine1.Text = "-"
        '
        'ctmDefault_Acs
        '
        Me.ctmDefault_Acs.Index = 3
        Me.ctmDefault_Acs.Text = "Default"
        '
        'lblTextDefault
        '
        Me.lblTextDefault.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTextDefault.Location = New System.Drawing.Point(16, 0)
        Me.lblTextDefault.Name = "lblTextDefault"
        Me.lblTextDefault.Size = New System.Drawing.Size(332, 24)
        Me.lblTextDefault.TabIndex = 0
        Me.lblTextDefault.Text = "Label1"
        Me.lblTextDefault.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UCtlAdminListFaxIdName
        '
        Me.Controls.Add(Me.lblTextDefault)
        Me.Controls.Add(Me.btnDelete_Acs)
        Me.Controls.Add(Me.btnEdit_AcsD)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminListFaxIdName"
        Me.Size = New System.Drawing.Size(576, 190)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
    Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
    Friend WithEvents EditContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
    Friend WithEvents ctmRemove As System.Windows.Forms.MenuItem
    Friend WithEvents ctmEdit_AcsD As System.Windows.Forms.MenuItem
    Friend WithEvents ctmDefault_Acs As System.Windows.Forms.MenuItem
    Friend WithEvents lblTextDefault As System.Windows.Forms.Label

End Class
End Namespace
