' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminTelFax
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminTelFax))
        Me.chkOnOff_Acs = New System.Windows.Forms.CheckBox()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.chkSound_Acs = New System.Windows.Forms.CheckBox()
        Me.cmbCallTime = New System.Windows.Forms.ComboBox()
        Me.lblCallTime_Acs = New System.Windows.Forms.Label()
        Me.chkTelFaxVoiceCheck_Ace = New System.Windows.Forms.CheckBox()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkOnOff_Acs
        '
        Me.chkOnOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOnOff_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkOnOff_Acs.Name = "chkOnOff_Acs"
        Me.chkOnOff_Acs.Size = New System.Drawing.Size(464, 20)
        Me.chkOnOff_Acs.TabIndex = 0
        Me.chkOnOff_Acs.Text = "CheckBox1"
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 113)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(440, 79)
        Me.lblDetail.TabIndex = 1
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(18, 113)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 83
        Me.pctInformation.TabStop = False
        '
        'chkSound_Acs
        '
        Me.chkSound_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSound_Acs.Location = New System.Drawing.Point(16, 32)
        Me.chkSound_Acs.Name = "chkSound_Acs"
        Me.chkSound_Acs.Size = New System.Drawing.Size(464, 20)
        Me.chkSound_Acs.TabIndex = 84
        Me.chkSound_Acs.Text = "CheckBox1"
        '
        'cmbCallTime
        '
        Me.cmbCallTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCallTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCallTime.Location = New System.Drawing.Point(176, 56)
        Me.cmbCallTime.Name = "cmbCallTime"
        Me.cmbCallTime.Size = New System.Drawing.Size(304, 20)
        Me.cmbCallTime.TabIndex = 86
        '
        'lblCallTime_Acs
        '
        Me.lblCallTime_Acs.Location = New System.Drawing.Point(16, 56)
        Me.lblCallTime_Acs.Name = "lblCallTime_Acs"
        Me.lblCallTime_Acs.Size = New System.Drawing.Size(156, 28)
        Me.lblCallTime_Acs.TabIndex = 85
        Me.lblCallTime_Acs.Text = "WWWWWWWWWWWWWWWWWWWWWW"
        '
        'chkTelFaxVoiceCheck_Ace
        '
        Me.chkTelFaxVoiceCheck_Ace.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkTelFaxVoiceCheck_Ace.Location = New System.Drawing.Point(16, 87)
        Me.chkTelFaxVoiceCheck_Ace.Name = "chkTelFaxVoiceCheck_Ace"
        Me.chkTelFaxVoiceCheck_Ace.Size = New System.Drawing.Size(464, 20)
        Me.chkTelFaxVoiceCheck_Ace.TabIndex = 87
        Me.chkTelFaxVoiceCheck_Ace.Text = "CheckBox1"
        '
        'UCtlAdminTelFax
        '
        Me.Controls.Add(Me.chkTelFaxVoiceCheck_Ace)
        Me.Controls.Add(Me.cmbCallTime)
        Me.Controls.Add(Me.lblCallTime_Acs)
        Me.Controls.Add(Me.chkSound_Acs)
        Me.Controls.Add(Me.chkOnOff_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminTelFax"
        Me.Size = New System.Drawing.Size(496, 204)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents chkOnOff_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkSound_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCallTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkTelFaxVoiceCheck_Ace As CheckBox
    Friend WithEvents lblCallTime_Acs As Label
End Class
End Namespace
