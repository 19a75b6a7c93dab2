Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminMailPlintMailReceivePrint
    Inherits System.Windows.Forms.UserControl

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
              Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminMailPlintMailReceivePrint))
              Me.lblDetail = New System.Windows.Forms.TextBox()
              Me.pctInformation = New System.Windows.Forms.PictureBox()
              Me.chkMailReceivePrint_Acs = New System.Windows.Forms.CheckBox()
              CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
              Me.SuspendLayout()
              '
              'lblDetail
              '
              Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
              Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
              Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
              Me.lblDetail.Location = New System.Drawing.Point(40, 36)
              Me.lblDetail.Multiline = True
              Me.lblDetail.Name = "lblDetail"
              Me.lblDetail.ReadOnly = True
              Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
              Me.lblDetail.Size = New System.Drawing.Size(520, 75)
              Me.lblDetail.TabIndex = 3
              '
              'pctInformation
              '
              Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
              Me.pctInformation.Location = New System.Drawing.Point(18, 36)
              Me.pctInformation.Name = "pctInformation"
              Me.pctInformation.Size = New System.Drawing.Size(16, 16)
              Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
              Me.pctInformation.TabIndex = 80
              Me.pctInformation.TabStop = False
              '
              'chkMailReceivePrint_Acs
              '
              Me.chkMailReceivePrint_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
              Me.chkMailReceivePrint_Acs.Location = New System.Drawing.Point(18, 10)
              Me.chkMailReceivePrint_Acs.Name = "chkMailReceivePrint_Acs"
              Me.chkMailReceivePrint_Acs.Size = New System.Drawing.Size(542, 20)
              Me.chkMailReceivePrint_Acs.TabIndex = 0
              Me.chkMailReceivePrint_Acs.Text = "E-Mail受信プリントを有効にする"
              AddHandler Me.chkMailReceivePrint_Acs.CheckedChanged, AddressOf Me.chkData_Acs_CheckedChanged
              '
              'UCtlAdminMailPlintMailReceivePrint
              '
              Me.Controls.Add(Me.chkMailReceivePrint_Acs)
              Me.Controls.Add(Me.lblDetail)
              Me.Controls.Add(Me.pctInformation)
              Me.Name = "UCtlAdminMailPlintMailReceivePrint"
              Me.Size = New System.Drawing.Size(576, 125)
              CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
              Me.ResumeLayout(False)
              Me.PerformLayout()

    End Sub
    Friend lblDetail As System.Windows.Forms.TextBox
    Friend pctInformation As System.Windows.Forms.PictureBox
    Friend chkMailReceivePrint_Acs As System.Windows.Forms.CheckBox

End Class
End Namespace
