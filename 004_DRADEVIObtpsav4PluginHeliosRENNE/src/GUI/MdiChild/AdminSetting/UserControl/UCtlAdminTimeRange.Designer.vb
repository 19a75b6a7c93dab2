Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminTimeRange
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminTimeRange))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.ctlTimeRange = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeRangeSetting
        Me.lblWeekDay = New System.Windows.Forms.Label
        Me.lblOnTime = New System.Windows.Forms.Label
        Me.lblOffTime = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 92)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(440, 100)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 92)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 85
        Me.pctInformation.TabStop = False
        '
        'ctlTimeRange
        '
        Me.ctlTimeRange.Location = New System.Drawing.Point(40, 32)
        Me.ctlTimeRange.Name = "ctlTimeRange"
        Me.ctlTimeRange.Size = New System.Drawing.Size(248, 60)
        Me.ctlTimeRange.TabIndex = 86
        Me.ctlTimeRange.TitleOffTime = "Label1"
        Me.ctlTimeRange.TitleOnTime = "Label1"
        '
        'lblWeekDay
        '
        Me.lblWeekDay.Location = New System.Drawing.Point(16, 8)
        Me.lblWeekDay.Name = "lblWeekDay"
        Me.lblWeekDay.Size = New System.Drawing.Size(464, 20)
        Me.lblWeekDay.TabIndex = 87
        Me.lblWeekDay.Text = "Label1"
        Me.lblWeekDay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOnTime
        '
        Me.lblOnTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOnTime.Location = New System.Drawing.Point(292, 32)
        Me.lblOnTime.Name = "lblOnTime"
        Me.lblOnTime.Size = New System.Drawing.Size(188, 20)
        Me.lblOnTime.TabIndex = 88
        Me.lblOnTime.Text = "Label1"
        Me.lblOnTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOffTime
        '
        Me.lblOffTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOffTime.Location = New System.Drawing.Point(292, 56)
        Me.lblOffTime.Name = "lblOffTime"
        Me.lblOffTime.Size = New System.Drawing.Size(188, 20)
        Me.lblOffTime.TabIndex = 89
        Me.lblOffTime.Text = "Label2"
        Me.lblOffTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlAdminTimeRange
        '
        Me.Controls.Add(Me.lblOffTime)
        Me.Controls.Add(Me.lblOnTime)
        Me.Controls.Add(Me.lblWeekDay)
        Me.Controls.Add(Me.ctlTimeRange)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminTimeRange"
        Me.Size = New System.Drawing.Size(496, 204)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents ctlTimeRange As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeRangeSetting
    Friend WithEvents lblWeekDay As System.Windows.Forms.Label
    Friend WithEvents lblOnTime As System.Windows.Forms.Label
    Friend WithEvents lblOffTime As System.Windows.Forms.Label

End Class
End Namespace
