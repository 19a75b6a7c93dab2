Namespace GUI.Setting.Address.UserControl
Partial Class UCtlSizeSettingFrame
    Inherits System.Windows.Forms.UserControl

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Friend WithEvents grpTitle_Acs As System.Windows.Forms.GroupBox
    Friend WithEvents ctlSize As UCtlSizeSetting
    Friend WithEvents chkSetting_Acs As System.Windows.Forms.CheckBox
    'UserControl は Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'UserControl はコンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grpTitle_Acs = New System.Windows.Forms.GroupBox()
        Me.chkSetting_Acs = New System.Windows.Forms.CheckBox()
        Me.ctlSize = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl.UCtlSizeSetting()
        Me.grpTitle_Acs.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTitle_Acs
        '
        Me.grpTitle_Acs.Controls.Add(Me.chkSetting_Acs)
        Me.grpTitle_Acs.Controls.Add(Me.ctlSize)
        Me.grpTitle_Acs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpTitle_Acs.Location = New System.Drawing.Point(0, 0)
        Me.grpTitle_Acs.Name = "grpTitle_Acs"
        Me.grpTitle_Acs.Size = New System.Drawing.Size(140, 60)
        Me.grpTitle_Acs.TabIndex = 0
        Me.grpTitle_Acs.TabStop = False
        Me.grpTitle_Acs.Text = "枠(&U)"
        '
        'chkSetting_Acs
        '
        Me.chkSetting_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSetting_Acs.Location = New System.Drawing.Point(4, 16)
        Me.chkSetting_Acs.Name = "chkSetting_Acs"
        Me.chkSetting_Acs.Size = New System.Drawing.Size(134, 20)
        Me.chkSetting_Acs.TabIndex = 0
        Me.chkSetting_Acs.Text = "CheckBox1"
        '
        'ctlSize
        '
        Me.ctlSize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctlSize.Location = New System.Drawing.Point(4, 37)
        Me.ctlSize.Name = "ctlSize"
        Me.ctlSize.Size = New System.Drawing.Size(134, 22)
        Me.ctlSize.TabIndex = 1
        Me.ctlSize.UnitText = "inch"
        '
        'UCtlSizeSettingFrame
        '
        Me.Controls.Add(Me.grpTitle_Acs)
        Me.Name = "UCtlSizeSettingFrame"
        Me.Size = New System.Drawing.Size(140, 60)
        Me.grpTitle_Acs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
