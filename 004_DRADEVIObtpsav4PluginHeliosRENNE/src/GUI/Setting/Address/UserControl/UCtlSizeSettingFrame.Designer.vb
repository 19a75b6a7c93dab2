Namespace GUI.Setting.Address.UserControl

    Partial Public Class UCtlSizeSettingFrame
        Inherits System.Windows.Forms.UserControl

#Region " コンポーネント デザイナーで生成されたコード "

        'UserControl はコンポーネントー一覧をクリーンアップするために Dispose をオーバーライドします。
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'コンポーネント デザイナーで必要です。
        Private components As System.ComponentModel.IContainer

        Friend grpTitle_Acs As System.Windows.Forms.GroupBox
        Friend ctlSize As UCtlSizeSetting
        Friend chkSetting_Acs As System.Windows.Forms.CheckBox

        'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
        'コンポーネント デザイナーを使用して変更できます。
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.grpTitle_Acs = New System.Windows.Forms.GroupBox
            Me.chkSetting_Acs = New System.Windows.Forms.CheckBox
            Me.ctlSize = New UCtlSizeSetting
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
            AddHandler Me.chkSetting_Acs.CheckedChanged, AddressOf Me.chkSetting_Acs_CheckedChanged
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
            AddHandler Me.ctlSize.DataChanged, AddressOf Me.ctlSize_DataChanged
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
