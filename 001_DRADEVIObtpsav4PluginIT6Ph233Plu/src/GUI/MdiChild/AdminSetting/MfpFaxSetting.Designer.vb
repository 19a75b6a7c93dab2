Namespace GUI.MdiChild.AdminSetting
Partial Class MfpFaxSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AbstractMfpView

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlFaxSendCircuitSetting = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlSenderInfoApportion = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlFaxIdName = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlTTIFontHeight = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlReceivePrintPermission = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlExternalPhoneSeparation = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSoundVolumeSR = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdmin2Text
        Me.ctlTimeOfReceive = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPrintReceiversName = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlFaxIdNameList = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListFaxIdName
        Me.ctlAutoCircuitChange = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTelFax
        Me.ctlSoundVolume = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSoundEnable = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlManualReceptionV34 = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlRingPattern = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlAnsweringDevice = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIntervalOfRedial = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlNumberOfRedial = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlNumberOfReceive = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlRtiInfo = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlDialType = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlReceiveType = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlTtiInfo = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlFaxID = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPausetime = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.ctlVoIPSetting = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminVoIPSetting(m_ParameterInfo, m_DeviceInfo)
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(1024, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(1015, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "ファクス設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(1000, 544)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlFaxSendCircuitSetting)
        Me.grpSetting.Controls.Add(Me.ctlSenderInfoApportion)
        Me.grpSetting.Controls.Add(Me.ctlFaxIdName)
        Me.grpSetting.Controls.Add(Me.ctlTTIFontHeight)
        Me.grpSetting.Controls.Add(Me.ctlReceivePrintPermission)
        Me.grpSetting.Controls.Add(Me.ctlExternalPhoneSeparation)
        Me.grpSetting.Controls.Add(Me.ctlSoundVolumeSR)
        Me.grpSetting.Controls.Add(Me.ctlTimeOfReceive)
        Me.grpSetting.Controls.Add(Me.ctlPrintReceiversName)
        Me.grpSetting.Controls.Add(Me.ctlFaxIdNameList)
        Me.grpSetting.Controls.Add(Me.ctlAutoCircuitChange)
        Me.grpSetting.Controls.Add(Me.ctlSoundVolume)
        Me.grpSetting.Controls.Add(Me.ctlSoundEnable)
        Me.grpSetting.Controls.Add(Me.ctlManualReceptionV34)
        Me.grpSetting.Controls.Add(Me.ctlRingPattern)
        Me.grpSetting.Controls.Add(Me.ctlAnsweringDevice)
        Me.grpSetting.Controls.Add(Me.ctlIntervalOfRedial)
        Me.grpSetting.Controls.Add(Me.ctlNumberOfRedial)
        Me.grpSetting.Controls.Add(Me.ctlNumberOfReceive)
        Me.grpSetting.Controls.Add(Me.ctlRtiInfo)
        Me.grpSetting.Controls.Add(Me.ctlDialType)
        Me.grpSetting.Controls.Add(Me.ctlReceiveType)
        Me.grpSetting.Controls.Add(Me.ctlTtiInfo)
        Me.grpSetting.Controls.Add(Me.ctlFaxID)
        Me.grpSetting.Controls.Add(Me.ctlPausetime)
        Me.grpSetting.Controls.Add(Me.ctlVoIPSetting)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlFaxSendCircuitSetting
        '
        Me.ctlFaxSendCircuitSetting.HelpText = "送信回線自動切替設定を選択します。"
        Me.ctlFaxSendCircuitSetting.Location = New System.Drawing.Point(99, 351)
        Me.ctlFaxSendCircuitSetting.Name = "ctlFaxSendCircuitSetting"
        Me.ctlFaxSendCircuitSetting.Size = New System.Drawing.Size(131, 61)
        Me.ctlFaxSendCircuitSetting.TabIndex = 22
        Me.ctlFaxSendCircuitSetting.TitleText = "送信回線自動切替設定"
        '
        'ctlSenderInfoApportion
        '
        Me.ctlSenderInfoApportion.HelpText = "回線別発信元設定を使用する"
        Me.ctlSenderInfoApportion.Location = New System.Drawing.Point(158, 216)
        Me.ctlSenderInfoApportion.Name = "ctlSenderInfoApportion"
        Me.ctlSenderInfoApportion.Size = New System.Drawing.Size(162, 64)
        Me.ctlSenderInfoApportion.TabIndex = 21
        Me.ctlSenderInfoApportion.TitleText = "回線別発信元設定を使用する"
        '
        'ctlFaxIdName
        '
        Me.ctlFaxIdName.HelpText = "発信元設定を選択します。"
        Me.ctlFaxIdName.Location = New System.Drawing.Point(139, 316)
        Me.ctlFaxIdName.Name = "ctlFaxIdName"
        Me.ctlFaxIdName.Size = New System.Drawing.Size(243, 90)
        Me.ctlFaxIdName.TabIndex = 20
        Me.ctlFaxIdName.TitleText = "発信元設定"
        '
        'ctlTTIFontHeight
        '
        Me.ctlTTIFontHeight.HelpText = "発信元情報の印字文字サイズを抑制するか設定します。"
        Me.ctlTTIFontHeight.Location = New System.Drawing.Point(158, 60)
        Me.ctlTTIFontHeight.Name = "ctlTTIFontHeight"
        Me.ctlTTIFontHeight.Size = New System.Drawing.Size(285, 76)
        Me.ctlTTIFontHeight.TabIndex = 19
        Me.ctlTTIFontHeight.TitleText = "発信元情報の印字文字サイズを抑制する"
        '
        'ctlReceivePrintPermission
        '
        Me.ctlReceivePrintPermission.HelpText = "受信文書のカラー印刷を許可するか設定します。"
        Me.ctlReceivePrintPermission.Location = New System.Drawing.Point(46, 18)
        Me.ctlReceivePrintPermission.Name = "ctlReceivePrintPermission"
        Me.ctlReceivePrintPermission.Size = New System.Drawing.Size(236, 76)
        Me.ctlReceivePrintPermission.TabIndex = 18
        Me.ctlReceivePrintPermission.TitleText = "受信文書のカラー印刷を許可する"
        '
        'ctlExternalPhoneSeparation
        '
        Me.ctlExternalPhoneSeparation.HelpText = "外部電話を切り離すかどうか設定します。"
        Me.ctlExternalPhoneSeparation.Location = New System.Drawing.Point(710, 100)
        Me.ctlExternalPhoneSeparation.Name = "ctlExternalPhoneSeparation"
        Me.ctlExternalPhoneSeparation.Size = New System.Drawing.Size(228, 76)
        Me.ctlExternalPhoneSeparation.TabIndex = 17
        Me.ctlExternalPhoneSeparation.TitleText = "外部電話の切り離しをする"
        '
        'ctlSoundVolumeSR
        '
        Me.ctlSoundVolumeSR.GroupTitleText = "GroupBox1"
        Me.ctlSoundVolumeSR.HelpText = ""
        Me.ctlSoundVolumeSR.Location = New System.Drawing.Point(728, 198)
        Me.ctlSoundVolumeSR.Name = "ctlSoundVolumeSR"
        Me.ctlSoundVolumeSR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlSoundVolumeSR.PasswordChar2 = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlSoundVolumeSR.Size = New System.Drawing.Size(235, 132)
        Me.ctlSoundVolumeSR.TabIndex = 16
        Me.ctlSoundVolumeSR.TitleText = "回線モニター音レベル(送信)"
        Me.ctlSoundVolumeSR.TitleText2 = "回線モニター音レベル(受信) "
        '
        'ctlTimeOfReceive
        '
        Me.ctlTimeOfReceive.HelpText = ""
        Me.ctlTimeOfReceive.Location = New System.Drawing.Point(719, 141)
        Me.ctlTimeOfReceive.Name = "ctlTimeOfReceive"
        Me.ctlTimeOfReceive.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlTimeOfReceive.Size = New System.Drawing.Size(228, 96)
        Me.ctlTimeOfReceive.TabIndex = 15
        Me.ctlTimeOfReceive.TitleText = "着信時間設定"
        '
        'ctlPrintReceiversName
        '
        Me.ctlPrintReceiversName.HelpText = ""
        Me.ctlPrintReceiversName.Location = New System.Drawing.Point(710, 33)
        Me.ctlPrintReceiversName.Name = "ctlPrintReceiversName"
        Me.ctlPrintReceiversName.Size = New System.Drawing.Size(496, 204)
        Me.ctlPrintReceiversName.TabIndex = 14
        Me.ctlPrintReceiversName.TitleText = "相手先印字設定をする(&B)"
        '
        'ctlFaxIdNameList
        '
        Me.ctlFaxIdNameList.HelpText = ""
        Me.ctlFaxIdNameList.Location = New System.Drawing.Point(468, 336)
        Me.ctlFaxIdNameList.Name = "ctlFaxIdNameList"
        Me.ctlFaxIdNameList.Size = New System.Drawing.Size(460, 180)
        Me.ctlFaxIdNameList.TabIndex = 13
        '
        'ctlAutoCircuitChange
        '
        Me.ctlAutoCircuitChange.HelpText = ""
        Me.ctlAutoCircuitChange.Location = New System.Drawing.Point(468, 200)
        Me.ctlAutoCircuitChange.Name = "ctlAutoCircuitChange"
        Me.ctlAutoCircuitChange.Size = New System.Drawing.Size(280, 132)
        Me.ctlAutoCircuitChange.TabIndex = 12
        Me.ctlAutoCircuitChange.TelFaxVoiceCheck = "CheckBox1"
        Me.ctlAutoCircuitChange.TitleTextCallTime = "呼出し時間"
        Me.ctlAutoCircuitChange.TitleTextOnOff = "TEL/FAX自動切換え機能On"
        Me.ctlAutoCircuitChange.TitleTextSound = "外部電話呼出し機能On"
        '
        'ctlSoundVolume
        '
        Me.ctlSoundVolume.HelpText = ""
        Me.ctlSoundVolume.Location = New System.Drawing.Point(468, 100)
        Me.ctlSoundVolume.Name = "ctlSoundVolume"
        Me.ctlSoundVolume.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlSoundVolume.Size = New System.Drawing.Size(228, 96)
        Me.ctlSoundVolume.TabIndex = 11
        Me.ctlSoundVolume.TitleText = "回線モニター音レベル"
        '
        'ctlSoundEnable
        '
        Me.ctlSoundEnable.HelpText = "回線モニター音の発信有無を設定します。"
        Me.ctlSoundEnable.Location = New System.Drawing.Point(468, 20)
        Me.ctlSoundEnable.Name = "ctlSoundEnable"
        Me.ctlSoundEnable.Size = New System.Drawing.Size(236, 76)
        Me.ctlSoundEnable.TabIndex = 10
        Me.ctlSoundEnable.TitleText = "回線モニター音を発信する"
        '
        'ctlManualReceptionV34
        '
        Me.ctlManualReceptionV34.HelpText = "手動受信時にV34を使用するかどうかを設定します"
        Me.ctlManualReceptionV34.Location = New System.Drawing.Point(468, 20)
        Me.ctlManualReceptionV34.Name = "ctlManualReceptionV34"
        Me.ctlManualReceptionV34.Size = New System.Drawing.Size(236, 76)
        Me.ctlManualReceptionV34.TabIndex = 10
        Me.ctlManualReceptionV34.TitleText = "手動受信時V34設定"
        '
        'ctlRingPattern
        '
        Me.ctlRingPattern.HelpText = "リング検知パターン"
        Me.ctlRingPattern.Location = New System.Drawing.Point(468, 20)
        Me.ctlRingPattern.Name = "ctlRingPattern"
        Me.ctlRingPattern.Size = New System.Drawing.Size(236, 76)
        Me.ctlRingPattern.TabIndex = 50
        Me.ctlRingPattern.TitleText = "リング検知パターン"
        '
        'ctlAnsweringDevice
        '
        Me.ctlAnsweringDevice.HelpText = ""
        Me.ctlAnsweringDevice.Location = New System.Drawing.Point(236, 416)
        Me.ctlAnsweringDevice.Name = "ctlAnsweringDevice"
        Me.ctlAnsweringDevice.Size = New System.Drawing.Size(228, 76)
        Me.ctlAnsweringDevice.TabIndex = 9
        Me.ctlAnsweringDevice.TitleText = "留守電接続設定"
        '
        'ctlIntervalOfRedial
        '
        Me.ctlIntervalOfRedial.HelpText = ""
        Me.ctlIntervalOfRedial.Location = New System.Drawing.Point(236, 316)
        Me.ctlIntervalOfRedial.Name = "ctlIntervalOfRedial"
        Me.ctlIntervalOfRedial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlIntervalOfRedial.Size = New System.Drawing.Size(228, 96)
        Me.ctlIntervalOfRedial.TabIndex = 8
        Me.ctlIntervalOfRedial.TitleText = "オートリダイアル間隔"
        '
        'ctlNumberOfRedial
        '
        Me.ctlNumberOfRedial.HelpText = ""
        Me.ctlNumberOfRedial.Location = New System.Drawing.Point(236, 216)
        Me.ctlNumberOfRedial.Name = "ctlNumberOfRedial"
        Me.ctlNumberOfRedial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlNumberOfRedial.Size = New System.Drawing.Size(228, 96)
        Me.ctlNumberOfRedial.TabIndex = 7
        Me.ctlNumberOfRedial.TitleText = "オートリダイアル回数"
        '
        'ctlNumberOfReceive
        '
        Me.ctlNumberOfReceive.HelpText = ""
        Me.ctlNumberOfReceive.Location = New System.Drawing.Point(236, 116)
        Me.ctlNumberOfReceive.Name = "ctlNumberOfReceive"
        Me.ctlNumberOfReceive.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlNumberOfReceive.Size = New System.Drawing.Size(228, 96)
        Me.ctlNumberOfReceive.TabIndex = 6
        Me.ctlNumberOfReceive.TitleText = "着信回数設定"
        '
        'ctlRtiInfo
        '
        Me.ctlRtiInfo.HelpText = ""
        Me.ctlRtiInfo.Location = New System.Drawing.Point(4, 316)
        Me.ctlRtiInfo.Name = "ctlRtiInfo"
        Me.ctlRtiInfo.Size = New System.Drawing.Size(228, 92)
        Me.ctlRtiInfo.TabIndex = 5
        Me.ctlRtiInfo.TitleText = "受信情報記録"
        '
        'ctlDialType
        '
        Me.ctlDialType.HelpText = ""
        Me.ctlDialType.Location = New System.Drawing.Point(4, 412)
        Me.ctlDialType.Name = "ctlDialType"
        Me.ctlDialType.Size = New System.Drawing.Size(228, 92)
        Me.ctlDialType.TabIndex = 4
        Me.ctlDialType.TitleText = "ダイヤル方式"
        '
        'ctlReceiveType
        '
        Me.ctlReceiveType.HelpText = ""
        Me.ctlReceiveType.Location = New System.Drawing.Point(236, 20)
        Me.ctlReceiveType.Name = "ctlReceiveType"
        Me.ctlReceiveType.Size = New System.Drawing.Size(228, 92)
        Me.ctlReceiveType.TabIndex = 3
        Me.ctlReceiveType.TitleText = "受信方式"
        '
        'ctlTtiInfo
        '
        Me.ctlTtiInfo.HelpText = ""
        Me.ctlTtiInfo.Location = New System.Drawing.Point(4, 220)
        Me.ctlTtiInfo.Name = "ctlTtiInfo"
        Me.ctlTtiInfo.Size = New System.Drawing.Size(228, 92)
        Me.ctlTtiInfo.TabIndex = 2
        Me.ctlTtiInfo.TitleText = "発信元情報記録"
        '
        'ctlFaxID
        '
        Me.ctlFaxID.HelpText = ""
        Me.ctlFaxID.Location = New System.Drawing.Point(4, 20)
        Me.ctlFaxID.Name = "ctlFaxID"
        Me.ctlFaxID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlFaxID.Size = New System.Drawing.Size(228, 96)
        Me.ctlFaxID.TabIndex = 0
        Me.ctlFaxID.TitleText = "ファクスＩＤ"
        '
        'ctlPausetime
        '
        Me.ctlPausetime.HelpText = ""
        Me.ctlPausetime.Location = New System.Drawing.Point(236, 216)
        Me.ctlPausetime.Name = "ctlPausetime"
        Me.ctlPausetime.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlPausetime.Size = New System.Drawing.Size(228, 96)
        Me.ctlPausetime.TabIndex = 7
        Me.ctlPausetime.TitleText = "ポーズ時間"
        '
        'ctlVoIPSetting
        '
        Me.ctlVoIPSetting.Location = New System.Drawing.Point(236, 216)
        Me.ctlVoIPSetting.Name = "ctlVoIPSetting"
        Me.ctlVoIPSetting.Size = New System.Drawing.Size(600, 400)
        Me.ctlVoIPSetting.TabIndex = 7
        Me.ctlVoIPSetting.AutoScroll = True
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(1000, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        AddHandler Me.lstSetting.SelectedIndexChanged, AddressOf Me.lstSetting_SelectedIndexChanged
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MfpFaxSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpFaxSetting"
        Me.Size = New System.Drawing.Size(1024, 768)
        AddHandler Me.Load, AddressOf Me.MfpAdminSetting_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend pnlLeft As System.Windows.Forms.Panel
    Friend pnlMode As System.Windows.Forms.Panel
    Friend pnlDetail As System.Windows.Forms.Panel
    Friend grpSetting As System.Windows.Forms.GroupBox
    Friend lblDetail As System.Windows.Forms.Label
    Friend Splitter1 As System.Windows.Forms.Splitter
    Friend lstSetting As System.Windows.Forms.ListView
    Friend pnlRight As System.Windows.Forms.Panel
    Friend lblTitle_Acs As System.Windows.Forms.Label
    Friend lblName As System.Windows.Forms.Label
    Friend ctlSoundVolume As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlSoundEnable As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlManualReceptionV34 As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlRingPattern As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlAnsweringDevice As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlIntervalOfRedial As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlNumberOfRedial As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlNumberOfReceive As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlRtiInfo As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlDialType As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlReceiveType As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlTtiInfo As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlFaxID As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlAutoCircuitChange As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTelFax
    Friend ctlPrintReceiversName As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlTimeOfReceive As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlSoundVolumeSR As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdmin2Text
    Friend ctlExternalPhoneSeparation As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlReceivePrintPermission As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlTTIFontHeight As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlFaxIdName As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlFaxSendCircuitSetting As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend ctlSenderInfoApportion As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend ctlFaxIdNameList As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListFaxIdName
    Friend ctlPausetime As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend ctlVoIPSetting As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminVoIPSetting


End Class
End Namespace
