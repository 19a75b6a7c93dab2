' Counterpart of plugin 004's FEditServerGroup.Designer.vb (data objects V751 instead of V719).
Namespace GUI.Setting.Authentication.AuthServer
Partial Class FEditServerGroup
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblServerGroupName = New System.Windows.Forms.Label()
        Me.lblServerSelect1 = New System.Windows.Forms.Label()
        Me.lblServerSelect2 = New System.Windows.Forms.Label()
        Me.lblServerGroupConnectSetting = New System.Windows.Forms.Label()
        Me.cmbServerSelect1 = New System.Windows.Forms.ComboBox()
        Me.cmbServerSelect2 = New System.Windows.Forms.ComboBox()
        Me.rdoRoundRobinEnable = New System.Windows.Forms.RadioButton()
        Me.rdoRoundRobinDisable = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.hlpHelp = New System.Windows.Forms.HelpProvider()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.ctlSelectServerReconnecting = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlSelectServerReconnecting()
        Me.txtServerGroupName = New DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText()
        Me.SuspendLayout()
        '
        'lblServerGroupName
        '
        Me.lblServerGroupName.Location = New System.Drawing.Point(12, 9)
        Me.lblServerGroupName.Name = "lblServerGroupName"
        Me.lblServerGroupName.Size = New System.Drawing.Size(161, 28)
        Me.lblServerGroupName.TabIndex = 0
        Me.lblServerGroupName.Text = "サーバーグループ名:"
        Me.lblServerGroupName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblServerSelect1
        '
        Me.lblServerSelect1.Location = New System.Drawing.Point(12, 42)
        Me.lblServerSelect1.Name = "lblServerSelect1"
        Me.lblServerSelect1.Size = New System.Drawing.Size(161, 28)
        Me.lblServerSelect1.TabIndex = 2
        Me.lblServerSelect1.Text = "サーバー登録1:"
        Me.lblServerSelect1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblServerSelect2
        '
        Me.lblServerSelect2.Location = New System.Drawing.Point(12, 76)
        Me.lblServerSelect2.Name = "lblServerSelect2"
        Me.lblServerSelect2.Size = New System.Drawing.Size(161, 28)
        Me.lblServerSelect2.TabIndex = 4
        Me.lblServerSelect2.Text = "サーバー登録2:"
        Me.lblServerSelect2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblServerGroupConnectSetting
        '
        Me.lblServerGroupConnectSetting.Location = New System.Drawing.Point(12, 112)
        Me.lblServerGroupConnectSetting.Name = "lblServerGroupConnectSetting"
        Me.lblServerGroupConnectSetting.Size = New System.Drawing.Size(161, 28)
        Me.lblServerGroupConnectSetting.TabIndex = 6
        Me.lblServerGroupConnectSetting.Text = "サーバーグループ内接続方式:"
        Me.lblServerGroupConnectSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbServerSelect1
        '
        Me.cmbServerSelect1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerSelect1.Location = New System.Drawing.Point(214, 49)
        Me.cmbServerSelect1.Name = "cmbServerSelect1"
        Me.cmbServerSelect1.Size = New System.Drawing.Size(79, 21)
        Me.cmbServerSelect1.TabIndex = 3
        '
        'cmbServerSelect2
        '
        Me.cmbServerSelect2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerSelect2.Location = New System.Drawing.Point(214, 83)
        Me.cmbServerSelect2.Name = "cmbServerSelect2"
        Me.cmbServerSelect2.Size = New System.Drawing.Size(79, 21)
        Me.cmbServerSelect2.TabIndex = 5
        '
        'rdoRoundRobinEnable
        '
        Me.rdoRoundRobinEnable.Location = New System.Drawing.Point(214, 115)
        Me.rdoRoundRobinEnable.Name = "rdoRoundRobinEnable"
        Me.rdoRoundRobinEnable.Size = New System.Drawing.Size(216, 25)
        Me.rdoRoundRobinEnable.TabIndex = 7
        Me.rdoRoundRobinEnable.Text = "ラウンドロビン接続有効"
        '
        'rdoRoundRobinDisable
        '
        Me.rdoRoundRobinDisable.Location = New System.Drawing.Point(213, 143)
        Me.rdoRoundRobinDisable.Name = "rdoRoundRobinDisable"
        Me.rdoRoundRobinDisable.Size = New System.Drawing.Size(216, 25)
        Me.rdoRoundRobinDisable.TabIndex = 8
        Me.rdoRoundRobinDisable.Text = "ラウンドロビン接続無効"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(230, 281)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 28)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(106, 282)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(116, 30)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "必須:*"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(344, 281)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 28)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 282)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(88, 30)
        Me.lnkHelp.TabIndex = 25
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlSelectServerReconnecting
        '
        Me.ctlSelectServerReconnecting.Location = New System.Drawing.Point(8, 178)
        Me.ctlSelectServerReconnecting.Name = "ctlSelectServerReconnecting"
        Me.ctlSelectServerReconnecting.Size = New System.Drawing.Size(455, 97)
        Me.ctlSelectServerReconnecting.TabIndex = 11
        Me.ctlSelectServerReconnecting.TitleText = "認証サーバー再接続設定:"
        '
        'txtServerGroupName
        '
        Me.txtServerGroupName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtServerGroupName.Location = New System.Drawing.Point(214, 16)
        Me.txtServerGroupName.MaxLength = 32767
        Me.txtServerGroupName.Name = "txtServerGroupName"
        Me.txtServerGroupName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtServerGroupName.Size = New System.Drawing.Size(238, 22)
        Me.txtServerGroupName.SupplementText = "Label1"
        Me.txtServerGroupName.TabIndex = 1
        Me.txtServerGroupName.TextReadOnly = False
        '
        'FEditServerGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 321)
        Me.Controls.Add(Me.ctlSelectServerReconnecting)
        Me.Controls.Add(Me.txtServerGroupName)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rdoRoundRobinDisable)
        Me.Controls.Add(Me.rdoRoundRobinEnable)
        Me.Controls.Add(Me.cmbServerSelect2)
        Me.Controls.Add(Me.cmbServerSelect1)
        Me.Controls.Add(Me.lblServerGroupConnectSetting)
        Me.Controls.Add(Me.lblServerSelect2)
        Me.Controls.Add(Me.lblServerSelect1)
        Me.Controls.Add(Me.lblServerGroupName)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.lblNecessary)
        Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_ServerGroupSet.html")
        Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.hlpHelp.HelpNamespace = ""
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FEditServerGroup"
        Me.hlpHelp.SetShowHelp(Me, True)
        Me.Text = "サーバーグループ一覧 - No."
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hlpHelp As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblServerGroupName As System.Windows.Forms.Label
    Friend WithEvents lblServerSelect1 As System.Windows.Forms.Label
    Friend WithEvents lblServerSelect2 As System.Windows.Forms.Label
    Friend WithEvents lblServerGroupConnectSetting As System.Windows.Forms.Label
    Friend WithEvents cmbServerSelect1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbServerSelect2 As System.Windows.Forms.ComboBox
    Friend WithEvents rdoRoundRobinEnable As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRoundRobinDisable As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtServerGroupName As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents ctlSelectServerReconnecting As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AuthSetting.UserControl.UCtlSelectServerReconnecting
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents ttlToolTip As System.Windows.Forms.ToolTip
End Class
End Namespace
