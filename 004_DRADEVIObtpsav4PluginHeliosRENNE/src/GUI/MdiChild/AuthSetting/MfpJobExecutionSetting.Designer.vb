Namespace GUI.MdiChild.AuthSetting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpJobExecutionSetting
    Inherits AbstractMfpView

#Region " Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend pnlRight As System.Windows.Forms.Panel
    Friend pnlLeft As System.Windows.Forms.Panel
    Friend pnlMode As System.Windows.Forms.Panel
    Friend pnlDispMode As System.Windows.Forms.Panel
    Friend lblMode As System.Windows.Forms.Label
    Friend lblTitle_Acs As System.Windows.Forms.Label
    Friend lstSetting As System.Windows.Forms.ListView
    Friend Splitter1 As System.Windows.Forms.Splitter
    Friend pnlDetail As System.Windows.Forms.Panel
    Friend grpSetting As System.Windows.Forms.GroupBox
    Friend lblDetail As System.Windows.Forms.Label
    Friend ctlJobExecutionBalanceZero As UserControl.UCtlCombo
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.pnlDispMode = New System.Windows.Forms.Panel()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlJobExecutionBalanceZero = New UserControl.UCtlCombo()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.pnlMode.SuspendLayout()
        Me.pnlDispMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(824, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 696)
        Me.pnlRight.TabIndex = 4
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 696)
        Me.pnlLeft.TabIndex = 5
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.pnlDispMode)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(12, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(812, 32)
        Me.pnlMode.TabIndex = 6
        '
        'pnlDispMode
        '
        Me.pnlDispMode.Controls.Add(Me.lblMode)
        Me.pnlDispMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDispMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlDispMode.Name = "pnlDispMode"
        Me.pnlDispMode.Size = New System.Drawing.Size(812, 32)
        Me.pnlDispMode.TabIndex = 4
        '
        'lblMode
        '
        Me.lblMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMode.Location = New System.Drawing.Point(0, 0)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(812, 32)
        Me.lblMode.TabIndex = 3
        Me.lblMode.Text = "外部サーバー設定"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(812, 20)
        Me.lblTitle_Acs.TabIndex = 7
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(812, 168)
        Me.lstSetting.TabIndex = 8
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        AddHandler Me.lstSetting.SelectedIndexChanged, AddressOf Me.lstSetting_SelectedIndexChanged
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(812, 4)
        Me.Splitter1.TabIndex = 9
        Me.Splitter1.TabStop = False
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(812, 472)
        Me.pnlDetail.TabIndex = 10
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlJobExecutionBalanceZero)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(812, 452)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlJobExecutionBalanceZero
        '
        Me.ctlJobExecutionBalanceZero.HelpText = "残金ゼロ時のジョブの実行方法を選択します。"
        Me.ctlJobExecutionBalanceZero.Location = New System.Drawing.Point(285, 344)
        Me.ctlJobExecutionBalanceZero.Name = "ctlJobExecutionBalanceZero"
        Me.ctlJobExecutionBalanceZero.Size = New System.Drawing.Size(203, 105)
        Me.ctlJobExecutionBalanceZero.TabIndex = 41
        Me.ctlJobExecutionBalanceZero.TitleText = "残金ゼロ時のジョブ実行"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(812, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MfpJobExecutionSetting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpJobExecutionSetting"
        Me.Size = New System.Drawing.Size(836, 696)
        AddHandler Me.Load, AddressOf Me.MfpServerDetailSetting_Load
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDispMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
End Namespace
