' Counterpart of plugin 004's control of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminTimeRangeSetting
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
        Me.lblOffTime_Acs = New System.Windows.Forms.Label()
        Me.lblOnTime_Acs = New System.Windows.Forms.Label()
        Me.numOnTime = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeSetting()
        Me.numOffTime = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeSetting()
        Me.SuspendLayout()
        '
        'lblOffTime_Acs
        '
        Me.lblOffTime_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOffTime_Acs.Location = New System.Drawing.Point(0, 40)
        Me.lblOffTime_Acs.Name = "lblOffTime_Acs"
        Me.lblOffTime_Acs.Size = New System.Drawing.Size(152, 40)
        Me.lblOffTime_Acs.TabIndex = 2
        Me.lblOffTime_Acs.Text = "lblOffTime_Acs"
        '
        'lblOnTime_Acs
        '
        Me.lblOnTime_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOnTime_Acs.Location = New System.Drawing.Point(0, 0)
        Me.lblOnTime_Acs.Name = "lblOnTime_Acs"
        Me.lblOnTime_Acs.Size = New System.Drawing.Size(152, 40)
        Me.lblOnTime_Acs.TabIndex = 0
        Me.lblOnTime_Acs.Text = "lblOnTime_Acs"
        '
        'numOnTime
        '
        Me.numOnTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numOnTime.Location = New System.Drawing.Point(156, 0)
        Me.numOnTime.Name = "numOnTime"
        Me.numOnTime.Size = New System.Drawing.Size(104, 20)
        Me.numOnTime.TabIndex = 1
        '
        'numOffTime
        '
        Me.numOffTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numOffTime.Location = New System.Drawing.Point(156, 40)
        Me.numOffTime.Name = "numOffTime"
        Me.numOffTime.Size = New System.Drawing.Size(104, 20)
        Me.numOffTime.TabIndex = 3
        '
        'UCtlAdminTimeRangeSetting
        '
        Me.Controls.Add(Me.numOffTime)
        Me.Controls.Add(Me.numOnTime)
        Me.Controls.Add(Me.lblOffTime_Acs)
        Me.Controls.Add(Me.lblOnTime_Acs)
        Me.Name = "UCtlAdminTimeRangeSetting"
        Me.Size = New System.Drawing.Size(264, 80)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOffTime_Acs As System.Windows.Forms.Label
    Friend WithEvents lblOnTime_Acs As System.Windows.Forms.Label
    Friend WithEvents numOnTime As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeSetting
    Friend WithEvents numOffTime As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminTimeSetting

End Class
End Namespace
