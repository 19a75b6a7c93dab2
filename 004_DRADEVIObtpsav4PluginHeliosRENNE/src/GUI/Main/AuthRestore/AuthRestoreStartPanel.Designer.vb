Namespace GUI.Main.AuthRestore
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuthRestoreStartPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents pbxIcon As System.Windows.Forms.PictureBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuthRestoreStartPanel))
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.grpCounter = New System.Windows.Forms.GroupBox()
        Me.rdoZero = New System.Windows.Forms.RadioButton()
        Me.rdoBackup = New System.Windows.Forms.RadioButton()
        Me.grpReferGroup = New System.Windows.Forms.GroupBox()
        Me.rdoNotRestore = New System.Windows.Forms.RadioButton()
        Me.rdoDoRestore = New System.Windows.Forms.RadioButton()
        Me.pbxIcon = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.grpAuthDevice = New System.Windows.Forms.GroupBox()
        Me.rdoNotRestoreAuthDevice = New System.Windows.Forms.RadioButton()
        Me.rdoDoRestoreAuthDevice = New System.Windows.Forms.RadioButton()
        Me.grpCounter.SuspendLayout()
        Me.grpReferGroup.SuspendLayout()
        CType(Me.pbxIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAuthDevice.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(14, 6)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(390, 24)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "認証のリストアを開始しますぅ"
        '
        'grpCounter
        '
        Me.grpCounter.Controls.Add(Me.rdoZero)
        Me.grpCounter.Controls.Add(Me.rdoBackup)
        Me.grpCounter.Location = New System.Drawing.Point(14, 32)
        Me.grpCounter.Name = "grpCounter"
        Me.grpCounter.Size = New System.Drawing.Size(392, 72)
        Me.grpCounter.TabIndex = 1
        Me.grpCounter.TabStop = False
        Me.grpCounter.Text = "カウンタ"
        '
        'rdoZero
        '
        Me.rdoZero.Location = New System.Drawing.Point(16, 46)
        Me.rdoZero.Name = "rdoZero"
        Me.rdoZero.Size = New System.Drawing.Size(346, 22)
        Me.rdoZero.TabIndex = 1
        Me.rdoZero.Text = "ゼロ"
        '
        'rdoBackup
        '
        Me.rdoBackup.Location = New System.Drawing.Point(16, 20)
        Me.rdoBackup.Name = "rdoBackup"
        Me.rdoBackup.Size = New System.Drawing.Size(346, 22)
        Me.rdoBackup.TabIndex = 0
        Me.rdoBackup.TabStop = True
        Me.rdoBackup.Text = "バックアップ"
        '
        'grpReferGroup
        '
        Me.grpReferGroup.Controls.Add(Me.rdoNotRestore)
        Me.grpReferGroup.Controls.Add(Me.rdoDoRestore)
        Me.grpReferGroup.Location = New System.Drawing.Point(14, 110)
        Me.grpReferGroup.Name = "grpReferGroup"
        Me.grpReferGroup.Size = New System.Drawing.Size(390, 72)
        Me.grpReferGroup.TabIndex = 2
        Me.grpReferGroup.TabStop = False
        Me.grpReferGroup.Text = "参照許可"
        '
        'rdoNotRestore
        '
        Me.rdoNotRestore.Location = New System.Drawing.Point(16, 45)
        Me.rdoNotRestore.Name = "rdoNotRestore"
        Me.rdoNotRestore.Size = New System.Drawing.Size(346, 22)
        Me.rdoNotRestore.TabIndex = 2
        Me.rdoNotRestore.Text = "しない"
        '
        'rdoDoRestore
        '
        Me.rdoDoRestore.Location = New System.Drawing.Point(16, 20)
        Me.rdoDoRestore.Name = "rdoDoRestore"
        Me.rdoDoRestore.Size = New System.Drawing.Size(346, 22)
        Me.rdoDoRestore.TabIndex = 1
        Me.rdoDoRestore.TabStop = True
        Me.rdoDoRestore.Text = "する"
        '
        'pbxIcon
        '
        Me.pbxIcon.Image = CType(resources.GetObject("pbxIcon.Image"), System.Drawing.Image)
        Me.pbxIcon.Location = New System.Drawing.Point(14, 267)
        Me.pbxIcon.Name = "pbxIcon"
        Me.pbxIcon.Size = New System.Drawing.Size(24, 22)
        Me.pbxIcon.TabIndex = 3
        Me.pbxIcon.TabStop = False
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(48, 267)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(507, 42)
        Me.txtDescription.TabIndex = 4
        Me.txtDescription.Text = "ひとつ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ふたつ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "みっつ"
        '
        'grpAuthDevice
        '
        Me.grpAuthDevice.Controls.Add(Me.rdoNotRestoreAuthDevice)
        Me.grpAuthDevice.Controls.Add(Me.rdoDoRestoreAuthDevice)
        Me.grpAuthDevice.Location = New System.Drawing.Point(14, 188)
        Me.grpAuthDevice.Name = "grpAuthDevice"
        Me.grpAuthDevice.Size = New System.Drawing.Size(390, 72)
        Me.grpAuthDevice.TabIndex = 3
        Me.grpAuthDevice.TabStop = False
        Me.grpAuthDevice.Text = "認証装置設定"
        '
        'rdoNotRestoreAuthDevice
        '
        Me.rdoNotRestoreAuthDevice.Location = New System.Drawing.Point(16, 45)
        Me.rdoNotRestoreAuthDevice.Name = "rdoNotRestoreAuthDevice"
        Me.rdoNotRestoreAuthDevice.Size = New System.Drawing.Size(346, 22)
        Me.rdoNotRestoreAuthDevice.TabIndex = 2
        Me.rdoNotRestoreAuthDevice.Text = "しない"
        '
        'rdoDoRestoreAuthDevice
        '
        Me.rdoDoRestoreAuthDevice.Location = New System.Drawing.Point(16, 20)
        Me.rdoDoRestoreAuthDevice.Name = "rdoDoRestoreAuthDevice"
        Me.rdoDoRestoreAuthDevice.Size = New System.Drawing.Size(346, 22)
        Me.rdoDoRestoreAuthDevice.TabIndex = 1
        Me.rdoDoRestoreAuthDevice.TabStop = True
        Me.rdoDoRestoreAuthDevice.Text = "する"
        '
        'AuthRestoreStartPanel
        '
        Me.Controls.Add(Me.grpAuthDevice)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.pbxIcon)
        Me.Controls.Add(Me.grpReferGroup)
        Me.Controls.Add(Me.grpCounter)
        Me.Controls.Add(Me.lblDescription)
        Me.Name = "AuthRestoreStartPanel"
        Me.Size = New System.Drawing.Size(594, 322)
        Me.grpCounter.ResumeLayout(False)
        Me.grpReferGroup.ResumeLayout(False)
        CType(Me.pbxIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAuthDevice.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpCounter As System.Windows.Forms.GroupBox
    Friend WithEvents grpReferGroup As System.Windows.Forms.GroupBox
    Friend WithEvents rdoBackup As System.Windows.Forms.RadioButton
    Friend WithEvents rdoZero As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDoRestore As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNotRestore As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpAuthDevice As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNotRestoreAuthDevice As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDoRestoreAuthDevice As System.Windows.Forms.RadioButton
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox

End Class
End Namespace
