' Counterpart of plugin 001's file of the same name, on V719 data.
Namespace GUI.Setting.Address.Group
''' <summary>
''' Modal editor for one group address. The Load event copies the bound group into the controls, and
''' the user marks rows in the address list to make them members. OK copies the controls back into
''' the same object, validates it, and warns about linked settings. The caller must set
''' EditGroupAbbr, AbbrCollection and OriginalGroupAbbr before the form loads.
''' </summary>
Public Class FSingleEdit

#Region " 定数宣言 "
    'ListView Column Index
    Const SUBITEM_EDIT_MODE As Integer = 0
    ''' <summary>
    ''' Each SUBITEM index must match the position of the matching column added in
    ''' CreateListColumns. Rows are read by these positions: 0 holds the mark, 1 holds the display
    ''' number that GUIToObject turns back into a member number.
    ''' </summary>
    Const SUBITEM_NUMBER As Integer = 1
    Const SUBITEM_NAME As Integer = 2
    Const SUBITEM_SEND_MODE As Integer = 3
    Const SUBITEM_ADDRESS As Integer = 4

#End Region

#Region " メンバ変数 "
    ''' <summary>
    ''' The text written into the first column of a row marks it as a member. Every selection test
    ''' in the form compares the cell against this value or the unselect value.
    ''' </summary>
    Private SELECTED_TEXT_SELECT As String
    Private SELECTED_TEXT_UNSELECT As String
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Supplies the device data used by the support checks, combo item lists, link checks and
    ''' reference group names.
    ''' </summary>
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' The group being edited. GUIToObject writes into this same instance when OK is pressed, and
    ''' the caller reads it back through EditGroupAbbr.
    ''' </summary>
    Private myEditGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr
    ''' <summary>
    ''' Compared with the edited group in btnOK_Click, so the linked-settings warning is only
    ''' considered when something changed.
    ''' </summary>
    Private myOriginalGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr
    Private myAbbrCollection As DataObjectV719.Device.Address.CAbbrCollection
    ''' <summary>
    ''' Maps each shown address's DispAbbrNo to its row index in lstAbbr. ObjectToGUI uses it to
    ''' find rows for stored member numbers without scanning the list.
    ''' </summary>
    Private myAbbrList As Hashtable
    Private myListColumnCollection As MainControl.CListView.CListColumnCollection
    ''' <summary>
    ''' Unit text taken from lblItemDisplay at start-up. It must be read before DispEntryCount first
    ''' overwrites that label.
    ''' </summary>
    Private myItemUnit As String
    Private mySpltUnit As String
    ''' <summary>
    ''' Number of rows DispAbbrList put in the list, shown as the total in the count label.
    ''' </summary>
    Private myEntryCount As Integer

    'DeviceInfoの種類によってLinkGroupへの処理を変更するためにTrue
    Private myIsVLANCall As Boolean

#End Region

#Region " プロパティ "
    ''' <summary>
    ''' Source of the addresses that can be chosen. If it is not set before Load, the list stays
    ''' empty.
    ''' </summary>
    Public WriteOnly Property AbbrCollection() As DataObjectV719.Device.Address.CAbbrCollection
        Set(ByVal Value As DataObjectV719.Device.Address.CAbbrCollection)
            myAbbrCollection = Value
        End Set
    End Property
    ''' <summary>
    ''' Must be set before the form loads, because ObjectToGUI and dispReffer read it without a null
    ''' check.
    ''' </summary>
    Public Property EditGroupAbbr() As DataObjectV719.Device.Address.CGroupAbbr
        Get
            Return myEditGroupAbbr
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CGroupAbbr)
            myEditGroupAbbr = Value
        End Set
    End Property
    Public WriteOnly Property OriginalGroupAbbr() As DataObjectV719.Device.Address.CGroupAbbr
        Set(ByVal Value As DataObjectV719.Device.Address.CGroupAbbr)
            myOriginalGroupAbbr = Value
        End Set
    End Property
#End Region

#Region " デフォルト コンストラクタ "
    ''' <summary>
    ''' The optional flag picks which device data btnOK_Click searches for program keys linked to
    ''' this group.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice,
                   Optional ByVal _IsVLANCall As Boolean = False)
        MyBase.New()

        '---------------------------------------------
        ' Windows フォーム デザイナで必要です。
        '---------------------------------------------
        InitializeComponent()

        '---------------------------------------------
        'VLANかどうかを設定
        '---------------------------------------------
        myIsVLANCall = _IsVLANCall

        '----------------------------------------------
        '初期処理
        '----------------------------------------------
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub
#End Region

#Region " 初期処理 "
    ''' <summary>
    ''' Keeps the shared objects, styles the form, and prepares the combos and list columns. Data is
    ''' not shown here; that waits for the Load event, so the properties can still be set after
    ''' construction.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        '----------------------------------------------
        '共通引数を設定
        '----------------------------------------------
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        '----------------------------------------------
        ' Messageboxを生成
        '----------------------------------------------
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        '----------------------------------------------
        'フォームの設定
        '----------------------------------------------
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_490, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        ' Attaches the context menu to the form's resource handling, so the popup items get their
        ' text.
        Library.CFormUtility.SetResourceContext(Me, mnuContext)

        ' The order matters. Controls and combo items must exist before ObjectToGUI sets
        ' SelectedValue, and the columns must exist before DispAbbrList adds rows.
        InitControl()
        CreateCombo()
        InitListView()
        'Device List
        myItemUnit = New String(" "c, 1) & lblItemDisplay.Text
        ' Separator between the marked count and the total, so the label reads, for example, "3 /
        ' 120" followed by the unit.
        mySpltUnit = New String(" "c, 1) & "/" & New String(" "c, 1)

        ' Only the select mark comes from resources. Unmarked rows carry the unselect value set on
        ' the next line.
        SELECTED_TEXT_SELECT = Library.CResource.GetResource("EditMode_Select", "", "")
        SELECTED_TEXT_UNSELECT = ""

    End Sub
#End Region

#Region " コントロール初期設定 "
    ''' <summary>
    ''' Binds the name and reading text boxes to their group definitions, so input is checked
    ''' against those limits. The icon controls are hidden because groups have no icon here.
    ''' </summary>
    Private Sub InitControl()
        '----------------------------------------------
        '絵文字入力不可
        '----------------------------------------------
        txtName.InitControl(Define.Validater.DefAddress_GroupAbbr.Name, GUI.UserComponent.PsaInputText.ControlType.All, lblName_Acs, lblNecessary, ToolTip1)
        txtFurigana.InitControl(Define.Validater.DefAddress_GroupAbbr.Furigana, GUI.UserComponent.PsaInputText.ControlType.All, lblFurigana_Acs, lblNecessary, ToolTip1)
        'GroupAbbrNo
        lblGroupAbbrNo.Text &= ":"
        GUI.UserComponent.CComboBox.InitControl(Define.Validater.DefAddress_Abbr.SearchKey, cmbSearchKey, lblSearchKey_Acs, ToolTip1)
        GUI.UserComponent.CComboBox.InitControl(Define.Validater.DefAddress_Abbr.Language, cmbLanguage, lblLanguage_Acs, ToolTip1)
        GUI.UserComponent.CCheckBox.InitControl(chkWellUse_Acs, ToolTip1)
        lblIcon.Visible = False
        pctIcon.Visible = False
        btnIconSet_AcsD.Visible = False
    End Sub
#End Region

#Region " ListView Initial "
    ''' <summary>
    ''' Defines the columns, applies the shared list style and icon images, and then rebuilds the
    ''' headers from the definitions.
    ''' </summary>
    Private Sub InitListView()
        CreateListColumns()
        Library.CFormUtility.SetListViewStyle(lstAbbr, mnuContext, ctlIconList.Items, True)
        ResetListColumns()
    End Sub
    Private Sub CreateListColumns()
        myListColumnCollection = New MainControl.CListView.CListColumnCollection
        ' The select column comes first, so its text is also the item text that SetButtonEnabled
        ' reads through Items.Text.
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Select", "", ""), 65, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 50, HorizontalAlignment.Center, True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_DialName", "", ""), 150, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SEND_MODE, Library.CResource.GetResource("ListColumn_SendMode", "", ""), 55, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESS, Library.CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True))

    End Sub
    ''' <summary>
    ''' lstAbbr.Clear removes both items and columns, so this must run before any rows are added.
    ''' </summary>
    Private Sub ResetListColumns()
        Dim objColumn As Object
        Dim objHeader As Windows.Forms.ListView.ColumnHeaderCollection
        lstAbbr.Clear()
        objHeader = lstAbbr.Columns
        For Each objColumn In myListColumnCollection
            CType(objColumn, MainControl.CListView.CListColumn).AddColumn(objHeader)
        Next
    End Sub
#End Region

#Region " 宛先リスト画面表示・更新 "
    ''' <summary>
    ''' Rebuilds the list from AbbrCollection, keeping only addresses that are registered and usable
    ''' on this device. It records each row's index under its display number and refreshes the count
    ''' label.
    ''' </summary>
    Private Sub DispAbbrList()
        Dim objAbbr As DataObjectV719.Device.Address.CAbbr
        Dim objViewItem As ListViewItem
        Dim strKey As String

        ' The counter doubles as the next row index. It stays equal to the position of the item
        ' being added because rows are only appended.
        myEntryCount = 0
        myAbbrList = New Hashtable

        '宛先一覧を再表示
        lstAbbr.BeginUpdate()
        lstAbbr.Items.Clear()
        ' Removing the sorter keeps rows in insertion order. The indices stored in myAbbrList
        ' depend on that order.
        lstAbbr.ListViewItemSorter = Nothing

        ' With no collection, the list is left empty and the total shows zero.
        If myAbbrCollection Is Nothing Then

        Else
            ' Rows keep the collection's order. Each row's Tag holds its address object, which
            ' btnSelect_Acs_Click and btnOK_Click read back.
            For Each objAbbr In myAbbrCollection
                '登録されている宛先かどうか
                If IsAbbrView(objAbbr) Then
                    'リストに追加
                    objViewItem = lstAbbr.Items.Add("", UserControl.UCtlIconListAddress.GetImageIndex(objAbbr))

                    'No
                    objViewItem.SubItems.Add(objAbbr.DispAbbrNo)
                    'Name
                    objViewItem.SubItems.Add(objAbbr.Name)
                    'SendMode
                    objViewItem.SubItems.Add(myParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode))
                    'AddressPhone 
                    objViewItem.SubItems.Add(myParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing))

                    'タグ
                    objViewItem.Tag = objAbbr

                    'Hashtable登録
                    strKey = objAbbr.DispAbbrNo
                    ' Hashtable.Add throws if the same display number appears twice among the
                    ' shown addresses.
                    myAbbrList.Add(strKey, myEntryCount)
                    myEntryCount = myEntryCount + 1
                End If
            Next
        End If
        lstAbbr.EndUpdate()
        DispEntryCount()
    End Sub
#End Region

#Region " 画面表示処理（ObjectToGUI） "
    ''' <summary>
    ''' Fills the controls from the edited group and rebuilds the address list. It then marks the
    ''' rows whose numbers are stored as members, and updates the count, buttons and reference
    ''' label.
    ''' </summary>
    Private Sub ObjectToGUI()
        Dim strKey As String
        Dim intTmp As Integer

        txtGroupAbbrNo.Text = myEditGroupAbbr.DispGroupAbbrNo
        txtName.Text = myEditGroupAbbr.Name
        chkWellUse_Acs.Checked = CType(myEditGroupAbbr.IsWellUse, Boolean)

        ' A blank stored search key is shown as the "Other" entry of the combo.
        If myEditGroupAbbr.SearchKey = "" Then
            cmbSearchKey.SelectedValue = "Other"
        Else
            cmbSearchKey.SelectedValue = myEditGroupAbbr.SearchKey
        End If
        txtFurigana.Text = myEditGroupAbbr.Furigana

        cmbLanguage.SelectedValue = myEditGroupAbbr.Language
        'AbbrList
        DispAbbrList()
        '選択済み登録
        If myEditGroupAbbr.AbbrNoList.Count > 0 Then
            For intTarget As Integer = 0 To myEditGroupAbbr.AbbrNoList.Count - 1
                ' Stored member numbers are padded to four digits to match the list's display
                ' numbers. For example, "12" becomes "0012". Numbers whose address is not shown in
                ' the list are skipped, and GUIToObject later drops them.
                strKey = myEditGroupAbbr.AbbrNoList(intTarget).PadLeft(4, "0"c)
                If myAbbrList.ContainsKey(strKey) Then
                    intTmp = CType(myAbbrList(strKey), Integer)
                    lstAbbr.Items(intTmp).SubItems(0).Text = SELECTED_TEXT_SELECT
                End If
            Next
        End If
        DispEntryCount()
        SetButtonEnabled()
        'Reffer
        dispReffer()
    End Sub

    ''' <summary>
    ''' Decides whether an address may appear in the list. It must be registered. E-mail, Internet,
    ''' File and Folder modes always pass. Fax, internet fax, IP address fax, SIP fax, WebDAV and
    ''' T.38 pass only when the device supports them. Any other mode is excluded.
    ''' </summary>
    Private Function IsAbbrView(ByVal objAbbr As DataObjectV719.Device.Address.CAbbr) As Boolean
        If Not objAbbr.IsEntry Then Return False

        Select Case objAbbr.WhatIsMySendMode
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.Fax
                ' Fax support is asked with the send mode's name, unlike the other modes, which
                ' are asked only by device.
                If myParameterInfo.IsSupportFax(myDeviceInfo, objAbbr.WhatIsMySendMode.ToString) Then
                    Return True
                End If
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.EMail, DataObjectV719.Device.Common.CEnumDefine.SendModeType.Internet
                Return True
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.InternetFAX
                If myParameterInfo.IsSupportIfax(myDeviceInfo) Then
                    Return True
                End If
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.File, DataObjectV719.Device.Common.CEnumDefine.SendModeType.Folder
                Return True
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.IPAddressFax
                If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) Then
                    Return True
                End If
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.SipFax
                If myParameterInfo.IsSupportSipFax(myDeviceInfo) Then
                    Return True
                End If
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.WebDAV
                If myParameterInfo.IsSupportWebDAV(myDeviceInfo) Then
                    Return True
                End If
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.IPFaxT38
                If myParameterInfo.IsSupportIPFaxT38(myDeviceInfo) Then
                    Return True
                End If
            Case Else
                Return False
        End Select
        Return False
    End Function

#End Region

#Region " 画面データ取得処理（GUItoObject） "
    ''' <summary>
    ''' Copies the controls into the given group. The member list is replaced, not merged, by the
    ''' numbers of the currently marked rows.
    ''' </summary>
    Private Sub GUIToObject(ByVal objEditGroupAbbr As DataObjectV719.Device.Address.CGroupAbbr)

        '----------------------------------------------
        ' Copy to Object from GUI
        '----------------------------------------------
        objEditGroupAbbr.Name = txtName.Text
        objEditGroupAbbr.IsWellUse = chkWellUse_Acs.Checked

        objEditGroupAbbr.SearchKey = CType(cmbSearchKey.SelectedValue, String)
        objEditGroupAbbr.Furigana = txtFurigana.Text
        ' Convert.ToString gives an empty string when no language is selected.
        objEditGroupAbbr.Language = Convert.ToString(cmbLanguage.SelectedValue)

        '選択済みの場合
        objEditGroupAbbr.AbbrNoList = New DataObjectV719.Device.Address.CAbbrNoList
        ' Converting through Integer removes the padding added for display. For example, row text
        ' "0012" is stored as "12", the same form ObjectToGUI pads again.
        If lstAbbr.Items.Count > 0 Then
            For intTarget As Integer = 0 To lstAbbr.Items.Count - 1
                'チェックを入れている宛先に絞る
                If lstAbbr.Items(intTarget).SubItems(0).Text = SELECTED_TEXT_SELECT Then
                    '宛先番号だけ拾ってくる
                    objEditGroupAbbr.AbbrNoList.Add(CType(lstAbbr.Items(intTarget).SubItems(1).Text, Integer).ToString)
                End If
            Next
        End If

    End Sub
#End Region

#Region " ボタンイベント "
    '---------------------------------------------------------------------
    ' OKボタンクリック処理イベント
    '---------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Receives the error resource from the validator when validation fails.
        Dim myErrorResource As String = ""

        '画面データ取得処理
        GUIToObject(myEditGroupAbbr)
        '↓10210 ADD start
        '入力チェック処理機能増強 editGroupでも設定されている宛先がなければエラー
        If Not Utility.CGroupAbbr.Validator(myEditGroupAbbr, myErrorResource) Then
            ' The dialog result is left unset here, so the form stays open with focus on the
            ' failing field.
            SetFocusErrorControl(myErrorResource)
            Exit Sub
        End If
        '↑10210 ADD end

        '2013/7/10 Add for New CreateAddressBooklet/Cabinet-----------------Start
        Dim AbbrList As New DataObjectV719.Device.Address.CAbbrCollection
        ' The loop below collects the marked rows' address objects from the Tag of each list item.
        Dim Abbr As New DataObjectV719.Device.Address.CAbbr
        Dim i As Integer

        '記載マップIDが設定されている宛先で、グループ宛先が同じであれば宛先間連動の確認メッセージを出さない
        'ProgramKey等の状態を保持するListViewItemから最新のDeviceデータとグループ宛先に設定したい宛先を取得
        For i = 0 To (lstAbbr.Items.Count - 2)
            If lstAbbr.Items(i).SubItems(0).Text = SELECTED_TEXT_SELECT Then
                Abbr = CType(lstAbbr.Items(i).Tag, DataObjectV719.Device.Address.CAbbr)
                AbbrList.Add(Abbr)
            End If
        Next

        'myOriginalGroupAbbrは保持されている為、編集画面で変更があった場合のみ
        'メッセージの確認を行う
        If Not myEditGroupAbbr.Equals(myOriginalGroupAbbr) Then

            'メッセージ[リンクされている宛先を上書きしますか？]を直接以前の入力チェックの後に入れる
            'メッセージの[はい]～[いいえ]の間にリンクされている場所を表示するようにする
            'ProgramKeyに設定されていればProgramKeys
            Dim CancelMsg As String = Library.CResource.GetResource("Message_LinkedAbbr", "", "") & System.Environment.NewLine

            ' Stays False when no link is found, and then no question is asked.
            Dim myIsLinkMsgExist As Boolean = False

            ' メッセージ表示　存在していれば追加
            '2012/2/2 vertion16.0 対応 VLAN対応 Start
            'VLANかどうかでチェックするデバイス情報を切り替える
            If myIsVLANCall Then
                'VLANの場合はCDevice_VLAN
                If Utility.CProgramKey.IsFoundLinkGroupAbbrData(myDeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, myEditGroupAbbr.GroupAbbrNo) Then
                    ' On a VLAN call, only the VLAN device data's program keys are checked, and a
                    ' VLAN-specific heading is used.
                    CancelMsg &= System.Environment.NewLine & Library.CResource.GetResource("TreeItem_ProgramKeySettingVLAN", "", "")
                    '設定があったため
                    myIsLinkMsgExist = True
                End If
            Else
                'ProgramKey
                If Utility.CProgramKey.IsFoundLinkGroupAbbrData(myDeviceInfo.DeviceData.Address.ProgramKeyCollection, myEditGroupAbbr.GroupAbbrNo) Then
                    CancelMsg &= System.Environment.NewLine & Library.CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                    '設定があったため
                    myIsLinkMsgExist = True
                End If
            End If
            '2012/2/2 vertion16.0 対応 VLAN対応 End

            'DeliveryLog
            'Cabinetが動くのであればDeliveryLog情報も付け加えておかないといけない
            '⇒CabinetがPowerMasterに対応していない為、cabinet下のDeliveryLog情報は見る必要なし
            '⇒比較対象のCGroupAbbr.IsLinkToDeliveryLog()がない為、関数未開発


            'Tsi
            If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") OrElse
               myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON") Then
                ' The TSI link is checked only when either TSI enable flag is on. The first flag
                ' is compared as "TRUE", the second as "ON", both without regard to case.
                If Utility.CGroupAbbr.IsLinkToTsi(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, myEditGroupAbbr, False) Then
                    CancelMsg &= System.Environment.NewLine & Library.CResource.GetResource("LinkAbbrTsi", "", "")
                    '設定があったため
                    myIsLinkMsgExist = True
                End If
            End If

            'Faxforward
            If Utility.CGroupAbbr.IsLinkToFaxForwarding(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding, myEditGroupAbbr, False) Then
                ' Fax forwarding is checked with no enable test.
                CancelMsg &= System.Environment.NewLine & Library.CResource.GetResource("LinkAbbrForwarding", "", "")
                '設定があったため
                myIsLinkMsgExist = True
            End If

            'IF表示するリンク先が存在するなら表示する
            If myIsLinkMsgExist AndAlso myMessageBox.ShowYesNoMsgNatural(CancelMsg) = DialogResult.No Then
                ' Answering No leaves the form open without setting a dialog result. The changes
                ' already copied into the group object remain in it.
                Exit Sub
            End If

        End If
        '--------------------------------------------Aug.05.2005

        'Normal return
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Shows the table of send modes that may be combined in one group and disposes it even if
    ''' showing fails. On OK, focus returns to the address list.
    ''' </summary>
    Private Sub showErrorDialog()
        Dim objFrom As New FDispCombiError(Me, myParameterInfo, myDeviceInfo)

        Try
            If objFrom.ShowDialog() = DialogResult.OK Then
                lstAbbr.Focus()
            End If
        Finally
            objFrom.Dispose()
            objFrom = Nothing
        End Try
    End Sub
    '---------------------------------------------------------------------
    ' キャンセルボタンクリック処理イベント
    '---------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        '----------------------------------------------
        ' OKボタン押下でDialogResult.OKが設定されているため、
        ' キャンセルボタン押下でDialogResult.Cancelが設定された
        ' 場合は再度DialogResult.Cancelを設定する必要あり
        ' =>Escキーで保存せずに一覧へ戻る場合に必要
        '----------------------------------------------
        Me.DialogResult = DialogResult.Cancel

    End Sub

#End Region

#Region " 解除Buttonパラメータ設定 "
    ''' <summary>
    ''' Enables Search when the list has rows. Select and Unselect follow the state of the selected
    ''' rows, and the popup menu items track each button.
    ''' </summary>
    Private Sub SetButtonEnabled()
        Dim intPoint As Integer
        Dim SelectedItemCount As Integer = 0
        Dim UnSelectedItemCount As Integer = 0

        '登録されていない場合
        If lstAbbr.Items.Count = 0 Then
            EnableSearchButton(False)
            EnableSelectButton(False)
            EnableUnSelectButton(False)
            Exit Sub
        End If

        'リストに宛先がある場合
        EnableSearchButton(True)

        '非選択の場合
        If lstAbbr.SelectedItems.Count = 0 Then
            EnableSelectButton(False)
            EnableUnSelectButton(False)
            Exit Sub
        End If

        '選択されている場合
        For intPoint = 0 To lstAbbr.SelectedItems.Count - 1
            If lstAbbr.SelectedItems(intPoint).Text = SELECTED_TEXT_SELECT Then
                SelectedItemCount = SelectedItemCount + 1
                Exit For
            ElseIf lstAbbr.SelectedItems(intPoint).Text = SELECTED_TEXT_UNSELECT Then
                UnSelectedItemCount = UnSelectedItemCount + 1
                Exit For
            End If
        Next

        If SelectedItemCount > 0 Then
            EnableUnSelectButton(True)
        Else
            EnableUnSelectButton(False)
        End If

        If UnSelectedItemCount > 0 Then
            EnableSelectButton(True)
        Else
            EnableSelectButton(False)
        End If

    End Sub

    ''' <summary>
    ''' Returns True as soon as any row carries the select mark.
    ''' </summary>
    Private Function FoundSelectedItem() As Boolean
        Dim intPoint As Integer

        If lstAbbr.Items.Count > 0 Then
            For intPoint = 0 To lstAbbr.Items.Count - 1
                If lstAbbr.Items(intPoint).SubItems(0).Text = SELECTED_TEXT_SELECT Then
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    ''' <summary>
    ''' The button and its menu item are always set together, so they never disagree.
    ''' </summary>
    Private Sub EnableSelectButton(ByVal blnEnabled As Boolean)
        btnSelect_Acs.Enabled = blnEnabled
        mnuSelect.Enabled = blnEnabled

    End Sub

    Private Sub EnableUnSelectButton(ByVal blnEnabled As Boolean)
        btnUnselect_Acs.Enabled = blnEnabled
        mnuUnSelect.Enabled = blnEnabled
    End Sub

    Private Sub EnableSearchButton(ByVal blnEnabled As Boolean)
        btnSearch_AcsD.Enabled = blnEnabled
        mnuSearch.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Button states are refreshed after double-click, key release and mouse release, the points
    ''' where the list selection can change.
    ''' </summary>
    Private Sub lstAbbr_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAbbr.DoubleClick
        ' マウスクリックからDoubleClickへ変更
        SetButtonEnabled()
    End Sub

    Private Sub lstAbbr_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstAbbr.KeyUp
        SetButtonEnabled()
    End Sub

    Private Sub lstAbbr_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstAbbr.MouseUp
        SetButtonEnabled()
    End Sub

#End Region

#Region " 検索Button押下処理 "
    ''' <summary>
    ''' The search form receives the list and the indices of the select and name columns. The search
    ''' word is kept in the shared parameter object, so the next search starts with the last word
    ''' used.
    ''' </summary>
    Private Sub btnSearch_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_AcsD.Click
        '名称検索画面起動(linkはEditと同じとする)
        Dim objFrom As New GUI.Common.FFindKeyWord(myParameterInfo.MessageBoxTitle, myParameterInfo.HelpFolderPath, lstAbbr, SUBITEM_EDIT_MODE, SUBITEM_NAME, "")

        '検索文字引き継ぎ
        objFrom.FindWord = myParameterInfo.FindKeyWord

        objFrom.ShowDialog()

        '３２３４：検索文字保持処理改善
        myParameterInfo.FindKeyWord = objFrom.FindWord
        objFrom.Dispose()
        objFrom = Nothing

        lstAbbr.Focus()
    End Sub
#End Region

#Region " 選択Button押下処理 "

    ''' <summary>
    ''' Counts the rows that would be members after marking: rows already marked plus selected rows,
    ''' with a row that is both counted once. It rejects the action if box addresses among them
    ''' exceed 30, or if the total exceeds the group's list size limit.
    ''' </summary>
    Private Sub btnSelect_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect_Acs.Click
        Dim intSelectedCount As Integer = 0
        Dim intMaxAbbrListCount As Integer = CType(Define.Validater.DefAddress_GroupAbbr.AbbrNoList.ArraySize.Max, Integer)
        Dim intMailboxCount As Integer = 0

        'SubAddressは無視して選択する宛先の数を数える
        '----------------------------------------------------------------
        For i As Integer = 0 To lstAbbr.Items.Count - 1
            ' Or evaluates both sides, and the row is counted once when either is true. For
            ' example, with 3 marked rows and 2 selected unmarked rows the count is 5.
            If CBool(lstAbbr.Items(i).Selected) Or lstAbbr.Items(i).SubItems(0).Text = SELECTED_TEXT_SELECT Then
                intSelectedCount = intSelectedCount + 1

                '選択されているアイテムの内BOXが何個あるかMailbox
                If CType(lstAbbr.Items(i).Tag, DataObjectV719.Device.Address.CAbbr).IsSendModeTypeBox Then
                    intMailboxCount = intMailboxCount + 1
                End If
            End If
        Next

        'GS-1034用に追加 2016.06.19
        If intMailboxCount > 30 Then
            myMessageBox.ShowErrorMsg("Message_FailedSelectedMultiBoxAbbr", "")
            Exit Sub
        End If

        If intSelectedCount > intMaxAbbrListCount Then
            Dim strMessage As String = Library.CResource.GetResource("Message_FailedAbbrListLimitOver", "", "")
            ' The message receives the excess first and then the limit. For example, 105 rows
            ' against a limit of 100 gives 5 and 100.
            strMessage = String.Format(strMessage, (intSelectedCount - intMaxAbbrListCount).ToString, intMaxAbbrListCount.ToString)

            myMessageBox.ShowErrorMsgJapanese(strMessage, "")
            Exit Sub
        End If

        SetSelection(SELECTED_TEXT_SELECT)
    End Sub

    Private Sub btnUnselect_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnselect_Acs.Click
        SetSelection(SELECTED_TEXT_UNSELECT)
    End Sub

    ''' <summary>
    ''' Writes the given mark into every selected row, then refreshes the count label and the button
    ''' states.
    ''' </summary>
    Private Sub SetSelection(ByVal strSelect As String)
        If lstAbbr.SelectedItems.Count > 0 Then
            For intTarget As Integer = 0 To lstAbbr.SelectedItems.Count - 1
                lstAbbr.SelectedItems(intTarget).SubItems(0).Text = strSelect
            Next
        End If
        DispEntryCount()
        SetButtonEnabled()
    End Sub

    ''' <summary>
    ''' Counts the rows that carry the select mark. This count is shown as the first number in the
    ''' count label.
    ''' </summary>
    Private Function CountSelection() As Integer
        Dim intCount As Integer = 0
        If lstAbbr.Items.Count > 0 Then
            For intTarget As Integer = 0 To lstAbbr.Items.Count - 1
                If lstAbbr.Items(intTarget).SubItems(0).Text = SELECTED_TEXT_SELECT Then
                    intCount = intCount + 1
                End If
            Next
        End If

        Return intCount
    End Function

    Private Sub DispEntryCount()
        ' The first number is the marked count and the second the listed total. For example, "3 /
        ' 120" followed by the unit text taken from the label at start-up.
        lblItemDisplay.Text = CountSelection().ToString & mySpltUnit & Convert.ToString(myEntryCount) & myItemUnit
    End Sub
#End Region

#Region " FormLoad "
    ''' <summary>
    ''' Data is shown at Load, so the properties assigned after construction are already in place.
    ''' </summary>
    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

#End Region


#Region " KeyDown "

    '------------------------------------------------------------------------------
    ' キーダウンイベント
    ' [引数]
    '     Object
    '     KeyEventArgs
    ' [機能]
    '     キーが押下されたことを検出するイベントハンドラ
    '       Alt + F4     : ウィンドウを閉じる（画面左上の×印と同じ）
    '------------------------------------------------------------------------------
    '2007/05/21 Add for FR-5669 以下に追記
    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        ' Alt+F4によるフォームクローズの制御
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' キャンセルボタンのクリック処理を起動する
            btnCancel.PerformClick()
        End If
    End Sub

#End Region

#Region " Popup Menu "
    ''' <summary>
    ''' Each popup item clicks its button, so the menu runs the same handler and checks as the
    ''' button.
    ''' </summary>
    Private Sub mnuSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelect.Click
        btnSelect_Acs.PerformClick()
    End Sub

    Private Sub mnuUnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnSelect.Click
        btnUnselect_Acs.PerformClick()
    End Sub

    Private Sub mnuSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearch.Click
        btnSearch_AcsD.PerformClick()
    End Sub

#End Region

#Region " エラーフォーカス設定 "
    ''' <summary>
    ''' 引数に渡して来た変数から
    ''' グループ宛先データの記載マップのエラー項目を判定し
    ''' エラー項目用のオブジェクト変数を設定し直してから
    ''' 各コントロールのフォーカスを行う
    ''' </summary>
    ''' <param name="strErrorResource">エラーリソース</param>
    Private Sub SetFocusErrorControl(ByRef strErrorResource As String)
        ' The error item is read from Define.Validater, not from strErrorResource, so it reflects
        ' the validation that was just run.
        ' This plugin's group check (Define.Validater.Execute) stops at the first failing item of
        ' number, name and search key, and keeps no item of its own; the same order finds it here.
        If Not Define.Valid.Check.CommonCheck.chkDefineItem(myEditGroupAbbr.Name, Define.Validater.DefAddress_GroupAbbr.Name) Then
            txtName.Focus()
        ElseIf Not Define.Valid.Check.CommonCheck.chkDefineItem(myEditGroupAbbr.SearchKey, Define.Validater.DefAddress_GroupAbbr.Furigana) Then
            cmbSearchKey.Focus()
        End If
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)
    End Sub
#End Region

#Region " ヘルプボタンイベント(F1) "

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

#End Region

#Region "参照権限用"
    '参照権限用のボタン押下処理
    Private Sub btnSetRefer_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetRefer_AcsD.Click
        Dim objFrom As UserControl.FSelectRefer

        ' The reference form receives the current reference setting and a help page anchor.
        objFrom = New UserControl.FSelectRefer(myDeviceInfo, myEditGroupAbbr.ReferLicence, myParameterInfo, "/data/ABU2_addressGEdit.html#DetailAddressReffer")

        Try
            If objFrom.ShowDialog = DialogResult.OK Then
                ' The new reference setting is stored only when the form returns OK. The label is
                ' then redrawn.
                myEditGroupAbbr.ReferLicence = objFrom.ReferData
                '画面表示(権限名)
                dispReffer()
            End If
        Finally
            objFrom.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Shows either the reference group or the reference level. A group number is one-based in the
    ''' data, so group 3 reads entry 2 of the device's reference group list.
    ''' </summary>
    Private Sub dispReffer()
        Dim strReferName As String = ""

        If myEditGroupAbbr.ReferLicence.UseReferLicence = "Group" Then
            strReferName = Library.CResource.GetResource("Referlicence_Name_Group_Address", "", "")
            strReferName = String.Format(strReferName,
                                         myEditGroupAbbr.ReferLicence.ReferGroupNo,
                                         myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList(CType(myEditGroupAbbr.ReferLicence.ReferGroupNo, Integer) - 1).ReferGroupName)
        Else
            strReferName = Library.CResource.GetResource("Referlicence_Name_Level", "", "")
            strReferName = String.Format(strReferName, myEditGroupAbbr.ReferLicence.ReferPossibleLevel)
        End If

        lblReferName.Text = strReferName
    End Sub

#End Region

    ''' <summary>
    ''' Both item lists come from the device data. The combos must be filled before ObjectToGUI
    ''' selects values in them.
    ''' </summary>
    Private Sub CreateCombo()
        'SearchKey
        Library.CFormUtility.SetComboBoxItem(cmbSearchKey, Utility.CDeviceInfo.GetSearchKeyItemList(myDeviceInfo, False))
        'Language
        Library.CFormUtility.SetComboBoxItem(cmbLanguage, Utility.CDeviceInfo.GetLanguageItemList(myDeviceInfo))
    End Sub

End Class
End Namespace
