Namespace GUI.Main.SuperRestore
Partial Class FSuperRestoreWizard
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ttpWizardBase = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnBack_Acs = New System.Windows.Forms.Button()
        Me.btnNext_Acs = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlHeader_No = New System.Windows.Forms.Panel()
        Me.lblProcess_No = New System.Windows.Forms.Label()
        Me.lblTitle_No = New System.Windows.Forms.Label()
        Me.hlpWizardBase = New System.Windows.Forms.HelpProvider()
        Me.pnlFooter_No = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.pnlClient_No = New System.Windows.Forms.Panel()
        Me.pnlHeader_No.SuspendLayout()
        Me.pnlFooter_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack_Acs
        '
        Me.btnBack_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack_Acs.Location = New System.Drawing.Point(228, 16)
        Me.btnBack_Acs.Name = "btnBack_Acs"
        Me.btnBack_Acs.Size = New System.Drawing.Size(108, 25)
        Me.btnBack_Acs.TabIndex = 1
        Me.btnBack_Acs.Tag = "02071"
        Me.btnBack_Acs.Text = "戻る(&B)"
        Me.ttpWizardBase.SetToolTip(Me.btnBack_Acs, "40002")
        '
        'btnNext_Acs
        '
        Me.btnNext_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext_Acs.Location = New System.Drawing.Point(338, 16)
        Me.btnNext_Acs.Name = "btnNext_Acs"
        Me.btnNext_Acs.Size = New System.Drawing.Size(108, 25)
        Me.btnNext_Acs.TabIndex = 0
        Me.btnNext_Acs.Tag = "02831"
        Me.btnNext_Acs.Text = "次へ(&N)"
        Me.ttpWizardBase.SetToolTip(Me.btnNext_Acs, "40001")
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 16)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "キャンセル"
        Me.ttpWizardBase.SetToolTip(Me.btnCancel, "40003")
        '
        'pnlHeader_No
        '
        Me.pnlHeader_No.BackColor = System.Drawing.SystemColors.Window
        Me.pnlHeader_No.Controls.Add(Me.lblProcess_No)
        Me.pnlHeader_No.Controls.Add(Me.lblTitle_No)
        Me.pnlHeader_No.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader_No.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader_No.Name = "pnlHeader_No"
        Me.pnlHeader_No.Size = New System.Drawing.Size(594, 52)
        Me.pnlHeader_No.TabIndex = 0
        '
        'lblProcess_No
        '
        Me.lblProcess_No.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProcess_No.Location = New System.Drawing.Point(536, 4)
        Me.lblProcess_No.Name = "lblProcess_No"
        Me.lblProcess_No.Size = New System.Drawing.Size(56, 44)
        Me.lblProcess_No.TabIndex = 1
        Me.lblProcess_No.Tag = "02591"
        Me.lblProcess_No.Text = "88 / 88"
        Me.lblProcess_No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle_No
        '
        Me.lblTitle_No.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle_No.Location = New System.Drawing.Point(4, 4)
        Me.lblTitle_No.Name = "lblTitle_No"
        Me.lblTitle_No.Size = New System.Drawing.Size(530, 124)
        Me.lblTitle_No.TabIndex = 0
        Me.lblTitle_No.Tag = "02971"
        Me.lblTitle_No.Text = "Beim letzten Mal wurde der folgende Prozess abnormal beendet. " & Global.Microsoft.VisualBasic.ChrW(92) & "nWollen Sie die Authentifizierungseinstellungen auf die vorherigen W" & _
    "erte wiederherstellen?"
        '
        'hlpWizardBase
        '
        Me.hlpWizardBase.HelpNamespace = "AdminToolHelp.chm"
        '
        'pnlFooter_No
        '
        Me.pnlFooter_No.Controls.Add(Me.btnBack_Acs)
        Me.pnlFooter_No.Controls.Add(Me.btnNext_Acs)
        Me.pnlFooter_No.Controls.Add(Me.btnCancel)
        Me.pnlFooter_No.Controls.Add(Me.LinkLabel1)
        Me.pnlFooter_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter_No.Location = New System.Drawing.Point(0, 363)
        Me.pnlFooter_No.Name = "pnlFooter_No"
        Me.pnlFooter_No.Size = New System.Drawing.Size(594, 52)
        Me.pnlFooter_No.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 16)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(84, 22)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ヘルプ(F1)"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlClient_No
        '
        Me.pnlClient_No.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlClient_No.Location = New System.Drawing.Point(0, 52)
        Me.pnlClient_No.Name = "pnlClient_No"
        Me.pnlClient_No.Size = New System.Drawing.Size(594, 311)
        Me.pnlClient_No.TabIndex = 1
        '
        'FSuperRestoreWizard
        '
        Me.AcceptButton = Me.btnNext_Acs
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(594, 415)
        Me.Controls.Add(Me.pnlClient_No)
        Me.Controls.Add(Me.pnlHeader_No)
        Me.Controls.Add(Me.pnlFooter_No)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.hlpWizardBase.SetHelpKeyword(Me, "/data/ABU2_superRestore.html")
        Me.hlpWizardBase.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FSuperRestoreWizard"
        Me.hlpWizardBase.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.Text = "認証設定の復元"
        Me.pnlHeader_No.ResumeLayout(False)
        Me.pnlFooter_No.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ttpWizardBase As System.Windows.Forms.ToolTip
    Friend WithEvents hlpWizardBase As System.Windows.Forms.HelpProvider
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlHeader_No As System.Windows.Forms.Panel
    Friend WithEvents lblProcess_No As System.Windows.Forms.Label
    Friend WithEvents lblTitle_No As System.Windows.Forms.Label
    Friend WithEvents pnlFooter_No As System.Windows.Forms.Panel
    Friend WithEvents pnlClient_No As System.Windows.Forms.Panel
    Friend WithEvents btnBack_Acs As System.Windows.Forms.Button
    Friend WithEvents btnNext_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
End Namespace
