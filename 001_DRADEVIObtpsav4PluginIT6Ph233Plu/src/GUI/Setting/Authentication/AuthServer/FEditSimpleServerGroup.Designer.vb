' Counterpart of plugin 004's FEditSimpleServerGroup.Designer.vb (data objects V751 instead of V719).
Namespace GUI.Setting.Authentication.AuthServer
Partial Class FEditSimpleServerGroup
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbServerSelect1 = New System.Windows.Forms.ComboBox()
        Me.cmbServerSelect2 = New System.Windows.Forms.ComboBox()
        Me.rdoRoundRobinEnable = New System.Windows.Forms.RadioButton()
        Me.rdoRoundRobinDisable = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblServerGroupName = New System.Windows.Forms.Label()
        Me.lblServerSelect1 = New System.Windows.Forms.Label()
        Me.lblServerSelect2 = New System.Windows.Forms.Label()
        Me.lblSynchronizedServer = New System.Windows.Forms.Label()
        Me.cmbSynchronizedServer = New System.Windows.Forms.ComboBox()
        Me.lblServerGroupConnectSetting = New System.Windows.Forms.Label()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.hlpHelp = New System.Windows.Forms.HelpProvider()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.txtServerGroupName = New GUI.UserComponent.PsaInputText()
        Me.ctlSelectServerReconnecting = New GUI.MdiChild.AuthSetting.UserControl.UCtlSelectServerReconnecting()
        Me.SuspendLayout()
        '
        'cmbServerSelect1
        '
        Me.cmbServerSelect1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerSelect1.Location = New System.Drawing.Point(231, 61)
        Me.cmbServerSelect1.Name = "cmbServerSelect1"
        Me.cmbServerSelect1.Size = New System.Drawing.Size(200, 21)
        Me.cmbServerSelect1.TabIndex = 3
        '
        'cmbServerSelect2
        '
        Me.cmbServerSelect2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerSelect2.Location = New System.Drawing.Point(231, 106)
        Me.cmbServerSelect2.Name = "cmbServerSelect2"
        Me.cmbServerSelect2.Size = New System.Drawing.Size(200, 21)
        Me.cmbServerSelect2.TabIndex = 5
        '
        'rdoRoundRobinEnable
        '
        Me.rdoRoundRobinEnable.Location = New System.Drawing.Point(230, 189)
        Me.rdoRoundRobinEnable.Name = "rdoRoundRobinEnable"
        Me.rdoRoundRobinEnable.Size = New System.Drawing.Size(314, 25)
        Me.rdoRoundRobinEnable.TabIndex = 11
        Me.rdoRoundRobinEnable.Text = "ラウンドロビン接続有効"
        '
        'rdoRoundRobinDisable
        '
        Me.rdoRoundRobinDisable.Location = New System.Drawing.Point(230, 220)
        Me.rdoRoundRobinDisable.Name = "rdoRoundRobinDisable"
        Me.rdoRoundRobinDisable.Size = New System.Drawing.Size(314, 25)
        Me.rdoRoundRobinDisable.TabIndex = 12
        Me.rdoRoundRobinDisable.Text = "ラウンドロビン接続無効" & vbTab
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.Location = New System.Drawing.Point(350, 358)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 28)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.Location = New System.Drawing.Point(464, 358)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 28)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'lblServerGroupName
        '
        Me.lblServerGroupName.Location = New System.Drawing.Point(28, 17)
        Me.lblServerGroupName.Name = "lblServerGroupName"
        Me.lblServerGroupName.Size = New System.Drawing.Size(196, 28)
        Me.lblServerGroupName.TabIndex = 0
        Me.lblServerGroupName.Text = "サーバーグループ名"
        '
        'lblServerSelect1
        '
        Me.lblServerSelect1.Location = New System.Drawing.Point(29, 61)
        Me.lblServerSelect1.Name = "lblServerSelect1"
        Me.lblServerSelect1.Size = New System.Drawing.Size(196, 28)
        Me.lblServerSelect1.TabIndex = 2
        Me.lblServerSelect1.Text = "サーバー登録1"
        '
        'lblServerSelect2
        '
        Me.lblServerSelect2.Location = New System.Drawing.Point(29, 106)
        Me.lblServerSelect2.Name = "lblServerSelect2"
        Me.lblServerSelect2.Size = New System.Drawing.Size(196, 28)
        Me.lblServerSelect2.TabIndex = 4
        Me.lblServerSelect2.Text = "サーバー登録2" & vbTab
        '
        'lblSynchronizedServer
        '
        Me.lblSynchronizedServer.Location = New System.Drawing.Point(29, 150)
        Me.lblSynchronizedServer.Name = "lblSynchronizedServer"
        Me.lblSynchronizedServer.Size = New System.Drawing.Size(196, 28)
        Me.lblSynchronizedServer.TabIndex = 6
        Me.lblSynchronizedServer.Text = "連動する外部サーバー"
        '
        'cmbSynchronizedServer
        '
        Me.cmbSynchronizedServer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSynchronizedServer.Location = New System.Drawing.Point(231, 150)
        Me.cmbSynchronizedServer.Name = "cmbSynchronizedServer"
        Me.cmbSynchronizedServer.Size = New System.Drawing.Size(200, 21)
        Me.cmbSynchronizedServer.TabIndex = 7
        '
        'lblServerGroupConnectSetting
        '
        Me.lblServerGroupConnectSetting.Location = New System.Drawing.Point(28, 195)
        Me.lblServerGroupConnectSetting.Name = "lblServerGroupConnectSetting"
        Me.lblServerGroupConnectSetting.Size = New System.Drawing.Size(196, 28)
        Me.lblServerGroupConnectSetting.TabIndex = 10
        Me.lblServerGroupConnectSetting.Text = "サーバーグループ内接続方式" & vbTab
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(13, 362)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(88, 30)
        Me.lnkHelp.TabIndex = 25
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblNecessary.Location = New System.Drawing.Point(160, 358)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(175, 30)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "必須:*"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtServerGroupName
        '
        Me.txtServerGroupName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtServerGroupName.Location = New System.Drawing.Point(230, 16)
        Me.txtServerGroupName.MaxLength = 32767
        Me.txtServerGroupName.Name = "txtServerGroupName"
        Me.txtServerGroupName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtServerGroupName.Size = New System.Drawing.Size(330, 21)
        Me.txtServerGroupName.SupplementText = "Label1"
        Me.txtServerGroupName.TabIndex = 1
        Me.txtServerGroupName.TextReadOnly = False
        '
        'ctlSelectServerReconnecting
        '
        Me.ctlSelectServerReconnecting.Location = New System.Drawing.Point(26, 252)
        Me.ctlSelectServerReconnecting.Name = "ctlSelectServerReconnecting"
        Me.ctlSelectServerReconnecting.Size = New System.Drawing.Size(503, 97)
        Me.ctlSelectServerReconnecting.TabIndex = 13
        Me.ctlSelectServerReconnecting.TitleText = "認証サーバー再接続設定:"
        '
        'FEditSimpleServerGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 401)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.lblServerGroupConnectSetting)
        Me.Controls.Add(Me.lblSynchronizedServer)
        Me.Controls.Add(Me.cmbSynchronizedServer)
        Me.Controls.Add(Me.lblServerSelect2)
        Me.Controls.Add(Me.lblServerSelect1)
        Me.Controls.Add(Me.txtServerGroupName)
        Me.Controls.Add(Me.lblServerGroupName)
        Me.Controls.Add(Me.ctlSelectServerReconnecting)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rdoRoundRobinDisable)
        Me.Controls.Add(Me.rdoRoundRobinEnable)
        Me.Controls.Add(Me.cmbServerSelect2)
        Me.Controls.Add(Me.cmbServerSelect1)
        Me.Controls.Add(Me.lblNecessary)
        Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_SimpleServerGroupSet.html")
        Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.hlpHelp.HelpNamespace = ""
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FEditSimpleServerGroup"
        Me.hlpHelp.SetShowHelp(Me, True)
        Me.Text = "サーバーグループ編集 - No."
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmbServerSelect1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbServerSelect2 As System.Windows.Forms.ComboBox
    Friend WithEvents rdoRoundRobinEnable As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRoundRobinDisable As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ctlSelectServerReconnecting As GUI.MdiChild.AuthSetting.UserControl.UCtlSelectServerReconnecting
    Friend WithEvents lblServerGroupName As System.Windows.Forms.Label
    Friend WithEvents txtServerGroupName As GUI.UserComponent.PsaInputText
    Friend WithEvents lblServerSelect1 As System.Windows.Forms.Label
    Friend WithEvents lblServerSelect2 As System.Windows.Forms.Label
    Friend WithEvents lblSynchronizedServer As System.Windows.Forms.Label
    Friend WithEvents cmbSynchronizedServer As System.Windows.Forms.ComboBox
    Friend WithEvents lblServerGroupConnectSetting As System.Windows.Forms.Label
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents hlpHelp As System.Windows.Forms.HelpProvider
    Friend WithEvents ttlToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
End Class
End Namespace
