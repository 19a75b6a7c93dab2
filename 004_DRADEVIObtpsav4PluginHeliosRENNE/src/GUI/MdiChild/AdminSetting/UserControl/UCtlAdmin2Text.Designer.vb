' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdmin2Text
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdmin2Text))
        Me.txtData = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.txtData2 = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText()
        Me.lblTitle2_Acs = New System.Windows.Forms.Label()
        Me.grpTitle = New System.Windows.Forms.GroupBox()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtData
        '
        Me.txtData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtData.Location = New System.Drawing.Point(16, 41)
        Me.txtData.MaxLength = 32767
        Me.txtData.Name = "txtData"
        Me.txtData.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtData.Size = New System.Drawing.Size(384, 20)
        Me.txtData.SupplementText = "Label1"
        Me.txtData.TabIndex = 70
        Me.txtData.TextReadOnly = False
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 116)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(440, 78)
        Me.lblDetail.TabIndex = 71
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(15, 116)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 72
        Me.pctInformation.TabStop = False
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle_Acs.Location = New System.Drawing.Point(16, 19)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(440, 20)
        Me.lblTitle_Acs.TabIndex = 69
        Me.lblTitle_Acs.Text = "Label1"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData2
        '
        Me.txtData2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtData2.Location = New System.Drawing.Point(15, 86)
        Me.txtData2.MaxLength = 32767
        Me.txtData2.Name = "txtData2"
        Me.txtData2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtData2.Size = New System.Drawing.Size(385, 22)
        Me.txtData2.SupplementText = "Label1"
        Me.txtData2.TabIndex = 74
        Me.txtData2.TextReadOnly = False
        '
        'lblTitle2_Acs
        '
        Me.lblTitle2_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle2_Acs.Location = New System.Drawing.Point(15, 62)
        Me.lblTitle2_Acs.Name = "lblTitle2_Acs"
        Me.lblTitle2_Acs.Size = New System.Drawing.Size(441, 22)
        Me.lblTitle2_Acs.TabIndex = 73
        Me.lblTitle2_Acs.Text = "Label1"
        Me.lblTitle2_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Location = New System.Drawing.Point(3, 0)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(477, 110)
        Me.grpTitle.TabIndex = 75
        Me.grpTitle.TabStop = False
        Me.grpTitle.Text = "GroupBox1"
        '
        'UCtlAdmin2Text
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.txtData2)
        Me.Controls.Add(Me.lblTitle2_Acs)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.grpTitle)
        Me.Name = "UCtlAdmin2Text"
        Me.Size = New System.Drawing.Size(496, 204)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtData As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents txtData2 As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblTitle2_Acs As System.Windows.Forms.Label
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox

End Class
End Namespace
