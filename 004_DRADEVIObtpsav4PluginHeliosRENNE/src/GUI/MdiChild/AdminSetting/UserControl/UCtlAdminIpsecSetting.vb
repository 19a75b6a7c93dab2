' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Public Class UCtlAdminIpsecSetting

    ''' <summary>
    ''' Raised by the checkbox, each combo and the numeric box, including when SetData fills them.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#Region "変数"
    Private myParameterInfo As CParameterInfo
    Private myEnableMessage As String
    Private myDisableMessage As String
    Private myDispSpread As CConst.DoDispValueOnSpread
    ''' <summary>
    ''' Holds the enable state as last loaded. GetData writes it back while the control is disabled,
    ''' so the checkbox is not saved then.
    ''' </summary>
    Private myInitValue As Boolean
    Private myTcpipGeneral As CTcpipGeneral
    ''' <summary>
    ''' Holds a copy of the object as loaded. GetValue uses it while the control is disabled.
    ''' </summary>
    Private myOriginalTcpipGeneral As CTcpipGeneral
#End Region

#Region "振る舞い"

    ''' <summary>
    ''' タイトル文字列の設定および取得を行う
    ''' </summary>
    Public Property TitleText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkData_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 説明文字列の設定および取得を行う
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "メソッド"
    ''' <summary>
    ''' データ設定を手動で行う場合はこの関数でセットする
    ''' </summary>
    ''' <param name="_TcpipGeneral">CTcpipGeneral</param>
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
        ' The combos get their items in InitControl, so InitControl must run before this.
        chkData_Acs.Checked = _TcpipGeneral.Ipsec.IsEnable
        myInitValue = _TcpipGeneral.Ipsec.IsEnable
        cmbDefaultAction.SelectedValue = _TcpipGeneral.Ipsec.IpsecPolicy.DefaultAction
        cmbCookie.SelectedValue = _TcpipGeneral.Ipsec.IpsecPolicy.Cookie
        cmblIcmp.SelectedValue = _TcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmp
        cmblIcmpv6.SelectedValue = _TcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmpV6

        Dim decValue As Decimal
        ' Text that does not parse leaves the numeric box unchanged. A parsed value outside the
        ' designer range of 15 to 120 makes the Value setter throw.
        If (Decimal.TryParse(_TcpipGeneral.Ipsec.IpsecPolicy.DeadPeerDetection, decValue)) Then
            numDeadPeerDetection.Value = decValue
        End If

        myTcpipGeneral = _TcpipGeneral
        ' Only this overload sets the two stored objects that GetValue reads.
        myOriginalTcpipGeneral = _TcpipGeneral.Copy()
    End Sub

    ''' <summary>
    ''' コントロール内容を _TcpipGeneralに保存する
    ''' </summary>
    ''' <param name="_TcpipGeneral">CTcpipGeneral</param>
    ''' <remarks>引数に戻り値を設定すること</remarks>
    Public Sub GetData(ByVal _TcpipGeneral As CTcpipGeneral)
        ' While the control is disabled, the loaded enable state is kept instead of the checkbox.
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.IsEnable = chkData_Acs.Checked
        Else
            _TcpipGeneral.Ipsec.IsEnable = myInitValue
        End If
        ' Policy fields are written only when the checkbox is on. When it is off they keep
        ' whatever the object held. Each combo needs a selection here.
        If chkData_Acs.Checked Then
            _TcpipGeneral.Ipsec.IpsecPolicy.DefaultAction = cmbDefaultAction.SelectedValue.ToString()
            _TcpipGeneral.Ipsec.IpsecPolicy.Cookie = cmbCookie.SelectedValue.ToString()
            _TcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmp = cmblIcmp.SelectedValue.ToString()
            _TcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmpV6 = cmblIcmpv6.SelectedValue.ToString()
            ' For example, 45 is stored as "45".
            _TcpipGeneral.Ipsec.IpsecPolicy.DeadPeerDetection = numDeadPeerDetection.Value.ToString()
        End If
    End Sub

    ''' <summary>
    ''' コントロール内容のテキストを取得する
    ''' </summary>
    ''' <returns>テキスト</returns>
    Public Function GetText() As String
        Dim str As String
        If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
            str = GetDispMessage(chkData_Acs.Checked)
        Else
            str = myParameterInfo.GetNoSettingMessage()
        End If
        Return str
    End Function

    ''' <summary>
    ''' 選択値に対応する表示文字列を返す
    ''' </summary>
    ''' <param name="blnEnable">True:Enable false:disable</param>
    ''' <returns>True:Enable false:disable</returns>
    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
        If blnEnable Then
            Return myEnableMessage
        Else
            Return myDisableMessage
        End If
    End Function

    ''' <summary>
    ''' コントロール内容の用チェック用テキストを取得する
    ''' </summary>
    ''' <returns>テキスト</returns>
    Public Function GetValue() As String
        ' This reads the stored object rather than the controls, so edits show here only after
        ' they are written into that object.
        If Me.Enabled Then
            Return CreateValueList(myTcpipGeneral)
        Else
            Return CreateValueList(myOriginalTcpipGeneral)
        End If
    End Function

    ''' <summary>
    ''' 用チェック用テキストを作成する
    ''' </summary>
    ''' <param name="_TcpipGeneral">CTcpipGeneral</param>
    ''' <returns>テキスト</returns>
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
        Dim str = ""

        ' When off, only "False" is returned, so policy values do not count. When on, the result
        ' is "True" plus five values, each followed by a comma, for example "True,a,b,c,d,30,".
        If _TcpipGeneral.Ipsec.IsEnable = False Then
            str = _TcpipGeneral.Ipsec.IsEnable.ToString()
        Else
            str = _TcpipGeneral.Ipsec.IsEnable.ToString() & ","
            str = str & _TcpipGeneral.Ipsec.IpsecPolicy.DefaultAction & ","
            str = str & _TcpipGeneral.Ipsec.IpsecPolicy.Cookie & ","
            str = str & _TcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmp & ","
            str = str & _TcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmpV6 & ","
            str = str & _TcpipGeneral.Ipsec.IpsecPolicy.DeadPeerDetection & ","
        End If
        Return str
    End Function

    ''' <summary>
    ''' 設定項目初期化
    ''' </summary>
    ''' <param name="strEnableMessage">チェックボックスをオンにした場合の表示メッセージ</param>
    ''' <param name="strDesableMessage">チェックボックスをオフにした場合の表示メッセージ</param>
    ''' <param name="objToolTip">ToolTipオブジェクト</param>
    Public Sub InitControl(ByVal strEnableMessage As String, ByVal strDesableMessage As String, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        Dim strToolTipDefault As String
        myEnableMessage = strEnableMessage
        myDisableMessage = strDesableMessage
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread
        UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)

        Library.CFormUtility.SetComboBoxItem(cmbCookie, Utility.CAdmin.GetIpsecEnableItemList)
        Library.CFormUtility.SetComboBoxItem(cmblIcmp, Utility.CAdmin.GetIpsecPassDoscardItemList)
        Library.CFormUtility.SetComboBoxItem(cmblIcmpv6, Utility.CAdmin.GetIpsecPassDoscardItemList)
        ' The default action combo and both ICMP combos share one item list.
        Library.CFormUtility.SetComboBoxItem(cmbDefaultAction, Utility.CAdmin.GetIpsecPassDoscardItemList)

        ' Each combo tooltip uses its label text passed through GetItemName with colons removed,
        ' so "Cookie:" yields no colon.
        strToolTipDefault = Library.CResource.GetResource("ToolTipDefault_ComboBox", "", "")
        UserComponent.CTitle.DispToolTip(cmbDefaultAction, objToolTip, UserComponent.CTitle.GetItemName(lblDefaultAction_Acs.Text).Replace(":", ""), strToolTipDefault)
        UserComponent.CTitle.DispToolTip(cmbCookie, objToolTip, UserComponent.CTitle.GetItemName(lblCookie_Acs.Text).Replace(":", ""), strToolTipDefault)
        UserComponent.CTitle.DispToolTip(cmblIcmp, objToolTip, UserComponent.CTitle.GetItemName(lblIcmp_Acs.Text).Replace(":", ""), strToolTipDefault)
        UserComponent.CTitle.DispToolTip(cmblIcmpv6, objToolTip, UserComponent.CTitle.GetItemName(lblIcmpv6_Acs.Text).Replace(":", ""), strToolTipDefault)
    End Sub

    ''' <summary>
    ''' Sets only Enabled and the checkbox. GetValue still depends on the other SetData having run.
    ''' </summary>
    Public Sub SetData(ByVal _Value As Boolean, ByVal _Enabled As Boolean)
        Me.Enabled = _Enabled
        chkData_Acs.Checked = _Value
        myInitValue = _Value
    End Sub

#End Region


#Region "Event関数"
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub cmbDefaultAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDefaultAction.SelectedIndexChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub cmbCookie_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCookie.SelectedIndexChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub cmblIcmp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmblIcmp.SelectedIndexChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub cmblIcmpv6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmblIcmpv6.SelectedIndexChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub numDeadPeerDetection_ValueChanged(sender As Object, e As EventArgs) Handles numDeadPeerDetection.ValueChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

End Class
End Namespace
