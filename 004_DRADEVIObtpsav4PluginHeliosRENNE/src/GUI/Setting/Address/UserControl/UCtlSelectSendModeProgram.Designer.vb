' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
    Partial Class UCtlSelectSendModeProgram
        Inherits System.Windows.Forms.UserControl

        'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Me.rdoBoxFax_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoBox_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoSmb_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoFtp_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoEmail_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoNone_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoGroup_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoSpeedDial_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoIfax_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoSipFax_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoIPAddressFax_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoFax_Acs = New System.Windows.Forms.RadioButton()
            Me.PnlFax = New System.Windows.Forms.Panel()
            Me.PnlScan = New System.Windows.Forms.Panel()
            Me.PnlOther = New System.Windows.Forms.Panel()
            Me.rdoWebDav_Acs = New System.Windows.Forms.RadioButton()
            Me.rdoIPFaxT38_Acs = New System.Windows.Forms.RadioButton()
            Me.SuspendLayout()
            '
            'rdoBoxFax_Acs
            '
            Me.rdoBoxFax_Acs.Location = New System.Drawing.Point(244, 148)
            Me.rdoBoxFax_Acs.Name = "rdoBoxFax_Acs"
            Me.rdoBoxFax_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoBoxFax_Acs.TabIndex = 11
            Me.rdoBoxFax_Acs.Text = "ボックス（スキャナ）"
            AddHandler Me.rdoBoxFax_Acs.CheckedChanged, AddressOf Me.rdoBoxFax_Acs_CheckedChanged
            '
            'rdoBox_Acs
            '
            Me.rdoBox_Acs.Location = New System.Drawing.Point(244, 36)
            Me.rdoBox_Acs.Name = "rdoBox_Acs"
            Me.rdoBox_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoBox_Acs.TabIndex = 8
            Me.rdoBox_Acs.Text = "ボックス"
            AddHandler Me.rdoBox_Acs.CheckedChanged, AddressOf Me.rdoBox_Acs_CheckedChanged
            '
            'rdoSmb_Acs
            '
            Me.rdoSmb_Acs.Location = New System.Drawing.Point(244, 64)
            Me.rdoSmb_Acs.Name = "rdoSmb_Acs"
            Me.rdoSmb_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoSmb_Acs.TabIndex = 9
            Me.rdoSmb_Acs.Text = "SMB"
            AddHandler Me.rdoSmb_Acs.CheckedChanged, AddressOf Me.rdoSmb_Acs_CheckedChanged
            '
            'rdoFtp_Acs
            '
            Me.rdoFtp_Acs.Location = New System.Drawing.Point(244, 92)
            Me.rdoFtp_Acs.Name = "rdoFtp_Acs"
            Me.rdoFtp_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoFtp_Acs.TabIndex = 10
            Me.rdoFtp_Acs.Text = "FTP"
            AddHandler Me.rdoFtp_Acs.CheckedChanged, AddressOf Me.rdoFtp_Acs_CheckedChanged
            '
            'rdoEmail_Acs
            '
            Me.rdoEmail_Acs.Checked = True
            Me.rdoEmail_Acs.Location = New System.Drawing.Point(244, 8)
            Me.rdoEmail_Acs.Name = "rdoEmail_Acs"
            Me.rdoEmail_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoEmail_Acs.TabIndex = 7
            Me.rdoEmail_Acs.TabStop = True
            Me.rdoEmail_Acs.Text = "E-Mail"
            AddHandler Me.rdoEmail_Acs.CheckedChanged, AddressOf Me.rdoEmail_Acs_CheckedChanged
            '
            'rdoNone_Acs
            '
            Me.rdoNone_Acs.Location = New System.Drawing.Point(8, 156)
            Me.rdoNone_Acs.Name = "rdoNone_Acs"
            Me.rdoNone_Acs.Size = New System.Drawing.Size(220, 24)
            Me.rdoNone_Acs.TabIndex = 6
            Me.rdoNone_Acs.Text = "宛先無し"
            AddHandler Me.rdoNone_Acs.CheckedChanged, AddressOf Me.rdoNone_Acs_CheckedChanged
            '
            'rdoGroup_Acs
            '
            Me.rdoGroup_Acs.Location = New System.Drawing.Point(8, 128)
            Me.rdoGroup_Acs.Name = "rdoGroup_Acs"
            Me.rdoGroup_Acs.Size = New System.Drawing.Size(220, 24)
            Me.rdoGroup_Acs.TabIndex = 5
            Me.rdoGroup_Acs.Text = "グループ宛先"
            AddHandler Me.rdoGroup_Acs.CheckedChanged, AddressOf Me.rdoGroup_Acs_CheckedChanged
            '
            'rdoSpeedDial_Acs
            '
            Me.rdoSpeedDial_Acs.Location = New System.Drawing.Point(8, 92)
            Me.rdoSpeedDial_Acs.Name = "rdoSpeedDial_Acs"
            Me.rdoSpeedDial_Acs.Size = New System.Drawing.Size(220, 24)
            Me.rdoSpeedDial_Acs.TabIndex = 4
            Me.rdoSpeedDial_Acs.Text = "短縮宛先"
            AddHandler Me.rdoSpeedDial_Acs.CheckedChanged, AddressOf Me.rdoSpeedDial_Acs_CheckedChanged
            '
            'rdoIfax_Acs
            '
            Me.rdoIfax_Acs.Location = New System.Drawing.Point(8, 64)
            Me.rdoIfax_Acs.Name = "rdoIfax_Acs"
            Me.rdoIfax_Acs.Size = New System.Drawing.Size(220, 24)
            Me.rdoIfax_Acs.TabIndex = 3
            Me.rdoIfax_Acs.Text = "インターネットファクス"
            AddHandler Me.rdoIfax_Acs.CheckedChanged, AddressOf Me.rdoIfax_Acs_CheckedChanged
            '
            'rdoSipFax_Acs
            '
            Me.rdoSipFax_Acs.Location = New System.Drawing.Point(8, 36)
            Me.rdoSipFax_Acs.Name = "rdoSipFax_Acs"
            Me.rdoSipFax_Acs.Size = New System.Drawing.Size(220, 24)
            Me.rdoSipFax_Acs.TabIndex = 1
            Me.rdoSipFax_Acs.Text = "SIPファクス"
            AddHandler Me.rdoSipFax_Acs.CheckedChanged, AddressOf Me.rdoSipFax_Acs_CheckedChanged
            '
            'rdoIPAddressFax_Acs
            '
            Me.rdoIPAddressFax_Acs.Location = New System.Drawing.Point(8, 36)
            Me.rdoIPAddressFax_Acs.Name = "rdoIPAddressFax_Acs"
            Me.rdoIPAddressFax_Acs.Size = New System.Drawing.Size(220, 24)
            Me.rdoIPAddressFax_Acs.TabIndex = 2
            Me.rdoIPAddressFax_Acs.Text = "IPアドレスファクス"
            AddHandler Me.rdoIPAddressFax_Acs.CheckedChanged, AddressOf Me.rdoIPAddressFax_Acs_CheckedChanged
            '
            'rdoFax_Acs
            '
            Me.rdoFax_Acs.Location = New System.Drawing.Point(8, 8)
            Me.rdoFax_Acs.Name = "rdoFax_Acs"
            Me.rdoFax_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoFax_Acs.TabIndex = 0
            Me.rdoFax_Acs.Text = "ファクス"
            AddHandler Me.rdoFax_Acs.CheckedChanged, AddressOf Me.rdoFax_Acs_CheckedChanged
            '
            'PnlFax
            '
            Me.PnlFax.Location = New System.Drawing.Point(4, 4)
            Me.PnlFax.Name = "PnlFax"
            Me.PnlFax.Size = New System.Drawing.Size(228, 116)
            Me.PnlFax.TabIndex = 12
            '
            'PnlScan
            '
            Me.PnlScan.Location = New System.Drawing.Point(236, 4)
            Me.PnlScan.Name = "PnlScan"
            Me.PnlScan.Size = New System.Drawing.Size(228, 176)
            Me.PnlScan.TabIndex = 13
            '
            'PnlOther
            '
            Me.PnlOther.Location = New System.Drawing.Point(4, 124)
            Me.PnlOther.Name = "PnlOther"
            Me.PnlOther.Size = New System.Drawing.Size(228, 88)
            Me.PnlOther.TabIndex = 14
            '
            'rdoWebDav_Acs
            '
            Me.rdoWebDav_Acs.Location = New System.Drawing.Point(244, 120)
            Me.rdoWebDav_Acs.Name = "rdoWebDav_Acs"
            Me.rdoWebDav_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoWebDav_Acs.TabIndex = 15
            Me.rdoWebDav_Acs.Text = "WebDav"
            AddHandler Me.rdoWebDav_Acs.CheckedChanged, AddressOf Me.rdoWebDav_Acs_CheckedChanged
            '
            'rdoIPFaxT38_Acs
            '
            Me.rdoIPFaxT38_Acs.Location = New System.Drawing.Point(244, 150)
            Me.rdoIPFaxT38_Acs.Name = "rdoIPFaxT38_Acs"
            Me.rdoIPFaxT38_Acs.Size = New System.Drawing.Size(192, 24)
            Me.rdoIPFaxT38_Acs.TabIndex = 15
            Me.rdoIPFaxT38_Acs.Text = "IPFaxT38"
            AddHandler Me.rdoIPFaxT38_Acs.CheckedChanged, AddressOf Me.rdoIPFaxT38_Acs_CheckedChanged
            '
            'UCtlSelectSendModeProgram
            '
            Me.Controls.Add(Me.rdoWebDav_Acs)
            Me.Controls.Add(Me.rdoGroup_Acs)
            Me.Controls.Add(Me.rdoSpeedDial_Acs)
            If (Not (Me.myIsOthersMarketArea2) OrElse (Not (Me.myIsFalconBK3Device) AndAlso Not (Me.myIsFalcon3Device))) AndAlso (Not (Me.myIsOthersChinaMarketArea2) OrElse Not (Me.myIsFalcon25And3Device)) Then
                Me.Controls.Add(Me.rdoFax_Acs)
                If Me.myIsSparrowDevice = False AndAlso Me.myIsSparrowBKDevice = False Then
                    Me.Controls.Add(Me.rdoIPAddressFax_Acs)
                End If
                If Me.myIsHddInstalled Then
                    Me.Controls.Add(Me.rdoIfax_Acs)
                End If
            End If
            Me.Controls.Add(Me.rdoSipFax_Acs)
            Me.Controls.Add(Me.rdoBoxFax_Acs)
            If Me.myIsHddInstalled Then
                Me.Controls.Add(Me.rdoBox_Acs)
            End If
            Me.Controls.Add(Me.rdoSmb_Acs)
            Me.Controls.Add(Me.rdoFtp_Acs)
            Me.Controls.Add(Me.rdoEmail_Acs)
            Me.Controls.Add(Me.rdoNone_Acs)
            Me.Controls.Add(Me.PnlFax)
            Me.Controls.Add(Me.PnlScan)
            Me.Controls.Add(Me.PnlOther)
            Me.Name = "UCtlSelectSendModeProgram"
            Me.Size = New System.Drawing.Size(468, 216)
            Me.ResumeLayout(False)

        End Sub
        Friend rdoBox_Acs As System.Windows.Forms.RadioButton
        Friend rdoSmb_Acs As System.Windows.Forms.RadioButton
        Friend rdoFtp_Acs As System.Windows.Forms.RadioButton
        Friend rdoEmail_Acs As System.Windows.Forms.RadioButton
        Friend rdoNone_Acs As System.Windows.Forms.RadioButton
        Friend rdoGroup_Acs As System.Windows.Forms.RadioButton
        Friend rdoSpeedDial_Acs As System.Windows.Forms.RadioButton
        Friend rdoIfax_Acs As System.Windows.Forms.RadioButton
        Friend rdoSipFax_Acs As System.Windows.Forms.RadioButton
        Friend rdoIPAddressFax_Acs As System.Windows.Forms.RadioButton
        Friend rdoFax_Acs As System.Windows.Forms.RadioButton
        Friend rdoBoxFax_Acs As System.Windows.Forms.RadioButton
        Friend PnlFax As System.Windows.Forms.Panel
        Friend PnlScan As System.Windows.Forms.Panel
        Friend PnlOther As System.Windows.Forms.Panel
        Friend rdoWebDav_Acs As System.Windows.Forms.RadioButton
        Friend rdoIPFaxT38_Acs As System.Windows.Forms.RadioButton
    End Class
End Namespace
