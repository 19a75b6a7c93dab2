' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminIpRangeSetting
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminIpRangeSetting))
        Me.txtDataTill = New UserComponent.PsaInputText()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblTitleTill_Acs = New System.Windows.Forms.Label()
        Me.txtDataFrom = New UserComponent.PsaInputText()
        Me.lblTitleFrom_Acs = New System.Windows.Forms.Label()
        Me.btnClearSetting_Acs = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtDataTill
        '
        Me.txtDataTill.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataTill.Location = New System.Drawing.Point(160, 36)
        Me.txtDataTill.MaxLength = 32767
        Me.txtDataTill.Name = "txtDataTill"
        Me.txtDataTill.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataTill.Size = New System.Drawing.Size(320, 20)
        Me.txtDataTill.SupplementText = "Label1"
        Me.txtDataTill.TabIndex = 3
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 72)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(440, 120)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 68)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 72
        Me.pctInformation.TabStop = False
        '
        'lblTitleTill_Acs
        '
        Me.lblTitleTill_Acs.Location = New System.Drawing.Point(16, 36)
        Me.lblTitleTill_Acs.Name = "lblTitleTill_Acs"
        Me.lblTitleTill_Acs.Size = New System.Drawing.Size(140, 20)
        Me.lblTitleTill_Acs.TabIndex = 2
        Me.lblTitleTill_Acs.Text = "Label1"
        Me.lblTitleTill_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDataFrom
        '
        Me.txtDataFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataFrom.Location = New System.Drawing.Point(160, 12)
        Me.txtDataFrom.MaxLength = 32767
        Me.txtDataFrom.Name = "txtDataFrom"
        Me.txtDataFrom.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataFrom.Size = New System.Drawing.Size(320, 20)
        Me.txtDataFrom.SupplementText = "Label1"
        Me.txtDataFrom.TabIndex = 1
        '
        'lblTitleFrom_Acs
        '
        Me.lblTitleFrom_Acs.Location = New System.Drawing.Point(16, 12)
        Me.lblTitleFrom_Acs.Name = "lblTitleFrom_Acs"
        Me.lblTitleFrom_Acs.Size = New System.Drawing.Size(140, 20)
        Me.lblTitleFrom_Acs.TabIndex = 0
        Me.lblTitleFrom_Acs.Text = "Label1"
        Me.lblTitleFrom_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClearSetting_Acs
        '
        Me.btnClearSetting_Acs.Location = New System.Drawing.Point(160, 60)
        Me.btnClearSetting_Acs.Name = "btnClearSetting_Acs"
        Me.btnClearSetting_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnClearSetting_Acs.TabIndex = 73
        Me.btnClearSetting_Acs.Text = "設定クリア"
        Me.btnClearSetting_Acs.Visible = False
        '
        'UCtlAdminIpRangeSetting
        '
        Me.Controls.Add(Me.btnClearSetting_Acs)
        Me.Controls.Add(Me.txtDataFrom)
        Me.Controls.Add(Me.lblTitleFrom_Acs)
        Me.Controls.Add(Me.txtDataTill)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitleTill_Acs)
        Me.Name = "UCtlAdminIpRangeSetting"
        Me.Size = New System.Drawing.Size(496, 204)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDataTill As GUI.UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitleTill_Acs As System.Windows.Forms.Label
    Friend WithEvents txtDataFrom As GUI.UserComponent.PsaInputText
    Friend WithEvents lblTitleFrom_Acs As System.Windows.Forms.Label
    Friend WithEvents btnClearSetting_Acs As System.Windows.Forms.Button
End Class
End Namespace
