Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminVoIPSetting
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminVoIPSetting))
        Me.lbIErrorPageReDial_Acs = New System.Windows.Forms.Label()
        Me.lstLineList = New System.Windows.Forms.ListView()
        Me.btnEdit_Acs = New System.Windows.Forms.Button()
        Me.btnDelete_Acs = New System.Windows.Forms.Button()
        Me.chkDTS_Acs = New System.Windows.Forms.CheckBox()
        Me.chkECMFunctionAdminDips_Acs = New System.Windows.Forms.CheckBox()
        Me.chkDTSFunctionAdminDips_Acs = New System.Windows.Forms.CheckBox()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.chkLine1_Acs = New System.Windows.Forms.CheckBox()
        Me.chkLine2_Acs = New System.Windows.Forms.CheckBox()
        Me.chkLine3_Acs = New System.Windows.Forms.CheckBox()
        Me.chkLine4_Acs = New System.Windows.Forms.CheckBox()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.EditContextMenu = New System.Windows.Forms.ContextMenu()
        Me.ctmEdit_AcsD = New System.Windows.Forms.MenuItem()
        Me.ctmRemove = New System.Windows.Forms.MenuItem()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.ctlErrorPageReDial = New GUI.UserComponent.PsaInputText()
        Me.lblDispCount = New System.Windows.Forms.Label()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbIErrorPageReDial_Acs
        '
        Me.lbIErrorPageReDial_Acs.Location = New System.Drawing.Point(32, 130)
        Me.lbIErrorPageReDial_Acs.Name = "lbIErrorPageReDial_Acs"
        Me.lbIErrorPageReDial_Acs.Size = New System.Drawing.Size(245, 20)
        Me.lbIErrorPageReDial_Acs.TabIndex = 8
        Me.lbIErrorPageReDial_Acs.Text = "エラーページリダイヤル回数"
        Me.lbIErrorPageReDial_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstLineList
        '
        Me.lstLineList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLineList.Location = New System.Drawing.Point(15, 257)
        Me.lstLineList.Name = "lstLineList"
        Me.lstLineList.Size = New System.Drawing.Size(370, 117)
        Me.lstLineList.TabIndex = 14
        Me.lstLineList.UseCompatibleStateImageBehavior = False
        '
        'btnEdit_Acs
        '
        Me.btnEdit_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit_Acs.Location = New System.Drawing.Point(396, 257)
        Me.btnEdit_Acs.Name = "btnEdit_Acs"
        Me.btnEdit_Acs.Size = New System.Drawing.Size(191, 36)
        Me.btnEdit_Acs.TabIndex = 15
        Me.btnEdit_Acs.Tag = "02721"
        Me.btnEdit_Acs.Text = "編集..."
        Me.btnEdit_Acs.UseVisualStyleBackColor = True
        '
        'btnDelete_Acs
        '
        Me.btnDelete_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete_Acs.Location = New System.Drawing.Point(396, 299)
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Size = New System.Drawing.Size(191, 36)
        Me.btnDelete_Acs.TabIndex = 16
        Me.btnDelete_Acs.Text = "削除"
        '
        'chkDTS_Acs
        '
        Me.chkDTS_Acs.AutoSize = True
        Me.chkDTS_Acs.Location = New System.Drawing.Point(33, 155)
        Me.chkDTS_Acs.Name = "chkDTS_Acs"
        Me.chkDTS_Acs.Size = New System.Drawing.Size(72, 17)
        Me.chkDTS_Acs.TabIndex = 18
        Me.chkDTS_Acs.Text = "DTS機能"
        Me.chkDTS_Acs.UseVisualStyleBackColor = True
        '
        'chkECMFunctionAdminDips_Acs
        '
        Me.chkECMFunctionAdminDips_Acs.AutoSize = True
        Me.chkECMFunctionAdminDips_Acs.Location = New System.Drawing.Point(33, 180)
        Me.chkECMFunctionAdminDips_Acs.Name = "chkECMFunctionAdminDips_Acs"
        Me.chkECMFunctionAdminDips_Acs.Size = New System.Drawing.Size(181, 17)
        Me.chkECMFunctionAdminDips_Acs.TabIndex = 19
        Me.chkECMFunctionAdminDips_Acs.Text = "ECM機能管理者画面表示設定"
        Me.chkECMFunctionAdminDips_Acs.UseVisualStyleBackColor = True
        '
        'chkDTSFunctionAdminDips_Acs
        '
        Me.chkDTSFunctionAdminDips_Acs.AutoSize = True
        Me.chkDTSFunctionAdminDips_Acs.Location = New System.Drawing.Point(33, 205)
        Me.chkDTSFunctionAdminDips_Acs.Name = "chkDTSFunctionAdminDips_Acs"
        Me.chkDTSFunctionAdminDips_Acs.Size = New System.Drawing.Size(180, 17)
        Me.chkDTSFunctionAdminDips_Acs.TabIndex = 20
        Me.chkDTSFunctionAdminDips_Acs.Text = "DTS機能管理者画面表示設定"
        Me.chkDTSFunctionAdminDips_Acs.UseVisualStyleBackColor = True
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.Location = New System.Drawing.Point(12, 230)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(192, 24)
        Me.lblCount.TabIndex = 0
        Me.lblCount.Text = "Label1"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkLine1_Acs
        '
        Me.chkLine1_Acs.AutoSize = True
        Me.chkLine1_Acs.Location = New System.Drawing.Point(33, 37)
        Me.chkLine1_Acs.Name = "chkLine1_Acs"
        Me.chkLine1_Acs.Size = New System.Drawing.Size(59, 17)
        Me.chkLine1_Acs.TabIndex = 21
        Me.chkLine1_Acs.Text = " 回線1"
        Me.chkLine1_Acs.UseVisualStyleBackColor = True
        '
        'chkLine2_Acs
        '
        Me.chkLine2_Acs.AutoSize = True
        Me.chkLine2_Acs.Location = New System.Drawing.Point(33, 60)
        Me.chkLine2_Acs.Name = "chkLine2_Acs"
        Me.chkLine2_Acs.Size = New System.Drawing.Size(59, 17)
        Me.chkLine2_Acs.TabIndex = 22
        Me.chkLine2_Acs.Text = " 回線2"
        Me.chkLine2_Acs.UseVisualStyleBackColor = True
        '
        'chkLine3_Acs
        '
        Me.chkLine3_Acs.AutoSize = True
        Me.chkLine3_Acs.Location = New System.Drawing.Point(33, 83)
        Me.chkLine3_Acs.Name = "chkLine3_Acs"
        Me.chkLine3_Acs.Size = New System.Drawing.Size(59, 17)
        Me.chkLine3_Acs.TabIndex = 23
        Me.chkLine3_Acs.Text = " 回線3"
        Me.chkLine3_Acs.UseVisualStyleBackColor = True
        '
        'chkLine4_Acs
        '
        Me.chkLine4_Acs.AutoSize = True
        Me.chkLine4_Acs.Location = New System.Drawing.Point(33, 106)
        Me.chkLine4_Acs.Name = "chkLine4_Acs"
        Me.chkLine4_Acs.Size = New System.Drawing.Size(59, 17)
        Me.chkLine4_Acs.TabIndex = 24
        Me.chkLine4_Acs.Text = " 回線4"
        Me.chkLine4_Acs.UseVisualStyleBackColor = True
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.AutoSize = True
        Me.lblTitle_Acs.Location = New System.Drawing.Point(15, 14)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(54, 13)
        Me.lblTitle_Acs.TabIndex = 25
        Me.lblTitle_Acs.Text = "VoIP設定"
        '
        'EditContextMenu
        '
        Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit_AcsD, Me.ctmRemove})
        '
        'ctmEdit_AcsD
        '
        Me.ctmEdit_AcsD.Index = 0
        Me.ctmEdit_AcsD.Text = "Edit"
        '
        'ctmRemove
        '
        Me.ctmRemove.Index = 1
        Me.ctmRemove.Text = "Delete"
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(33, 385)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.Size = New System.Drawing.Size(311, 43)
        Me.lblDetail.TabIndex = 86
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(9, 385)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 87
        Me.pctInformation.TabStop = False
        '
        'ctlErrorPageReDial
        '
        Me.ctlErrorPageReDial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctlErrorPageReDial.Location = New System.Drawing.Point(283, 130)
        Me.ctlErrorPageReDial.MaxLength = 32767
        Me.ctlErrorPageReDial.Name = "ctlErrorPageReDial"
        Me.ctlErrorPageReDial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlErrorPageReDial.Size = New System.Drawing.Size(314, 20)
        Me.ctlErrorPageReDial.SupplementText = "Label1"
        Me.ctlErrorPageReDial.TabIndex = 9
        Me.ctlErrorPageReDial.TextReadOnly = False
        '
        'lblDispCount
        '
        Me.lblDispCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDispCount.Location = New System.Drawing.Point(223, 230)
        Me.lblDispCount.Name = "lblDispCount"
        Me.lblDispCount.Size = New System.Drawing.Size(150, 24)
        Me.lblDispCount.TabIndex = 88
        Me.lblDispCount.Text = "lblDispCount"
        Me.lblDispCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UCtlAdminVoIPSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblDispCount)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.chkLine4_Acs)
        Me.Controls.Add(Me.chkLine3_Acs)
        Me.Controls.Add(Me.chkLine2_Acs)
        Me.Controls.Add(Me.chkLine1_Acs)
        Me.Controls.Add(Me.chkDTSFunctionAdminDips_Acs)
        Me.Controls.Add(Me.chkECMFunctionAdminDips_Acs)
        Me.Controls.Add(Me.chkDTS_Acs)
        Me.Controls.Add(Me.btnDelete_Acs)
        Me.Controls.Add(Me.btnEdit_Acs)
        Me.Controls.Add(Me.lstLineList)
        Me.Controls.Add(Me.ctlErrorPageReDial)
        Me.Controls.Add(Me.lbIErrorPageReDial_Acs)
        Me.Controls.Add(Me.lblCount)
        Me.Name = "UCtlAdminVoIPSetting"
        Me.Size = New System.Drawing.Size(600, 466)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSep As System.Windows.Forms.Label

    Friend WithEvents ctlErrorPageReDial As GUI.UserComponent.PsaInputText
    Friend WithEvents lbIErrorPageReDial_Acs As System.Windows.Forms.Label

    Friend WithEvents lstLineList As System.Windows.Forms.ListView
    Friend WithEvents btnEdit_Acs As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button

    Friend WithEvents chkDTS_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkECMFunctionAdminDips_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkDTSFunctionAdminDips_Acs As System.Windows.Forms.CheckBox

    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents chkLine1_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkLine2_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkLine3_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkLine4_Acs As System.Windows.Forms.CheckBox
    Private WithEvents lblTitle_Acs As Label
    Friend WithEvents EditContextMenu As ContextMenu
    Friend WithEvents ctmRemove As MenuItem
    Friend WithEvents ctmEdit_AcsD As MenuItem
    Friend WithEvents lblDetail As TextBox
    Friend WithEvents pctInformation As PictureBox
    Friend WithEvents lblDispCount As System.Windows.Forms.Label
End Class
End Namespace
