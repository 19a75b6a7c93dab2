' Counterpart of plugin 004's FEditServerGroup.vb (data objects V751 instead of V719).
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Namespace GUI.Setting.Authentication.AuthServer
''' <summary>
''' Dialog that edits one authentication server group. On load it fills the name box, two server
''' combo boxes, the round-robin radios and the reconnect control from EditServerGroupInfo, first
''' filling defaults if the group has no entry. OK writes the controls back into the same object and
''' validates it against the device's server group list. On failure it focuses the offending control
''' and shows the message; on success it closes with OK.
''' </summary>
Public Class FEditServerGroup
#Region " Field. "
    ''' <summary>共通パラメーターオブジェクト</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>サーバーグループ情報オブジェクト</summary>
    Private myEditServerGroupInfo As CServerGroupInfo

    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As CMessageBox

    ''' <summary>当該機種機能情報</summary>
    Private myDeviceInfo As CDevice
#End Region

#Region " Constructor & Destructor. "
    ''' <summary>
    ''' All setup runs here, but the data is loaded only when the form loads, so EditServerGroupInfo
    ''' must be set between construction and showing.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _DeviceInfo as  CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub
#End Region

#Region " PublicProperty. "
    ''' <summary>サーバーグループ編集オブジェクトプロパティ</summary>
    ''' <returns>サーバーグループ情報オブジェクト</returns>
    Public Property EditServerGroupInfo() As CServerGroupInfo
        Get
            Return myEditServerGroupInfo
        End Get
        Set(ByVal value As CServerGroupInfo)
            ' OK writes into this same instance, so the caller reads the result from the object it
            ' passed in.
            myEditServerGroupInfo = value
        End Set
    End Property
#End Region

#Region " Private Method. "
    ''' <summary>
    ''' Stores the parameter and device info first: the message box title, help path and
    ''' ObjectToGUI's item lists all come from them.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _DeviceInfo as  CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        'メッセージボックスの初期化
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        '基本部品の設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ttlToolTip, hlpHelp, myParameterInfo.HelpFolderPath, True, False, True)

        '項目初期化
        InitControl()
    End Sub

    ''' <summary>項目初期化処理</summary>
    Private Sub InitControl()
        'サーバーグループ情報
        txtServerGroupName.InitControl(Validater.DefAuth_ServerSettingGroupInfo.ServerGroupName, _
                         UserComponent.PsaInputText.ControlType.All, _
                         lblServerGroupName, CType(Nothing, Label), CType(Nothing, ToolTip))

        ' Both server combos get validation definitions and labels but no tooltip. They are filled
        ' later in ObjectToGUI, because their items depend on the device and the group.
        CComboBox.InitControl(Validater.DefAuth_ServerSettingGroupInfo.ServerSelect1, _
                                     cmbServerSelect1, _
                                     lblServerSelect1, _
                                     CType(Nothing, ToolTip))

        CComboBox.InitControl(Validater.DefAuth_ServerSettingGroupInfo.ServerSelect2, _
                                     cmbServerSelect2, _
                                     lblServerSelect2, _
                                     CType(Nothing, ToolTip))
        'サーバー再接続設定
        ctlSelectServerReconnecting.InitControl(Validater.DefAuth_ServerSettingGroupInfo.ServerReconnectSetting.IntervalTime _
                                                , UserComponent.PsaInputText.ControlType.ValueArea _
                                                , lblNecessary, ttlToolTip, myParameterInfo)
    End Sub

    ''' <summary>オブジェクト⇒GUI反映処理</summary>
    Private Sub ObjectToGUI()
        ' This empty list is replaced by the result of GetServerSelect1ItemList below.
        Dim alSelectItem As New ArrayList
        'サーバーグループ情報に設定がなかったら、起動時に生成したインスタンスへデフォルト値を設定
        If Not myEditServerGroupInfo.IsEntry = True Then
            ' An unregistered group gets default values before anything is shown, so the fields
            ' read below are filled.
            myEditServerGroupInfo.SetDefault()
        End If

        txtServerGroupName.Text = myEditServerGroupInfo.ServerGroupName

        alSelectItem = Utility.CServerGroupInfo.GetServerSelect1ItemList(myDeviceInfo, myEditServerGroupInfo)
        ' The first combo is filled only when there are items. Otherwise it stays empty and
        ' ServerSelect1 keeps its current value.
        If alSelectItem.Count > 0 Then
            CFormUtility.SetComboBoxItem(cmbServerSelect1, alSelectItem)
            ' An empty value and "0" both mean no choice, and select the first item.
            If myEditServerGroupInfo.ServerSelect1.Equals(String.Empty) = True Or myEditServerGroupInfo.ServerSelect1.Equals("0") Then
                cmbServerSelect1.SelectedIndex = 0
            Else
                ' Assigned as Int32, so it matches an item only if the combo's values are Int32.
                ' With no match, the selection does not move to the wanted server.
                cmbServerSelect1.SelectedValue = Convert.ToInt32(myEditServerGroupInfo.ServerSelect1)
            End If
            ' Whatever ended up selected is written back, so the object holds the default
            ' selection even if the user never touches the combo.
            myEditServerGroupInfo.ServerSelect1 = Convert.ToString(cmbServerSelect1.SelectedValue)
        End If

        ' The second list is built from the device and the group; unlike the first, it is bound
        ' without a count check.
        CFormUtility.SetComboBoxItem(cmbServerSelect2, Utility.CServerGroupInfo.GetServerSelect2ItemList(myDeviceInfo, myEditServerGroupInfo))
        ' An empty ServerSelect2 selects the first item; any other value is matched as an Int32.
        If myEditServerGroupInfo.ServerSelect2.Equals(String.Empty) Then
            cmbServerSelect2.SelectedIndex = 0
        Else
            cmbServerSelect2.SelectedValue = Convert.ToInt32(myEditServerGroupInfo.ServerSelect2)
        End If

        ' Values other than these two strings leave both radio buttons as the designer set them.
        Select Case myEditServerGroupInfo.ServerGroupConnectSetting
            Case "RoundRobinDisable"
                rdoRoundRobinDisable.Checked = True
            Case "RoundRobinEnable"
                rdoRoundRobinEnable.Checked = True
        End Select

        ' Both branches pass the stored interval, so the reconnect control shows the interval even
        ' when reconnecting is off.
        If myEditServerGroupInfo.ServerReconnectSetting.IsServerReconnect = True Then
            ctlSelectServerReconnecting.SetData(myEditServerGroupInfo.ServerReconnectSetting.IsServerReconnect, myEditServerGroupInfo.ServerReconnectSetting.IntervalTime)
        Else
            ctlSelectServerReconnecting.SetData(False, myEditServerGroupInfo.ServerReconnectSetting.IntervalTime)

        End If

        'コントロールのデータセット完了後にChangedイベントをバインドする。
        'コントロールのデータセット時にChangedイベントをバインドすると、
        'Changedイベントにて行っている処理がデータセット時に不要な処理となるため。
        AddHandler cmbServerSelect1.SelectionChangeCommitted, AddressOf cmbServerSelect1_Changed
        AddHandler cmbServerSelect2.SelectionChangeCommitted, AddressOf cmbServerSelect2_Changed

    End Sub

    ''' <summary>GUI⇒オブジェクトへ反映処理</summary>
    ''' <param name="objServerGroupInfo">サーバーグループ情報</param>
    Private Sub GUIToObject(ByVal objServerGroupInfo As CServerGroupInfo)
        'サーバーグループ情報
        objServerGroupInfo.Index = myEditServerGroupInfo.Index

        ' Index is copied from the edited object; since OK passes that same object, it is
        ' unchanged there.
        objServerGroupInfo.ServerGroupName = txtServerGroupName.Text


        ' サーバー登録；１
        If cmbServerSelect1.Items.Count > 0 Then
            ' An empty combo leaves ServerSelect1 as it was rather than writing an empty value.
            objServerGroupInfo.ServerSelect1 = Convert.ToString(cmbServerSelect1.SelectedValue)
        End If
        ' サーバー登録；２
        If cmbServerSelect2.Items.Count > 0 Then
            objServerGroupInfo.ServerSelect2 = Convert.ToString(cmbServerSelect2.SelectedValue)
        End If

        ' サーバーグループ内接続方式
        If (rdoRoundRobinDisable.Checked) Then
            ' Exactly one of the two strings is written. Any state other than RoundRobinDisable
            ' checked is saved as RoundRobinEnable.
            objServerGroupInfo.ServerGroupConnectSetting = "RoundRobinDisable"
        Else
            objServerGroupInfo.ServerGroupConnectSetting = "RoundRobinEnable"
        End If


        ' The interval text is copied only when the interval radio is checked. With reconnecting
        ' off, the previous IntervalTime is kept.
        If Me.ctlSelectServerReconnecting.rdoInterval.Checked = True Then
            objServerGroupInfo.ServerReconnectSetting.IsServerReconnect = True
            objServerGroupInfo.ServerReconnectSetting.IntervalTime = Me.ctlSelectServerReconnecting.txtReconnectTime.Text
        Else
            objServerGroupInfo.ServerReconnectSetting.IsServerReconnect = False
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------
    ' イベント処理
    '----------------------------------------------------------------------------------------------------
    Private Sub cmbServerSelect1_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbServerSelect1.SelectedValueChanged
        'ComboBox選択時
    End Sub
    Private Sub cmbServerSelect2_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbServerSelect2.SelectedValueChanged
        'ComboBox選択時
    End Sub
    ''' <summary>エラー発生時に該当コントロールへフォーカスを移す処理</summary>
    ''' <param name="strErrorResource">エラーリソース</param>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' The control to focus is chosen from
        ' Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO, not from
        ' strErrorResource. Any item not listed moves focus to OK.
        Select Case Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_GROUP_INFO
            Case Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerGroupName
                txtServerGroupName.Focus()
            Case Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect1
                cmbServerSelect1.Focus()
            Case Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO.ServerSelect2
                cmbServerSelect2.Focus()
            Case Else
                btnOK.Focus()

        End Select
        ' Focus is moved before the message box opens, so the user returns to the field in error
        ' when it closes.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)

    End Sub
#End Region

#Region " Event "
    ''' <summary>OKボタン押下処理</summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strMessage As String = ""
        ' The controls are written into the edited object first, so Validator sees the user's
        ' values.
        GUIToObject(myEditServerGroupInfo)

        ' Index is one-based and converted to a zero-based list position, e.g. Index "3" is
        ' checked as position 2 of the device's ServerGroupInfoList. A non-numeric Index makes
        ' Convert.ToInt32 throw.
        If Utility.CServerGroupInfo.Validator(myEditServerGroupInfo, Convert.ToInt32(myEditServerGroupInfo.Index) - 1, myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList, strMessage) = False Then
            'エラーメッセージ表示、該当コントロールへフォーカス
            SetFocusErrorControl(strMessage)
            Return
        End If
        ' Setting DialogResult closes the modal dialog; on a validation failure the method returns
        ' first and the form stays open.
        MyBase.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>キャンセルボタン押下処理</summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel leaves the edited object as it was, because GUIToObject runs only from OK.
        MyBase.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>ヘルプボタンクリック</summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.hlpHelp)
    End Sub

    ''' <summary>Alt+F4キー押下</summary>
    ''' <param name="sender">メッセージ送信者</param>
    ''' <param name="e">イベント時の状態が格納されたオブジェクト</param>
    Private Sub FEditServerGroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 goes through the Cancel button, so closing this way also returns Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            Me.btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>フォームロード時処理</summary>
    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '値をGUIに設定
        ObjectToGUI()

        'タイトルバーにシリアルNO設定
        Me.Text = String.Format(Me.Text, myEditServerGroupInfo.Index)
    End Sub
#End Region
End Class
End Namespace
