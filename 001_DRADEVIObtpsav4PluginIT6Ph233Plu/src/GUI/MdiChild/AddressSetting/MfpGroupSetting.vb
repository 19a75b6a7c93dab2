' Shows a device's group abbreviation entries in a list view and lets the user edit, delete, copy,
' paste and search them. Changes are written straight into
' m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, while DeviceDataB02 holds the baseline that
' each edit is compared against. Each row's Tag stores the collection index of its entry, and most
' methods first set the shared intObjectIndex from a row, then read or replace the entry through
' the GetObject property. After a change the code sets the entry's EditFlag and refreshes the
' affected rows, the used/total count label and the enabled state of the buttons, context menu
' items and parent view menu items. Copied entries stay in myGroupAbbrCopyCollection until the
' next copy or the next Load.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.Group
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports UtilGroupAbbr = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CGroupAbbr
Imports UtilProgramKey = DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' View for group abbreviations. intObjectIndex is a cursor into GroupAbbrCollection that
''' SelectedObject, GetSelectedRowStatus, SearchPasteItemByList and both row-redraw methods
''' overwrite, so code using GetObject must set it just before. myEntryCount and myEmptyCount are
''' only as fresh as the last GetDataCount call, and SetButtonsEnabled depends on both.
''' </summary>
Public Class MfpGroupSetting
    Inherits AbstractMfpView

#Region "Field"
    ''' <summary>未使用件数</summary>
    ''' <remarks></remarks>
    Private myEmptyCount As Integer

    ''' <summary>使用済み件数</summary>
    ''' <remarks></remarks>
    Private myEntryCount As Integer

    ''' <summary>ユーザーコピー情報Item一覧を一時的に保存</summary>
    ''' <remarks></remarks>
    Private myGroupAbbrCopyCollection As CGroupAbbrCollection

    ''' <summary> MessageBox用のdelegateインスタンスを生成する </summary>
    Private myMessageBox As CMessageBox

    ''' <summary> 項目単位文字列を保持 </summary>
    Private myItemUnit As String

    ''' <summary> 区切り単位文字列を保持 </summary>
    Private mySpltUnit As String

    ''' <summary> 操作中オブジェクトの位置</summary>
    Private intObjectIndex As Integer

#End Region


#Region "Initialize"

    ''' <summary>
    '''   コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo">装置欄から選択された装置情報</param>
    ''' <param name="_DeviceInfo">詳細画面から選択したグループに所属する装置情報　または　詳細画面から選択した装置情報</param>
    ''' <param name="_ParameterInfo">メイン画面で指定されたパラメータ一式</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo,
                   ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs first so m_ParameterInfo and m_DeviceInfo are set before
        ' myInit reads them; myInit must come after InitializeComponent because it uses the
        ' designer's controls and menus.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' [説明]
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()

        ' MessageBox用のDelegateのインスタンスを生成する
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' グループ短縮情報一時保存コレクション
        myGroupAbbrCopyCollection = New CGroupAbbrCollection

        ' フォームスタイルの設定
        CFormUtility.SetControlStyle(Me, ToolTip1)

        ' リソースファイルから文字列を取得
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        ' リストビュー初期化
        InitListView()

        ' The label's designer text is read here, before GetDataCount first overwrites it, and
        ' becomes the unit suffix for every later count display.
        Dim WrkLabel As String
        WrkLabel = lblGroupItemCount.Text

        ' Both strings get one leading space; with label text "items" and 3 of 100 entries used,
        ' DispEntryCount later shows "3 / 100 items".
        myItemUnit = New String(" "c, 1) + WrkLabel
        mySpltUnit = New String(" "c, 1) + "/" + New String(" "c, 1)

        ' 編集用イベント登録
        AddHandler lstGroup.MouseUp, AddressOf lstGroup_MouseUp
        ' MouseUp and KeyUp both rerun SetButtonsEnabled, so the buttons follow the selection
        ' whether it changes by mouse or keyboard.
        AddHandler lstGroup.KeyUp, AddressOf lstGroup_KeyUp

        'DoubleClickイベントに関数追加
        AddHandler Me.lstGroup.DoubleClick, AddressOf Me.lstGroup_DoubleClick

    End Sub

    ''' <summary>
    ''' リストビュー初期化
    ''' [説明]
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        ' Applies the shared list style and icons, then builds the columns from
        ' GroupAbbrListColumn, the same column list that DispListView and DispListViewItem walk to
        ' fill sub-items.
        CFormUtility.SetListViewStyle(lstGroup, EditContextMenu, ctlIconList.Items, True)
        UtilGroupAbbr.ResetListColumns(m_ParameterInfo.GroupAbbrListColumn, lstGroup)
    End Sub

#End Region

#Region "Listview Setting"
    ''' <summary>
    ''' 表示項目の該当判別 
    ''' [説明]
    ''' </summary>
    ''' <param name="objGroupAbbr">表示項目の判別を行うアイテム</param>
    ''' <returns>True:表示項目・False:非表示</returns>
    ''' <remarks></remarks>
    Private Function IsView(ByVal objGroupAbbr As CGroupAbbr) As Boolean
        ' Returns True for every entry, so DispListView adds a row for each entry of the
        ' collection, used or not.
        Dim blnIsView As Boolean

        blnIsView = True

        Return blnIsView
    End Function

    ''' <summary>
    ''' 指定の項目データを取得する
    ''' </summary>
    ''' <param name="intItemNo">取得する項目番号</param>
    ''' <returns>項目データ</returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objGroupAbbr As CGroupAbbr, ByVal intItemNo As Integer) As String

        ' intItemNo selects a data field, not a screen column: callers pass
        ' GroupAbbrListColumn(n).ItemNo, so columns can be reordered or hidden without changing
        ' this mapping.
        Dim strItemData As String               ' {項目データ}

        Select Case intItemNo
            Case 0
                ' Item 0 is the status text for the entry's EditFlag, which always fills the first
                ' column.
                strItemData = m_ParameterInfo.GetStatusMessage(objGroupAbbr.EditFlag)
            Case 1
                strItemData = objGroupAbbr.DispGroupAbbrNo
            Case 2
                strItemData = objGroupAbbr.Name
            Case 3
                strItemData = ""
                ' Joins the member abbreviation numbers, each left-padded with zeros to four
                ' characters; a list of "7" and "12" gives "0007, 0012", an empty list gives an
                ' empty string, and numbers already four or more characters long are left as they
                ' are.
                If objGroupAbbr.AbbrNoList.Count > 0 Then
                    Dim intIndex As Integer

                    For intIndex = 0 To objGroupAbbr.AbbrNoList.Count - 1
                        If strItemData <> "" Then
                            strItemData = strItemData + ", "
                        End If
                        strItemData = strItemData + objGroupAbbr.AbbrNoList(intIndex).PadLeft(4, "0"c)
                    Next
                End If

            Case 4
                strItemData = m_ParameterInfo.GetWellUse(objGroupAbbr.IsWellUse)
            Case 5
                ' The search key is shown only for entries that exist; other entries get an empty
                ' cell.
                If objGroupAbbr.IsExist Then
                    strItemData = m_ParameterInfo.GetSearchKey(objGroupAbbr.SearchKey)
                Else
                    strItemData = String.Empty
                End If
            ' Any other item number yields a blank cell, so the row still gets one sub-item per
            ' visible column.
            Case Else
                strItemData = ""        ' ブランクを設定する項目
        End Select

        Return strItemData

    End Function

    ''' <summary>リストビューのデータ表示</summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        ' Rebuilds every row from scratch, one per entry accepted by IsView, which is all of them.
        Dim objListViewItem As ListViewItem
        Dim intItemNo As Integer

        Me.Cursor = Cursors.WaitCursor

        ' BeginUpdate and EndUpdate keep the control from repainting for each row added between
        ' them.
        lstGroup.BeginUpdate()

        lstGroup.Items.Clear()
        ' The sorter is removed so rows stay in collection order while they are added; display
        ' order matches collection order until the user sorts.
        lstGroup.ListViewItemSorter = Nothing

        For Each objGroupAbbr As CGroupAbbr In m_DeviceInfo.DeviceData.Address.GroupAbbrCollection
            If IsView(objGroupAbbr) Then
                ' Column 0 gets the status text and the row icon comes from
                ' UCtlIconListAddress.GetImageIndex for the entry.
                objListViewItem = lstGroup.Items.Add(GetItemData(objGroupAbbr, 0),
                                                     UCtlIconListAddress.GetImageIndex(objGroupAbbr))

                ' Column 0 is already filled, so the loop starts at 1 and adds a sub-item only for
                ' visible columns; the sub-item order thus equals the visible column order that
                ' DispListViewItem relies on when it overwrites texts by position.
                For intItemNo = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
                    If m_ParameterInfo.GroupAbbrListColumn(intItemNo).ColumnVisible Then
                        objListViewItem.SubItems.Add(GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(intItemNo).ItemNo))
                    End If
                Next

                ' Tag holds the zero-based collection index derived from the entry's number;
                ' GroupAbbrNo "5" gives Tag 4. GetObjectIndex reads it back, so rows still find
                ' their entry after sorting. A row maps to the right entry only while the entry
                ' numbered n sits at index n-1.
                objListViewItem.Tag = Convert.ToInt32(objGroupAbbr.GroupAbbrNo) - 1
            End If
        Next

        lstGroup.EndUpdate()

        ' The list has just been refilled with nothing selected, so SetButtonsEnabled takes its
        ' no-selection branch; the Find button uses myEntryCount from the previous GetDataCount,
        ' which Load calls before this method.
        SetButtonsEnabled()
        GetDataCount()
        Me.Cursor = Cursors.Default
    End Sub


#End Region

#Region "SetListView"

    ''' <summary>
    ''' 指定されたListViewItemの情報から配下の項目を設定
    ''' </summary>
    ''' <param name="objListViewItem">対象のListViewItem</param>
    ''' <remarks></remarks>
    Public Sub DispAbbrListViewItem(ByVal objListViewItem As ListViewItem)

        ' Redraws one existing row in place with the same steps as DispListViewItem; the row must
        ' already hold one sub-item per visible column, as DispListView creates them, or
        ' SubItems(intCount) is out of range.
        Dim intItemNo As Integer

        ' ListViewItemの位置を保持
        intObjectIndex = GetObjectIndex(objListViewItem)

        ' GetObject reads the entry at intObjectIndex, which was set from this row's Tag just
        ' above.
        Dim objObject As CGroupAbbr = Me.GetObject
        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objObject)

        Dim intCount As Integer
        intCount = 0

        ' 装置状態の列
        objListViewItem.SubItems(intCount).Text = GetItemData(objObject, 0)

        ' データの設定
        For intItemNo = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            ' intCount advances only for visible columns, so it follows the sub-item position
            ' while intItemNo walks the full column list; with column 2 hidden, column 3 writes to
            ' sub-item 2.
            If m_ParameterInfo.GroupAbbrListColumn(intItemNo).ColumnVisible Then
                intCount += 1
                objListViewItem.SubItems(intCount).Text = GetItemData(objObject, m_ParameterInfo.GroupAbbrListColumn(intItemNo).ItemNo)
            End If
        Next

    End Sub

#End Region

    ''' <summary>操作中オブジェクト</summary>
    ''' <remarks></remarks>
    Private Property GetObject() As CGroupAbbr
        Get
            ' Getter and setter both index GroupAbbrCollection by intObjectIndex; the setter
            ' replaces the whole entry object, which is how an edited copy is stored back.
            Return m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(intObjectIndex)
        End Get
        Set(ByVal Value As CGroupAbbr)
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' 操作中オブジェクトの位置を返す
    ''' </summary>
    ''' <param name="intListViewItem">対象のListViewItem</param>
    ''' <remarks></remarks>
    Private Function GetObjectIndex(intListViewItem As ListViewItem) As Integer

        ' Turns the Tag set in DispListView back into the collection index.
        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''' <summary>
    ''' 操作中オブジェクトを返す
    ''' </summary>
    ''' <param name="intSelectedIndex">選択されているリストアイテムの位置</param>
    ''' <remarks></remarks>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CGroupAbbr

        ' Leaves intObjectIndex pointing at the selected entry, so a later GetObject in the caller
        ' reads the same entry.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)

        ' 存在しない場合
        If intObjectIndex < 0 Then
            ' With no selection the index is -1, Nothing is returned, and intObjectIndex stays at
            ' -1.
            Return Nothing
        End If

        Return GetObject

    End Function

    ''' <summary>
    ''' 操作中オブジェクトの位置を返す
    ''' </summary>
    ''' <param name="intSelectedIndex">選択されているリストアイテムの位置</param>
    ''' <remarks></remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

        ' Returns -1 when nothing is selected; otherwise intSelectedIndex indexes SelectedItems,
        ' and callers keep it below SelectedItems.Count.
        If lstGroup.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstGroup.SelectedItems(intSelectedIndex))

    End Function

#Region "Event Procedure Setting"

    ''' <summary>
    ''' リサイズイベント
    ''' [説明]
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MfpAbbrSetting_SizeChanged(sender As Object, e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' 初期読込イベント
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpGroupSetting_Load(ByVal sender As System.Object,
                ByVal e As System.EventArgs) Handles MyBase.Load

        '一時保存情報初期化
        myGroupAbbrCopyCollection = New CGroupAbbrCollection

        'データ数取得と表示
        GetDataCount()

        'リスト表示
        DispListView()

    End Sub

    ''' <summary>
    ''' 検索ボタン押下時処理  40503
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object,
                ByVal e As System.EventArgs) Handles btnFind_AcsD.Click

        ' The dialog receives lstGroup itself and two columns that GetFindColumn picks from the
        ' current column list.
        Dim FindKeyWord As New FFindKeyWord(m_ParameterInfo.MessageBoxTitle,
                                            m_ParameterInfo.HelpFolderPath, lstGroup,
                                            m_ParameterInfo.GetFindColumn(0, m_ParameterInfo.GroupAbbrListColumn),
                                            m_ParameterInfo.GetFindColumn(2, m_ParameterInfo.GroupAbbrListColumn), "")

        ' The keyword is passed in and read back through m_ParameterInfo, so the last search text
        ' is offered again the next time the dialog opens.
        FindKeyWord.FindWord = m_ParameterInfo.FindKeyWord
        FindKeyWord.ShowDialog()
        m_ParameterInfo.FindKeyWord = FindKeyWord.FindWord
        FindKeyWord.Dispose()
        FindKeyWord = Nothing

        ' Recalculated after the dialog closes so the buttons match whatever rows are selected
        ' then.
        SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' オリジナル情報を取得する(Groupに依存した処理になっているので汎用的ではない)
    ''' </summary>
    ''' <param name="intIndex">インデックス</param>
    ''' <returns>オリジナル情報</returns>
    ''' <remarks></remarks>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CGroupAbbr

        ' Reads the entry at the same index from DeviceDataB02; edits are compared with this
        ' baseline to decide the EditFlag.
        Return m_DeviceInfo.DeviceDataB02.Address.GroupAbbrCollection(intIndex)

    End Function

    ''' <summary>
    ''' 編集ボタン押下後処理
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object,
               ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        Dim intObject As Integer
        Dim editFlag As CEnumDefine.EEditFlag

        ' The first selected row's index is taken even for a multi-selection; only the single-edit
        ' branch uses it through GetObject and GetOriginalInfo.
        intObjectIndex = SelectedObjectIndex(0)

        If lstGroup.SelectedItems.Count = 1 Then

            ' The dialog is given copies of the abbreviation collection, the entry and its
            ' baseline, and the live entry is replaced only when the dialog returns OK.
            Dim SingleEdit As FSingleEdit = New FSingleEdit(m_ParameterInfo, m_DeviceInfo, False)
            SingleEdit.AbbrCollection = m_DeviceInfo.DeviceData.Address.AbbrCollection.Copy
            SingleEdit.EditGroupAbbr = GetObject.Copy
            SingleEdit.OriginalGroupAbbr = GetOriginalInfo(intObjectIndex).Copy

            If SingleEdit.ShowDialog() = DialogResult.OK Then
                ' The baseline's flag decides the new flag. If the edited entry equals the
                ' baseline it gets that flag back, so an edit undone by hand loses its changed
                ' state. Otherwise an Exist baseline becomes Add and an Already baseline becomes
                ' Modify, and any other baseline flag keeps the flag the dialog returned.
                editFlag = GetOriginalInfo(intObjectIndex).EditFlag

                If SingleEdit.EditGroupAbbr.Equals(GetOriginalInfo(intObjectIndex)) Then
                    SingleEdit.EditGroupAbbr.EditFlag = editFlag
                Else
                    Select Case editFlag
                        Case CEnumDefine.EEditFlag.Exist
                            SingleEdit.EditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Add
                        Case CEnumDefine.EEditFlag.Already
                            SingleEdit.EditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Modify
                    End Select
                End If

                ' Stores the edited copy at intObjectIndex, then refreshes the counts and only the
                ' selected row.
                GetObject = SingleEdit.EditGroupAbbr
                GetDataCount()
                DispListViewItem(lstGroup.SelectedItems(0))
            ElseIf Not GetObject.IsExist Then
                ' After a cancelled dialog, an entry that does not exist is reset with
                ' SetDefault(False).
                GetObject.SetDefault(False)
            End If

            SetButtonsEnabled()
            SingleEdit.Dispose()
            SingleEdit = Nothing

        Else
            ' {選択個数}>2の場合

            Dim strRefer1 As String
            Dim MultiRefer As FSelectReferMulti
            Dim CurAbbr As CGroupAbbr
            Dim intSaveIndex As Integer

            Dim intSaveobjectIndex(lstGroup.SelectedItems.Count - 1) As Integer
            Dim OriginalGroupAbbr As CGroupAbbr
            Dim strReferPossibleLevel As String

            ' 同一レベルくらいにあるreferLecenceを得る
            strRefer1 = GetRefer()
            ' GetRefer gives the reference setting shared by all selected entries, or an empty
            ' string if they differ. GetReferPossibleLevel then gives their shared level or group
            ' number, or empty if those differ, and both values are passed to FSelectReferMulti as
            ' its starting values.
            strReferPossibleLevel = GetReferPossibleLevel(strRefer1)
            MultiRefer = Nothing

            ' 選択中のものにすべて適用できるreferを選択する
            MultiRefer = New FSelectReferMulti(m_DeviceInfo, strRefer1, strReferPossibleLevel, m_ParameterInfo)

            MultiRefer.IsGroupEdit = True

            If MultiRefer.ShowDialog = DialogResult.OK Then

                ' Applies the chosen setting to every selected entry; the level is copied only for
                ' "Level" and the group number only for "Group", so other choices leave both
                ' fields as they were.
                For intObject = 0 To lstGroup.SelectedItems.Count - 1

                    ' SelectedObject returns the entry held in the collection, so the assignments
                    ' below change it directly before it is stored back through GetObject.
                    CurAbbr = SelectedObject(intObject)
                    intSaveIndex = SelectedObjectIndex(intObject)
                    OriginalGroupAbbr = GetOriginalInfo(intSaveIndex).Copy

                    CurAbbr.ReferLicence.UseReferLicence = MultiRefer.UseReferLicence

                    If CurAbbr.ReferLicence.UseReferLicence = "Level" Then
                        CurAbbr.ReferLicence.ReferPossibleLevel = MultiRefer.ReferPossibleLevel
                    ElseIf CurAbbr.ReferLicence.UseReferLicence = "Group" Then
                        CurAbbr.ReferLicence.ReferGroupNo = MultiRefer.ReferGroupNo
                    End If

                    ' Same flag rule as the single edit: equal to the baseline restores the
                    ' baseline flag, otherwise Exist becomes Add and Already becomes Modify.
                    editFlag = OriginalGroupAbbr.EditFlag

                    If CurAbbr.Equals(OriginalGroupAbbr) Then
                        CurAbbr.EditFlag = editFlag
                    Else
                        Select Case editFlag
                            Case CEnumDefine.EEditFlag.Exist
                                CurAbbr.EditFlag = CEnumDefine.EEditFlag.Add
                            Case CEnumDefine.EEditFlag.Already
                                CurAbbr.EditFlag = CEnumDefine.EEditFlag.Modify
                        End Select
                    End If

                    ' SelectedObject and SelectedObjectIndex both moved intObjectIndex above, so
                    ' it is set again from the saved index before GetObject is assigned and the
                    ' row is redrawn.
                    intObjectIndex = intSaveIndex
                    GetObject = CurAbbr
                    DispListViewItem(lstGroup.SelectedItems(intObject))
                Next

                ' Counts are refreshed once after the loop, and only when the dialog returned OK.
                GetDataCount()

            End If

            SetButtonsEnabled()
            MultiRefer.Dispose()
            MultiRefer = Nothing

        End If

        'フォーカスSet
        lstGroup.Focus()

        ' 装置ツリーの更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>ボタン活性規制処理</summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        ' ユーザーコピー情報状況  未使用
        Dim objDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        ' ユーザーコピー情報状況 未編集項目１行以上は欠番
        Dim objDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        ' ユーザーコピー情報状況
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        ' These defaults are used only when nothing is selected; any selection overwrites all four
        ' through GetSelectedRowStatus.
        Dim allEdited As Boolean = False

        ' With no selection, edit, delete, copy and paste are disabled. One row is handled by
        ' whether its entry exists. For several rows, edit needs every entry to be IsEntry, delete
        ' needs at least one existing entry, copy also needs them to fit the unused count, and
        ' paste is never allowed.
        Select Case lstGroup.SelectedItems.Count
            Case 0  ' 選択行なし
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledCopyButton(False)
                SetEnabledPasteButton(False)
            Case 1  ' １行選択
                GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, allEdited)
                ' An existing entry can be edited and deleted, but nothing is pasted onto it. Copy
                ' also needs the selected existing count not to exceed myEmptyCount, so with
                ' myEmptyCount 0 copying is disabled.
                If Me.SelectedObject(0).IsExist Then
                    ' 編集済み
                    SetEnabledEditButton(True)
                    SetEnabledDeleteButton(True)
                    SetEnabledCopyButton(IsExistRegistedData(objDataExist) And IsEmptyPastedData(objDataEmptyAll))
                    SetEnabledPasteButton(False)
                Else
                    ' 未編集の場合
                    ' 削除状態かどうかを判別する
                    If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.Delete Then
                        ' 削除状態の場合
                        SetEnabledEditButton(False)
                    Else
                        SetEnabledEditButton(True)
                    End If
                    ' An entry that does not exist cannot be deleted or copied; one flagged Delete
                    ' can neither be edited nor receive a paste.
                    SetEnabledDeleteButton(False)
                    SetEnabledCopyButton(False)

                    ' 編集フラグが「2:削除」の場合
                    If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.Delete Then
                        SetEnabledPasteButton(False)
                    Else
                        ' Paste needs a non-empty copy buffer and enough non-existing rows, from
                        ' the selected row to the end of the list, to take every buffered entry.
                        SetEnabledPasteButton(IsExistCopyData(objDataEmptyUnder))
                    End If

                End If
            Case Else   ' 複数行選択
                GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, allEdited)
                ' allEdited is True only when every selected entry reports IsEntry.
                SetEnabledEditButton(allEdited)
                SetEnabledDeleteButton(IsExistRegistedData(objDataExist))
                SetEnabledCopyButton(IsExistRegistedData(objDataExist) And IsEmptyPastedData(objDataEmptyAll))
                SetEnabledPasteButton(False)
        End Select

        '使用済みがなければFindボタン、MenuItemは使用不可
        If myEntryCount = 0 Then
            ' Search is offered only when at least one entry is in use, judged by myEntryCount
            ' from the last GetDataCount.
            SetEnabledFindButton(False)
        Else
            SetEnabledFindButton(True)
        End If


    End Sub

    ''' <summary>
    ''' 選択行のデータステータス取得
    ''' </summary>
    ''' <param name="objDataEmptyAll"></param>
    ''' <param name="objDataEmptyUnder"></param>
    ''' <param name="objDataExist"></param>
    ''' <param name="bolAllEdited"></param>
    ''' <remarks></remarks>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus,
                                     ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus,
                                     ByRef objDataExist As CParameterInfo.DataExistStatus,
                                     ByRef bolAllEdited As Boolean)
        ' Walks the rows twice. It first counts IsEntry and IsExist among the selected entries,
        ' then counts non-existing rows from the first selected display position to the end of the
        ' list.
        Dim intIndex As Integer                             ' {Index}
        Dim bolEdited As Boolean                            ' {編集済みフラグ}
        Dim intEditedCount As Integer = 0                   ' {編集件数}
        Dim intExistCount As Integer = 0                    ' {編集済み件数}
        Dim intEmptyRegistCount As Integer = 0              'リスト上での未使用件数数をかぞえる。
        '編集済みのデータ件数を取得
        For intIndex = 0 To lstGroup.SelectedItems.Count - 1
            bolEdited = SelectedObject(intIndex).IsEntry
            If bolEdited Then
                intEditedCount += 1
            End If
            If SelectedObject(intIndex).IsExist Then
                intExistCount += 1
            End If
        Next

        ' LimitOver means more existing entries are selected than there are unused slots; 3
        ' existing selected with myEmptyCount 2 disables copy.
        objDataEmptyAll = If(intExistCount > myEmptyCount, CParameterInfo.DataEmptyStatus.LimitOver, CParameterInfo.DataEmptyStatus.Normal)
        objDataExist = If(intExistCount = 0, CParameterInfo.DataExistStatus.NoEntryData, CParameterInfo.DataExistStatus.ExistEntryData)

        bolAllEdited = If(intEditedCount = lstGroup.SelectedItems.Count, True, False)

        '連続件数確認　連続していない条件で全選択も可能なため、操作しようとしている位置から連続分をカウント
        For intIndex = lstGroup.SelectedIndices(0) To lstGroup.Items.Count - 1
            ' This pass counts every row from the first selected one downward, selected or not,
            ' and leaves intObjectIndex at the last row's entry. With 3 entries in the copy buffer
            ' and only 2 non-existing rows from the selected row down, objDataEmptyUnder becomes
            ' LimitOver and paste is disabled.
            intObjectIndex = GetObjectIndex(lstGroup.Items(intIndex))
            If Me.GetObject.IsExist() = False Then
                intEmptyRegistCount = intEmptyRegistCount + 1
            End If
        Next
        '貼付可不可設定
        objDataEmptyUnder = If(myGroupAbbrCopyCollection.Count > intEmptyRegistCount, CParameterInfo.DataEmptyStatus.LimitOver, CParameterInfo.DataEmptyStatus.Normal)

    End Sub

    ''' <summary>
    ''' Listに１行以上の既存データが存在するかチェック
    ''' </summary>
    ''' <param name="objDataExist">既存データ</param>
    ''' <returns>判定結果(True=既存データは１行以上ある・False=既存データは存在しない)</returns>
    ''' <remarks></remarks>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        ' NoEntryData, set when no selected entry exists, is the only status that gives False.
        If objDataExist = CParameterInfo.DataExistStatus.NoEntryData Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Listに貼り付け可能な分の未使用行があるか
    ''' </summary>
    ''' <param name="objDataEmpty">未使用分があるか</param>
    ''' <returns>ある場合True</returns>
    ''' <remarks></remarks>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' Any status other than Normal, which here can only be LimitOver, gives False.
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then Return False
        Return True
    End Function

    ''' <summary>
    ''' 一時保存領域に１行以上のデータが存在するかチェック
    ''' </summary>
    ''' <param name="objDataEmpty">未使用</param>
    ''' <returns>判定結果(True=データは１行以上ある・False=データは存在しない)</returns>
    ''' <remarks></remarks>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' Both an empty copy buffer and a LimitOver status give False.
        If myGroupAbbrCopyCollection.Count = 0 Then Return False
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then Return False
        Return True
    End Function

    ''' <summary>編集ボタン、関連ツールボタン、メニュー制御</summary>
    ''' <param name="blnEnabled">True:使用する</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Each Set…Button helper keeps three controls in step: this view's button, its context
        ' menu item and the matching menu item of the parent FDeviceView.
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' 削除ボタン制御
    ''' </summary>
    ''' <param name="bEnabled">True:使用する</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmRemove.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' コピーボタン制御
    ''' </summary>
    ''' <param name="bEnabled">True:使用可</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        btnCopy_Acs.Enabled = bEnabled
        ctmCopy.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' 貼り付けボタン制御
    ''' </summary>
    ''' <param name="bEnabled">True:使用可</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        btnPaste_Acs.Enabled = bEnabled
        ctmPaste.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' 検索ボタン制御
    ''' </summary>
    ''' <param name="bEnabled">True:使用可</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
        btnFind_AcsD.Enabled = bEnabled
        ctmSearch.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
    End Sub

    ''' <summary>
    '''削除ボタン押下後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object,
               ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

        ' Nothing is changed if this first confirmation is declined, but the counts, buttons, list
        ' backgrounds and tree at the end are still refreshed.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then

            Dim intObject As Integer

            ' strMessage collects one line per kind of link found, under a heading resource; it is
            ' shown only when a program key, TSI or forwarding link is found.
            Dim strMessage As String = CResource.GetResource("Message_LinkedAbbr", "", "") + Environment.NewLine
            Dim bLinkTSIGroup As Boolean = False
            Dim bLinkForwardGroup As Boolean = False
            Dim bLinkFolder As Boolean = False
            Dim bLinkProgramKey As Boolean = False


            'TSI後の短縮登録を押している場合も含める
            ' TSIに登録されているか判定。
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper().Equals("TRUE") OrElse
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper().Equals("ON")) Then
                ' When TSI is on in either configuration ("TRUE" or "ON", in any case), a link
                ' adds a message line and sets bLinkTSIGroup. Otherwise a link only sets
                ' bLinkFolder, which adds no message line but still triggers RemoveTsiGroupAbbr
                ' below. Each search stops at the first linked entry.
                For intObject = 0 To lstGroup.SelectedItems.Count - 1
                    If UtilGroupAbbr.IsLinkToTsi(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi,
                                                 SelectedObject(intObject), False) Then

                        strMessage = strMessage + Environment.NewLine + CResource.GetResource("LinkAbbrTsi", "", "")

                        bLinkTSIGroup = True
                    End If
                    'メッセージ文言は一つだけでよいので、一度登録されていると判別したら中止
                    If bLinkTSIGroup Then Exit For
                Next
            Else
                For intObject = 0 To lstGroup.SelectedItems.Count - 1
                    If UtilGroupAbbr.IsLinkToTsi(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi,
                                                 SelectedObject(intObject), False) Then

                        bLinkFolder = True
                    End If
                    'メッセージ文言は一つだけでよいので、一度登録されていると判別したら中止
                    If bLinkFolder Then Exit For
                Next
            End If

            ' 転送(Forward)に登録されているかを判定。
            For intObject = 0 To lstGroup.SelectedItems.Count - 1
                ' A forwarding link adds a message line and sets bLinkForwardGroup, which later
                ' clears the forwarding target for the matching entry.
                If UtilGroupAbbr.IsLinkToFaxForwarding(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding,
                                                       SelectedObject(intObject), False) Then
                    strMessage = strMessage + Environment.NewLine + CResource.GetResource("LinkAbbrForwarding", "", "")
                    bLinkForwardGroup = True
                End If
                'メッセージ文言は一つだけでよいので、一度登録されていると判別したら中止
                If bLinkForwardGroup Then Exit For
            Next

            'プログラムキーに登録されているか判別
            For intObject = 0 To lstGroup.SelectedItems.Count - 1
                Dim targetGroup As CGroupAbbr = SelectedObject(intObject)
                ' Checks each selected entry's number against the program key collection and stops
                ' at the first link.
                bLinkProgramKey = UtilProgramKey.IsFoundLinkGroupAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection,
                                                                          targetGroup.GroupAbbrNo)
                If bLinkProgramKey Then
                    strMessage &= Environment.NewLine & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                    Exit For
                End If
            Next

            ' A second Yes/No lists the links found; answering No returns before any entry is
            ' changed and also skips the refresh steps at the end.
            If bLinkProgramKey Or bLinkTSIGroup Or bLinkForwardGroup Then
                'プログラムキー、TSI、転送に設定されている場合は確認メッセージを表示する。
                strMessage = strMessage + Environment.NewLine + CResource.GetResource("Message_DoDeleteGroup", "", "")
                If myMessageBox.ShowYesNoMsgNatural(strMessage) = Windows.Forms.DialogResult.No Then
                    '確認メッセージでNoを選択した場合には削除を中止する。
                    Return
                End If
            End If

            ' Entries are marked, not removed: Modify and Already become Delete, Add, New_ and
            ' Import become Exist, and other flags stay. Each entry is then reset with
            ' SetDefault(False) and its program key links are removed.
            For intObject = 0 To lstGroup.SelectedItems.Count - 1
                Dim objAbbr As CGroupAbbr = SelectedObject(intObject)

                Select Case objAbbr.EditFlag
                    Case CEnumDefine.EEditFlag.Modify, CEnumDefine.EEditFlag.Already
                        ' 既存、変更の場合、削除状態にする。
                        objAbbr.EditFlag = CEnumDefine.EEditFlag.Delete
                    Case CEnumDefine.EEditFlag.Add
                        ' 追加の場合、未編集状態にする。
                        objAbbr.EditFlag = CEnumDefine.EEditFlag.Exist
                    Case CEnumDefine.EEditFlag.New_, CEnumDefine.EEditFlag.Import
                        ' 新規等の場合、未編集状態にする。
                        objAbbr.EditFlag = CEnumDefine.EEditFlag.Exist
                End Select

                '短縮データリセット
                objAbbr.SetDefault(False)

                '関連している情報を削除する。
                UtilProgramKey.RemoveGroupAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection,
                                                   objAbbr.GroupAbbrNo)

                '転送先のグループ短縮が削除されるためFax転送を無効に設定する。
                If bLinkForwardGroup Then
                    ' Only when a forwarding link was found, and only for the entry whose number
                    ' equals the forwarding target, the target is cleared and the condition set to
                    ' "None".
                    If objAbbr.GroupAbbrNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = ""
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition = "None"
                    End If

                End If

                ' 関連している情報を削除する。
                If bLinkTSIGroup Or bLinkFolder Then
                    ' Resets the TSI rows that point at this entry's number in both TSI lists;
                    ' this happens for links found with TSI on or off.
                    RemoveTsiGroupAbbr(objAbbr.GroupAbbrNo)
                End If

                ' SelectedItems(intObject) is the row that SelectedObject(intObject) resolved
                ' above, so the redrawn row matches the changed entry.
                DispListViewItem(lstGroup.SelectedItems(intObject))
            Next

        End If

        GetDataCount()
        SetButtonsEnabled()

        ' Listviewの背景情報を更新する
        m_ParameterInfo.UpdateListViewByDeleteGroupAbbr()
        'フォーカスSet
        lstGroup.Focus()

        ' 装置ツリーの更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' リストオブジェクトダブルクリック処理
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstGroup_DoubleClick(sender As Object, e As System.EventArgs)
        '編集ボタンをクリックする
        Me.btnEdit_AcsD.PerformClick()
        ' PerformClick has no effect while the edit button is disabled, so double-click follows
        ' the same enable rules; the buttons are refreshed once the edit handler returns.
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' コピーボタン押下後処理
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object,
               ByVal e As System.EventArgs) Handles btnCopy_Acs.Click
        ' Each copy replaces the buffer entirely.
        Dim index As Integer
        'クリップボード初期化
        myGroupAbbrCopyCollection = New CGroupAbbrCollection

        Dim objCommon As CGroupAbbr
        For index = 0 To lstGroup.SelectedItems.Count - 1
            ' ReferGroupNo "0" is rewritten to "1" on the copy from Copy(). Only copies whose
            ' IsEntry is True go into the buffer, so it can hold fewer items than rows selected.
            objCommon = SelectedObject(index).Copy()
            If (objCommon.ReferLicence.ReferGroupNo = "0") Then
                objCommon.ReferLicence.ReferGroupNo = "1"
            End If
            ' 編集済みのデータのみを退避する。 
            If objCommon.IsEntry Then
                myGroupAbbrCopyCollection.Add(objCommon)
            End If
        Next

    End Sub

    ''' <summary>
    ''' 貼り付けボタン押下後処理
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object,
               ByVal e As System.EventArgs) Handles btnPaste_Acs.Click
        ' An empty buffer shows an error and changes nothing.
        If myGroupAbbrCopyCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        Dim intObject As Integer
        Dim intItemIndex As Integer
        ' Pasting starts at the first selected display row; the paste button and menu items are
        ' enabled only for a single selected row.
        Dim intSelectedIndex As Integer = lstGroup.SelectedIndices(0)

        ' Each buffered entry goes into the next row, in display order, whose entry is not
        ' IsEntry, searching on from the row after the previous paste. With the selected row at 2
        ' and free rows 2 and 5, two copies land in rows 2 and 5. When free rows run out, the
        ' remaining copies are not pasted.
        For intObject = 0 To myGroupAbbrCopyCollection.Count - 1
            ' 新段設定先を探す
            intItemIndex = SearchPasteItemByList(intSelectedIndex)

            ' 新設設定可能のデータがない場合には、処理を中止する。
            If intItemIndex < 0 Then
                Exit For
            End If

            Dim objectIndex As Integer
            Dim strGroupAbbrNo As String

            objectIndex = GetObjectIndex(lstGroup.Items(intItemIndex))
            ' The target slot keeps its own number: its GroupAbbrNo is saved, a fresh copy of the
            ' buffered entry replaces the slot and is marked Add, and the saved number is put
            ' back. A new Copy() each time leaves the buffer itself out of the collection, so it
            ' can be pasted again.
            strGroupAbbrNo = m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(objectIndex).GroupAbbrNo

            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(objectIndex) = myGroupAbbrCopyCollection(intObject).Copy()
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(objectIndex).EditFlag = CEnumDefine.EEditFlag.Add
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(objectIndex).GroupAbbrNo = strGroupAbbrNo

            DispListViewItem(lstGroup.Items(intItemIndex))

            intSelectedIndex = intItemIndex + 1
        Next
        GetDataCount()
        SetButtonsEnabled()

        'フォーカスSet
        lstGroup.Focus()

        ' 装置ツリーの更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' 指定のListViewItemの内容を設定する
    ''' </summary>
    ''' <param name="objListViewItem">対象のListViewItem</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        ' Redraws an existing row from its entry: icon, status column and each visible column,
        ' using the same column walk as DispListView so sub-item positions line up; it also sets
        ' intObjectIndex to this row's entry.
        Dim intItemNo As Integer

        ' ListViewItemの位置を保持
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objObject As CGroupAbbr = Me.GetObject
        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objObject)

        Dim intCount As Integer
        intCount = 0

        ' 装置状態の列
        objListViewItem.SubItems(intCount).Text = GetItemData(objObject, 0)

        ' データの設定
        For intItemNo = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If m_ParameterInfo.GroupAbbrListColumn(intItemNo).ColumnVisible Then
                intCount += 1
                objListViewItem.SubItems(intCount).Text = GetItemData(objObject, m_ParameterInfo.GroupAbbrListColumn(intItemNo).ItemNo)
            End If
        Next

    End Sub

    ''' <summary>
    ''' グループ短縮一覧の再設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReDispListView()
        ' Unlike DispListView it neither clears nor adds rows, so the current rows, their order
        ' and their selection stay while every row's texts and icon are redrawn.
        Dim intListItemNo As Integer

        If lstGroup.Items.Count > 0 Then
            ' １件目から
            For intListItemNo = 0 To lstGroup.Items.Count - 1
                DispListViewItem(lstGroup.Items(intListItemNo))
            Next
        End If

    End Sub

    ''' <summary>
    ''' リスト上での張り付け先を探す
    ''' </summary>
    ''' <param name="intFirstListIndex">探し始めるListIndex</param>
    ''' <returns>見つけた場所。見つからなかった場合-1を返す。</returns>
    ''' <remarks></remarks>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer

        Dim intListIndex As Integer

        ' Starts at -1, so a start past the last row or a remainder with no free entry returns -1.
        SearchPasteItemByList = -1
        ' 指定した開始位置より大きい場合、探さない。
        If intFirstListIndex <= Me.lstGroup.Items.Count - 1 Then

            ' Scans display positions and resolves each to its entry through the Tag, so after
            ' sorting the search follows the order the user sees; the first entry whose IsEntry is
            ' False is chosen.
            For intListIndex = intFirstListIndex To Me.lstGroup.Items.Count - 1

                ' 並べ替えされて見える順番から変換する。
                intObjectIndex = GetObjectIndex(Me.lstGroup.Items(intListIndex))

                If Me.GetObject.IsEntry = False Then
                    ' 未使用の場合、この場所を選ぶ。
                    SearchPasteItemByList = intListIndex
                    Exit For
                End If
            Next

        End If

    End Function

    ''' <summary>
    ''' マウスボタンを放すことで、発生イベント
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstGroup_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' キーを放すときに、発生イベント
    ''' [説明]
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstGroup_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()

    End Sub

    ''' <summary>データ数算出</summary>
    ''' <remarks></remarks>
    Public Sub GetDataCount()
        Dim intAllCount As Integer = 0

        ' Passes myEntryCount and myEmptyCount to UtilGroupAbbr.DataCount; these are the values
        ' SetButtonsEnabled and GetSelectedRowStatus read. intAllCount is not shown, because the
        ' label uses the collection's Count instead.
        UtilGroupAbbr.DataCount(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, myEntryCount, myEmptyCount, intAllCount)

        DispEntryCount(myEntryCount)
    End Sub

    ''' <summary>データ数の表示</summary>
    ''' <param name="intEntryCount">使用済み件数</param>
    ''' <remarks></remarks>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer)

        ' Shows used / total with the unit suffix, for example "3 / 100" followed by the label's
        ' original text.
        lblGroupItemCount.Text = intEntryCount.ToString + mySpltUnit +
            Convert.ToString(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Count) + myItemUnit
    End Sub

    ''' <summary>
    ''' コピー選択時イベント
    ''' </summary>
    ''' <param name="sender">
    ''' イベント発生オブジェクト
    ''' </param>
    ''' <param name="e">
    ''' イベント引数
    ''' </param>
    ''' <remarks></remarks>
    Private Sub ctmCopy_Click(sender As Object, e As System.EventArgs) Handles ctmCopy.Click
        ' Context menu items reuse the button handlers through PerformClick, so they obey the same
        ' enabled state as the buttons.
        Me.btnCopy_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 削除選択時イベント
    ''' </summary>
    ''' <param name="sender">
    ''' イベント発生オブジェクト
    ''' </param>
    ''' <param name="e">
    ''' イベント引数
    ''' </param>
    ''' <remarks></remarks>
    Private Sub ctmRemove_Click(sender As Object, e As System.EventArgs) Handles ctmRemove.Click
        Me.btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 編集選択時イベント
    ''' </summary>
    ''' <param name="sender">
    ''' イベント発生オブジェクト
    ''' </param>
    ''' <param name="e">
    ''' イベント引数
    ''' </param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(sender As Object, e As System.EventArgs) Handles ctmEdit.Click
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 貼付選択時イベント
    ''' </summary>
    ''' <param name="sender">
    ''' イベント発生オブジェクト
    ''' </param>
    ''' <param name="e">
    ''' イベント引数
    ''' </param>
    ''' <remarks></remarks>
    Private Sub ctmPaste_Click(sender As Object, e As System.EventArgs) Handles ctmPaste.Click
        Me.btnPaste_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 検索選択時イベント
    ''' </summary>
    ''' <param name="sender">
    ''' イベント発生オブジェクト
    ''' </param>
    ''' <param name="e">
    ''' イベント引数
    ''' </param>
    ''' <remarks></remarks>
    Private Sub ctmSearch_Click(sender As Object, e As System.EventArgs) Handles ctmSearch.Click
        Me.btnFind_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns the UseReferLicence value shared by all selected entries, or an empty string if the
    ''' first is empty or any later one differs; "Level", "Level", "Group" gives "". Needs at least
    ''' one selected row, since SelectedObject(0) gives Nothing without one.
    ''' </summary>
    Private Function GetRefer() As String

        Dim intObject As Integer
        Dim strRefer1 As String = ""

        intObject = 0

        '先頭のreferを採用する
        Dim CurAbbr As CGroupAbbr = SelectedObject(intObject)
        strRefer1 = CurAbbr.ReferLicence.UseReferLicence

        ' An empty first value is returned at once, and GetReferPossibleLevel also returns empty
        ' for it.
        If strRefer1 = "" Then Return strRefer1

        For intObject = 1 To lstGroup.SelectedItems.Count - 1

            CurAbbr = SelectedObject(intObject)

            ' 異なるLevelを比較に使用した場合、そのレベルは使用できない設定に遷移させる
            If strRefer1 <> CurAbbr.ReferLicence.UseReferLicence Then
                ' 「All」、「Level」、「Group」とは異なる設定が採用された場合
                ' referLicence設定ボタン使用不可_「そのまま使用」の選択
                strRefer1 = ""
                Exit For
            End If
        Next

        Return strRefer1

    End Function

    ''' <summary>
    ''' Returns the level (for "Level") or the group number (for any other value) shared by all
    ''' selected entries, or an empty string if strTargetRefer is empty or any entry differs; levels
    ''' "2", "2", "3" give "".
    ''' </summary>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String

        Dim intObject As Integer
        Dim strReferPossibleLevel As String = ""

        If strTargetRefer = "" Then Return strReferPossibleLevel

        intObject = 0

        ' 先頭のreferを採用する
        Dim CurAbbr As CGroupAbbr = SelectedObject(intObject)

        If strTargetRefer = "Level" Then
            strReferPossibleLevel = CurAbbr.ReferLicence.ReferPossibleLevel
        Else
            strReferPossibleLevel = CurAbbr.ReferLicence.ReferGroupNo
        End If

        For intObject = 1 To lstGroup.SelectedItems.Count - 1

            CurAbbr = SelectedObject(intObject)

            If strTargetRefer = "Level" Then
                ' 異なるLevelを比較に使用した場合、そのレベルは使用できない設定に遷移させる
                If strReferPossibleLevel <> CurAbbr.ReferLicence.ReferPossibleLevel Then
                    ' そのレベルは使用できなく遷移する
                    strReferPossibleLevel = ""
                    Exit For
                End If
            Else
                ' 異なるGroupを比較に使用した場合、全レベルは使用できない設定に遷移させる
                If strReferPossibleLevel <> CurAbbr.ReferLicence.ReferGroupNo Then
                    ' 全レベルは使用できなく遷移する
                    strReferPossibleLevel = ""
                    Exit For
                End If
            End If
        Next

        Return strReferPossibleLevel

    End Function

    ''' <summary>
    ''' TSI短縮情報削除
    ''' </summary>
    ''' <param name="sTargetNo">対象となる短縮種別番号</param>
    ''' <returns>True:成功・False:失敗</returns>
    ''' <remarks></remarks>
    Private Function RemoveTsiGroupAbbr(ByVal sTargetNo As String) As Boolean

        ' Starts True and turns False only if an exception is raised inside the loops; the delete
        ' handler ignores the result.
        RemoveTsiGroupAbbr = True

        Try
            Dim nTsiCnt As Integer

            ' Every TSI row with destination "GroupAbbr" and a group number equal to sTargetNo is
            ' reset: destination "None", abbreviation, box and group numbers "1", and empty TSI
            ' info. Rows with another destination keep their numbers even if these match.
            For nTsiCnt = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                ' 同一の番号の場合
                ' かつ 登録先種別が短縮の場合
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).GroupAbbrNo.Equals(sTargetNo) AndAlso
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).Destination.Equals("GroupAbbr") Then

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(nTsiCnt).TsiInfo = ""
                End If
            Next

            ' The same reset is applied to the second TSI configuration's list, so neither list
            ' keeps a reference to the deleted entry's number.
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                ' 同一の番号の場合
                ' かつ 登録先種別が短縮の場合
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).GroupAbbrNo.Equals(sTargetNo) AndAlso
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination.Equals("GroupAbbr") Then

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).TsiInfo = ""
                End If
            Next

        Catch

            RemoveTsiGroupAbbr = False
        End Try

    End Function


#End Region

  End Class
End Namespace
