' Shows the device's group-abbreviation entries in a list view and lets the user edit them,
' bulk-edit their usage restriction, delete, copy and paste them, all in memory. Each list row's
' Tag holds its entry's collection index, which is the group number minus one. The shared field
' intObjectIndex acts as a cursor: helpers set it from a row or the selection before the GetObject
' property reads or replaces the entry at that index. Edits are compared with the parallel
' DeviceDataB02 collection to choose each entry's EditFlag. After each change the handlers redraw
' the affected rows, recount entries, recompute which commands are enabled and refresh the tree
' through m_ParameterInfo.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.MdiChild.AddressSetting
Partial Public Class MfpGroupSetting
    Inherits AbstractMfpView

#Region "コンストラクタ"

    ''' <summary>
    ''' Builds the view over the given management, device and parameter objects. InitializeComponent
    ''' must run before myInit, because myInit styles the controls and reads lblGroupItemCount's
    ''' designer text.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()

        Me.myInit()
    End Sub

#End Region 'コンストラクタ

#Region "変数定義"

    ''' <summary>
    ''' Number of empty slots in the whole group collection, filled by GetDataCount.
    ''' GetSelectedRowStatus compares the count of selected existing entries against it to decide
    ''' whether copying is allowed.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Number of registered entries, filled by GetDataCount. It is shown in the count label and
    ''' enables the find command only when above zero.
    ''' </summary>
    Private myEntryCount As Integer
    ''' <summary>
    ''' In-memory clipboard of copied entries. It is replaced with a new collection on every copy
    ''' and on form load, and it is read by paste and by the paste-enable checks.
    ''' </summary>
    Private myGroupAbbrCopyCollection As CGroupAbbrCollection
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Unit suffix for the count label, taken once from the label's designer text.
    ''' </summary>
    Private myItemUnit As String
    Private mySpltUnit As String
    ''' <summary>
    ''' Collection index shared between helpers. SelectedObject, DispListViewItem,
    ''' SearchPasteItemByList and GetSelectedRowStatus all overwrite it, and GetObject reads it, so
    ''' it must be set right before each GetObject access.
    ''' </summary>
    Private intObjectIndex As Integer

#End Region '変数定義

#Region "初期処理"

    ''' <summary>
    ''' 初期処理をする
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myGroupAbbrCopyCollection = New CGroupAbbrCollection
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        Library.CFormUtility.SetResourceContext(Me, EditContextMenu)

        '一覧の見出しを設定する。
        Me.InitListView()

        '一覧の件数の単位を設定する。
        Me.myItemUnit = New String(" "c, 1) + Me.lblGroupItemCount.Text
        ' Separator placed between the entry count and the total. myItemUnit above is read from
        ' the label before any count overwrites it, so myInit must run before the first
        ' DispEntryCount.
        Me.mySpltUnit = New String(" "c, 1) + "/" + New String(" "c, 1)

        ' The handlers are attached here, so that mouse, key and double-click events on the list
        ' all refresh the command state.
        AddHandler lstGroup.MouseUp, AddressOf lstGroup_MouseUp
        AddHandler lstGroup.KeyUp, AddressOf lstGroup_KeyUp
        AddHandler lstGroup.DoubleClick, AddressOf lstGroup_DoubleClick
    End Sub

#End Region '初期処理

#Region "一覧"

    ''' <summary>
    ''' グループ短縮一覧の設定をする。
    ''' </summary>
    Private Sub InitListView()
        Library.CFormUtility.SetListViewStyle(lstGroup, EditContextMenu, Me.ctlIconList.Items, True)
        ' Column headers come from GroupAbbrListColumn. The same collection decides which subitems
        ' DispListView and DispListViewItem fill, so the headers and the row contents stay aligned
        ' only while that collection is unchanged.
        Utility.CGroupAbbr.ResetListColumns(Me.m_ParameterInfo.GroupAbbrListColumn, Me.lstGroup)
    End Sub
#End Region '一覧

#Region "一覧項目"
    ''' <summary>
    ''' 一覧を表示するか調べる。
    ''' </summary>
    ''' <param name="objGroupAbbr">グループ短縮の情報</param>
    ''' <returns>True：表示する、False：表示しない。</returns>
    Private Function IsView(ByVal objGroupAbbr As CGroupAbbr) As Boolean
        ' Every entry is listed, empty or not, so list rows map one-to-one onto the collection in
        ' its order.
        Return True
    End Function

    ''' <summary>
    ''' 指定の項目のデータを返す
    ''' </summary>
    ''' <param name="objGroupAbbr">グループ短縮の情報</param>
    ''' <param name="intItemNo">項目番号。</param>
    ''' <returns>指定の項目のデータ</returns>
    Private Function GetItemData(ByVal objGroupAbbr As CGroupAbbr, ByVal intItemNo As Integer) As String
        ' Maps an item number to display text: 0 is the status from EditFlag, 1 the display
        ' number, 2 the name, 3 the member list, 4 the usage-count setting and 5 the search key.
        ' Any other number yields an empty string.
        Dim sRet As String = ""
        Select Case intItemNo
            Case 0      '状態
                sRet = Me.m_ParameterInfo.GetStatusMessage(objGroupAbbr.EditFlag)
            Case 1      '番号
                sRet = objGroupAbbr.DispGroupAbbrNo
            Case 2      '名称
                sRet = objGroupAbbr.Name
            Case 3      '登録所属メンバー
                Dim intMemberIndex As Integer
                sRet = ""
                ' Member numbers are left-padded to four digits and joined with ", ", so a list of
                ' "3" and "12" gives "0003, 0012". Longer numbers are not cut, and an empty list
                ' gives an empty string.
                If objGroupAbbr.AbbrNoList.Count > 0 Then
                    For intMemberIndex = 0 To objGroupAbbr.AbbrNoList.Count - 1
                        If sRet <> "" Then
                            sRet = sRet + ", "
                        End If
                        sRet = sRet + objGroupAbbr.AbbrNoList(intMemberIndex).PadLeft(4, "0"c)
                    Next
                End If
            Case 4      'ご利用カウント設定
                sRet = Me.m_ParameterInfo.GetWellUse(objGroupAbbr.IsWellUse)
            Case 5      '検索キー
                ' The search key is shown only for existing entries, so empty slots show a blank
                ' cell.
                If objGroupAbbr.IsExist Then
                    sRet = Me.m_ParameterInfo.GetSearchKey(objGroupAbbr.SearchKey)
                Else
                    sRet = ""
                End If
        End Select
        Return sRet
    End Function
#End Region '一覧項目

#Region "一覧表示"
    ''' <summary>
    ''' 一覧に情報を表示する。
    ''' </summary>
    Public Sub DispListView()
        ' Rebuilds all rows from the current collection. BeginUpdate and EndUpdate suppress
        ' repainting while the rows are added.
        Me.Cursor = Cursors.WaitCursor
        lstGroup.BeginUpdate()
        lstGroup.Items.Clear()
        ' Dropping the sorter keeps rows in collection order. The paste search and the empty-row
        ' count rely on this order when they walk list positions downward.
        lstGroup.ListViewItemSorter = Nothing

        Dim intItemIndex As Integer
        Dim objListViewItem As ListViewItem
        '設定値の行番号 
        For Each objGroupAbbr As CGroupAbbr In m_DeviceInfo.DeviceData.Address.GroupAbbrCollection
            If IsView(objGroupAbbr) Then
                ' Column 0 always shows the status text, and GroupAbbrListColumn item 0 is not
                ' consulted. Each later column adds a subitem only when it is visible.
                objListViewItem = lstGroup.Items.Add(Me.GetItemData(objGroupAbbr, 0), _
                                      Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objGroupAbbr))

                For intItemIndex = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
                    If (m_ParameterInfo.GroupAbbrListColumn.Item(intItemIndex).ColumnVisible) Then
                        objListViewItem.SubItems.Add(Me.GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn.Item(intItemIndex).ItemNo))
                    End If
                Next

                ' The Tag stores the entry's zero-based collection index, derived from its group
                ' number. Number "5" gives Tag 4, which GetObjectIndex later turns back into
                ' collection item 4. This holds only while the collection is ordered by group
                ' number starting at 1.
                objListViewItem.Tag = Convert.ToInt32(objGroupAbbr.GroupAbbrNo) - 1
            End If
        Next
        lstGroup.EndUpdate()
        ' Counts are refreshed before the button state because SetButtonsEnabled reads
        ' myEntryCount and myEmptyCount.
        Me.GetDataCount()
        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' 一覧に情報を再表示する。
    ''' </summary>
    Public Sub DispAbbrListViewItem(ByVal objListViewItem As ListViewItem)
        ' Redraws an existing row in place from the entry its Tag points to. Subitem positions are
        ' counted over visible columns only, matching how DispListView added them.
        intObjectIndex = Me.GetObjectIndex(objListViewItem)
        Dim objGroupAbbr As CGroupAbbr = Me.GetObject
        objListViewItem.ImageIndex = Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objGroupAbbr)

        Dim intItemIndex As Integer
        Dim intColumnIndex As Integer = 0
        objListViewItem.SubItems.Item(intColumnIndex).Text = Me.GetItemData(objGroupAbbr, 0)

        For intItemIndex = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If (m_ParameterInfo.GroupAbbrListColumn.Item(intItemIndex).ColumnVisible) Then
                intColumnIndex += 1
                objListViewItem.SubItems.Item(intColumnIndex).Text = Me.GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn.Item(intItemIndex).ItemNo)
            End If
        Next
    End Sub
#End Region '一覧表示

#Region "更新処理"

    ''' <summary>
    ''' グループ短縮を更新する。
    ''' </summary>
    ''' <value>グループ短縮</value>
    ''' <returns>グループ短縮</returns>
    Private Property GetObject() As CGroupAbbr
        Get
            ' Reads and writes the entry at intObjectIndex, so callers set the index first. The
            ' setter replaces the collection item itself, not its fields.
            Return m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(Me.intObjectIndex)
        End Get
        Set(ByVal Value As CGroupAbbr)
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(Me.intObjectIndex) = Value
        End Set
    End Property

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' The Tag was set in DispListView, so the result is a collection index, not a list
        ' position.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CGroupAbbr
        ' Returns Nothing and leaves intObjectIndex at -1 when nothing is selected. Otherwise
        ' intSelectedIndex must be below the selected count.
        Me.intObjectIndex = Me.SelectedObjectIndex(intSelectedIndex)
        If Me.intObjectIndex < 0 Then
            Return Nothing
        End If
        Return Me.GetObject
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If Me.lstGroup.SelectedItems.Count = 0 Then
            Return -1
        End If
        Return Me.GetObjectIndex(Me.lstGroup.SelectedItems(intSelectedIndex))
    End Function

#End Region '更新処理

#Region "イベント処理"

    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    'フォームロード処理
    Private Sub MfpGroupSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts with an empty clipboard each time the form loads, so paste stays disabled until
        ' something is copied.
        myGroupAbbrCopyCollection = New CGroupAbbrCollection
        '一覧の件数を取得する。
        GetDataCount()
        Me.DispListView()
    End Sub

    ''' <summary>
    ''' 一覧から検索をする
    ''' </summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the keyword search over lstGroup with the columns GetFindColumn picks for
        ' arguments 0 and 2. The last keyword is kept in m_ParameterInfo, so it reappears the next
        ' time the dialog opens.
        Dim FindKeyWord As New Common.FFindKeyWord(Me.m_ParameterInfo.MessageBoxTitle, Me.m_ParameterInfo.HelpFolderPath, _
                                                   Me.lstGroup, m_ParameterInfo.GetFindColumn(0, m_ParameterInfo.GroupAbbrListColumn), m_ParameterInfo.GetFindColumn(2, m_ParameterInfo.GroupAbbrListColumn), "")
        FindKeyWord.FindWord = m_ParameterInfo.FindKeyWord
        FindKeyWord.ShowDialog()
        m_ParameterInfo.FindKeyWord = FindKeyWord.FindWord
        FindKeyWord.Dispose()
        FindKeyWord = Nothing
        ' Command state is recomputed after the dialog closes, since it depends on the current
        ' selection.
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 登録前の宛先番号の情報を返す
    ''' </summary>
    '''<param name="intIndex">新規の場合：最大件数 / 更新の場合：更新番号</param>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CGroupAbbr

        ' Returns the baseline entry at the same index from DeviceDataB02. Edits are compared with
        ' it to decide the EditFlag.
        Return Me.m_DeviceInfo.DeviceDataB02.Address.GroupAbbrCollection.Item(intIndex)
    End Function

    ''' <summary>
    ''' 編集ボタンのクリックイベント
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Records the first selected entry's index, or -1 when nothing is selected, for the
        ' single-item path.
        intObjectIndex = Me.SelectedObjectIndex(0)

        ' One selected row opens the full editor on copies, so cancelling leaves the stored entry
        ' as it was. Several rows open only the usage-restriction dialog and apply its result to
        ' each row.
        If Me.lstGroup.SelectedItems.Count = 1 Then
            Dim FEdit As New Setting.Address.Group.FSingleEdit(Me.m_ParameterInfo, Me.m_DeviceInfo, False)
            FEdit.AbbrCollection = Me.m_DeviceInfo.DeviceData.Address.AbbrCollection.Copy
            FEdit.EditGroupAbbr = Me.GetObject.Copy
            FEdit.OriginalGroupAbbr = GetOriginalInfo(intObjectIndex).Copy
            If FEdit.ShowDialog = Windows.Forms.DialogResult.OK Then 'OK

                Dim editFlag As CEnumDefine.EEditFlag
                editFlag = GetOriginalInfo(intObjectIndex).EditFlag
                ' If the edited entry equals the baseline, the baseline's flag is restored.
                ' Otherwise an Exist entry becomes Modify and a None entry becomes Insert, and any
                ' other flag is left as the copy carried it. For example, an entry loaded as Exist
                ' and renamed becomes Modify, and renaming it back restores Exist.
                If FEdit.EditGroupAbbr.Equals(GetOriginalInfo(intObjectIndex)) Then
                    FEdit.EditGroupAbbr.EditFlag = editFlag
                Else
                    'この時点ではアドレス帳更新処理が行われていないため、
                    '状態の新規登録区分、更新区分の判定を行わない
                    Select Case editFlag
                        Case CEnumDefine.EEditFlag.Exist
                            FEdit.EditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Modify
                        Case CEnumDefine.EEditFlag.None
                            FEdit.EditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Insert
                    End Select
                End If

                ' Writes the edited copy back through GetObject. intObjectIndex still holds the
                ' index set at the start of the handler, because GetOriginalInfo does not touch
                ' it.
                Me.GetObject = FEdit.EditGroupAbbr
                Me.GetDataCount()
                Me.DispListViewItem(Me.lstGroup.SelectedItems(0))
            Else 'キャンセル
                ' On cancel, an entry that does not exist is reset by SetDefault(False).
                If Not Me.GetObject.IsExist Then
                    Me.GetObject.SetDefault(False)
                End If
            End If

            Me.SetButtonsEnabled()
            FEdit.Dispose()
            FEdit = Nothing
        Else
            Dim strRefer As String
            Dim intIndex As Integer
            Dim strReferPossibleLevel As String
            Dim editFlag As CEnumDefine.EEditFlag
            Dim objGroupAbbrS As CGroupAbbr
            Dim objGroupAbbrOrg As CGroupAbbr
            Dim intSelectedRow As Integer
            Dim FEdit As Setting.Address.UserControl.FSelectReferMulti = Nothing

            '利用制限の一致状態を判定
            strRefer = GetRefer()
            Dim intSelectedIndex(Me.lstGroup.SelectedItems.Count - 1) As Integer
            ' The common restriction kind is found first. GetReferPossibleLevel then returns the
            ' shared level or group number, or an empty string when the selection differs, and the
            ' dialog starts from those values.
            strReferPossibleLevel = GetReferPossibleLevel(strRefer)
            FEdit = New Setting.Address.UserControl.FSelectReferMulti(Me.m_DeviceInfo, strRefer, strReferPossibleLevel, m_ParameterInfo)
            FEdit.IsGroupEdit = True
            If FEdit.ShowDialog = Windows.Forms.DialogResult.OK Then 'OK
                For intIndex = 0 To Me.lstGroup.SelectedItems.Count - 1
                    'グループ短縮を更新する
                    objGroupAbbrS = Me.SelectedObject(intIndex)
                    ' SelectedObject returns the stored entry itself, so the changes below modify
                    ' it directly. The row's collection index is also kept for the baseline lookup
                    ' and the write-back.
                    intSelectedRow = Me.SelectedObjectIndex(intIndex)
                    objGroupAbbrOrg = Me.GetOriginalInfo(intSelectedRow).Copy

                    '利用制限
                    objGroupAbbrS.ReferLicence.UseReferLicence = FEdit.UseReferLicence
                    ' Only the value that matches the chosen kind is copied: a level for "Level"
                    ' and a group number for "Group". For any other kind, neither value is
                    ' changed.
                    If objGroupAbbrS.ReferLicence.UseReferLicence = "Level" Then
                        objGroupAbbrS.ReferLicence.ReferPossibleLevel = FEdit.ReferPossibleLevel
                    ElseIf objGroupAbbrS.ReferLicence.UseReferLicence = "Group" Then
                        objGroupAbbrS.ReferLicence.ReferGroupNo = FEdit.ReferGroupNo
                    End If

                    editFlag = objGroupAbbrOrg.EditFlag
                    ' The same flag rules as the single edit apply, comparing against a copy of
                    ' the baseline.
                    If objGroupAbbrS.Equals(objGroupAbbrOrg) Then
                        objGroupAbbrS.EditFlag = editFlag
                    Else
                        'この時点ではアドレス帳更新処理が行われていないため、
                        '状態の新規登録区分、更新区分の判定を行わない
                        Select Case editFlag
                            Case CEnumDefine.EEditFlag.Exist
                                objGroupAbbrS.EditFlag = CEnumDefine.EEditFlag.Modify
                            Case CEnumDefine.EEditFlag.None
                                objGroupAbbrS.EditFlag = CEnumDefine.EEditFlag.Insert
                        End Select
                    End If

                    ' Sets the cursor explicitly to this row's index before assigning through
                    ' GetObject.
                    intObjectIndex = intSelectedRow
                    Me.GetObject = objGroupAbbrS
                    Me.DispListViewItem(Me.lstGroup.SelectedItems(intIndex))
                Next intIndex
                Me.GetDataCount()
            End If

            Me.SetButtonsEnabled()
            FEdit.Dispose()
            FEdit = Nothing
        End If
        Me.lstGroup.Focus()
        ' Refreshes the device tree after either path, whether or not the dialog was confirmed.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' ボタンの状態を設定する。
    ''' </summary>
    Public Sub SetButtonsEnabled()
        ' The status values start at their defaults and are filled by GetSelectedRowStatus only
        ' when something is selected.
        Dim objDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False

        ' With one row selected, an existing entry can be edited, deleted and copied, but nothing
        ' can be pasted onto it; copy also needs enough empty slots overall. An empty slot can be
        ' edited and pasted into unless it is flagged Delete. With several rows, edit needs every
        ' selected entry to report IsEntry, delete needs at least one existing entry, and paste is
        ' always off.
        Select Case lstGroup.SelectedItems.Count
            Case 0
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)
                Me.SetEnabledCopyButton(False)
                Me.SetEnabledPasteButton(False)
            Case 1
                GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdited)
                If Me.SelectedObject(0).IsExist Then
                    Me.SetEnabledEditButton(True)
                    Me.SetEnabledDeleteButton(True)
                    ' Copy requires the selected existing entries to fit in the free slots. One
                    ' existing entry with zero empty slots leaves copy disabled.
                    Me.SetEnabledCopyButton(Me.IsExistRegistedData(objDataExist) And Me.IsEmptyPastedData(objDataEmptyAll))
                    Me.SetEnabledPasteButton(False)
                Else
                    If Me.SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.Delete Then
                        Me.SetEnabledEditButton(False)
                    Else
                        Me.SetEnabledEditButton(True)
                    End If
                    Me.SetEnabledDeleteButton(False)
                    Me.SetEnabledCopyButton(False)
                    If Me.SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.Delete Then
                        Me.SetEnabledPasteButton(False)
                    Else
                        Me.SetEnabledPasteButton(Me.IsExistCopyData(objDataEmptyUnder))
                    End If
                End If
            Case Else
                GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdited)
                Me.SetEnabledEditButton(bolAllEdited)
                Me.SetEnabledDeleteButton(Me.IsExistRegistedData(objDataExist))
                Me.SetEnabledCopyButton(Me.IsExistRegistedData(objDataExist) And Me.IsEmptyPastedData(objDataEmptyAll))
                Me.SetEnabledPasteButton(False)
        End Select

        ' Find is available only while at least one entry is registered.
        If Me.myEntryCount = 0 Then
            Me.SetEnabledFindButton(False)
        Else
            Me.SetEnabledFindButton(True)
        End If
    End Sub

    ''' <summary>
    ''' 選択状態を取得する。
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, _
                                    ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean)
        ' Fills four outputs from the current selection. It expects at least one selected row,
        ' because the second loop starts at SelectedIndices(0).
        Dim intIndex As Integer
        Dim intEditCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim myGroupAbbr As CGroupAbbr

        ' Counts IsEntry and IsExist separately. IsEntry drives the all-edited flag, and IsExist
        ' drives the copy and delete checks.
        For intIndex = 0 To Me.lstGroup.SelectedItems.Count - 1
            myGroupAbbr = Me.SelectedObject(intIndex)
            If myGroupAbbr.IsEntry Then
                intEditCount += 1
            End If
            If myGroupAbbr.IsExist Then
                intExistCount += 1
            End If
        Next intIndex

        '貼り付ける対象のデータがコピーより多いかを判定
        If intExistCount > Me.myEmptyCount Then
            ' Three selected existing entries with only two empty slots in the collection give
            ' LimitOver, which disables copy.
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' True only when every selected row reports IsEntry.
        If intEditCount = Me.lstGroup.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        '===================================================================================
        'アドレス帳は更新されているがＤＢ全コピーが行われていないため、コピーされていない情報で判定する
        '===================================================================================
        For intIndex = Me.lstGroup.SelectedIndices(0) To Me.lstGroup.Items.Count - 1
            ' Counts non-existing rows from the first selected list position to the end of the
            ' list, which is the range paste will fill. This loop moves intObjectIndex.
            Me.intObjectIndex = Me.GetObjectIndex(Me.lstGroup.Items(intIndex))
            If Not GetObject.IsExist Then
                intEmptyCount += 1
            End If
        Next

        '貼り付ける対象の空きがコピー件数より少なければ貼り付け可能
        If Me.myGroupAbbrCopyCollection.Count > intEmptyCount Then
            ' Paste is blocked when the clipboard holds more entries than those empty rows. Four
            ' copied entries with three empty rows below give LimitOver.
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

    End Sub

    ''' <summary>
    ''' 登録されているデータがあるか返す。
    ''' </summary>
    ''' <param name="objDataExist">登録されているデータ</param>
    ''' <returns>True：登録されているデータがある場合、False：登録されているデータがない場合</returns>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        If objDataExist <> CParameterInfo.DataExistStatus.ExistEntryData Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 貼り付ける対象のデータが空いているか返す
    ''' </summary>
    ''' <param name="objDataEmpty">貼り付けるデータの空きの状態</param>
    ''' <returns>True：空いている、False：空いていない。</returns>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' コピーされたデータがあり、空きがあるかを返す
    ''' </summary>
    ''' <param name="objDataEmpty">貼り付けるデータの空きの状態</param>
    ''' <returns>True：貼り付け可能 / False：貼り付け不可</returns>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' Paste needs a non-empty clipboard as well as enough empty rows.
        If Me.myGroupAbbrCopyCollection.Count = 0 Then
            Return False
        End If

        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 編集ボタンの利用可を設定する。
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Each enable setter keeps the button, the context-menu item and the main view's menu item
        ' in the same state.
        btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' 削除ボタンの利用可を設定する。
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        Me.ctmRemove.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' コピーボタンの利用可を設定する。
    ''' </summary>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        btnCopy_Acs.Enabled = bEnabled
        Me.ctmCopy.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' 貼り付けボタンの利用可を設定する。
    ''' </summary>
    Private Sub SetEnabledPasteButton(ByVal blnEnabled As Boolean)
        btnPaste_Acs.Enabled = blnEnabled
        Me.ctmPaste.Enabled = blnEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' 検索ボタンの利用可を設定する。
    ''' </summary>
    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
        btnFind_AcsD.Enabled = bEnabled
        Me.ctmSearch.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' 削除ボタンのクリックイベント
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intIndex As Integer
        Dim objGroupAbbrS As CGroupAbbr
        Dim bExist As Boolean

        ' After the first confirmation, the handler records which links the selected entries have,
        ' so that a second confirmation can list them.
        If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            Dim strLinkMessage As String = Library.CResource.GetResource("Message_LinkedAbbr", "", "") + Environment.NewLine
            Dim bIsTsiLink As Boolean = False
            Dim bIsTsiLink2 As Boolean = False
            Dim bIsFaxForwarding As Boolean = False

            'TSI宛先が利用されている場合
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") OrElse _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON")) Then

                ' With TSI enabled in either configuration, a linked entry adds a TSI line to the
                ' warning. Otherwise a link only sets bIsTsiLink2, which shows no warning but
                ' still clears TSI references below. Each scan stops at the first linked entry.
                For intIndex = 0 To lstGroup.SelectedItems.Count - 1
                    If Utility.CGroupAbbr.IsLinkToTsi(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, Me.SelectedObject(intIndex), False) Then
                        strLinkMessage += Environment.NewLine + Library.CResource.GetResource("LinkAbbrTsi", "", "")
                        bIsTsiLink = True
                    End If
                    If bIsTsiLink Then
                        Exit For
                    End If
                Next
            Else
                For intIndex = 0 To lstGroup.SelectedItems.Count - 1
                    If Utility.CGroupAbbr.IsLinkToTsi(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, Me.SelectedObject(intIndex), False) Then
                        bIsTsiLink2 = True
                    End If
                    If bIsTsiLink2 Then
                        Exit For
                    End If
                Next
            End If
            '転送設定で利用されている宛先が有る場合
            For intIndex = 0 To lstGroup.SelectedItems.Count - 1
                ' An entry used by fax forwarding adds a forwarding line to the warning.
                If Utility.CGroupAbbr.IsLinkToFaxForwarding(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding, Me.SelectedObject(intIndex), False) Then
                    strLinkMessage += Environment.NewLine + Library.CResource.GetResource("LinkAbbrForwarding", "", "")
                    bIsFaxForwarding = True
                End If
                If bIsFaxForwarding Then
                    Exit For
                End If
            Next
            bExist = False
            For intIndex = 0 To Me.lstGroup.SelectedItems.Count - 1
                objGroupAbbrS = Me.SelectedObject(intIndex)
                'プログラムキーで利用されているか調べる
                bExist = Utility.CProgramKey.IsFoundLinkGroupAbbrData(Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, objGroupAbbrS.GroupAbbrNo)
                ' An entry referenced by a program key adds the program-key line.
                If bExist Then
                    strLinkMessage += Environment.NewLine + Library.CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                    Exit For
                End If
            Next

            ' Answering No to this second prompt returns before any change, which also skips the
            ' recount and refresh at the end of the handler.
            If bExist Or bIsTsiLink Or bIsFaxForwarding Then
                strLinkMessage += Environment.NewLine + Library.CResource.GetResource("Message_DoDeleteGroup", "", "")
                If myMessageBox.ShowYesNoMsgNatural(strLinkMessage) = Windows.Forms.DialogResult.No Then
                    Return
                End If
            End If

            For intIndex = 0 To Me.lstGroup.SelectedItems.Count - 1
                'グループ短縮を更新する
                objGroupAbbrS = Me.SelectedObject(intIndex)
                ' Flag transitions are as follows: Modify or Exist becomes Delete, while Insert,
                ' Update and Delete_Modify become None. Any other flag is unchanged.
                Select Case objGroupAbbrS.EditFlag
                    Case CEnumDefine.EEditFlag.Modify, CEnumDefine.EEditFlag.Exist
                        objGroupAbbrS.EditFlag = CEnumDefine.EEditFlag.Delete
                    Case CEnumDefine.EEditFlag.Insert
                        objGroupAbbrS.EditFlag = CEnumDefine.EEditFlag.None
                    Case CEnumDefine.EEditFlag.Update, CEnumDefine.EEditFlag.Delete_Modify
                        objGroupAbbrS.EditFlag = CEnumDefine.EEditFlag.None
                End Select

                ' The entry's content is reset, and program-key references to its number are
                ' removed.
                objGroupAbbrS.SetDefault(False)
                'プログラムキーを削除する
                Utility.CProgramKey.RemoveGroupAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, objGroupAbbrS.GroupAbbrNo)

                ' Forwarding is cleared only when a forwarding link was found and its target is
                ' this entry's number. In that case the target is emptied and the condition
                ' becomes "None".
                If (bIsFaxForwarding AndAlso objGroupAbbrS.GroupAbbrNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo) Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = ""
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition = "None"
                End If

                ' TSI destinations pointing at this number are reset, whichever TSI branch found
                ' the link.
                If bIsTsiLink Or bIsTsiLink2 Then
                    '-----------------------
                    'TSI宛先”番号プログラム”
                    RemoveTsiGroupAbbr(objGroupAbbrS.GroupAbbrNo)
                End If
                Me.DispListViewItem(Me.lstGroup.SelectedItems(intIndex))
            Next
        End If
        ' These lines run after the first prompt whether it was answered Yes or No.
        Me.GetDataCount()
        Me.SetButtonsEnabled()
        m_ParameterInfo.UpdateListViewByDeleteGroupAbbr()   ' mfpProgramKeySetting,mfpAbbrGroupSetting.lstAbbr用
        Me.lstGroup.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' GetRefer　選択価選択データが管理者レベルまでの制限である場合
    ''' ReferPossibleLevelの値を返す
    ''' </summary>
    ''' <param name="strTargetRefer"></param>
    ''' <returns></returns>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String
        ' Returns the level (for kind "Level") or the group number (for any other non-empty kind)
        ' shared by every selected entry. It returns an empty string when the kind is empty or any
        ' entry differs, so levels "2", "2", "3" give an empty string.
        Dim intIndex As Integer
        Dim objGroupAbbr As CGroupAbbr
        Dim strLevel As String = ""

        If strTargetRefer = "" Then
            Return strLevel
        End If
        intIndex = 0
        objGroupAbbr = Me.SelectedObject(intIndex)
        If strTargetRefer = "Level" Then
            strLevel = objGroupAbbr.ReferLicence.ReferPossibleLevel
        Else
            strLevel = objGroupAbbr.ReferLicence.ReferGroupNo
        End If

        For intIndex = 1 To Me.lstGroup.SelectedItems.Count - 1
            objGroupAbbr = Me.SelectedObject(intIndex)
            If strTargetRefer = "Level" Then
                If strLevel <> objGroupAbbr.ReferLicence.ReferPossibleLevel Then
                    strLevel = ""
                    Exit For
                End If
            Else
                If strLevel <> objGroupAbbr.ReferLicence.ReferGroupNo Then
                    strLevel = ""
                    Exit For
                End If
            End If
        Next intIndex

        Return strLevel
    End Function

    ''' <summary>
    ''' GetRefer 選択されたデータの利用制限一致状態を返す
    ''' </summary>
    ''' <returns></returns>
    Private Function GetRefer() As String
        ' Returns the UseReferLicence value common to all selected entries, or an empty string
        ' when the first is empty or any entry differs. It expects at least one selected row.
        Dim intIndex As Integer
        Dim objGroupAbbr As CGroupAbbr
        Dim strReferLicence As String = ""

        intIndex = 0
        objGroupAbbr = Me.SelectedObject(intIndex)
        strReferLicence = objGroupAbbr.ReferLicence.UseReferLicence
        If strReferLicence = "" Then
            Return strReferLicence
        End If

        For intIndex = 1 To Me.lstGroup.SelectedItems.Count - 1
            objGroupAbbr = Me.SelectedObject(intIndex)
            If strReferLicence <> objGroupAbbr.ReferLicence.UseReferLicence Then
                strReferLicence = ""
                Exit For
            End If
        Next intIndex

        Return strReferLicence
    End Function

    ''' <summary>
    ''' TSI宛先”グループ短縮番号”削除処理
    ''' </summary>
    ''' <param name="sTargetNo"></param>
    ''' <returns></returns>
    Private Function RemoveTsiGroupAbbr(ByVal sTargetNo As String) As Boolean
        ' Scans both TSI lists. Entries whose destination is "GroupAbbr" and whose group number
        ' matches are reset to destination "None", with their number fields set to "1" and their
        ' TSI info cleared. Returns False if an exception occurs, possibly after some entries were
        ' already reset.
        Dim bRet As Boolean = True
        Dim i As Integer

        Try
            'TSI宛先
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).GroupAbbrNo.Equals(sTargetNo) AndAlso _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination.Equals("GroupAbbr")) Then

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).TsiInfo = ""
                End If
            Next
            For i = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).GroupAbbrNo.Equals(sTargetNo) AndAlso _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination.Equals("GroupAbbr")) Then

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).TsiInfo = ""
                End If
            Next
        Catch
            bRet = False
        End Try

        Return bRet

    End Function

    ''' <summary>
    ''' 一覧に項目をダブルクリックイベント 
    ''' </summary>
    Private Sub lstGroup_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Double-clicking goes through the edit button, so it has an effect only when that button
        ' is enabled.
        Me.btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' コピーボタンのクリックイベント
    ''' </summary>
    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intIndex As Integer
        Dim objGroupAbbr As CGroupAbbr
        ' Each copy replaces the clipboard with copies of the selected entries. Only entries
        ' reporting IsEntry are kept, so copying only empty slots leaves the clipboard empty and
        ' paste disabled.
        myGroupAbbrCopyCollection = New CGroupAbbrCollection
        For intIndex = 0 To Me.lstGroup.SelectedItems.Count - 1
            objGroupAbbr = Me.SelectedObject(intIndex).Copy
            ' A group restriction number of "0" is stored as "1" in the copy; the listed entry
            ' itself is unchanged.
            If objGroupAbbr.ReferLicence.ReferGroupNo = "0" Then
                objGroupAbbr.ReferLicence.ReferGroupNo = "1"
            End If

            If objGroupAbbr.IsEntry Then
                Me.myGroupAbbrCopyCollection.Add(objGroupAbbr)
            End If
        Next intIndex
    End Sub

    ''' <summary>
    ''' 貼り付けボタンのクリックイベント
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intIndexC As Integer
        Dim intIndexS As Integer
        Dim intObjIndex As Integer
        Dim intFirstListIndex As Integer
        Dim strGroupAbbrNo As String

        If myGroupAbbrCopyCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        ' Paste starts at the first selected list position and puts each copied entry into the
        ' next row that is not IsEntry, moving past that row each time. With two copies, row 5
        ' selected, rows 5 and 7 free and row 6 used, the copies land in rows 5 and 7. Paste stops
        ' early when no free row remains.
        intFirstListIndex = Me.lstGroup.SelectedIndices(0)
        For intIndexC = 0 To Me.myGroupAbbrCopyCollection.Count - 1
            intIndexS = SearchPasteItemByList(intFirstListIndex)
            If intIndexS < 0 Then
                Exit For
            End If
            intObjIndex = Me.GetObjectIndex(Me.lstGroup.Items(intIndexS))
            ' The target slot keeps its own group number, and the pasted entry is flagged Insert.
            strGroupAbbrNo = m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(intObjIndex).GroupAbbrNo
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(intObjIndex) = Me.myGroupAbbrCopyCollection.Item(intIndexC).Copy
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(intObjIndex).EditFlag = CEnumDefine.EEditFlag.Insert
            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection(intObjIndex).GroupAbbrNo = strGroupAbbrNo
            Me.DispListViewItem(Me.lstGroup.Items(intIndexS))
            intFirstListIndex = intIndexS + 1
        Next intIndexC
        Me.GetDataCount()
        Me.SetButtonsEnabled()
        Me.lstGroup.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' 一覧に情報を再表示する。
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Used by edit, delete, paste and ReDispListView to redraw one row. The row must already
        ' have one subitem per visible column, which DispListView provides.
        Me.intObjectIndex = Me.GetObjectIndex(objListViewItem)
        Dim objGroupAbbr As CGroupAbbr = Me.GetObject
        objListViewItem.ImageIndex = Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objGroupAbbr)

        Dim intItemIndex As Integer
        Dim intColumnIndex As Integer = 0
        objListViewItem.SubItems.Item(intColumnIndex).Text = Me.GetItemData(objGroupAbbr, 0)

        For intItemIndex = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If (m_ParameterInfo.GroupAbbrListColumn.Item(intItemIndex).ColumnVisible) Then
                intColumnIndex += 1
                objListViewItem.SubItems.Item(intColumnIndex).Text = Me.GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn.Item(intItemIndex).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Redraws every row's texts and icon in place without rebuilding the list, so the selection
    ''' and order are kept.
    ''' </summary>
    Public Sub ReDispListView()
        Dim intIndex As Integer
        If Me.lstGroup.Items.Count > 0 Then
            For intIndex = 0 To Me.lstGroup.Items.Count - 1
                Me.DispListViewItem(Me.lstGroup.Items(intIndex))
            Next intIndex
        End If
    End Sub

    ''' <summary>
    ''' 一覧から空きのリスト位置を返す
    ''' </summary>
    ''' <param name="intFirstListIndex">開始位置</param>
    ''' <returns>Integer:空きのある一覧の位置</returns>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        Dim intPastePosition As Integer = -1
        ' Returns the first list position at or after intFirstListIndex whose entry is not
        ' IsEntry. It returns -1 when the start is past the end or no such row exists.
        If intFirstListIndex <= Me.lstGroup.Items.Count - 1 Then
            For intIndexS As Integer = intFirstListIndex To Me.lstGroup.Items.Count - 1
                Me.intObjectIndex = Me.GetObjectIndex(Me.lstGroup.Items(intIndexS))
                If Not Me.GetObject.IsEntry Then
                    intPastePosition = intIndexS
                    Exit For
                End If
            Next
        End If
        Return intPastePosition
    End Function

    Private Sub lstGroup_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstGroup_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Me.SetButtonsEnabled()
    End Sub
    ''' <summary>
    ''' データ件数の取得
    ''' </summary>
    Public Sub GetDataCount()
        Dim intDummy As Integer = 0
        ' Utility.CGroupAbbr.DataCount fills the entry and empty counts for the whole collection;
        ' its third output is discarded.
        Utility.CGroupAbbr.DataCount(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, Me.myEntryCount, Me.myEmptyCount, intDummy)
        Me.DispEntryCount(Me.myEntryCount)
    End Sub

    Private Sub DispEntryCount(ByVal intEntryCount As Integer)
        ' Shows the entry count over the total number of slots. With 3 entries in a collection of
        ' 100, the label reads "3 / 100", followed by a space and the unit text.
        Me.lblGroupItemCount.Text = intEntryCount.ToString + Me.mySpltUnit + Convert.ToString(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Count) + Me.myItemUnit
    End Sub

    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The context-menu items go through the buttons' click handlers, so both paths share one
        ' implementation.
        btnCopy_Acs.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnPaste_Acs.PerformClick()
    End Sub

    Private Sub ctmSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnFind_AcsD.PerformClick()
    End Sub
#End Region 'イベント処理

End Class
End Namespace
