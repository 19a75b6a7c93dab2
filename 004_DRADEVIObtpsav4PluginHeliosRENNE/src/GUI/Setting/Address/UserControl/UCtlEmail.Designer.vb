' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
Partial Class UCtlEmail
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
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.txtAddress = New UserComponent.PsaInputText
        Me.lblAddress_Acs = New System.Windows.Forms.Label
        Me.grpSMime = New System.Windows.Forms.GroupBox
        Me.lblSMimeStates = New System.Windows.Forms.Label
        Me.btnSMimeDelete_AcsD = New System.Windows.Forms.Button
        Me.btnSMimeLoad_AcsD = New System.Windows.Forms.Button
        Me.lblSMimeExist = New System.Windows.Forms.Label
        Me.grpSetting.SuspendLayout()
        Me.grpSMime.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.grpSMime)
        Me.grpSetting.Controls.Add(Me.txtAddress)
        Me.grpSetting.Controls.Add(Me.lblAddress_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "E-Mail設定"
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(156, 24)
        Me.txtAddress.MaxLength = 32767
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAddress.Size = New System.Drawing.Size(404, 20)
        Me.txtAddress.SupplementText = "Label1"
        Me.txtAddress.TabIndex = 1
        Me.txtAddress.TextReadOnly = False
        '
        'lblAddress_Acs
        '
        Me.lblAddress_Acs.Location = New System.Drawing.Point(8, 24)
        Me.lblAddress_Acs.Name = "lblAddress_Acs"
        Me.lblAddress_Acs.Size = New System.Drawing.Size(144, 36)
        Me.lblAddress_Acs.TabIndex = 0
        Me.lblAddress_Acs.Text = "E-mailアドレス:"
        '
        'grpSMime
        '
        Me.grpSMime.Controls.Add(Me.lblSMimeStates)
        Me.grpSMime.Controls.Add(Me.btnSMimeDelete_AcsD)
        Me.grpSMime.Controls.Add(Me.btnSMimeLoad_AcsD)
        Me.grpSMime.Controls.Add(Me.lblSMimeExist)
        Me.grpSMime.Location = New System.Drawing.Point(8, 60)
        Me.grpSMime.Name = "grpSMime"
        Me.grpSMime.Size = New System.Drawing.Size(536, 104)
        Me.grpSMime.TabIndex = 22
        Me.grpSMime.TabStop = False
        Me.grpSMime.Text = "GroupBox1"
        '
        'lblSMimeStates
        '
        Me.lblSMimeStates.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSMimeStates.Location = New System.Drawing.Point(180, 24)
        Me.lblSMimeStates.Name = "lblSMimeStates"
        Me.lblSMimeStates.Size = New System.Drawing.Size(188, 24)
        Me.lblSMimeStates.TabIndex = 24
        Me.lblSMimeStates.Text = "Label1"
        '
        'btnSMimeDelete_AcsD
        '
        Me.btnSMimeDelete_AcsD.Location = New System.Drawing.Point(380, 61)
        Me.btnSMimeDelete_AcsD.Name = "btnSMimeDelete_AcsD"
        Me.btnSMimeDelete_AcsD.Size = New System.Drawing.Size(144, 29)
        Me.btnSMimeDelete_AcsD.TabIndex = 23
        Me.btnSMimeDelete_AcsD.Text = "削除（&D）"
        '
        'btnSMimeLoad_AcsD
        '
        Me.btnSMimeLoad_AcsD.Location = New System.Drawing.Point(380, 25)
        Me.btnSMimeLoad_AcsD.Name = "btnSMimeLoad_AcsD"
        Me.btnSMimeLoad_AcsD.Size = New System.Drawing.Size(144, 29)
        Me.btnSMimeLoad_AcsD.TabIndex = 22
        Me.btnSMimeLoad_AcsD.Text = "登録（&S）"
        '
        'lblSMimeExist
        '
        Me.lblSMimeExist.Location = New System.Drawing.Point(12, 24)
        Me.lblSMimeExist.Name = "lblSMimeExist"
        Me.lblSMimeExist.Size = New System.Drawing.Size(164, 64)
        Me.lblSMimeExist.TabIndex = 21
        Me.lblSMimeExist.Text = "E-mailアドレス:"
        '
        'UCtlEmail
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlEmail"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.grpSMime.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAddress_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtAddress As UserComponent.PsaInputText
    Friend WithEvents grpSMime As System.Windows.Forms.GroupBox
    Friend WithEvents lblSMimeStates As System.Windows.Forms.Label
    Friend WithEvents btnSMimeDelete_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnSMimeLoad_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblSMimeExist As System.Windows.Forms.Label

End Class
End Namespace
