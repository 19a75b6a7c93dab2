' Counterpart of plugin 004's UCtlAccountStop (data objects V751 instead of V719).
Namespace GUI.MdiChild.AuthSetting.UserControl
Partial Class UCtlAccountStop
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend chkEdit_Acs As System.Windows.Forms.CheckBox
    Friend chkData_Acs As System.Windows.Forms.CheckBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkData_Acs = New System.Windows.Forms.CheckBox()
        Me.chkEdit_Acs = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(18, 37)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(464, 20)
        Me.chkData_Acs.TabIndex = 0
        Me.chkData_Acs.Text = "利用を一時停止する"
        AddHandler Me.chkData_Acs.CheckedChanged, AddressOf Me.chkData_Acs_CheckedChanged
        '
        'chkEdit_Acs
        '
        Me.chkEdit_Acs.AutoSize = True
        Me.chkEdit_Acs.Location = New System.Drawing.Point(18, 15)
        Me.chkEdit_Acs.Name = "chkEdit_Acs"
        Me.chkEdit_Acs.Size = New System.Drawing.Size(67, 16)
        Me.chkEdit_Acs.TabIndex = 1
        Me.chkEdit_Acs.Text = "編集する"
        Me.chkEdit_Acs.UseVisualStyleBackColor = True
        AddHandler Me.chkEdit_Acs.CheckedChanged, AddressOf Me.chkEdit_Acs_CheckedChanged
        '
        'UCtlAccountStop
        '
        Me.Controls.Add(Me.chkEdit_Acs)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Name = "UCtlAccountStop"
        Me.Size = New System.Drawing.Size(496, 204)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
