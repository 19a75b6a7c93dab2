Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminMailPlintMailReceivePrintLimit
    Inherits System.Windows.Forms.UserControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
              Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminMailPlintMailReceivePrintLimit))
              Me.lblDetail = New System.Windows.Forms.TextBox()
              Me.pctInformation = New System.Windows.Forms.PictureBox()
              Me.btnEdit_AcsD = New System.Windows.Forms.Button()
              Me.lstPermissionAddress = New System.Windows.Forms.ListView()
              Me.lblPermissionAddress = New System.Windows.Forms.Label()
              Me.btnClear_Acs = New System.Windows.Forms.Button()
              Me.chkMailReceivePrintLimit_Ace = New System.Windows.Forms.CheckBox()
              Me.EditContextMenu = New System.Windows.Forms.ContextMenu()
              Me.ctmEdit_AcsD = New System.Windows.Forms.MenuItem()
              Me.ctmLine1 = New System.Windows.Forms.MenuItem()
              Me.ctmClear_AcsD = New System.Windows.Forms.MenuItem()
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
              Me.lblDetail.Location = New System.Drawing.Point(40, 216)
              Me.lblDetail.Multiline = True
              Me.lblDetail.Name = "lblDetail"
              Me.lblDetail.ReadOnly = True
              Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
              Me.lblDetail.Size = New System.Drawing.Size(520, 49)
              Me.lblDetail.TabIndex = 5
              '
              'pctInformation
              '
              Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
              Me.pctInformation.Location = New System.Drawing.Point(18, 216)
              Me.pctInformation.Name = "pctInformation"
              Me.pctInformation.Size = New System.Drawing.Size(16, 16)
              Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
              Me.pctInformation.TabIndex = 80
              Me.pctInformation.TabStop = False
              '
              'btnEdit_AcsD
              '
              Me.btnEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
              Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
              Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
              Me.btnEdit_AcsD.Location = New System.Drawing.Point(416, 83)
              Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
              Me.btnEdit_AcsD.Size = New System.Drawing.Size(144, 29)
              Me.btnEdit_AcsD.TabIndex = 3
              Me.btnEdit_AcsD.Tag = "02721"
              Me.btnEdit_AcsD.Text = "編集..."
              AddHandler Me.btnEdit_AcsD.Click, AddressOf Me.btnEdit_AcsD_Click
              '
              'lstPermissionAddress
              '
              Me.lstPermissionAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
              Me.lstPermissionAddress.FullRowSelect = True
              Me.lstPermissionAddress.GridLines = True
              Me.lstPermissionAddress.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
              Me.lstPermissionAddress.Location = New System.Drawing.Point(18, 63)
              Me.lstPermissionAddress.Name = "lstPermissionAddress"
              Me.lstPermissionAddress.Size = New System.Drawing.Size(392, 147)
              Me.lstPermissionAddress.TabIndex = 2
              Me.lstPermissionAddress.UseCompatibleStateImageBehavior = False
              Me.lstPermissionAddress.View = System.Windows.Forms.View.Details
              AddHandler Me.lstPermissionAddress.SelectedIndexChanged, AddressOf Me.lstPermissionAddress_SelectedIndexChanged
              '
              'lblPermissionAddress
              '
              Me.lblPermissionAddress.AutoSize = True
              Me.lblPermissionAddress.Location = New System.Drawing.Point(16, 44)
              Me.lblPermissionAddress.Name = "lblPermissionAddress"
              Me.lblPermissionAddress.Size = New System.Drawing.Size(89, 12)
              Me.lblPermissionAddress.TabIndex = 1
              Me.lblPermissionAddress.Text = "許可アドレス一覧"
              '
              'btnClear_Acs
              '
              Me.btnClear_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
              Me.btnClear_Acs.Image = CType(resources.GetObject("btnClear_Acs.Image"), System.Drawing.Image)
              Me.btnClear_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
              Me.btnClear_Acs.Location = New System.Drawing.Point(416, 118)
              Me.btnClear_Acs.Name = "btnClear_Acs"
              Me.btnClear_Acs.Size = New System.Drawing.Size(144, 29)
              Me.btnClear_Acs.TabIndex = 4
              Me.btnClear_Acs.Text = "クリア"
              AddHandler Me.btnClear_Acs.Click, AddressOf Me.btnClear_Acs_Click
              '
              'chkMailReceivePrintLimit_Ace
              '
              Me.chkMailReceivePrintLimit_Ace.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
              Me.chkMailReceivePrintLimit_Ace.Location = New System.Drawing.Point(18, 10)
              Me.chkMailReceivePrintLimit_Ace.Name = "chkMailReceivePrintLimit_Ace"
              Me.chkMailReceivePrintLimit_Ace.Size = New System.Drawing.Size(542, 29)
              Me.chkMailReceivePrintLimit_Ace.TabIndex = 0
              Me.chkMailReceivePrintLimit_Ace.Text = "E-mail受信プリントの受信制限を有効にする"
              AddHandler Me.chkMailReceivePrintLimit_Ace.CheckedChanged, AddressOf Me.chkData_Acs_CheckedChanged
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
              Me.ctmClear_AcsD.Text = "Clear"
              '
              'UCtlAdminMailPlintMailReceivePrintLimit
              '
              Me.Controls.Add(Me.chkMailReceivePrintLimit_Ace)
              Me.Controls.Add(Me.btnClear_Acs)
              Me.Controls.Add(Me.lblPermissionAddress)
              Me.Controls.Add(Me.btnEdit_AcsD)
              Me.Controls.Add(Me.lstPermissionAddress)
              Me.Controls.Add(Me.lblDetail)
              Me.Controls.Add(Me.pctInformation)
              Me.Name = "UCtlAdminMailPlintMailReceivePrintLimit"
              Me.Size = New System.Drawing.Size(576, 279)
              CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
              Me.ResumeLayout(False)
              Me.PerformLayout()

    End Sub
    Friend lblDetail As System.Windows.Forms.TextBox
    Friend pctInformation As System.Windows.Forms.PictureBox
    Friend btnEdit_AcsD As System.Windows.Forms.Button
    Friend lstPermissionAddress As System.Windows.Forms.ListView
    Friend lblPermissionAddress As System.Windows.Forms.Label
    Friend chkMailReceivePrintLimit_Ace As System.Windows.Forms.CheckBox
    Friend EditContextMenu As System.Windows.Forms.ContextMenu
    Friend ctmEdit_AcsD As System.Windows.Forms.MenuItem
    Friend ctmLine1 As System.Windows.Forms.MenuItem
    Friend ctmClear_AcsD As System.Windows.Forms.MenuItem
    Friend btnClear_Acs As System.Windows.Forms.Button

End Class
End Namespace
