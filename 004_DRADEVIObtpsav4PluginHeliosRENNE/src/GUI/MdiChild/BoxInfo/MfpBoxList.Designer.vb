Namespace GUI.MdiChild.BoxInfo
Partial Class MfpBoxList
  Inherits AbstractMfpView

  'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Windows フォーム デザイナで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.pnlTitle = New System.Windows.Forms.Panel()
    Me.pnlMain = New System.Windows.Forms.Panel()
    Me.lstBox = New System.Windows.Forms.ListView()
    Me.lblTitle = New System.Windows.Forms.Label()
    Me.pnlTitle.SuspendLayout()
    Me.pnlMain.SuspendLayout()
    Me.SuspendLayout()
    '
    'pnlTitle
    '
    Me.pnlTitle.Controls.Add(Me.pnlMain)
    Me.pnlTitle.Controls.Add(Me.lblTitle)
    Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
    Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
    Me.pnlTitle.Name = "pnlTitle"
    Me.pnlTitle.Size = New System.Drawing.Size(529, 429)
    Me.pnlTitle.TabIndex = 0
    '
    'pnlMain
    '
    Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pnlMain.Controls.Add(Me.lstBox)
    Me.pnlMain.Location = New System.Drawing.Point(0, 36)
    Me.pnlMain.Name = "pnlMain"
    Me.pnlMain.Size = New System.Drawing.Size(529, 392)
    Me.pnlMain.TabIndex = 1
    '
    'lstBox
    '
    Me.lstBox.AllowDrop = True
    Me.lstBox.BackColor = System.Drawing.SystemColors.Control
    Me.lstBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lstBox.Location = New System.Drawing.Point(0, 0)
    Me.lstBox.Name = "lstBox"
    Me.lstBox.Size = New System.Drawing.Size(529, 392)
    Me.lstBox.TabIndex = 0
    Me.lstBox.UseCompatibleStateImageBehavior = False
    '
    'lblTitle
    '
    Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblTitle.Location = New System.Drawing.Point(4, 6)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Size = New System.Drawing.Size(348, 24)
    Me.lblTitle.TabIndex = 0
    Me.lblTitle.Text = "ボックス一覧(&L)"
    '
    'MfpBoxList
    '
    Me.Controls.Add(Me.pnlTitle)
    Me.Name = "MfpBoxList"
    Me.Size = New System.Drawing.Size(529, 429)
    AddHandler Me.Load, AddressOf Me.MfpBoxInfo_Load
    Me.pnlTitle.ResumeLayout(False)
    Me.pnlMain.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend ToolTip1 As System.Windows.Forms.ToolTip
  Friend pnlTitle As System.Windows.Forms.Panel
  Friend lblTitle As System.Windows.Forms.Label
  Friend pnlMain As System.Windows.Forms.Panel
  Friend lstBox As System.Windows.Forms.ListView

End Class
End Namespace
