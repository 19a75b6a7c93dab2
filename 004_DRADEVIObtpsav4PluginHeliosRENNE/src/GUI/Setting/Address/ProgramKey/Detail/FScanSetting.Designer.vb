Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.hlpComSetting = New System.Windows.Forms.HelpProvider()
        Me.ctlOverLay_S_FontSize = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S_PrintPos = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S_SetAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S_SetAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_AmountAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRange()
        Me.ctlOverLay_D_AmountAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRange()
        Me.ttpComSetting = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.pnlBottom_No = New System.Windows.Forms.Panel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblComSetting = New System.Windows.Forms.Label()
        Me.rdoEntryFalse_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoEntryOn_Acs = New System.Windows.Forms.RadioButton()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.txtCombiErrorList = New System.Windows.Forms.TextBox()
        Me.pnlSetting = New System.Windows.Forms.Panel()
        Me.ctlSignatureSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOfficeOpenXml = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlOfficeOpenXml()
        Me.ctlThinPaperOriginMode = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlDespeckleOriginMode = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlFaxResolution = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlWhitePaperRemoval = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlLinearizedPdf = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlPdf_A = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlSearchablepdf = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf()
        Me.ctlOverLay_P_FontType = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_FontType = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlHeaderFooter = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailHeaderFooter()
        Me.ctlOverLay_S_StampTypeUser = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S_TypeSelect = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlStampComposit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S_StampType = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S_PrintPage = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_S = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlOverLay_P_StartPage = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailText()
        Me.ctlOverLay_P_StartChapter = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailText()
        Me.ctlOverLay_D_SetAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_SetAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_SetAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_SetAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_PrintPos = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_PageKind = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_FontSize = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_CoverPos = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_CopyIntrpt = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_Color = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_P_AmountAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRange()
        Me.ctlOverLay_P_AmountAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRange()
        Me.ctlOverLay_P = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlOverLay_D_TimeFormat = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_DateFormat = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_Color = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlSpecial = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailSpecial()
        Me.ctlOverLay_S_AmountAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRange()
        Me.ctlOverLay_S_AmountAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRange()
        Me.ctlOverLay_S_Color = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_PrintPos = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_FontSize = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOverLay_D_PrintPage = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlDuplexMode = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailDuplex()
        Me.ctlBackDensity = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRadioCheck()
        Me.ctlFileFormat = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailFileFormat()
        Me.ctlDensity = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlBindDirection = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailBindDirection()
        Me.ctlOrientation = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailOrientation()
        Me.ctlSpecial_R1 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailRdoSelect_2item()
        Me.ctlPageCopy = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailPageCopy()
        Me.ctlAutoColor = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheckCombo()
        Me.ctlStamp = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlNoImageAreaErase = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlNegPosReverse = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlDividedReading = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlThick = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlFillImage = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCheck()
        Me.ctlBookCopy = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailBookCopy()
        Me.ctlZoom = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailZoom()
        Me.ctlSize = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailSize()
        Me.ctlErase = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailErase()
        Me.ctlBrightness = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlOriginalImage = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.ctlResolution = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlDetailCombo()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlBottom_No.SuspendLayout
        Me.pnlHeader.SuspendLayout
        Me.pnlMain.SuspendLayout
        Me.pnlSetting.SuspendLayout
        Me.SuspendLayout
        '
        'hlpComSetting
        '
        Me.hlpComSetting.HelpNamespace = ""
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_FontSize, "スタンプオーバーレイ: スタンプの文字サイズを設定します。")
        Me.ctlOverLay_S_FontSize.HelpText = ""
        Me.ctlOverLay_S_FontSize.Location = New System.Drawing.Point(712, 529)
        Me.ctlOverLay_S_FontSize.Name = "ctlOverLay_S_FontSize"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_FontSize, true)
        Me.ctlOverLay_S_FontSize.Size = New System.Drawing.Size(92, 26)
        Me.ctlOverLay_S_FontSize.TabIndex = 87
        Me.ctlOverLay_S_FontSize.TitleText = "文字サイズ"
        '
        'ctlOverLay_S_PrintPos
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_PrintPos, "スタンプオーバーレイ: スタンプの印字位置を設定します。")
        Me.ctlOverLay_S_PrintPos.HelpText = ""
        Me.ctlOverLay_S_PrintPos.Location = New System.Drawing.Point(716, 581)
        Me.ctlOverLay_S_PrintPos.Name = "ctlOverLay_S_PrintPos"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_PrintPos, true)
        Me.ctlOverLay_S_PrintPos.Size = New System.Drawing.Size(88, 26)
        Me.ctlOverLay_S_PrintPos.TabIndex = 88
        Me.ctlOverLay_S_PrintPos.TitleText = "印字位置"
        '
        'ctlOverLay_S_SetAdjustLR
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_SetAdjustLR, "スタンプオーバーレイ: スタンプの印字位置左右調整を設定します。")
        Me.ctlOverLay_S_SetAdjustLR.HelpText = ""
        Me.ctlOverLay_S_SetAdjustLR.Location = New System.Drawing.Point(680, 607)
        Me.ctlOverLay_S_SetAdjustLR.Name = "ctlOverLay_S_SetAdjustLR"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_SetAdjustLR, true)
        Me.ctlOverLay_S_SetAdjustLR.Size = New System.Drawing.Size(132, 26)
        Me.ctlOverLay_S_SetAdjustLR.TabIndex = 89
        Me.ctlOverLay_S_SetAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_S_SetAdjustTB
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_SetAdjustTB, "スタンプオーバーレイ: スタンプの印字位置上下調整を設定します。")
        Me.ctlOverLay_S_SetAdjustTB.HelpText = ""
        Me.ctlOverLay_S_SetAdjustTB.Location = New System.Drawing.Point(676, 633)
        Me.ctlOverLay_S_SetAdjustTB.Name = "ctlOverLay_S_SetAdjustTB"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_SetAdjustTB, true)
        Me.ctlOverLay_S_SetAdjustTB.Size = New System.Drawing.Size(136, 30)
        Me.ctlOverLay_S_SetAdjustTB.TabIndex = 90
        Me.ctlOverLay_S_SetAdjustTB.TitleText = "印字位置上下調整量"
        '
        'ctlOverLay_D_AmountAdjustLR
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_D_AmountAdjustLR, "印字位置左右調整")
        Me.ctlOverLay_D_AmountAdjustLR.HelpText = ""
        Me.ctlOverLay_D_AmountAdjustLR.Location = New System.Drawing.Point(448, 559)
        Me.ctlOverLay_D_AmountAdjustLR.Name = "ctlOverLay_D_AmountAdjustLR"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_D_AmountAdjustLR, true)
        Me.ctlOverLay_D_AmountAdjustLR.Size = New System.Drawing.Size(136, 43)
        Me.ctlOverLay_D_AmountAdjustLR.TabIndex = 91
        Me.ctlOverLay_D_AmountAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_D_AmountAdjustTB
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_D_AmountAdjustTB, "")
        Me.ctlOverLay_D_AmountAdjustTB.HelpText = ""
        Me.ctlOverLay_D_AmountAdjustTB.Location = New System.Drawing.Point(360, 589)
        Me.ctlOverLay_D_AmountAdjustTB.Name = "ctlOverLay_D_AmountAdjustTB"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_D_AmountAdjustTB, true)
        Me.ctlOverLay_D_AmountAdjustTB.Size = New System.Drawing.Size(140, 39)
        Me.ctlOverLay_D_AmountAdjustTB.TabIndex = 92
        Me.ctlOverLay_D_AmountAdjustTB.TitleText = "印字位置上下調整"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(720, 13)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 25)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        Me.ttpComSetting.SetToolTip(Me.btnCancel, "40017")
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(604, 13)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 25)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        Me.ttpComSetting.SetToolTip(Me.btnOK, "40016")
        AddHandler Me.btnOK.Click, AddressOf Me.btnOK_Click
        '
        'pnlBottom_No
        '
        Me.pnlBottom_No.Controls.Add(Me.lblNecessary)
        Me.pnlBottom_No.Controls.Add(Me.lnkHelp)
        Me.pnlBottom_No.Controls.Add(Me.btnCancel)
        Me.pnlBottom_No.Controls.Add(Me.btnOK)
        Me.pnlBottom_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom_No.Location = New System.Drawing.Point(0, 886)
        Me.pnlBottom_No.Name = "pnlBottom_No"
        Me.pnlBottom_No.Size = New System.Drawing.Size(836, 48)
        Me.pnlBottom_No.TabIndex = 4
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(348, 13)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(244, 28)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Text = "imissioane indisnensabile"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 13)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(76, 17)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = true
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.LinkClicked, AddressOf Me.lnkHelp_LinkClicked
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblComSetting)
        Me.pnlHeader.Controls.Add(Me.rdoEntryFalse_Acs)
        Me.pnlHeader.Controls.Add(Me.rdoEntryOn_Acs)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(8, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(820, 35)
        Me.pnlHeader.TabIndex = 0
        '
        'lblComSetting
        '
        Me.lblComSetting.Location = New System.Drawing.Point(0, 2)
        Me.lblComSetting.Name = "lblComSetting"
        Me.lblComSetting.Size = New System.Drawing.Size(270, 28)
        Me.lblComSetting.TabIndex = 0
        Me.lblComSetting.Text = "Configuracion de la direccion de buzon de usuario:"
        Me.lblComSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoEntryFalse_Acs
        '
        Me.rdoEntryFalse_Acs.Location = New System.Drawing.Point(382, 5)
        Me.rdoEntryFalse_Acs.Name = "rdoEntryFalse_Acs"
        Me.rdoEntryFalse_Acs.Size = New System.Drawing.Size(104, SCROLLBAR_WIDTH)
        Me.rdoEntryFalse_Acs.TabIndex = 2
        Me.rdoEntryFalse_Acs.Text = "無効"
        AddHandler Me.rdoEntryFalse_Acs.CheckedChanged, AddressOf Me.rdoEntryFalse_Acs_CheckedChanged
        '
        'rdoEntryOn_Acs
        '
        Me.rdoEntryOn_Acs.Checked = true
        Me.rdoEntryOn_Acs.Location = New System.Drawing.Point(274, 5)
        Me.rdoEntryOn_Acs.Name = "rdoEntryOn_Acs"
        Me.rdoEntryOn_Acs.Size = New System.Drawing.Size(104, SCROLLBAR_WIDTH)
        Me.rdoEntryOn_Acs.TabIndex = 1
        Me.rdoEntryOn_Acs.TabStop = true
        Me.rdoEntryOn_Acs.Text = "有効"
        AddHandler Me.rdoEntryOn_Acs.CheckedChanged, AddressOf Me.rdoEntryOn_Acs_CheckedChanged
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(8, 886)
        Me.pnlLeft.TabIndex = 1
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(828, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(8, 886)
        Me.pnlRight.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Splitter2)
        Me.pnlMain.Controls.Add(Me.txtCombiErrorList)
        Me.pnlMain.Controls.Add(Me.pnlSetting)
        Me.pnlMain.Controls.Add(Me.Splitter1)
        Me.pnlMain.Controls.Add(Me.lstSetting)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(8, 35)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(820, 851)
        Me.pnlMain.TabIndex = 3
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(0, 807)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(820, 5)
        Me.Splitter2.TabIndex = 5
        Me.Splitter2.TabStop = false
        '
        'txtCombiErrorList
        '
        Me.txtCombiErrorList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtCombiErrorList.Location = New System.Drawing.Point(0, 812)
        Me.txtCombiErrorList.Multiline = true
        Me.txtCombiErrorList.Name = "txtCombiErrorList"
        Me.txtCombiErrorList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCombiErrorList.Size = New System.Drawing.Size(820, 39)
        Me.txtCombiErrorList.TabIndex = 4
        Me.txtCombiErrorList.Text = "TextBox"
        '
        'pnlSetting
        '
        Me.pnlSetting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSetting.Controls.Add(Me.ctlSignatureSetting)
        Me.pnlSetting.Controls.Add(Me.ctlOfficeOpenXml)
        Me.pnlSetting.Controls.Add(Me.ctlThinPaperOriginMode)
        Me.pnlSetting.Controls.Add(Me.ctlDespeckleOriginMode)
        Me.pnlSetting.Controls.Add(Me.ctlFaxResolution)
        Me.pnlSetting.Controls.Add(Me.ctlWhitePaperRemoval)
        Me.pnlSetting.Controls.Add(Me.ctlLinearizedPdf)
        Me.pnlSetting.Controls.Add(Me.ctlPdf_A)
        Me.pnlSetting.Controls.Add(Me.ctlSearchablepdf)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_FontType)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_FontType)
        Me.pnlSetting.Controls.Add(Me.ctlHeaderFooter)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_StampTypeUser)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_TypeSelect)
        Me.pnlSetting.Controls.Add(Me.ctlStampComposit)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_StampType)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_SetAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_SetAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_PrintPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_PrintPage)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_StartPage)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_StartChapter)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_SetAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_SetAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_SetAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_SetAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_PrintPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_PageKind)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_FontSize)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_CoverPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_CopyIntrpt)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_Color)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_AmountAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_AmountAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_TimeFormat)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_DateFormat)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_Color)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_AmountAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_AmountAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D)
        Me.pnlSetting.Controls.Add(Me.ctlSpecial)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_AmountAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_AmountAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_FontSize)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_Color)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_PrintPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_FontSize)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_PrintPage)
        Me.pnlSetting.Controls.Add(Me.ctlDuplexMode)
        Me.pnlSetting.Controls.Add(Me.ctlBackDensity)
        Me.pnlSetting.Controls.Add(Me.ctlFileFormat)
        Me.pnlSetting.Controls.Add(Me.ctlDensity)
        Me.pnlSetting.Controls.Add(Me.ctlBindDirection)
        Me.pnlSetting.Controls.Add(Me.ctlOrientation)
        Me.pnlSetting.Controls.Add(Me.ctlSpecial_R1)
        Me.pnlSetting.Controls.Add(Me.ctlPageCopy)
        Me.pnlSetting.Controls.Add(Me.ctlAutoColor)
        Me.pnlSetting.Controls.Add(Me.ctlStamp)
        Me.pnlSetting.Controls.Add(Me.ctlNoImageAreaErase)
        Me.pnlSetting.Controls.Add(Me.ctlNegPosReverse)
        Me.pnlSetting.Controls.Add(Me.ctlDividedReading)
        Me.pnlSetting.Controls.Add(Me.ctlThick)
        Me.pnlSetting.Controls.Add(Me.ctlFillImage)
        Me.pnlSetting.Controls.Add(Me.ctlBookCopy)
        Me.pnlSetting.Controls.Add(Me.ctlZoom)
        Me.pnlSetting.Controls.Add(Me.ctlSize)
        Me.pnlSetting.Controls.Add(Me.ctlErase)
        Me.pnlSetting.Controls.Add(Me.ctlBrightness)
        Me.pnlSetting.Controls.Add(Me.ctlOriginalImage)
        Me.pnlSetting.Controls.Add(Me.ctlResolution)
        Me.pnlSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSetting.Location = New System.Drawing.Point(0, 134)
        Me.pnlSetting.Name = "pnlSetting"
        Me.pnlSetting.Size = New System.Drawing.Size(820, 717)
        Me.pnlSetting.TabIndex = 3
        '
        'ctlSignatureSetting
        '
        Me.ctlSignatureSetting.HelpText = "PDFの電子署名を設定します。"
        Me.ctlSignatureSetting.Location = New System.Drawing.Point(3, 249)
        Me.ctlSignatureSetting.Name = "ctlSignatureSetting"
        Me.ctlSignatureSetting.Size = New System.Drawing.Size(95, 89)
        Me.ctlSignatureSetting.TabIndex = 115
        Me.ctlSignatureSetting.TitleText = "PDFの電子署名"
        '
        'ctlOfficeOpenXml
        '
        Me.ctlOfficeOpenXml.FileFormat = Nothing
        Me.ctlOfficeOpenXml.Location = New System.Drawing.Point(439, 221)
        Me.ctlOfficeOpenXml.Name = "ctlOfficeOpenXml"
        Me.ctlOfficeOpenXml.Size = New System.Drawing.Size(161, 63)
        Me.ctlOfficeOpenXml.TabIndex = 114
        '
        'ctlThinPaperOriginMode
        '
        Me.ctlThinPaperOriginMode.HelpText = ""
        Me.ctlThinPaperOriginMode.Location = New System.Drawing.Point(624, 82)
        Me.ctlThinPaperOriginMode.Name = "ctlThinPaperOriginMode"
        Me.ctlThinPaperOriginMode.Size = New System.Drawing.Size(104, 70)
        Me.ctlThinPaperOriginMode.TabIndex = 113
        Me.ctlThinPaperOriginMode.TitleText = "薄紙原稿を有効にする"
        '
        'ctlDespeckleOriginMode
        '
        Me.ctlDespeckleOriginMode.HelpText = "汚れ軽減モードの有効・無効を設定します。"
        Me.ctlDespeckleOriginMode.Location = New System.Drawing.Point(272, 511)
        Me.ctlDespeckleOriginMode.Name = "ctlDespeckleOriginMode"
        Me.ctlDespeckleOriginMode.Size = New System.Drawing.Size(128, 70)
        Me.ctlDespeckleOriginMode.TabIndex = 112
        Me.ctlDespeckleOriginMode.TitleText = "汚れ軽減モードを有効にする"
        '
        'ctlFaxResolution
        '
        Me.ctlFaxResolution.HelpText = "ファクス解像度を設定します。"
        Me.ctlFaxResolution.Location = New System.Drawing.Point(406, 9)
        Me.ctlFaxResolution.Name = "ctlFaxResolution"
        Me.ctlFaxResolution.Size = New System.Drawing.Size(128, 69)
        Me.ctlFaxResolution.TabIndex = 111
        Me.ctlFaxResolution.TitleText = "ファクス解像度"
        '
        'ctlWhitePaperRemoval
        '
        Me.ctlWhitePaperRemoval.HelpText = "読み取り時の白紙原稿除去を設定します。"
        Me.ctlWhitePaperRemoval.Location = New System.Drawing.Point(344, 464)
        Me.ctlWhitePaperRemoval.Name = "ctlWhitePaperRemoval"
        Me.ctlWhitePaperRemoval.Size = New System.Drawing.Size(128, 69)
        Me.ctlWhitePaperRemoval.TabIndex = 110
        Me.ctlWhitePaperRemoval.TitleText = "読み取り時の白紙原稿を除去する"
        '
        'ctlLinearizedPdf
        '
        Me.ctlLinearizedPdf.HelpText = "PDFのWeb表示最適化デフォルトキー設定を設定します。"
        Me.ctlLinearizedPdf.Location = New System.Drawing.Point(206, 464)
        Me.ctlLinearizedPdf.Name = "ctlLinearizedPdf"
        Me.ctlLinearizedPdf.Size = New System.Drawing.Size(128, 69)
        Me.ctlLinearizedPdf.TabIndex = 109
        Me.ctlLinearizedPdf.TitleText = "PDFのWeb表示最適化デフォルトキー設定"
        '
        'ctlPdf_A
        '
        Me.ctlPdf_A.HelpText = "PDF/Aデフォルトキー設定を選択します。"
        Me.ctlPdf_A.Location = New System.Drawing.Point(72, 464)
        Me.ctlPdf_A.Name = "ctlPdf_A"
        Me.ctlPdf_A.Size = New System.Drawing.Size(128, 69)
        Me.ctlPdf_A.TabIndex = 108
        Me.ctlPdf_A.TitleText = "PDF/Aデフォルトキー設定"
        '
        'ctlSearchablepdf
        '
        Me.ctlSearchablepdf.Location = New System.Drawing.Point(150, 256)
        Me.ctlSearchablepdf.Name = "ctlSearchablepdf"
        Me.ctlSearchablepdf.Size = New System.Drawing.Size(161, 63)
        Me.ctlSearchablepdf.TabIndex = 107
        '
        'ctlOverLay_P_FontType
        '
        Me.ctlOverLay_P_FontType.HelpText = ""
        Me.ctlOverLay_P_FontType.Location = New System.Drawing.Point(223, 158)
        Me.ctlOverLay_P_FontType.Name = "ctlOverLay_P_FontType"
        Me.ctlOverLay_P_FontType.Size = New System.Drawing.Size(77, 66)
        Me.ctlOverLay_P_FontType.TabIndex = 106
        Me.ctlOverLay_P_FontType.TitleText = "Label1"
        '
        'ctlOverLay_D_FontType
        '
        Me.ctlOverLay_D_FontType.HelpText = ""
        Me.ctlOverLay_D_FontType.Location = New System.Drawing.Point(140, 156)
        Me.ctlOverLay_D_FontType.Name = "ctlOverLay_D_FontType"
        Me.ctlOverLay_D_FontType.Size = New System.Drawing.Size(77, 66)
        Me.ctlOverLay_D_FontType.TabIndex = 105
        Me.ctlOverLay_D_FontType.TitleText = "Label1"
        '
        'ctlHeaderFooter
        '
        Me.ctlHeaderFooter.CheckText = "設定する"
        Me.ctlHeaderFooter.HelpText = ""
        Me.ctlHeaderFooter.LabelText = "登録ID"
        Me.ctlHeaderFooter.Location = New System.Drawing.Point(16, 173)
        Me.ctlHeaderFooter.Name = "ctlHeaderFooter"
        Me.ctlHeaderFooter.Size = New System.Drawing.Size(116, 70)
        Me.ctlHeaderFooter.TabIndex = 104
        '
        'ctlOverLay_S_StampTypeUser
        '
        Me.ctlOverLay_S_StampTypeUser.HelpText = "スタンプオーバーレイ: スタンプのスタンプ種類（登録）を設定します。"
        Me.ctlOverLay_S_StampTypeUser.Location = New System.Drawing.Point(16, 572)
        Me.ctlOverLay_S_StampTypeUser.Name = "ctlOverLay_S_StampTypeUser"
        Me.ctlOverLay_S_StampTypeUser.Size = New System.Drawing.Size(184, 56)
        Me.ctlOverLay_S_StampTypeUser.TabIndex = 103
        Me.ctlOverLay_S_StampTypeUser.TitleText = "スタンプ種類（登録）"
        '
        'ctlOverLay_S_TypeSelect
        '
        Me.ctlOverLay_S_TypeSelect.HelpText = "スタンプオーバーレイ: スタンプのスタンプ種別を設定します。"
        Me.ctlOverLay_S_TypeSelect.Location = New System.Drawing.Point(4, 537)
        Me.ctlOverLay_S_TypeSelect.Name = "ctlOverLay_S_TypeSelect"
        Me.ctlOverLay_S_TypeSelect.Size = New System.Drawing.Size(176, 57)
        Me.ctlOverLay_S_TypeSelect.TabIndex = 102
        Me.ctlOverLay_S_TypeSelect.TitleText = "スタンプ種別"
        '
        'ctlStampComposit
        '
        Me.ctlStampComposit.HelpText = "スタンプ合成方法を設定します。"
        Me.ctlStampComposit.Location = New System.Drawing.Point(636, 667)
        Me.ctlStampComposit.Name = "ctlStampComposit"
        Me.ctlStampComposit.Size = New System.Drawing.Size(168, 74)
        Me.ctlStampComposit.TabIndex = 101
        Me.ctlStampComposit.TitleText = "PDFの文字画像合成設定"
        '
        'ctlOverLay_S_StampType
        '
        Me.ctlOverLay_S_StampType.HelpText = "スタンプオーバーレイ: スタンプのスタンプ種類（定型）を選択します。"
        Me.ctlOverLay_S_StampType.Location = New System.Drawing.Point(696, 659)
        Me.ctlOverLay_S_StampType.Name = "ctlOverLay_S_StampType"
        Me.ctlOverLay_S_StampType.Size = New System.Drawing.Size(112, 26)
        Me.ctlOverLay_S_StampType.TabIndex = 84
        Me.ctlOverLay_S_StampType.TitleText = "スタンプ種類（定型）"
        '
        'ctlOverLay_S_PrintPage
        '
        Me.ctlOverLay_S_PrintPage.HelpText = "スタンプオーバーレイ: スタンプを印字するページを設定します。"
        Me.ctlOverLay_S_PrintPage.Location = New System.Drawing.Point(712, 555)
        Me.ctlOverLay_S_PrintPage.Name = "ctlOverLay_S_PrintPage"
        Me.ctlOverLay_S_PrintPage.Size = New System.Drawing.Size(96, 26)
        Me.ctlOverLay_S_PrintPage.TabIndex = 86
        Me.ctlOverLay_S_PrintPage.TitleText = "印字ページ"
        '
        'ctlOverLay_S
        '
        Me.ctlOverLay_S.HelpText = "スタンプオーバーレイ: スタンプを設定します。"
        Me.ctlOverLay_S.Location = New System.Drawing.Point(700, 420)
        Me.ctlOverLay_S.Name = "ctlOverLay_S"
        Me.ctlOverLay_S.Size = New System.Drawing.Size(112, 31)
        Me.ctlOverLay_S.TabIndex = 83
        Me.ctlOverLay_S.TitleText = "設定する"
        '
        'ctlOverLay_P_StartPage
        '
        Me.ctlOverLay_P_StartPage.HelpText = "スタンプオーバーレイ: ページの開始印字ページを設定します。"
        Me.ctlOverLay_P_StartPage.Location = New System.Drawing.Point(520, 646)
        Me.ctlOverLay_P_StartPage.Name = "ctlOverLay_P_StartPage"
        Me.ctlOverLay_P_StartPage.Size = New System.Drawing.Size(116, 34)
        Me.ctlOverLay_P_StartPage.TabIndex = 97
        Me.ctlOverLay_P_StartPage.TitleText = "開始印字ページ"
        '
        'ctlOverLay_P_StartChapter
        '
        Me.ctlOverLay_P_StartChapter.HelpText = "スタンプオーバーレイ: ページの開始印字章を設定します。"
        Me.ctlOverLay_P_StartChapter.Location = New System.Drawing.Point(528, 620)
        Me.ctlOverLay_P_StartChapter.Name = "ctlOverLay_P_StartChapter"
        Me.ctlOverLay_P_StartChapter.Size = New System.Drawing.Size(108, 30)
        Me.ctlOverLay_P_StartChapter.TabIndex = 98
        Me.ctlOverLay_P_StartChapter.TitleText = "開始印字章"
        '
        'ctlOverLay_D_SetAdjustTB
        '
        Me.ctlOverLay_D_SetAdjustTB.HelpText = "スタンプオーバーレイ: 日付の印字位置上下調整を設定します。"
        Me.ctlOverLay_D_SetAdjustTB.Location = New System.Drawing.Point(364, 615)
        Me.ctlOverLay_D_SetAdjustTB.Name = "ctlOverLay_D_SetAdjustTB"
        Me.ctlOverLay_D_SetAdjustTB.Size = New System.Drawing.Size(120, 26)
        Me.ctlOverLay_D_SetAdjustTB.TabIndex = 72
        Me.ctlOverLay_D_SetAdjustTB.TitleText = "印字位置上下調整"
        '
        'ctlOverLay_D_SetAdjustLR
        '
        Me.ctlOverLay_D_SetAdjustLR.HelpText = "スタンプオーバーレイ: 日付の印字位置左右調整を設定します。"
        Me.ctlOverLay_D_SetAdjustLR.Location = New System.Drawing.Point(456, 585)
        Me.ctlOverLay_D_SetAdjustLR.Name = "ctlOverLay_D_SetAdjustLR"
        Me.ctlOverLay_D_SetAdjustLR.Size = New System.Drawing.Size(144, 26)
        Me.ctlOverLay_D_SetAdjustLR.TabIndex = 71
        Me.ctlOverLay_D_SetAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_P_SetAdjustTB
        '
        Me.ctlOverLay_P_SetAdjustTB.HelpText = "スタンプオーバーレイ: ページの印字位置上下調整を設定します。"
        Me.ctlOverLay_P_SetAdjustTB.Location = New System.Drawing.Point(576, 698)
        Me.ctlOverLay_P_SetAdjustTB.Name = "ctlOverLay_P_SetAdjustTB"
        Me.ctlOverLay_P_SetAdjustTB.Size = New System.Drawing.Size(148, 26)
        Me.ctlOverLay_P_SetAdjustTB.TabIndex = 82
        Me.ctlOverLay_P_SetAdjustTB.TitleText = "印字位置上下調整量"
        '
        'ctlOverLay_P_SetAdjustLR
        '
        Me.ctlOverLay_P_SetAdjustLR.HelpText = "スタンプオーバーレイ: ページの印字位置左右調整を設定します。"
        Me.ctlOverLay_P_SetAdjustLR.Location = New System.Drawing.Point(572, 672)
        Me.ctlOverLay_P_SetAdjustLR.Name = "ctlOverLay_P_SetAdjustLR"
        Me.ctlOverLay_P_SetAdjustLR.Size = New System.Drawing.Size(156, 30)
        Me.ctlOverLay_P_SetAdjustLR.TabIndex = 81
        Me.ctlOverLay_P_SetAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_P_PrintPos
        '
        Me.ctlOverLay_P_PrintPos.HelpText = "スタンプオーバーレイ: ページの印字位置を選択します。"
        Me.ctlOverLay_P_PrintPos.Location = New System.Drawing.Point(552, 719)
        Me.ctlOverLay_P_PrintPos.Name = "ctlOverLay_P_PrintPos"
        Me.ctlOverLay_P_PrintPos.Size = New System.Drawing.Size(144, 26)
        Me.ctlOverLay_P_PrintPos.TabIndex = 80
        Me.ctlOverLay_P_PrintPos.TitleText = "印字位置"
        '
        'ctlOverLay_P_PageKind
        '
        Me.ctlOverLay_P_PageKind.HelpText = "スタンプオーバーレイ: ページのページ種類を選択します。"
        Me.ctlOverLay_P_PageKind.Location = New System.Drawing.Point(500, 693)
        Me.ctlOverLay_P_PageKind.Name = "ctlOverLay_P_PageKind"
        Me.ctlOverLay_P_PageKind.Size = New System.Drawing.Size(92, 39)
        Me.ctlOverLay_P_PageKind.TabIndex = 75
        Me.ctlOverLay_P_PageKind.TitleText = "ページ種類"
        '
        'ctlOverLay_P_FontSize
        '
        Me.ctlOverLay_P_FontSize.HelpText = "スタンプオーバーレイ: ページの文字サイズを選択します。"
        Me.ctlOverLay_P_FontSize.Location = New System.Drawing.Point(480, 719)
        Me.ctlOverLay_P_FontSize.Name = "ctlOverLay_P_FontSize"
        Me.ctlOverLay_P_FontSize.Size = New System.Drawing.Size(108, 26)
        Me.ctlOverLay_P_FontSize.TabIndex = 79
        Me.ctlOverLay_P_FontSize.TitleText = "文字サイズ"
        '
        'ctlOverLay_P_CoverPos
        '
        Me.ctlOverLay_P_CoverPos.HelpText = "スタンプオーバーレイ: ページのカバーシート位置を選択します。"
        Me.ctlOverLay_P_CoverPos.Location = New System.Drawing.Point(460, 667)
        Me.ctlOverLay_P_CoverPos.Name = "ctlOverLay_P_CoverPos"
        Me.ctlOverLay_P_CoverPos.Size = New System.Drawing.Size(124, 31)
        Me.ctlOverLay_P_CoverPos.TabIndex = 76
        Me.ctlOverLay_P_CoverPos.TitleText = "カバーシート位置"
        Me.ctlOverLay_P_CoverPos.Visible = false
        '
        'ctlOverLay_P_CopyIntrpt
        '
        Me.ctlOverLay_P_CopyIntrpt.HelpText = "スタンプオーバーレイ: ページのコピー挿入紙を選択します。"
        Me.ctlOverLay_P_CopyIntrpt.Location = New System.Drawing.Point(372, 667)
        Me.ctlOverLay_P_CopyIntrpt.Name = "ctlOverLay_P_CopyIntrpt"
        Me.ctlOverLay_P_CopyIntrpt.Size = New System.Drawing.Size(116, 31)
        Me.ctlOverLay_P_CopyIntrpt.TabIndex = 77
        Me.ctlOverLay_P_CopyIntrpt.TitleText = "コピー挿入紙"
        Me.ctlOverLay_P_CopyIntrpt.Visible = false
        '
        'ctlOverLay_P_Color
        '
        Me.ctlOverLay_P_Color.HelpText = "スタンプオーバーレイ: ページのカラーを選択します。"
        Me.ctlOverLay_P_Color.Location = New System.Drawing.Point(452, 693)
        Me.ctlOverLay_P_Color.Name = "ctlOverLay_P_Color"
        Me.ctlOverLay_P_Color.Size = New System.Drawing.Size(116, 31)
        Me.ctlOverLay_P_Color.TabIndex = 78
        Me.ctlOverLay_P_Color.TitleText = "カラー"
        '
        'ctlOverLay_P_AmountAdjustTB
        '
        Me.ctlOverLay_P_AmountAdjustTB.HelpText = ""
        Me.ctlOverLay_P_AmountAdjustTB.Location = New System.Drawing.Point(364, 715)
        Me.ctlOverLay_P_AmountAdjustTB.Name = "ctlOverLay_P_AmountAdjustTB"
        Me.ctlOverLay_P_AmountAdjustTB.Size = New System.Drawing.Size(136, 30)
        Me.ctlOverLay_P_AmountAdjustTB.TabIndex = 94
        Me.ctlOverLay_P_AmountAdjustTB.TitleText = "印字位置上下調整"
        '
        'ctlOverLay_P_AmountAdjustLR
        '
        Me.ctlOverLay_P_AmountAdjustLR.HelpText = ""
        Me.ctlOverLay_P_AmountAdjustLR.Location = New System.Drawing.Point(352, 689)
        Me.ctlOverLay_P_AmountAdjustLR.Name = "ctlOverLay_P_AmountAdjustLR"
        Me.ctlOverLay_P_AmountAdjustLR.Size = New System.Drawing.Size(152, 30)
        Me.ctlOverLay_P_AmountAdjustLR.TabIndex = 93
        Me.ctlOverLay_P_AmountAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_P
        '
        Me.ctlOverLay_P.HelpText = "スタンプオーバーレイ: ページを設定します。"
        Me.ctlOverLay_P.Location = New System.Drawing.Point(280, 711)
        Me.ctlOverLay_P.Name = "ctlOverLay_P"
        Me.ctlOverLay_P.Size = New System.Drawing.Size(136, 34)
        Me.ctlOverLay_P.TabIndex = 73
        Me.ctlOverLay_P.TitleText = "設定する"
        '
        'ctlOverLay_D_TimeFormat
        '
        Me.ctlOverLay_D_TimeFormat.HelpText = "スタンプオーバーレイ: 日付に使用する時刻の種類を設定します。"
        Me.ctlOverLay_D_TimeFormat.Location = New System.Drawing.Point(456, 637)
        Me.ctlOverLay_D_TimeFormat.Name = "ctlOverLay_D_TimeFormat"
        Me.ctlOverLay_D_TimeFormat.Size = New System.Drawing.Size(100, 26)
        Me.ctlOverLay_D_TimeFormat.TabIndex = 66
        Me.ctlOverLay_D_TimeFormat.TitleText = "時刻種類"
        '
        'ctlOverLay_D_DateFormat
        '
        Me.ctlOverLay_D_DateFormat.HelpText = "スタンプオーバーレイ: 日付に使用する日付の種類を設定します。"
        Me.ctlOverLay_D_DateFormat.Location = New System.Drawing.Point(372, 633)
        Me.ctlOverLay_D_DateFormat.Name = "ctlOverLay_D_DateFormat"
        Me.ctlOverLay_D_DateFormat.Size = New System.Drawing.Size(100, 39)
        Me.ctlOverLay_D_DateFormat.TabIndex = 65
        Me.ctlOverLay_D_DateFormat.TitleText = "日付種類"
        '
        'ctlOverLay_D_Color
        '
        Me.ctlOverLay_D_Color.HelpText = "スタンプオーバーレイ: 日付のカラーを設定します。"
        Me.ctlOverLay_D_Color.Location = New System.Drawing.Point(472, 602)
        Me.ctlOverLay_D_Color.Name = "ctlOverLay_D_Color"
        Me.ctlOverLay_D_Color.Size = New System.Drawing.Size(80, 26)
        Me.ctlOverLay_D_Color.TabIndex = 68
        Me.ctlOverLay_D_Color.TitleText = "カラー"
        '
        'ctlOverLay_D
        '
        Me.ctlOverLay_D.HelpText = "スタンプオーバーレイ: 日付を設定します。"
        Me.ctlOverLay_D.Location = New System.Drawing.Point(364, 559)
        Me.ctlOverLay_D.Name = "ctlOverLay_D"
        Me.ctlOverLay_D.Size = New System.Drawing.Size(200, 56)
        Me.ctlOverLay_D.TabIndex = 64
        Me.ctlOverLay_D.TitleText = "設定する"
        '
        'ctlSpecial
        '
        Me.ctlSpecial.CheckText = "CheckBox1"
        Me.ctlSpecial.HelpText = ""
        Me.ctlSpecial.LabelText = "Label1"
        Me.ctlSpecial.Location = New System.Drawing.Point(20, 39)
        Me.ctlSpecial.Name = "ctlSpecial"
        Me.ctlSpecial.Size = New System.Drawing.Size(112, 56)
        Me.ctlSpecial.TabIndex = 99
        '
        'ctlOverLay_S_AmountAdjustTB
        '
        Me.ctlOverLay_S_AmountAdjustTB.HelpText = ""
        Me.ctlOverLay_S_AmountAdjustTB.Location = New System.Drawing.Point(700, 477)
        Me.ctlOverLay_S_AmountAdjustTB.Name = "ctlOverLay_S_AmountAdjustTB"
        Me.ctlOverLay_S_AmountAdjustTB.Size = New System.Drawing.Size(112, 34)
        Me.ctlOverLay_S_AmountAdjustTB.TabIndex = 96
        Me.ctlOverLay_S_AmountAdjustTB.TitleText = "印字位置上下調整"
        '
        'ctlOverLay_S_AmountAdjustLR
        '
        Me.ctlOverLay_S_AmountAdjustLR.HelpText = ""
        Me.ctlOverLay_S_AmountAdjustLR.Location = New System.Drawing.Point(692, 451)
        Me.ctlOverLay_S_AmountAdjustLR.Name = "ctlOverLay_S_AmountAdjustLR"
        Me.ctlOverLay_S_AmountAdjustLR.Size = New System.Drawing.Size(116, 30)
        Me.ctlOverLay_S_AmountAdjustLR.TabIndex = 95
        Me.ctlOverLay_S_AmountAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_S_Color
        '
        Me.ctlOverLay_S_Color.HelpText = "スタンプオーバーレイ: ページのカラーを選択します。"
        Me.ctlOverLay_S_Color.Location = New System.Drawing.Point(716, 503)
        Me.ctlOverLay_S_Color.Name = "ctlOverLay_S_Color"
        Me.ctlOverLay_S_Color.Size = New System.Drawing.Size(96, 30)
        Me.ctlOverLay_S_Color.TabIndex = 85
        Me.ctlOverLay_S_Color.TitleText = "カラー"
        '
        'ctlOverLay_D_PrintPos
        '
        Me.ctlOverLay_D_PrintPos.HelpText = "スタンプオーバーレイ: 日付の印字位置を設定します。"
        Me.ctlOverLay_D_PrintPos.Location = New System.Drawing.Point(328, 719)
        Me.ctlOverLay_D_PrintPos.Name = "ctlOverLay_D_PrintPos"
        Me.ctlOverLay_D_PrintPos.Size = New System.Drawing.Size(36, 26)
        Me.ctlOverLay_D_PrintPos.TabIndex = 70
        Me.ctlOverLay_D_PrintPos.TitleText = "印字位置"
        '
        'ctlOverLay_D_FontSize
        '
        Me.ctlOverLay_D_FontSize.HelpText = "スタンプオーバーレイ: 日付の文字サイズを設定します。"
        Me.ctlOverLay_D_FontSize.Location = New System.Drawing.Point(344, 685)
        Me.ctlOverLay_D_FontSize.Name = "ctlOverLay_D_FontSize"
        Me.ctlOverLay_D_FontSize.Size = New System.Drawing.Size(48, 21)
        Me.ctlOverLay_D_FontSize.TabIndex = 69
        Me.ctlOverLay_D_FontSize.TitleText = "文字サイズ"
        '
        'ctlOverLay_D_PrintPage
        '
        Me.ctlOverLay_D_PrintPage.HelpText = "スタンプオーバーレイ: 日付を印字するページを設定します。"
        Me.ctlOverLay_D_PrintPage.Location = New System.Drawing.Point(304, 719)
        Me.ctlOverLay_D_PrintPage.Name = "ctlOverLay_D_PrintPage"
        Me.ctlOverLay_D_PrintPage.Size = New System.Drawing.Size(48, SCROLLBAR_WIDTH)
        Me.ctlOverLay_D_PrintPage.TabIndex = 67
        Me.ctlOverLay_D_PrintPage.TitleText = "印字ページ"
        '
        'ctlDuplexMode
        '
        Me.ctlDuplexMode.Location = New System.Drawing.Point(360, 256)
        Me.ctlDuplexMode.Name = "ctlDuplexMode"
        Me.ctlDuplexMode.Size = New System.Drawing.Size(172, 156)
        Me.ctlDuplexMode.TabIndex = 49
        '
        'ctlBackDensity
        '
        Me.ctlBackDensity.CheckText = "自動"
        Me.ctlBackDensity.HelpText = "下地調整を選択します。自動に設定すると選択不可になります。"
        Me.ctlBackDensity.LabelText1 = "下地調整"
        Me.ctlBackDensity.Location = New System.Drawing.Point(660, 170)
        Me.ctlBackDensity.Name = "ctlBackDensity"
        Me.ctlBackDensity.RadioText1 = "下地調整"
        Me.ctlBackDensity.RadioText2 = "地色除去"
        Me.ctlBackDensity.Size = New System.Drawing.Size(128, 198)
        Me.ctlBackDensity.TabIndex = 48
        '
        'ctlFileFormat
        '
        Me.ctlFileFormat.Location = New System.Drawing.Point(4, 403)
        Me.ctlFileFormat.Name = "ctlFileFormat"
        Me.ctlFileFormat.Size = New System.Drawing.Size(360, 130)
        Me.ctlFileFormat.TabIndex = 47
        '
        'ctlDensity
        '
        Me.ctlDensity.HelpText = "濃度調整を設定します。"
        Me.ctlDensity.Location = New System.Drawing.Point(272, 9)
        Me.ctlDensity.Name = "ctlDensity"
        Me.ctlDensity.Size = New System.Drawing.Size(128, 69)
        Me.ctlDensity.TabIndex = 44
        Me.ctlDensity.TitleText = "濃度調整"
        '
        'ctlBindDirection
        '
        Me.ctlBindDirection.Location = New System.Drawing.Point(368, 572)
        Me.ctlBindDirection.Name = "ctlBindDirection"
        Me.ctlBindDirection.Size = New System.Drawing.Size(420, 78)
        Me.ctlBindDirection.TabIndex = 41
        '
        'ctlOrientation
        '
        Me.ctlOrientation.Location = New System.Drawing.Point(140, 156)
        Me.ctlOrientation.Name = "ctlOrientation"
        Me.ctlOrientation.Size = New System.Drawing.Size(392, 95)
        Me.ctlOrientation.TabIndex = 40
        '
        'ctlSpecial_R1
        '
        Me.ctlSpecial_R1.Location = New System.Drawing.Point(536, 290)
        Me.ctlSpecial_R1.Name = "ctlSpecial_R1"
        Me.ctlSpecial_R1.Size = New System.Drawing.Size(272, 130)
        Me.ctlSpecial_R1.TabIndex = 39
        Me.ctlSpecial_R1.TabStop = false
        '
        'ctlPageCopy
        '
        Me.ctlPageCopy.CheckBoxText = "CheckBox1"
        Me.ctlPageCopy.HelpText = ""
        Me.ctlPageCopy.Location = New System.Drawing.Point(556, 256)
        Me.ctlPageCopy.Name = "ctlPageCopy"
        Me.ctlPageCopy.Size = New System.Drawing.Size(268, 112)
        Me.ctlPageCopy.TabIndex = 36
        '
        'ctlAutoColor
        '
        Me.ctlAutoColor.CheckText = "自動カラー選択"
        Me.ctlAutoColor.HelpText = ""
        Me.ctlAutoColor.LabelText = "カラー"
        Me.ctlAutoColor.Location = New System.Drawing.Point(668, 9)
        Me.ctlAutoColor.Name = "ctlAutoColor"
        Me.ctlAutoColor.Size = New System.Drawing.Size(128, 69)
        Me.ctlAutoColor.TabIndex = 32
        '
        'ctlStamp
        '
        Me.ctlStamp.HelpText = "スタンプを設定します。"
        Me.ctlStamp.Location = New System.Drawing.Point(8, 82)
        Me.ctlStamp.Name = "ctlStamp"
        Me.ctlStamp.Size = New System.Drawing.Size(128, 70)
        Me.ctlStamp.TabIndex = 31
        Me.ctlStamp.TitleText = "スタンプ"
        '
        'ctlNoImageAreaErase
        '
        Me.ctlNoImageAreaErase.HelpText = "原稿外消去を設定します。"
        Me.ctlNoImageAreaErase.Location = New System.Drawing.Point(536, 82)
        Me.ctlNoImageAreaErase.Name = "ctlNoImageAreaErase"
        Me.ctlNoImageAreaErase.Size = New System.Drawing.Size(128, 70)
        Me.ctlNoImageAreaErase.TabIndex = 30
        Me.ctlNoImageAreaErase.TitleText = "原稿外消去"
        '
        'ctlNegPosReverse
        '
        Me.ctlNegPosReverse.HelpText = "ネガポジ反転を設定します。"
        Me.ctlNegPosReverse.Location = New System.Drawing.Point(668, 82)
        Me.ctlNegPosReverse.Name = "ctlNegPosReverse"
        Me.ctlNegPosReverse.Size = New System.Drawing.Size(128, 70)
        Me.ctlNegPosReverse.TabIndex = 29
        Me.ctlNegPosReverse.TitleText = "ネガポジ反転"
        '
        'ctlDividedReading
        '
        Me.ctlDividedReading.HelpText = "連続読みを設定します。"
        Me.ctlDividedReading.Location = New System.Drawing.Point(272, 82)
        Me.ctlDividedReading.Name = "ctlDividedReading"
        Me.ctlDividedReading.Size = New System.Drawing.Size(128, 70)
        Me.ctlDividedReading.TabIndex = 28
        Me.ctlDividedReading.TitleText = "連続読み設定"
        '
        'ctlThick
        '
        Me.ctlThick.HelpText = ""
        Me.ctlThick.Location = New System.Drawing.Point(404, 82)
        Me.ctlThick.Name = "ctlThick"
        Me.ctlThick.Size = New System.Drawing.Size(128, 70)
        Me.ctlThick.TabIndex = 26
        Me.ctlThick.TitleText = "厚紙原稿"
        '
        'ctlFillImage
        '
        Me.ctlFillImage.HelpText = ""
        Me.ctlFillImage.Location = New System.Drawing.Point(140, 82)
        Me.ctlFillImage.Name = "ctlFillImage"
        Me.ctlFillImage.Size = New System.Drawing.Size(128, 70)
        Me.ctlFillImage.TabIndex = 24
        Me.ctlFillImage.TitleText = "全画面像"
        '
        'ctlBookCopy
        '
        Me.ctlBookCopy.CheckBoxText = "ブック連写"
        Me.ctlBookCopy.HelpText = ""
        Me.ctlBookCopy.Location = New System.Drawing.Point(4, 537)
        Me.ctlBookCopy.Name = "ctlBookCopy"
        Me.ctlBookCopy.Size = New System.Drawing.Size(360, 182)
        Me.ctlBookCopy.TabIndex = 21
        '
        'ctlZoom
        '
        Me.ctlZoom.Location = New System.Drawing.Point(456, 156)
        Me.ctlZoom.Name = "ctlZoom"
        Me.ctlZoom.Size = New System.Drawing.Size(352, 143)
        Me.ctlZoom.TabIndex = 23
        '
        'ctlSize
        '
        Me.ctlSize.Location = New System.Drawing.Point(372, 416)
        Me.ctlSize.Name = "ctlSize"
        Me.ctlSize.Size = New System.Drawing.Size(364, 178)
        Me.ctlSize.TabIndex = 19
        '
        'ctlErase
        '
        Me.ctlErase.HelpText = "枠消しを設定します。"
        Me.ctlErase.Location = New System.Drawing.Point(4, 256)
        Me.ctlErase.Name = "ctlErase"
        Me.ctlErase.Size = New System.Drawing.Size(352, 143)
        Me.ctlErase.TabIndex = 13
        '
        'ctlBrightness
        '
        Me.ctlBrightness.HelpText = "明度を設定します。"
        Me.ctlBrightness.Location = New System.Drawing.Point(140, 9)
        Me.ctlBrightness.Name = "ctlBrightness"
        Me.ctlBrightness.Size = New System.Drawing.Size(128, 69)
        Me.ctlBrightness.TabIndex = 1
        Me.ctlBrightness.TitleText = "明度"
        '
        'ctlOriginalImage
        '
        Me.ctlOriginalImage.HelpText = "原稿画質を設定します。"
        Me.ctlOriginalImage.Location = New System.Drawing.Point(536, 9)
        Me.ctlOriginalImage.Name = "ctlOriginalImage"
        Me.ctlOriginalImage.Size = New System.Drawing.Size(128, 69)
        Me.ctlOriginalImage.TabIndex = 14
        Me.ctlOriginalImage.TitleText = "原稿画質指定"
        '
        'ctlResolution
        '
        Me.ctlResolution.HelpText = "解像度を設定します。"
        Me.ctlResolution.Location = New System.Drawing.Point(8, 9)
        Me.ctlResolution.Name = "ctlResolution"
        Me.ctlResolution.Size = New System.Drawing.Size(128, 69)
        Me.ctlResolution.TabIndex = 0
        Me.ctlResolution.TitleText = "解像度"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 130)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(820, 4)
        Me.Splitter1.TabIndex = 2
        Me.Splitter1.TabStop = false
        '
        'lstSetting
        '
        Me.lstSetting.BackColor = System.Drawing.SystemColors.Window
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.Location = New System.Drawing.Point(0, SCROLLBAR_WIDTH)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(820, 108)
        Me.lstSetting.TabIndex = 1
        Me.lstSetting.UseCompatibleStateImageBehavior = false
        AddHandler Me.lstSetting.SelectedIndexChanged, AddressOf Me.lstSetting_SelectedIndexChanged
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(820, SCROLLBAR_WIDTH)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "設定一覧"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FScanSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(836, 934)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlBottom_No)
        Me.hlpComSetting.SetHelpKeyword(Me, "/data/ABU2_paperSetting.html#paper")
        Me.Name = "FScanSetting"
        Me.hlpComSetting.SetShowHelp(Me, true)
        Me.Text = "FSendDetailModeSetting"
        AddHandler Load, AddressOf Me.FSendDetailModeSetting_Load
        AddHandler KeyDown, AddressOf Me.FScanSetting_KeyDown
        Me.pnlBottom_No.ResumeLayout(false)
        Me.pnlHeader.ResumeLayout(false)
        Me.pnlMain.ResumeLayout(false)
        Me.pnlMain.PerformLayout
        Me.pnlSetting.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

End Class
End Namespace
