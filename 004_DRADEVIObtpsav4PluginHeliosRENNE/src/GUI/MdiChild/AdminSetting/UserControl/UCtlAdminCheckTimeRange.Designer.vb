' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class UCtlAdminCheckTimeRange
        Inherits System.Windows.Forms.UserControl

        'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windowsフォーム デザイナーで必要です。
        Private components As System.ComponentModel.IContainer

        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
        Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
        'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        Friend WithEvents ctlTimeRange As UCtlAdminTimeRangeSetting
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminCheckTimeRange))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.chkData_Acs = New System.Windows.Forms.CheckBox()
            Me.ctlTimeRange = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeRangeSetting()
            Me.lblOffTime = New System.Windows.Forms.Label()
            Me.lblOnTime = New System.Windows.Forms.Label()
            Me.SuspendLayout()
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 120)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(440, 72)
            Me.lblDetail.TabIndex = 5
            Me.lblDetail.Text = ""
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(16, 116)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 85
            Me.pctInformation.TabStop = False
            '
            'chkData_Acs
            '
            Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkData_Acs.Location = New System.Drawing.Point(16, 8)
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.Size = New System.Drawing.Size(464, 20)
            Me.chkData_Acs.TabIndex = 86
            Me.chkData_Acs.Text = "CheckBox1"
            '
            'ctlTimeRange
            '
            Me.ctlTimeRange.Location = New System.Drawing.Point(40, 32)
            Me.ctlTimeRange.Name = "ctlTimeRange"
            Me.ctlTimeRange.Size = New System.Drawing.Size(248, 80)
            Me.ctlTimeRange.TabIndex = 87
            Me.ctlTimeRange.TitleOffTime = "Label1"
            Me.ctlTimeRange.TitleOnTime = "Label1"
            '
            'lblOffTime
            '
            Me.lblOffTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblOffTime.Location = New System.Drawing.Point(292, 72)
            Me.lblOffTime.Name = "lblOffTime"
            Me.lblOffTime.Size = New System.Drawing.Size(188, 20)
            Me.lblOffTime.TabIndex = 91
            Me.lblOffTime.Text = "Label2"
            '
            'lblOnTime
            '
            Me.lblOnTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblOnTime.Location = New System.Drawing.Point(292, 32)
            Me.lblOnTime.Name = "lblOnTime"
            Me.lblOnTime.Size = New System.Drawing.Size(188, 20)
            Me.lblOnTime.TabIndex = 90
            Me.lblOnTime.Text = "Label1"
            '
            'UCtlAdminCheckTimeRange
            '
            Me.Controls.Add(Me.lblOffTime)
            Me.Controls.Add(Me.lblOnTime)
            Me.Controls.Add(Me.ctlTimeRange)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlAdminCheckTimeRange"
            Me.Size = New System.Drawing.Size(496, 204)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents lblOffTime As System.Windows.Forms.Label
        Friend WithEvents lblOnTime As System.Windows.Forms.Label
    End Class
End Namespace
