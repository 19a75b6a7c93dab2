Namespace GUI.MdiChild.AuthSetting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpAuthDeviceInfo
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

    Friend lblAuthDeviceInfo As System.Windows.Forms.Label
    Friend grpBioDeviceSetting As System.Windows.Forms.GroupBox
    Friend lstBioDeviceSetting As System.Windows.Forms.ListView
    Friend pnlTop As System.Windows.Forms.Panel
    Friend grpCommonSetting As System.Windows.Forms.GroupBox
    Friend lstCommonSetting As System.Windows.Forms.ListView
    Friend ToolTip1 As System.Windows.Forms.ToolTip
    Friend grpICCardDeviceSetting As System.Windows.Forms.GroupBox
    Friend lstICCardDeviceSetting As System.Windows.Forms.ListView

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。  
    'コード エディターでは、変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblAuthDeviceInfo = New System.Windows.Forms.Label()
        Me.grpBioDeviceSetting = New System.Windows.Forms.GroupBox()
        Me.lstBioDeviceSetting = New System.Windows.Forms.ListView()
        Me.grpICCardDeviceSetting = New System.Windows.Forms.GroupBox()
        Me.lstICCardDeviceSetting = New System.Windows.Forms.ListView()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.grpCommonSetting = New System.Windows.Forms.GroupBox()
        Me.lstCommonSetting = New System.Windows.Forms.ListView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpBioDeviceSetting.SuspendLayout()
        Me.grpICCardDeviceSetting.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.grpCommonSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAuthDeviceInfo
        '
        Me.lblAuthDeviceInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblAuthDeviceInfo.Name = "lblAuthDeviceInfo"
        Me.lblAuthDeviceInfo.Size = New System.Drawing.Size(484, 23)
        Me.lblAuthDeviceInfo.TabIndex = 4
        Me.lblAuthDeviceInfo.Text = "システム情報"
        '
        'grpBioDeviceSetting
        '
        Me.grpBioDeviceSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBioDeviceSetting.Controls.Add(Me.lstBioDeviceSetting)
        Me.grpBioDeviceSetting.Location = New System.Drawing.Point(8, 130)
        Me.grpBioDeviceSetting.Name = "grpBioDeviceSetting"
        Me.grpBioDeviceSetting.Size = New System.Drawing.Size(512, 94)
        Me.grpBioDeviceSetting.TabIndex = 4
        Me.grpBioDeviceSetting.TabStop = False
        Me.grpBioDeviceSetting.Text = "生体認証装置設定"
        '
        'lstBioDeviceSetting
        '
        Me.lstBioDeviceSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstBioDeviceSetting.BackColor = System.Drawing.SystemColors.Control
        Me.lstBioDeviceSetting.Location = New System.Drawing.Point(8, 16)
        Me.lstBioDeviceSetting.Name = "lstBioDeviceSetting"
        Me.lstBioDeviceSetting.Size = New System.Drawing.Size(496, 74)
        Me.lstBioDeviceSetting.TabIndex = 0
        Me.lstBioDeviceSetting.UseCompatibleStateImageBehavior = False
        '
        'grpICCardDeviceSetting
        '
        Me.grpICCardDeviceSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpICCardDeviceSetting.Controls.Add(Me.lstICCardDeviceSetting)
        Me.grpICCardDeviceSetting.Location = New System.Drawing.Point(8, 230)
        Me.grpICCardDeviceSetting.Name = "grpICCardDeviceSetting"
        Me.grpICCardDeviceSetting.Size = New System.Drawing.Size(512, 157)
        Me.grpICCardDeviceSetting.TabIndex = 5
        Me.grpICCardDeviceSetting.TabStop = False
        Me.grpICCardDeviceSetting.Text = "ICカード認証装置設定"
        '
        'lstICCardDeviceSetting
        '
        Me.lstICCardDeviceSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstICCardDeviceSetting.BackColor = System.Drawing.SystemColors.Control
        Me.lstICCardDeviceSetting.Location = New System.Drawing.Point(8, 16)
        Me.lstICCardDeviceSetting.Name = "lstICCardDeviceSetting"
        Me.lstICCardDeviceSetting.Size = New System.Drawing.Size(496, 137)
        Me.lstICCardDeviceSetting.TabIndex = 0
        Me.lstICCardDeviceSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblAuthDeviceInfo)
        Me.pnlTop.Controls.Add(Me.grpCommonSetting)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(529, 124)
        Me.pnlTop.TabIndex = 3
        '
        'grpCommonSetting
        '
        Me.grpCommonSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCommonSetting.Controls.Add(Me.lstCommonSetting)
        Me.grpCommonSetting.Location = New System.Drawing.Point(8, 36)
        Me.grpCommonSetting.Name = "grpCommonSetting"
        Me.grpCommonSetting.Size = New System.Drawing.Size(512, 81)
        Me.grpCommonSetting.TabIndex = 0
        Me.grpCommonSetting.TabStop = False
        Me.grpCommonSetting.Text = "共通設定"
        '
        'lstCommonSetting
        '
        Me.lstCommonSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstCommonSetting.BackColor = System.Drawing.SystemColors.Control
        Me.lstCommonSetting.Location = New System.Drawing.Point(8, 16)
        Me.lstCommonSetting.Name = "lstCommonSetting"
        Me.lstCommonSetting.Size = New System.Drawing.Size(496, 61)
        Me.lstCommonSetting.TabIndex = 0
        Me.lstCommonSetting.UseCompatibleStateImageBehavior = False
        '
        'MfpAuthDeviceInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpICCardDeviceSetting)
        Me.Controls.Add(Me.grpBioDeviceSetting)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "MfpAuthDeviceInfo"
        Me.Size = New System.Drawing.Size(529, 429)
        AddHandler Me.Load, AddressOf Me.MfpSystemInfo_Load
        Me.grpBioDeviceSetting.ResumeLayout(False)
        Me.grpICCardDeviceSetting.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.grpCommonSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
