' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.SpeedDial
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSingleEdit
#Region "Windows フォーム デザイナで必要です。"
    Inherits System.Windows.Forms.Form
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.ctlWebDav = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlWebDav()
        Me.ctlIPFaxT38 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIPFaxT38()
        Me.ctlSipFax = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSipFax()
        Me.ctlIpAddrFax = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIPAddressFax()
        Me.ctlNoSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlNoSetting()
        Me.ctlSmb = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSmb()
        Me.ctlBox = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSelectBox()
        Me.ctlFtp = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlFtp()
        Me.ctlIfax = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIfax()
        Me.ctlEmail = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlEmail()
        Me.ctlFax = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlFax()
        Me.pnlButtons_No = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblLanguage_Acs = New System.Windows.Forms.Label()
        Me.cmbLanguage = New System.Windows.Forms.ComboBox()
        Me.lblFurigana_Acs = New System.Windows.Forms.Label()
        Me.txtFurigana = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.pctIcon = New System.Windows.Forms.PictureBox()
        Me.btnIconSet_AcsD = New System.Windows.Forms.Button()
        Me.lblIcon = New System.Windows.Forms.Label()
        Me.lblReferName = New System.Windows.Forms.TextBox()
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblRefer_Acs = New System.Windows.Forms.Label()
        Me.txtAbbrNo = New System.Windows.Forms.Label()
        Me.lblAbbrNo = New System.Windows.Forms.Label()
        Me.cmbSearchKey = New System.Windows.Forms.ComboBox()
        Me.lblSearchKey_Acs = New System.Windows.Forms.Label()
        Me.lblName_Acs = New System.Windows.Forms.Label()
        Me.chkWellUse_Acs = New System.Windows.Forms.CheckBox()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.btnSetRefer_AcsD = New System.Windows.Forms.Button()
        Me.pnlMain.SuspendLayout()
        Me.pnlButtons_No.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'pnlMain
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        'REMOVE_START for SPARROW-2
        'REMOVE_START for DENEB
        'REMOVE_START for HELIOS RENNEVO
        If Not Me.myDeviceInfo.IsSparrow_2_AIO_Device AndAlso Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
            'REMOVE_END for HELIOS RENNEVO
            'REMOVE_END for DENEB
            'REMOVE_END for SPARROW-2
            'REMOVE_END for MERCURY-F YSG-SP
            Me.pnlMain.Controls.Add(Me.ctlIPFaxT38)
            'REMOVE_END for SPARROW-2
        End If
        Me.pnlMain.Controls.Add(Me.ctlWebDav)
        Me.pnlMain.Controls.Add(Me.ctlSipFax)
        Me.pnlMain.Controls.Add(Me.ctlIpAddrFax)
        Me.pnlMain.Controls.Add(Me.ctlNoSetting)
        Me.pnlMain.Controls.Add(Me.ctlSmb)
        'INSERT_START for HDD model dependency parameter
        If Me.myIsHddInstalled Then
            'INSERT_END
            Me.pnlMain.Controls.Add(Me.ctlBox)
            'INSERT_START for HDD model dependency parameter
        End If
        'INSERT_END
        Me.pnlMain.Controls.Add(Me.ctlFtp)
        Me.pnlMain.Controls.Add(Me.ctlIfax)
        Me.pnlMain.Controls.Add(Me.ctlEmail)
        Me.pnlMain.Controls.Add(Me.ctlFax)
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        'REMOVE_END for MERCURY-F YSG-SP
        Me.pnlMain.Location = New System.Drawing.Point(0, 158)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(592, 249)
        Me.pnlMain.TabIndex = 1
        '
        'ctlIPFaxT38
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        'REMOVE_START for SPARROW-2
        Me.ctlIPFaxT38.Location = New System.Drawing.Point(8, 192)
        'REMOVE_END for SPARROW-2
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlIPFaxT38.Name = "ctlIPFaxT38"
        Me.ctlIPFaxT38.Size = New System.Drawing.Size(560, 12)
        Me.ctlIPFaxT38.TabIndex = 15
        '
        'ctlWebDav
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlWebDav.Location = New System.Drawing.Point(8, 192)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlWebDav.Name = "ctlWebDav"
        Me.ctlWebDav.Size = New System.Drawing.Size(560, 12)
        Me.ctlWebDav.TabIndex = 9
        '
        'ctlSipFax
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlSipFax.Location = New System.Drawing.Point(12, 212)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlSipFax.Name = "ctlSipFax"
        Me.ctlSipFax.Size = New System.Drawing.Size(560, 24)
        Me.ctlSipFax.TabIndex = 8
        '
        'ctlIpAddrFax
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlIpAddrFax.Location = New System.Drawing.Point(4, 232)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlIpAddrFax.Name = "ctlIpAddrFax"
        Me.ctlIpAddrFax.Size = New System.Drawing.Size(564, 20)
        Me.ctlIpAddrFax.TabIndex = 7
        '
        'ctlNoSetting
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlNoSetting.Location = New System.Drawing.Point(4, 200)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlNoSetting.Name = "ctlNoSetting"
        Me.ctlNoSetting.Size = New System.Drawing.Size(564, 28)
        Me.ctlNoSetting.TabIndex = 6
        '
        'ctlSmb
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlSmb.Location = New System.Drawing.Point(4, 40)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlSmb.Name = "ctlSmb"
        Me.ctlSmb.Size = New System.Drawing.Size(564, 28)
        Me.ctlSmb.TabIndex = 1
        Me.ctlSmb.Tag = ""
        '
        'ctlBox
        '
        'REMOVE_START for YSG-SP
        Me.ctlBox.Location = New System.Drawing.Point(4, 104)
        'REMOVE_END for YSG-SP
        Me.ctlBox.Name = "ctlBox"
        Me.ctlBox.Size = New System.Drawing.Size(564, 28)
        Me.ctlBox.TabIndex = 3
        '
        'ctlFtp
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlFtp.Location = New System.Drawing.Point(4, 72)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlFtp.Name = "ctlFtp"
        Me.ctlFtp.Size = New System.Drawing.Size(564, 28)
        Me.ctlFtp.TabIndex = 2
        '
        'ctlIfax
        '
        Me.ctlIfax.DeviceInformation = Nothing
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlIfax.Location = New System.Drawing.Point(4, 168)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlIfax.Name = "ctlIfax"
        Me.ctlIfax.Size = New System.Drawing.Size(564, 28)
        Me.ctlIfax.TabIndex = 5
        '
        'ctlEmail
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlEmail.Location = New System.Drawing.Point(4, 136)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlEmail.Name = "ctlEmail"
        Me.ctlEmail.Size = New System.Drawing.Size(564, 28)
        Me.ctlEmail.TabIndex = 4
        '
        'ctlFax
        '
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        Me.ctlFax.Location = New System.Drawing.Point(4, 8)
        'REMOVE_END for MERCURY-F YSG-SP
        Me.ctlFax.Name = "ctlFax"
        Me.ctlFax.Size = New System.Drawing.Size(564, 28)
        Me.ctlFax.TabIndex = 0
        Me.ctlFax.Tag = ""
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 407)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(592, 44)
        Me.pnlButtons_No.TabIndex = 2
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(360, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(476, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "Cancel"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblLanguage_Acs)
        Me.pnlHeader.Controls.Add(Me.cmbLanguage)
        Me.pnlHeader.Controls.Add(Me.lblFurigana_Acs)
        Me.pnlHeader.Controls.Add(Me.txtFurigana)
        Me.pnlHeader.Controls.Add(Me.pctIcon)
        Me.pnlHeader.Controls.Add(Me.btnIconSet_AcsD)
        Me.pnlHeader.Controls.Add(Me.lblIcon)
        Me.pnlHeader.Controls.Add(Me.lblReferName)
        Me.pnlHeader.Controls.Add(Me.txtName)
        Me.pnlHeader.Controls.Add(Me.lblRefer_Acs)
        Me.pnlHeader.Controls.Add(Me.txtAbbrNo)
        Me.pnlHeader.Controls.Add(Me.lblAbbrNo)
        Me.pnlHeader.Controls.Add(Me.cmbSearchKey)
        Me.pnlHeader.Controls.Add(Me.lblSearchKey_Acs)
        Me.pnlHeader.Controls.Add(Me.lblName_Acs)
        Me.pnlHeader.Controls.Add(Me.chkWellUse_Acs)
        Me.pnlHeader.Controls.Add(Me.lblNecessary)
        Me.pnlHeader.Controls.Add(Me.btnSetRefer_AcsD)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(592, 158)
        Me.pnlHeader.TabIndex = 0
        '
        'lblLanguage_Acs
        '
        Me.lblLanguage_Acs.Location = New System.Drawing.Point(374, 56)
        Me.lblLanguage_Acs.Name = "lblLanguage_Acs"
        Me.lblLanguage_Acs.Size = New System.Drawing.Size(67, 20)
        Me.lblLanguage_Acs.TabIndex = 7
        Me.lblLanguage_Acs.Tag = ""
        Me.lblLanguage_Acs.Text = "Language"
        Me.lblLanguage_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLanguage
        '
        Me.cmbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLanguage.Location = New System.Drawing.Point(449, 57)
        Me.cmbLanguage.MaxDropDownItems = 20
        Me.cmbLanguage.Name = "cmbLanguage"
        Me.cmbLanguage.Size = New System.Drawing.Size(135, 20)
        Me.cmbLanguage.TabIndex = 8
        '
        'lblFurigana_Acs
        '
        Me.lblFurigana_Acs.Location = New System.Drawing.Point(8, 56)
        Me.lblFurigana_Acs.Name = "lblFurigana_Acs"
        Me.lblFurigana_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblFurigana_Acs.TabIndex = 5
        Me.lblFurigana_Acs.Tag = ""
        Me.lblFurigana_Acs.Text = "Furigana"
        Me.lblFurigana_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFurigana
        '
        Me.txtFurigana.Location = New System.Drawing.Point(148, 56)
        Me.txtFurigana.MaxLength = 24
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtFurigana.Size = New System.Drawing.Size(216, 20)
        Me.txtFurigana.SupplementText = ""
        Me.txtFurigana.TabIndex = 6
        Me.txtFurigana.TextReadOnly = False
        '
        'pctIcon
        '
        Me.pctIcon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctIcon.Location = New System.Drawing.Point(148, 126)
        Me.pctIcon.Name = "pctIcon"
        Me.pctIcon.Size = New System.Drawing.Size(24, 24)
        Me.pctIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctIcon.TabIndex = 14
        Me.pctIcon.TabStop = False
        '
        'btnIconSet_AcsD
        '
        Me.btnIconSet_AcsD.Location = New System.Drawing.Point(178, 126)
        Me.btnIconSet_AcsD.Name = "btnIconSet_AcsD"
        Me.btnIconSet_AcsD.Size = New System.Drawing.Size(108, 23)
        Me.btnIconSet_AcsD.TabIndex = 16
        Me.btnIconSet_AcsD.Text = "設定"
        '
        'lblIcon
        '
        Me.lblIcon.Location = New System.Drawing.Point(8, 127)
        Me.lblIcon.Name = "lblIcon"
        Me.lblIcon.Size = New System.Drawing.Size(136, 21)
        Me.lblIcon.TabIndex = 15
        Me.lblIcon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReferName
        '
        Me.lblReferName.Location = New System.Drawing.Point(148, 104)
        Me.lblReferName.Name = "lblReferName"
        Me.lblReferName.ReadOnly = True
        Me.lblReferName.Size = New System.Drawing.Size(216, 19)
        Me.lblReferName.TabIndex = 13
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(148, 32)
        Me.txtName.MaxLength = 32767
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(436, 20)
        Me.txtName.SupplementText = "Label1"
        Me.txtName.TabIndex = 4
        Me.txtName.TextReadOnly = False
        '
        'lblRefer_Acs
        '
        Me.lblRefer_Acs.Location = New System.Drawing.Point(8, 104)
        Me.lblRefer_Acs.Name = "lblRefer_Acs"
        Me.lblRefer_Acs.Size = New System.Drawing.Size(136, 23)
        Me.lblRefer_Acs.TabIndex = 12
        '
        'txtAbbrNo
        '
        Me.txtAbbrNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAbbrNo.Location = New System.Drawing.Point(148, 8)
        Me.txtAbbrNo.Name = "txtAbbrNo"
        Me.txtAbbrNo.Size = New System.Drawing.Size(88, 20)
        Me.txtAbbrNo.TabIndex = 1
        Me.txtAbbrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAbbrNo
        '
        Me.lblAbbrNo.Location = New System.Drawing.Point(8, 8)
        Me.lblAbbrNo.Name = "lblAbbrNo"
        Me.lblAbbrNo.Size = New System.Drawing.Size(136, 20)
        Me.lblAbbrNo.TabIndex = 0
        Me.lblAbbrNo.Tag = "02928"
        Me.lblAbbrNo.Text = "Abbriviated No."
        Me.lblAbbrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSearchKey
        '
        Me.cmbSearchKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearchKey.Location = New System.Drawing.Point(148, 80)
        Me.cmbSearchKey.MaxDropDownItems = 20
        Me.cmbSearchKey.Name = "cmbSearchKey"
        Me.cmbSearchKey.Size = New System.Drawing.Size(216, 20)
        Me.cmbSearchKey.TabIndex = 10
        '
        'lblSearchKey_Acs
        '
        Me.lblSearchKey_Acs.Location = New System.Drawing.Point(8, 80)
        Me.lblSearchKey_Acs.Name = "lblSearchKey_Acs"
        Me.lblSearchKey_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblSearchKey_Acs.TabIndex = 9
        Me.lblSearchKey_Acs.Tag = "02773"
        Me.lblSearchKey_Acs.Text = "Search Key"
        Me.lblSearchKey_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName_Acs
        '
        Me.lblName_Acs.Location = New System.Drawing.Point(8, 32)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblName_Acs.TabIndex = 3
        Me.lblName_Acs.Tag = "02942"
        Me.lblName_Acs.Text = "Abbriviated name"
        Me.lblName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkWellUse_Acs
        '
        Me.chkWellUse_Acs.Location = New System.Drawing.Point(376, 80)
        Me.chkWellUse_Acs.Name = "chkWellUse_Acs"
        Me.chkWellUse_Acs.Size = New System.Drawing.Size(208, 20)
        Me.chkWellUse_Acs.TabIndex = 11
        Me.chkWellUse_Acs.Tag = "02665"
        Me.chkWellUse_Acs.Text = "well use"
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(300, 8)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(284, 19)
        Me.lblNecessary.TabIndex = 2
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnSetRefer_AcsD
        '
        Me.btnSetRefer_AcsD.Location = New System.Drawing.Point(370, 104)
        Me.btnSetRefer_AcsD.Name = "btnSetRefer_AcsD"
        Me.btnSetRefer_AcsD.Size = New System.Drawing.Size(116, 23)
        Me.btnSetRefer_AcsD.TabIndex = 14
        Me.btnSetRefer_AcsD.Text = "参照"
        '
        'FSingleEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 451)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.Controls.Add(Me.pnlHeader)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressEdit.html")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSingleEdit"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FSingleEdit"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlButtons_No.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblAbbrNo As System.Windows.Forms.Label
    Friend WithEvents chkWellUse_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents txtAbbrNo As System.Windows.Forms.Label
    Friend WithEvents cmbSearchKey As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblName_Acs As System.Windows.Forms.Label
#End Region
    Friend WithEvents ctlSmb As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSmb
    Friend WithEvents ctlBox As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSelectBox
    Friend WithEvents ctlFtp As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlFtp
    Friend WithEvents ctlIfax As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIfax
    Friend WithEvents ctlEmail As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlEmail
    Friend WithEvents ctlFax As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlFax
    Friend WithEvents ctlNoSetting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlNoSetting
    Friend WithEvents txtName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSearchKey_Acs As System.Windows.Forms.Label
    Friend WithEvents ctlSipFax As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSipFax
    Friend WithEvents ctlIpAddrFax As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIPAddressFax
    Friend WithEvents lblRefer_Acs As System.Windows.Forms.Label
    Friend WithEvents btnSetRefer_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblReferName As System.Windows.Forms.TextBox
    Friend WithEvents pctIcon As System.Windows.Forms.PictureBox
    Friend WithEvents btnIconSet_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblIcon As System.Windows.Forms.Label
    Friend WithEvents lblFurigana_Acs As System.Windows.Forms.Label
    Friend WithEvents lblLanguage_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents txtFurigana As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents ctlWebDav As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlWebDav
    Friend WithEvents ctlIPFaxT38 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlIPFaxT38
End Class
End Namespace
