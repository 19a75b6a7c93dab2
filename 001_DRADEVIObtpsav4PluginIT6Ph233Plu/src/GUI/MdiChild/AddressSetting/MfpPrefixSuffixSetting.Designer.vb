Namespace GUI.MdiChild.AddressSetting
Partial Class MfpPrefixSuffixSetting
    Inherits AbstractMfpView

    'AbstractMfpViewがコンポーネントの一覧をdisposeするためにオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MfpPrefixSuffixSetting))
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.pnlList = New System.Windows.Forms.Panel
        Me.lstData = New System.Windows.Forms.ListView
        Me.EditContextMenu = New System.Windows.Forms.ContextMenu
        Me.ctmEdit = New System.Windows.Forms.MenuItem
        Me.ctmLine1 = New System.Windows.Forms.MenuItem
        Me.ctmDelete = New System.Windows.Forms.MenuItem
        Me.lblPrifixSuffix = New System.Windows.Forms.Label
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblDefaultText = New System.Windows.Forms.Label
        Me.btnDefaultSetting_Acs = New System.Windows.Forms.Button
        Me.ctmDefaultSetting = New System.Windows.Forms.MenuItem
        Me.ctmRemoveDefaultSetting = New System.Windows.Forms.MenuItem
        Me.btnRemoveDefaultSetting_Acs = New System.Windows.Forms.Button
        Me.btnDelete_Acs = New System.Windows.Forms.Button
        Me.btnEdit_AcsD = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgState = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlTitle.SuspendLayout()
        Me.pnlList.SuspendLayout()
        Me.pnlRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.pnlList)
        Me.pnlTitle.Controls.Add(Me.lblPrifixSuffix)
        Me.pnlTitle.Controls.Add(Me.lblDefaultText)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(349, 400)
        Me.pnlTitle.TabIndex = 0
        '
        'pnlList
        '
        Me.pnlList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlList.Controls.Add(Me.lstData)
        Me.pnlList.Location = New System.Drawing.Point(0, 36)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(349, 392)
        Me.pnlList.TabIndex = 1
        '
        'lstData
        '
        Me.lstData.ContextMenu = Me.EditContextMenu
        Me.lstData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstData.Location = New System.Drawing.Point(0, 0)
        Me.lstData.Name = "lstData"
        Me.lstData.Size = New System.Drawing.Size(349, 392)
        Me.lstData.TabIndex = 0
        '
        'EditContextMenu
        '
        Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit, Me.ctmLine1, Me.ctmDelete, Me.ctmDefaultSetting, Me.ctmRemoveDefaultSetting})
        '
        'ctmEdit
        '
        Me.ctmEdit.Index = 0
        Me.ctmEdit.Text = "編集"
        AddHandler ctmEdit.Click, AddressOf Me.ctmEdit_Click
        '
        'ctmLine1
        '
        Me.ctmLine1.Index = 1
        Me.ctmLine1.Text = "-"
        '
        'ctmDelete
        '
        Me.ctmDelete.Index = 2
        Me.ctmDelete.Text = "削除"
        AddHandler ctmDelete.Click, AddressOf Me.ctmDelete_Click
        '
        'ctmDefaultSetting
        '
        Me.ctmDefaultSetting.Index = 3
        Me.ctmDefaultSetting.Text = "既定に設定"
        AddHandler ctmDefaultSetting.Click, AddressOf Me.ctmDefaultSetting_Click
        '
        'ctmRemoveDefaultSetting
        '
        Me.ctmRemoveDefaultSetting.Index = 4
        Me.ctmRemoveDefaultSetting.Text = "既定を解除"
        AddHandler ctmRemoveDefaultSetting.Click, AddressOf Me.ctmRemoveDefaultSetting_Click
        '
        'lblPrifixSuffix
        '
        Me.lblPrifixSuffix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrifixSuffix.Location = New System.Drawing.Point(4, 6)
        Me.lblPrifixSuffix.Name = "lblPrifixSuffix"
        Me.lblPrifixSuffix.Size = New System.Drawing.Size(210, 24)
        Me.lblPrifixSuffix.TabIndex = 0
        Me.lblPrifixSuffix.Text = "Prifix/Suffix"
        '
        'lblDefaultText
        '
        Me.lblDefaultText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDefaultText.Location = New System.Drawing.Point(259, 6)
        Me.lblDefaultText.Name = "lblDefaultText"
        Me.lblDefaultText.Size = New System.Drawing.Size(192, 24)
        Me.lblDefaultText.TabIndex = 1
        Me.lblDefaultText.Text = "*:既定"
        Me.lblDefaultText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.btnDefaultSetting_Acs)
        Me.pnlRight.Controls.Add(Me.btnRemoveDefaultSetting_Acs)
        Me.pnlRight.Controls.Add(Me.btnDelete_Acs)
        Me.pnlRight.Controls.Add(Me.btnEdit_AcsD)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(355, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(174, 429)
        Me.pnlRight.TabIndex = 1
        '
        'btnDefaultSetting_Acs
        '
        Me.btnDefaultSetting_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDefaultSetting_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDefaultSetting_Acs.Location = New System.Drawing.Point(7, 100)
        Me.btnDefaultSetting_Acs.Name = "btnDefaultSetting_Acs"
        Me.btnDefaultSetting_Acs.Size = New System.Drawing.Size(160, 29)
        Me.btnDefaultSetting_Acs.TabIndex = 2
        Me.btnDefaultSetting_Acs.Text = "既定に設定"
        AddHandler btnDefaultSetting_Acs.Click, AddressOf Me.btnDefaultSetting_Acs_Click
        '
        'btnRemoveDefaultSetting_Acs
        '
        Me.btnRemoveDefaultSetting_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveDefaultSetting_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRemoveDefaultSetting_Acs.Location = New System.Drawing.Point(7, 132)
        Me.btnRemoveDefaultSetting_Acs.Name = "btnRemoveDefaultSetting_Acs"
        Me.btnRemoveDefaultSetting_Acs.Size = New System.Drawing.Size(160, 29)
        Me.btnRemoveDefaultSetting_Acs.TabIndex = 3
        Me.btnRemoveDefaultSetting_Acs.Text = "既定を解除"
        AddHandler btnRemoveDefaultSetting_Acs.Click, AddressOf Me.btnRemoveDefaultSetting_Acs_Click
        '
        'btnDelete_Acs
        '
        Me.btnDelete_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete_Acs.Image = CType(resources.GetObject("btnDelete_Acs.Image"), System.Drawing.Image)
        Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete_Acs.Location = New System.Drawing.Point(7, 68)
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Size = New System.Drawing.Size(160, 29)
        Me.btnDelete_Acs.TabIndex = 1
        Me.btnDelete_Acs.Text = "消去"
        AddHandler btnDelete_Acs.Click, AddressOf Me.btnDelete_Acs_Click
        '
        'btnEdit_AcsD
        '
        Me.btnEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
        Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit_AcsD.Location = New System.Drawing.Point(7, 36)
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Size = New System.Drawing.Size(160, 29)
        Me.btnEdit_AcsD.TabIndex = 0
        Me.btnEdit_AcsD.Text = "編集"
        AddHandler btnEdit_AcsD.Click, AddressOf Me.btnEdit_AcsD_Click
        '
        'imgState
        '
        Me.imgState.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.imgState.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgState.ImageStream = CType(resources.GetObject("imgState.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgState.TransparentColor = System.Drawing.Color.Transparent
        '
        'MfpPrefixSuffixSetting
        '
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpPrefixSuffixSetting"
        Me.Size = New System.Drawing.Size(529, 429)
        AddHandler Load, AddressOf Me.MfpTitleSetting_Load
        AddHandler SizeChanged, AddressOf Me.MfpTitleSetting_SizeChanged
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlList.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend pnlTitle As System.Windows.Forms.Panel
    Friend pnlRight As System.Windows.Forms.Panel
    Friend lblPrifixSuffix As System.Windows.Forms.Label
    Friend btnEdit_AcsD As System.Windows.Forms.Button
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend EditContextMenu As System.Windows.Forms.ContextMenu
    Friend ctmEdit As System.Windows.Forms.MenuItem
    Friend ctmLine1 As System.Windows.Forms.MenuItem
    Friend ctmDelete As System.Windows.Forms.MenuItem
    Friend btnDelete_Acs As System.Windows.Forms.Button
    Friend imgState As System.Windows.Forms.ImageList
    Friend pnlList As System.Windows.Forms.Panel
    Friend lstData As System.Windows.Forms.ListView
    Friend btnDefaultSetting_Acs As System.Windows.Forms.Button
    Friend btnRemoveDefaultSetting_Acs As System.Windows.Forms.Button
    Friend ctmDefaultSetting As System.Windows.Forms.MenuItem
    Friend ctmRemoveDefaultSetting As System.Windows.Forms.MenuItem
    Friend lblDefaultText As System.Windows.Forms.Label
End Class
End Namespace
