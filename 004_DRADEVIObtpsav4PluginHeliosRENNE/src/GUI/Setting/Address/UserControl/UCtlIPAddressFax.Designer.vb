' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlIPAddressFax
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.txtHost = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.txtPortNumber = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblPortNumber_Acs = New System.Windows.Forms.Label()
        Me.lblHost_Acs = New System.Windows.Forms.Label()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.txtHost)
        Me.grpSetting.Controls.Add(Me.txtPortNumber)
        Me.grpSetting.Controls.Add(Me.lblPortNumber_Acs)
        Me.grpSetting.Controls.Add(Me.lblHost_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "IPアドレスファクス設定"
        '
        'txtHost
        '
        Me.txtHost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtHost.Location = New System.Drawing.Point(156, 24)
        Me.txtHost.MaxLength = 32767
        Me.txtHost.Name = "txtHost"
        Me.txtHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtHost.Size = New System.Drawing.Size(404, 20)
        Me.txtHost.SupplementText = "Label1"
        Me.txtHost.TabIndex = 1
        '
        'txtPortNumber
        '
        Me.txtPortNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtPortNumber.Location = New System.Drawing.Point(156, 52)
        Me.txtPortNumber.MaxLength = 32767
        Me.txtPortNumber.Name = "txtPortNumber"
        Me.txtPortNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPortNumber.Size = New System.Drawing.Size(404, 20)
        Me.txtPortNumber.SupplementText = "Label1"
        Me.txtPortNumber.TabIndex = 4
        '
        'lblPortNumber_Acs
        '
        Me.lblPortNumber_Acs.Location = New System.Drawing.Point(16, 52)
        Me.lblPortNumber_Acs.Name = "lblPortNumber_Acs"
        Me.lblPortNumber_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPortNumber_Acs.TabIndex = 3
        Me.lblPortNumber_Acs.Text = "ポート番号:"
        Me.lblPortNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHost_Acs
        '
        Me.lblHost_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblHost_Acs.Name = "lblHost_Acs"
        Me.lblHost_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblHost_Acs.TabIndex = 0
        Me.lblHost_Acs.Text = "IPアドレス:"
        Me.lblHost_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlIPAddressFax
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlIPAddressFax"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend lblHost_Acs As System.Windows.Forms.Label
    Friend grpSetting As System.Windows.Forms.GroupBox
    Friend txtHost As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend txtPortNumber As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend lblPortNumber_Acs As System.Windows.Forms.Label
End Class
End Namespace
