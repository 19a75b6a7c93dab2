' Counterpart of plugin 001's FSmtpDomainFilterSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Network.SmtpSetting
    Partial Class FSmtpDomainFilterSetting
        Inherits System.Windows.Forms.Form

        'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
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
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
        Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
        Friend WithEvents lblNecessary As System.Windows.Forms.Label
        Friend WithEvents btnOK As System.Windows.Forms.Button
        Friend WithEvents btnCancel As System.Windows.Forms.Button
        Friend WithEvents pnlButtons As System.Windows.Forms.Panel
        Friend WithEvents txtDomain As UserComponent.PsaInputText
        Friend WithEvents lblDomain_Acs As System.Windows.Forms.Label
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
            Me.lnkHelp = New System.Windows.Forms.LinkLabel()
            Me.lblNecessary = New System.Windows.Forms.Label()
            Me.btnOK = New System.Windows.Forms.Button()
            Me.btnCancel = New System.Windows.Forms.Button()
            Me.pnlButtons = New System.Windows.Forms.Panel()
            Me.txtDomain = New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
            Me.lblDomain_Acs = New System.Windows.Forms.Label()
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
            Me.lnkHelp.Location = New System.Drawing.Point(8, 288)
            Me.lnkHelp.Name = "lnkHelp"
            Me.lnkHelp.Size = New System.Drawing.Size(120, 32)
            Me.lnkHelp.TabIndex = 5
            Me.lnkHelp.TabStop = True
            Me.lnkHelp.Tag = "02611"
            Me.lnkHelp.Text = "ヘルプ(F1)"
            Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lblNecessary
            '
            Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblNecessary.Location = New System.Drawing.Point(132, 288)
            Me.lblNecessary.Name = "lblNecessary"
            Me.lblNecessary.Size = New System.Drawing.Size(100, 28)
            Me.lblNecessary.TabIndex = 6
            Me.lblNecessary.Tag = "40689"
            Me.lblNecessary.Text = "必須:*"
            Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'btnOK
            '
            Me.btnOK.Location = New System.Drawing.Point(240, 292)
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Size = New System.Drawing.Size(108, 26)
            Me.btnOK.TabIndex = 3
            Me.btnOK.Tag = "02274"
            Me.btnOK.Text = "OK"
            '
            'btnCancel
            '
            Me.btnCancel.Location = New System.Drawing.Point(356, 292)
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Size = New System.Drawing.Size(108, 26)
            Me.btnCancel.TabIndex = 4
            Me.btnCancel.Tag = "02124"
            Me.btnCancel.Text = "キャンセル"
            '
            'pnlButtons
            '
            Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.pnlButtons.Location = New System.Drawing.Point(0, 278)
            Me.pnlButtons.Name = "pnlButtons"
            Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
            Me.pnlButtons.TabIndex = 7
            '
            'txtDomain
            '
            Me.txtDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtDomain.Location = New System.Drawing.Point(176, 68)
            Me.txtDomain.MaxLength = 32767
            Me.txtDomain.Name = "txtDomain"
            Me.txtDomain.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtDomain.Size = New System.Drawing.Size(284, 20)
            Me.txtDomain.SupplementText = "Label1"
            Me.txtDomain.TabIndex = 2
            '
            'lblDomain_Acs
            '
            Me.lblDomain_Acs.Location = New System.Drawing.Point(28, 68)
            Me.lblDomain_Acs.Name = "lblDomain_Acs"
            Me.lblDomain_Acs.Size = New System.Drawing.Size(144, 20)
            Me.lblDomain_Acs.TabIndex = 1
            Me.lblDomain_Acs.Text = "ドメイン名:"
            Me.lblDomain_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'FSmtpDomainFilterSetting
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
            Me.ClientSize = New System.Drawing.Size(472, 326)
            Me.Controls.Add(Me.txtDomain)
            Me.Controls.Add(Me.lblDomain_Acs)
            Me.Controls.Add(Me.lnkHelp)
            Me.Controls.Add(Me.btnCancel)
            Me.Controls.Add(Me.btnOK)
            Me.Controls.Add(Me.lblNecessary)
            Me.Controls.Add(Me.pnlButtons)
            Me.HelpProvider1.SetHelpKeyword(Me, "")
            Me.Name = "FSmtpDomainFilterSetting"
            Me.HelpProvider1.SetShowHelp(Me, False)
            Me.Text = "メール受信SMTP - 許可ドメインフィルター設定"
            AddHandler Me.Load, AddressOf Me.FSmtpDomainFilterSetting_Load
            AddHandler Me.KeyDown, AddressOf Me.FSmtpDomainFilterSetting_KeyDown
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
