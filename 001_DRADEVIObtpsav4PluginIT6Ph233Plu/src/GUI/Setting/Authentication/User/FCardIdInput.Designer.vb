Namespace GUI.Setting.Authentication.User
Partial Class FCardIdInput
    Inherits Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lblCardType = New System.Windows.Forms.Label()
        Me.lblCardId = New System.Windows.Forms.Label()
        Me.txtCardId = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cmbCardType = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "AdminToolHelp.chm"
        '
        'lblCardType
        '
        Me.lblCardType.Location = New System.Drawing.Point(11, 25)
        Me.lblCardType.Name = "lblCardType"
        Me.lblCardType.Size = New System.Drawing.Size(135, 30)
        Me.lblCardType.TabIndex = 0
        Me.lblCardType.Text = "カードタイプ:"
        '
        'lblCardId
        '
        Me.lblCardId.Location = New System.Drawing.Point(12, 66)
        Me.lblCardId.Name = "lblCardId"
        Me.lblCardId.Size = New System.Drawing.Size(135, 30)
        Me.lblCardId.TabIndex = 3
        Me.lblCardId.Text = "カードID:"
        '
        'txtCardId
        '
        Me.txtCardId.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCardId.Location = New System.Drawing.Point(158, 66)
        Me.txtCardId.MaxLength = 24
        Me.txtCardId.Name = "txtCardId"
        Me.txtCardId.Size = New System.Drawing.Size(222, 19)
        Me.txtCardId.TabIndex = 4
        Me.txtCardId.Text = "1234567812345678"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(158, 168)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(272, 168)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'cmbCardType
        '
        Me.cmbCardType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardType.FormattingEnabled = True
        Me.cmbCardType.Location = New System.Drawing.Point(158, 25)
        Me.cmbCardType.Name = "cmbCardType"
        Me.cmbCardType.Size = New System.Drawing.Size(222, 20)
        Me.cmbCardType.TabIndex = 8
        '
        'FCardIdInput
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(392, 206)
        Me.Controls.Add(Me.cmbCardType)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtCardId)
        Me.Controls.Add(Me.lblCardId)
        Me.Controls.Add(Me.lblCardType)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceSetLimit.html")
        Me.Name = "FCardIdInput"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "CardIdInput"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblCardType As Label
    Friend WithEvents lblCardId As Label
    Friend WithEvents txtCardId As TextBox
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents cmbCardType As ComboBox
    Friend WithEvents HelpProvider1 As HelpProvider
End Class
End Namespace
