Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlSelectSendGroup
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not Me.components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents rdoFaxGroup_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoScanGroup_Acs As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rdoFaxGroup_Acs = New System.Windows.Forms.RadioButton
        Me.rdoScanGroup_Acs = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'rdoFaxGroup_Acs
        '
        Me.rdoFaxGroup_Acs.Location = New System.Drawing.Point(0, 26)
        Me.rdoFaxGroup_Acs.Name = "rdoFaxGroup_Acs"
        Me.rdoFaxGroup_Acs.Size = New System.Drawing.Size(348, 26)
        Me.rdoFaxGroup_Acs.TabIndex = 4
        Me.rdoFaxGroup_Acs.Text = "ファクス"
        '
        'rdoScanGroup_Acs
        '
        Me.rdoScanGroup_Acs.Checked = True
        Me.rdoScanGroup_Acs.Location = New System.Drawing.Point(0, 0)
        Me.rdoScanGroup_Acs.Name = "rdoScanGroup_Acs"
        Me.rdoScanGroup_Acs.Size = New System.Drawing.Size(348, 26)
        Me.rdoScanGroup_Acs.TabIndex = 3
        Me.rdoScanGroup_Acs.TabStop = True
        Me.rdoScanGroup_Acs.Text = "スキャナ"
        '
        'UCtlSelectSendGroup
        '
        Me.Controls.Add(Me.rdoFaxGroup_Acs)
        Me.Controls.Add(Me.rdoScanGroup_Acs)
        Me.Name = "UCtlSelectSendGroup"
        Me.Size = New System.Drawing.Size(200, 56)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
