Namespace GUI.Setting.Authentication.AuthServer
Partial Class FServerTemplateList
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FServerTemplateList))
        Me.lblTemplateList_Acs = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.imlButton = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnAuthSettingDefault_Acs = New System.Windows.Forms.Button
        Me.btnAuthTempateRemove_Acs = New System.Windows.Forms.Button
        Me.btnAuthTempateEdit_AcsD = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnClose_Acs = New System.Windows.Forms.Button
        Me.mnuDelete_cmu = New System.Windows.Forms.MenuItem
        Me.mnuDefault_cmu = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.mnuAppend_cmu = New System.Windows.Forms.MenuItem
        Me.mnuEdit_cmu = New System.Windows.Forms.MenuItem
        Me.lstTemplate = New System.Windows.Forms.ListView
        Me.pnlEnableSetting = New System.Windows.Forms.Panel
        Me.grpEnableSetting = New System.Windows.Forms.GroupBox
        Me.clbFunctionPermission = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckList
        Me.imgState = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlEnableSetting.SuspendLayout()
        Me.grpEnableSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTemplateList_Acs
        '
        Me.lblTemplateList_Acs.Location = New System.Drawing.Point(4, 4)
        Me.lblTemplateList_Acs.Name = "lblTemplateList_Acs"
        Me.lblTemplateList_Acs.Size = New System.Drawing.Size(424, 19)
        Me.lblTemplateList_Acs.TabIndex = 5
        Me.lblTemplateList_Acs.Text = "外部サーバテンプレート(&L):"
        Me.lblTemplateList_Acs.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'imlButton
        '
        Me.imlButton.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlButton.ImageStream = CType(resources.GetObject("imlButton.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlButton.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnAuthSettingDefault_Acs)
        Me.Panel2.Controls.Add(Me.btnAuthTempateRemove_Acs)
        Me.Panel2.Controls.Add(Me.btnAuthTempateEdit_AcsD)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(432, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 362)
        Me.Panel2.TabIndex = 8
        '
        'btnAuthSettingDefault_Acs
        '
        Me.btnAuthSettingDefault_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthSettingDefault_Acs.Location = New System.Drawing.Point(8, 148)
        Me.btnAuthSettingDefault_Acs.Name = "btnAuthSettingDefault_Acs"
        Me.btnAuthSettingDefault_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnAuthSettingDefault_Acs.TabIndex = 3
        Me.btnAuthSettingDefault_Acs.Text = "デフォルト設定"
        '
        'btnAuthTempateRemove_Acs
        '
        Me.btnAuthTempateRemove_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthTempateRemove_Acs.Image = CType(resources.GetObject("btnAuthTempateRemove_Acs.Image"), System.Drawing.Image)
        Me.btnAuthTempateRemove_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAuthTempateRemove_Acs.Location = New System.Drawing.Point(8, 76)
        Me.btnAuthTempateRemove_Acs.Name = "btnAuthTempateRemove_Acs"
        Me.btnAuthTempateRemove_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnAuthTempateRemove_Acs.TabIndex = 2
        Me.btnAuthTempateRemove_Acs.Text = "削除"
        '
        'btnAuthTempateEdit_AcsD
        '
        Me.btnAuthTempateEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthTempateEdit_AcsD.Image = CType(resources.GetObject("btnAuthTempateEdit_AcsD.Image"), System.Drawing.Image)
        Me.btnAuthTempateEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAuthTempateEdit_AcsD.Location = New System.Drawing.Point(8, 36)
        Me.btnAuthTempateEdit_AcsD.Name = "btnAuthTempateEdit_AcsD"
        Me.btnAuthTempateEdit_AcsD.Size = New System.Drawing.Size(144, 29)
        Me.btnAuthTempateEdit_AcsD.TabIndex = 1
        Me.btnAuthTempateEdit_AcsD.Text = "編集"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lnkHelp)
        Me.Panel1.Controls.Add(Me.btnClose_Acs)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 362)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 44)
        Me.Panel1.TabIndex = 9
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 8)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 24)
        Me.lnkHelp.TabIndex = 1
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose_Acs
        '
        Me.btnClose_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose_Acs.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose_Acs.Location = New System.Drawing.Point(477, 10)
        Me.btnClose_Acs.Name = "btnClose_Acs"
        Me.btnClose_Acs.Size = New System.Drawing.Size(108, 26)
        Me.btnClose_Acs.TabIndex = 0
        Me.btnClose_Acs.Text = "閉じる(&C)"
        '
        'mnuDelete_cmu
        '
        Me.mnuDelete_cmu.Index = 2
        Me.mnuDelete_cmu.Text = "削除"
        '
        'mnuDefault_cmu
        '
        Me.mnuDefault_cmu.Index = 3
        Me.mnuDefault_cmu.Text = "デフォルト設定"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAppend_cmu, Me.mnuEdit_cmu, Me.mnuDelete_cmu, Me.mnuDefault_cmu})
        '
        'mnuAppend_cmu
        '
        Me.mnuAppend_cmu.Index = 0
        Me.mnuAppend_cmu.Text = "追加"
        '
        'mnuEdit_cmu
        '
        Me.mnuEdit_cmu.Index = 1
        Me.mnuEdit_cmu.Text = "編集"
        '
        'lstTemplate
        '
        Me.lstTemplate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstTemplate.ContextMenu = Me.ContextMenu1
        Me.lstTemplate.Location = New System.Drawing.Point(4, 27)
        Me.lstTemplate.Name = "lstTemplate"
        Me.lstTemplate.Size = New System.Drawing.Size(428, 213)
        Me.lstTemplate.TabIndex = 6
        '
        'pnlEnableSetting
        '
        Me.pnlEnableSetting.Controls.Add(Me.grpEnableSetting)
        Me.pnlEnableSetting.Location = New System.Drawing.Point(4, 240)
        Me.pnlEnableSetting.Name = "pnlEnableSetting"
        Me.pnlEnableSetting.Size = New System.Drawing.Size(428, 124)
        Me.pnlEnableSetting.TabIndex = 10
        '
        'grpEnableSetting
        '
        Me.grpEnableSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEnableSetting.Controls.Add(Me.clbFunctionPermission)
        Me.grpEnableSetting.Location = New System.Drawing.Point(0, 8)
        Me.grpEnableSetting.Name = "grpEnableSetting"
        Me.grpEnableSetting.Size = New System.Drawing.Size(428, 116)
        Me.grpEnableSetting.TabIndex = 2
        Me.grpEnableSetting.TabStop = False
        Me.grpEnableSetting.Text = "外部ユーザ使用許可設定"
        '
        'clbFunctionPermission
        '
        Me.clbFunctionPermission.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbFunctionPermission.Location = New System.Drawing.Point(8, 20)
        Me.clbFunctionPermission.Name = "clbFunctionPermission"
        Me.clbFunctionPermission.Size = New System.Drawing.Size(411, 88)
        Me.clbFunctionPermission.TabIndex = 2
        '
        'imgState
        '
        Me.imgState.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.imgState.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgState.ImageStream = CType(resources.GetObject("imgState.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgState.TransparentColor = System.Drawing.Color.Transparent
        '
        'FServerTemplateList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.pnlEnableSetting)
        Me.Controls.Add(Me.lstTemplate)
        Me.Controls.Add(Me.lblTemplateList_Acs)
        Me.HelpProvider1.HelpNamespace = ""
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FServerTemplateList"
        Me.Text = "FServerTemplateList"
        AddHandler Me.Load, AddressOf Me.FServerTemplateList_Load
        AddHandler Me.KeyDown, AddressOf Me.FServerTemplateList_KeyDown
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlEnableSetting.ResumeLayout(False)
        Me.grpEnableSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
    '↓↓↓デザイナーの都合上再宣言が必要↓↓↓
    Friend lblTemplateList_Acs As System.Windows.Forms.Label
    Friend HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend imlButton As System.Windows.Forms.ImageList
    Friend Panel2 As System.Windows.Forms.Panel
    Friend btnAuthSettingDefault_Acs As System.Windows.Forms.Button
    Friend btnAuthTempateRemove_Acs As System.Windows.Forms.Button
    Friend btnAuthTempateEdit_AcsD As System.Windows.Forms.Button
    Friend Panel1 As System.Windows.Forms.Panel
    Friend lnkHelp As System.Windows.Forms.LinkLabel
    Friend btnClose_Acs As System.Windows.Forms.Button
    Friend mnuDelete_cmu As System.Windows.Forms.MenuItem
    Friend mnuDefault_cmu As System.Windows.Forms.MenuItem
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend mnuAppend_cmu As System.Windows.Forms.MenuItem
    Friend mnuEdit_cmu As System.Windows.Forms.MenuItem
    Friend lstTemplate As System.Windows.Forms.ListView
    Friend pnlEnableSetting As System.Windows.Forms.Panel
    Friend grpEnableSetting As System.Windows.Forms.GroupBox
    Friend clbFunctionPermission As GUI.MdiChild.AuthSetting.UserControl.UCtlCheckList
    Friend imgState As System.Windows.Forms.ImageList
    '↑↑↑デザイナーの都合上再宣言が必要↑↑↑

End Class
End Namespace
