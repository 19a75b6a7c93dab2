Namespace GUI.MdiChild.AuthSetting
Partial Class MfpExServerDownSetting
    Inherits AbstractMfpView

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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.pnlDispMode = New System.Windows.Forms.Panel()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlClickInfoOverwrite = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck()
        Me.ctlCollectionLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText()
        Me.ctlBoxLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText()
        Me.ctlPrintLimitMonochrome = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText()
        Me.ctlPrintLimitColor = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText()
        Me.ctlPrintLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText()
        Me.ctlServerDownLimit = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.pnlMode.SuspendLayout()
        Me.pnlDispMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(824, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 696)
        Me.pnlRight.TabIndex = 4
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 696)
        Me.pnlLeft.TabIndex = 5
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.pnlDispMode)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(12, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(812, 32)
        Me.pnlMode.TabIndex = 6
        '
        'pnlDispMode
        '
        Me.pnlDispMode.Controls.Add(Me.lblMode)
        Me.pnlDispMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDispMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlDispMode.Name = "pnlDispMode"
        Me.pnlDispMode.Size = New System.Drawing.Size(812, 32)
        Me.pnlDispMode.TabIndex = 4
        '
        'lblMode
        '
        Me.lblMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMode.Location = New System.Drawing.Point(0, 0)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(812, 32)
        Me.lblMode.TabIndex = 3
        Me.lblMode.Text = "拡張サーバーダウン時の上限設定"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(812, 20)
        Me.lblTitle_Acs.TabIndex = 7
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(812, 168)
        Me.lstSetting.TabIndex = 8
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(812, 4)
        Me.Splitter1.TabIndex = 9
        Me.Splitter1.TabStop = False
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(812, 472)
        Me.pnlDetail.TabIndex = 10
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlClickInfoOverwrite)
        Me.grpSetting.Controls.Add(Me.ctlCollectionLimit)
        Me.grpSetting.Controls.Add(Me.ctlBoxLimit)
        Me.grpSetting.Controls.Add(Me.ctlPrintLimitMonochrome)
        Me.grpSetting.Controls.Add(Me.ctlPrintLimitColor)
        Me.grpSetting.Controls.Add(Me.ctlPrintLimit)
        Me.grpSetting.Controls.Add(Me.ctlServerDownLimit)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(812, 452)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlClickInfoOverwrite
        '
        Me.ctlClickInfoOverwrite.HelpText = "Click情報が蓄積上限数を超えた場合にClick情報を上書きするかどうかを設定します。"
        Me.ctlClickInfoOverwrite.Location = New System.Drawing.Point(418, 117)
        Me.ctlClickInfoOverwrite.Name = "ctlClickInfoOverwrite"
        Me.ctlClickInfoOverwrite.Size = New System.Drawing.Size(375, 88)
        Me.ctlClickInfoOverwrite.TabIndex = 31
        Me.ctlClickInfoOverwrite.TitleText = "Click情報の上書きをする"
        '
        'ctlCollectionLimit
        '
        Me.ctlCollectionLimit.CheckText = "使用許可する"
        Me.ctlCollectionLimit.HelpText = "拡張サーバーダウン時に使用可能な課金の上限値を設定します。"
        Me.ctlCollectionLimit.LabelText = "上限値:"
        Me.ctlCollectionLimit.Location = New System.Drawing.Point(418, 18)
        Me.ctlCollectionLimit.Name = "ctlCollectionLimit"
        Me.ctlCollectionLimit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlCollectionLimit.Size = New System.Drawing.Size(466, 93)
        Me.ctlCollectionLimit.TabIndex = 30
        '
        'ctlBoxLimit
        '
        Me.ctlBoxLimit.CheckText = "使用許可する"
        Me.ctlBoxLimit.HelpText = "拡張サーバーダウン時に使用可能な個人ボックスの上限値を設定します。"
        Me.ctlBoxLimit.LabelText = "上限値:"
        Me.ctlBoxLimit.Location = New System.Drawing.Point(6, 339)
        Me.ctlBoxLimit.Name = "ctlBoxLimit"
        Me.ctlBoxLimit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlBoxLimit.Size = New System.Drawing.Size(466, 93)
        Me.ctlBoxLimit.TabIndex = 29
        '
        'ctlPrintLimitMonochrome
        '
        Me.ctlPrintLimitMonochrome.CheckText = "使用許可する"
        Me.ctlPrintLimitMonochrome.HelpText = "拡張サーバーダウン時に使用可能なプリント(ブラック)の上限値を設定します。"
        Me.ctlPrintLimitMonochrome.LabelText = "上限値:"
        Me.ctlPrintLimitMonochrome.Location = New System.Drawing.Point(6, 253)
        Me.ctlPrintLimitMonochrome.Name = "ctlPrintLimitMonochrome"
        Me.ctlPrintLimitMonochrome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlPrintLimitMonochrome.Size = New System.Drawing.Size(466, 93)
        Me.ctlPrintLimitMonochrome.TabIndex = 28
        '
        'ctlPrintLimitColor
        '
        Me.ctlPrintLimitColor.CheckText = "使用許可する"
        Me.ctlPrintLimitColor.HelpText = "拡張サーバーダウン時に使用可能なプリント(カラー)の上限値を設定します。"
        Me.ctlPrintLimitColor.LabelText = "上限値:"
        Me.ctlPrintLimitColor.Location = New System.Drawing.Point(6, 171)
        Me.ctlPrintLimitColor.Name = "ctlPrintLimitColor"
        Me.ctlPrintLimitColor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlPrintLimitColor.Size = New System.Drawing.Size(466, 93)
        Me.ctlPrintLimitColor.TabIndex = 27
        '
        'ctlPrintLimit
        '
        Me.ctlPrintLimit.CheckText = "使用許可する"
        Me.ctlPrintLimit.HelpText = "拡張サーバーダウン時に使用可能なプリント(トータル)の上限値を設定します。"
        Me.ctlPrintLimit.LabelText = "上限値:"
        Me.ctlPrintLimit.Location = New System.Drawing.Point(6, 86)
        Me.ctlPrintLimit.Name = "ctlPrintLimit"
        Me.ctlPrintLimit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlPrintLimit.Size = New System.Drawing.Size(466, 93)
        Me.ctlPrintLimit.TabIndex = 26
        '
        'ctlServerDownLimit
        '
        Me.ctlServerDownLimit.HelpText = "拡張サーバーダウン時に上限管理するかどうかを設定します。"
        Me.ctlServerDownLimit.Location = New System.Drawing.Point(6, 18)
        Me.ctlServerDownLimit.Name = "ctlServerDownLimit"
        Me.ctlServerDownLimit.Size = New System.Drawing.Size(353, 74)
        Me.ctlServerDownLimit.TabIndex = 25
        Me.ctlServerDownLimit.TitleText = "拡張サーバーダウン時の上限を設定する"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(812, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MfpExServerDownSetting
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpExServerDownSetting"
        Me.Size = New System.Drawing.Size(836, 696)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDispMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents pnlDispMode As System.Windows.Forms.Panel
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents ctlServerDownLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
    Friend WithEvents ctlPrintLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText
    Friend WithEvents ctlClickInfoOverwrite As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheck
    Friend WithEvents ctlCollectionLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText
    Friend WithEvents ctlBoxLimit As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText
    Friend WithEvents ctlPrintLimitMonochrome As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText
    Friend WithEvents ctlPrintLimitColor As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.UserControl.UCtlCheckText

End Class
End Namespace
