' Counterpart of plugin 001's FNameSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Template
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FNameSetting
    Inherits System.Windows.Forms.Form

    'フォーム がコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblQueryString_Acs As System.Windows.Forms.Label
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents txtTemplateName As System.Windows.Forms.TextBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtTemplateName = New System.Windows.Forms.TextBox()
        Me.lblQueryString_Acs = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtTemplateName
        '
        Me.txtTemplateName.Location = New System.Drawing.Point(16, 60)
        Me.txtTemplateName.MaxLength = 64
        Me.txtTemplateName.Name = "txtTemplateName"
        Me.txtTemplateName.Size = New System.Drawing.Size(360, 19)
        Me.txtTemplateName.TabIndex = 6
        '
        'lblQueryString_Acs
        '
        Me.lblQueryString_Acs.Location = New System.Drawing.Point(16, 28)
        Me.lblQueryString_Acs.Name = "lblQueryString_Acs"
        Me.lblQueryString_Acs.Size = New System.Drawing.Size(360, 28)
        Me.lblQueryString_Acs.TabIndex = 5
        Me.lblQueryString_Acs.Tag = "20191"
        Me.lblQueryString_Acs.Text = "テンプレート名"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(148, 108)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Tag = "02020"
        Me.btnOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.btnOK, "40030")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(268, 108)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Tag = "02013"
        Me.btnCancel.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.btnCancel, "40082")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(16, 112)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 9
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(197, 9)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(183, 19)
        Me.lblNecessary.TabIndex = 16
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*:必須"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FNameSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(392, 146)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.txtTemplateName)
        Me.Controls.Add(Me.lblQueryString_Acs)
        Me.HelpProvider1.SetHelpKeyword(Me, "data/PSDA_1deviceAdminNetIPFilter.html#TempName")
        Me.Name = "FNameSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FNameSetting"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
