' Counterpart of plugin 004's control of the same name, on V751 data objects.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminTimeSetting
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
        Me.lblSep = New System.Windows.Forms.Label()
        Me.cmbHour = New System.Windows.Forms.ComboBox()
        Me.cmbMunites = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lblSep
        '
        Me.lblSep.Location = New System.Drawing.Point(48, 4)
        Me.lblSep.Name = "lblSep"
        Me.lblSep.Size = New System.Drawing.Size(8, 16)
        Me.lblSep.TabIndex = 1
        Me.lblSep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHour
        '
        Me.cmbHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHour.Location = New System.Drawing.Point(0, 0)
        Me.cmbHour.Name = "cmbHour"
        Me.cmbHour.Size = New System.Drawing.Size(44, 20)
        Me.cmbHour.TabIndex = 0
        '
        'cmbMunites
        '
        Me.cmbMunites.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMunites.Location = New System.Drawing.Point(60, 0)
        Me.cmbMunites.Name = "cmbMunites"
        Me.cmbMunites.Size = New System.Drawing.Size(44, 20)
        Me.cmbMunites.TabIndex = 2
        '
        'UCtlAdminTimeSetting
        '
        Me.Controls.Add(Me.cmbMunites)
        Me.Controls.Add(Me.cmbHour)
        Me.Controls.Add(Me.lblSep)
        Me.Name = "UCtlAdminTimeSetting"
        Me.Size = New System.Drawing.Size(104, 20)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSep As System.Windows.Forms.Label
    Friend WithEvents cmbHour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMunites As System.Windows.Forms.ComboBox

End Class
End Namespace
