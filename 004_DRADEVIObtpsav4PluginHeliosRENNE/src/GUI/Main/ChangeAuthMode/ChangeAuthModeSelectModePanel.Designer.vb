Namespace GUI.Main.ChangeAuthMode
Partial Class ChangeAuthModeSelectModePanel
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.lblListView_Acs = New System.Windows.Forms.Label()
        Me.lstAuthTemplate = New System.Windows.Forms.ListView()
        Me.lblAuthMode = New System.Windows.Forms.Label()
        Me.txtAuthModeValue = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpBoxOption = New System.Windows.Forms.GroupBox()
        Me.grpBoxUserHandling = New System.Windows.Forms.GroupBox()
        Me.rdoBoxDelete = New System.Windows.Forms.RadioButton()
        Me.rdoBoxChgPublic = New System.Windows.Forms.RadioButton()
        Me.rdoDeleteUser = New System.Windows.Forms.RadioButton()
        Me.rdoNotDeleteUser = New System.Windows.Forms.RadioButton()
        Me.grpBoxOption.SuspendLayout()
        Me.grpBoxUserHandling.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblListView_Acs
        '
        Me.lblListView_Acs.Location = New System.Drawing.Point(14, 40)
        Me.lblListView_Acs.Name = "lblListView_Acs"
        Me.lblListView_Acs.Size = New System.Drawing.Size(338, 19)
        Me.lblListView_Acs.TabIndex = 2
        Me.lblListView_Acs.Text = "認証モード選択(&L):"
        Me.lblListView_Acs.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lstAuthTemplate
        '
        Me.lstAuthTemplate.Location = New System.Drawing.Point(12, 62)
        Me.lstAuthTemplate.Name = "lstAuthTemplate"
        Me.lstAuthTemplate.Size = New System.Drawing.Size(564, 133)
        Me.lstAuthTemplate.TabIndex = 3
        Me.lstAuthTemplate.UseCompatibleStateImageBehavior = False
        AddHandler Me.lstAuthTemplate.SelectedIndexChanged, AddressOf Me.lstAuthTemplate_SelectedIndexChanged
        '
        'lblAuthMode
        '
        Me.lblAuthMode.Location = New System.Drawing.Point(12, 8)
        Me.lblAuthMode.Name = "lblAuthMode"
        Me.lblAuthMode.Size = New System.Drawing.Size(180, 19)
        Me.lblAuthMode.TabIndex = 4
        Me.lblAuthMode.Text = "現在の認証モード"
        Me.lblAuthMode.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtAuthModeValue
        '
        Me.txtAuthModeValue.Location = New System.Drawing.Point(200, 8)
        Me.txtAuthModeValue.Name = "txtAuthModeValue"
        Me.txtAuthModeValue.ReadOnly = True
        Me.txtAuthModeValue.Size = New System.Drawing.Size(382, 19)
        Me.txtAuthModeValue.TabIndex = 5
        '
        'grpBoxOption
        '
        Me.grpBoxOption.Controls.Add(Me.rdoBoxDelete)
        Me.grpBoxOption.Controls.Add(Me.rdoBoxChgPublic)
        Me.grpBoxOption.Location = New System.Drawing.Point(12, 206)
        Me.grpBoxOption.Name = "grpBoxOption"
        Me.grpBoxOption.Size = New System.Drawing.Size(564, 45)
        Me.grpBoxOption.TabIndex = 6
        Me.grpBoxOption.TabStop = False
        Me.grpBoxOption.Text = "ボックスの処理方法を選択します"
        '
        'grpBoxUserHandling
        '
        Me.grpBoxUserHandling.Controls.Add(Me.rdoDeleteUser)
        Me.grpBoxUserHandling.Controls.Add(Me.rdoNotDeleteUser)
        Me.grpBoxUserHandling.Location = New System.Drawing.Point(12, 258)
        Me.grpBoxUserHandling.Name = "grpBoxUserHandling"
        Me.grpBoxUserHandling.Size = New System.Drawing.Size(564, 45)
        Me.grpBoxUserHandling.TabIndex = 7
        Me.grpBoxUserHandling.TabStop = False
        Me.grpBoxUserHandling.Text = "ユーザーの処理方法"
        '
        'rdoBoxDelete
        '
        Me.rdoBoxDelete.Location = New System.Drawing.Point(350, 15)
        Me.rdoBoxDelete.Name = "rdoBoxDelete"
        Me.rdoBoxDelete.Size = New System.Drawing.Size(175, 26)
        Me.rdoBoxDelete.TabIndex = 1
        Me.rdoBoxDelete.Text = "削除する"
        Me.rdoBoxDelete.UseVisualStyleBackColor = True
        '
        'rdoBoxChgPublic
        '
        Me.rdoBoxChgPublic.Checked = True
        Me.rdoBoxChgPublic.Location = New System.Drawing.Point(15, 15)
        Me.rdoBoxChgPublic.Name = "rdoBoxChgPublic"
        Me.rdoBoxChgPublic.Size = New System.Drawing.Size(400, 26)
        Me.rdoBoxChgPublic.TabIndex = 0
        Me.rdoBoxChgPublic.TabStop = True
        Me.rdoBoxChgPublic.Text = "共有ボックスに変更して残す"
        Me.rdoBoxChgPublic.UseVisualStyleBackColor = True
        '
        'rdoNotDeleteUser
        '
        Me.rdoNotDeleteUser.Location = New System.Drawing.Point(15, 15)
        Me.rdoNotDeleteUser.Name = "rdoNotDeleteUser"
        Me.rdoNotDeleteUser.Size = New System.Drawing.Size(225, 26)
        Me.rdoNotDeleteUser.TabIndex = 1
        Me.rdoNotDeleteUser.Text = "削除しない"
        Me.rdoNotDeleteUser.UseVisualStyleBackColor = True
        '
        'rdoDeleteUser
        '
        Me.rdoDeleteUser.Checked = True
        Me.rdoDeleteUser.Location = New System.Drawing.Point(350, 15)
        Me.rdoDeleteUser.Name = "rdoDeleteUser"
        Me.rdoDeleteUser.Size = New System.Drawing.Size(175, 26)
        Me.rdoDeleteUser.TabIndex = 0
        Me.rdoDeleteUser.TabStop = True
        Me.rdoDeleteUser.Text = "削除する"
        Me.rdoDeleteUser.UseVisualStyleBackColor = True
        '
        'ChangeAuthModeSelectModePanel
        '
        Me.Controls.Add(Me.grpBoxOption)
        Me.Controls.Add(Me.grpBoxUserHandling)
        Me.Controls.Add(Me.txtAuthModeValue)
        Me.Controls.Add(Me.lblAuthMode)
        Me.Controls.Add(Me.lblListView_Acs)
        Me.Controls.Add(Me.lstAuthTemplate)
        Me.Name = "ChangeAuthModeSelectModePanel"
        Me.Size = New System.Drawing.Size(594, 319)
        AddHandler Me.Load, AddressOf Me.ChangeAuthModeSelectModePanel_Load
        Me.grpBoxOption.ResumeLayout(False)
        Me.grpBoxUserHandling.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend lblListView_Acs As System.Windows.Forms.Label
    Friend lstAuthTemplate As System.Windows.Forms.ListView
    Friend lblAuthMode As System.Windows.Forms.Label
    Friend txtAuthModeValue As System.Windows.Forms.TextBox
    Friend grpBoxOption As System.Windows.Forms.GroupBox
    Friend grpBoxUserHandling As System.Windows.Forms.GroupBox
    Friend rdoBoxDelete As System.Windows.Forms.RadioButton
    Friend rdoBoxChgPublic As System.Windows.Forms.RadioButton
    Friend rdoDeleteUser As System.Windows.Forms.RadioButton
    Friend rdoNotDeleteUser As System.Windows.Forms.RadioButton
    Friend ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
