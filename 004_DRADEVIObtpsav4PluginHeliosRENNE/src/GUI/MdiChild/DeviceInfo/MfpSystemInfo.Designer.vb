Namespace GUI.MdiChild.DeviceInfo
Partial Class MfpSystemInfo
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend grpDeviceOption As System.Windows.Forms.GroupBox
    Friend grpFirmwareVersion As System.Windows.Forms.GroupBox
    Friend lstDeviceOption As System.Windows.Forms.ListView
    Friend lstFirmwareVersion As System.Windows.Forms.ListView
    Friend lblSystemInfo As System.Windows.Forms.Label
    Friend pnlHeader As System.Windows.Forms.Panel
    Friend PnlRight As System.Windows.Forms.Panel
    Friend PnlLeft As System.Windows.Forms.Panel
    Friend Splitter1 As System.Windows.Forms.Splitter
    Friend pnlLeft2 As System.Windows.Forms.Panel
    Friend pnlRight2 As System.Windows.Forms.Panel
    Friend pnlBottom2 As System.Windows.Forms.Panel
    Friend pnlTop As System.Windows.Forms.Panel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpDeviceOption = New System.Windows.Forms.GroupBox()
        Me.lstDeviceOption = New System.Windows.Forms.ListView()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.lblSystemInfo = New System.Windows.Forms.Label()
        Me.PnlLeft = New System.Windows.Forms.Panel()
        Me.PnlRight = New System.Windows.Forms.Panel()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.grpFirmwareVersion = New System.Windows.Forms.GroupBox()
        Me.lstFirmwareVersion = New System.Windows.Forms.ListView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlLeft2 = New System.Windows.Forms.Panel()
        Me.pnlRight2 = New System.Windows.Forms.Panel()
        Me.pnlBottom2 = New System.Windows.Forms.Panel()
        Me.grpDeviceOption.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.grpFirmwareVersion.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpDeviceOption
        '
        Me.grpDeviceOption.Controls.Add(Me.lstDeviceOption)
        Me.grpDeviceOption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDeviceOption.Location = New System.Drawing.Point(8, 31)
        Me.grpDeviceOption.Name = "grpDeviceOption"
        Me.grpDeviceOption.Size = New System.Drawing.Size(511, 155)
        Me.grpDeviceOption.TabIndex = 0
        Me.grpDeviceOption.TabStop = False
        Me.grpDeviceOption.Text = "装置オプション情報"
        '
        'lstDeviceOption
        '
        Me.lstDeviceOption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstDeviceOption.BackColor = System.Drawing.SystemColors.Control
        Me.lstDeviceOption.Location = New System.Drawing.Point(8, 16)
        Me.lstDeviceOption.Name = "lstDeviceOption"
        Me.lstDeviceOption.Size = New System.Drawing.Size(495, 135)
        Me.lstDeviceOption.TabIndex = 0
        Me.lstDeviceOption.UseCompatibleStateImageBehavior = False
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.grpDeviceOption)
        Me.pnlTop.Controls.Add(Me.lblSystemInfo)
        Me.pnlTop.Controls.Add(Me.PnlLeft)
        Me.pnlTop.Controls.Add(Me.PnlRight)
        Me.pnlTop.Controls.Add(Me.pnlHeader)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(529, 186)
        Me.pnlTop.TabIndex = 1
        '
        'lblSystemInfo
        '
        Me.lblSystemInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSystemInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblSystemInfo.Name = "lblSystemInfo"
        Me.lblSystemInfo.Size = New System.Drawing.Size(511, 23)
        Me.lblSystemInfo.TabIndex = 4
        Me.lblSystemInfo.Text = "システム情報"
        '
        'PnlLeft
        '
        Me.PnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlLeft.Location = New System.Drawing.Point(0, 8)
        Me.PnlLeft.Name = "PnlLeft"
        Me.PnlLeft.Size = New System.Drawing.Size(8, 178)
        Me.PnlLeft.TabIndex = 10
        '
        'PnlRight
        '
        Me.PnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlRight.Location = New System.Drawing.Point(519, 8)
        Me.PnlRight.Name = "PnlRight"
        Me.PnlRight.Size = New System.Drawing.Size(10, 178)
        Me.PnlRight.TabIndex = 9
        '
        'pnlHeader
        '
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(529, 8)
        Me.pnlHeader.TabIndex = 7
        '
        'grpFirmwareVersion
        '
        Me.grpFirmwareVersion.Controls.Add(Me.lstFirmwareVersion)
        Me.grpFirmwareVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFirmwareVersion.Location = New System.Drawing.Point(8, 190)
        Me.grpFirmwareVersion.Name = "grpFirmwareVersion"
        Me.grpFirmwareVersion.Size = New System.Drawing.Size(511, 166)
        Me.grpFirmwareVersion.TabIndex = 2
        Me.grpFirmwareVersion.TabStop = False
        Me.grpFirmwareVersion.Text = "F/Wバージョン情報"
        '
        'lstFirmwareVersion
        '
        Me.lstFirmwareVersion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFirmwareVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lstFirmwareVersion.Location = New System.Drawing.Point(8, 16)
        Me.lstFirmwareVersion.Name = "lstFirmwareVersion"
        Me.lstFirmwareVersion.Size = New System.Drawing.Size(495, 144)
        Me.lstFirmwareVersion.TabIndex = 0
        Me.lstFirmwareVersion.UseCompatibleStateImageBehavior = False
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 186)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(529, 4)
        Me.Splitter1.TabIndex = 12
        Me.Splitter1.TabStop = False
        '
        'pnlLeft2
        '
        Me.pnlLeft2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft2.Location = New System.Drawing.Point(0, 190)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(8, 239)
        Me.pnlLeft2.TabIndex = 14
        '
        'pnlRight2
        '
        Me.pnlRight2.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight2.Location = New System.Drawing.Point(519, 190)
        Me.pnlRight2.Name = "pnlRight2"
        Me.pnlRight2.Size = New System.Drawing.Size(10, 239)
        Me.pnlRight2.TabIndex = 15
        '
        'pnlBottom2
        '
        Me.pnlBottom2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom2.Location = New System.Drawing.Point(8, 356)
        Me.pnlBottom2.Name = "pnlBottom2"
        Me.pnlBottom2.Size = New System.Drawing.Size(511, 11)
        Me.pnlBottom2.TabIndex = 16
        '
        'MfpSystemInfo
        '
        Me.Controls.Add(Me.grpFirmwareVersion)
        Me.Controls.Add(Me.pnlBottom2)
        Me.Controls.Add(Me.pnlRight2)
        Me.Controls.Add(Me.pnlLeft2)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "MfpSystemInfo"
        Me.Size = New System.Drawing.Size(529, 429)
        AddHandler Me.Load, New System.EventHandler(AddressOf Me.MfpSystemInfo_Load)
        Me.grpDeviceOption.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.grpFirmwareVersion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
