Namespace GUI.MdiChild.AuthSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlIPFilteringInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlIPFilteringInfo))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.chkData_Acs = New System.Windows.Forms.CheckBox
        Me.btnEdit_AcsD = New System.Windows.Forms.Button
        Me.btnClear_Acs = New System.Windows.Forms.Button
        Me.lstAdmission = New System.Windows.Forms.ListView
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
        Me.lblDetail.Location = New System.Drawing.Point(40, 148)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 36)
        Me.lblDetail.TabIndex = 4
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 148)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 66
        Me.pctInformation.TabStop = False
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(16, 0)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkData_Acs.TabIndex = 0
        Me.chkData_Acs.Text = "CheckBox1"
        '
        'btnEdit_AcsD
        '
        Me.btnEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
        Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit_AcsD.Location = New System.Drawing.Point(416, 24)
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Size = New System.Drawing.Size(144, 29)
        Me.btnEdit_AcsD.TabIndex = 2
        Me.btnEdit_AcsD.Tag = "02721"
        Me.btnEdit_AcsD.Text = "編集..."
        '
        'btnClear_Acs
        '
        Me.btnClear_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear_Acs.Image = CType(resources.GetObject("btnClear_Acs.Image"), System.Drawing.Image)
        Me.btnClear_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClear_Acs.Location = New System.Drawing.Point(416, 59)
        Me.btnClear_Acs.Name = "btnClear_Acs"
        Me.btnClear_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnClear_Acs.TabIndex = 3
        Me.btnClear_Acs.Text = "クリア"
        '
        'lstAdmission
        '
        Me.lstAdmission.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAdmission.BackColor = System.Drawing.SystemColors.Window
        Me.lstAdmission.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAdmission.Location = New System.Drawing.Point(16, 24)
        Me.lstAdmission.Name = "lstAdmission"
        Me.lstAdmission.Size = New System.Drawing.Size(384, 112)
        Me.lstAdmission.TabIndex = 1
        Me.lstAdmission.UseCompatibleStateImageBehavior = False
        '
        'UCtlIPFilteringInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lstAdmission)
        Me.Controls.Add(Me.btnClear_Acs)
        Me.Controls.Add(Me.btnEdit_AcsD)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlIPFilteringInfo"
        Me.Size = New System.Drawing.Size(576, 190)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents chkData_Acs As CheckBox
    Friend WithEvents btnEdit_AcsD As Button
    Friend WithEvents btnClear_Acs As Button
    Friend WithEvents lstAdmission As System.Windows.Forms.ListView
End Class
End Namespace
