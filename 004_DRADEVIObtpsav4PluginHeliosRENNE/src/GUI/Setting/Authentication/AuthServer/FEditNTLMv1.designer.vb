' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Authentication.AuthServer
    Partial Class FEditNTLMv1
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
            Me.pnlMain = New System.Windows.Forms.Panel()
            Me.grpInfo = New System.Windows.Forms.GroupBox()
            Me.txtDomain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
            Me.lblDomain_Acs = New System.Windows.Forms.Label()
            Me.hlpHelp = New System.Windows.Forms.HelpProvider()
            Me.pnlButtons = New System.Windows.Forms.Panel()
            Me.lblNecessary = New System.Windows.Forms.Label()
            Me.btnOK = New System.Windows.Forms.Button()
            Me.lnkHelp = New System.Windows.Forms.LinkLabel()
            Me.btnCancel = New System.Windows.Forms.Button()
            Me.ttlToolTip = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlMain.SuspendLayout()
            Me.grpInfo.SuspendLayout()
            Me.pnlButtons.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlMain
            '
            Me.pnlMain.Controls.Add(Me.grpInfo)
            Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlMain.Location = New System.Drawing.Point(0, 0)
            Me.pnlMain.Name = "pnlMain"
            Me.pnlMain.Size = New System.Drawing.Size(472, 285)
            Me.pnlMain.TabIndex = 0
            '
            'grpInfo
            '
            Me.grpInfo.Controls.Add(Me.txtDomain)
            Me.grpInfo.Controls.Add(Me.lblDomain_Acs)
            Me.grpInfo.Location = New System.Drawing.Point(12, 20)
            Me.grpInfo.Name = "grpInfo"
            Me.grpInfo.Size = New System.Drawing.Size(448, 192)
            Me.grpInfo.TabIndex = 4
            Me.grpInfo.TabStop = False
            Me.grpInfo.Text = "SMB(NTLMv1)設定"
            '
            'txtDomain
            '
            Me.txtDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtDomain.Location = New System.Drawing.Point(156, 32)
            Me.txtDomain.MaxLength = 32767
            Me.txtDomain.Name = "txtDomain"
            Me.txtDomain.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.txtDomain.Size = New System.Drawing.Size(284, 20)
            Me.txtDomain.SupplementText = "Label1"
            Me.txtDomain.TabIndex = 1
            Me.txtDomain.TextReadOnly = False
            '
            'lblDomain_Acs
            '
            Me.lblDomain_Acs.Location = New System.Drawing.Point(10, 32)
            Me.lblDomain_Acs.Name = "lblDomain_Acs"
            Me.lblDomain_Acs.Size = New System.Drawing.Size(142, 20)
            Me.lblDomain_Acs.TabIndex = 0
            Me.lblDomain_Acs.Text = "ドメイン名:"
            Me.lblDomain_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'pnlButtons
            '
            Me.pnlButtons.Controls.Add(Me.lblNecessary)
            Me.pnlButtons.Controls.Add(Me.btnOK)
            Me.pnlButtons.Controls.Add(Me.lnkHelp)
            Me.pnlButtons.Controls.Add(Me.btnCancel)
            Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.pnlButtons.Location = New System.Drawing.Point(0, 285)
            Me.pnlButtons.Name = "pnlButtons"
            Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
            Me.pnlButtons.TabIndex = 1
            '
            'lblNecessary
            '
            Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblNecessary.Location = New System.Drawing.Point(108, 12)
            Me.lblNecessary.Name = "lblNecessary"
            Me.lblNecessary.Size = New System.Drawing.Size(116, 28)
            Me.lblNecessary.TabIndex = 3
            Me.lblNecessary.Tag = "40689"
            Me.lblNecessary.Text = "必須:*"
            Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'btnOK
            '
            Me.btnOK.Location = New System.Drawing.Point(236, 12)
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Size = New System.Drawing.Size(108, 26)
            Me.btnOK.TabIndex = 0
            Me.btnOK.Tag = "02274"
            Me.btnOK.Text = "OK"
            '
            'lnkHelp
            '
            Me.lnkHelp.Anchor = System.Windows.Forms.AnchorStyles.None
            Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
            Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.lnkHelp.Location = New System.Drawing.Point(12, 12)
            Me.lnkHelp.Name = "lnkHelp"
            Me.lnkHelp.Size = New System.Drawing.Size(88, 28)
            Me.lnkHelp.TabIndex = 2
            Me.lnkHelp.TabStop = True
            Me.lnkHelp.Tag = "02611"
            Me.lnkHelp.Text = "ヘルプ(F1)"
            Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'btnCancel
            '
            Me.btnCancel.Location = New System.Drawing.Point(352, 12)
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Size = New System.Drawing.Size(108, 26)
            Me.btnCancel.TabIndex = 1
            Me.btnCancel.Tag = "02124"
            Me.btnCancel.Text = "キャンセル"
            '
            'FEditNTLMv1
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
            Me.ClientSize = New System.Drawing.Size(472, 333)
            Me.Controls.Add(Me.pnlMain)
            Me.Controls.Add(Me.pnlButtons)
            Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#SMB")
            Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
            Me.hlpHelp.HelpNamespace = ""
            Me.Name = "FEditNTLMv1"
            Me.hlpHelp.SetShowHelp(Me, True)
            Me.Text = "FEditNTLMv1"
            Me.pnlMain.ResumeLayout(False)
            Me.grpInfo.ResumeLayout(False)
            Me.pnlButtons.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents pnlMain As System.Windows.Forms.Panel
        Friend WithEvents hlpHelp As System.Windows.Forms.HelpProvider
        Friend WithEvents pnlButtons As System.Windows.Forms.Panel
        Friend WithEvents lblNecessary As System.Windows.Forms.Label
        Friend WithEvents btnOK As System.Windows.Forms.Button
        Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
        Friend WithEvents btnCancel As System.Windows.Forms.Button
        Friend WithEvents ttlToolTip As System.Windows.Forms.ToolTip
        Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
        Friend WithEvents txtDomain As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
        Friend WithEvents lblDomain_Acs As System.Windows.Forms.Label
    End Class
End Namespace
