Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Namespace GUI.MdiChild.AddressSetting
Partial Public Class MfpAbbrSetting
    Inherits AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MfpAbbrSetting))
        Me.EditContextMenu = New System.Windows.Forms.ContextMenu()
        Me.ctmEdit = New System.Windows.Forms.MenuItem()
        Me.ctmLine1 = New System.Windows.Forms.MenuItem()
        Me.ctmDelete = New System.Windows.Forms.MenuItem()
        Me.ctmCopy = New System.Windows.Forms.MenuItem()
        Me.ctmPaste = New System.Windows.Forms.MenuItem()
        Me.ctmLine2 = New System.Windows.Forms.MenuItem()
        Me.ctmSearch = New System.Windows.Forms.MenuItem()
        Me.pnlButton = New System.Windows.Forms.Panel()
        Me.btnChangeNo_AcsD = New System.Windows.Forms.Button()
        Me.ctlIconList = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIconListAddress()
        Me.lblFilter = New System.Windows.Forms.Label()
        Me.clbSendModeFilter = New System.Windows.Forms.CheckedListBox()
        Me.btnFind_AcsD = New System.Windows.Forms.Button()
        Me.btnPaste_Acs = New System.Windows.Forms.Button()
        Me.btnCopy_Acs = New System.Windows.Forms.Button()
        Me.btnDelete_Acs = New System.Windows.Forms.Button()
        Me.btnEdit_AcsD = New System.Windows.Forms.Button()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.pnlList = New System.Windows.Forms.Panel()
        Me.lstDial = New System.Windows.Forms.ListView()
        Me.lblDialItemCount = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlButton.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.pnlList.SuspendLayout()
        Me.SuspendLayout()
        '
        'EditContextMenu
        '
        Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit, Me.ctmLine1, Me.ctmDelete, Me.ctmCopy, Me.ctmPaste, Me.ctmLine2, Me.ctmSearch})
        '
        'ctmEdit
        '
        Me.ctmEdit.Index = 0
        Me.ctmEdit.Text = "編集"
        AddHandler Me.ctmEdit.Click, AddressOf Me.ctmEdit_Click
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
        AddHandler Me.ctmDelete.Click, AddressOf Me.ctmDelete_Click
        '
        'ctmCopy
        '
        Me.ctmCopy.Index = 3
        Me.ctmCopy.Text = "コピー"
        AddHandler Me.ctmCopy.Click, AddressOf Me.ctmCopy_Click
        '
        'ctmPaste
        '
        Me.ctmPaste.Index = 4
        Me.ctmPaste.Text = "貼り付け"
        AddHandler Me.ctmPaste.Click, AddressOf Me.ctmPaste_Click
        '
        'ctmLine2
        '
        Me.ctmLine2.Index = 5
        Me.ctmLine2.Text = "-"
        '
        'ctmSearch
        '
        Me.ctmSearch.Index = 6
        Me.ctmSearch.Text = "検索"
        AddHandler Me.ctmSearch.Click, AddressOf Me.ctmSearch_Click
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.btnChangeNo_AcsD)
        Me.pnlButton.Controls.Add(Me.ctlIconList)
        Me.pnlButton.Controls.Add(Me.lblFilter)
        Me.pnlButton.Controls.Add(Me.clbSendModeFilter)
        Me.pnlButton.Controls.Add(Me.btnFind_AcsD)
        Me.pnlButton.Controls.Add(Me.btnPaste_Acs)
        Me.pnlButton.Controls.Add(Me.btnCopy_Acs)
        Me.pnlButton.Controls.Add(Me.btnDelete_Acs)
        Me.pnlButton.Controls.Add(Me.btnEdit_AcsD)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButton.Location = New System.Drawing.Point(333, 0)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(196, 429)
        Me.pnlButton.TabIndex = 2
        '
        'btnChangeNo_AcsD
        '
        Me.btnChangeNo_AcsD.Image = CType(resources.GetObject("btnChangeNo_AcsD.Image"), System.Drawing.Image)
        Me.btnChangeNo_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeNo_AcsD.Location = New System.Drawing.Point(8, 196)
        Me.btnChangeNo_AcsD.Name = "btnChangeNo_AcsD"
        Me.btnChangeNo_AcsD.Size = New System.Drawing.Size(180, 29)
        Me.btnChangeNo_AcsD.TabIndex = 8
        Me.btnChangeNo_AcsD.Tag = "40503"
        Me.btnChangeNo_AcsD.Text = "番号変更"
        AddHandler Me.btnChangeNo_AcsD.Click, AddressOf Me.btnChangeNo_Click
        '
        'ctlIconList
        '
        Me.ctlIconList.Location = New System.Drawing.Point(32, 8)
        Me.ctlIconList.Name = "ctlIconList"
        Me.ctlIconList.Size = New System.Drawing.Size(28, 20)
        Me.ctlIconList.TabIndex = 7
        '
        'lblFilter
        '
        Me.lblFilter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFilter.Location = New System.Drawing.Point(8, 224)
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Size = New System.Drawing.Size(180, 20)
        Me.lblFilter.TabIndex = 5
        Me.lblFilter.Text = "表示/非表示(&O):"
        Me.lblFilter.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'clbSendModeFilter
        '
        Me.clbSendModeFilter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbSendModeFilter.CheckOnClick = True
        Me.clbSendModeFilter.Location = New System.Drawing.Point(8, 248)
        Me.clbSendModeFilter.Name = "clbSendModeFilter"
        Me.clbSendModeFilter.Size = New System.Drawing.Size(180, 172)
        Me.clbSendModeFilter.TabIndex = 6
        '
        'btnFind_AcsD
        '
        Me.btnFind_AcsD.Image = CType(resources.GetObject("btnFind_AcsD.Image"), System.Drawing.Image)
        Me.btnFind_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind_AcsD.Location = New System.Drawing.Point(8, 164)
        Me.btnFind_AcsD.Name = "btnFind_AcsD"
        Me.btnFind_AcsD.Size = New System.Drawing.Size(180, 29)
        Me.btnFind_AcsD.TabIndex = 4
        Me.btnFind_AcsD.Tag = "40503"
        Me.btnFind_AcsD.Text = "検索(&S)"
        AddHandler Me.btnFind_AcsD.Click, AddressOf Me.btnFind_AcsD_Click
        '
        'btnPaste_Acs
        '
        Me.btnPaste_Acs.Image = CType(resources.GetObject("btnPaste_Acs.Image"), System.Drawing.Image)
        Me.btnPaste_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPaste_Acs.Location = New System.Drawing.Point(8, 132)
        Me.btnPaste_Acs.Name = "btnPaste_Acs"
        Me.btnPaste_Acs.Size = New System.Drawing.Size(180, 29)
        Me.btnPaste_Acs.TabIndex = 3
        Me.btnPaste_Acs.Tag = "20670"
        Me.btnPaste_Acs.Text = "貼り付け(&P)"
        AddHandler Me.btnPaste_Acs.Click, AddressOf Me.btnPaste_Acs_Click
        '
        'btnCopy_Acs
        '
        Me.btnCopy_Acs.Image = CType(resources.GetObject("btnCopy_Acs.Image"), System.Drawing.Image)
        Me.btnCopy_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCopy_Acs.Location = New System.Drawing.Point(8, 100)
        Me.btnCopy_Acs.Name = "btnCopy_Acs"
        Me.btnCopy_Acs.Size = New System.Drawing.Size(180, 29)
        Me.btnCopy_Acs.TabIndex = 2
        Me.btnCopy_Acs.Tag = "20669"
        Me.btnCopy_Acs.Text = "コピー(&C)"
        AddHandler Me.btnCopy_Acs.Click, AddressOf Me.btnCopy_Acs_Click
        '
        'btnDelete_Acs
        '
        Me.btnDelete_Acs.Image = CType(resources.GetObject("btnDelete_Acs.Image"), System.Drawing.Image)
        Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete_Acs.Location = New System.Drawing.Point(8, 68)
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Size = New System.Drawing.Size(180, 29)
        Me.btnDelete_Acs.TabIndex = 1
        Me.btnDelete_Acs.Tag = "20665"
        Me.btnDelete_Acs.Text = "削除(&R)"
        AddHandler Me.btnDelete_Acs.Click, AddressOf Me.btnDelete_Acs_Click
        '
        'btnEdit_AcsD
        '
        Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
        Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit_AcsD.Location = New System.Drawing.Point(8, 36)
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Size = New System.Drawing.Size(180, 29)
        Me.btnEdit_AcsD.TabIndex = 0
        Me.btnEdit_AcsD.Tag = "20664"
        Me.btnEdit_AcsD.Text = "編集(&E)"
        AddHandler Me.btnEdit_AcsD.Click, AddressOf Me.btnEdit_AcsD_Click
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.pnlList)
        Me.pnlTitle.Controls.Add(Me.lblDialItemCount)
        Me.pnlTitle.Controls.Add(Me.lblTitle)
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
        Me.pnlList.Controls.Add(Me.lstDial)
        Me.pnlList.Location = New System.Drawing.Point(0, 36)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(327, 392)
        Me.pnlList.TabIndex = 1
        '
        'lstDial
        '
        Me.lstDial.AllowDrop = True
        Me.lstDial.BackColor = System.Drawing.SystemColors.Window
        Me.lstDial.ContextMenu = Me.EditContextMenu
        Me.lstDial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDial.Location = New System.Drawing.Point(0, 0)
        Me.lstDial.Name = "lstDial"
        Me.lstDial.Size = New System.Drawing.Size(327, 392)
        Me.lstDial.TabIndex = 0
        Me.lstDial.UseCompatibleStateImageBehavior = False
        '
        'lblDialItemCount
        '
        Me.lblDialItemCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDialItemCount.Location = New System.Drawing.Point(175, 6)
        Me.lblDialItemCount.Name = "lblDialItemCount"
        Me.lblDialItemCount.Size = New System.Drawing.Size(152, 24)
        Me.lblDialItemCount.TabIndex = 2
        Me.lblDialItemCount.Tag = "20683"
        Me.lblDialItemCount.Text = "件"
        Me.lblDialItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.Location = New System.Drawing.Point(4, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(212, 24)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "短縮一覧(&L):"
        '
        'MfpAbbrSetting
        '
        Me.Controls.Add(Me.pnlButton)
        Me.Controls.Add(Me.pnlTitle)
        Me.Name = "MfpAbbrSetting"
        Me.Size = New System.Drawing.Size(529, 429)
        AddHandler Me.Load, AddressOf Me.MfpAbbrSetting_Load
        Me.pnlButton.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDialItemCount As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblFilter As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents ctmSearch As MenuItem
    Friend WithEvents ctmEdit As MenuItem
    Friend WithEvents ctmDelete As MenuItem
    Friend WithEvents ctmLine1 As MenuItem
    Friend WithEvents ctmCopy As MenuItem
    Friend WithEvents ctmPaste As MenuItem
    Friend WithEvents ctmLine2 As MenuItem
    Friend WithEvents EditContextMenu As ContextMenu
    Friend WithEvents btnFind_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnPaste_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCopy_Acs As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
    Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
    Friend WithEvents clbSendModeFilter As System.Windows.Forms.CheckedListBox
    Friend WithEvents pnlList As System.Windows.Forms.Panel
    Friend WithEvents lstDial As System.Windows.Forms.ListView
    Friend WithEvents btnChangeNo_AcsD As System.Windows.Forms.Button
    Friend WithEvents ctlIconList As Setting.Address.UserControl.UCtlIconListAddress
End Class
End Namespace
