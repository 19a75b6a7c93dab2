Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpIPFilteringMain
    Inherits AbstractMfpView

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.grpTemplate = New System.Windows.Forms.GroupBox
        Me.rdoSimpleIPAddressFilteringEnable = New System.Windows.Forms.RadioButton
        Me.rdoIPAddressFilteringEnable = New System.Windows.Forms.RadioButton
        Me.rdoPacketFilteringEnable = New System.Windows.Forms.RadioButton
        Me.chkDefaultPolicy = New System.Windows.Forms.CheckBox
        Me.rdoNoFiltering = New System.Windows.Forms.RadioButton
        Me.pnlMode.SuspendLayout()
        Me.grpTemplate.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 568)
        Me.pnlLeft.TabIndex = 16
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(788, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 568)
        Me.pnlRight.TabIndex = 17
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(800, 32)
        Me.pnlMode.TabIndex = 15
        '
        'lblName
        '
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(792, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "フィルタリング設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTemplate
        '
        Me.grpTemplate.Controls.Add(Me.rdoSimpleIPAddressFilteringEnable)
        Me.grpTemplate.Controls.Add(Me.rdoIPAddressFilteringEnable)
        Me.grpTemplate.Controls.Add(Me.rdoPacketFilteringEnable)
        Me.grpTemplate.Controls.Add(Me.chkDefaultPolicy)
        Me.grpTemplate.Controls.Add(Me.rdoNoFiltering)
        Me.grpTemplate.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpTemplate.Location = New System.Drawing.Point(12, 32)
        Me.grpTemplate.Name = "grpTemplate"
        Me.grpTemplate.Size = New System.Drawing.Size(776, 180)
        Me.grpTemplate.TabIndex = 20
        Me.grpTemplate.TabStop = False
        '
        'rdoSimpleIPAddressFilteringEnable
        '
        Me.rdoSimpleIPAddressFilteringEnable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoSimpleIPAddressFilteringEnable.Location = New System.Drawing.Point(10, 50)
        Me.rdoSimpleIPAddressFilteringEnable.Name = "rdoSimpleIPAddressFilteringEnable"
        Me.rdoSimpleIPAddressFilteringEnable.Size = New System.Drawing.Size(760, 35)
        Me.rdoSimpleIPAddressFilteringEnable.TabIndex = 0
        Me.rdoSimpleIPAddressFilteringEnable.Text = "簡易IPフィルタリング(&M)"
        '
        'rdoIPAddressFilteringEnable
        '
        Me.rdoIPAddressFilteringEnable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoIPAddressFilteringEnable.Location = New System.Drawing.Point(10, 20)
        Me.rdoIPAddressFilteringEnable.Name = "rdoIPAddressFilteringEnable"
        Me.rdoIPAddressFilteringEnable.Size = New System.Drawing.Size(760, 35)
        Me.rdoIPAddressFilteringEnable.TabIndex = 0
        Me.rdoIPAddressFilteringEnable.Text = "IPフィルタリングを有効にする"
        '
        'rdoPacketFilteringEnable
        '
        Me.rdoPacketFilteringEnable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoPacketFilteringEnable.Location = New System.Drawing.Point(10, 80)
        Me.rdoPacketFilteringEnable.Name = "rdoPacketFilteringEnable"
        Me.rdoPacketFilteringEnable.Size = New System.Drawing.Size(760, 35)
        Me.rdoPacketFilteringEnable.TabIndex = 0
        Me.rdoPacketFilteringEnable.Text = "パケットフィルタリングを有効にする"
        '
        'chkDefaultPolicy
        '
        Me.chkDefaultPolicy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDefaultPolicy.Location = New System.Drawing.Point(40, 110)
        Me.chkDefaultPolicy.Name = "chkDefaultPolicy"
        Me.chkDefaultPolicy.Size = New System.Drawing.Size(730, 35)
        Me.chkDefaultPolicy.TabIndex = 0
        Me.chkDefaultPolicy.Text = "パケットフィルタリング デフォルトポリシーを使用する"
        '
        'rdoNoFiltering
        '
        Me.rdoNoFiltering.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoNoFiltering.Location = New System.Drawing.Point(10, 140)
        Me.rdoNoFiltering.Name = "rdoNoFiltering"
        Me.rdoNoFiltering.Size = New System.Drawing.Size(760, 35)
        Me.rdoNoFiltering.TabIndex = 0
        Me.rdoNoFiltering.Text = "フィルタリングしない(&N)"
        '
        'MfpIPFilteringMain
        '
        Me.Controls.Add(Me.grpTemplate)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIPFilteringMain"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.pnlMode.ResumeLayout(False)
        Me.grpTemplate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents grpTemplate As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSimpleIPAddressFilteringEnable As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIPAddressFilteringEnable As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPacketFilteringEnable As System.Windows.Forms.RadioButton
    Friend WithEvents chkDefaultPolicy As System.Windows.Forms.CheckBox
    Friend WithEvents rdoNoFiltering As System.Windows.Forms.RadioButton

End Class
End Namespace
