' Counterpart of plugin 001's FSelectIpseceList (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Partial Class FSelectIpseceList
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

    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlList As System.Windows.Forms.Panel
    Friend WithEvents lstRecord As System.Windows.Forms.ListView
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents lblTitleCount As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlList = New System.Windows.Forms.Panel()
        Me.lblData = New System.Windows.Forms.Label()
        Me.lstRecord = New System.Windows.Forms.ListView()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lblTitleCount = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.pnlList.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(4, 2)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(580, 30)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_User_FEdit_cmbTrackName_lblTitle_Acs_ToolTip
        Me.lblMessage.Text = "{0}を選択してください。"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(362, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 24)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "76187"
        Me.btnOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.btnOK, "ToolTip_Button_OK")
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(478, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 24)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_User_FEdit_cmbTrackName_lblTitle_Acs_ToolTip
        Me.btnCancel.Text = "キャンセル"
        Me.ToolTip1.SetToolTip(Me.btnCancel, "ToolTip_Button_Cancel")
        '
        'pnlList
        '
        Me.pnlList.Controls.Add(Me.lblData)
        Me.pnlList.Controls.Add(Me.lstRecord)
        Me.pnlList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlList.Location = New System.Drawing.Point(0, 64)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(592, 324)
        Me.pnlList.TabIndex = 1
        '
        'lblData
        '
        Me.lblData.Location = New System.Drawing.Point(6, 0)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(580, 24)
        Me.lblData.TabIndex = 0
        Me.lblData.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_User_FEdit_cmbTrackName_lblTitle_Acs_ToolTip
        Me.lblData.Text = "{0}リスト"
        Me.lblData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstRecord
        '
        Me.lstRecord.Location = New System.Drawing.Point(4, 24)
        Me.lstRecord.Name = "lstRecord"
        Me.lstRecord.Size = New System.Drawing.Size(584, 292)
        Me.lstRecord.TabIndex = 1
        Me.lstRecord.UseCompatibleStateImageBehavior = False
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.btnOK)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Controls.Add(Me.lnkHelp)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 388)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(592, 48)
        Me.pnlFooter.TabIndex = 2
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(88, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_GUI_Setting_Authentication_User_FEdit_cmbTrackName_lblTitle_Acs_ToolTip
        '
        'lblTitleCount
        '
        Me.lblTitleCount.Location = New System.Drawing.Point(500, 36)
        Me.lblTitleCount.Name = "lblTitleCount"
        Me.lblTitleCount.Size = New System.Drawing.Size(84, 24)
        Me.lblTitleCount.TabIndex = 3
        Me.lblTitleCount.Text = "件"
        Me.lblTitleCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitleCount.Visible = False
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(344, 36)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(152, 24)
        Me.lblCount.TabIndex = 4
        Me.lblCount.Text = "0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCount.Visible = False
        '
        'FSelectIpseceList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(592, 436)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lblTitleCount)
        Me.Controls.Add(Me.pnlList)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.lblMessage)
        Me.Name = "FSelectIpseceList"
        Me.Text = "{0}の選択"
        Me.pnlList.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#Policy")

    End Sub

End Class
End Namespace
