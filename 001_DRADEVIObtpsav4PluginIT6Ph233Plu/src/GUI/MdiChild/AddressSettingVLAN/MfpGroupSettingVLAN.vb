' Lists the VLAN device's group-abbreviation records in a ListView and lets the user edit,
' bulk-edit reference settings, delete, copy, paste and search them. On load, DispListView builds
' one row per record and stores the record's collection index in each row's Tag. Handlers map
' selected rows back to records through GetObjectIndex into the shared field intObjectIndex, which
' the GetObject property reads and writes, so any call that moves intObjectIndex changes which
' record GetObject means. Each change sets the record's EditFlag against the matching record from
' GetOriginalInfo. It then redraws the affected rows, recounts with GetDataCount, recomputes
' button states with SetButtonsEnabled and notifies the tree through UpdateTree.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl
Imports CEnumDefine = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine

Namespace GUI.MdiChild.AddressSettingVLAN
''' <summary>
''' MfpGroupSetting クラスです。
''' </summary>
Partial Public Class MfpGroupSettingVLAN
    Inherits AbstractMfpView

    ' プラグインに表示する UserControl は Library.AbstractMFPView から派生させること

#Region "構造体定義"
#End Region

#Region "モジュールレベル変数宣言"

    '自己アドレスの件数
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Filled together with myEmptyCount by reference in GetDataCount; myEntryCount decides whether
    ''' Find is enabled, and myEmptyCount caps how many existing records may be selected for
    ''' copying.
    ''' </summary>
    Private myEntryCount As Integer

    '自己アドレスのコピー用のデータオブジェクト
    Private myGroupAbbrCopyCollection As CGroupAbbrCollection

    'モジュールレベルオブジェクト宣言
    Private myMessageBox As CMessageBox  'MessageBox表示クラス
    ''' <summary>
    ''' Suffix shown after the counts in lblGroupItemCount, taken once from the label's designer
    ''' text in myInit.
    ''' </summary>
    Private myItemUnit As String
    ''' <summary>
    ''' Separator between entry count and capacity in the count label, built as " / ".
    ''' </summary>
    Private mySpltUnit As String

    ''' <summary>
    ''' Shared cursor into GroupAbbrCollection used by GetObject; SelectedObject, DispListViewItem,
    ''' GetSelectedRowStatus and SearchPasteItemByList all overwrite it as a side effect, so read
    ''' GetObject only right after setting it.
    ''' </summary>
    Private intObjectIndex As Integer
#End Region

#Region "プロパティ定義"
#End Region

#Region "公開メソッド定義"
#End Region

    '''<summary>
    '''MfpAbbrSetting クラスの新しいインスタンスを初期化します。
    '''</summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                        ByVal _DeviceInfo As v4.DataObjectV751.CDevice, _
                                        ByVal _ParameterInfo As CParameterInfo)

        ' The base constructor runs first and InitializeComponent second, because myInit reads
        ' m_ParameterInfo and styles and wires controls that must already exist.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しはデザイナー用です。
        InitializeComponent()
        'V1.38のInitializeComponent() 内の処理をここに記述
        'InitializeComponent() の呼び出しはコンポーネントの初期化において
        'すべての初期化の最初に行う必要があります。
        myInit()

    End Sub

    'V1.38のInitializeComponent() 内の処理
    Private Sub myInit()
        '! コンテキストメニューのリソースに対応するため必要
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' Starts with an empty clipboard; the Load handler replaces it with another empty one.
        myGroupAbbrCopyCollection = New CGroupAbbrCollection
        ' Applies shared styling to this view and its tooltip, then binds the context menu to
        ' resources.
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        '追加
        InitListView()
        '追加
        myItemUnit = New String(" "c, 1) + lblGroupItemCount.Text
        ' myItemUnit above must be read before any count is shown, because DispEntryCount
        ' overwrites lblGroupItemCount with "entries / capacity" plus that suffix, for example "12
        ' / 100" followed by the label's former text.
        mySpltUnit = New String(" "c, 1) + "/" + New String(" "c, 1)

        ' These handlers are attached by code rather than Handles; each one recomputes or triggers
        ' button state after the user works the list.
        AddHandler lstGroup.MouseUp, AddressOf lstGroup_MouseUp
        AddHandler lstGroup.KeyUp, AddressOf lstGroup_KeyUp
        AddHandler lstGroup.DoubleClick, AddressOf lstGroup_DoubleClick
    End Sub

    ''' <summary>
    ''' Applies list styling with the context menu and icon list, then builds the columns from
    ''' GroupAbbrListColumn; DispListView adds sub-items in that same column order.
    ''' </summary>
    Private Sub InitListView()
        'ListViewのスタイルを初期化
        CFormUtility.SetListViewStyle(lstGroup, EditContextMenu, ctlIconList.Items, True)
        Utility.CGroupAbbr.ResetListColumns( _
            m_ParameterInfo.GroupAbbrListColumn, lstGroup)
    End Sub

    '表示条件チェックメソッド
    Private Function IsView(ByVal objGroupAbbr As CGroupAbbr) As Boolean
        ' Accepts every record, so each record in GroupAbbrCollection gets exactly one row.
        Return True
    End Function

    'アイテムのデータを取得するクラス
    ''' <summary>
    ''' アイテムのデータを取得するクラスです
    ''' </summary>
    ''' <param name="objGroupAbbr"></param>
    ''' <param name="intItemNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData( _
        ByVal objGroupAbbr As CGroupAbbr, _
        ByVal intItemNo As Integer) As String

        ' Builds the text of one cell from a record for the given ItemNo, the key used by
        ' GroupAbbrListColumn entries.
        Dim strName As String

        ' ItemNo 0 is the edit status, 1 the display number, 2 the name, 3 the member list, 4 the
        ' frequent-use text and 5 the search key; any other number gives an empty cell.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objGroupAbbr.EditFlag)
            Case 1
                Return objGroupAbbr.DispGroupAbbrNo
            Case 2
                Return objGroupAbbr.Name
            Case 3
                strName = ""

                If objGroupAbbr.AbbrNoList.Count > 0 Then
                    For intIndex As Integer = 0 To objGroupAbbr.AbbrNoList.Count - 1
                        If strName <> "" Then
                            strName = strName & ", "
                        End If
                        ' Each member number is zero-padded to four digits and joined with ", ",
                        ' so a list of "5" and "123" shows as "0005, 0123"; an empty list shows
                        ' "".
                        strName = strName & objGroupAbbr.AbbrNoList.Item(intIndex).PadLeft(4, "0"c)
                    Next
                End If

                Return strName
            Case 4
                Return m_ParameterInfo.GetWellUse(objGroupAbbr.IsWellUse)
            Case 5
                ' Records that do not exist show an empty search key instead of a translated
                ' value.
                If objGroupAbbr.IsExist Then
                    Return m_ParameterInfo.GetSearchKey(objGroupAbbr.SearchKey)
                Else
                    Return ""
                End If

            Case Else
                Return ""
        End Select
    End Function

    'リストビュー表示メソッド
    Public Sub DispListView()
        Dim intItemIndex As Integer
        Dim objItem As ListViewItem

        ' Rebuilds the whole list from GroupAbbrCollection, then refreshes button states and the
        ' count label.
        Me.Cursor = Cursors.WaitCursor

        ' BeginUpdate holds repainting until EndUpdate so clearing and refilling do not redraw per
        ' row.
        Me.lstGroup.BeginUpdate()
        Me.lstGroup.Items.Clear()

        ' With no sorter, rows stay in the order the collection yields them.
        Me.lstGroup.ListViewItemSorter = Nothing

        For Each objGroup As CGroupAbbr In Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection
            If IsView(objGroup) Then
                ' The first cell is always the status text with the record's icon, whatever the
                ' first column entry says.
                objItem = lstGroup.Items.Add( _
                            GetItemData(objGroup, 0), _
                            UCtlIconListAddress.GetImageIndex(objGroup))

                ' Sub-items are added only for visible columns, starting at column 1, so a row has
                ' one sub-item per visible column; DispListViewItem walks the columns the same way
                ' and indexes into those sub-items.
                For intItemIndex = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
                    If m_ParameterInfo.GroupAbbrListColumn(intItemIndex).ColumnVisible Then
                        objItem.SubItems.Add(GetItemData(objGroup, m_ParameterInfo.GroupAbbrListColumn(intItemIndex).ItemNo))
                    End If
                Next

                ' The Tag holds the collection index as the record number minus 101: record "101"
                ' gets Tag 0 and record "150" gets Tag 49. GetObject uses this Tag directly as the
                ' index, so the record numbered N must sit at index N − 101. A non-numeric
                ' GroupAbbrNo throws here.
                objItem.Tag = Convert.ToInt32(objGroup.GroupAbbrNo) - 101
            End If
        Next
        Me.lstGroup.EndUpdate()

        'ボタンの設定
        SetButtonsEnabled()
        'グループ数を表示
        GetDataCount()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Redraws one existing row from its record in place. Its cells must already exist from
    ''' DispListView with the same visible columns, or the sub-item index runs past the end.
    ''' </summary>
    Public Sub DispAbbrListViewItem(ByVal objListViewItem As ListViewItem)

        Dim objGroupAbbr As CGroupAbbr
        Dim intIndex As Integer
        Dim intItemIndex As Integer = 0

        intObjectIndex = GetObjectIndex(objListViewItem)
        objGroupAbbr = GetObject

        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objGroupAbbr)
        objListViewItem.SubItems(intItemIndex).Text = GetItemData(objGroupAbbr, 0)

        For intIndex = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If m_ParameterInfo.GroupAbbrListColumn(intIndex).ColumnVisible Then
                intItemIndex += 1
                objListViewItem.SubItems(intItemIndex).Text = GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(intIndex).ItemNo)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads or replaces the record at intObjectIndex in GroupAbbrCollection; the setter swaps the
    ''' whole element, which is how edit results are written back.
    ''' </summary>
    Private Property GetObject() As CGroupAbbr
        Get
            Return Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(Me.intObjectIndex)
        End Get
        Set(ByVal value As CGroupAbbr)
            Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(Me.intObjectIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Turns a row's Tag back into the collection index stored by DispListView.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''' <summary>
    ''' Returns the record behind the given selected row and leaves intObjectIndex pointing at it;
    ''' returns Nothing when nothing is selected.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CGroupAbbr

        Me.intObjectIndex = Me.SelectedObjectIndex(intSelectedIndex)

        If Me.intObjectIndex < 0 Then Return Nothing

        Return Me.GetObject

    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

        ' -1 signals no selection; with a selection, the position must be below
        ' SelectedItems.Count.
        If Me.lstGroup.SelectedItems.Count = 0 Then Return -1

        Return GetObjectIndex(Me.lstGroup.SelectedItems.Item(intSelectedIndex))

    End Function

    ''' <summary>
    ''' SizeChangedイベントハンドラです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loadイベントハンドラです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpGroupSettingVLAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each load starts with an empty clipboard; the counts are computed before the list and
        ' buttons are built.
        myGroupAbbrCopyCollection = New CGroupAbbrCollection()

        GetDataCount()

        DispListView()

    End Sub

    ''' <summary>
    ''' btnFind_AcsD_Click Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click

        ' Opens the keyword search dialog over lstGroup; the find columns come from GetFindColumn
        ' for ItemNo 0 and 2 of the current column set.
        Dim objFindKeyWord As Common.FFindKeyWord

        objFindKeyWord = New Common.FFindKeyWord( _
                                m_ParameterInfo.MessageBoxTitle, _
                                m_ParameterInfo.HelpFolderPath, _
                                Me.lstGroup, _
                                m_ParameterInfo.GetFindColumn(0, m_ParameterInfo.GroupAbbrListColumn), _
                                m_ParameterInfo.GetFindColumn(2, m_ParameterInfo.GroupAbbrListColumn), _
                                "")

        ' The last search word is seeded from and saved back to m_ParameterInfo, so it carries
        ' over to the next search.
        objFindKeyWord.FindWord = m_ParameterInfo.FindKeyWord
        objFindKeyWord.ShowDialog()
        m_ParameterInfo.FindKeyWord = objFindKeyWord.FindWord

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        objFindKeyWord.Dispose()
        objFindKeyWord = Nothing

        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Returns the record at the same index in DeviceDataB02VLAN, which every edit and bulk edit
    ''' uses as the baseline for deciding the new EditFlag.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CGroupAbbr

        Return Me.m_DeviceInfo.DeviceDataB02VLAN.Address.GroupAbbrCollection(intIndex)

    End Function

    ''' <summary>
    ''' btnEdit_AcsD_Click Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        Dim objGroupAbbrForm As Setting.Address.Group.FSingleEdit
        Dim enmEditFlag As CEnumDefine.EEditFlag
        Dim strRefer As String
        Dim strReferPossibleLevel As String
        Dim objMultiReferForm As FSelectReferMulti

        ' Points intObjectIndex at the first selected record; the single-edit path below relies on
        ' it staying there until the result is written back.
        Me.intObjectIndex = Me.SelectedObjectIndex(0)
        ' One selected row opens the full editor; several rows open only the shared
        ' reference-permission dialog.
        If Me.lstGroup.SelectedItems.Count = 1 Then
            'シングル編集
            objGroupAbbrForm = New Setting.Address.Group.FSingleEdit(m_ParameterInfo, m_DeviceInfo, True)

            ' The editor receives copies of the abbreviation list, the record and its baseline, so
            ' cancelling leaves the device data untouched.
            objGroupAbbrForm.AbbrCollection = Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Copy
            objGroupAbbrForm.EditGroupAbbr = Me.GetObject.Copy()
            objGroupAbbrForm.OriginalGroupAbbr = Me.GetOriginalInfo(Me.intObjectIndex).Copy()

            If objGroupAbbrForm.ShowDialog() = DialogResult.OK Then
                ' The EditFlag follows these rules. If the result equals the baseline, the result
                ' takes the baseline's flag. Otherwise NoEdit becomes Added and EditedAndDeleted
                ' becomes Edited, and any other flag stays as the editor left it.
                enmEditFlag = Me.GetOriginalInfo(Me.intObjectIndex).EditFlag

                If objGroupAbbrForm.EditGroupAbbr.Equals(Me.GetOriginalInfo(Me.intObjectIndex)) Then
                    objGroupAbbrForm.EditGroupAbbr.EditFlag = enmEditFlag
                Else
                    Select Case enmEditFlag
                        Case CEnumDefine.EEditFlag.NoEdit
                            objGroupAbbrForm.EditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Added
                        Case CEnumDefine.EEditFlag.EditedAndDeleted
                            objGroupAbbrForm.EditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Edited
                    End Select
                End If
                ' Writes the edited copy back at intObjectIndex, then recounts and redraws the
                ' selected row.
                Me.GetObject = objGroupAbbrForm.EditGroupAbbr
                Me.GetDataCount()
                Me.DispListViewItem(Me.lstGroup.SelectedItems(0))
            Else

                ' On cancel, a record that does not exist is reset with SetDefault(False).
                If Not Me.GetObject.IsExist Then
                    '編集したレコードがエンプティならデフォルト
                    Me.GetObject.SetDefault(False)
                End If
            End If
            Me.SetButtonsEnabled()

            ' Disposed explicitly because modal forms are not disposed on close.
            objGroupAbbrForm.Dispose()
            objGroupAbbrForm = Nothing
        Else
            '一括編集(共通項目)

            strRefer = Me.GetRefer

            Dim intEditedItem(Me.lstGroup.SelectedItems.Count - 1) As Integer

            ' The dialog is seeded with the reference mode and value shared by all selected rows,
            ' or empty strings when they differ.
            strReferPossibleLevel = Me.GetReferPossibleLevel(strRefer)
            Dim intIndex As Integer
            objMultiReferForm = Nothing
            objMultiReferForm = New FSelectReferMulti(Me.m_DeviceInfo, strRefer, strReferPossibleLevel, m_ParameterInfo)
            objMultiReferForm.IsGroupEdit = True

            If objMultiReferForm.ShowDialog() = DialogResult.OK Then
                ' 編集、描画
                Dim objEditedGroupAbbr As CGroupAbbr
                ' Each selected record gets the chosen mode, then only the value that belongs to
                ' that mode: "Level" copies the possible level and "Group" copies the group
                ' number.
                Dim objOriginalGroupAbbr As CGroupAbbr
                Dim intObjIndex As Integer

                '選択されている分だけ更新
                For intIndex = 0 To Me.lstGroup.SelectedItems.Count - 1

                    objEditedGroupAbbr = SelectedObject(intIndex)
                    intObjIndex = SelectedObjectIndex(intIndex)
                    ' The baseline is copied before comparing so the flag rules match the
                    ' single-edit path.
                    objOriginalGroupAbbr = GetOriginalInfo(intObjIndex).Copy()

                    objEditedGroupAbbr.ReferLicence.UseReferLicence = objMultiReferForm.UseReferLicence
                    If objEditedGroupAbbr.ReferLicence.UseReferLicence = "Level" Then
                        objEditedGroupAbbr.ReferLicence.ReferPossibleLevel = objMultiReferForm.ReferPossibleLevel
                    ElseIf objEditedGroupAbbr.ReferLicence.UseReferLicence = "Group" Then
                        objEditedGroupAbbr.ReferLicence.ReferGroupNo = objMultiReferForm.ReferGroupNo
                    End If

                    enmEditFlag = objOriginalGroupAbbr.EditFlag

                    If objEditedGroupAbbr.Equals(objOriginalGroupAbbr) Then
                        objEditedGroupAbbr.EditFlag = enmEditFlag
                    Else
                        Select Case enmEditFlag
                            Case CEnumDefine.EEditFlag.NoEdit
                                objEditedGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Added
                            Case CEnumDefine.EEditFlag.EditedAndDeleted
                                objEditedGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Edited
                        End Select
                    End If

                    ' intObjectIndex is set explicitly so the GetObject setter below writes to
                    ' this row's record.
                    Me.intObjectIndex = intObjIndex
                    Me.GetObject = objEditedGroupAbbr
                    '選択されているリスト１行だけ描画更新
                    Me.DispListViewItem(Me.lstGroup.SelectedItems(intIndex))
                Next

                ' Counts are refreshed once after all rows are updated.
                Me.GetDataCount()

            End If
            Me.SetButtonsEnabled()

            objMultiReferForm.Dispose()
            objMultiReferForm = Nothing

        End If

        ' Focus goes back to the list so the selection stays visible for the next action.
        Me.lstGroup.Focus()

        '変更通知
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' ボタン状態を設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()

        ' Defaults used when nothing is selected; GetSelectedRowStatus overwrites them by
        ' reference for one or more selected rows.
        Dim objSelectDataEmptyStatusAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objSelectDataEmptyStatusUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objSelectDataExistStatus As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False

        ' Button states depend on how many rows are selected; each SetEnabled helper moves the
        ' button, the context menu item and the main menu item together.
        Select Case Me.lstGroup.SelectedItems.Count
            Case 0
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)
                Me.SetEnabledCopyButton(False)
                Me.SetEnabledPasteButton(False)
            Case 1
                ' GetSelectedRowStatus also leaves intObjectIndex at the last list row;
                ' SelectedObject(0) resets it.
                Me.GetSelectedRowStatus(objSelectDataEmptyStatusAll, objSelectDataEmptyStatusUnder, objSelectDataExistStatus, bolAllEdited)
                If SelectedObject(0).IsExist Then
                    '選択項目がエントリー状態ならば編集、削除ボタンを活性とする
                    Me.SetEnabledEditButton(True)
                    Me.SetEnabledDeleteButton(True)
                    ' Copy needs the record to exist and needs the existing selected records to
                    ' fit in the empty slots. With one existing record selected and myEmptyCount
                    ' at 0, the status is LimitOver and Copy stays disabled.
                    Me.SetEnabledCopyButton(Me.IsExistRegistedData(objSelectDataExistStatus) And Me.IsEmptyPastedData(objSelectDataEmptyStatusAll))
                    Me.SetEnabledPasteButton(False)
                Else
                    '選択項目がエントリーでない場合
                    '削除は非活性
                    '編集は、削除によるエンプティ状態のときは無効
                    If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.Deleted Then
                        ' A record emptied by deletion cannot be edited; an empty record that was
                        ' never deleted can be edited to create an entry.
                        Me.SetEnabledEditButton(False)
                    Else
                        Me.SetEnabledEditButton(True)
                    End If
                    Me.SetEnabledDeleteButton(False)
                    Me.SetEnabledCopyButton(False)
                    If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.Deleted Then
                        Me.SetEnabledPasteButton(False)
                    Else
                        ' Paste needs a non-empty clipboard that fits in the empty rows from the
                        ' selected row down.
                        Me.SetEnabledPasteButton(Me.IsExistCopyData(objSelectDataEmptyStatusUnder))
                    End If
                End If
            Case Else
                Me.GetSelectedRowStatus(objSelectDataEmptyStatusAll, objSelectDataEmptyStatusUnder, objSelectDataExistStatus, bolAllEdited)
                ' With several rows, Edit needs every selected record to be an entry, Delete needs
                ' at least one existing record and Paste is always off.
                Me.SetEnabledEditButton(bolAllEdited)
                Me.SetEnabledDeleteButton(Me.IsExistRegistedData(objSelectDataExistStatus))
                Me.SetEnabledCopyButton(Me.IsExistRegistedData(objSelectDataExistStatus) And Me.IsEmptyPastedData(objSelectDataEmptyStatusAll))
                Me.SetEnabledPasteButton(False)
        End Select

        ' Search is offered only when at least one entry exists.
        If Me.myEntryCount = 0 Then
            Me.SetEnabledFindButton(False)
        Else
            Me.SetEnabledFindButton(True)
        End If

    End Sub

    ''' <summary>
    ''' Summarises the selection into three statuses and a flag, all returned by reference; it must
    ''' only be called with at least one selected row.
    ''' </summary>
    Private Sub GetSelectedRowStatus( _
                    ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, _
                    ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, _
                    ByRef objDataExist As CParameterInfo.DataExistStatus, _
                    ByRef bolAllEdited As Boolean)

        Dim i As Integer
        Dim intSelectEntry As Integer = 0
        Dim intSelectCount As Integer = 0
        Dim intUnderEmpty As Integer = 0

        For i = 0 To Me.lstGroup.SelectedItems.Count - 1
            Dim objGroupAbbr As CGroupAbbr = SelectedObject(i)
            ' IsEntry and IsExist are counted separately: the entry count drives bolAllEdited and
            ' the existing count drives the limit and existence statuses.
            If objGroupAbbr.IsEntry Then
                intSelectEntry += 1
            End If
            If objGroupAbbr.IsExist Then
                intSelectCount += 1
            End If
        Next

        ' LimitOver when more existing records are selected than there are empty slots, for
        ' example 3 selected against myEmptyCount 2.
        If intSelectCount > Me.myEmptyCount Then
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        If intSelectCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        If intSelectEntry = Me.lstGroup.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        ' Counts rows that do not exist from the first selected row to the end. If row 3 of 10 is
        ' selected and only rows 5 and 8 are empty, the count is 2, and a 3-item clipboard gives
        ' LimitOver. The loop leaves intObjectIndex at the last row.
        For i = Me.lstGroup.SelectedIndices.Item(0) To Me.lstGroup.Items.Count - 1
            intObjectIndex = GetObjectIndex(Me.lstGroup.Items.Item(i))
            If Me.GetObject.IsExist = False Then
                intUnderEmpty += 1
            End If
        Next

        If Me.myGroupAbbrCopyCollection.Count > intUnderEmpty Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

    End Sub

    ''' <summary>
    ''' True only for ExistEntryData.
    ''' </summary>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean

        If objDataExist = CParameterInfo.DataExistStatus.ExistEntryData Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True only for Normal, meaning the selection fits the free slots.
    ''' </summary>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        If objDataEmpty = CParameterInfo.DataEmptyStatus.Normal Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True only when the clipboard holds something and it fits below the selection.
    ''' </summary>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        If myGroupAbbrCopyCollection.Count = 0 Then
            Return False
        Else
            If objDataEmpty = CParameterInfo.DataEmptyStatus.Normal Then
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Each of these five helpers keeps the toolbar button, the context menu item and the main
    ''' window menu item in the same state.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmRemove.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        Me.btnCopy_Acs.Enabled = bEnabled
        Me.ctmCopy.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub

    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        Me.btnPaste_Acs.Enabled = bEnabled
        Me.ctmPaste.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub

    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
        Me.btnFind_AcsD.Enabled = bEnabled
        Me.ctmSearch.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' btnDelete_Acs_Click Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

        Dim i As Integer

        Dim objGroupAbbr As CGroupAbbr

        ' Deletion needs a first confirmation. Link checks then run before any record is cleared,
        ' because SetDefault wipes the data the checks read.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then

            ' グループごとのFax転送設定有無情報
            Dim bolDefinedGroupAbbrFaxForwarding As Boolean
            ' グループごとのTSI設定有無情報
            Dim bolDefinedPreviousGroupAbbrTSI As Boolean
            Dim bolDefinedGroupAbbrTSI As Boolean
            ' グループごとのProgramKeyに設定されているか
            Dim bolDefinedGroupAbbrProgramKey As Boolean

            ' Warning text that starts with the linked-abbreviation message; one line is appended
            ' per kind of link found.
            Dim strDeleteGroupCheckMsg As String = CResource.GetResource("Message_LinkedAbbr", "", "") & System.Environment.NewLine

            ' TSIのグループ短縮に設定されている場合
            bolDefinedPreviousGroupAbbrTSI = False
            bolDefinedGroupAbbrTSI = False
            ' Fax転送のグループ短縮に設定されている場合
            bolDefinedGroupAbbrFaxForwarding = False
            ' ProgramKeyに設定されている場合
            bolDefinedGroupAbbrProgramKey = False

            '追加
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") OrElse _
                Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON") Then

                ' When either TSI setting is enabled, a TSI link adds a warning line and sets
                ' bolDefinedPreviousGroupAbbrTSI. Otherwise the else branch only sets
                ' bolDefinedGroupAbbrTSI, which later triggers TSI cleanup without any warning.
                ' Each loop stops at the first linked record.
                For i = 0 To Me.lstGroup.SelectedItems.Count - 1
                    If Utility.CGroupAbbr.IsLinkToTsi(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, _
                            SelectedObject(i), False) Then

                        strDeleteGroupCheckMsg = strDeleteGroupCheckMsg & System.Environment.NewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                        bolDefinedPreviousGroupAbbrTSI = True
                    End If
                    If bolDefinedPreviousGroupAbbrTSI Then
                        Exit For
                    End If
                Next

            Else

                For i = 0 To Me.lstGroup.SelectedItems.Count - 1
                    If Utility.CGroupAbbr.IsLinkToTsi(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, _
                            SelectedObject(i), False) Then

                        bolDefinedGroupAbbrTSI = True
                    End If
                    If bolDefinedGroupAbbrTSI Then
                        Exit For
                    End If
                Next

            End If

            ' The fax-forwarding check stops at the first linked record, so the warning line is
            ' added at most once.
            For i = 0 To Me.lstGroup.SelectedItems.Count - 1
                '追加
                If Utility.CGroupAbbr.IsLinkToFaxForwarding( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding, SelectedObject(i), False) Then

                    strDeleteGroupCheckMsg = strDeleteGroupCheckMsg & System.Environment.NewLine & CResource.GetResource("LinkAbbrForwarding", "", "")
                    bolDefinedGroupAbbrFaxForwarding = True
                End If
                If bolDefinedGroupAbbrFaxForwarding Then
                    Exit For
                End If
            Next

            ' The ProgramKey check stops at the first selected group referenced by a program key.
            For i = 0 To Me.lstGroup.SelectedItems.Count - 1

                objGroupAbbr = SelectedObject(i)

                bolDefinedGroupAbbrProgramKey = Utility.CProgramKey.IsFoundLinkGroupAbbrData( _
                                                    Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, _
                                                        objGroupAbbr.GroupAbbrNo)
                If bolDefinedGroupAbbrProgramKey Then
                    strDeleteGroupCheckMsg = strDeleteGroupCheckMsg & System.Environment.NewLine & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                    Exit For
                End If

            Next

            ' The second confirmation appears only when a warned link was found; answering No
            ' leaves every record untouched.
            If bolDefinedGroupAbbrProgramKey Or bolDefinedPreviousGroupAbbrTSI Or bolDefinedGroupAbbrFaxForwarding Then
                strDeleteGroupCheckMsg = strDeleteGroupCheckMsg & System.Environment.NewLine & CResource.GetResource("Message_DoDeleteGroup", "", "")
                If myMessageBox.ShowYesNoMsgNatural(strDeleteGroupCheckMsg) = DialogResult.No Then
                    Exit Sub
                End If
            End If

            ' Flags change as follows: Added or NoEdit become Deleted, while Edited, Imported and
            ' ImportedAndEdited become EditedAndDeleted. Any other flag is kept, and each record
            ' is then reset to its defaults.
            For i = 0 To Me.lstGroup.SelectedItems.Count - 1

                objGroupAbbr = SelectedObject(i)

                Select Case objGroupAbbr.EditFlag
                    Case CEnumDefine.EEditFlag.Added, CEnumDefine.EEditFlag.NoEdit
                        objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Deleted
                    Case CEnumDefine.EEditFlag.Edited
                        objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.EditedAndDeleted
                    Case CEnumDefine.EEditFlag.Imported, CEnumDefine.EEditFlag.ImportedAndEdited
                        objGroupAbbr.EditFlag = CEnumDefine.EEditFlag.EditedAndDeleted
                End Select

                objGroupAbbr.SetDefault(False)

                ' Program-key references to this group are removed for every deleted record, not
                ' just the ones the warning named.
                Utility.CProgramKey.RemoveGroupAbbrData( _
                        Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, _
                        objGroupAbbr.GroupAbbrNo)

                ' Fax転送の場合解除
                If bolDefinedGroupAbbrFaxForwarding Then
                    ' Forwarding is cleared only on the record whose number matches the target,
                    ' leaving an empty target and the condition "None".
                    If objGroupAbbr.GroupAbbrNo = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = ""
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition = "None"
                    End If
                End If

                ' TSI entries are cleared whenever either TSI flag was set, whether or not the
                ' user was warned.
                If bolDefinedPreviousGroupAbbrTSI Or bolDefinedGroupAbbrTSI Then
                    ' TSIのグループ短縮に設定されている場合
                    ' 解除処理
                    RemoveTsiGroupAbbr(objGroupAbbr.GroupAbbrNo)

                End If

                ' Row i is redrawn from its now-reset record; counts, buttons and jump-key cleanup
                ' follow the loop.
                Me.DispListViewItem(Me.lstGroup.SelectedItems.Item(i))

            Next

            Me.GetDataCount()
            Me.SetButtonsEnabled()

            'ジャンプ元キーの抹消処理を実行
            Call m_ParameterInfo.UpdateListViewByDeleteGroupAbbrVLAN()

            ' Focus returns to the list after the delete.
            Me.lstGroup.Focus()

            '変更通知
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

        End If

    End Sub

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so double-clicking does
    ''' nothing while Edit is disabled; the buttons are recomputed afterwards.
    ''' </summary>
    Private Sub lstGroup_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' btnCopy_Acs_Click Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click

        ' Replaces the clipboard with copies of the selected entries only, so a selection of empty
        ' records leaves it empty.
        Dim i As Integer
        Dim objGroupAbbr As CGroupAbbr

        'グループ短縮 新しいコレクションを割り当てる
        Me.myGroupAbbrCopyCollection = New CGroupAbbrCollection

        For i = 0 To Me.lstGroup.SelectedItems.Count - 1

            objGroupAbbr = Me.SelectedObject(i).Copy

            ' In the copy, a reference group number of "0" is changed to "1"; the stored record
            ' keeps its own value.
            If objGroupAbbr.ReferLicence.ReferGroupNo = "0" Then
                objGroupAbbr.ReferLicence.ReferGroupNo = "1"
            End If

            If objGroupAbbr.IsEntry Then
                'エントリならコピー
                Me.myGroupAbbrCopyCollection.Add(objGroupAbbr)
            End If

        Next

    End Sub

    ''' <summary>
    ''' btnPaste_Acs_Click Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click

        ' With nothing copied, an error is shown and nothing changes.
        If Me.myGroupAbbrCopyCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        Dim intFirstSearchIndex As Integer
        Dim intIndex As Integer
        Dim intListViewIndex As Integer
        Dim intObjIndex As Integer
        Dim strTmpGroupAbbrNo As String

        ' Pasting starts at the first selected row and fills non-entry rows downward, one per
        ' clipboard item.
        intFirstSearchIndex = Me.lstGroup.SelectedIndices.Item(0)

        ' If the clipboard holds 2 items and rows 6 and 9 are the first non-entries at or after
        ' the selected row 4, items go to 6 and then 9, because the search resumes at row 7. Items
        ' left over when no slot remains are dropped.
        For intIndex = 0 To Me.myGroupAbbrCopyCollection.Count - 1

            'エンプティな項目を探す
            intListViewIndex = Me.SearchPasteItemByList(intFirstSearchIndex)
            If intListViewIndex < 0 Then Exit For

            intObjIndex = Me.GetObjectIndex(Me.lstGroup.Items.Item(intListViewIndex))

            'グループ番号を退避
            strTmpGroupAbbrNo = Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Item(intObjIndex).GroupAbbrNo
            '選択されている短縮番号に置き換え
            Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Item(intObjIndex) = Me.myGroupAbbrCopyCollection.Item(intIndex).Copy
            '状態遷移
            Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Item(intObjIndex).EditFlag = CEnumDefine.EEditFlag.Edited
            'グループ短縮番号を戻す
            Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Item(intObjIndex).GroupAbbrNo = strTmpGroupAbbrNo

            ' Only the filled row is redrawn; counts and buttons are refreshed once after the
            ' loop.
            Me.DispListViewItem(Me.lstGroup.Items.Item(intListViewIndex))

            'firstSerachIndexを次へ移す
            intFirstSearchIndex = intListViewIndex + 1

        Next

        Me.GetDataCount()
        Me.SetButtonsEnabled()
        Me.lstGroup.Focus()

        '変更通知
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' Rewrites one row's icon and cells from its record and moves intObjectIndex to that record.
    ''' The row must already have one sub-item per visible column.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim objGroupAbbr As CGroupAbbr
        Dim intIndex As Integer
        Dim intItemIndex As Integer = 0

        Me.intObjectIndex = GetObjectIndex(objListViewItem)
        objGroupAbbr = Me.GetObject

        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objGroupAbbr)
        ' Cell 0 always holds the status; later cells follow the visible columns in order,
        ' matching how DispListView built them.
        objListViewItem.SubItems(intItemIndex).Text = GetItemData(objGroupAbbr, 0)

        For intIndex = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If m_ParameterInfo.GroupAbbrListColumn(intIndex).ColumnVisible Then
                intItemIndex += 1
                objListViewItem.SubItems(intItemIndex).Text = GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(intIndex).ItemNo)
            End If
        Next

    End Sub

    ''' <summary>
    ''' リスト編集項目を再描画する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReDispListView()
        ' Redraws every row in place without rebuilding the list or touching selection.
        Dim intAbbrListViewItemIndex As Integer
        If Me.lstGroup.Items.Count > 0 Then
            For intAbbrListViewItemIndex = 0 To Me.lstGroup.Items.Count - 1
                DispListViewItem(Me.lstGroup.Items(intAbbrListViewItemIndex))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Returns the first row at or after the given index whose record is not an entry, or -1 when
    ''' the index is past the end or no such row exists; it moves intObjectIndex as it scans.
    ''' </summary>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer

        Dim i As Integer
        Dim intSearch As Integer = -1

        If intFirstListIndex <= Me.lstGroup.Items.Count - 1 Then
            For i = intFirstListIndex To Me.lstGroup.Items.Count - 1

                intObjectIndex = GetObjectIndex(Me.lstGroup.Items.Item(i))

                If Not Me.GetObject.IsEntry Then
                    ' エンプティ
                    intSearch = i
                    Exit For
                End If
            Next
        End If

        Return intSearch

    End Function

    ''' <summary>
    ''' Mouse and key releases can change the selection, so button states are recomputed.
    ''' </summary>
    Private Sub lstGroup_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstGroup_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Me.SetButtonsEnabled()
    End Sub

#Region "データ数表示"

    ''' <summary>
    ''' DataCount fills the entry, empty and total counts by reference; the total is not used, and
    ''' the label shows entries against the collection size.
    ''' </summary>
    Public Sub GetDataCount()

        Dim intTotalCount As Integer = 0

        Utility.CGroupAbbr _
            .DataCount( _
                Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, _
                Me.myEntryCount, _
                Me.myEmptyCount, _
                intTotalCount)

        Me.DispEntryCount(Me.myEntryCount)

    End Sub

    Private Sub DispEntryCount(ByVal intEntryCount As Integer)

        ' For example, 12 entries in a 100-record collection give "12 / 100" followed by
        ' myItemUnit.
        Me.lblGroupItemCount.Text = intEntryCount.ToString() & Me.mySpltUnit & Convert.ToString(Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Count) & Me.myItemUnit

    End Sub

#End Region

#Region "右クリックメニューイベントハンドラ"
    ''' <summary>
    ''' 「オブジェクトコピー」イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmCopy.Click
        ' Context menu items go through the matching button's PerformClick, so a disabled button
        ' also blocks its menu item.
        Me.btnCopy_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 「オブジェクト削除」イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        Me.btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 「オブジェクト編集」イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 「オブジェクト貼り付け」イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmPaste.Click
        Me.btnPaste_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 「検索」イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmSearch.Click
        Me.btnFind_AcsD.PerformClick()
    End Sub
#End Region

#Region "編集ボタン処理サブルーチン"

    ''' <summary>
    ''' Returns the reference mode shared by all selected records, or "" if the first has none or
    ''' any record differs. Modes "Level", "Level", "Group" give "". At least one row must be
    ''' selected.
    ''' </summary>
    Private Function GetRefer() As String

        Dim intIndex As Integer
        Dim strRefer As String

        strRefer = ""

        intIndex = 0
        Dim objGroupAbbr As CGroupAbbr = SelectedObject(intIndex)
        strRefer = objGroupAbbr.ReferLicence.UseReferLicence
        If (strRefer = "") Then
            Return strRefer
        End If

        For intIndex = 1 To Me.lstGroup.SelectedItems.Count - 1
            objGroupAbbr = SelectedObject(intIndex)
            If (strRefer <> objGroupAbbr.ReferLicence.UseReferLicence) Then
                strRefer = ""
                Exit For
            End If
        Next

        Return strRefer

    End Function

    ''' <summary>
    ''' Returns the value shared by all selected records for the given mode: the possible level for
    ''' "Level" and the group number for any other non-empty mode. It returns "" when the mode is
    ''' empty or the values differ.
    ''' </summary>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String

        Dim intIndex As Integer
        Dim strReferPossibleLevel As String

        strReferPossibleLevel = ""

        If (strTargetRefer = "") Then
            Return strReferPossibleLevel
        End If

        intIndex = 0
        Dim objGroupAbbr As CGroupAbbr = SelectedObject(intIndex)
        If (strTargetRefer = "Level") Then
            strReferPossibleLevel = objGroupAbbr.ReferLicence.ReferPossibleLevel
        Else
            strReferPossibleLevel = objGroupAbbr.ReferLicence.ReferGroupNo
        End If

        For intIndex = 1 To Me.lstGroup.SelectedItems.Count - 1
            objGroupAbbr = SelectedObject(intIndex)
            If (strTargetRefer = "Level") Then
                If (strReferPossibleLevel <> objGroupAbbr.ReferLicence.ReferPossibleLevel) Then
                    strReferPossibleLevel = ""
                    Exit For
                End If
            Else
                If (strReferPossibleLevel <> objGroupAbbr.ReferLicence.ReferGroupNo) Then
                    strReferPossibleLevel = ""
                    Exit For
                End If
            End If
        Next

        Return strReferPossibleLevel

    End Function

#End Region

    ''' <summary>
    ''' TSIのグループ短縮クリア
    ''' </summary>
    ''' <param name="sTargetNo">短縮番号</param>
    ''' <returns>True:成功　Fasle:失敗</returns>
    ''' <remarks>v1.57 TSI 新機能対応</remarks>
    ''' <history>
    '''  2007.11 v1.57 TSI 新機能対応
    ''' </history>
    Private Function RemoveTsiGroupAbbr(ByVal sTargetNo As String) As Boolean

        ' Clears every TSI entry in both lists that sends to this group number. Each cleared entry
        ' gets destination "None", numbers reset to "1" and empty info. It returns False if any
        ' exception occurs.
        Dim bolRet As Boolean = True

        Try

            ' TSI
            For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                ' Only entries whose destination is exactly "GroupAbbr" and whose group number
                ' matches exactly are cleared.
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).GroupAbbrNo.Equals(sTargetNo) AndAlso _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).Destination.Equals("GroupAbbr") Then

                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).Destination = "None"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).AbbrNo = "1"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).BoxNo = "1"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).GroupAbbrNo = "1"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(i).TsiInfo = ""

                End If
            Next

            ' TSI
            For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                ' The same clearing is applied to the second TSI configuration's list.
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).GroupAbbrNo.Equals(sTargetNo) AndAlso _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).Destination.Equals("GroupAbbr") Then

                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).Destination = "None"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).AbbrNo = "1"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).BoxNo = "1"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).GroupAbbrNo = "1"
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(i).TsiInfo = ""

                End If
            Next

        Catch

            bolRet = False

        End Try

        Return bolRet

    End Function

End Class
End Namespace
