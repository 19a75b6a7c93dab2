Namespace GUI.MdiChild.AdminSetting.Network
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpIpSecSetting
    Inherits AbstractMfpView

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlIpsecSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpsecSetting()
        Me.ctlIpsecProtocolAssign = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListProtocolAssign()
        Me.ctlIpsecPolicy = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIpsecPolicy()
        Me.ctlIpsecPfs = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListPfs()
        Me.ctlIpsecSa = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIpSecSa()
        Me.ctlIpsecIke = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIke()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlIpsecVerificationStrengthSetting = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtAdminlIpsecVerificationStrength()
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
        Me.lblName.Text = "Ipsec情報設定"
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
        Me.grpSetting.Controls.Add(Me.ctlIpsecVerificationStrengthSetting)
        Me.grpSetting.Controls.Add(Me.ctlIpsecSetting)
        Me.grpSetting.Controls.Add(Me.ctlIpsecProtocolAssign)
        Me.grpSetting.Controls.Add(Me.ctlIpsecPolicy)
        Me.grpSetting.Controls.Add(Me.ctlIpsecPfs)
        Me.grpSetting.Controls.Add(Me.ctlIpsecSa)
        Me.grpSetting.Controls.Add(Me.ctlIpsecIke)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlIpsecSetting
        '
        Me.ctlIpsecSetting.HelpText = ""
        Me.ctlIpsecSetting.Location = New System.Drawing.Point(8, 18)
        Me.ctlIpsecSetting.Name = "ctlIpsecSetting"
        Me.ctlIpsecSetting.Size = New System.Drawing.Size(236, 96)
        Me.ctlIpsecSetting.TabIndex = 23
        Me.ctlIpsecSetting.TitleText = "IPsecを有効にする"
        '
        'ctlIpsecProtocolAssign
        '
        Me.ctlIpsecProtocolAssign.HelpText = ""
        Me.ctlIpsecProtocolAssign.Location = New System.Drawing.Point(8, 322)
        Me.ctlIpsecProtocolAssign.Name = "ctlIpsecProtocolAssign"
        Me.ctlIpsecProtocolAssign.Size = New System.Drawing.Size(236, 190)
        Me.ctlIpsecProtocolAssign.TabIndex = 22
        '
        'ctlIpsecPolicy
        '
        Me.ctlIpsecPolicy.HelpText = ""
        Me.ctlIpsecPolicy.Location = New System.Drawing.Point(250, 322)
        Me.ctlIpsecPolicy.Name = "ctlIpsecPolicy"
        Me.ctlIpsecPolicy.Size = New System.Drawing.Size(210, 190)
        Me.ctlIpsecPolicy.TabIndex = 21
        '
        'ctlIpsecPfs
        '
        Me.ctlIpsecPfs.HelpText = ""
        Me.ctlIpsecPfs.Location = New System.Drawing.Point(468, 124)
        Me.ctlIpsecPfs.Name = "ctlIpsecPfs"
        Me.ctlIpsecPfs.Size = New System.Drawing.Size(204, 192)
        Me.ctlIpsecPfs.TabIndex = 20
        '
        'ctlIpsecSa
        '
        Me.ctlIpsecSa.HelpText = ""
        Me.ctlIpsecSa.IsFipsMode = False
        Me.ctlIpsecSa.Location = New System.Drawing.Point(248, 124)
        Me.ctlIpsecSa.Name = "ctlIpsecSa"
        Me.ctlIpsecSa.Size = New System.Drawing.Size(212, 192)
        Me.ctlIpsecSa.TabIndex = 19
        '
        'ctlIpsecIke
        '
        Me.ctlIpsecIke.HelpText = ""
        Me.ctlIpsecIke.IsFipsMode = False
        Me.ctlIpsecIke.Location = New System.Drawing.Point(8, 120)
        Me.ctlIpsecIke.Name = "ctlIpsecIke"
        Me.ctlIpsecIke.Size = New System.Drawing.Size(236, 196)
        Me.ctlIpsecIke.TabIndex = 18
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
        'ctlIpsecVerificationStrengthSetting
        '
        Me.ctlIpsecVerificationStrengthSetting.Location = New System.Drawing.Point(678, 147)
        Me.ctlIpsecVerificationStrengthSetting.Name = "ctlIpsecVerificationStrengthSetting"
        Me.ctlIpsecVerificationStrengthSetting.Size = New System.Drawing.Size(213, 169)
        Me.ctlIpsecVerificationStrengthSetting.TabIndex = 24
        '
        'MfpIpSecSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIpSecSetting"
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents ctlIpsecPfs As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListPfs
    Friend WithEvents ctlIpsecSa As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIpSecSa
    Friend WithEvents ctlIpsecProtocolAssign As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListProtocolAssign
    Friend WithEvents ctlIpsecPolicy As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIpsecPolicy
    Friend WithEvents ctlIpsecSetting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIpsecSetting
    Friend WithEvents ctlIpsecVerificationStrengthSetting As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtAdminlIpsecVerificationStrength
    Friend WithEvents ctlIpsecIke As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListIke
End Class
End Namespace
