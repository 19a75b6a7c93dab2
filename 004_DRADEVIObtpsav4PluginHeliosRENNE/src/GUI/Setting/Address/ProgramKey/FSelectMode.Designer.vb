' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.ProgramKey
Partial Class FSelectMode
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpSendMode = New System.Windows.Forms.GroupBox
        Me.ctlSendMode = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlSelectSendModeProgram(Me.myDeviceInfo.IsSparrowDevice, Me.myDeviceInfo.IsSparrow_1_2_SFP_Device, Me.myDeviceInfo.IsSparrow_2_AIO_Device, Me.myDeviceInfo.IsSparrow_MFP_Device, Me.myDeviceInfo.IsSparrowBKDevice, Me.myDeviceInfo.IsSparrowHDevice, Me.myIsHddInstalled, Me.myDeviceInfo.IsOthersMarketArea2, Me.myDeviceInfo.IsOthersChinaMarketArea2, Me.myDeviceInfo.IsFalconBK3Device, Me.myDeviceInfo.IsFalcon3Device, Me.myDeviceInfo.IsFalcon25And3Device)
        Me.grpTargetModel = New System.Windows.Forms.GroupBox
        Me.ctlTargetModel = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl.UCtlTargetDevice
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpSendMode.SuspendLayout()
        Me.grpTargetModel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(20, 376)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 10
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.Click, AddressOf Me.lnkHelp_Click
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(352, 372)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        AddHandler Me.btnOK.Click, AddressOf Me.btnOK_Click
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(468, 372)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "キャンセル"
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        '
        'grpSendMode
        '
        Me.grpSendMode.Controls.Add(Me.ctlSendMode)
        Me.grpSendMode.Location = New System.Drawing.Point(16, 12)
        Me.grpSendMode.Name = "grpSendMode"
        Me.grpSendMode.Size = New System.Drawing.Size(560, 260)
        Me.grpSendMode.TabIndex = 13
        Me.grpSendMode.TabStop = False
        Me.grpSendMode.Text = "宛先区分"
        '
        'ctlSendMode
        '
        Me.ctlSendMode.BoxEnabled = True
        Me.ctlSendMode.BoxFaxEnabled = True
        Me.ctlSendMode.EmailEnabled = True
        Me.ctlSendMode.FaxEnabled = True
        Me.ctlSendMode.FtpEnabled = True
        Me.ctlSendMode.GroupAbbrEnabled = True
        Me.ctlSendMode.IfaxEnabled = True
        Me.ctlSendMode.IPAddressFaxEnabled = True
        Me.ctlSendMode.IPFaxT38Enabled = True
        Me.ctlSendMode.Location = New System.Drawing.Point(44, 21)
        Me.ctlSendMode.Name = "ctlSendMode"
        Me.ctlSendMode.NoneEnabled = True
        Me.ctlSendMode.SipFaxEnabled = True
        Me.ctlSendMode.Size = New System.Drawing.Size(472, 218)
        Me.ctlSendMode.SmbEnabled = True
        Me.ctlSendMode.SpeedDialEnabled = True
        Me.ctlSendMode.TabIndex = 0
        Me.ctlSendMode.WebDavEnabled = True
        '
        'grpTargetModel
        '
        Me.grpTargetModel.Controls.Add(Me.ctlTargetModel)
        Me.grpTargetModel.Location = New System.Drawing.Point(16, 284)
        Me.grpTargetModel.Name = "grpTargetModel"
        Me.grpTargetModel.Size = New System.Drawing.Size(560, 76)
        Me.grpTargetModel.TabIndex = 15
        Me.grpTargetModel.TabStop = False
        Me.grpTargetModel.Text = "相手先機種"
        '
        'ctlTargetModel
        '
        Me.ctlTargetModel.ColorEnabled = True
        Me.ctlTargetModel.Location = New System.Drawing.Point(20, 20)
        Me.ctlTargetModel.MonoEnabled = True
        Me.ctlTargetModel.Name = "ctlTargetModel"
        Me.ctlTargetModel.Size = New System.Drawing.Size(420, 52)
        Me.ctlTargetModel.TabIndex = 0
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'FSelectMode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(594, 408)
        Me.Controls.Add(Me.grpTargetModel)
        Me.Controls.Add(Me.grpSendMode)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#SelectDestinationType")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSelectMode"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "宛先系統/宛先区分の選択"
        AddHandler Me.Load, AddressOf Me.FSelectMode_Load
        AddHandler Me.KeyDown, AddressOf Me.FSelectMode_KeyDown
        Me.grpSendMode.ResumeLayout(False)
        Me.grpTargetModel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend lnkHelp As System.Windows.Forms.LinkLabel
    Friend btnOK As System.Windows.Forms.Button
    Friend btnCancel As System.Windows.Forms.Button
    Friend HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend grpSendMode As System.Windows.Forms.GroupBox
    Friend ctlSendMode As Setting.Address.UserControl.UCtlSelectSendModeProgram
    Friend grpTargetModel As System.Windows.Forms.GroupBox
    Friend ctlTargetModel As Setting.Address.UserControl.UCtlTargetDevice
End Class
End Namespace
