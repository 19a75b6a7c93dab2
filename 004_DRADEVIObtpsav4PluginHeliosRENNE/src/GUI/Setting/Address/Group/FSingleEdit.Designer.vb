' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.Group
Partial Class FSingleEdit
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSingleEdit))
        Me.pnlButtons_No = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblLanguage_Acs = New System.Windows.Forms.Label()
        Me.cmbLanguage = New System.Windows.Forms.ComboBox()
        Me.txtFurigana = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.cmbSearchKey = New System.Windows.Forms.ComboBox()
        Me.lblSearchKey_Acs = New System.Windows.Forms.Label()
        Me.chkWellUse_Acs = New System.Windows.Forms.CheckBox()
        Me.pctIcon = New System.Windows.Forms.PictureBox()
        Me.btnIconSet_AcsD = New System.Windows.Forms.Button()
        Me.lblIcon = New System.Windows.Forms.Label()
        Me.lblReferName = New System.Windows.Forms.TextBox()
        Me.btnSetRefer_AcsD = New System.Windows.Forms.Button()
        Me.lblRefer = New System.Windows.Forms.Label()
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtGroupAbbrNo = New System.Windows.Forms.Label()
        Me.lblGroupAbbrNo = New System.Windows.Forms.Label()
        Me.lblName_Acs = New System.Windows.Forms.Label()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.lblFurigana_Acs = New System.Windows.Forms.Label()
        Me.pnlButton = New System.Windows.Forms.Panel()
        Me.ctlIconList = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIconListAddress()
        Me.lblData = New System.Windows.Forms.Label()
        Me.lblItemDisplay = New System.Windows.Forms.Label()
        Me.lstAbbr = New System.Windows.Forms.ListView()
        Me.btnSearch_AcsD = New System.Windows.Forms.Button()
        Me.btnUnselect_Acs = New System.Windows.Forms.Button()
        Me.btnSelect_Acs = New System.Windows.Forms.Button()
        Me.mnuContext = New System.Windows.Forms.ContextMenu()
        Me.mnuSelect = New System.Windows.Forms.MenuItem()
        Me.mnuUnSelect = New System.Windows.Forms.MenuItem()
        Me.mnuLine = New System.Windows.Forms.MenuItem()
        Me.mnuSearch = New System.Windows.Forms.MenuItem()
        Me.pnlButtons_No.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 403)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(592, 48)
        Me.pnlButtons_No.TabIndex = 2
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 18)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(476, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 25)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(360, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 25)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblLanguage_Acs)
        Me.pnlHeader.Controls.Add(Me.cmbLanguage)
        Me.pnlHeader.Controls.Add(Me.txtFurigana)
        Me.pnlHeader.Controls.Add(Me.cmbSearchKey)
        Me.pnlHeader.Controls.Add(Me.lblSearchKey_Acs)
        Me.pnlHeader.Controls.Add(Me.chkWellUse_Acs)
        Me.pnlHeader.Controls.Add(Me.pctIcon)
        Me.pnlHeader.Controls.Add(Me.btnIconSet_AcsD)
        Me.pnlHeader.Controls.Add(Me.lblIcon)
        Me.pnlHeader.Controls.Add(Me.lblReferName)
        Me.pnlHeader.Controls.Add(Me.btnSetRefer_AcsD)
        Me.pnlHeader.Controls.Add(Me.lblRefer)
        Me.pnlHeader.Controls.Add(Me.txtName)
        Me.pnlHeader.Controls.Add(Me.txtGroupAbbrNo)
        Me.pnlHeader.Controls.Add(Me.lblGroupAbbrNo)
        Me.pnlHeader.Controls.Add(Me.lblName_Acs)
        Me.pnlHeader.Controls.Add(Me.lblNecessary)
        Me.pnlHeader.Controls.Add(Me.lblFurigana_Acs)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(592, 167)
        Me.pnlHeader.TabIndex = 0
        '
        'lblLanguage_Acs
        '
        Me.lblLanguage_Acs.Location = New System.Drawing.Point(396, 60)
        Me.lblLanguage_Acs.Name = "lblLanguage_Acs"
        Me.lblLanguage_Acs.Size = New System.Drawing.Size(87, 21)
        Me.lblLanguage_Acs.TabIndex = 7
        Me.lblLanguage_Acs.Tag = ""
        Me.lblLanguage_Acs.Text = "Language"
        Me.lblLanguage_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLanguage
        '
        Me.cmbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLanguage.Location = New System.Drawing.Point(489, 61)
        Me.cmbLanguage.MaxDropDownItems = 20
        Me.cmbLanguage.Name = "cmbLanguage"
        Me.cmbLanguage.Size = New System.Drawing.Size(96, 21)
        Me.cmbLanguage.TabIndex = 8
        '
        'txtFurigana
        '
        Me.txtFurigana.Location = New System.Drawing.Point(176, 60)
        Me.txtFurigana.MaxLength = 32767
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtFurigana.Size = New System.Drawing.Size(216, 21)
        Me.txtFurigana.SupplementText = ""
        Me.txtFurigana.TabIndex = 6
        Me.txtFurigana.TextReadOnly = False
        '
        'cmbSearchKey
        '
        Me.cmbSearchKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearchKey.Location = New System.Drawing.Point(176, 86)
        Me.cmbSearchKey.MaxDropDownItems = 20
        Me.cmbSearchKey.Name = "cmbSearchKey"
        Me.cmbSearchKey.Size = New System.Drawing.Size(216, 21)
        Me.cmbSearchKey.TabIndex = 10
        '
        'lblSearchKey_Acs
        '
        Me.lblSearchKey_Acs.Location = New System.Drawing.Point(8, 86)
        Me.lblSearchKey_Acs.Name = "lblSearchKey_Acs"
        Me.lblSearchKey_Acs.Size = New System.Drawing.Size(136, 21)
        Me.lblSearchKey_Acs.TabIndex = 9
        Me.lblSearchKey_Acs.Tag = "02773"
        Me.lblSearchKey_Acs.Text = "Search Key"
        Me.lblSearchKey_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkWellUse_Acs
        '
        Me.chkWellUse_Acs.Location = New System.Drawing.Point(398, 86)
        Me.chkWellUse_Acs.Name = "chkWellUse_Acs"
        Me.chkWellUse_Acs.Size = New System.Drawing.Size(191, 21)
        Me.chkWellUse_Acs.TabIndex = 11
        Me.chkWellUse_Acs.Tag = "02665"
        Me.chkWellUse_Acs.Text = "well use"
        '
        'pctIcon
        '
        Me.pctIcon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctIcon.Location = New System.Drawing.Point(176, 137)
        Me.pctIcon.Name = "pctIcon"
        Me.pctIcon.Size = New System.Drawing.Size(24, 26)
        Me.pctIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctIcon.TabIndex = 10
        Me.pctIcon.TabStop = False
        '
        'btnIconSet_AcsD
        '
        Me.btnIconSet_AcsD.Location = New System.Drawing.Point(206, 137)
        Me.btnIconSet_AcsD.Name = "btnIconSet_AcsD"
        Me.btnIconSet_AcsD.Size = New System.Drawing.Size(108, 24)
        Me.btnIconSet_AcsD.TabIndex = 16
        Me.btnIconSet_AcsD.Text = "設定"
        '
        'lblIcon
        '
        Me.lblIcon.Location = New System.Drawing.Point(8, 140)
        Me.lblIcon.Name = "lblIcon"
        Me.lblIcon.Size = New System.Drawing.Size(164, 23)
        Me.lblIcon.TabIndex = 15
        Me.lblIcon.Text = "参照許可"
        Me.lblIcon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReferName
        '
        Me.lblReferName.Location = New System.Drawing.Point(176, 112)
        Me.lblReferName.Name = "lblReferName"
        Me.lblReferName.ReadOnly = True
        Me.lblReferName.Size = New System.Drawing.Size(216, 20)
        Me.lblReferName.TabIndex = 13
        '
        'btnSetRefer_AcsD
        '
        Me.btnSetRefer_AcsD.Location = New System.Drawing.Point(400, 111)
        Me.btnSetRefer_AcsD.Name = "btnSetRefer_AcsD"
        Me.btnSetRefer_AcsD.Size = New System.Drawing.Size(108, 24)
        Me.btnSetRefer_AcsD.TabIndex = 14
        Me.btnSetRefer_AcsD.Text = "設定"
        '
        'lblRefer
        '
        Me.lblRefer.Location = New System.Drawing.Point(8, 112)
        Me.lblRefer.Name = "lblRefer"
        Me.lblRefer.Size = New System.Drawing.Size(164, 22)
        Me.lblRefer.TabIndex = 12
        Me.lblRefer.Text = "参照許可"
        Me.lblRefer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(176, 34)
        Me.txtName.MaxLength = 32767
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(408, 21)
        Me.txtName.SupplementText = "Label1"
        Me.txtName.TabIndex = 4
        Me.txtName.TextReadOnly = False
        '
        'txtGroupAbbrNo
        '
        Me.txtGroupAbbrNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGroupAbbrNo.Location = New System.Drawing.Point(176, 7)
        Me.txtGroupAbbrNo.Name = "txtGroupAbbrNo"
        Me.txtGroupAbbrNo.Size = New System.Drawing.Size(88, 21)
        Me.txtGroupAbbrNo.TabIndex = 1
        Me.txtGroupAbbrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGroupAbbrNo
        '
        Me.lblGroupAbbrNo.Location = New System.Drawing.Point(8, 7)
        Me.lblGroupAbbrNo.Name = "lblGroupAbbrNo"
        Me.lblGroupAbbrNo.Size = New System.Drawing.Size(164, 22)
        Me.lblGroupAbbrNo.TabIndex = 0
        Me.lblGroupAbbrNo.Tag = "02929"
        Me.lblGroupAbbrNo.Text = "Group No"
        Me.lblGroupAbbrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName_Acs
        '
        Me.lblName_Acs.Location = New System.Drawing.Point(8, 34)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(164, 27)
        Me.lblName_Acs.TabIndex = 3
        Me.lblName_Acs.Tag = "02933"
        Me.lblName_Acs.Text = "Cambiar el nombre del buzonwwwwwwwggg"
        Me.lblName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(300, 7)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(284, 21)
        Me.lblNecessary.TabIndex = 2
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFurigana_Acs
        '
        Me.lblFurigana_Acs.Location = New System.Drawing.Point(8, 60)
        Me.lblFurigana_Acs.Name = "lblFurigana_Acs"
        Me.lblFurigana_Acs.Size = New System.Drawing.Size(164, 21)
        Me.lblFurigana_Acs.TabIndex = 5
        Me.lblFurigana_Acs.Tag = ""
        Me.lblFurigana_Acs.Text = "Sort Character"
        Me.lblFurigana_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.ctlIconList)
        Me.pnlButton.Controls.Add(Me.lblData)
        Me.pnlButton.Controls.Add(Me.lblItemDisplay)
        Me.pnlButton.Controls.Add(Me.lstAbbr)
        Me.pnlButton.Controls.Add(Me.btnSearch_AcsD)
        Me.pnlButton.Controls.Add(Me.btnUnselect_Acs)
        Me.pnlButton.Controls.Add(Me.btnSelect_Acs)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlButton.Location = New System.Drawing.Point(0, 167)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(592, 236)
        Me.pnlButton.TabIndex = 1
        '
        'ctlIconList
        '
        Me.ctlIconList.Location = New System.Drawing.Point(440, 152)
        Me.ctlIconList.Name = "ctlIconList"
        Me.ctlIconList.Size = New System.Drawing.Size(28, 21)
        Me.ctlIconList.TabIndex = 8
        '
        'lblData
        '
        Me.lblData.Location = New System.Drawing.Point(8, 4)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(288, 22)
        Me.lblData.TabIndex = 0
        Me.lblData.Tag = "29314"
        Me.lblData.Text = "取込みデータ一覧"
        Me.lblData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblItemDisplay
        '
        Me.lblItemDisplay.Location = New System.Drawing.Point(304, 4)
        Me.lblItemDisplay.Name = "lblItemDisplay"
        Me.lblItemDisplay.Size = New System.Drawing.Size(128, 22)
        Me.lblItemDisplay.TabIndex = 2
        Me.lblItemDisplay.Tag = "02771"
        Me.lblItemDisplay.Text = "xxxx / xxxx Items"
        Me.lblItemDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lstAbbr
        '
        Me.lstAbbr.Location = New System.Drawing.Point(4, 26)
        Me.lstAbbr.Name = "lstAbbr"
        Me.lstAbbr.Size = New System.Drawing.Size(428, 244)
        Me.lstAbbr.TabIndex = 1
        Me.lstAbbr.UseCompatibleStateImageBehavior = False
        '
        'btnSearch_AcsD
        '
        Me.btnSearch_AcsD.Image = CType(resources.GetObject("btnSearch_AcsD.Image"), System.Drawing.Image)
        Me.btnSearch_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSearch_AcsD.Location = New System.Drawing.Point(440, 108)
        Me.btnSearch_AcsD.Name = "btnSearch_AcsD"
        Me.btnSearch_AcsD.Size = New System.Drawing.Size(144, 32)
        Me.btnSearch_AcsD.TabIndex = 5
        Me.btnSearch_AcsD.Text = "検索"
        '
        'btnUnselect_Acs
        '
        Me.btnUnselect_Acs.Image = CType(resources.GetObject("btnUnselect_Acs.Image"), System.Drawing.Image)
        Me.btnUnselect_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUnselect_Acs.Location = New System.Drawing.Point(440, 69)
        Me.btnUnselect_Acs.Name = "btnUnselect_Acs"
        Me.btnUnselect_Acs.Size = New System.Drawing.Size(144, 32)
        Me.btnUnselect_Acs.TabIndex = 4
        Me.btnUnselect_Acs.Tag = "02721"
        Me.btnUnselect_Acs.Text = "解除(&U)"
        '
        'btnSelect_Acs
        '
        Me.btnSelect_Acs.Image = CType(resources.GetObject("btnSelect_Acs.Image"), System.Drawing.Image)
        Me.btnSelect_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelect_Acs.Location = New System.Drawing.Point(440, 30)
        Me.btnSelect_Acs.Name = "btnSelect_Acs"
        Me.btnSelect_Acs.Size = New System.Drawing.Size(144, 32)
        Me.btnSelect_Acs.TabIndex = 3
        Me.btnSelect_Acs.Tag = "76187"
        Me.btnSelect_Acs.Text = "選択(&S)"
        '
        'mnuContext
        '
        Me.mnuContext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSelect, Me.mnuUnSelect, Me.mnuLine, Me.mnuSearch})
        '
        'mnuSelect
        '
        Me.mnuSelect.Index = 0
        Me.mnuSelect.Text = "選択"
        '
        'mnuUnSelect
        '
        Me.mnuUnSelect.Index = 1
        Me.mnuUnSelect.Text = "解除"
        '
        'mnuLine
        '
        Me.mnuLine.Index = 2
        Me.mnuLine.Text = "-"
        '
        'mnuSearch
        '
        Me.mnuSearch.Index = 3
        Me.mnuSearch.Text = "検索"
        '
        'FSingleEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 451)
        Me.Controls.Add(Me.pnlButton)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressGEdit.html#DetailgroupEdit")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSingleEdit"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FSingleEdit"
        Me.pnlButtons_No.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents txtGroupAbbrNo As System.Windows.Forms.Label
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents btnUnselect_Acs As System.Windows.Forms.Button
    Friend WithEvents btnSelect_Acs As System.Windows.Forms.Button
    Friend WithEvents lblGroupAbbrNo As System.Windows.Forms.Label
    Friend WithEvents btnSearch_AcsD As System.Windows.Forms.Button
    Friend WithEvents mnuContext As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuSearch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLine As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelect As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnSelect As System.Windows.Forms.MenuItem
    Friend WithEvents txtName As GUI.UserComponent.PsaInputText
    Friend WithEvents lblName_Acs As System.Windows.Forms.Label
    Friend WithEvents lstAbbr As System.Windows.Forms.ListView
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents lblItemDisplay As System.Windows.Forms.Label
    Friend WithEvents ctlIconList As UserControl.UCtlIconListAddress
    Friend WithEvents btnSetRefer_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblRefer As System.Windows.Forms.Label
    Friend WithEvents lblIcon As System.Windows.Forms.Label
    Friend WithEvents btnIconSet_AcsD As System.Windows.Forms.Button
    Friend WithEvents pctIcon As System.Windows.Forms.PictureBox
    Friend WithEvents cmbSearchKey As System.Windows.Forms.ComboBox
    Friend WithEvents lblSearchKey_Acs As System.Windows.Forms.Label
    Friend WithEvents chkWellUse_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtFurigana As GUI.UserComponent.PsaInputText
    Friend WithEvents cmbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents lblFurigana_Acs As System.Windows.Forms.Label
    Friend WithEvents lblLanguage_Acs As System.Windows.Forms.Label
    Friend WithEvents lblReferName As System.Windows.Forms.TextBox
End Class
End Namespace
