Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.SuperRestore
Partial Class SuperRestoreConfirmPanel
	Inherits System.Windows.Forms.UserControl

	'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

	Friend lblMfpAddress As System.Windows.Forms.Label
	Friend lblRegistname As System.Windows.Forms.Label
	Friend lblGroup As System.Windows.Forms.Label
	Friend lblMfpAddressLabel As System.Windows.Forms.Label
	Friend lblRegistnameLabel As System.Windows.Forms.Label
	Friend lblGroupLabel As System.Windows.Forms.Label
	Friend grpSelectProcess As System.Windows.Forms.GroupBox
	Friend rdoWontSuperRestore_Acs As System.Windows.Forms.RadioButton
	Friend rdoDoSuperRestore_Acs As System.Windows.Forms.RadioButton
	Friend lblOperatorName As System.Windows.Forms.Label
	Friend lblOperatorNameLabel As System.Windows.Forms.Label
	Friend lblBackupDate As System.Windows.Forms.Label
	Friend lblBackupDateLabel As System.Windows.Forms.Label
	Friend lblFunctionName As System.Windows.Forms.Label
	Friend lblFunctionNameLabel As System.Windows.Forms.Label
	Friend ToolTip1 As System.Windows.Forms.ToolTip

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpSelectProcess = New System.Windows.Forms.GroupBox()
        Me.rdoWontSuperRestore_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoDoSuperRestore_Acs = New System.Windows.Forms.RadioButton()
        Me.lblOperatorName = New System.Windows.Forms.Label()
        Me.lblOperatorNameLabel = New System.Windows.Forms.Label()
        Me.lblBackupDate = New System.Windows.Forms.Label()
        Me.lblBackupDateLabel = New System.Windows.Forms.Label()
        Me.lblFunctionName = New System.Windows.Forms.Label()
        Me.lblFunctionNameLabel = New System.Windows.Forms.Label()
        Me.lblMfpAddress = New System.Windows.Forms.Label()
        Me.lblRegistname = New System.Windows.Forms.Label()
        Me.lblGroup = New System.Windows.Forms.Label()
        Me.lblMfpAddressLabel = New System.Windows.Forms.Label()
        Me.lblRegistnameLabel = New System.Windows.Forms.Label()
        Me.lblGroupLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpSelectProcess.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSelectProcess
        '
        Me.grpSelectProcess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSelectProcess.Controls.Add(Me.rdoWontSuperRestore_Acs)
        Me.grpSelectProcess.Controls.Add(Me.rdoDoSuperRestore_Acs)
        Me.grpSelectProcess.Location = New System.Drawing.Point(16, 208)
        Me.grpSelectProcess.Name = "grpSelectProcess"
        Me.grpSelectProcess.Size = New System.Drawing.Size(568, 98)
        Me.grpSelectProcess.TabIndex = 55
        Me.grpSelectProcess.TabStop = False
        Me.grpSelectProcess.Text = "処理選択"
        '
        'rdoWontSuperRestore_Acs
        '
        Me.rdoWontSuperRestore_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoWontSuperRestore_Acs.Location = New System.Drawing.Point(8, 48)
        Me.rdoWontSuperRestore_Acs.Name = "rdoWontSuperRestore_Acs"
        Me.rdoWontSuperRestore_Acs.Size = New System.Drawing.Size(552, 46)
        Me.rdoWontSuperRestore_Acs.TabIndex = 37
        Me.rdoWontSuperRestore_Acs.Text = "設定の復元用のデータを消去して通常の装置情報読み込み処理を行う。"
        '
        'rdoDoSuperRestore_Acs
        '
        Me.rdoDoSuperRestore_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoDoSuperRestore_Acs.Checked = True
        Me.rdoDoSuperRestore_Acs.Location = New System.Drawing.Point(8, 20)
        Me.rdoDoSuperRestore_Acs.Name = "rdoDoSuperRestore_Acs"
        Me.rdoDoSuperRestore_Acs.Size = New System.Drawing.Size(552, 23)
        Me.rdoDoSuperRestore_Acs.TabIndex = 36
        Me.rdoDoSuperRestore_Acs.TabStop = True
        Me.rdoDoSuperRestore_Acs.Text = "設定の復元処理に進む"
        '
        'lblOperatorName
        '
        Me.lblOperatorName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOperatorName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOperatorName.Location = New System.Drawing.Point(150, 172)
        Me.lblOperatorName.Name = "lblOperatorName"
        Me.lblOperatorName.Size = New System.Drawing.Size(380, 24)
        Me.lblOperatorName.TabIndex = 54
        Me.lblOperatorName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOperatorNameLabel
        '
        Me.lblOperatorNameLabel.Location = New System.Drawing.Point(14, 174)
        Me.lblOperatorNameLabel.Name = "lblOperatorNameLabel"
        Me.lblOperatorNameLabel.Size = New System.Drawing.Size(132, 24)
        Me.lblOperatorNameLabel.TabIndex = 53
        Me.lblOperatorNameLabel.Text = "操作者:"
        Me.lblOperatorNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBackupDate
        '
        Me.lblBackupDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBackupDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBackupDate.Location = New System.Drawing.Point(150, 142)
        Me.lblBackupDate.Name = "lblBackupDate"
        Me.lblBackupDate.Size = New System.Drawing.Size(380, 24)
        Me.lblBackupDate.TabIndex = 52
        Me.lblBackupDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBackupDateLabel
        '
        Me.lblBackupDateLabel.Location = New System.Drawing.Point(14, 142)
        Me.lblBackupDateLabel.Name = "lblBackupDateLabel"
        Me.lblBackupDateLabel.Size = New System.Drawing.Size(132, 24)
        Me.lblBackupDateLabel.TabIndex = 51
        Me.lblBackupDateLabel.Text = "処理日付"
        Me.lblBackupDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFunctionName
        '
        Me.lblFunctionName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFunctionName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunctionName.Location = New System.Drawing.Point(150, 108)
        Me.lblFunctionName.Name = "lblFunctionName"
        Me.lblFunctionName.Size = New System.Drawing.Size(380, 24)
        Me.lblFunctionName.TabIndex = 50
        Me.lblFunctionName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFunctionNameLabel
        '
        Me.lblFunctionNameLabel.Location = New System.Drawing.Point(14, 110)
        Me.lblFunctionNameLabel.Name = "lblFunctionNameLabel"
        Me.lblFunctionNameLabel.Size = New System.Drawing.Size(132, 24)
        Me.lblFunctionNameLabel.TabIndex = 49
        Me.lblFunctionNameLabel.Text = "処理名:"
        Me.lblFunctionNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMfpAddress
        '
        Me.lblMfpAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMfpAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMfpAddress.Location = New System.Drawing.Point(150, 76)
        Me.lblMfpAddress.Name = "lblMfpAddress"
        Me.lblMfpAddress.Size = New System.Drawing.Size(380, 24)
        Me.lblMfpAddress.TabIndex = 47
        Me.lblMfpAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegistname
        '
        Me.lblRegistname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRegistname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegistname.Location = New System.Drawing.Point(150, 42)
        Me.lblRegistname.Name = "lblRegistname"
        Me.lblRegistname.Size = New System.Drawing.Size(380, 24)
        Me.lblRegistname.TabIndex = 46
        Me.lblRegistname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGroup
        '
        Me.lblGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGroup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGroup.Location = New System.Drawing.Point(150, 10)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(380, 24)
        Me.lblGroup.TabIndex = 45
        Me.lblGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMfpAddressLabel
        '
        Me.lblMfpAddressLabel.Location = New System.Drawing.Point(14, 76)
        Me.lblMfpAddressLabel.Name = "lblMfpAddressLabel"
        Me.lblMfpAddressLabel.Size = New System.Drawing.Size(132, 24)
        Me.lblMfpAddressLabel.TabIndex = 44
        Me.lblMfpAddressLabel.Text = "装置アドレス:"
        Me.lblMfpAddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegistnameLabel
        '
        Me.lblRegistnameLabel.Location = New System.Drawing.Point(14, 44)
        Me.lblRegistnameLabel.Name = "lblRegistnameLabel"
        Me.lblRegistnameLabel.Size = New System.Drawing.Size(132, 24)
        Me.lblRegistnameLabel.TabIndex = 43
        Me.lblRegistnameLabel.Text = "登録名:"
        Me.lblRegistnameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGroupLabel
        '
        Me.lblGroupLabel.Location = New System.Drawing.Point(14, 10)
        Me.lblGroupLabel.Name = "lblGroupLabel"
        Me.lblGroupLabel.Size = New System.Drawing.Size(132, 24)
        Me.lblGroupLabel.TabIndex = 42
        Me.lblGroupLabel.Text = "登録グループ:"
        Me.lblGroupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuperRestoreConfirmPanel
        '
        Me.Controls.Add(Me.grpSelectProcess)
        Me.Controls.Add(Me.lblOperatorName)
        Me.Controls.Add(Me.lblOperatorNameLabel)
        Me.Controls.Add(Me.lblBackupDate)
        Me.Controls.Add(Me.lblBackupDateLabel)
        Me.Controls.Add(Me.lblFunctionName)
        Me.Controls.Add(Me.lblFunctionNameLabel)
        Me.Controls.Add(Me.lblMfpAddress)
        Me.Controls.Add(Me.lblRegistname)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblMfpAddressLabel)
        Me.Controls.Add(Me.lblRegistnameLabel)
        Me.Controls.Add(Me.lblGroupLabel)
        Me.Name = "SuperRestoreConfirmPanel"
        Me.Size = New System.Drawing.Size(594, 319)
        Me.grpSelectProcess.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
