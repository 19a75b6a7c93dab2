Namespace GUI.Setting.Authentication.AuthServer
Partial Class FSelectMode
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.ttpServerType = New System.Windows.Forms.ToolTip(Me.components)
        Me.hlpServerType = New System.Windows.Forms.HelpProvider()
        Me.rdoLdap = New System.Windows.Forms.RadioButton()
        Me.rdoSmb2 = New System.Windows.Forms.RadioButton()
        Me.rdoSmb = New System.Windows.Forms.RadioButton()
        Me.rdoAD = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(161, 169)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        AddHandler Me.btnOK.Click, AddressOf Me.btnOK_Click
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(277, 169)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "キャンセル"
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 171)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(88, 28)
        Me.lnkHelp.TabIndex = 8
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        AddHandler Me.lnkHelp.LinkClicked, AddressOf Me.lnkHelp_LinkClicked
        '
        'rdoLdap
        '
        Me.rdoLdap.Location = New System.Drawing.Point(39, 84)
        Me.rdoLdap.Name = "rdoLdap"
        Me.rdoLdap.Size = New System.Drawing.Size(334, 23)
        Me.rdoLdap.TabIndex = 5
        Me.rdoLdap.Text = "LDAP"
        '
        'rdoSmb2
        '
        Me.rdoSmb2.Location = New System.Drawing.Point(39, 60)
        Me.rdoSmb2.Name = "rdoSmb2"
        Me.rdoSmb2.Size = New System.Drawing.Size(334, 23)
        Me.rdoSmb2.TabIndex = 2
        Me.rdoSmb2.Text = "NTLMv2"
        '
        'rdoSmb
        '
        Me.rdoSmb.Location = New System.Drawing.Point(39, 36)
        Me.rdoSmb.Name = "rdoSmb"
        Me.rdoSmb.Size = New System.Drawing.Size(334, 23)
        Me.rdoSmb.TabIndex = 1
        Me.rdoSmb.Text = "SMB(NTLMv1)"
        '
        'rdoAD
        '
        Me.rdoAD.Location = New System.Drawing.Point(39, 12)
        Me.rdoAD.Name = "rdoAD"
        Me.rdoAD.Size = New System.Drawing.Size(334, 23)
        Me.rdoAD.TabIndex = 0
        Me.rdoAD.Text = "Active Directory"
        '
        'FSelectMode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(394, 208)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.rdoLdap)
        Me.Controls.Add(Me.rdoSmb2)
        Me.Controls.Add(Me.rdoSmb)
        Me.Controls.Add(Me.rdoAD)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.hlpServerType.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#authServer")
        Me.hlpServerType.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.hlpServerType.HelpNamespace = ""
        Me.Name = "FSelectMode"
        Me.hlpServerType.SetShowHelp(Me, True)
        Me.Text = "サーバタイプの選択"
        AddHandler Me.KeyDown, AddressOf Me.FSelectMode_KeyDown
        Me.ResumeLayout(False)

    End Sub

#End Region
    '↓↓↓デザイナーの都合上再宣言が必要↓↓↓
    Friend btnOK As System.Windows.Forms.Button
    Friend btnCancel As System.Windows.Forms.Button
    Friend lnkHelp As System.Windows.Forms.LinkLabel
    Friend ttpServerType As System.Windows.Forms.ToolTip
    Friend rdoLdap As System.Windows.Forms.RadioButton
    Friend rdoSmb2 As System.Windows.Forms.RadioButton
    Friend rdoSmb As System.Windows.Forms.RadioButton
    Friend rdoAD As System.Windows.Forms.RadioButton
    Friend hlpServerType As System.Windows.Forms.HelpProvider
    '↑↑↑デザイナーの都合上再宣言が必要↑↑↑

End Class
End Namespace
