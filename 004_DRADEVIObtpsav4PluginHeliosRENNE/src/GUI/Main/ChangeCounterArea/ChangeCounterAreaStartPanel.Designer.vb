Namespace GUI.Main.ChangeCounterArea
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeCounterAreaStartPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.components = New System.ComponentModel.Container()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(16, 18)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(540, 284)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "カウンタ領域変更ウィザードを開始します"
        '
        'ChangeCounterAreaStartPanel
        '
        Me.Controls.Add(Me.lblDescription)
        Me.Name = "ChangeCounterAreaStartPanel"
        Me.Size = New System.Drawing.Size(594, 319)
        Me.ResumeLayout(False)

    End Sub

    Friend lblDescription As System.Windows.Forms.Label
    Friend ToolTip1 As System.Windows.Forms.ToolTip

End Class
End Namespace
