Namespace GUI.Main.ChangeCounterArea
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeCounterAreaEditPanel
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
        Me.components = New System.ComponentModel.Container()
        Me.trbChangeArea = New System.Windows.Forms.TrackBar()
        Me.lblUserBefore = New System.Windows.Forms.Label()
        Me.lblUserBeforeCount_No = New System.Windows.Forms.Label()
        Me.lblUserAfterCount_No = New System.Windows.Forms.Label()
        Me.lblUserAfter = New System.Windows.Forms.Label()
        Me.lblUserCountRange_No = New System.Windows.Forms.Label()
        Me.grpUser = New System.Windows.Forms.GroupBox()
        Me.grpTrack = New System.Windows.Forms.GroupBox()
        Me.lblTrackBefore = New System.Windows.Forms.Label()
        Me.lblTrackBeforeCount_No = New System.Windows.Forms.Label()
        Me.lblTrackAfterCount_No = New System.Windows.Forms.Label()
        Me.lblTrackAfter = New System.Windows.Forms.Label()
        Me.lblTrackCountRange_No = New System.Windows.Forms.Label()
        Me.lblMaxEntry = New System.Windows.Forms.Label()
        Me.lblMaxEntryCount_No = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblUserCountSetting_Acs = New System.Windows.Forms.Label()
        Me.lblUserMinValue_No = New System.Windows.Forms.Label()
        Me.lblUserMaxValue_No = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.trbChangeArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUser.SuspendLayout()
        Me.grpTrack.SuspendLayout()
        Me.SuspendLayout()
        '
        'trbChangeArea
        '
        Me.trbChangeArea.Location = New System.Drawing.Point(10, 245)
        Me.trbChangeArea.Maximum = 1000
        Me.trbChangeArea.Name = "trbChangeArea"
        Me.trbChangeArea.Size = New System.Drawing.Size(574, 45)
        Me.trbChangeArea.TabIndex = 6
        Me.trbChangeArea.TickFrequency = 0
        AddHandler Me.trbChangeArea.ValueChanged, AddressOf Me.trbChangeArea_ValueChanged
        '
        'lblUserBefore
        '
        Me.lblUserBefore.Location = New System.Drawing.Point(9, 20)
        Me.lblUserBefore.Name = "lblUserBefore"
        Me.lblUserBefore.Size = New System.Drawing.Size(151, 32)
        Me.lblUserBefore.TabIndex = 0
        Me.lblUserBefore.Text = "変更前:"
        '
        'lblUserBeforeCount_No
        '
        Me.lblUserBeforeCount_No.Location = New System.Drawing.Point(166, 20)
        Me.lblUserBeforeCount_No.Name = "lblUserBeforeCount_No"
        Me.lblUserBeforeCount_No.Size = New System.Drawing.Size(38, 32)
        Me.lblUserBeforeCount_No.TabIndex = 1
        Me.lblUserBeforeCount_No.Text = "999"
        Me.lblUserBeforeCount_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUserAfterCount_No
        '
        Me.lblUserAfterCount_No.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUserAfterCount_No.Location = New System.Drawing.Point(166, 57)
        Me.lblUserAfterCount_No.Name = "lblUserAfterCount_No"
        Me.lblUserAfterCount_No.Size = New System.Drawing.Size(38, 35)
        Me.lblUserAfterCount_No.TabIndex = 3
        Me.lblUserAfterCount_No.Text = "999"
        Me.lblUserAfterCount_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUserAfter
        '
        Me.lblUserAfter.Location = New System.Drawing.Point(9, 57)
        Me.lblUserAfter.Name = "lblUserAfter"
        Me.lblUserAfter.Size = New System.Drawing.Size(151, 35)
        Me.lblUserAfter.TabIndex = 2
        Me.lblUserAfter.Text = "変更後:"
        '
        'lblUserCountRange_No
        '
        Me.lblUserCountRange_No.Location = New System.Drawing.Point(210, 57)
        Me.lblUserCountRange_No.Name = "lblUserCountRange_No"
        Me.lblUserCountRange_No.Size = New System.Drawing.Size(66, 35)
        Me.lblUserCountRange_No.TabIndex = 4
        Me.lblUserCountRange_No.Text = "(130-890)"
        '
        'grpUser
        '
        Me.grpUser.Controls.Add(Me.lblUserBefore)
        Me.grpUser.Controls.Add(Me.lblUserBeforeCount_No)
        Me.grpUser.Controls.Add(Me.lblUserAfterCount_No)
        Me.grpUser.Controls.Add(Me.lblUserAfter)
        Me.grpUser.Controls.Add(Me.lblUserCountRange_No)
        Me.grpUser.Location = New System.Drawing.Point(8, 116)
        Me.grpUser.Name = "grpUser"
        Me.grpUser.Size = New System.Drawing.Size(280, 96)
        Me.grpUser.TabIndex = 3
        Me.grpUser.TabStop = False
        Me.grpUser.Text = "ユーザ数割り当て"
        '
        'grpTrack
        '
        Me.grpTrack.Controls.Add(Me.lblTrackBefore)
        Me.grpTrack.Controls.Add(Me.lblTrackBeforeCount_No)
        Me.grpTrack.Controls.Add(Me.lblTrackAfterCount_No)
        Me.grpTrack.Controls.Add(Me.lblTrackAfter)
        Me.grpTrack.Controls.Add(Me.lblTrackCountRange_No)
        Me.grpTrack.Location = New System.Drawing.Point(298, 116)
        Me.grpTrack.Name = "grpTrack"
        Me.grpTrack.Size = New System.Drawing.Size(280, 96)
        Me.grpTrack.TabIndex = 4
        Me.grpTrack.TabStop = False
        Me.grpTrack.Text = "部門数割り当て"
        '
        'lblTrackBefore
        '
        Me.lblTrackBefore.Location = New System.Drawing.Point(9, 20)
        Me.lblTrackBefore.Name = "lblTrackBefore"
        Me.lblTrackBefore.Size = New System.Drawing.Size(149, 32)
        Me.lblTrackBefore.TabIndex = 0
        Me.lblTrackBefore.Text = "変更前:"
        '
        'lblTrackBeforeCount_No
        '
        Me.lblTrackBeforeCount_No.Location = New System.Drawing.Point(166, 20)
        Me.lblTrackBeforeCount_No.Name = "lblTrackBeforeCount_No"
        Me.lblTrackBeforeCount_No.Size = New System.Drawing.Size(38, 32)
        Me.lblTrackBeforeCount_No.TabIndex = 1
        Me.lblTrackBeforeCount_No.Text = "999"
        Me.lblTrackBeforeCount_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTrackAfterCount_No
        '
        Me.lblTrackAfterCount_No.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTrackAfterCount_No.Location = New System.Drawing.Point(166, 57)
        Me.lblTrackAfterCount_No.Name = "lblTrackAfterCount_No"
        Me.lblTrackAfterCount_No.Size = New System.Drawing.Size(38, 35)
        Me.lblTrackAfterCount_No.TabIndex = 3
        Me.lblTrackAfterCount_No.Text = "999"
        Me.lblTrackAfterCount_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTrackAfter
        '
        Me.lblTrackAfter.Location = New System.Drawing.Point(9, 57)
        Me.lblTrackAfter.Name = "lblTrackAfter"
        Me.lblTrackAfter.Size = New System.Drawing.Size(149, 35)
        Me.lblTrackAfter.TabIndex = 2
        Me.lblTrackAfter.Text = "変更後:"
        '
        'lblTrackCountRange_No
        '
        Me.lblTrackCountRange_No.Location = New System.Drawing.Point(209, 57)
        Me.lblTrackCountRange_No.Name = "lblTrackCountRange_No"
        Me.lblTrackCountRange_No.Size = New System.Drawing.Size(65, 35)
        Me.lblTrackCountRange_No.TabIndex = 4
        Me.lblTrackCountRange_No.Text = "(130-890)"
        '
        'lblMaxEntry
        '
        Me.lblMaxEntry.Location = New System.Drawing.Point(18, 64)
        Me.lblMaxEntry.Name = "lblMaxEntry"
        Me.lblMaxEntry.Size = New System.Drawing.Size(150, 48)
        Me.lblMaxEntry.TabIndex = 1
        Me.lblMaxEntry.Text = "全登録可能数:"
        '
        'lblMaxEntryCount_No
        '
        Me.lblMaxEntryCount_No.Location = New System.Drawing.Point(172, 67)
        Me.lblMaxEntryCount_No.Name = "lblMaxEntryCount_No"
        Me.lblMaxEntryCount_No.Size = New System.Drawing.Size(42, 23)
        Me.lblMaxEntryCount_No.TabIndex = 2
        Me.lblMaxEntryCount_No.Text = "1000"
        Me.lblMaxEntryCount_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ユーザ数、部門数の割り当てを設定して下さい。"
        '
        'lblUserCountSetting_Acs
        '
        Me.lblUserCountSetting_Acs.Location = New System.Drawing.Point(12, 218)
        Me.lblUserCountSetting_Acs.Name = "lblUserCountSetting_Acs"
        Me.lblUserCountSetting_Acs.Size = New System.Drawing.Size(278, 23)
        Me.lblUserCountSetting_Acs.TabIndex = 5
        Me.lblUserCountSetting_Acs.Text = "ユーザ数:"
        '
        'lblUserMinValue_No
        '
        Me.lblUserMinValue_No.Location = New System.Drawing.Point(16, 293)
        Me.lblUserMinValue_No.Name = "lblUserMinValue_No"
        Me.lblUserMinValue_No.Size = New System.Drawing.Size(100, 23)
        Me.lblUserMinValue_No.TabIndex = 8
        Me.lblUserMinValue_No.Text = "1"
        '
        'lblUserMaxValue_No
        '
        Me.lblUserMaxValue_No.Location = New System.Drawing.Point(478, 292)
        Me.lblUserMaxValue_No.Name = "lblUserMaxValue_No"
        Me.lblUserMaxValue_No.Size = New System.Drawing.Size(100, 23)
        Me.lblUserMaxValue_No.TabIndex = 7
        Me.lblUserMaxValue_No.Text = "999"
        Me.lblUserMaxValue_No.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChangeCounterAreaEditPanel
        '
        Me.Controls.Add(Me.lblUserMaxValue_No)
        Me.Controls.Add(Me.lblUserMinValue_No)
        Me.Controls.Add(Me.lblUserCountSetting_Acs)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMaxEntry)
        Me.Controls.Add(Me.lblMaxEntryCount_No)
        Me.Controls.Add(Me.grpTrack)
        Me.Controls.Add(Me.grpUser)
        Me.Controls.Add(Me.trbChangeArea)
        Me.Name = "ChangeCounterAreaEditPanel"
        Me.Size = New System.Drawing.Size(594, 319)
        CType(Me.trbChangeArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUser.ResumeLayout(False)
        Me.grpTrack.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend trbChangeArea As System.Windows.Forms.TrackBar
    Friend lblUserBefore As System.Windows.Forms.Label
    Friend lblUserBeforeCount_No As System.Windows.Forms.Label
    Friend lblUserAfterCount_No As System.Windows.Forms.Label
    Friend lblUserAfter As System.Windows.Forms.Label
    Friend lblUserCountRange_No As System.Windows.Forms.Label
    Friend grpUser As System.Windows.Forms.GroupBox
    Friend grpTrack As System.Windows.Forms.GroupBox
    Friend lblTrackBefore As System.Windows.Forms.Label
    Friend lblTrackBeforeCount_No As System.Windows.Forms.Label
    Friend lblTrackAfterCount_No As System.Windows.Forms.Label
    Friend lblTrackAfter As System.Windows.Forms.Label
    Friend lblTrackCountRange_No As System.Windows.Forms.Label
    Friend lblMaxEntry As System.Windows.Forms.Label
    Friend lblMaxEntryCount_No As System.Windows.Forms.Label
    Friend Label1 As System.Windows.Forms.Label
    Friend lblUserCountSetting_Acs As System.Windows.Forms.Label
    Friend lblUserMinValue_No As System.Windows.Forms.Label
    Friend lblUserMaxValue_No As System.Windows.Forms.Label
    Friend ToolTip1 As System.Windows.Forms.ToolTip

End Class
End Namespace
