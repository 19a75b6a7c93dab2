Namespace GUI.Setting.Authentication.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlLimitSettingAll
    Inherits System.Windows.Forms.UserControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ctlTotal As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlLimitSetting
    Friend WithEvents ctlColor As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlLimitSetting
    Friend WithEvents ctlBw As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlLimitSetting
    Friend WithEvents lblCounterValue As System.Windows.Forms.Label
    Friend WithEvents lblMaxValue As System.Windows.Forms.Label
    Friend WithEvents lblCurrentMaxValue As System.Windows.Forms.Label
    Friend WithEvents chkClearCounter_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkEdit_Acs As System.Windows.Forms.CheckBox

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ctlTotal = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlLimitSetting
        Me.ctlColor = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlLimitSetting
        Me.ctlBw = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlLimitSetting
        Me.lblCounterValue = New System.Windows.Forms.Label
        Me.lblMaxValue = New System.Windows.Forms.Label
        Me.lblCurrentMaxValue = New System.Windows.Forms.Label
        Me.chkEdit_Acs = New System.Windows.Forms.CheckBox
        Me.chkClearCounter_Acs = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'ctlTotal
        '
        Me.ctlTotal.CounterValue = "123456789"
        Me.ctlTotal.DoSetting = False
        Me.ctlTotal.LimitDefaultValue = "123456789"
        Me.ctlTotal.LimitSettingValue = "123456789"
        Me.ctlTotal.Location = New System.Drawing.Point(0, 48)
        Me.ctlTotal.MaxLabel = "(0-999999999)"
        Me.ctlTotal.Name = "ctlTotal"
        Me.ctlTotal.SettingLabel = "設定する"
        Me.ctlTotal.Size = New System.Drawing.Size(560, 24)
        Me.ctlTotal.TabIndex = 3
        Me.ctlTotal.TitleLabel = "トータル"
        '
        'ctlColor
        '
        Me.ctlColor.CounterValue = "123456789"
        Me.ctlColor.DoSetting = False
        Me.ctlColor.LimitDefaultValue = "123456789"
        Me.ctlColor.LimitSettingValue = "123456789"
        Me.ctlColor.Location = New System.Drawing.Point(0, 76)
        Me.ctlColor.MaxLabel = "(0-999999999)"
        Me.ctlColor.Name = "ctlColor"
        Me.ctlColor.SettingLabel = "設定する"
        Me.ctlColor.Size = New System.Drawing.Size(560, 24)
        Me.ctlColor.TabIndex = 4
        Me.ctlColor.TitleLabel = "カラー"
        '
        'ctlBw
        '
        Me.ctlBw.CounterValue = "123456789"
        Me.ctlBw.DoSetting = False
        Me.ctlBw.LimitDefaultValue = "123456789"
        Me.ctlBw.LimitSettingValue = "123456789"
        Me.ctlBw.Location = New System.Drawing.Point(0, 104)
        Me.ctlBw.MaxLabel = "(0-999999999)"
        Me.ctlBw.Name = "ctlBw"
        Me.ctlBw.SettingLabel = "設定する"
        Me.ctlBw.Size = New System.Drawing.Size(560, 24)
        Me.ctlBw.TabIndex = 5
        Me.ctlBw.TitleLabel = "ブラック"
        '
        'lblCounterValue
        '
        Me.lblCounterValue.Location = New System.Drawing.Point(400, 24)
        Me.lblCounterValue.Name = "lblCounterValue"
        Me.lblCounterValue.Size = New System.Drawing.Size(152, 20)
        Me.lblCounterValue.TabIndex = 2
        Me.lblCounterValue.Text = "カウンタ値"
        Me.lblCounterValue.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblMaxValue
        '
        Me.lblMaxValue.Location = New System.Drawing.Point(184, 24)
        Me.lblMaxValue.Name = "lblMaxValue"
        Me.lblMaxValue.Size = New System.Drawing.Size(196, 20)
        Me.lblMaxValue.TabIndex = 1
        Me.lblMaxValue.Tag = "40753"
        Me.lblMaxValue.Text = "上限値設定"
        Me.lblMaxValue.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblCurrentMaxValue
        '
        Me.lblCurrentMaxValue.Location = New System.Drawing.Point(4, 24)
        Me.lblCurrentMaxValue.Name = "lblCurrentMaxValue"
        Me.lblCurrentMaxValue.Size = New System.Drawing.Size(172, 20)
        Me.lblCurrentMaxValue.TabIndex = 0
        Me.lblCurrentMaxValue.Tag = "40753"
        Me.lblCurrentMaxValue.Text = "Limite maximo del contador"
        Me.lblCurrentMaxValue.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'chkEdit_Acs
        '
        Me.chkEdit_Acs.Location = New System.Drawing.Point(8, 0)
        Me.chkEdit_Acs.Name = "chkEdit_Acs"
        Me.chkEdit_Acs.Size = New System.Drawing.Size(164, 20)
        Me.chkEdit_Acs.TabIndex = 6
        Me.chkEdit_Acs.Tag = "30150"
        Me.chkEdit_Acs.Text = "編集する(&I)"
        '
        'chkClearCounter_Acs
        '
        Me.chkClearCounter_Acs.Location = New System.Drawing.Point(400, 0)
        Me.chkClearCounter_Acs.Name = "chkClearCounter_Acs"
        Me.chkClearCounter_Acs.Size = New System.Drawing.Size(156, 20)
        Me.chkClearCounter_Acs.TabIndex = 7
        Me.chkClearCounter_Acs.Text = "カウンタクリア"
        '
        'UCtlLimitSettingAll
        '
        Me.Controls.Add(Me.chkEdit_Acs)
        Me.Controls.Add(Me.chkClearCounter_Acs)
        Me.Controls.Add(Me.lblCounterValue)
        Me.Controls.Add(Me.lblMaxValue)
        Me.Controls.Add(Me.lblCurrentMaxValue)
        Me.Controls.Add(Me.ctlBw)
        Me.Controls.Add(Me.ctlColor)
        Me.Controls.Add(Me.ctlTotal)
        Me.Name = "UCtlLimitSettingAll"
        Me.Size = New System.Drawing.Size(560, 128)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
