Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpIPv6FilteringInfo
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
        Me.components = New System.ComponentModel.Container()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.grpTemplate = New System.Windows.Forms.GroupBox()
        Me.lblTemplateMessage = New System.Windows.Forms.Label()
        Me.bntAddTemplate_Acs = New System.Windows.Forms.Button()
        Me.btnSelectTemplate_AcsD = New System.Windows.Forms.Button()
        Me.grpAdmission = New System.Windows.Forms.GroupBox()
        Me.lstAdmission = New System.Windows.Forms.ListView()
        Me.lblAdmissionEnable = New System.Windows.Forms.Label()
        Me.pnlAdmissionHeader = New System.Windows.Forms.Panel()
        Me.pnlRejectionHeader = New System.Windows.Forms.Panel()
        Me.grpRejection = New System.Windows.Forms.GroupBox()
        Me.lstRejection = New System.Windows.Forms.ListView()
        Me.lblRejectionEnable = New System.Windows.Forms.Label()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.pnlMode.SuspendLayout()
        Me.grpTemplate.SuspendLayout()
        Me.grpAdmission.SuspendLayout()
        Me.grpRejection.SuspendLayout()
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
        Me.lblName.Text = "オンラインサポート設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTemplate
        '
        Me.grpTemplate.Controls.Add(Me.lblTemplateMessage)
        Me.grpTemplate.Controls.Add(Me.bntAddTemplate_Acs)
        Me.grpTemplate.Controls.Add(Me.btnSelectTemplate_AcsD)
        Me.grpTemplate.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpTemplate.Location = New System.Drawing.Point(12, 32)
        Me.grpTemplate.Name = "grpTemplate"
        Me.grpTemplate.Size = New System.Drawing.Size(776, 88)
        Me.grpTemplate.TabIndex = 20
        Me.grpTemplate.TabStop = False
        Me.grpTemplate.Text = "テンプレート"
        '
        'lblTemplateMessage
        '
        Me.lblTemplateMessage.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTemplateMessage.Location = New System.Drawing.Point(3, 15)
        Me.lblTemplateMessage.Name = "lblTemplateMessage"
        Me.lblTemplateMessage.Size = New System.Drawing.Size(770, 32)
        Me.lblTemplateMessage.TabIndex = 2
        Me.lblTemplateMessage.Text = "テンプレートを適用すると既存の設定値に上書きされます。"
        '
        'bntAddTemplate_Acs
        '
        Me.bntAddTemplate_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bntAddTemplate_Acs.Location = New System.Drawing.Point(580, 52)
        Me.bntAddTemplate_Acs.Name = "bntAddTemplate_Acs"
        Me.bntAddTemplate_Acs.Size = New System.Drawing.Size(192, 32)
        Me.bntAddTemplate_Acs.TabIndex = 1
        Me.bntAddTemplate_Acs.Text = "現在の設定を追加"
        AddHandler Me.bntAddTemplate_Acs.Click, AddressOf Me.bntAddTemplate_Acs_Click
        '
        'btnSelectTemplate_AcsD
        '
        Me.btnSelectTemplate_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectTemplate_AcsD.Location = New System.Drawing.Point(380, 52)
        Me.btnSelectTemplate_AcsD.Name = "btnSelectTemplate_AcsD"
        Me.btnSelectTemplate_AcsD.Size = New System.Drawing.Size(192, 32)
        Me.btnSelectTemplate_AcsD.TabIndex = 0
        Me.btnSelectTemplate_AcsD.Text = "選択..."
        AddHandler Me.btnSelectTemplate_AcsD.Click, AddressOf Me.btnSelectTemplate_AcsD_Click
        '
        'grpAdmission
        '
        Me.grpAdmission.Controls.Add(Me.lstAdmission)
        Me.grpAdmission.Controls.Add(Me.lblAdmissionEnable)
        Me.grpAdmission.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpAdmission.Location = New System.Drawing.Point(12, 130)
        Me.grpAdmission.Name = "grpAdmission"
        Me.grpAdmission.Size = New System.Drawing.Size(776, 132)
        Me.grpAdmission.TabIndex = 21
        Me.grpAdmission.TabStop = False
        Me.grpAdmission.Text = "許可"
        '
        'lstAdmission
        '
        Me.lstAdmission.BackColor = System.Drawing.SystemColors.Control
        Me.lstAdmission.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstAdmission.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAdmission.Location = New System.Drawing.Point(3, 35)
        Me.lstAdmission.Name = "lstAdmission"
        Me.lstAdmission.Size = New System.Drawing.Size(770, 94)
        Me.lstAdmission.TabIndex = 20
        '
        'lblAdmissionEnable
        '
        Me.lblAdmissionEnable.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAdmissionEnable.Location = New System.Drawing.Point(3, 15)
        Me.lblAdmissionEnable.Name = "lblAdmissionEnable"
        Me.lblAdmissionEnable.Size = New System.Drawing.Size(770, 20)
        Me.lblAdmissionEnable.TabIndex = 22
        Me.lblAdmissionEnable.Text = "IPフィルタリング（許可）=有効"
        Me.lblAdmissionEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAdmissionHeader
        '
        Me.pnlAdmissionHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAdmissionHeader.Location = New System.Drawing.Point(12, 120)
        Me.pnlAdmissionHeader.Name = "pnlAdmissionHeader"
        Me.pnlAdmissionHeader.Size = New System.Drawing.Size(776, 10)
        Me.pnlAdmissionHeader.TabIndex = 22
        '
        'pnlRejectionHeader
        '
        Me.pnlRejectionHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRejectionHeader.Location = New System.Drawing.Point(12, 262)
        Me.pnlRejectionHeader.Name = "pnlRejectionHeader"
        Me.pnlRejectionHeader.Size = New System.Drawing.Size(776, 10)
        AddHandler Me.Load, AddressOf Me.MfpIPFilteringInfo_Load
        Me.pnlRejectionHeader.TabIndex = 23
        '
        'grpRejection
        '
        Me.grpRejection.Controls.Add(Me.lstRejection)
        Me.grpRejection.Controls.Add(Me.lblRejectionEnable)
        Me.grpRejection.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpRejection.Location = New System.Drawing.Point(12, 272)
        Me.grpRejection.Name = "grpRejection"
        Me.grpRejection.Size = New System.Drawing.Size(776, 132)
        Me.grpRejection.TabIndex = 24
        Me.grpRejection.TabStop = False
        Me.grpRejection.Text = "拒否"
        '
        'lstRejection
        '
        Me.lstRejection.BackColor = System.Drawing.SystemColors.Control
        Me.lstRejection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstRejection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstRejection.Location = New System.Drawing.Point(3, 35)
        Me.lstRejection.Name = "lstRejection"
        Me.lstRejection.Size = New System.Drawing.Size(770, 94)
        Me.lstRejection.TabIndex = 22
        '
        'lblRejectionEnable
        '
        Me.lblRejectionEnable.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRejectionEnable.Location = New System.Drawing.Point(3, 15)
        Me.lblRejectionEnable.Name = "lblRejectionEnable"
        Me.lblRejectionEnable.Size = New System.Drawing.Size(770, 20)
        Me.lblRejectionEnable.TabIndex = 24
        Me.lblRejectionEnable.Text = "IPフィルタリング（拒否）=有効"
        Me.lblRejectionEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlFooter
        '
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFooter.Location = New System.Drawing.Point(12, 404)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(776, 196)
        Me.pnlFooter.TabIndex = 25
        '
        'MfpIPv6FilteringInfo
        '
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.grpRejection)
        Me.Controls.Add(Me.pnlRejectionHeader)
        Me.Controls.Add(Me.grpAdmission)
        Me.Controls.Add(Me.pnlAdmissionHeader)
        Me.Controls.Add(Me.grpTemplate)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIPv6FilteringInfo"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.pnlMode.ResumeLayout(False)
        Me.grpTemplate.ResumeLayout(False)
        Me.grpAdmission.ResumeLayout(False)
        Me.grpRejection.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend pnlLeft As System.Windows.Forms.Panel
    Friend pnlRight As System.Windows.Forms.Panel
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend pnlMode As System.Windows.Forms.Panel
    Friend lblName As System.Windows.Forms.Label
    Friend grpTemplate As System.Windows.Forms.GroupBox
    Friend bntAddTemplate_Acs As System.Windows.Forms.Button
    Friend btnSelectTemplate_AcsD As System.Windows.Forms.Button
    Friend grpAdmission As System.Windows.Forms.GroupBox
    Friend pnlAdmissionHeader As System.Windows.Forms.Panel
    Friend pnlRejectionHeader As System.Windows.Forms.Panel
    Friend grpRejection As System.Windows.Forms.GroupBox
    Friend lstRejection As System.Windows.Forms.ListView
    Friend pnlFooter As System.Windows.Forms.Panel
    Friend lblTemplateMessage As System.Windows.Forms.Label
    Friend lstAdmission As System.Windows.Forms.ListView
    Friend lblAdmissionEnable As System.Windows.Forms.Label
    Friend lblRejectionEnable As System.Windows.Forms.Label

End Class
End Namespace
