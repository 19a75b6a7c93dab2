Namespace GUI.Main.ChangeAuthMode
Partial Class ChangeAuthModeWriteStartPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblAuthMode = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAuthModeBefore = New System.Windows.Forms.TextBox()
        Me.txtAuthModeAfter = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtBoxDeleteOption = New System.Windows.Forms.TextBox()
        Me.lblBoxDeleteOption = New System.Windows.Forms.Label()
        Me.txtUserHandling = New System.Windows.Forms.TextBox()
        Me.lblUserHandling = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblAuthMode
        '
        Me.lblAuthMode.Location = New System.Drawing.Point(8, 51)
        Me.lblAuthMode.Name = "lblAuthMode"
        Me.lblAuthMode.Size = New System.Drawing.Size(192, 19)
        Me.lblAuthMode.TabIndex = 4
        Me.lblAuthMode.Text = "現在の認証モード"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 32)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "新しい認証モードを装置に書き込みます。"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 19)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "新しい認証モード"
        '
        'txtAuthModeBefore
        '
        Me.txtAuthModeBefore.Location = New System.Drawing.Point(204, 48)
        Me.txtAuthModeBefore.Name = "txtAuthModeBefore"
        Me.txtAuthModeBefore.ReadOnly = True
        Me.txtAuthModeBefore.Size = New System.Drawing.Size(372, 20)
        Me.txtAuthModeBefore.TabIndex = 13
        '
        'txtAuthModeAfter
        '
        Me.txtAuthModeAfter.Location = New System.Drawing.Point(204, 76)
        Me.txtAuthModeAfter.Name = "txtAuthModeAfter"
        Me.txtAuthModeAfter.ReadOnly = True
        Me.txtAuthModeAfter.Size = New System.Drawing.Size(372, 20)
        Me.txtAuthModeAfter.TabIndex = 14
        '
        'txtBoxDeleteOption
        '
        Me.txtBoxDeleteOption.Location = New System.Drawing.Point(204, 104)
        Me.txtBoxDeleteOption.Name = "txtBoxDeleteOption"
        Me.txtBoxDeleteOption.ReadOnly = True
        Me.txtBoxDeleteOption.Size = New System.Drawing.Size(372, 20)
        Me.txtBoxDeleteOption.TabIndex = 16
        '
        'txtUserHandling
        '
        Me.txtUserHandling.Location = New System.Drawing.Point(204, 132)
        Me.txtUserHandling.Name = "txtUserHandling"
        Me.txtUserHandling.ReadOnly = True
        Me.txtUserHandling.Size = New System.Drawing.Size(372, 20)
        Me.txtUserHandling.TabIndex = 16
        '
        'lblBoxDeleteOption
        '
        Me.lblBoxDeleteOption.Location = New System.Drawing.Point(8, 107)
        Me.lblBoxDeleteOption.Name = "lblBoxDeleteOption"
        Me.lblBoxDeleteOption.Size = New System.Drawing.Size(192, 19)
        Me.lblBoxDeleteOption.TabIndex = 15
        Me.lblBoxDeleteOption.Text = "ボックスの処理方法"
        '
        'lblUserHandling
        '
        Me.lblUserHandling.Location = New System.Drawing.Point(8, 135)
        Me.lblUserHandling.Name = "lblUserHandling"
        Me.lblUserHandling.Size = New System.Drawing.Size(192, 19)
        Me.lblUserHandling.TabIndex = 15
        Me.lblUserHandling.Text = "ボックスの処理方法"
        '
        'ChangeAuthModeWriteStartPanel
        '
        Me.Controls.Add(Me.txtUserHandling)
        Me.Controls.Add(Me.lblUserHandling)
        Me.Controls.Add(Me.txtBoxDeleteOption)
        Me.Controls.Add(Me.lblBoxDeleteOption)
        Me.Controls.Add(Me.txtAuthModeAfter)
        Me.Controls.Add(Me.txtAuthModeBefore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAuthMode)
        Me.Name = "ChangeAuthModeWriteStartPanel"
        Me.Size = New System.Drawing.Size(594, 319)
        AddHandler Me.Load, AddressOf Me.ChangeAuthModeSelectModePanel_Load
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend lblAuthMode As System.Windows.Forms.Label
    Friend Label1 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend txtAuthModeBefore As System.Windows.Forms.TextBox
    Friend txtAuthModeAfter As System.Windows.Forms.TextBox
    Friend txtBoxDeleteOption As System.Windows.Forms.TextBox
    Friend lblBoxDeleteOption As System.Windows.Forms.Label
    Friend txtUserHandling As System.Windows.Forms.TextBox
    Friend lblUserHandling As System.Windows.Forms.Label
    Friend ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
