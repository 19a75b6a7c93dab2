Namespace GUI.MdiChild.AdminSetting.UserControl
    Partial Class UCtlAdminWeeklyTimerLearningSetting
        Inherits System.Windows.Forms.UserControl

        'コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents lblAutoAdjustmentLevel_Acs As System.Windows.Forms.Label
        Friend WithEvents cmbAutoAdjustmentLevel As System.Windows.Forms.ComboBox
        Friend WithEvents chkUsageDataClear_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminWeeklyTimerLearningSetting))
            Me.chkData_Acs = New System.Windows.Forms.CheckBox()
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.lblAutoAdjustmentLevel_Acs = New System.Windows.Forms.Label()
            Me.cmbAutoAdjustmentLevel = New System.Windows.Forms.ComboBox()
            Me.chkUsageDataClear_Acs = New System.Windows.Forms.CheckBox()
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'chkData_Acs
            '
            Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkData_Acs.Location = New System.Drawing.Point(16, 8)
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.Size = New System.Drawing.Size(464, 20)
            Me.chkData_Acs.TabIndex = 0
            Me.chkData_Acs.Text = "学習機能を有効にする"
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 89)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(440, 103)
            Me.lblDetail.TabIndex = 1
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(18, 89)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 83
            Me.pctInformation.TabStop = False
            '
            'lblAutoAdjustmentLevel_Acs
            '
            Me.lblAutoAdjustmentLevel_Acs.Location = New System.Drawing.Point(14, 34)
            Me.lblAutoAdjustmentLevel_Acs.Name = "lblAutoAdjustmentLevel_Acs"
            Me.lblAutoAdjustmentLevel_Acs.Size = New System.Drawing.Size(156, 28)
            Me.lblAutoAdjustmentLevel_Acs.TabIndex = 86
            Me.lblAutoAdjustmentLevel_Acs.Text = "自動調整レベル"
            '
            'cmbAutoAdjustmentLevel
            '
            Me.cmbAutoAdjustmentLevel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cmbAutoAdjustmentLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbAutoAdjustmentLevel.Location = New System.Drawing.Point(176, 31)
            Me.cmbAutoAdjustmentLevel.Name = "cmbAutoAdjustmentLevel"
            Me.cmbAutoAdjustmentLevel.Size = New System.Drawing.Size(101, 20)
            Me.cmbAutoAdjustmentLevel.TabIndex = 87
            '
            'chkUsageDataClear_Acs
            '
            Me.chkUsageDataClear_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkUsageDataClear_Acs.Location = New System.Drawing.Point(70, 63)
            Me.chkUsageDataClear_Acs.Name = "chkUsageDataClear_Acs"
            Me.chkUsageDataClear_Acs.Size = New System.Drawing.Size(408, 20)
            Me.chkUsageDataClear_Acs.TabIndex = 88
            Me.chkUsageDataClear_Acs.Text = "学習済みタイマーを初期化する"
            '
            'UCtlAdminWeeklyTimerLearningSetting
            '
            Me.Controls.Add(Me.chkUsageDataClear_Acs)
            Me.Controls.Add(Me.cmbAutoAdjustmentLevel)
            Me.Controls.Add(Me.lblAutoAdjustmentLevel_Acs)
            Me.Controls.Add(Me.chkData_Acs)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlAdminWeeklyTimerLearningSetting"
            Me.Size = New System.Drawing.Size(496, 204)
            CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

    End Class
End Namespace
