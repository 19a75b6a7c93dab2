' Shows the VLAN device data's speed-dial entries in a list view, filtered by the send modes
' checked in a filter list, and drives their edit, bulk edit, delete, copy, paste and number
' change. Each row's Tag holds the entry's collection index, and the shared field intObjectIndex
' is the cursor that the GetAbbr property reads and writes, so every method sets it just before
' touching GetAbbr. Edits are compared with the entry at the same index in DeviceDataB02VLAN to
' pick the new edit flag. After a change, GetDataCount refreshes the counts, DispListViewItem
' redraws the affected rows, SetButtonsEnabled recomputes which commands are usable and UpdateTree
' refreshes the rest of the device view. Deleting or renumbering an entry also rewrites references
' to it in group addresses, program keys, both TSI lists and fax forwarding.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.SpeedDial
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports PluginUtility = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AddressSettingVLAN
''' <summary>
''' The m_DeviceInfo, m_ParameterInfo and m_DeviceManagementInfo members used throughout are not
''' declared here and come from AbstractMfpView; the constructor hands the three objects it receives
''' to the base constructor.
''' </summary>
Public Class MfpAbbrSettingVLAN
    Inherits AbstractMfpView

    Public Event DataChanged()

    ''' <summary>
    ''' Number of empty slots, written only by GetDataCount through CAbbr.DataCount.
    ''' GetSelectedRowStatus reports LimitOver when the selection holds more existing entries than
    ''' this, and the empty-count functions return it when nothing is selected.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Number of entries, written only by GetDataCount. It feeds the count label, turns Find off
    ''' when it is zero, and turns Change No off when it reaches the user limit checked in
    ''' SetButtonsEnabled.
    ''' </summary>
    Private myEntryCount As Integer
    ''' <summary>
    ''' Shows error and yes/no prompts under the title taken from m_ParameterInfo.MessageBoxTitle.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Wraps clbSendModeFilter and answers, for a send mode, whether it is checked; IsView relies
    ''' on it for every row.
    ''' </summary>
    Private myFilter As CFilter
    ''' <summary>
    ''' Built once in myInit from the designer text of lblDialItemCount, captured before
    ''' DispEntryCount first overwrites that label; rebuilding it later would capture a count
    ''' instead of the unit text.
    ''' </summary>
    Private myItemUnit As String
    ''' <summary>
    ''' The " / " separator placed between the entry count and the slot total in the count label.
    ''' </summary>
    Private mySpltUnit As String
    ''' <summary>
    ''' Filled by CAbbr.CreateSendModeList in myInit. Its last element is the filter key that
    ''' decides whether empty slots are shown, so it must hold at least one element.
    ''' </summary>
    Private mySendModeList() As String
    ''' <summary>
    ''' Shared index into DeviceDataVLAN.Address.AbbrCollection used by GetAbbr. DispListViewItem,
    ''' GetSelectedRowStatus, SearchPasteItemByList, SetButtonsEnabled and chengeAbbrLink all
    ''' overwrite it, so a value set before calling any of them cannot be relied on afterwards.
    ''' </summary>
    Private intObjectIndex As Integer

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor must run first because myInit reads m_ParameterInfo and
        ' m_DeviceInfo, and InitializeComponent must run before myInit because myInit styles and
        ' binds the designer's controls.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。
        myInit()
    End Sub

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        'メッセージ取得
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The filter is bound to its control here but is only filled later by myFilter.Initialize,
        ' after the send mode list exists.
        myFilter = New CFilter(clbSendModeFilter, m_ParameterInfo)

        ' コントロールの背景色を設定
        CFormUtility.SetControlStyle(Me, ToolTip1)

        CFormUtility.SetResourceContext(Me, EditContextMenu)

        ' Must come before myFilter.Initialize, which takes mySendModeList, and before any
        ' DispListView call, because IsView indexes its last element.
        PluginUtility.CAbbr.CreateSendModeList(mySendModeList, m_ParameterInfo, m_DeviceInfo)

        ' The columns are built before any rows are added, so that DispListView's sub-items line
        ' up with them.
        InitListView()

        'フィルター設定
        myFilter.Initialize(mySendModeList, CParameterInfo.AbbrType.SpeedDial)
        ' For example, if the label's designer text is "items", myItemUnit becomes " items", and
        ' with 12 entries out of 100 slots DispEntryCount later writes "12 / 100 items".
        myItemUnit = New String(" "c, 1) + lblDialItemCount.Text
        mySpltUnit = New String(" "c, 1) + "/" + New String(" "c, 1)

        ' Hooked only after the filter is initialized, so check changes made while the filter is
        ' set up do not trigger a list rebuild.
        AddHandler clbSendModeFilter.ItemCheck, AddressOf clbSendModeFilter_ItemCheck

        ' These three handlers are attached with AddHandler rather than Handles so that
        ' SetlstDialHandlerEnable can detach and reattach them around SetButtonsEnabled. Every
        ' removal there must be matched by one addition, or the handlers would run twice.
        AddHandler lstDial.MouseUp, AddressOf lstDial_MouseUp
        AddHandler lstDial.KeyUp, AddressOf lstDial_KeyUp
        AddHandler lstDial.DoubleClick, AddressOf lstDial_DoubleClick
    End Sub

    ''' <summary>
    ''' ListView部品の事前設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        ' Applies the shared list style, context menu and icon images to lstDial before its
        ' columns are reset.
        CFormUtility.SetListViewStyle(lstDial, EditContextMenu, ctlIconList.Items, True)
        ' Builds the columns from m_ParameterInfo.AbbrListColumn. DispListView and
        ' DispListViewItem read the same ColumnVisible flags, so the visible columns must not
        ' change between building the rows and redrawing them.
        PluginUtility.CAbbr.ResetListColumns(m_ParameterInfo.AbbrListColumn, lstDial)
    End Sub

    ''' <summary>
    ''' 短縮の表示/非表示
    ''' </summary>
    ''' <param name="objAbbr"></param>
    ''' <returns>true:表示 / false:非表示</returns>
    ''' <remarks></remarks>
    Private Function IsView(ByVal objAbbr As CAbbr) As Boolean
        ' Entered entries are filtered by their own send mode. Unset entries have no mode of their
        ' own, so they follow the check state of the last item in mySendModeList, and unchecking
        ' that item hides every empty slot. An empty mySendModeList makes GetUpperBound return -1
        ' and the lookup throws.
        If objAbbr.IsEntry() = True Then
            ' 設定済みの場合
            Return myFilter.IsCheckSendMode(objAbbr.SendConfiguration.AddressInfo.SendMode)
        Else
            ' 未設定の場合
            Return myFilter.IsCheckSendMode(mySendModeList(mySendModeList.GetUpperBound(0)))
        End If
    End Function

    ''' <summary>
    ''' 短縮情報のListView項目用データ取得
    ''' </summary>
    ''' <param name="objAbbr"></param>
    ''' <param name="intItemNo">項目インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objAbbr As CAbbr, ByVal intItemNo As Integer) As String
        ' Maps a column's item number to display text: 0 status, 1 display number, 2 name, 3 send
        ' mode, 4 destination, 5 broadcast use, 6 search key. Any other number gives an empty
        ' string, so an unknown column shows blank rather than failing.
        Select Case intItemNo
            Case 0 'ステータス
                Return m_ParameterInfo.GetStatusMessage(objAbbr.EditFlag)
            Case 1 '短縮番号
                Return objAbbr.DispAbbrNo
            Case 2 '名前
                Return objAbbr.Name
            Case 3 '送信モード
                ' The send mode name is looked up in the speed-dial naming, and the destination is
                ' formatted by GetAddressPhone from the address info alone, passing Nothing for
                ' the two other arguments.
                Return m_ParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode)
            Case 4 '送信先
                Return m_ParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing)
            Case 5 '同報
                ' WellUse is stored as a string. Convert.ToBoolean accepts "True" or "False" in
                ' any letter case, returns False for Nothing, and throws FormatException for any
                ' other text.
                Return m_ParameterInfo.GetWellUse(Convert.ToBoolean(objAbbr.WellUse))
            Case 6 '検索キー
                ' The search key is shown only for entries that exist; an empty slot shows nothing
                ' even if its SearchKey field holds a value.
                If objAbbr.IsExist = True Then
                    Return m_ParameterInfo.GetSearchKey(objAbbr.SearchKey)
                Else
                    Return "" ' 未設定の場合なし
                End If
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' ListView表示
    ''' </summary>
    ''' <param name="blnImport">Importの場合True</param>
    ''' <remarks></remarks>
    Public Sub DispListView(Optional ByVal blnImport As Boolean = False)
        Dim objListItem As ListViewItem
        Dim i As Integer

        ' A full rebuild: drawing is suspended, every row is dropped and the sorter is detached,
        ' so rows keep the collection's order as they are added instead of being re-sorted on each
        ' Add.
        Me.Cursor = Cursors.WaitCursor
        lstDial.BeginUpdate()
        lstDial.Items.Clear()
        lstDial.ListViewItemSorter = Nothing

        For Each objAbbr As CAbbr In m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection
            If IsView(objAbbr) Then
                ' The row text is always item 0, the status, whatever AbbrListColumn(0) says, so
                ' the column loop below starts at 1. The icon is chosen from the entry itself.
                objListItem = lstDial.Items.Add(GetItemData(objAbbr, 0), UCtlIconListAddress.GetImageIndex(objAbbr))
                ' Hidden columns add no sub-item, so sub-item positions follow the visible columns
                ' only. DispListViewItem counts visible columns the same way to find the sub-item
                ' to overwrite.
                For i = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
                    If m_ParameterInfo.AbbrListColumn(i).ColumnVisible = True Then
                        objListItem.SubItems.Add(GetItemData(objAbbr, m_ParameterInfo.AbbrListColumn(i).ItemNo))
                    End If
                Next
                ' The Tag holds the collection index, derived as the number minus 2001; an entry
                ' numbered "2005" gets Tag 4, and GetAbbr later reads AbbrCollection(4) for that
                ' row. A non-numeric AbbrNo makes Convert.ToInt32 throw.
                objListItem.Tag = Convert.ToInt32(objAbbr.AbbrNo) - 2001
            End If
        Next objAbbr
        lstDial.EndUpdate()

        ' The list was just cleared and new rows are not selected, so a normal refresh with any
        ' rows selects the first row, while an import refresh leaves nothing selected.
        If blnImport = False AndAlso lstDial.Items.Count > 0 AndAlso lstDial.SelectedItems.Count = 0 Then
            lstDial.Items.Item(0).Selected = True
        End If

        ' The buttons are recomputed from the new selection before the counts and label are
        ' refreshed below.
        Me.SetButtonsEnabled()

        ' 短縮一覧情報件数を設定
        GetDataCount()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' リスト項目を表示
    ''' </summary>
    ''' <param name="objListViewItem"></param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Redraws one existing row in place from the entry its Tag points to. It leaves
        ' intObjectIndex on that entry, and it assumes the row was built with the current set of
        ' visible columns, or SubItems(k) falls out of range.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim tmpAbbr As CAbbr = GetAbbr
        Dim intCol As Integer

        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(tmpAbbr)
        Dim k As Integer = 0
        ' Sub-item 0 is the row's own text, which holds the status column.
        objListViewItem.SubItems(k).Text = GetItemData(tmpAbbr, 0)

        ' k advances only for visible columns, mirroring how DispListView added sub-items, so each
        ' visible column overwrites its own sub-item.
        For intCol = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
            If m_ParameterInfo.AbbrListColumn(intCol).ColumnVisible = True Then
                k += 1
                objListViewItem.SubItems(k).Text = GetItemData(tmpAbbr, m_ParameterInfo.AbbrListColumn(intCol).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 短縮情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property GetAbbr() As CAbbr
        Get
            ' Reads the entry at intObjectIndex. The setter replaces the object stored in the
            ' collection, so a reference taken from the getter before a Set still points to the
            ' replaced object.
            Return m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intObjectIndex)
        End Get
        Set(ByVal Value As CAbbr)
            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' Converts a row's Tag back to the collection index stored by DispListView.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' フォームのサイズが変更された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpAbbrSettingVLAN_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpAbbrSettingVLAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counts are loaded first, and DispListView refreshes them again at its end.
        Me.GetDataCount()
        Me.DispListView(False)
    End Sub

    ''' <summary>
    ''' 検索キーワードの設定・検索の実行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click
        ' The dialog gets lstDial itself and the find columns that GetFindColumn picks for
        ' arguments 0 and 2 from AbbrListColumn, so it works on the rows currently shown.
        Dim objFindKeyWord As New FFindKeyWord(m_ParameterInfo.MessageBoxTitle, _
        m_ParameterInfo.HelpFolderPath, _
        lstDial, _
        m_ParameterInfo.GetFindColumn(0, m_ParameterInfo.AbbrListColumn), _
        m_ParameterInfo.GetFindColumn(2, m_ParameterInfo.AbbrListColumn), _
        "")
        ' The keyword round-trips through m_ParameterInfo.FindKeyWord, so the last search text is
        ' offered again the next time the dialog opens.
        objFindKeyWord.FindWord = m_ParameterInfo.FindKeyWord
        objFindKeyWord.ShowDialog()
        ' FindKeyWordからメインフォームの検索キーワードを設定
        m_ParameterInfo.FindKeyWord = objFindKeyWord.FindWord
        objFindKeyWord.Dispose()
        objFindKeyWord = Nothing
        ' The dialog was handed the list, so the selection may differ afterwards; the buttons are
        ' recomputed for whatever is selected now.
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 短縮編集
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' No selection shows an error and stops. One row opens the single-entry editor, and two or
        ' more rows open the bulk editor.
        Select Case lstDial.SelectedItems.Count
            Case 0 ' 選択項目なしの場合
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
                Exit Sub

            Case 1 ' 単複編集の場合
                SingleEdit()

            Case Else ' 一括編集の場合
                MultiEdit()

        End Select

    End Sub

    Private Function ChangeSearchKey(ByVal strSearchKey As String) As String
        ' Maps an empty key to the marker "NoSetting". In MultiEdit the marker then stands for
        ' both "no key" and "keys differ", and SetMultiData writes no key for either, so a bulk
        ' edit never blanks existing keys.
        If strSearchKey = "" Then
            Return "NoSetting"
        Else
            Return strSearchKey
        End If
    End Function

    ''' <summary>
    ''' 一括編集
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MultiEdit()
        ' The loop below reduces the selected entries to common values for the bulk dialog: one
        ' broadcast flag, one search key and one reference permission. Each value drops to a
        ' "mixed" marker as soon as two selected entries differ.
        Dim strSearchKey As String = ""
        Dim strWellUse As String = ""
        Dim intIndex As Integer
        Dim intPos As Integer

        ' Collects the common permission kind, group number and level across the selection. The
        ' same instance is later given to the dialog and applied by SetMultiData.
        Dim objReferData As CReferLicence = New CReferLicence()

        Dim bolLevel As Boolean = False             '～以上の権限(レベルですか)判定
        Dim bolGroup As Boolean = False             '指定グループの権利(グループ)判定

        Try
            ' 選択されたIndexのデータをチェック
            For intPos = 0 To lstDial.SelectedItems.Count - 1
                ' Selected rows are read through their Tag, so the collection index is used, not
                ' the row's position in the list.
                intIndex = GetObjectIndex(lstDial.SelectedItems(intPos))

                ' The first selected entry seeds the common values that the following entries are
                ' compared against.
                If intPos = 0 Then ' 最初の場合
                    strWellUse = m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).WellUse
                    strSearchKey = ChangeSearchKey(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SearchKey)
                Else
                    ' 同報が異なる場合
                    If strWellUse <> "" AndAlso Convert.ToBoolean(strWellUse) <> Convert.ToBoolean(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).WellUse) Then
                        ' An empty strWellUse marks the flag as mixed and, once set, is never
                        ' compared again; for flags True, True, False it becomes "" at the third
                        ' entry.
                        strWellUse = ""
                    End If
                    ' 検索キーが異なる場合
                    If strSearchKey <> "NoSetting" AndAlso strSearchKey <> ChangeSearchKey(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SearchKey) Then
                        ' For keys "A", "A", "B" the common key becomes "NoSetting" at the third
                        ' entry and stays so; the dialog then shows no common key.
                        strSearchKey = "NoSetting"
                    End If

                End If

                ' 参照権限(権限)が異なる場合
                If m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.UseReferLicence = "Group" Then
                    ' Records that some selected entry uses a group permission; the group number
                    ' stays common only while every group entry carries the same number.
                    bolGroup = True

                    If intPos = 0 Then ' 最初の場合

                        objReferData.ReferGroupNo = m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.ReferGroupNo

                    Else
                        If objReferData.ReferGroupNo <> m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.ReferGroupNo Then
                            objReferData.ReferGroupNo = ""
                        End If
                    End If

                ElseIf m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.UseReferLicence = "Level" Then
                    ' Records that some selected entry uses a level permission; the level is
                    ' blanked as soon as two level entries differ.
                    bolLevel = True

                    If intPos = 0 Then ' 最初の場合
                        objReferData.ReferPossibleLevel = m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.ReferPossibleLevel
                    Else
                        If objReferData.ReferPossibleLevel <> m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.ReferPossibleLevel Then
                            objReferData.ReferPossibleLevel = ""
                        End If
                    End If
                End If
            Next

            ' When group and level permissions are mixed, every permission field is blanked so the
            ' dialog starts with no kind chosen. When only one kind occurs, that kind is set. When
            ' neither occurs, UseReferLicence keeps the default of a new CReferLicence.
            If bolLevel And bolGroup Then '両方真の場合は（権限混在している場合）
                objReferData.ReferGroupNo = ""  'ここは初期権限値を空で設定する
                objReferData.ReferPossibleLevel = ""
                objReferData.UseReferLicence = ""
            ElseIf bolGroup Then
                objReferData.UseReferLicence = "Group"
            ElseIf bolLevel Then
                objReferData.UseReferLicence = "Level"
            End If

            ' The dialog is seeded with the common search key, the broadcast state and the
            ' permission object.
            Dim fd As FMultiEdit = New FMultiEdit(m_ParameterInfo, m_DeviceInfo)
            fd.SearchKeyValue = strSearchKey
            ' A mixed broadcast flag is shown as an indeterminate check box. SetMultiData later
            ' leaves WellUse alone while the state is still indeterminate, so the True value here
            ' is not written to entries.
            If strWellUse = "" Then
                fd.WellUseValue = True
                fd.WellUseCheckState = CheckState.Indeterminate
            Else
                fd.WellUseValue = Convert.ToBoolean(strWellUse)
            End If
            fd.ReferData = objReferData
            ' Each part is applied only if its check box was ticked in the dialog. The permission
            ' part applies the objReferData instance given to fd.ReferData, so dialog changes
            ' reach the entries only through that same object.
            If (fd.ShowDialog() = DialogResult.OK) Then
                If fd.ChkEdit_SearchKey Then
                    Me.SetMultiData(fd.SearchKeyValue, fd.WellUseValue, fd.WellUseCheckState)
                End If
                If fd.ChkEdit_Reffer Then
                    Me.SetMultiData(objReferData)   ' 一括編集で参照権限に設定
                End If
            End If
            fd.Dispose()
            fd = Nothing
        Finally
            objReferData = Nothing
        End Try
        lstDial.Focus()

        ' Runs whether the dialog was accepted or cancelled.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' 編集前データ取得
    ''' </summary>
    ''' <param name="intIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CAbbr
        ' The baseline copy at the same index in DeviceDataB02VLAN; its contents and EditFlag
        ' decide whether an edit counts as a change.
        Return Me.m_DeviceInfo.DeviceDataB02VLAN.Address.AbbrCollection(intIndex)
    End Function

    Private Sub SetMultiData(ByVal strSearchKey As String, ByVal bolWellUse As Boolean, ByVal enmWellUseState As CheckState)
        Dim intPos As Integer
        Dim intIndex As Integer
        Dim enmEditFlag As CEnumDefine.EEditFlag

        ' 選択されたIndexのデータをチェック
        For intPos = 0 To lstDial.SelectedItems.Count - 1
            ' Each selected row's Tag gives the collection index of the entry to update.
            intIndex = GetObjectIndex(lstDial.SelectedItems(intPos))

            ' An indeterminate state means the user left the mixed flag alone, so each entry keeps
            ' its own broadcast setting.
            If enmWellUseState <> CheckState.Indeterminate Then
                ' 同報設定
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).WellUse = Convert.ToString(bolWellUse)
            End If

            ' 検索キーが空でなく、「NoSetting」でもない場合
            If Not strSearchKey.Equals("") AndAlso Not strSearchKey = "NoSetting" Then
                ' Empty and "NoSetting" are both skipped, so a mixed or absent common key leaves
                ' each entry's own key in place.
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SearchKey = strSearchKey
            End If


            '一括編集の場合は、編集後と編集前が同じ場合でも、フラグを更新する必要があるので
            'メンバごとのチェック処理は外す。
            enmEditFlag = GetOriginalInfo(intIndex).EditFlag
            ' Flag rule shared by every edit path here: if the entry now equals its baseline, the
            ' baseline's flag is restored; otherwise EXIST becomes MODIFY and NONE_SETTING becomes
            ' NEW_ADDRESS. A baseline flag of any other value leaves the current flag unchanged.
            ' Setting a key back to its baseline value on an EXIST entry therefore keeps it EXIST.
            If m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).Equals(GetOriginalInfo(intIndex)) = True Then
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = enmEditFlag
            Else
                Select Case enmEditFlag
                    Case CEnumDefine.EEditFlag.EXIST
                        m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.MODIFY
                    Case CEnumDefine.EEditFlag.NONE_SETTING
                        m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.NEW_ADDRESS
                End Select
            End If

            ' 編集された行に色を設定
            Me.DispListViewItem(lstDial.SelectedItems(intPos))
        Next intPos

        ' 短縮一覧情報件数を設定
        GetDataCount()

    End Sub

    Private Sub SetMultiData(ByVal referData As CReferLicence)
        Dim intPos As Integer
        Dim intIndex As Integer
        Dim enmEditFlag As CEnumDefine.EEditFlag

        ' 選択されたIndexのデータをチェック
        For intPos = 0 To lstDial.SelectedItems.Count - 1
            intIndex = GetObjectIndex(lstDial.SelectedItems(intPos))

            ' The permission kind is always overwritten. When the kind is Group only the group
            ' number is copied, and for any other kind, including the blank used for mixed
            ' selections, only the level is copied.
            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.UseReferLicence = referData.UseReferLicence

            If referData.UseReferLicence = "Group" Then
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.ReferGroupNo = referData.ReferGroupNo
            Else
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).ReferLicence.ReferPossibleLevel = referData.ReferPossibleLevel
            End If

            'メンバごとのチェックは外す
            enmEditFlag = GetOriginalInfo(intIndex).EditFlag
            ' Same flag rule as the other SetMultiData overload: matching the baseline restores
            ' its flag, EXIST becomes MODIFY, NONE_SETTING becomes NEW_ADDRESS.
            If m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).Equals(GetOriginalInfo(intIndex)) = True Then
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = enmEditFlag
            Else
                Select Case enmEditFlag
                    Case CEnumDefine.EEditFlag.EXIST
                        m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.MODIFY
                    Case CEnumDefine.EEditFlag.NONE_SETTING
                        m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.NEW_ADDRESS
                End Select
            End If

            ' 編集された行に色を設定
            Me.DispListViewItem(lstDial.SelectedItems(intPos))
        Next intPos

        ' 短縮一覧情報件数を設定
        GetDataCount()

    End Sub

    ''' <summary>
    ''' 単複編集
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SingleEdit()
        Dim objAbbr As CAbbr
        Dim intIndex As Integer
        Dim bolEdit As Boolean

        ' Only the first selected row is edited; its Tag gives the collection index.
        intIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
        intObjectIndex = intIndex

        ' The dialogs work on a copy, so cancelling leaves the stored entry untouched until the
        ' assignment through GetAbbr further down.
        objAbbr = GetAbbr.Copy
        bolEdit = objAbbr.IsExist

        ' A slot with no entry first goes through send mode selection. Cancelling that dialog
        ' leaves bolEdit False, so the edit dialog is never opened.
        If bolEdit = False Then
            ' 追加時送信モード選択
            Dim fs As New FSelectMode(m_ParameterInfo, m_DeviceInfo, True)
            Try
                ' The copy is handed to FSelectMode and the dialog's EditAbbr is taken back only
                ' when OK is returned.
                fs.EditAbbr = objAbbr
                If fs.ShowDialog() = DialogResult.OK Then
                    objAbbr = fs.EditAbbr
                    bolEdit = True
                End If
            Finally
                fs.Dispose()
                fs = Nothing
            End Try
        End If

        If bolEdit = True Then
            ' 編集
            Dim fs As New FSingleEdit(m_ParameterInfo, m_DeviceInfo, True)
            Try
                fs.EditAbbr = objAbbr
                ' A separate copy of the baseline is given to the edit dialog, so the dialog
                ' cannot change the comparison data.
                fs.OriginalAbbr = GetOriginalInfo(intIndex).Copy    '編集前データ設定
                If fs.ShowDialog() = DialogResult.OK Then
                    ' The flag and permission values are read from the baseline before the result
                    ' is compared with it.
                    Dim _EditFlag As CEnumDefine.EEditFlag = GetOriginalInfo(intIndex).EditFlag
                    Dim objAbbrOrg As CAbbr = GetOriginalInfo(intIndex).Copy
                    '参照権限の種類が同じ場合、元の値を上書き
                    If fs.EditAbbr.ReferLicence.UseReferLicence.Equals(objAbbrOrg.ReferLicence.UseReferLicence) Then
                        ' When the permission kind is unchanged, the field of the other kind is
                        ' restored from the baseline: a Group entry gets back its original level
                        ' and a Level entry its original group number. Leftover values in the
                        ' unused field therefore cannot make an unchanged entry compare as
                        ' modified.
                        If fs.EditAbbr.ReferLicence.UseReferLicence = "Group" Then
                            fs.EditAbbr.ReferLicence.ReferPossibleLevel = objAbbrOrg.ReferLicence.ReferPossibleLevel
                        ElseIf fs.EditAbbr.ReferLicence.UseReferLicence = "Level" Then
                            fs.EditAbbr.ReferLicence.ReferGroupNo = objAbbrOrg.ReferLicence.ReferGroupNo
                        End If
                    End If
                    ' Same flag rule as SetMultiData: matching the baseline restores its flag,
                    ' otherwise EXIST becomes MODIFY and NONE_SETTING becomes NEW_ADDRESS.
                    If fs.EditAbbr.Equals(GetOriginalInfo(intIndex)) = True Then
                        fs.EditAbbr.EditFlag = _EditFlag
                    Else
                        Select Case _EditFlag
                            Case CEnumDefine.EEditFlag.EXIST
                                fs.EditAbbr.EditFlag = CEnumDefine.EEditFlag.MODIFY
                            Case CEnumDefine.EEditFlag.NONE_SETTING
                                fs.EditAbbr.EditFlag = CEnumDefine.EEditFlag.NEW_ADDRESS
                        End Select

                    End If

                    ' The cursor is set back to this entry before the write, because the GetAbbr
                    ' setter stores at whatever intObjectIndex holds.
                    intObjectIndex = intIndex
                    ' Replaces the stored entry with the dialog's object, then refreshes the
                    ' counts and redraws the selected row.
                    GetAbbr = fs.EditAbbr

                    GetDataCount()
                    Me.DispListViewItem(lstDial.SelectedItems(0))
                End If

                ' ボタン設定
                Me.SetButtonsEnabled()
                lstDial.Focus()

                ' The buttons, focus and tree are refreshed whether the edit dialog was accepted
                ' or cancelled.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Finally
                fs.Dispose()
                fs = Nothing
            End Try
        End If
    End Sub

#Region "スピードダイヤル一覧ボタン制御ロジック"

    ''' <summary>
    ''' ボタン使用可否設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        ' Computes which commands are usable from the current selection. The lstDial handlers are
        ' detached for the duration and reattached in Finally even if a step fails, keeping
        ' exactly one attachment of each.
        Dim objDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim blnAllEdited As Boolean = False
        Dim bolEnableEdit As Boolean = False

        Try
            ' 各Handlerの設定を外す
            Me.SetlstDialHandlerEnable(False)
            ' Zero, one and several selected rows each follow their own rules below; the Find
            ' button and the number-change limit are applied afterwards in every case.
            Select Case lstDial.SelectedItems.Count
                Case 0 ' 未選択の場合

                    ' With nothing selected, every command except Find is turned off.
                    Me.SetEnabledEditButton(False)
                    Me.SetEnabledDeleteButton(False)
                    Me.SetEnabledCopyButton(False)
                    Me.SetEnabledPasteButton(False)
                    btnChangeNo_AcsD.Enabled = False

                Case 1 ' 単一選択の場合
                    ' The entry is captured before GetSelectedRowStatus runs. That call moves
                    ' intObjectIndex, but objAbbr keeps pointing at this row's entry.
                    intObjectIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
                    Dim objAbbr As CAbbr = GetAbbr

                    ' Fills the status values, the all-entered flag and the send-mode-allowed flag
                    ' for the selection.
                    Me.GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, blnAllEdited, bolEnableEdit)

                    ' A slot marked for deletion cannot be edited; otherwise Edit follows whether
                    ' the entry's send mode is one this view can edit.
                    If objAbbr.EditFlag = CEnumDefine.EEditFlag.DELETE Then
                        Me.SetEnabledEditButton(False)
                    Else
                        Me.SetEnabledEditButton(bolEnableEdit)
                    End If

                    ' An existing entry can be deleted and copied, but cannot be pasted over.
                    If objAbbr.IsExist = True Then  '設定済みの場合
                        Me.SetEnabledDeleteButton(True)
                        Me.SetEnabledCopyButton(blnAllEdited)
                        Me.SetEnabledPasteButton(False)
                    Else            '未設定の場合
                        Me.SetEnabledDeleteButton(False)
                        Me.SetEnabledCopyButton(False)
                        'コピーデータが存在し、データが空の場合、貼り付けを使用可能とする
                        If objAbbr.EditFlag = CEnumDefine.EEditFlag.DELETE Then
                            Me.SetEnabledPasteButton(False)
                        Else
                            ' An empty slot can take a paste only when the clipboard holds entries
                            ' and enough empty slots follow the selection.
                            Me.SetEnabledPasteButton(Me.IsExistCopyData(objDataEmptyUnder))
                            'VLAN情報のチェック（IP-FAX）を行う
                            If Me.IsExistCopyData(objDataEmptyUnder) Then
                                ' The paste is narrowed further to clipboard contents that are all
                                ' Email or Smb entries.
                                Me.SetEnabledPasteButton(Me.CheckPasteDataVLAN())
                            End If
                        End If

                    End If

                    ' 番号変更ボタンの設定
                    If objAbbr.EditFlag = CEnumDefine.EEditFlag.MODIFY Or objAbbr.EditFlag = CEnumDefine.EEditFlag.EXIST Then
                        ' Renumbering is offered only for entries flagged MODIFY or EXIST.
                        btnChangeNo_AcsD.Enabled = True
                    Else
                        btnChangeNo_AcsD.Enabled = False
                    End If

                Case Else ' 複数選択の場合
                    ' With several rows, Edit needs every entry entered and every send mode
                    ' allowed, Delete needs at least one existing entry, Copy needs every entry
                    ' entered, and Paste and Change No are off.
                    Me.GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, blnAllEdited, bolEnableEdit)

                    Me.SetEnabledEditButton(blnAllEdited And bolEnableEdit)
                    Me.SetEnabledDeleteButton(Me.IsExistRegistedData(objDataExist))
                    Me.SetEnabledCopyButton(blnAllEdited)
                    Me.SetEnabledPasteButton(False)
                    btnChangeNo_AcsD.Enabled = False

            End Select

            ' Find is offered only when at least one entry exists.
            If myEntryCount = 0 Then
                Me.SetEnabledFindButton(False)
            Else
                Me.SetEnabledFindButton(True)
            End If

            ' ユーザー数による制限
            If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                ' With user settings or tracking active the limit is 500 entries, otherwise 1000.
                ' Change No is turned off only when the count equals the limit exactly.
                If myEntryCount = 500 Then
                    btnChangeNo_AcsD.Enabled = False
                End If
            ElseIf m_ParameterInfo.DoTrackSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                ' ローカルアカウント＋トラッキング時に最大数500をフル登録できること
                If myEntryCount = 500 Then
                    btnChangeNo_AcsD.Enabled = False
                End If
            Else
                If myEntryCount = 1000 Then
                    btnChangeNo_AcsD.Enabled = False
                End If
            End If

        Catch
        Finally
            ' 各Handlerの設定を復活
            Me.SetlstDialHandlerEnable(True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills five results for the selected rows: LimitOver when they hold more existing entries
    ''' than there are empty slots; whether any of them exists; whether all are entered; LimitOver
    ''' when the clipboard holds more entries than the empty slots from the first selected row down;
    ''' and whether every selected entry has an editable send mode.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolEnableEdit As Boolean)
        Dim objAbbr As CAbbr
        Dim intLoop As Integer
        Dim intNoEmptyIndex As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intLimitCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim strSendModeList As New ArrayList()

        ' Email, Ftp, Smb, Box and None are always editable, and WebDav is appended at the end for
        ' every device. Fax is added when the device supports fax, or when it has prefix/suffix
        ' and an installed HDD. IPAddressFax and SipFax depend on the network fax type, and Ifax
        ' on device support.
        strSendModeList.Add("Email")
        strSendModeList.Add("Ftp")
        strSendModeList.Add("Smb")
        strSendModeList.Add("Box")
        strSendModeList.Add("None")
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True Then
            strSendModeList.Add("Fax")
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                strSendModeList.Add("IPAddressFax")
            End If

            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = True AndAlso _
                Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "SipFax" Then
                strSendModeList.Add("SipFax")
            End If

        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix = True AndAlso _
            Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
            strSendModeList.Add("Fax")
        End If

        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax = True Then
            strSendModeList.Add("Ifax")
        End If
        strSendModeList.Add("WebDav") 'モデル無関係なので追加

        ' 選択されたIndexのデータをチェック
        For Each objListItem As ListViewItem In lstDial.SelectedItems
            ' Moves the shared cursor to each selected entry; intObjectIndex is left on the last
            ' row examined.
            intObjectIndex = Convert.ToInt32(objListItem.Tag)
            objAbbr = GetAbbr

            ' 設定済みの場合
            If objAbbr.IsEntry = True Then
                intNoEmptyIndex = intNoEmptyIndex + 1
            End If

            ' 設定済みの場合
            If objAbbr.IsExist = True Then
                intExistCount = intExistCount + 1
            End If

            ' VLANで使用
            If strSendModeList.Contains(objAbbr.SendConfiguration.AddressInfo.SendMode) Then
                ' Despite its name, this counts selected entries whose send mode is in the
                ' editable list; it is compared with the selection size to set bolEnableEdit.
                intEmptyCount = intEmptyCount + 1
            End If
        Next

        If intExistCount > myEmptyCount Then
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        ' 選択されたIndex以降ののデータをチェック
        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        If intNoEmptyIndex = lstDial.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        ' 選択されたIndex以降ののデータをチェック
        For intLoop = lstDial.SelectedIndices(0) To lstDial.Items.Count - 1

            ' Walks list rows from the first selected row to the end, counting empty slots. Only
            ' rows that are shown are counted, so slots hidden by the filter are not available for
            ' a paste.
            intObjectIndex = GetObjectIndex(lstDial.Items(intLoop))
            objAbbr = GetAbbr

            ' 未設定の場合
            If objAbbr.IsExist = False Then
                intLimitCount = intLimitCount + 1
            End If
        Next

        ' For example, 3 clipboard entries and only 2 empty rows below the selection give
        ' LimitOver, and the paste button stays off.
        If m_ParameterInfo.FDeviceView.ClipBoardCountAbbr() > intLimitCount Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

        ' 使用可
        If intEmptyCount = lstDial.SelectedItems.Count Then
            ' True only when every selected entry's send mode is editable; a single Fax entry on a
            ' device without fax support turns it off.
            bolEnableEdit = True
        Else
            bolEnableEdit = False
        End If

    End Sub

    ''' <summary>
    ''' 削除ボタンの設定
    ''' </summary>
    ''' <param name="objDataExist">削除ボタンの使用可否</param>
    ''' <returns>使用可の場合、TRUE</returns>
    ''' <remarks></remarks>
    Private Function IsExistRegistedData( _
        ByVal objDataExist As CParameterInfo.DataExistStatus _
        ) As Boolean

        ' 設定済みデータが存在しない場合
        If objDataExist <> CParameterInfo.DataExistStatus.ExistEntryData Then
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' 貼り付けボタンの設定
    ''' </summary>
    ''' <param name="objDataEmpty">貼り付けボタンの使用可否</param>
    ''' <returns>使用可の場合、TRUE</returns>
    ''' <remarks></remarks>
    Private Function IsEmptyPastedData( _
        ByVal objDataEmpty As CParameterInfo.DataEmptyStatus _
        ) As Boolean

        ' 未設定データ件数が制限に到達した場合
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' 貼り付けボタンの設定
    ''' </summary>
    ''' <param name="objDataEmpty">貼り付けボタンの使用可否</param>
    ''' <returns>使用可の場合、TRUE</returns>
    ''' <remarks></remarks>
    Private Function IsExistCopyData( _
        ByVal objDataEmpty As CParameterInfo.DataEmptyStatus _
        ) As Boolean

        ' コピーデータが存在しない場合
        If m_ParameterInfo.FDeviceView.ClipBoardCountAbbr = 0 Then
            Return False
        End If

        ' 未設定データ件数が制限に到達した場合
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' 『編集』ボタンの使用可否設定
    ''' </summary>
    ''' <param name="blnEnabled">使用可の場合、TRUE</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Each of these setters keeps three controls in step: the panel button, the list's context
        ' menu item and the matching item in the device view's Edit menu.
        btnEdit_AcsD.Enabled = blnEnabled
        'ContextMenuも使用不可とする
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' 『削除』ボタンの使用可否設定
    ''' </summary>
    ''' <param name="bEnabled">使用可の場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        'ContextMenuも使用不可とする
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' 『コピー』ボタンの使用可否設定
    ''' </summary>
    ''' <param name="bEnabled">使用可の場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        btnCopy_Acs.Enabled = bEnabled
        'ContextMenuも使用不可とする
        ctmCopy.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub

    ''' <summary>
    '''  『貼り付け』ボタンの使用可否設定
    ''' </summary>
    ''' <param name="bEnabled">使用可の場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        btnPaste_Acs.Enabled = bEnabled
        'ContextMenuも使用不可とする
        ctmPaste.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub
    ''' <summary>
    ''' 『検索』ボタンの使用可否設定
    ''' </summary>
    ''' <param name="bEnabled">使用可の場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
        ' The Find button, its context menu item and the device view's Search menu item are
        ' switched together.
        btnFind_AcsD.Enabled = bEnabled
        ctmSearch.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
    End Sub
#End Region

    ''' <summary>
    ''' 短縮消去
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' After the user confirms, the handler collects every place that still refers to the
        ' selected entries, shows one combined warning, then clears the entries and their
        ' references.
        Dim objAbbr As CAbbr
        Dim blnLinkGroup As Boolean = False
        Dim blnLinkProgram As Boolean = False
        Dim blnLink As Boolean = False

        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            Dim objTmpAbbr As CAbbr
            '宛先としてTSI設定の指定されているアドレス帳かを確認
            Dim sTmpMsg As String = CResource.GetResource("Message_LinkedAbbr", "", "") + System.Environment.NewLine
            Dim blnTsiAbbr As Boolean = False
            Dim blnTsiBox As Boolean = False
            Dim blnLinkFwd As Boolean = False
            Dim arrTmpAbbr As ArrayList

            ' With TSI enabled (the value is compared after ToUpper, so "true" also counts), a
            ' match with an entry's number or box ID sets blnTsiAbbr and adds a warning line. The
            ' scan stops at the first match, since one hit is enough to warn.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") Then
                '設定値"True"の場合は、アドレス帳設定を参照する
                For Each objListItem As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(objListItem.Tag)
                    objTmpAbbr = GetAbbr

                    Dim i As Integer
                    ' A TSI row matches when it targets this speed dial number or this entry's box
                    ' ID.
                    For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                        '宛先＝短縮で、短縮番号がTSIとして使用されている場合、警告表示
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationAbbr = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(objTmpAbbr.AbbrNo) Then
                            blnTsiAbbr = True
                            sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If
                        '宛先＝ボックスで、ボックス番号がTSIとして使用されている場合、警告表示
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationBox = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo.Equals(objTmpAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            blnTsiAbbr = True
                            sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If
                    Next
                    '複数選択されている場合は、問題の短縮を一つ発見すればメッセージ表示しなければならない
                    '発見した場合は次の処理に行く
                    If blnTsiAbbr = True Then
                        Exit For
                    End If
                Next
            Else
                For Each objListItem As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(objListItem.Tag)
                    objTmpAbbr = GetAbbr
                    '設定値が"False","None"の場合は、設定を参照する
                    Dim i As Integer
                    ' With TSI not enabled, the same scan still runs but only sets blnTsiBox and
                    ' adds no warning line; the TSI references are still cleared during the
                    ' deletion below.
                    For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                        '宛先＝短縮で、短縮番号がTSIとして使用されている場合
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationAbbr = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(objTmpAbbr.AbbrNo) Then
                            blnTsiBox = True
                            Exit For
                        End If
                        '宛先＝ボックスで、ボックス番号がTSIとして使用されている場合
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationBox = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo.Equals(objTmpAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            blnTsiBox = True
                            Exit For
                        End If
                    Next
                    '複数選択されている場合は、問題の短縮を一つ発見すればメッセージ表示しなければならない
                    '発見した場合は次の処理に行く
                    If blnTsiBox = True Then
                        Exit For
                    End If
                Next
            End If

            ' The second TSI configuration is checked with a warning only when no hit was found
            ' yet and it is set to "ON" in any letter case.
            If Not blnTsiAbbr AndAlso Not blnTsiBox AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON") Then
                '設定値"ON"の場合は、アドレス帳設定を参照する
                For Each objListItem As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(objListItem.Tag)
                    objTmpAbbr = GetAbbr

                    Dim i As Integer
                    For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                        '宛先＝短縮で、短縮番号がTSIとして使用されている場合、警告表示
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationAbbr = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(objTmpAbbr.AbbrNo) Then
                            blnTsiAbbr = True
                            sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If
                        '宛先＝ボックスで、ボックス番号がTSIとして使用されている場合、警告表示
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationBox = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo.Equals(objTmpAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            blnTsiAbbr = True
                            sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If
                    Next
                    '複数選択されている場合は、問題の短縮を一つ発見すればメッセージ表示しなければならない
                    '発見した場合は次の処理に行く
                    If blnTsiAbbr = True Then
                        Exit For
                    End If
                Next
            Else
                ' Reached when a hit was already found or the second configuration is not "ON".
                ' Matches here set blnTsiBox silently.
                For Each objListItem As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(objListItem.Tag)
                    objTmpAbbr = GetAbbr
                    Dim i As Integer
                    For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                        '宛先＝短縮で、短縮番号がTSIとして使用されている場合
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationAbbr = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(objTmpAbbr.AbbrNo) Then
                            blnTsiBox = True
                            Exit For
                        End If
                        '宛先＝ボックスで、ボックス番号がTSIとして使用されている場合
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationBox = True AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo.Equals(objTmpAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            blnTsiBox = True
                            Exit For
                        End If
                    Next
                    '複数選択されている場合は、問題の短縮を一つ発見すればメッセージ表示しなければならない
                    '発見した場合は次の処理に行く
                    If blnTsiBox = True Then
                        Exit For
                    End If
                Next
            End If

            'グループアドレス帳として使用されているか
            '選択した全ての短縮番号をリストに取り出す
            arrTmpAbbr = New ArrayList
            ' The numbers are stored as integers so that the forwarding check compares numbers;
            ' "02005" and "2005" are both 2005.
            For Each objListItem As ListViewItem In lstDial.SelectedItems
                intObjectIndex = Convert.ToInt32(objListItem.Tag)
                arrTmpAbbr.Add(Convert.ToInt32(GetAbbr.AbbrNo))
            Next objListItem

            '転送先条件が有効で、転送先として短縮が選択されている場合
            If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition Is Nothing AndAlso _
                Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("") AndAlso _
                Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("None") AndAlso _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Kind.Equals("Abbr") AndAlso _
                IsNumeric(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo) Then

                ' Forwarding counts only when its condition is set to something other than "None",
                ' its kind is "Abbr" and its target parses as a number.
                Dim intTagNo As Integer = Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo)
                If arrTmpAbbr.Contains(intTagNo) Then
                    blnLinkFwd = True
                    sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("LinkAbbrForwarding", "", "")
                End If
            End If

            blnLink = False
            ' Checks each selected entry against group addresses and program keys. Each search
            ' stops once it has found a link, and the loop ends when both kinds are found.
            For Each objListItem As ListViewItem In lstDial.SelectedItems
                intObjectIndex = Convert.ToInt32(objListItem.Tag)
                objTmpAbbr = GetAbbr
                If Not blnLinkGroup Then
                    blnLinkGroup = PluginUtility.CGroupAbbr.IsFoundLinkAbbrData(Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, objTmpAbbr.AbbrNo)
                End If
                If Not blnLinkProgram Then
                    blnLinkProgram = PluginUtility.CProgramKey.IsFoundLinkAbbrData(Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, objTmpAbbr.AbbrNo, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)
                End If
                If blnLinkGroup Or blnLinkProgram Then

                    blnLink = True
                    '両項目に、選択した短縮が使用されている場合、ぬける
                    If blnLinkGroup And blnLinkProgram Then
                        Exit For
                    End If
                End If
            Next objListItem
            If blnLinkGroup = True Then
                sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("SendMode_GroupAbbr", "", "")
            End If
            If blnLinkProgram = True Then
                sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
            End If
            ' The second prompt appears only for group, program-key, forwarding or warned TSI
            ' links, and answering No cancels the whole deletion. TSI hits found silently do not
            ' prompt but are still cleared below.
            If blnLink Or blnLinkFwd Or blnTsiAbbr Then
                sTmpMsg = sTmpMsg + System.Environment.NewLine + CResource.GetResource("Message_DoDeleteGroup", "", "")
                If myMessageBox.ShowYesNoMsgNatural(sTmpMsg) = DialogResult.No Then
                    Exit Sub
                End If
            End If

            Try
                Me.Cursor = Cursors.WaitCursor
                lstDial.BeginUpdate()

                ' Group address, program key and TSI data linked to the selected numbers are
                ' handled once for the whole selection, before any entry is cleared.
                PluginUtility.CGroupAbbr.RemoveAbbrData(m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, arrTmpAbbr, Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi)
                For Each objListItem As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(objListItem.Tag)
                    objAbbr = GetAbbr

                    ' 編集フラグで分岐
                    Select Case objAbbr.EditFlag
                        ' Existing or modified entries become DELETE so that the deletion is still
                        ' recorded; new or invalid entries fall back to NONE_SETTING. Entries with
                        ' any other flag keep their flag.
                        Case CEnumDefine.EEditFlag.MODIFY, CEnumDefine.EEditFlag.EXIST  ' 変更 or 設定済みの場合
                            objAbbr.EditFlag = CEnumDefine.EEditFlag.DELETE

                        Case CEnumDefine.EEditFlag.NEW_ADDRESS  ' 新規の場合
                            objAbbr.EditFlag = CEnumDefine.EEditFlag.NONE_SETTING

                        Case CEnumDefine.EEditFlag.INVALID_ADDRESS, CEnumDefine.EEditFlag.INVALID_MODIFY    ' NG,Modifyの場合
                            objAbbr.EditFlag = CEnumDefine.EEditFlag.NONE_SETTING
                    End Select

                    objAbbr.SetDefault(False)
                    PluginUtility.CProgramKey.RemoveAbbrData(m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, _
                                    objAbbr.AbbrNo)

                    '転送先に削除する短縮が指定されている場合、転送先を解除
                    If blnLinkFwd Then
                        ' The forwarding target is cleared, and its condition set to "None", only
                        ' when its text equals this entry's number.
                        If objAbbr.AbbrNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = ""
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition = "None"

                        End If
                    End If

                    'TSIの短縮参照がある場合
                    If blnTsiAbbr Or blnTsiBox Then
                        '削除する短縮をTSIより削除する
                        RemoveTsiAbbr(objAbbr.AbbrNo)
                    End If
                    ' Redraws the row from the entry as it now stands.
                    Me.DispListViewItem(objListItem)
                Next

                lstDial.EndUpdate()

                GetDataCount()

                ' ボタン設定
                Me.SetButtonsEnabled()
                lstDial.Focus()

                ' The device view's lists that depend on the VLAN speed-dial data are refreshed
                ' after the list itself.
                m_ParameterInfo.UpdateListViewByDeleteSpeedDialVLAN()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Catch
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 短縮コピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click
        Dim objAbbr As CAbbr
        Dim objAbbrColl As New CAbbrCollection

        ' Only entered entries are copied; empty slots in the selection are skipped.
        For Each objListItem As ListViewItem In lstDial.SelectedItems
            intObjectIndex = Convert.ToInt32(objListItem.Tag)
            objAbbr = GetAbbr

            If objAbbr.IsEntry = True Then
                If objAbbr.ReferLicence.UseReferLicence = "Group" Then
                    ' For a group permission, the group's level is looked up and written into the
                    ' entry before it is copied, so the clipboard copy carries it. The list is
                    ' read at group number minus 1; group "3" reads element 2.
                    objAbbr.ReferLicence.ReferPossibleLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList(Convert.ToInt32(objAbbr.ReferLicence.ReferGroupNo) - 1).ReferPossibleLevel
                End If
                objAbbrColl.Add(objAbbr.Copy)
            End If
        Next

        ' The clipboard lives in the device view, so a paste may also happen in another view.
        m_ParameterInfo.FDeviceView.ClipBoardCopyAbbr(objAbbrColl)
    End Sub

    ''' <summary>
    ''' 短縮貼り付け
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click
        ' The clipboard is first reduced to the entries this device can accept.
        Dim objPasteAbbr As CAbbrCollection = PluginUtility.CAbbr.GetPasteEnableData(m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo, _
            m_ParameterInfo.FDeviceView.ClipBoardPasteAbbr, Me.m_DeviceInfo, Me.m_DeviceManagementInfo, Me.m_ParameterInfo)

        ' If some clipboard entries were dropped, the user chooses whether to continue with the
        ' rest.
        If objPasteAbbr.Count <> m_ParameterInfo.FDeviceView.ClipBoardCountAbbr Then
            If myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = DialogResult.No Then
                Exit Sub
            End If
        End If

        ' If nothing is left, the handler stops, even after the user agreed to continue.
        If objPasteAbbr.Count = 0 Then Exit Sub

        ' Pasting starts at the first selected row and fills the next usable empty rows in list
        ' order.
        Dim intStartPasteIndex As Integer = lstDial.SelectedIndices(0)
        Dim intPos As Integer
        Dim intIndex As Integer
        Dim intItemNo As Integer
        Dim strAbbrNo As String
        Dim strErrorNo As String = ""   'WORK

        m_ParameterInfo.FDeviceView.ClipBoardDeviceType()
        ' 選択されたIndexのデータをチェック
        For intPos = 0 To objPasteAbbr.Count - 1
            ' Each entry goes into the next empty, non-deleted row at or after the start. For
            ' example, with row 5 selected and rows 5 and 7 empty, the first entry lands in 5 and
            ' the second in 7. When no row is left, the remaining entries are dropped silently.
            intItemNo = SearchPasteItemByList(intStartPasteIndex)
            If intItemNo < 0 Then   ' 連続したブランク無し
                Exit For
            End If

            ' 貼り付け可能なIndexのデータをチェック
            intIndex = GetObjectIndex(lstDial.Items(intItemNo))

            ' 短縮番号を保存
            strAbbrNo = m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).AbbrNo

            ' The whole entry is replaced by a copy of the clipboard entry; then it is marked new
            ' and given back the slot's own number.
            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex) = objPasteAbbr(intPos).Copy

            ' 短縮は必ず新規
            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.NEW_ADDRESS
            ' 短縮番号を元のまま
            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).AbbrNo = strAbbrNo
            ' The S/MIME address number follows the slot number. SmimeData is marked "Exist" only
            ' when certificate data is present and not empty.
            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = strAbbrNo
            If Not m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SendConfiguration.AddressInfo.SmimeSetting.CertData Is Nothing AndAlso _
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SendConfiguration.AddressInfo.SmimeSetting.CertData.Length <> 0 Then
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).SendConfiguration.AddressInfo.SmimeData = "Exist"
            End If
            ' フラグ立てるが詳細チェックは行わない

            If m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).WhatIsMySendMode = CEnumDefine.SendModeType.TYPE_FAX Then

                ' 予め入力チェックを行い、必要に応じてコピー元の値を入力する
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = objPasteAbbr(intPos).FaxConfiguration.FaxCommonMode.CommLine.CommLine

                ' The line taken from the source is set to "None" when the target device lacks
                ' that line or has it set to ReceiveOnly. For example, "Line3" on a device without
                ' a third fax line becomes "None"; any other line value is kept.
                Select Case m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine
                    Case "Line2"
                        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd = True Then
                            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting = "ReceiveOnly" Then
                            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    Case "Line3"
                        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd = True Then
                            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting = "ReceiveOnly" Then
                            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    Case "Line4"
                        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th = True Then
                            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting = "ReceiveOnly" Then
                            m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                End Select
            End If

            ' 短縮用の時刻生成
            Dim strTime As String = ""
            ' The device's own date is used when a year is set, and the PC clock otherwise. The
            ' date is built at midnight and turned into text with the current culture.
            If String.IsNullOrEmpty(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
                strTime = System.DateTime.Now.ToString()
            Else
                strTime = New DateTime(Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)).ToString()
            End If


            ' A pasted entry that fails validation stays in place but is flagged INVALID_ADDRESS.
            If PluginUtility.CAbbr.Validator(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex), strErrorNo, "", strTime, m_ParameterInfo.IsSupportPrefixSuffix(m_DeviceInfo)) = False Then
                m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.INVALID_ADDRESS
            End If

            ' 編集された行に色を設定
            Me.DispListViewItem(lstDial.Items(intItemNo))

            ' 次の貼り付け対象へ
            intStartPasteIndex = intItemNo + 1

        Next intPos

        ' 短縮一覧情報件数を設定
        GetDataCount()

        ' ボタン設定
        Me.SetButtonsEnabled()
        lstDial.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' ListView連続データ検索（貼り付け用）
    ''' </summary>
    ''' <param name="intFirstListIndex">ListViewの検索開始位置</param>
    ''' <returns>連続データの最初のデータインデックス</returns>
    ''' <remarks></remarks>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        ' Returns the list row index of the first usable slot at or after the start, or -1 when
        ' the start lies beyond the last row or no usable row follows. Usable means no entry
        ' exists and the slot is not marked DELETE.
        Dim intListIndex As Integer = -1
        If intFirstListIndex <= lstDial.Items.Count - 1 Then
            For intWork As Integer = intFirstListIndex To lstDial.Items.Count - 1
                intObjectIndex = GetObjectIndex(lstDial.Items(intWork))
                ' Slots marked for deletion are skipped so that a paste does not overwrite a
                ' pending deletion. Both operands are evaluated because And does not
                ' short-circuit.
                If GetAbbr.IsExist = False And GetAbbr.EditFlag <> CEnumDefine.EEditFlag.DELETE Then
                    intListIndex = intWork
                    Exit For
                End If
            Next
        End If
        Return intListIndex
    End Function

    ''' <summary>
    ''' Handlerの制御
    ''' </summary>
    ''' <param name="enable"></param>
    ''' <remarks></remarks>
    Private Sub SetlstDialHandlerEnable(ByVal enable As Boolean)
        ' Attaches or detaches the MouseUp, KeyUp and DoubleClick handlers of lstDial; calls must
        ' alternate, since each AddHandler adds another subscription.
        If enable = True Then
            AddHandler lstDial.MouseUp, AddressOf lstDial_MouseUp
            AddHandler lstDial.KeyUp, AddressOf lstDial_KeyUp
            AddHandler lstDial.DoubleClick, AddressOf lstDial_DoubleClick
        Else
            RemoveHandler lstDial.MouseUp, AddressOf lstDial_MouseUp
            RemoveHandler lstDial.KeyUp, AddressOf lstDial_KeyUp
            RemoveHandler lstDial.DoubleClick, AddressOf lstDial_DoubleClick
        End If
    End Sub

    ''' <summary>
    ''' lstDialのMouseUpイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstDial_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Selection changes made with the mouse or keyboard recompute the buttons when the button
        ' is released.
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' lstDialのKeyUpイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstDial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' lstDialのDoubleClickイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstDial_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so a double-click does
        ' nothing while Edit is disabled.
        btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 短縮一覧情報件数を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataCount()
        Dim myUserCheckNo As Integer = 0
        ' The user count returned by DataCount is discarded; only the entry and empty counts are
        ' kept.
        PluginUtility.CAbbr.DataCount(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, myEntryCount, myEmptyCount, myUserCheckNo)
        DispEntryCount(myEntryCount)
    End Sub

    ''' <summary>
    ''' 短縮一覧情報件数を表示
    ''' </summary>
    ''' <param name="intEntryCount"></param>
    ''' <remarks></remarks>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer)
        ' Shows entries over the total number of slots, including empty ones.
        lblDialItemCount.Text = intEntryCount.ToString & mySpltUnit & _
        Convert.ToString(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Count) & myItemUnit
    End Sub

    ''' <summary>
    ''' コピー（コンテキストメニュー）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmCopy.Click
        ' Each context menu item forwards to its panel button's handler through PerformClick.
        btnCopy_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 消去（コンテキストメニュー）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 編集（コンテキストメニュー）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 貼り付け（コンテキストメニュー）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmPaste.Click
        btnPaste_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 検索（コンテキストメニュー）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmSearch.Click
        btnFind_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 送信モードフィルターのItemCheck変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub clbSendModeFilter_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' ItemCheck fires before the check state changes, so the event arguments are handed to the
        ' filter to record the new state before the list is rebuilt.
        myFilter.SetFilterItem(e)
        Me.DispListView(False)
    End Sub

    ''' <summary>
    ''' Returns the empty count cached by the last GetDataCount, not a fresh count.
    ''' </summary>
    Public Function GetAllEmptyCount() As Integer
        Return myEmptyCount
    End Function

    Public Function GetLaterEmptyCount() As Integer
        ' 選択されたIndex以降ののデータをチェック
        Dim intLoop As Integer
        Dim intCount As Integer = 0

        ' With nothing selected, the cached count of all empty slots is returned.
        If lstDial.SelectedItems.Count = 0 Then
            Return myEmptyCount
        End If

        ' Counts unset entries in the collection from the first selected row's entry to the end; a
        ' selected row with Tag 10 in a 100-slot collection checks indices 10 to 99.
        For intLoop = GetObjectIndex(lstDial.Items(lstDial.SelectedIndices(0))) To m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Count - 1
            If Not m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intLoop).IsEntry() Then   ' 未設定の場合
                intCount = intCount + 1
            End If
        Next

        Return intCount
    End Function

    ''' <summary>
    ''' Returns 0 when nothing is selected, unlike GetFocusRow, which returns -1, so callers can
    ''' tell "no selection" apart from the first row.
    ''' </summary>
    Public Function GetSelectRow() As Integer
        If lstDial.SelectedItems.Count = 0 Then
            Return 0
        End If
        Return lstDial.SelectedIndices(0)
    End Function

    Public Function GetFocusRow() As Integer
        If lstDial.SelectedItems.Count = 0 Then
            Return -1
        End If
        Return lstDial.SelectedIndices(0)
    End Function

    Public Sub SetFocusRow(ByVal intTargetRow As Integer)
        ' The row index must exist in lstDial, or the Items lookup throws.
        lstDial.Items(intTargetRow).Selected = True
    End Sub


    ''' <summary>
    ''' TSI情報から、指定の短縮を削除する
    ''' </summary>
    ''' <param name="sTargetNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RemoveTsiAbbr(ByVal sTargetNo As String) As Boolean
        ' Unlinks a speed-dial number from both TSI lists. It returns False if any step throws,
        ' and True otherwise, whether or not a row matched.
        Dim blnRet As Boolean = True
        Try
            Dim i As Integer
            '旧TSI設定
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                ' Only rows whose destination is "Abbr" are reset; their destination becomes
                ' "None", their numbers "1" and their TSI text empty.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(sTargetNo) _
                    AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).TsiInfo = ""
                End If
            Next
            'TSI設定(+)
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(sTargetNo) _
                    AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).TsiInfo = ""
                End If
            Next
        Catch
            blnRet = False
        End Try

        Return blnRet
    End Function

    ''' <summary>
    ''' 『番号変更』ボタンイベントハンドラ
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnChangeNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChangeNo_AcsD.Click
        ' The dialog gets the live collection and a copy of the selected entry.
        intObjectIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
        Dim myChangeNo As New FAbbrNoChange(Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, GetAbbr.Copy, m_DeviceInfo, m_ParameterInfo, "data/PSDA_1deviceAbbrSetting.html#changeNo", True)
        Dim objOriginalAbbr As CAbbr = Nothing
        Dim objNewSlot As CAbbr = Nothing
        Dim intIndex As Integer
        Dim blnLinked As Boolean = False

        Try
            If myChangeNo.ShowDialog() = DialogResult.OK Then

                Dim sOrigAbbrNo As String = ""
                Dim sChangeNo As String = myChangeNo.ChangeNo
                ' The index is read again from the selected row after the dialog closes.
                intIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
                intObjectIndex = intIndex
                objOriginalAbbr = GetAbbr.Copy

                ' OldAbbrNo keeps the first number across repeated renumbering. Moving 2005 to
                ' 2010 stores 2005; moving that entry on to 2020 copies OldAbbrNo 2005, so it
                ' still points at the number the entry started from.
                If objOriginalAbbr.OldAbbrNo.Length = 0 Then
                    sOrigAbbrNo = objOriginalAbbr.AbbrNo
                Else
                    sOrigAbbrNo = objOriginalAbbr.OldAbbrNo
                End If

                ' An entry that already existed on the device stays in its old slot flagged
                ' DELETE, so its removal is still recorded. An entry that was new is simply reset
                ' there.
                If GetAbbr.EditFlag <> CEnumDefine.EEditFlag.NEW_ADDRESS Then
                    GetAbbr.EditFlag = CEnumDefine.EEditFlag.DELETE
                ElseIf GetAbbr.EditFlag = CEnumDefine.EEditFlag.NEW_ADDRESS Then
                    GetAbbr.SetDefault(False)
                End If

                ' The target slot index uses the same offset as the row Tag; new number "2010"
                ' selects index 9.
                intObjectIndex = Convert.ToInt32(sChangeNo) - 2001

                ' コピーを作成
                objNewSlot = GetAbbr
                ' The target's previous object is kept in objNewSlot for rollback. The slot then
                ' receives a copy of the original entry with the new number, flagged NEW_ADDRESS.
                GetAbbr = objOriginalAbbr.Copy()
                GetAbbr.AbbrNo = sChangeNo
                GetAbbr.EditFlag = CEnumDefine.EEditFlag.NEW_ADDRESS
                GetAbbr.OldAbbrNo = sOrigAbbrNo

                ' Links are moved from the entry's current number, not from OldAbbrNo. After this
                ' call the changes are no longer rolled back if a later step fails.
                chengeAbbrLink(objOriginalAbbr.AbbrNo, sChangeNo, objOriginalAbbr.IsSendModeTypeBox)
                blnLinked = True

                ' 変更した 短縮一覧情報件数を設定
                m_ParameterInfo.UpdateListViewByDeleteSpeedDialVLAN()

                ' 編集された行に色を設定
                GetDataCount()
                DispListViewItem(lstDial.SelectedItems(0))
                ' The target slot is redrawn only if its row is shown; a row hidden by the filter
                ' is found at the next full rebuild.
                For Each objTargetItem As ListViewItem In lstDial.Items
                    If GetObjectIndex(objTargetItem) = Convert.ToInt32(sChangeNo) - 2001 Then
                        DispListViewItem(objTargetItem)
                        Exit For
                    End If
                Next

                ' ボタン設定
                Me.SetButtonsEnabled()
                lstDial.Focus()

                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If

        Catch ex As Exception
            ' A failure before the links follow the entry puts the entry and the number picked back
            ' as they were. The failure is shown.
            If objOriginalAbbr IsNot Nothing AndAlso Not blnLinked Then
                If objNewSlot IsNot Nothing Then GetAbbr = objNewSlot
                intObjectIndex = intIndex
                GetAbbr = objOriginalAbbr
            End If
            myMessageBox.ShowSystemErrorMsg(ex.Message)
        Finally
            myChangeNo.Dispose()
            myChangeNo = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 短縮の番号変更が実行された場合に、リンクしている短縮の内容を更新する
    ''' </summary>
    ''' <param name="tgtAbbrNo">変更対象短縮番号</param>
    ''' <param name="newAbbrNo">新短縮番号</param>
    ''' <param name="isBox">変更対象短縮がBOXタイプの場合 True</param>
    ''' <remarks></remarks>
    Private Sub chengeAbbrLink(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String, ByVal isBox As Boolean)
        ' 対象短縮にリンクしているデータがあるか調べる
        Dim isLinkGroup As Boolean = False
        Dim isLinkProgram As Boolean = False
        Dim isLinkTsi As Boolean = False
        Dim isLinkFw As Boolean = False

        ' Moves everything that refers to the old number over to the new one: group addresses,
        ' program keys, both TSI lists, fax forwarding and the S/MIME address number. It needs
        ' intObjectIndex free to use, because it moves the cursor to the new slot at the end.
        isLinkGroup = PluginUtility.CGroupAbbr.IsFoundLinkAbbrData(Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, tgtAbbrNo)
        isLinkProgram = PluginUtility.CProgramKey.IsFoundLinkAbbrData(Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, tgtAbbrNo, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)

        ' Box-type entries are never searched in the TSI lists. The first list is searched first,
        ' and the second list only when the first has no match.
        For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
            If Not isBox AndAlso Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(tgtAbbrNo) Then
                isLinkTsi = True
                Exit For
            End If
        Next

        If Not isLinkTsi Then
            For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If Not isBox AndAlso Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(tgtAbbrNo) Then
                    isLinkTsi = True
                    Exit For
                End If
            Next
        End If

        ' Forwarding is treated as linked only when a condition other than "None" is set, the kind
        ' is "Abbr" and the target text equals the old number.
        If Not String.IsNullOrEmpty(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition) AndAlso _
            Not Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("None") Then
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Kind.Equals("Abbr") AndAlso _
                Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo.Equals(tgtAbbrNo) Then
                isLinkFw = True
            End If
        End If

        ' グループ内のアドレスを更新
        If isLinkGroup Then
            Me.changeAbbrLink_Group(tgtAbbrNo, newAbbrNo)
        End If

        ' プログラムキーが使用しているグループアドレスを調べてから実行
        If isLinkProgram Then
            Me.changeAbbrLink_Program(tgtAbbrNo, newAbbrNo)
        End If

        If isLinkTsi Then
            Me.changeAbbrLink_Tsi(tgtAbbrNo, newAbbrNo)
        End If

        ' 短縮が転送先選択だった場合
        If isLinkFw AndAlso tgtAbbrNo = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
            Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = newAbbrNo
        End If

        'SMIMEの場合
        Me.intObjectIndex = Convert.ToInt32(newAbbrNo) - 2001

        ' The new slot's S/MIME address number is updated only when SmimeData is "Exist";
        ' newAbbrNo must be numeric for the index computed just before this.
        If Me.GetAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
            Me.GetAbbr.SendConfiguration.AddressInfo.SmimeSetting.AddressNo = newAbbrNo
        End If
    End Sub

    ''' <summary>
    ''' グループアドレス内の短縮リンクを張りなおす（変更前:tgtAbbrNo、変更後:newAbbrNo）
    ''' </summary>
    ''' <param name="tgtAbbrNo">変更する短縮番号</param>
    ''' <param name="newAbbrNo">新しい短縮番号</param>
    ''' <remarks></remarks>
    Private Sub changeAbbrLink_Group(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String)
        ' Only entered group addresses are scanned. Every occurrence of the old number in a
        ' group's list is replaced, so a number listed twice is changed twice.
        Dim blnChange As Boolean = False
        For index As Integer = 0 To Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Count - 1
            blnChange = False
            If Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).IsEntry() = True Then
                For i As Integer = 0 To Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).AbbrNoList.Count - 1
                    If m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).AbbrNoList(i) = tgtAbbrNo Then
                        m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).AbbrNoList(i) = newAbbrNo
                        blnChange = True
                    End If
                Next

                ' A changed group is flagged MODIFY, and program keys that send to that group are
                ' flagged MODIFY too, since their target's contents changed.
                If blnChange Then
                    Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).EditFlag = CEnumDefine.EEditFlag.MODIFY

                    ' プログラムキーが選択しているグループアドレスを調べる
                    If PluginUtility.CProgramKey.IsFoundLinkGroupAbbrData(Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).GroupAbbrNo) Then
                        ' Passes the group's number on, so program keys sending to that group are
                        ' flagged as changed.
                        changeAbbrLink_ProgramByGroup(Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(index).GroupAbbrNo)
                    End If

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' プログラムキー内の短縮リンクを張りなおす（変更前:tgtAbbrNo、変更後:newAbbrNo）
    ''' </summary>
    ''' <param name="tgtAbbrNo">変更する短縮番号</param>
    ''' <param name="newAbbrNo">新しい短縮番号</param>
    ''' <remarks></remarks>
    Private Sub changeAbbrLink_Program(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String)
        ' Only entered program keys with send mode "Abbr" whose number equals the old one are
        ' rewritten and flagged MODIFY.
        Dim blnChange As Boolean = False
        For index As Integer = 0 To Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1
            blnChange = False
            If Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).IsEntry() = True Then
                ' A program key matches only when its send mode is "Abbr" and it stores exactly
                ' the old number.
                If m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).SendConfiguration.AddressInfo.SendMode = "Abbr" AndAlso m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).SendConfiguration.AddressInfo.AbbrNo = tgtAbbrNo Then
                    m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).SendConfiguration.AddressInfo.AbbrNo = newAbbrNo
                    blnChange = True
                End If

                If blnChange Then
                    Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).EditFlag = CEnumDefine.EEditFlag.MODIFY
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' グループアドレスを使用しているプログラムキーを変更扱いにする
    ''' </summary>
    ''' <param name="tgtAbbrNo">対象のグループアドレス番号</param>
    ''' <remarks></remarks>
    Private Sub changeAbbrLink_ProgramByGroup(ByVal tgtAbbrNo As String)
        ' Marks program keys that send to the given group address as MODIFY without changing their
        ' data.
        Dim blnChange As Boolean = False
        For index As Integer = 0 To Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Count - 1
            blnChange = False
            If Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).IsEntry() = True Then
                ' Matching needs send mode "GroupAbbr" and a group number equal to the one passed
                ' in.
                If m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).SendConfiguration.AddressInfo.SendMode = "GroupAbbr" AndAlso m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).SendConfiguration.AddressInfo.GroupAbbrNo = tgtAbbrNo Then
                    blnChange = True
                End If

                If blnChange Then
                    Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(index).EditFlag = CEnumDefine.EEditFlag.MODIFY
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' TSIリンクを張りなおす（変更前:tgtAbbrNo、変更後:newAbbrNo）
    ''' </summary>
    ''' <param name="tgtAbbrNo">変更する短縮番号</param>
    ''' <param name="newAbbrNo">新しい短縮番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function changeAbbrLink_Tsi(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String) As Boolean
        ' Rewrites the old number to the new one in both TSI lists for rows whose destination is
        ' "Abbr". It returns False if any step throws and True otherwise.
        Dim blnRet As Boolean = True
        Try
            Dim i As Integer
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                ' The TSI test in chengeAbbrLink ignores the destination, but only rows with
                ' destination "Abbr" are rewritten here.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(tgtAbbrNo) AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo = newAbbrNo
                End If
            Next
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(tgtAbbrNo) AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo = newAbbrNo
                End If
            Next
        Catch
            blnRet = False
        End Try

        Return blnRet
    End Function

    ''' <summary>
    ''' 未設定の短縮件数を取得する（Import用、EmptyData欄の変更に伴う取得項目変更）
    ''' </summary>
    ''' <returns>未設定の短縮件数</returns>
    ''' <remarks></remarks>
    Public Function GetAllEmptyCount4Imports() As Integer
        ' Counts empty slots directly from the collection through EmptyDataCount, not from the
        ' cached myEmptyCount.
        Return PluginUtility.CAbbr.EmptyDataCount(m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection)
    End Function

    ''' <summary>
    ''' 現在選択されている短縮より後ろにある未設定の短縮件数（Import用、EmptyData欄の変更に伴う取得項目変更）
    ''' </summary>
    ''' <returns>現在選択されている短縮より後ろにある未設定の短縮件数</returns>
    ''' <remarks></remarks>
    Public Function GetLaterEmptyCount4Imports() As Integer
        ' With nothing selected, the cached empty count is returned.
        If lstDial.SelectedItems.Count = 0 Then
            Return myEmptyCount
        End If

        Dim intIndex As Integer = lstDial.SelectedIndices(0)
        Dim intCount As Integer = 0

        ' Starts at the first selected row's list position and runs to the end of the collection.
        For intLoop As Integer = intIndex To m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Count - 1
            Dim editflag As CEnumDefine.EEditFlag = m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection(intLoop).EditFlag
            Select Case editflag
                ' Entries flagged MODIFY, NEW_ADDRESS, DELETE or EXIST are occupied; every other
                ' flag, such as NONE_SETTING or an invalid flag, counts as empty.
                Case CEnumDefine.EEditFlag.MODIFY, CEnumDefine.EEditFlag.NEW_ADDRESS, CEnumDefine.EEditFlag.DELETE, CEnumDefine.EEditFlag.EXIST
                Case Else
                    intCount += 1
            End Select
        Next

        Return intCount
    End Function

    ''' <summary>
    ''' 貼り付け可否チェック(SendTypeがEmail,Smb)
    ''' </summary>
    ''' <returns>チェック結果</returns>
    '''<remarks></remarks>
    Public Function CheckPasteDataVLAN() As Boolean
        '[S]VLAN情報チェック　送信モードがメールSMBの場合は貼付可 {IP-FAX}
        Dim objPasteAbbrtmp As CAbbrCollection = PluginUtility.CAbbr.GetPasteEnableData( _
                    m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo, _
                    m_ParameterInfo.FDeviceView.ClipBoardPasteAbbr, _
                    Me.m_DeviceInfo, _
                    Me.m_DeviceManagementInfo, _
                    Me.m_ParameterInfo)
        ' Returns False when nothing on the clipboard can be pasted to this device.
        If objPasteAbbrtmp.Count = 0 Then
            Return False
        Else
            Dim intStartPasteIndex As Integer
            For intStartPasteIndex = 0 To objPasteAbbrtmp.Count - 1
                ' A single entry other than Email or Smb blocks the whole paste; a clipboard of
                ' Email, Smb and Fax returns False.
                If Not objPasteAbbrtmp(intStartPasteIndex).SendConfiguration.AddressInfo.SendMode.Equals("Email") AndAlso _
                    Not objPasteAbbrtmp(intStartPasteIndex).SendConfiguration.AddressInfo.SendMode.Equals("Smb") Then
                    Return False
                End If
            Next intStartPasteIndex
        End If
        Return True
        '[E]VLAN情報チェック　送信モードがメールSMBの場合は貼付可 {IP-FAX}
    End Function

    ''' <summary>
    ''' Shadows the Visual Basic IsNumeric inside this class. Double.TryParse uses the current
    ''' culture, so text such as "1,000" may pass while the later Convert.ToInt32 call would reject
    ''' it.
    ''' </summary>
    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim dNum As Double = 0
        Return Double.TryParse(sCheck, dNum)
    End Function

End Class
End Namespace
