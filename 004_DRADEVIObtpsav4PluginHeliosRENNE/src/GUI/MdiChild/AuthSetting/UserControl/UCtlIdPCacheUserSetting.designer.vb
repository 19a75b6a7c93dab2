Namespace GUI.MdiChild.AuthSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlIdPCacheUserSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlCheck))
        Me.chkCacheSetting_Acs = New System.Windows.Forms.CheckBox
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.chkCacheOperation_Acs = New System.Windows.Forms.CheckBox
        Me.lblCacheOperation = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.cmbCacheOperation = New System.Windows.Forms.ComboBox
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkCacheSetting_Acs
        '
        Me.chkCacheSetting_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCacheSetting_Acs.Location = New System.Drawing.Point(16, 48)
        Me.chkCacheSetting_Acs.Name = "chkCacheSetting_Acs"
        Me.chkCacheSetting_Acs.Size = New System.Drawing.Size(464, 33)
        Me.chkCacheSetting_Acs.TabIndex = 1
        Me.chkCacheSetting_Acs.Text = "CheckBox1"
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(43, 115)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(440, 75)
        Me.lblDetail.TabIndex = 6
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 115)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 5
        Me.pctInformation.TabStop = False
        '
        'chkCacheOperation_Acs
        '
        Me.chkCacheOperation_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCacheOperation_Acs.Location = New System.Drawing.Point(65, 48)
        Me.chkCacheOperation_Acs.Name = "chkCacheOperation_Acs"
        Me.chkCacheOperation_Acs.Size = New System.Drawing.Size(415, 20)
        Me.chkCacheOperation_Acs.TabIndex = 86
        Me.chkCacheOperation_Acs.Text = "CheckBox1"
        '
        'lblCacheOperation
        '
        Me.lblCacheOperation.Location = New System.Drawing.Point(65, 85)
        Me.lblCacheOperation.Name = "lblCacheOperation"
        Me.lblCacheOperation.Size = New System.Drawing.Size(200, 20)
        Me.lblCacheOperation.TabIndex = 3
        Me.lblCacheOperation.Text = "Label1"
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.Location = New System.Drawing.Point(16, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(464, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Label1"
        '
        'cmbCacheOperation
        '
        Me.cmbCacheOperation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCacheOperation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCacheOperation.Location = New System.Drawing.Point(275, 85)
        Me.cmbCacheOperation.Name = "cmbCacheOperation"
        Me.cmbCacheOperation.Size = New System.Drawing.Size(200, 20)
        Me.cmbCacheOperation.TabIndex = 4
        '
        'UCtlIdPCacheUserSetting
        '
        Me.Controls.Add(Me.chkCacheSetting_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblCacheOperation)
        Me.Controls.Add(Me.cmbCacheOperation)
        Me.Name = "UCtlIdPCacheUserSetting"
        Me.Size = New System.Drawing.Size(496, 204)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkCacheSetting_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents chkCacheOperation_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblCacheOperation As System.Windows.Forms.Label
    Friend WithEvents cmbCacheOperation As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
End Namespace
