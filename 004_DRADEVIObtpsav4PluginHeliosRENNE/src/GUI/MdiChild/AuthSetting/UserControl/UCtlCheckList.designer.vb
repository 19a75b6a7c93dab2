' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.MdiChild.AuthSetting.UserControl
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class UCtlCheckList
        Inherits System.Windows.Forms.UserControl

        'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップ
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.clbList = New System.Windows.Forms.CheckedListBox()
            Me.SuspendLayout()
            '
            'clbList
            '
            Me.clbList.CheckOnClick = True
            Me.clbList.Dock = System.Windows.Forms.DockStyle.Fill
            Me.clbList.Items.AddRange(New Object() {"カラー印字許可", "モノクロ印字許可"})
            Me.clbList.Location = New System.Drawing.Point(0, 0)
            Me.clbList.Name = "clbList"
            Me.clbList.Size = New System.Drawing.Size(150, 144)
            Me.clbList.TabIndex = 1
            '
            'UCtlCheckList
            '
            Me.Controls.Add(Me.clbList)
            Me.Name = "UCtlCheckList"
            Me.ResumeLayout(False)

        End Sub
        Friend clbList As System.Windows.Forms.CheckedListBox

    End Class
End Namespace
