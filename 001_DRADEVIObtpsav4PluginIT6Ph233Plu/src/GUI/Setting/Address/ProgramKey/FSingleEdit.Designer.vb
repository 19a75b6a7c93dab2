Option Strict Off
Option Explicit On

Namespace GUI.Setting.Address.ProgramKey
Partial Public Class FSingleEdit
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'フォームは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlButtons_No = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblPageName = New System.Windows.Forms.Label()
        Me.lblReferPermissionType = New System.Windows.Forms.TextBox()
        Me.btnReferenceSet = New System.Windows.Forms.Button()
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
        Me.txtKeyNo = New System.Windows.Forms.Label()
        Me.lblName_Acs = New System.Windows.Forms.Label()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.lblKeyNo = New System.Windows.Forms.Label()
        Me.lblReferPermission = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.ctlWebDav = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlWebDav()
        Me.ctlIPFaxT38 = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlIPFaxT38()
        Me.ctlIfax = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlIfax()
        Me.ctlSipFax = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSipFax()
        Me.ctlAbbr = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSelectDial()
        Me.ctlGroup = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSelectGroup()
        Me.ctlNoSetting = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlNoSetting()
        Me.ctlSmb = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSmb()
        Me.ctlBox = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSelectBox()
        Me.ctlFtp = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlFtp()
        Me.ctlEmail = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlEmail()
        Me.ctlFax = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlFax()
        Me.ctlIpAddFax = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlIPAddressFax()
        Me.pnlButton = New System.Windows.Forms.Panel()
        Me.btnScanSetting_AcsD = New System.Windows.Forms.Button()
        Me.lblCommunicationSetting = New System.Windows.Forms.Label()
        Me.lblScanSetting = New System.Windows.Forms.Label()
        Me.btnCommunicationSetting_AcsD = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlButtons_No.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlButton.SuspendLayout()
        Me.SuspendLayout()
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 362)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(592, 44)
        Me.pnlButtons_No.TabIndex = 3
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(10, 13)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(104, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.LinkClicked, AddressOf lnkHelp_LinkClicked
        Me.btnOK.Location = New System.Drawing.Point(360, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        AddHandler Me.btnOK.Click, AddressOf btnOK_Click
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(476, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "Cancel"
        AddHandler Me.btnCancel.Click, AddressOf btnCancel_Click
        Me.pnlHeader.Controls.Add(Me.lblPageName)
        Me.pnlHeader.Controls.Add(Me.lblReferPermissionType)
        Me.pnlHeader.Controls.Add(Me.btnReferenceSet)
        Me.pnlHeader.Controls.Add(Me.txtName)
        Me.pnlHeader.Controls.Add(Me.txtKeyNo)
        Me.pnlHeader.Controls.Add(Me.lblName_Acs)
        Me.pnlHeader.Controls.Add(Me.lblNecessary)
        Me.pnlHeader.Controls.Add(Me.lblKeyNo)
        Me.pnlHeader.Controls.Add(Me.lblReferPermission)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(592, 104)
        Me.pnlHeader.TabIndex = 0
        Me.lblPageName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPageName.Location = New System.Drawing.Point(270, 8)
        Me.lblPageName.Name = "lblPageName"
        Me.lblPageName.Size = New System.Drawing.Size(96, 20)
        Me.lblPageName.TabIndex = 13
        Me.lblPageName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPageName.UseMnemonic = False
        Me.lblReferPermissionType.Location = New System.Drawing.Point(176, 57)
        Me.lblReferPermissionType.Name = "lblReferPermissionType"
        Me.lblReferPermissionType.ReadOnly = True
        Me.lblReferPermissionType.Size = New System.Drawing.Size(216, 19)
        Me.lblReferPermissionType.TabIndex = 11
        Me.btnReferenceSet.Location = New System.Drawing.Point(400, 55)
        Me.btnReferenceSet.Name = "btnReferenceSet"
        Me.btnReferenceSet.Size = New System.Drawing.Size(108, 23)
        Me.btnReferenceSet.TabIndex = 12
        Me.btnReferenceSet.Text = "設定"
        AddHandler Me.btnReferenceSet.Click, AddressOf btnReferenceSet_Click
        Me.txtName.Location = New System.Drawing.Point(176, 32)
        Me.txtName.MaxLength = 32767
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(408, 20)
        Me.txtName.SupplementText = "Label1"
        Me.txtName.TabIndex = 4
        Me.txtName.TextReadOnly = False
        Me.txtKeyNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKeyNo.Location = New System.Drawing.Point(176, 8)
        Me.txtKeyNo.Name = "txtKeyNo"
        Me.txtKeyNo.Size = New System.Drawing.Size(88, 20)
        Me.txtKeyNo.TabIndex = 1
        Me.txtKeyNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblName_Acs.Location = New System.Drawing.Point(8, 32)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(164, 20)
        Me.lblName_Acs.TabIndex = 3
        Me.lblName_Acs.Tag = "02566"
        Me.lblName_Acs.Text = "Program Name"
        Me.lblName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNecessary.Location = New System.Drawing.Point(372, 8)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(212, 20)
        Me.lblNecessary.TabIndex = 2
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: Immissione indispensabile"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKeyNo.Location = New System.Drawing.Point(8, 8)
        Me.lblKeyNo.Name = "lblKeyNo"
        Me.lblKeyNo.Size = New System.Drawing.Size(164, 20)
        Me.lblKeyNo.TabIndex = 0
        Me.lblKeyNo.Tag = "02374"
        Me.lblKeyNo.Text = "Entry No."
        Me.lblKeyNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReferPermission.Location = New System.Drawing.Point(8, 59)
        Me.lblReferPermission.Name = "lblReferPermission"
        Me.lblReferPermission.Size = New System.Drawing.Size(164, 20)
        Me.lblReferPermission.TabIndex = 5
        Me.lblReferPermission.Tag = "20326"
        Me.lblReferPermission.Text = "参照許可"
        Me.lblReferPermission.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        If Not myDeviceInfo.IsSparrow_2_AIO_Device() AndAlso Not myDeviceInfo.IsDenebDevice() AndAlso Not myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() Then
            Me.pnlMain.Controls.Add(Me.ctlIPFaxT38)
        End If
        Me.pnlMain.Controls.Add(Me.ctlWebDav)
        Me.pnlMain.Controls.Add(Me.ctlIfax)
        Me.pnlMain.Controls.Add(Me.ctlSipFax)
        Me.pnlMain.Controls.Add(Me.ctlAbbr)
        Me.pnlMain.Controls.Add(Me.ctlGroup)
        Me.pnlMain.Controls.Add(Me.ctlNoSetting)
        Me.pnlMain.Controls.Add(Me.ctlSmb)
        If myIsHddInstalled Then
            Me.pnlMain.Controls.Add(Me.ctlBox)
        End If
        Me.pnlMain.Controls.Add(Me.ctlFtp)
        Me.pnlMain.Controls.Add(Me.ctlEmail)
        Me.pnlMain.Controls.Add(Me.ctlFax)
        Me.pnlMain.Controls.Add(Me.ctlIpAddFax)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 104)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(592, 210)
        Me.pnlMain.TabIndex = 1
        Me.ctlWebDav.Location = New System.Drawing.Point(20, 152)
        Me.ctlWebDav.Name = "ctlWebDav"
        Me.ctlWebDav.Size = New System.Drawing.Size(408, 16)
        Me.ctlWebDav.TabIndex = 18
        Me.ctlIPFaxT38.Location = New System.Drawing.Point(20, 152)
        Me.ctlIPFaxT38.Name = "ctlIPFaxT38"
        Me.ctlIPFaxT38.Size = New System.Drawing.Size(408, 16)
        Me.ctlIPFaxT38.TabIndex = 18
        Me.ctlIfax.DeviceInformation = Nothing
        Me.ctlIfax.Location = New System.Drawing.Point(436, 148)
        Me.ctlIfax.Name = "ctlIfax"
        Me.ctlIfax.Size = New System.Drawing.Size(152, 32)
        Me.ctlIfax.TabIndex = 17
        Me.ctlSipFax.Location = New System.Drawing.Point(440, 36)
        Me.ctlSipFax.Name = "ctlSipFax"
        Me.ctlSipFax.Size = New System.Drawing.Size(140, 32)
        Me.ctlSipFax.TabIndex = 16
        Me.ctlAbbr.Location = New System.Drawing.Point(436, 72)
        Me.ctlAbbr.Name = "ctlAbbr"
        Me.ctlAbbr.Size = New System.Drawing.Size(148, 44)
        Me.ctlAbbr.TabIndex = 15
        Me.ctlGroup.Location = New System.Drawing.Point(436, 8)
        Me.ctlGroup.Name = "ctlGroup"
        Me.ctlGroup.Size = New System.Drawing.Size(148, 32)
        Me.ctlGroup.TabIndex = 14
        Me.ctlNoSetting.Location = New System.Drawing.Point(14, 176)
        Me.ctlNoSetting.Name = "ctlNoSetting"
        Me.ctlNoSetting.Size = New System.Drawing.Size(418, 28)
        Me.ctlNoSetting.TabIndex = 13
        Me.ctlSmb.Location = New System.Drawing.Point(14, 36)
        Me.ctlSmb.Name = "ctlSmb"
        Me.ctlSmb.Size = New System.Drawing.Size(418, 28)
        Me.ctlSmb.TabIndex = 8
        Me.ctlSmb.Tag = ""
        Me.ctlBox.Location = New System.Drawing.Point(14, 91)
        Me.ctlBox.Name = "ctlBox"
        Me.ctlBox.Size = New System.Drawing.Size(418, 28)
        Me.ctlBox.TabIndex = 10
        Me.ctlFtp.Location = New System.Drawing.Point(14, 64)
        Me.ctlFtp.Name = "ctlFtp"
        Me.ctlFtp.Size = New System.Drawing.Size(418, 28)
        Me.ctlFtp.TabIndex = 9
        Me.ctlEmail.Location = New System.Drawing.Point(14, 120)
        Me.ctlEmail.Name = "ctlEmail"
        Me.ctlEmail.Size = New System.Drawing.Size(418, 28)
        Me.ctlEmail.TabIndex = 11
        Me.ctlFax.Location = New System.Drawing.Point(14, 8)
        Me.ctlFax.Name = "ctlFax"
        Me.ctlFax.Size = New System.Drawing.Size(418, 28)
        Me.ctlFax.TabIndex = 7
        Me.ctlFax.Tag = ""
        Me.ctlIpAddFax.Location = New System.Drawing.Point(440, 120)
        Me.ctlIpAddFax.Name = "ctlIpAddFax"
        Me.ctlIpAddFax.Size = New System.Drawing.Size(132, 28)
        Me.ctlIpAddFax.TabIndex = 4
        Me.pnlButton.Controls.Add(Me.btnScanSetting_AcsD)
        Me.pnlButton.Controls.Add(Me.lblCommunicationSetting)
        Me.pnlButton.Controls.Add(Me.lblScanSetting)
        Me.pnlButton.Controls.Add(Me.btnCommunicationSetting_AcsD)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButton.Location = New System.Drawing.Point(0, 314)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(592, 48)
        Me.pnlButton.TabIndex = 2
        Me.btnScanSetting_AcsD.Location = New System.Drawing.Point(140, 2)
        Me.btnScanSetting_AcsD.Name = "btnScanSetting_AcsD"
        Me.btnScanSetting_AcsD.Size = New System.Drawing.Size(144, 44)
        Me.btnScanSetting_AcsD.TabIndex = 1
        Me.btnScanSetting_AcsD.Tag = "02797"
        Me.btnScanSetting_AcsD.Text = "Origianl document setting"
        AddHandler Me.btnScanSetting_AcsD.Click, AddressOf btnScanSetting_AcsD_Click
        Me.lblCommunicationSetting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCommunicationSetting.Location = New System.Drawing.Point(308, 2)
        Me.lblCommunicationSetting.Name = "lblCommunicationSetting"
        Me.lblCommunicationSetting.Size = New System.Drawing.Size(128, 44)
        Me.lblCommunicationSetting.TabIndex = 2
        Me.lblCommunicationSetting.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblCommunicationSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblScanSetting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScanSetting.Location = New System.Drawing.Point(8, 2)
        Me.lblScanSetting.Name = "lblScanSetting"
        Me.lblScanSetting.Size = New System.Drawing.Size(128, 44)
        Me.lblScanSetting.TabIndex = 0
        Me.lblScanSetting.Text = "読込設定"
        Me.lblScanSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCommunicationSetting_AcsD.Location = New System.Drawing.Point(440, 2)
        Me.btnCommunicationSetting_AcsD.Name = "btnCommunicationSetting_AcsD"
        Me.btnCommunicationSetting_AcsD.Size = New System.Drawing.Size(144, 44)
        Me.btnCommunicationSetting_AcsD.TabIndex = 3
        Me.btnCommunicationSetting_AcsD.Tag = "03013"
        Me.btnCommunicationSetting_AcsD.Text = "Send mode setting"
        AddHandler Me.btnCommunicationSetting_AcsD.Click, AddressOf btnCommunicationSetting_AcsD_Click
        Me.HelpProvider1.HelpNamespace = ""
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlButton)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html")
        Me.Name = "FSingleEdit"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FSingleEdit"
        AddHandler Me.Load, AddressOf FSingleEdit_Load
        AddHandler Me.KeyDown, AddressOf FSingleEdit_KeyDown
        Me.pnlButtons_No.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend pnlButtons_No As System.Windows.Forms.Panel
    Friend lnkHelp As System.Windows.Forms.LinkLabel
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend btnOK As System.Windows.Forms.Button
    Friend btnCancel As System.Windows.Forms.Button
    Friend pnlHeader As System.Windows.Forms.Panel
    Friend txtKeyNo As System.Windows.Forms.Label
    Friend lblNecessary As System.Windows.Forms.Label
    Friend lblKeyNo As System.Windows.Forms.Label
    Friend pnlMain As System.Windows.Forms.Panel
    Friend pnlButton As System.Windows.Forms.Panel
    Friend ctlNoSetting As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlNoSetting
    Friend ctlSmb As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSmb
    Friend ctlBox As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSelectBox
    Friend ctlFtp As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlFtp
    Friend ctlEmail As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlEmail
    Friend ctlFax As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlFax
    Friend ctlGroup As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSelectGroup
    Friend ctlAbbr As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSelectDial
    Friend txtName As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText
    Friend btnScanSetting_AcsD As System.Windows.Forms.Button
    Friend lblCommunicationSetting As System.Windows.Forms.Label
    Friend lblScanSetting As System.Windows.Forms.Label
    Friend btnCommunicationSetting_AcsD As System.Windows.Forms.Button
    Friend lblName_Acs As System.Windows.Forms.Label
    Friend HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend ctlIpAddFax As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlIPAddressFax
    Friend ctlSipFax As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSipFax
    Friend ctlIfax As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlIfax
    Friend btnReferenceSet As System.Windows.Forms.Button
    Friend lblReferPermission As System.Windows.Forms.Label
    Friend lblReferPermissionType As System.Windows.Forms.TextBox
    Friend lblPageName As System.Windows.Forms.Label
    Friend ctlWebDav As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlWebDav
    Friend ctlIPFaxT38 As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlIPFaxT38

End Class
End Namespace
