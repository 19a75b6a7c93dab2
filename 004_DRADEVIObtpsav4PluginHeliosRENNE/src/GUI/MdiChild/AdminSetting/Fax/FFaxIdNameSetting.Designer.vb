' Counterpart of plugin 001's FFaxIdNameSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Fax
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FFaxIdNameSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents txtName As UserComponent.PsaInputText
    Friend WithEvents lblText_Acs As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.lblText_Acs = New System.Windows.Forms.Label
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Me.lblNumber = New System.Windows.Forms.Label
        Me.lblNo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 292)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(112, 32)
        Me.lnkHelp.TabIndex = 10
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(124, 288)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(112, 32)
        Me.lblNecessary.TabIndex = 11
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 288)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(356, 288)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'pnlButtons
        '
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 278)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
        Me.pnlButtons.TabIndex = 12
        '
        'lblText_Acs
        '
        Me.lblText_Acs.Location = New System.Drawing.Point(28, 80)
        Me.lblText_Acs.Name = "lblText_Acs"
        Me.lblText_Acs.Size = New System.Drawing.Size(144, 32)
        Me.lblText_Acs.TabIndex = 2
        Me.lblText_Acs.Text = "発信元名"
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(176, 80)
        Me.txtName.MaxLength = 32767
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(248, 20)
        Me.txtName.SupplementText = "Label1"
        Me.txtName.TabIndex = 3
        Me.txtName.TextReadOnly = False
        '
        'lblNumber
        '
        Me.lblNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumber.Location = New System.Drawing.Point(176, 52)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(100, 20)
        Me.lblNumber.TabIndex = 14
        Me.lblNumber.Text = "1"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(28, 52)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(144, 20)
        Me.lblNo.TabIndex = 13
        Me.lblNo.Text = "No."
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FFaxIdNameSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 326)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblText_Acs)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminFAX.html")
        Me.Name = "FFaxIdNameSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "発信元名編集"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
