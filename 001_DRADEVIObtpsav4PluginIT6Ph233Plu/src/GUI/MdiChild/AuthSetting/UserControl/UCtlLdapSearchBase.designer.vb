Namespace GUI.MdiChild.AuthSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlLdapSearchBase
    Inherits System.Windows.Forms.UserControl

    'UserControl は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.rdoSubTree = New System.Windows.Forms.RadioButton
        Me.rdoOneLevel = New System.Windows.Forms.RadioButton
        Me.lblRdoTitle = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtData = New GUI.UserComponent.PsaInputText
        Me.SuspendLayout()
        '
        'rdoSubTree
        '
        Me.rdoSubTree.Checked = True
        Me.rdoSubTree.Location = New System.Drawing.Point(206, 27)
        Me.rdoSubTree.Name = "rdoSubTree"
        Me.rdoSubTree.Size = New System.Drawing.Size(166, 21)
        Me.rdoSubTree.TabIndex = 5
        Me.rdoSubTree.TabStop = True
        Me.rdoSubTree.Text = "EntireTree"
        Me.rdoSubTree.UseVisualStyleBackColor = True
        '
        'rdoOneLevel
        '
        Me.rdoOneLevel.Location = New System.Drawing.Point(206, 51)
        Me.rdoOneLevel.Name = "rdoOneLevel"
        Me.rdoOneLevel.Size = New System.Drawing.Size(166, 22)
        Me.rdoOneLevel.TabIndex = 6
        Me.rdoOneLevel.TabStop = True
        Me.rdoOneLevel.Text = "OneHierarchy"
        Me.rdoOneLevel.UseVisualStyleBackColor = True
        '
        'lblRdoTitle
        '
        Me.lblRdoTitle.Location = New System.Drawing.Point(3, 27)
        Me.lblRdoTitle.Name = "lblRdoTitle"
        Me.lblRdoTitle.Size = New System.Drawing.Size(141, 21)
        Me.lblRdoTitle.TabIndex = 4
        Me.lblRdoTitle.Text = "Label2"
        Me.lblRdoTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 23)
        Me.lblTitle.TabIndex = 0
        '
        'txtData
        '
        Me.txtData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtData.Location = New System.Drawing.Point(3, 3)
        Me.txtData.MaxLength = 32767
        Me.txtData.Name = "txtData"
        Me.txtData.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtData.Size = New System.Drawing.Size(402, 23)
        Me.txtData.SupplementText = "Label1"
        Me.txtData.TabIndex = 3
        Me.txtData.TextReadOnly = False
        '
        'UCtlLdapSearchBase
        '
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblRdoTitle)
        Me.Controls.Add(Me.rdoOneLevel)
        Me.Controls.Add(Me.rdoSubTree)
        Me.Name = "UCtlLdapSearchBase"
        Me.Size = New System.Drawing.Size(405, 75)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rdoSubTree As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOneLevel As System.Windows.Forms.RadioButton
    Friend WithEvents lblRdoTitle As System.Windows.Forms.Label
    Friend WithEvents txtData As GUI.UserComponent.PsaInputText
    Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
End Namespace
