Namespace GUI.Setting.Authentication.User.Template
Partial Class FList
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.lstAuthTemplate = New System.Windows.Forms.ListView()
        Me.lblExplain = New System.Windows.Forms.Label()
        Me.hlpSelectAuthMode = New System.Windows.Forms.HelpProvider()
        Me.ttlSelectAuthMode = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.rdoUseDefault = New System.Windows.Forms.RadioButton()
        Me.rdoUseTemplate = New System.Windows.Forms.RadioButton()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstAuthTemplate
        '
        Me.lstAuthTemplate.Location = New System.Drawing.Point(8, 91)
        Me.lstAuthTemplate.Name = "lstAuthTemplate"
        Me.lstAuthTemplate.Size = New System.Drawing.Size(576, 297)
        Me.lstAuthTemplate.TabIndex = 21
        Me.lstAuthTemplate.UseCompatibleStateImageBehavior = False
        '
        'lblExplain
        '
        Me.lblExplain.Location = New System.Drawing.Point(8, 3)
        Me.lblExplain.Name = "lblExplain"
        Me.lblExplain.Size = New System.Drawing.Size(572, 25)
        Me.lblExplain.TabIndex = 25
        Me.lblExplain.Text = "部門のテンプレートを選択して下さい"
        '
        'hlpSelectAuthMode
        '
        Me.hlpSelectAuthMode.HelpNamespace = "AdminToolHelp.chm"
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 366)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(592, 47)
        Me.pnlButtons.TabIndex = 27
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(11, 12)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 19)
        Me.lnkHelp.TabIndex = 29
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 25)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "キャンセル"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(358, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 25)
        Me.btnOK.TabIndex = 27
        Me.btnOK.Text = "OK"
        '
        'rdoUseDefault
        '
        Me.rdoUseDefault.Checked = True
        Me.rdoUseDefault.Location = New System.Drawing.Point(8, 33)
        Me.rdoUseDefault.Name = "rdoUseDefault"
        Me.rdoUseDefault.Size = New System.Drawing.Size(572, 23)
        Me.rdoUseDefault.TabIndex = 1
        Me.rdoUseDefault.TabStop = True
        Me.rdoUseDefault.Text = "テンプレートを使わない"
        Me.rdoUseDefault.UseVisualStyleBackColor = True
        '
        'rdoUseTemplate
        '
        Me.rdoUseTemplate.Location = New System.Drawing.Point(8, 62)
        Me.rdoUseTemplate.Name = "rdoUseTemplate"
        Me.rdoUseTemplate.Size = New System.Drawing.Size(572, 24)
        Me.rdoUseTemplate.TabIndex = 0
        Me.rdoUseTemplate.Text = "テンプレートを使う"
        Me.rdoUseTemplate.UseVisualStyleBackColor = True
        '
        'FList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(592, 413)
        Me.Controls.Add(Me.rdoUseTemplate)
        Me.Controls.Add(Me.rdoUseDefault)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.lstAuthTemplate)
        Me.hlpSelectAuthMode.SetHelpKeyword(Me, "/data/PSDA_Template.html")
        Me.Name = "FList"
        Me.hlpSelectAuthMode.SetShowHelp(Me, True)
        Me.Text = "FList"
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents hlpSelectAuthMode As System.Windows.Forms.HelpProvider
    Friend WithEvents ttlSelectAuthMode As System.Windows.Forms.ToolTip
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rdoUseDefault As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUseTemplate As System.Windows.Forms.RadioButton
    Friend WithEvents lstAuthTemplate As System.Windows.Forms.ListView
End Class
End Namespace
