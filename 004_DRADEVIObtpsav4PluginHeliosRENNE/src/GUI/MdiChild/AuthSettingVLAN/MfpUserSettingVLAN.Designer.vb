Namespace GUI.MdiChild.AuthSettingVLAN
    Partial Class MfpUserSettingVLAN
        Inherits AbstractMfpView

        'UserControl はコンポーネント クラスのクリーンアップを実行するために dispose をオーバーライドします。
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
        Friend WithEvents lblTitleUser As System.Windows.Forms.Label
        Friend WithEvents pnlTitle As System.Windows.Forms.Panel
        Friend WithEvents pnlButton As System.Windows.Forms.Panel
        Friend WithEvents btnListColumnSetting_AcsD As System.Windows.Forms.Button
        Friend WithEvents lblUserItemCount As System.Windows.Forms.Label
        Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
        Friend WithEvents btnAdd_AcsD As System.Windows.Forms.Button
        Friend WithEvents EditContextMenuUser As System.Windows.Forms.ContextMenu
        Friend WithEvents ctmEdit As System.Windows.Forms.MenuItem
        Friend WithEvents ctmAppend As System.Windows.Forms.MenuItem
        Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
        Friend WithEvents ctmRemove As System.Windows.Forms.MenuItem
        Friend WithEvents ctmLine2 As System.Windows.Forms.MenuItem
        Friend WithEvents ctmListColumnSetting As System.Windows.Forms.MenuItem
        Friend WithEvents ctmCopy As System.Windows.Forms.MenuItem
        Friend WithEvents ctmPaste As System.Windows.Forms.MenuItem
        Friend WithEvents pnlList As System.Windows.Forms.Panel
        Friend WithEvents lstUser As System.Windows.Forms.ListView
        ' <add 20190618
        Friend WithEvents ctlIconList As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth
        Friend WithEvents btnICCard As System.Windows.Forms.Button   ' <add 20200727
        ' add>

        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MfpUserSettingVLAN))
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlButton = New System.Windows.Forms.Panel()
            Me.ctlIconList = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth()
            Me.btnListColumnSetting_AcsD = New System.Windows.Forms.Button()
            Me.btnEdit_AcsD = New System.Windows.Forms.Button()
            Me.btnAdd_AcsD = New System.Windows.Forms.Button()
            Me.btnDelete_Acs = New System.Windows.Forms.Button()
            Me.pnlTitle = New System.Windows.Forms.Panel()
            Me.pnlList = New System.Windows.Forms.Panel()
            Me.lstUser = New System.Windows.Forms.ListView()
            Me.EditContextMenuUser = New System.Windows.Forms.ContextMenu()
            Me.ctmAppend = New System.Windows.Forms.MenuItem()
            Me.ctmEdit = New System.Windows.Forms.MenuItem()
            Me.ctmCopy = New System.Windows.Forms.MenuItem()
            Me.ctmPaste = New System.Windows.Forms.MenuItem()
            Me.ctmLine1 = New System.Windows.Forms.MenuItem()
            Me.ctmRemove = New System.Windows.Forms.MenuItem()
            Me.ctmLine2 = New System.Windows.Forms.MenuItem()
            Me.ctmListColumnSetting = New System.Windows.Forms.MenuItem()
            Me.lblUserItemCount = New System.Windows.Forms.Label()
            Me.lblTitleUser = New System.Windows.Forms.Label()
            Me.btnICCard = New System.Windows.Forms.Button()
            Me.pnlButton.SuspendLayout()
            Me.pnlTitle.SuspendLayout()
            Me.pnlList.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlButton
            '
            Me.pnlButton.Controls.Add(Me.btnICCard)
            Me.pnlButton.Controls.Add(Me.ctlIconList)
            Me.pnlButton.Controls.Add(Me.btnListColumnSetting_AcsD)
            Me.pnlButton.Controls.Add(Me.btnEdit_AcsD)
            Me.pnlButton.Controls.Add(Me.btnAdd_AcsD)
            Me.pnlButton.Controls.Add(Me.btnDelete_Acs)
            Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Right
            Me.pnlButton.Location = New System.Drawing.Point(369, 0)
            Me.pnlButton.Name = "pnlButton"
            Me.pnlButton.Size = New System.Drawing.Size(160, 429)
            Me.pnlButton.TabIndex = 2
            '
            'ctlIconList
            '
            Me.ctlIconList.Location = New System.Drawing.Point(68, 202)
            Me.ctlIconList.Name = "ctlIconList"
            Me.ctlIconList.Size = New System.Drawing.Size(24, 24)
            Me.ctlIconList.TabIndex = 4
            '
            'btnListColumnSetting_AcsD
            '
            Me.btnListColumnSetting_AcsD.Image = CType(resources.GetObject("btnListColumnSetting_AcsD.Image"), System.Drawing.Image)
            Me.btnListColumnSetting_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnListColumnSetting_AcsD.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnListColumnSetting_AcsD.Location = New System.Drawing.Point(8, 148)
            Me.btnListColumnSetting_AcsD.Name = "btnListColumnSetting_AcsD"
            Me.btnListColumnSetting_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnListColumnSetting_AcsD.TabIndex = 3
            Me.btnListColumnSetting_AcsD.Tag = "20665"
            Me.btnListColumnSetting_AcsD.Text = "表示項目設定"
            '
            'btnEdit_AcsD
            '
            Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
            Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnEdit_AcsD.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnEdit_AcsD.Location = New System.Drawing.Point(8, 68)
            Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
            Me.btnEdit_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnEdit_AcsD.TabIndex = 1
            Me.btnEdit_AcsD.Tag = "40502"
            Me.btnEdit_AcsD.Text = "編集(&E)..."
            '
            'btnAdd_AcsD
            '
            Me.btnAdd_AcsD.Image = CType(resources.GetObject("btnAdd_AcsD.Image"), System.Drawing.Image)
            Me.btnAdd_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnAdd_AcsD.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnAdd_AcsD.Location = New System.Drawing.Point(8, 36)
            Me.btnAdd_AcsD.Name = "btnAdd_AcsD"
            Me.btnAdd_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnAdd_AcsD.TabIndex = 0
            Me.btnAdd_AcsD.Tag = "40499"
            Me.btnAdd_AcsD.Text = "追加(&A)"
            '
            'btnDelete_Acs
            '
            Me.btnDelete_Acs.Image = CType(resources.GetObject("btnDelete_Acs.Image"), System.Drawing.Image)
            Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnDelete_Acs.ImeMode = System.Windows.Forms.ImeMode.NoControl
            Me.btnDelete_Acs.Location = New System.Drawing.Point(8, 100)
            Me.btnDelete_Acs.Name = "btnDelete_Acs"
            Me.btnDelete_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnDelete_Acs.TabIndex = 2
            Me.btnDelete_Acs.Tag = "20665"
            Me.btnDelete_Acs.Text = "削除(&R)"
            '
            'pnlTitle
            '
            Me.pnlTitle.Controls.Add(Me.pnlList)
            Me.pnlTitle.Controls.Add(Me.lblUserItemCount)
            Me.pnlTitle.Controls.Add(Me.lblTitleUser)
            Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
            Me.pnlTitle.Name = "pnlTitle"
            Me.pnlTitle.Size = New System.Drawing.Size(529, 429)
            Me.pnlTitle.TabIndex = 0
            '
            'pnlList
            '
            Me.pnlList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.pnlList.Controls.Add(Me.lstUser)
            Me.pnlList.Location = New System.Drawing.Point(0, 36)
            Me.pnlList.Name = "pnlList"
            Me.pnlList.Size = New System.Drawing.Size(368, 392)
            Me.pnlList.TabIndex = 1
            '
            'lstUser
            '
            Me.lstUser.AllowDrop = True
            Me.lstUser.ContextMenu = Me.EditContextMenuUser
            Me.lstUser.Dock = System.Windows.Forms.DockStyle.Fill
            Me.lstUser.Location = New System.Drawing.Point(0, 0)
            Me.lstUser.Name = "lstUser"
            Me.lstUser.Size = New System.Drawing.Size(368, 392)
            Me.lstUser.TabIndex = 0
            '
            'EditContextMenuUser
            '
            Me.EditContextMenuUser.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmAppend, Me.ctmEdit, Me.ctmCopy, Me.ctmPaste, Me.ctmLine1, Me.ctmRemove, Me.ctmLine2, Me.ctmListColumnSetting})
            '
            'ctmAppend
            '
            Me.ctmAppend.Index = 0
            Me.ctmAppend.Text = "Add"
            '
            'ctmEdit
            '
            Me.ctmEdit.Index = 1
            Me.ctmEdit.Text = "Edit"
            '
            'ctmCopy
            '
            Me.ctmCopy.Index = 2
            Me.ctmCopy.Text = "Copy"
            '
            'ctmPaste
            '
            Me.ctmPaste.Index = 3
            Me.ctmPaste.Text = "Paste"
            '
            'ctmLine1
            '
            Me.ctmLine1.Index = 4
            Me.ctmLine1.Text = "-"
            '
            'ctmRemove
            '
            Me.ctmRemove.Index = 5
            Me.ctmRemove.Text = "Delete"
            '
            'ctmLine2
            '
            Me.ctmLine2.Index = 6
            Me.ctmLine2.Text = "-"
            '
            'ctmListColumnSetting
            '
            Me.ctmListColumnSetting.Index = 7
            Me.ctmListColumnSetting.Text = "表示項目設定"
            '
            'lblUserItemCount
            '
            Me.lblUserItemCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblUserItemCount.Location = New System.Drawing.Point(216, 8)
            Me.lblUserItemCount.Name = "lblUserItemCount"
            Me.lblUserItemCount.Size = New System.Drawing.Size(152, 24)
            Me.lblUserItemCount.TabIndex = 2
            Me.lblUserItemCount.Tag = "29283"
            Me.lblUserItemCount.Text = "件"
            Me.lblUserItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'lblTitleUser
            '
            Me.lblTitleUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblTitleUser.Location = New System.Drawing.Point(4, 6)
            Me.lblTitleUser.Name = "lblTitleUser"
            Me.lblTitleUser.Size = New System.Drawing.Size(212, 24)
            Me.lblTitleUser.TabIndex = 0
            Me.lblTitleUser.Text = "ユーザ一覧"
            '
            'btnICCard
            '
            Me.btnICCard.Location = New System.Drawing.Point(8, 284)
            Me.btnICCard.Name = "btnICCard"
            Me.btnICCard.Size = New System.Drawing.Size(144, 29)
            Me.btnICCard.TabIndex = 6
            Me.btnICCard.Text = "ICカード情報連続読込み"
            Me.btnICCard.Visible = False
            '
            'MfpUserSettingVLAN
            '
            Me.Controls.Add(Me.pnlButton)
            Me.Controls.Add(Me.pnlTitle)
            Me.Name = "MfpUserSettingVLAN"
            Me.Size = New System.Drawing.Size(529, 429)
            Me.pnlButton.ResumeLayout(False)
            Me.pnlTitle.ResumeLayout(False)
            Me.pnlList.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
