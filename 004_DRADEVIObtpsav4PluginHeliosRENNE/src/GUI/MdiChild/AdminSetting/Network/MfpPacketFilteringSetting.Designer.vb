Namespace GUI.MdiChild.AdminSetting.Network
    Partial Class MfpPacketFilteringSetting

        'UserControl オーバーライドは、コンポーネントの一覧をクリーンアップするために dispose を実行します。
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
        
        'Windows フォーム デザイナーで必要です。
        Private components As System.ComponentModel.IContainer
        
        'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()>  _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MfpPacketFilteringSetting))
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlButton = New System.Windows.Forms.Panel
            Me.ctlIconList = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth
            Me.btnEdit_AcsD = New System.Windows.Forms.Button
            Me.btnDelete_Acs = New System.Windows.Forms.Button
            Me.btnEnable_Acs = New System.Windows.Forms.Button
            Me.btnDisable_Acs = New System.Windows.Forms.Button
            Me.btnUp_Acs = New System.Windows.Forms.Button
            Me.btnDown_Acs = New System.Windows.Forms.Button
            Me.pnlTitle = New System.Windows.Forms.Panel
            Me.pnlList = New System.Windows.Forms.Panel
            Me.lstPacketFilteringAddressRange = New System.Windows.Forms.ListView
            Me.EditContextMenuPacketFilteringAddressRange = New System.Windows.Forms.ContextMenu
            Me.ctmAppend = New System.Windows.Forms.MenuItem
            Me.ctmEdit = New System.Windows.Forms.MenuItem
            Me.ctmRemove = New System.Windows.Forms.MenuItem
            Me.ctmLine1 = New System.Windows.Forms.MenuItem
            Me.ctmEnable = New System.Windows.Forms.MenuItem
            Me.ctmDisable = New System.Windows.Forms.MenuItem
            Me.ctmLine2 = New System.Windows.Forms.MenuItem
            Me.ctmUp = New System.Windows.Forms.MenuItem
            Me.ctmDown = New System.Windows.Forms.MenuItem
            Me.ctmLine3 = New System.Windows.Forms.MenuItem
            Me.lblPacketFilteringItemCount = New System.Windows.Forms.Label
            Me.lblTitlePacketFiltering = New System.Windows.Forms.Label
            Me.pnlButton.SuspendLayout()
            Me.pnlTitle.SuspendLayout()
            Me.pnlList.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlButton
            '
            Me.pnlButton.Controls.Add(Me.ctlIconList)
            Me.pnlButton.Controls.Add(Me.btnEdit_AcsD)
            Me.pnlButton.Controls.Add(Me.btnDelete_Acs)
            Me.pnlButton.Controls.Add(Me.btnEnable_Acs)
            Me.pnlButton.Controls.Add(Me.btnDisable_Acs)
            Me.pnlButton.Controls.Add(Me.btnUp_Acs)
            Me.pnlButton.Controls.Add(Me.btnDown_Acs)
            Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Right
            Me.pnlButton.Location = New System.Drawing.Point(369, 0)
            Me.pnlButton.Name = "pnlButton"
            Me.pnlButton.Size = New System.Drawing.Size(160, 429)
            Me.pnlButton.TabIndex = 2
            '
            'ctlIconList
            '
            Me.ctlIconList.Location = New System.Drawing.Point(68, 377)
            Me.ctlIconList.Name = "ctlIconList"
            Me.ctlIconList.Size = New System.Drawing.Size(24, 24)
            Me.ctlIconList.TabIndex = 4
            '
            'btnEdit_AcsD
            '
            Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
            Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnEdit_AcsD.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnEdit_AcsD.Location = New System.Drawing.Point(8, 36)
            Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
            Me.btnEdit_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnEdit_AcsD.TabIndex = 1
            Me.btnEdit_AcsD.Tag = "40502"
            Me.btnEdit_AcsD.Text = "編集(&E)..."
            '
            'btnDelete_Acs
            '
            Me.btnDelete_Acs.Image = CType(resources.GetObject("btnDelete_Acs.Image"), System.Drawing.Image)
            Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnDelete_Acs.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnDelete_Acs.Location = New System.Drawing.Point(8, 68)
            Me.btnDelete_Acs.Name = "btnDelete_Acs"
            Me.btnDelete_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnDelete_Acs.TabIndex = 2
            Me.btnDelete_Acs.Tag = "20665"
            Me.btnDelete_Acs.Text = "削除(&R)"
            '
            'btnEnable_Acs
            '
            Me.btnEnable_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnEnable_Acs.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnEnable_Acs.Location = New System.Drawing.Point(8, 100)
            Me.btnEnable_Acs.Name = "btnEnable_Acs"
            Me.btnEnable_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnEnable_Acs.TabIndex = 2
            Me.btnEnable_Acs.Tag = "20666"
            Me.btnEnable_Acs.Text = "有効(&B)"
            '
            'btnDisable_Acs
            '
            Me.btnDisable_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnDisable_Acs.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnDisable_Acs.Location = New System.Drawing.Point(8, 132)
            Me.btnDisable_Acs.Name = "btnDisable_Acs"
            Me.btnDisable_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnDisable_Acs.TabIndex = 2
            Me.btnDisable_Acs.Tag = "20667"
            Me.btnDisable_Acs.Text = "無効(&D)"
            '
            'btnUp_Acs
            '
            Me.btnUp_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnUp_Acs.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnUp_Acs.Location = New System.Drawing.Point(8, 164)
            Me.btnUp_Acs.Name = "btnUp_Acs"
            Me.btnUp_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnUp_Acs.TabIndex = 2
            Me.btnUp_Acs.Tag = "20668"
            Me.btnUp_Acs.Text = "上へ(&P)"
            '
            'btnDown_Acs
            '
            Me.btnDown_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnDown_Acs.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnDown_Acs.Location = New System.Drawing.Point(8, 196)
            Me.btnDown_Acs.Name = "btnDown_Acs"
            Me.btnDown_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnDown_Acs.TabIndex = 2
            Me.btnDown_Acs.Tag = "20669"
            Me.btnDown_Acs.Text = "下へ(&N)"
            '
            'pnlTitle
            '
            Me.pnlTitle.Controls.Add(Me.pnlList)
            Me.pnlTitle.Controls.Add(Me.lblPacketFilteringItemCount)
            Me.pnlTitle.Controls.Add(Me.lblTitlePacketFiltering)
            Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
            Me.pnlTitle.Name = "pnlTitle"
            Me.pnlTitle.Size = New System.Drawing.Size(529, 429)
            Me.pnlTitle.TabIndex = 0
            '
            'pnlList
            '
            Me.pnlList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
                        Or System.Windows.Forms.AnchorStyles.Left)  _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.pnlList.Controls.Add(Me.lstPacketFilteringAddressRange)
            Me.pnlList.Location = New System.Drawing.Point(0, 36)
            Me.pnlList.Name = "pnlList"
            Me.pnlList.Size = New System.Drawing.Size(368, 392)
            Me.pnlList.TabIndex = 1
            '
            'lstPacketFilteringAddressRange
            '
            Me.lstPacketFilteringAddressRange.AllowDrop = True
            Me.lstPacketFilteringAddressRange.ContextMenu = Me.EditContextMenuPacketFilteringAddressRange
            Me.lstPacketFilteringAddressRange.Dock = System.Windows.Forms.DockStyle.Fill
            Me.lstPacketFilteringAddressRange.Location = New System.Drawing.Point(0, 0)
            Me.lstPacketFilteringAddressRange.Name = "lstPacketFilteringAddressRange"
            Me.lstPacketFilteringAddressRange.Size = New System.Drawing.Size(368, 392)
            Me.lstPacketFilteringAddressRange.TabIndex = 0
            Me.lstPacketFilteringAddressRange.UseCompatibleStateImageBehavior = False
            '
            'EditContextMenuPacketFilteringAddressRange
            '
            Me.EditContextMenuPacketFilteringAddressRange.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmAppend, Me.ctmEdit, Me.ctmRemove, Me.ctmLine1, Me.ctmEnable, Me.ctmDisable, Me.ctmLine2, Me.ctmUp, Me.ctmDown, Me.ctmLine3})
            '
            'ctmAppend
            '
            Me.ctmAppend.Index = 0
            Me.ctmAppend.Text = "Add"
            Me.ctmAppend.Visible = False
            '
            'ctmEdit
            '
            Me.ctmEdit.Index = 1
            Me.ctmEdit.Text = "Edit"
            '
            'ctmRemove
            '
            Me.ctmRemove.Index = 2
            Me.ctmRemove.Text = "Delete"
            '
            'ctmLine1
            '
            Me.ctmLine1.Index = 3
            Me.ctmLine1.Text = "-"
            '
            'ctmEnable
            '
            Me.ctmEnable.Index = 4
            Me.ctmEnable.Text = "Enable"
            '
            'ctmDisable
            '
            Me.ctmDisable.Index = 5
            Me.ctmDisable.Text = "Disable"
            '
            'ctmLine2
            '
            Me.ctmLine2.Index = 6
            Me.ctmLine2.Text = "-"
            '
            'ctmUp
            '
            Me.ctmUp.Index = 7
            Me.ctmUp.Text = "Up"
            '
            'ctmDown
            '
            Me.ctmDown.Index = 8
            Me.ctmDown.Text = "Down"
            '
            'ctmLine3
            '
            Me.ctmLine3.Index = 9
            Me.ctmLine3.Text = "-"
            '
            'lblPacketFilteringItemCount
            '
            Me.lblPacketFilteringItemCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblPacketFilteringItemCount.Location = New System.Drawing.Point(216, 8)
            Me.lblPacketFilteringItemCount.Name = "lblPacketFilteringItemCount"
            Me.lblPacketFilteringItemCount.Size = New System.Drawing.Size(152, 24)
            Me.lblPacketFilteringItemCount.TabIndex = 2
            Me.lblPacketFilteringItemCount.Tag = "29283"
            Me.lblPacketFilteringItemCount.Text = "件"
            Me.lblPacketFilteringItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'lblTitlePacketFiltering
            '
            Me.lblTitlePacketFiltering.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblTitlePacketFiltering.Location = New System.Drawing.Point(4, 6)
            Me.lblTitlePacketFiltering.Name = "lblTitlePacketFiltering"
            Me.lblTitlePacketFiltering.Size = New System.Drawing.Size(212, 24)
            Me.lblTitlePacketFiltering.TabIndex = 0
            Me.lblTitlePacketFiltering.Text = "ユーザ一覧"
            '
            'MfpPacketFilteringSetting
            '
            Me.Controls.Add(Me.pnlButton)
            Me.Controls.Add(Me.pnlTitle)
            Me.Name = "MfpPacketFilteringSetting"
            Me.Size = New System.Drawing.Size(529, 429)
            Me.pnlButton.ResumeLayout(False)
            Me.pnlTitle.ResumeLayout(False)
            Me.pnlList.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
        Friend WithEvents lblTitlePacketFiltering As System.Windows.Forms.Label
        Friend WithEvents pnlTitle As System.Windows.Forms.Panel
        Friend WithEvents pnlButton As System.Windows.Forms.Panel
        Friend WithEvents lblPacketFilteringItemCount As System.Windows.Forms.Label
        Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
        Friend WithEvents EditContextMenuPacketFilteringAddressRange As System.Windows.Forms.ContextMenu
        Friend WithEvents ctmEdit As System.Windows.Forms.MenuItem
        Friend WithEvents ctmAppend As System.Windows.Forms.MenuItem
        Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
        Friend WithEvents ctmRemove As System.Windows.Forms.MenuItem
        Friend WithEvents ctmLine2 As System.Windows.Forms.MenuItem
        Friend WithEvents ctmEnable As System.Windows.Forms.MenuItem
        Friend WithEvents ctmDisable As System.Windows.Forms.MenuItem
        Friend WithEvents ctmUp As System.Windows.Forms.MenuItem
        Friend WithEvents ctmDown As System.Windows.Forms.MenuItem
        Friend WithEvents ctmLine3 As System.Windows.Forms.MenuItem
        Friend WithEvents pnlList As System.Windows.Forms.Panel
        Friend WithEvents lstPacketFilteringAddressRange As System.Windows.Forms.ListView
        Friend WithEvents ctlIconList As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth
        Friend WithEvents btnEnable_Acs As System.Windows.Forms.Button
        Friend WithEvents btnDisable_Acs As System.Windows.Forms.Button
        Friend WithEvents btnUp_Acs As System.Windows.Forms.Button
        Friend WithEvents btnDown_Acs As System.Windows.Forms.Button

    End Class
End Namespace
