' An MDI child form that shows the program keys of a device's address data in a ListView, filtered
' by send mode, and lets the user edit, delete, copy, paste and search them. Each row's Tag holds
' an index into m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, so the collection, not the
' ListView, holds the data, and every display refresh reads from it. Most lookups go through the
' shared field intObjectIndex: SelectedObject, DispListViewItem, GetSelectedRowStatus and
' SearchPasteItemByList set it, and GetObject then reads or replaces the key at that index. Each
' change sets the key's EditFlag by comparing it with a baseline built from DeviceDataB02, redraws
' the affected row, recounts entries with GetDataCount and re-evaluates the buttons with
' SetButtonsEnabled. Copy fills a private buffer, and Paste writes that buffer into non-entry rows
' from the first selected row downward.
Option Strict Off
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.ProgramKey
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.Group

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' The ListView is only a view over ProgramKeyCollection; rows are never the source of data, so
''' after any change to a key the matching row must be redrawn through DispListViewItem or the whole
''' list through DispListView.
''' </summary>
Public Class MfpProgramKeySetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

#Region "メンバー変数"
    '処理用変数
    Private myProgramKeyCopyCollection As DataObjectV719.Device.Address.CProgramKeyCollection
    ''' <summary>
    ''' Created with the title from m_ParameterInfo. It is used for the delete confirmation and for
    ''' the paste warning and error messages.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Bound to clbSendModeFilter. IsView asks it whether a send mode is currently checked, and the
    ''' ItemCheck handler feeds check changes into it.
    ''' </summary>
    Private myFilter As GUI.Common.CFilter

    ''' <summary>
    ''' Label suffix built in myInit from the label's design-time text plus one leading space. It is
    ''' read before DispEntryCount first overwrites lblProgramItemCount.Text, so it must stay before
    ''' any count display in myInit.
    ''' </summary>
    Private myItemUnit As String
    ''' <summary>
    ''' Separator " / " placed between the entry count and the total key count in the count label.
    ''' </summary>
    Private mySpltUnit As String

    ''' <summary>
    ''' Empty-slot count filled by DataCount in GetDataCount. GetSelectedRowStatus compares the
    ''' number of selected existing keys with it to decide whether copying would exceed the free
    ''' space.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Entry count filled by DataCount. It is shown in the count label, and a value of zero
    ''' disables Find in SetButtonsEnabled.
    ''' </summary>
    Private myEntryCount As Integer
    ''' <summary>
    ''' Send mode list passed to CreateSendModeList and then to the filter. IsView uses its last
    ''' element to decide whether non-entry rows are shown.
    ''' </summary>
    Private mySendModeList() As String

    '作業用変数
    Private intObjectIndex As Integer
#End Region

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The base constructor runs first because myInit reads m_ParameterInfo and m_DeviceInfo.
    ''' myInit runs after InitializeComponent because it reads label text and attaches handlers to
    ''' the controls that InitializeComponent creates.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As v4.DataObjectV719.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)

        ' The device management info, device and parameter objects are handed to AbstractMfpView.
        ' This class reads them back as m_DeviceInfo and m_ParameterInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call myInit()

    End Sub

#End Region

#Region "初期処理"
    ''' <summary>
    ''' The order matters here: the send mode list is built before the filter is initialized with
    ''' it, the unit strings are taken before any count is shown, and the handlers come last.
    ''' Because the ItemCheck handler is attached only after myFilter.Initialize, any check changes
    ''' made during initialization do not yet trigger a list reload.
    ''' </summary>
    Private Sub myInit()

        'テーブル、コレクション初期化
        myProgramKeyCopyCollection = New v4.DataObjectV719.Device.Address.CProgramKeyCollection

        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' The filter wraps the send-mode CheckedListBox. Its items come from Initialize, called
        ' further down, once mySendModeList has been built.
        myFilter = New GUI.Common.CFilter(clbSendModeFilter, m_ParameterInfo)

        'コントロール文字列設定
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        Library.CFormUtility.SetResourceContext(Me, Me.EditContextMenu)

        'SendModeリストの更新
        Utility.CProgramKey.CreateSendModeList(mySendModeList, m_ParameterInfo, "", m_DeviceInfo)

        'リストビューの初期化
        InitListView()

        'フィルタの初期化
        Me.myFilter.Initialize(mySendModeList, CParameterInfo.AbbrType.ProgramKey)

        'Entry数件数表示初期化
        myItemUnit = New String(" "c, 1) + Me.lblProgramItemCount.Text
        mySpltUnit = New String(" "c, 1) + "/" + New String(" "c, 1)

        ' These handlers are attached here rather than with Handles clauses. Key and mouse release
        ' refresh the buttons, a double-click goes through the Edit button, and a filter check
        ' change rebuilds the list.
        AddHandler Me.clbSendModeFilter.ItemCheck, AddressOf Me.clbSendModeFilter_ItemCheck
        AddHandler Me.lstProgramKey.MouseUp, AddressOf Me.lstProgramKey_MouseUp
        AddHandler Me.lstProgramKey.KeyUp, AddressOf Me.lstProgramKey_KeyUp
        AddHandler Me.lstProgramKey.DoubleClick, AddressOf Me.lstProgramKey_DoubleClick

    End Sub
#End Region

#Region "リストビュー関連"

    ''' <summary>リストビューの初期化</summary>
    Private Sub InitListView()

        'リストビュースタイルの設定
        Call Library.CFormUtility.SetListViewStyle(Me.lstProgramKey, _
                                Me.EditContextMenu, Me.ctlIconList.Items, True)

        'リストビュー項目設定
        Call Utility.CProgramKey.ResetListColumns(m_ParameterInfo.ProgramKeyListColumn, Me.lstProgramKey)

    End Sub

    ''' <summary>SendMode毎のProgramKey表示判定</summary>
    Private Function IsView(ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey) As Boolean

        ' Entry keys are shown or hidden by the filter state of their own send mode.
        If objProgramKey.IsEntry = True Then
            Return myFilter.IsCheckSendMode(objProgramKey.SendConfiguration.AddressInfo.SendMode)
        Else
            ' Non-entry keys are judged by the filter state of the last element of mySendModeList
            ' instead of their own send mode. For example, with a list {A, B, C}, unregistered
            ' keys stay visible only while C is checked.
            Return myFilter.IsCheckSendMode(mySendModeList(mySendModeList.GetUpperBound(0)))
        End If

    End Function

    ''' <summary>リストビューの列に対応する値を取得する</summary>
    Private Function GetItemData(ByVal objProgramKey As DataObjectV719.Device.Address.CProgramKey, _
                                 ByVal intItemNo As Integer, _
                                 ByVal objAbbrCollection As DataObjectV719.Device.Address.CAbbrCollection, _
                                 ByVal objGroupAbbrCollection As DataObjectV719.Device.Address.CGroupAbbrCollection) As String

        ' intItemNo is a column definition's ItemNo, not a ListView column position. This lets the
        ' column set be reordered or hidden while the cell content stays tied to the item kind.
        Select Case intItemNo
            Case 0  '状態
                ' The status text comes from the key's EditFlag, so it changes after edit, delete
                ' and paste once the row is redrawn.
                Return m_ParameterInfo.GetStatusMessage(objProgramKey.EditFlag)
            Case 1  '短縮No.
                Return objProgramKey.DispKeyNo()
            Case 2  '名称
                Return objProgramKey.Name
            Case 3  '送信方法
                ' The send mode name also depends on whether the key is an entry, so the same
                ' SendMode can show different text for entry and non-entry keys.
                Return m_ParameterInfo.GetSendModeNameProgramKey(objProgramKey.SendConfiguration.AddressInfo.SendMode, _
                                                                 objProgramKey.IsEntry())
            Case 4  '宛先
                ' The destination text is resolved against the abbreviation and group abbreviation
                ' collections passed in by the caller. Both list routines pass those of the
                ' current device.
                Return m_ParameterInfo.GetAddressPhone(objProgramKey.SendConfiguration.AddressInfo, _
                                                       objAbbrCollection, _
                                                       objGroupAbbrCollection)
            Case Else
                ' An unknown item number gives an empty cell instead of an error, so an extra
                ' column definition shows blank text.
                Return ""
        End Select

    End Function

    ''' <summary>リストビューにデータを表示する</summary>
    Public Sub DispListView()

        Dim intIndex As Integer
        Dim objListItem As ListViewItem
        Dim objProgramKey As DataObjectV719.Device.Address.CProgramKey
        Dim intColIndex As Integer

        ' The wait cursor and BeginUpdate cover the whole rebuild so that the list does not
        ' repaint once per added row. EndUpdate and the default cursor are restored at the end.
        Me.Cursor = Cursors.WaitCursor
        Me.lstProgramKey.BeginUpdate()
        ' Clearing the list and then removing the sorter, just below, makes rows appear in
        ' collection order as they are added, instead of being re-sorted while the rows are
        ' inserted.
        Me.lstProgramKey.Items.Clear()

        'リストビュー項目のソート設定削除
        Me.lstProgramKey.ListViewItemSorter = Nothing

        ' Only keys that pass IsView get a row, so list positions and collection positions differ.
        ' Each row's Tag is set to KeyNo minus one, for example KeyNo "5" gives Tag 4.
        ' GetObjectIndex uses this value as the collection index, so key n must sit at collection
        ' position n-1.
        For Each objProgramKey In m_DeviceInfo.DeviceData.Address.ProgramKeyCollection
            'Sendmode毎に表示の可否を判定して表示する
            If IsView(objProgramKey) = True Then

                'リストビュー行追加
                objListItem = Me.lstProgramKey.Items.Add(GetItemData(objProgramKey, 0, _
                                                                              m_DeviceInfo.DeviceData.Address.AbbrCollection, _
                                                                              m_DeviceInfo.DeviceData.Address.GroupAbbrCollection), _
                                                         UCtlIconListAddress.GetImageIndex(objProgramKey))

                'リストビューに表示対象列を表示
                For intColIndex = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1

                    ' The first cell always shows item 0 (status), and columns from definition
                    ' index 1 on are added only when visible. This packs the subitems with no
                    ' gaps, and DispListViewItem must apply the same skip rule to address the same
                    ' subitems.
                    If m_ParameterInfo.ProgramKeyListColumn(intColIndex).ColumnVisible = True Then
                        objListItem.SubItems.Add(GetItemData(objProgramKey, _
                                                             m_ParameterInfo.ProgramKeyListColumn(intColIndex).ItemNo, _
                                                             m_DeviceInfo.DeviceData.Address.AbbrCollection, _
                                                             m_DeviceInfo.DeviceData.Address.GroupAbbrCollection))
                    End If

                Next

                'ObjectのIndexを隠し項目から参照できるようにする
                objListItem.Tag = Convert.ToInt32(objProgramKey.KeyNo) - 1

            End If
        Next

        ' EndUpdate is called before the buttons and counts are refreshed, so the controls are
        ' re-evaluated against the finished list.
        Me.lstProgramKey.EndUpdate()

        'リストビューのボタン制御
        Call SetButtonsEnabled()

        ' This refreshes myEntryCount, myEmptyCount and the count label from the collection.
        Call GetDataCount()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>リストビューの行を更新する</summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim intColIndex As Integer
        Dim intSubItemIndex As Integer
        Dim objProgramKey As DataObjectV719.Device.Address.CProgramKey

        ' The row's Tag becomes the shared intObjectIndex, so the GetObject read on the next line
        ' returns this row's key.
        intObjectIndex = GetObjectIndex(objListViewItem)
        objProgramKey = GetObject

        'リストビュー変更後データ表示
        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objProgramKey)

        'リストビューに表示対象列を表示
        'リストビューの挿入位置を定義
        intSubItemIndex = 0
        ' Subitem 0 is the item's own text, which always holds item 0 (status), matching how
        ' DispListView created the row.
        objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objProgramKey, 0, _
                                                                      m_DeviceInfo.DeviceData.Address.AbbrCollection, _
                                                                      m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)

        For intColIndex = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1

            ' Only visible columns advance intSubItemIndex. For example, with column definitions 1
            ' and 3 visible and 2 hidden, items for definitions 1 and 3 go to subitems 1 and 2.
            If m_ParameterInfo.ProgramKeyListColumn(intColIndex).ColumnVisible = True Then
                '次のListViewSubItem
                intSubItemIndex += 1

                objListViewItem.SubItems(intSubItemIndex).Text = _
                GetItemData(objProgramKey, m_ParameterInfo.ProgramKeyListColumn(intColIndex).ItemNo, _
                            m_DeviceInfo.DeviceData.Address.AbbrCollection, _
                            m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
            End If

        Next

    End Sub

    ''リストビュー再描画処理(ソートした場合の)
    Public Sub ReDispListView()

        ' Redraws every row in place from the collection without clearing the list, so the current
        ' row order is kept.
        Dim intRow As Integer

        If lstProgramKey.Items.Count > 0 Then

            For intRow = 0 To lstProgramKey.Items.Count - 1

                Call DispListViewItem(lstProgramKey.Items(intRow))

            Next

        End If

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' フォームサイズ変更イベント
    ''' </summary>
    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    Private Sub MfpProgramKeySetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'テーブル、コレクション初期化
        myProgramKeyCopyCollection = New v4.DataObjectV719.Device.Address.CProgramKeyCollection

        'データ件数取得
        Call Me.GetDataCount()

        'リストビューにデータを表示する
        Call Me.DispListView()
    End Sub

#End Region

#Region "ボタン制御"

    ''' <summary><para>ボタンを制御する</para></summary>
    Public Sub SetButtonsEnabled()

        ' These defaults hold only for the no-selection case. The other cases overwrite them
        ' through GetSelectedRowStatus's ByRef parameters.
        Dim objDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolEnableEdit As Boolean = False

        'ListBoxの選択状況に応じてボタンのEnable設定をする
        Select Case Me.lstProgramKey.SelectedItems.Count
            ' With nothing selected, Edit, Delete, Copy and Paste are all off. Find is still
            ' decided below from the entry count.
            Case 0
                Call SetEnabledEditButton(False)
                Call SetEnabledDeleteButton(False)
                Call SetEnabledCopyButton(False)
                Call SetEnabledPasteButton(False)
            ' Single selection: Edit, Delete, Copy and Paste are decided from the one selected key
            ' and the status gathered over it.
            Case 1
                Call GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdited, bolEnableEdit)

                ' SelectedObject also moves intObjectIndex to this key.
                Dim objProgramKey As DataObjectV719.Device.Address.CProgramKey = SelectedObject(0)

                ' A key already marked for deletion cannot be edited. Any other key is editable
                ' only when its send mode is enabled for the device (bolEnableEdit).
                If Me.SelectedObject(0).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagDelete Then
                    Call SetEnabledEditButton(False)
                Else
                    Call SetEnabledEditButton(bolEnableEdit)
                End If

                ' For an existing key, Delete is on and Paste is off. Copy is on only if the key
                ' is an entry and the number of selected existing keys does not exceed the
                ' empty-slot count.
                If objProgramKey.IsExist = True Then
                    Call SetEnabledDeleteButton(True)
                    ' With one existing selected key and myEmptyCount of 0, objDataEmptyAll is
                    ' LimitOver (1 > 0), so Copy stays off.
                    Call SetEnabledCopyButton(bolAllEdited And IsEmptyPastedData(objDataEmptyAll))
                    Call SetEnabledPasteButton(False)
                Else
                    ' For a key that does not exist, Delete and Copy are off. Paste depends on the
                    ' key's delete flag and on whether the copy buffer fits.
                    Call SetEnabledDeleteButton(False)
                    Call SetEnabledCopyButton(False)
                    If Me.SelectedObject(0).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagDelete Then
                        Call SetEnabledPasteButton(False)
                    Else
                        ' Paste needs a non-empty buffer and enough non-existing rows from the
                        ' selection downward. For example, a buffer of 3 with only 2 such rows
                        ' gives LimitOver, so Paste is off.
                        Call SetEnabledPasteButton(IsExistCopyData(objDataEmptyUnder))
                    End If
                End If
            ' Multiple selection: Edit requires every selected key to be an entry and every send
            ' mode to be enabled. Paste is never offered.
            Case Else
                Call GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdited, bolEnableEdit)
                Call SetEnabledEditButton(bolAllEdited And bolEnableEdit)
                ' Delete is on as soon as any selected key exists.
                Call SetEnabledDeleteButton(IsExistRegistedData(objDataExist))
                Call SetEnabledCopyButton(bolAllEdited And IsEmptyPastedData(objDataEmptyAll))
                Call SetEnabledPasteButton(False)
        End Select

        ' Find is on whenever the device has at least one entry, whatever the selection.
        If Me.myEntryCount = 0 Then
            Call SetEnabledFindButton(False)
        Else
            Call SetEnabledFindButton(True)
        End If

    End Sub

    ''' <summary><para>選択した中に登録済みデータが存在するか判定する</para></summary>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean

        Select Case objDataExist
            Case CParameterInfo.DataExistStatus.ExistEntryData
                Return True
            Case Else
                Return False
        End Select

    End Function

    ''' <summary><para>選択した行に登録するデータがすべて有効なものか判定する。</para></summary>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        Select Case objDataEmpty
            Case CParameterInfo.DataEmptyStatus.Normal
                Return True
            Case Else
                Return False
        End Select

    End Function

    ''' <summary><para>選択した行から登録するデータがすべて有効なものか判定する。</para></summary>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        'コピー用コレクションのデータの有無
        If Me.myProgramKeyCopyCollection.Count = 0 Then
            Return False
        End If

        Select Case objDataEmpty
            Case CParameterInfo.DataEmptyStatus.Normal
                Return True
            Case Else
                Return False
        End Select

    End Function

    ''' <summary><para>編集ボタンのEnable設定処理</para></summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)

        'コントロールとメニューラインに反映
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        ' Each Enabled setter keeps three controls in step: the form button, the context menu item
        ' and the main window's menu item reached through m_ParameterInfo.FDeviceView.
        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled

    End Sub

    ''' <summary><para>削除ボタンのEnable設定処理</para></summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)

        'コントロールとメニューラインに反映
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled

    End Sub

    ''' <summary><para>コピーボタンのEnable設定処理</para></summary>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)

        Me.btnCopy_Acs.Enabled = bEnabled
        Me.ctmCopy.Enabled = bEnabled

        Me.m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled

    End Sub

    ''' <summary><para>貼り付けボタンのEnable設定処理</para></summary>
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)

        Me.btnPaste_Acs.Enabled = bEnabled
        Me.ctmPaste.Enabled = bEnabled

        Me.m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled

    End Sub

    ''' <summary><para>検索ボタンのEnable設定処理</para></summary>
    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)

        Me.btnFind_AcsD.Enabled = bEnabled
        Me.ctmSearch.Enabled = bEnabled

        ' Unlike the other four actions, Find is set once at the end of SetButtonsEnabled for
        ' every selection case.
        Me.m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled

    End Sub

    ''' <summary><para>選択した行の状態を調取得する</para></summary>
    ''' <param name="objDataEmptyAll">選択している行全てにデータを登録した場合の状態を取得</param>
    ''' <param name="objDataEmptyUnder">選択している行から、コピー用コレクションの件数だけデータを登録した場合の状態を取得</param>
    ''' <param name="objDataExist">選択している行にデータがまだ登録されていないかの状態を取得</param>
    ''' <param name="bolAllEdited">選択している行の編集制限がすべて解除されているかの状態を取得</param>
    ''' <param name="bolEnableEdit">選択している行の、現在の設定から編集が可能か(機能制限))の状態を取得</param>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, _
                                     ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, _
                                     ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                     ByRef bolAllEdited As Boolean, _
                                     ByRef bolEnableEdit As Boolean)

        'Valueは未設定のもの
        Dim I As Integer
        ' The counters are named after emptiness, but they count as follows: intAllEditedCount
        ' counts IsEntry keys, intEmptyRowsAll counts IsExist keys, and intEmptyRowsUnder counts
        ' rows without IsExist below the selection.
        Dim intAllEditedCount As Integer = 0
        Dim intEmptyRowsAll As Integer = 0
        Dim intEmptyRowsUnder As Integer = 0
        Dim intEnableEditCount As Integer = 0

        ' Each pass calls SelectedObject three or more times, and each call resets intObjectIndex
        ' to the current selected key.
        For I = 0 To Me.lstProgramKey.SelectedItems.Count - 1
            ' A key counts as edited here when IsEntry is true. bolAllEdited is true only when
            ' every selected key passes this test.
            If Me.SelectedObject(I).IsEntry Then
                intAllEditedCount += 1
            End If

            ' A key counts here when IsExist is true. The count feeds both the LimitOver test
            ' against myEmptyCount and the Delete availability.
            If Me.SelectedObject(I).IsExist Then
                intEmptyRowsAll += 1
            End If

            ' The send mode is checked against the device together with the key itself.
            ' bolEnableEdit is true only when every selected key passes.
            If Me.m_ParameterInfo.IsEnableSendMode("", _
                                                   Me.SelectedObject(I).SendConfiguration.AddressInfo.SendMode, _
                                                   m_DeviceInfo, _
                                                   Me.SelectedObject(I)) = True Then
                intEnableEditCount += 1
            End If

        Next

        '登録数とコレクション件数
        If intEmptyRowsAll > myEmptyCount Then
            ' For example, selecting 4 existing keys while myEmptyCount is 3 gives LimitOver,
            ' which disables Copy.
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        '登録済みデータの有無
        If intEmptyRowsAll = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        'すべてのデータの編集の有無
        If intAllEditedCount = Me.lstProgramKey.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        '空きアイテム数のカウント
        For I = Me.lstProgramKey.SelectedIndices(0) To Me.lstProgramKey.Items.Count - 1
            ' This pass walks every row in display order from the first selected index to the end,
            ' whether or not the row is selected, and counts keys whose IsExist is false. The
            ' caller only reaches this method with at least one selection, so SelectedIndices(0)
            ' exists.
            intObjectIndex = GetObjectIndex(lstProgramKey.Items(I))
            If Me.GetObject.IsExist = False Then
                intEmptyRowsUnder += 1
            End If
        Next

        ' A buffer larger than the free rows below the selection gives LimitOver. For example, 5
        ' buffered keys against 4 free rows disables Paste.
        If Me.myProgramKeyCopyCollection.Count > intEmptyRowsUnder Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

        '送信モードそれぞれの編集状態
        If intEnableEditCount = Me.lstProgramKey.SelectedItems.Count Then
            ' bolEnableEdit is true only when every selected key's send mode passes
            ' IsEnableSendMode. With 3 selected keys and only 2 passing, it is false.
            bolEnableEdit = True
        Else
            bolEnableEdit = False
        End If

    End Sub

    ''現在選択しているデータを取得する
    Private Property GetObject() As DataObjectV719.Device.Address.CProgramKey
        Get
            ' Returns the stored key itself, so changes made through the result alter the device
            ' data directly.
            Return m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(Me.intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CProgramKey)
            ' Replaces the element at intObjectIndex. This is how edited copies returned by the
            ' dialogs become the stored key.
            m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(Me.intObjectIndex) = Value
        End Set
    End Property

    ''現在のLisViewItemのObjectIndexを取得する
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

        'ListItemのIndexからProgramKeyCollectionのIndexを取得する
        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''現在選択列にある(アクティブな状態の)利用可否の項目行を取得する
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV719.Device.Address.CProgramKey

        'ListItemのIndexからProgramKeyCollectionのIndexを取得する
        Me.intObjectIndex = SelectedObjectIndex(intSelectedIndex)

        'データのインデックスが取得できなかった場合はnullを返す
        If intObjectIndex < 0 Then
            ' The result is Nothing only when nothing is selected. The callers in this class
            ' dereference the result directly and call it only while a selection exists.
            Return Nothing
        End If

        Return Me.GetObject

    End Function

    ''' <summary>
    ''' Gives the collection index of the n-th selected item in SelectedItems order, or -1 when
    ''' nothing is selected.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

        If Me.lstProgramKey.SelectedItems.Count = 0 Then
            Return -1
        Else
            ' intSelectedIndex must be below SelectedItems.Count. The callers loop from 0 to Count
            ' - 1.
            Return GetObjectIndex(Me.lstProgramKey.SelectedItems(intSelectedIndex))
        End If

    End Function

#End Region

#Region "共通処理"

    ''' <summary>データ件数を取得する</summary>
    Public Sub GetDataCount()

        ' DataCount is given the collection and the two count fields. myEntryCount then feeds the
        ' label and the Find button, and myEmptyCount feeds the copy limit in
        ' GetSelectedRowStatus.
        Dim intOverCount As Integer = 0

        'データ件数取得
        Call Utility.CProgramKey.DataCount(Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, _
                                            Me.myEntryCount, Me.myEmptyCount, intOverCount)

        'データ件数表示
        DispEntryCount(Me.myEntryCount)

    End Sub

    ''' <summary>
    ''' 件数表示メソッド
    ''' </summary>
    ''' <param name="intEntryCount">[In]Entry件数</param>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer)

        ' For example, 12 entries in a 200-key collection with label design text "Items" gives "12
        ' / 200 Items". The total is the full collection count, not the number of filtered rows.
        Me.lblProgramItemCount.Text = intEntryCount.ToString() + mySpltUnit + Convert.ToString(Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Count) + myItemUnit

    End Sub

#End Region

#Region "ボタン押下処理"

    ''' <summary>検索ボタンを押下した時の処理</summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click
        Dim objFindKeyWord As GUI.Common.FFindKeyWord

        ' The find dialog is given the ListView itself along with two column values from
        ' GetFindColumn, so it searches the displayed rows.
        objFindKeyWord = New GUI.Common.FFindKeyWord(Me.m_ParameterInfo.MessageBoxTitle, _
                                                     Me.m_ParameterInfo.HelpFolderPath, _
                                                      Me.lstProgramKey, _
                                                      Me.m_ParameterInfo.GetFindColumn(0, _
                                                      Me.m_ParameterInfo.ProgramKeyListColumn), _
                                                      Me.m_ParameterInfo.GetFindColumn(2, _
                                                      Me.m_ParameterInfo.ProgramKeyListColumn), _
                                                      "")
        ' The last keyword is kept in m_ParameterInfo: it is loaded into the dialog here and
        ' stored back after the dialog closes, so it carries over between searches.
        objFindKeyWord.FindWord = Me.m_ParameterInfo.FindKeyWord
        Call objFindKeyWord.ShowDialog()
        Me.m_ParameterInfo.FindKeyWord = objFindKeyWord.FindWord

        objFindKeyWord.Dispose()

        'コンポーネントトレイに作成されたオブジェクトを解放する
        'ご参照: FxCop CA2000
        objFindKeyWord = Nothing

        ' The dialog had access to lstProgramKey, so the buttons are re-evaluated once it closes.
        Call SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Confirm用オブジェクト(ProgramKeyCollection[intIndex])を取得するメソッド
    ''' </summary>
    ''' <param name="intIndex">[In]インデックステーブルのIndex</param>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV719.Device.Address.CProgramKey
        ' Reads the baseline key at the same index from DeviceDataB02 and returns it as stored.
        ' CreateOriginalInfo copies it before handing it out, so the baseline is never edited.
        Return Me.m_DeviceInfo.DeviceDataB02.Address.ProgramKeyCollection(intIndex)

    End Function

    ''' <summary>
    ''' 編集対象データ比較用オブジェクトを作成するメソッド
    ''' </summary>
    ''' <param name="intIndex">[In]インデックステーブルのIndex</param>
    ''' <param name="objEditProgramKey">[In]編集データ用オブジェクト</param>
    Private Function CreateOriginalInfo(ByVal intIndex As Integer, ByVal objEditProgramKey As DataObjectV719.Device.Address.CProgramKey) As DataObjectV719.Device.Address.CProgramKey

        ' The baseline used for comparison depends on the stored baseline's EditFlag and, for
        ' Other, on whether the edited key is marked Delete.
        Select Case Me.GetOriginalInfo(intIndex).EditFlag
            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOther
                ' When the baseline flag is Other and the edited key is marked Delete, the
                ' baseline is a defaulted copy of the edited key flagged Other. This makes an edit
                ' that sets values equal to the defaults compare as unchanged.
                If objEditProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagDelete Then
                    Dim objOriginalProgramKey As DataObjectV719.Device.Address.CProgramKey

                    objOriginalProgramKey = objEditProgramKey.Copy
                    Call Utility.CProgramKey.SettingDefault(objOriginalProgramKey, Me.m_DeviceInfo.IsA4Device)
                    objOriginalProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOther

                    'メモリリーク対策
                    Return objOriginalProgramKey
                Else
                    ' Otherwise an independent copy of the stored baseline is returned, so later
                    ' Equals calls compare against the saved values.
                    Return Me.GetOriginalInfo(intIndex).Copy
                End If

            ' For an unregistered baseline, a defaulted copy of the edited key flagged
            ' Unregistered is used. An edit that leaves only default values then compares equal
            ' and keeps the Unregistered flag.
            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagUnregistered
                Dim objOriginalProgramKey As DataObjectV719.Device.Address.CProgramKey

                objOriginalProgramKey = objEditProgramKey.Copy
                Call Utility.CProgramKey.SettingDefault(objOriginalProgramKey, Me.m_DeviceInfo.IsA4Device)
                objOriginalProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagUnregistered

                Return objOriginalProgramKey

            Case Else
                Return Me.GetOriginalInfo(intIndex).Copy

        End Select

    End Function

    ''' <summary>
    ''' 編集ボタン押下時の処理
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click, ctmEdit.Click

        ' The single-edit dialog is created for both branches. The single branch disposes it and
        ' sets it to Nothing, so the guarded Dispose at the end runs only on the
        ' multiple-selection path or when nothing is selected.
        Dim objFNOneTouchEdit As Setting.Address.ProgramKey.FSingleEdit

        ' Created before the selection count is checked, so it exists even when the
        ' multiple-selection dialog is used instead.
        objFNOneTouchEdit = New Setting.Address.ProgramKey.FSingleEdit(m_ParameterInfo, m_DeviceInfo, False)

        '現在選択している行にある(Disabledの状態でもよい)送信方法のデータを取得する
        '    SelectedObjectメソッドは使わない
        intObjectIndex = SelectedObjectIndex(0)

        Dim objOriginalProgramKey As DataObjectV719.Device.Address.CProgramKey
        Dim objEditProgramKey As DataObjectV719.Device.Address.CProgramKey
        Dim objEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        ' For a single selection, a key that does not exist first goes through FSelectMode.
        ' Otherwise a copy of the stored key is edited directly.
        If Me.lstProgramKey.SelectedItems.Count = 1 Then
            '単一選択の場合

            Dim intSelectMode As Integer = 0

            'Program Keyがない場合Select Modeを実行する
            If SelectedObject(0).IsExist = False Then
                Dim objFNSelectMode As Setting.Address.ProgramKey.FSelectMode

                objFNSelectMode = New Setting.Address.ProgramKey.FSelectMode(m_ParameterInfo, m_DeviceInfo, False)
                ' The select-mode dialog gets a copy, so cancelling it leaves the stored key
                ' untouched. intObjectIndex points at the selected key because SelectedObject(0)
                ' ran just before.
                objFNSelectMode.EditProgramKey = Me.GetObject.Copy
                If objFNSelectMode.ShowDialog() = DialogResult.OK Then
                    '他番号使用あり
                    intSelectMode = 1
                    ' On OK, the key prepared by the select-mode dialog becomes the starting point
                    ' for the single-edit dialog (intSelectMode = 1).
                    objFNOneTouchEdit.EditProgramKey = objFNSelectMode.EditProgramKey
                Else
                    '他番号使用キャンセル
                    intSelectMode = -1
                End If

                'メモリリーク対策
                objFNSelectMode.Dispose()
                objFNSelectMode = Nothing
            End If

            'キャンセル判定
            If intSelectMode > -1 Then

                'OKだった場合にはデータを反映する
                If intSelectMode = 0 Then
                    ' intSelectMode 0 means the key already existed, so the edit dialog works on a
                    ' copy of the stored key. Cancelling therefore discards the changes.
                    objFNOneTouchEdit.EditProgramKey = Me.GetObject.Copy
                End If

                '比較用データの作成
                objOriginalProgramKey = Me.CreateOriginalInfo(intObjectIndex, objFNOneTouchEdit.EditProgramKey)
                ' The baseline is built from the key about to be edited, so for Other-flagged or
                ' unregistered baselines it reflects this key's own defaults.
                objFNOneTouchEdit.OriginalProgramKey = objOriginalProgramKey

                ' The flag and Refer adjustments below run only when the dialog returns OK. The
                ' stored key is replaced only on this path.
                If objFNOneTouchEdit.ShowDialog() = DialogResult.OK Then

                    objEditFlag = objOriginalProgramKey.EditFlag

                    'Refer処理の制御を行う
                    If objFNOneTouchEdit.EditProgramKey.ReferLicence.UseReferLicence.Equals(objOriginalProgramKey.ReferLicence.UseReferLicence) Then

                        ' When the Refer mode is unchanged, the field that this mode does not use
                        ' is copied back from the baseline. A leftover value in the inactive
                        ' field, for example ReferPossibleLevel under "Group", then does not make
                        ' Equals report a change.
                        If objFNOneTouchEdit.EditProgramKey.ReferLicence.UseReferLicence = "Group" Then
                            objFNOneTouchEdit.EditProgramKey.ReferLicence.ReferPossibleLevel = objOriginalProgramKey.ReferLicence.ReferPossibleLevel
                        ElseIf objFNOneTouchEdit.EditProgramKey.ReferLicence.UseReferLicence = "Level" Then
                            objFNOneTouchEdit.EditProgramKey.ReferLicence.ReferGroupNo = objOriginalProgramKey.ReferLicence.ReferGroupNo
                        End If
                    End If

                    ' An edit equal to the baseline gets the baseline's flag back. A real change
                    ' turns Other into Modify and Unregistered into New, and any other flag, such
                    ' as New, stays as the dialog left it.
                    If objFNOneTouchEdit.EditProgramKey.Equals(objOriginalProgramKey) Then
                        '行っていないのにeEditFlagOtherに移行するのを回避する
                        objFNOneTouchEdit.EditProgramKey.EditFlag = objEditFlag
                    Else
                        ' For example, a key registered on the device (Other) whose name changed
                        ' becomes Modify, and a previously unregistered key that was filled in
                        ' becomes New.
                        Select Case objEditFlag
                            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOther
                                objFNOneTouchEdit.EditProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagModify
                            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagUnregistered
                                objFNOneTouchEdit.EditProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagNew
                            Case Else
                        End Select
                    End If

                    '編集データを返す
                    Me.GetObject = objFNOneTouchEdit.EditProgramKey

                    ' The count is refreshed before the row is redrawn. The redraw resets
                    ' intObjectIndex from the selected row's Tag.
                    Call Me.GetDataCount()
                    Call Me.DispListViewItem(Me.lstProgramKey.SelectedItems(0))

                End If

            End If

            Call Me.SetButtonsEnabled()

            'メモリリーク対策
            objFNOneTouchEdit.Dispose()
            ' Setting the dialog to Nothing here stops the Dispose at the end of the method from
            ' running a second time on this path.
            objFNOneTouchEdit = Nothing

            ' Focus goes back to the list, and UpdateTree refreshes the device's icon in the tree
            ' with the new flags.
            Me.lstProgramKey.Focus()
            'アイコンイメージを更新する
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

        ElseIf Me.lstProgramKey.SelectedItems.Count > 1 Then
            '複数選択の場合
            Dim strRefer As String = Me.GetRefer()
            ' The bulk dialog starts from the Refer mode and level or group shared by all selected
            ' keys. Each value is "" when the keys differ.
            Dim strReferPossibleLevel As String = Me.GetReferPossibleLevel(strRefer)


            Dim intIndex As Integer


            '選択されているオブジェクト数分確保
            Dim objArrayEntryModeNo(Me.lstProgramKey.SelectedItems.Count - 1) As Integer

            Dim objSelectEntryMode As DataObjectV719.Device.Address.CProgramKey

            '一括設定時に使用するオブジェクトの作成
            Dim objSelectReferMulti As FSelectReferMulti

            'ダイアログ表示用オブジェクト生成
            objSelectReferMulti = New FSelectReferMulti(m_DeviceInfo, strRefer, strReferPossibleLevel, m_ParameterInfo)
            objSelectReferMulti.IsGroupEdit = False
            ' The Finally block disposes the bulk dialog even if updating a key throws.
            Try
                If objSelectReferMulti.ShowDialog() = DialogResult.OK Then
                    '編集ボタン押下時


                    'EntryNo数分ループ
                    For intIndex = 0 To Me.lstProgramKey.SelectedItems.Count - 1

                        'オブジェクト作成
                        objSelectEntryMode = Me.SelectedObject(intIndex)
                        ' The collection index is taken right after SelectedObject, before
                        ' CreateOriginalInfo, and is reused below to write the key back.
                        objArrayEntryModeNo(intIndex) = Me.SelectedObjectIndex(intIndex)

                        '比較用データの作成
                        objOriginalProgramKey = Me.CreateOriginalInfo(objArrayEntryModeNo(intIndex), objSelectEntryMode)

                        ' The selected key is the stored object, not a copy, so these assignments
                        ' change the device data immediately. The flag is then set by the same
                        ' rules as the single edit.
                        objSelectEntryMode.ReferLicence.UseReferLicence = objSelectReferMulti.UseReferLicence

                        If objSelectEntryMode.ReferLicence.UseReferLicence = "Level" Then
                            objSelectEntryMode.ReferLicence.ReferPossibleLevel = objSelectReferMulti.ReferPossibleLevel
                        ElseIf objSelectEntryMode.ReferLicence.UseReferLicence = "Group" Then
                            objSelectEntryMode.ReferLicence.ReferGroupNo = objSelectReferMulti.ReferGroupNo
                        End If

                        '編集フラグを更新
                        objEditFlag = objOriginalProgramKey.EditFlag

                        ' An unchanged key keeps its baseline flag. Otherwise Other becomes
                        ' Modify, Unregistered becomes New, and any other flag stays.
                        If objSelectEntryMode.Equals(objOriginalProgramKey) Then
                            objSelectEntryMode.EditFlag = objEditFlag
                        Else
                            Select Case objEditFlag
                                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOther
                                    objSelectEntryMode.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagModify
                                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagUnregistered
                                    objSelectEntryMode.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagNew
                                Case Else
                            End Select
                        End If
                        'オブジェクト上書き
                        intObjectIndex = objArrayEntryModeNo(intIndex)
                        ' intObjectIndex is set to the saved index just before this write-back,
                        ' because SelectedObject moved it during the loop.
                        Me.GetObject = objSelectEntryMode

                        'データを更新
                        Me.DispListViewItem(Me.lstProgramKey.SelectedItems(intIndex))
                    Next
                    ' Counting once after the loop is enough, since each row was already redrawn
                    ' inside it.
                    Call Me.GetDataCount()

                End If

                Call Me.SetButtonsEnabled()
            Finally

                'コンポーネントトレイに作成されたオブジェクトを解放する
                'ご参照: FxCop CA2000
                objSelectReferMulti.Dispose()
                ' The multiple-selection path also reaches the final guarded Dispose of the
                ' single-edit dialog created at the top.
                objSelectReferMulti = Nothing
            End Try


            Me.lstProgramKey.Focus()
            'アイコンイメージを更新する
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        End If

        'メモリリーク対策
        If Not objFNOneTouchEdit Is Nothing Then
            objFNOneTouchEdit.Dispose()
            objFNOneTouchEdit = Nothing
        End If
    End Sub

    ''' <summary>選択中のデータから送信先を選択して返す</summary>
    Private Function GetRefer() As String

        ' Returns the UseReferLicence value shared by every selected key, or "" as soon as the
        ' first one is "" or any differ. For example, "Level", "Level", "Group" gives "".
        Dim intIndex As Integer
        Dim strRefer As String = ""

        'データの件数が一件の場合設定されているデータを返す
        intIndex = 0
        With SelectedObject(intIndex)
            strRefer = .ReferLicence.UseReferLicence
            'データなし設定の場合処理終了
            If strRefer = "" Then
                ' When the first key has no Refer mode, the other keys are not examined.
                Return strRefer
            End If
        End With

        '他データの参照可否の設定を判定する
        For intIndex = 1 To Me.lstProgramKey.SelectedItems.Count - 1
            'データがある場合の処理
            With SelectedObject(intIndex)

                ' One differing key is enough to give the empty string, and the loop stops there.
                If strRefer <> .ReferLicence.UseReferLicence Then
                    strRefer = ""
                    Exit For
                End If
            End With
        Next
        Return strRefer

    End Function

    ''' <summary>選択中のデータから参照可読可能レベルまたは参照可能グループを取得する</summary>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String

        Dim intIndex As Integer
        Dim strReferPossibleLevel As String = ""

        ' With no common Refer mode, there is no common level or group to report.
        If strTargetRefer = "" Then
            Return strReferPossibleLevel
        End If

        'データの件数が一件の場合設定されているデータを返す
        intIndex = 0
        With SelectedObject(intIndex)

            ' "Level" compares ReferPossibleLevel. Any other mode, in practice "Group", compares
            ' ReferGroupNo.
            If strTargetRefer = "Level" Then
                strReferPossibleLevel = .ReferLicence.ReferPossibleLevel
            Else
                strReferPossibleLevel = .ReferLicence.ReferGroupNo
            End If
        End With

        '他データの参照可否の設定を判定する
        For intIndex = 1 To Me.lstProgramKey.SelectedItems.Count - 1
            'データがある場合の処理
            With SelectedObject(intIndex)

                If strTargetRefer = "Level" Then
                    ' The first mismatch clears the result and ends the scan. For example, levels
                    ' "2", "2", "3" give "".
                    If strReferPossibleLevel <> .ReferLicence.ReferPossibleLevel Then
                        strReferPossibleLevel = ""
                        Exit For
                    End If
                Else
                    If strReferPossibleLevel <> .ReferLicence.ReferGroupNo Then
                        strReferPossibleLevel = ""
                        Exit For
                    End If
                End If

            End With
        Next

        Return strReferPossibleLevel

    End Function

    ''' <summary>
    ''' 削除ボタン押下時の処理
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

        ' A DialogResult is stored in this variable. Only Yes continues with the delete.
        Dim bolRet As DialogResult
        Dim intIndex As Integer

        '返却値 Yes or No
        '#2810 2006/11/29 Deleteメッセージ表示追加
        bolRet = Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem")

        ' Only a Yes answer changes any key. Keys are cleared in place through SelectedObject, so
        ' no copies are involved.
        If bolRet = DialogResult.Yes Then
            Dim objProgramKey As DataObjectV719.Device.Address.CProgramKey

            '選択されている内容をすべて削除する
            For intIndex = 0 To Me.lstProgramKey.SelectedItems.Count - 1

                'オブジェクト作成
                objProgramKey = SelectedObject(intIndex)

                'すべての番号情報を削除する
                Select Case objProgramKey.EditFlag
                    ' Keys known to the device (Modify, Other) are marked Delete. Keys that only
                    ' existed in this edit (New and the two Overwrite flags) go back to
                    ' Unregistered. Any other flag, such as Delete or Unregistered, is left as it
                    ' is.
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagModify, _
                        DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOther
                        objProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagDelete
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagNew
                        objProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagUnregistered
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOverwrite_New, _
                        DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagOverwrite_Modify
                        objProgramKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagUnregistered
                End Select
                ' Every selected key is blanked the same way whatever its flag: empty name, send
                ' mode "None", then the device defaults from SettingDefault.
                objProgramKey.Name = ""
                ' "None" is set before SettingDefault runs, and the row redraw then shows the
                ' defaulted key.
                objProgramKey.SendConfiguration.AddressInfo.SendMode = "None"

                '設定値を初期設定に書き換える
                Call Utility.CProgramKey.SettingDefault(objProgramKey, Me.m_DeviceInfo.IsA4Device)

                'データを更新
                Call DispListViewItem(lstProgramKey.SelectedItems(intIndex))
            Next

            ' The counts are refreshed before the buttons, because Find depends on myEntryCount.
            Call Me.GetDataCount()
            Call Me.SetButtonsEnabled()

            Me.lstProgramKey.Focus()
            'アイコンイメージを更新する
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

        End If
    End Sub

    ''' <summary>
    ''' コピーボタン押下時の処理
    ''' </summary>
    Private Sub btnCopy_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click

        '2007.02.21 コピー時に コピーコレクションの初期化処理を追加
        myProgramKeyCopyCollection = New DataObjectV719.Device.Address.CProgramKeyCollection()

        ' The buffer was replaced just above, so a new Copy never appends to an earlier one.
        Dim intIndex As Integer

        'オブジェクトコピー
        For intIndex = 0 To Me.lstProgramKey.SelectedItems.Count - 1

            ' Copy makes the buffer independent, so later edits or deletes of the source keys do
            ' not alter what will be pasted.
            Dim objProgramKey As DataObjectV719.Device.Address.CProgramKey = _
            Me.SelectedObject(intIndex).Copy

            '制限解除の参照グループの初期値対応
            If objProgramKey.ReferLicence.ReferGroupNo = "0" Then
                ' A ReferGroupNo of "0" is replaced by "1" in the buffered copy only; the source
                ' key keeps "0".
                objProgramKey.ReferLicence.ReferGroupNo = "1"
            End If

            ' Non-entry keys are skipped, so the buffer can be smaller than the selection or even
            ' empty. Paste then reports Error_NoSelectItem.
            If objProgramKey.IsEntry Then
                Me.myProgramKeyCopyCollection.Add(objProgramKey)
            End If
        Next

    End Sub

    ''' <summary>
    ''' 貼り付けボタン押下時の処理
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click

        Dim intIndex As Integer

        ' An empty buffer stops the paste with an error before the selection is read.
        If Me.myProgramKeyCopyCollection.Count = 0 Then
            Me.myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        Dim intFirstSelectedNo As Integer
        ' The search for target rows starts at the first selected list position, not at a
        ' collection index.
        intFirstSelectedNo = Me.lstProgramKey.SelectedIndices(0)

        Dim objCopyCollection As DataObjectV719.Device.Address.CProgramKeyCollection
        ' GetPasteEnableData returns the buffered keys that can be pasted on this device. If some
        ' were dropped, the user confirms with a Yes/No message and No cancels the whole paste.
        objCopyCollection = Utility.CProgramKey.GetPasteEnableData(Me.myProgramKeyCopyCollection, Me.m_DeviceInfo, Me.m_ParameterInfo)
        If objCopyCollection.Count <> Me.myProgramKeyCopyCollection.Count Then
            Dim intYseNo As DialogResult
            intYseNo = Me.myMessageBox.ShowYesNoMsg("Error_NothingCopyData")
            If intYseNo = DialogResult.No Then
                Exit Sub
            End If
        End If
        ' Each pasteable key goes into the next non-entry row at or after the cursor, and the
        ' cursor then moves past that row. For example, with row 2 selected, rows 2 and 3 entries
        ' and row 4 free, the first key lands in row 4 and the next search starts at 5.
        For intIndex = 0 To objCopyCollection.Count - 1

            Dim intTargetItemNo As Integer
            ' The search also moves intObjectIndex. The index actually used below comes from the
            ' found row's Tag.
            intTargetItemNo = Me.SearchPasteItemByList(intFirstSelectedNo)

            '対象が存在しない場合、処理を終了する
            If intTargetItemNo < 0 Then
                ' When no free row remains, the remaining buffered keys are skipped without a
                ' message.
                Exit For
            End If

            'ListItemのIndexからProgramKeyCollectionのIndexを取得する 
            Dim intProgramKeyIndex As Integer

            intProgramKeyIndex = GetObjectIndex(lstProgramKey.Items(intTargetItemNo))

            '#1409 2006/10/24 貼付け時のDelete
            Dim strMemoryKeyNo As String
            ' The target's KeyNo is saved because the pasted copy carries the source's KeyNo, and
            ' the key must keep the slot number it was pasted into.
            strMemoryKeyNo = m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).KeyNo
            '現在選択されている行にコピーコレクションの内容を貼り付ける
            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex) = _
            objCopyCollection(intIndex).Copy
            ' A pasted key is always flagged New, whatever the target's previous flag.
            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.eEditFlagNew

            'Insert時に上書きしたKeyNoを記憶する
            '2008.07.02 書込み処理見直し
            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).KeyNo = strMemoryKeyNo
            ' The S/MIME address number is also set to the target's key number, alongside KeyNo.
            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = strMemoryKeyNo
            '#2005 2006/11/07 Scan2Fax設定Clear追加
            If Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).WhatIsMySendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.eSendModeFax Then
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd = True AndAlso _
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") = True Then
                    If Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line2") = True Then
                        Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                    End If
                End If
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd = True AndAlso _
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") = True Then
                    If Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line3") = True Then
                        Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                    End If
                End If
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th = True AndAlso _
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") = True Then
                    If Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line4") = True Then
                        Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intProgramKeyIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                    End If
                End If
            End If

            'データを更新する
            Call Me.DispListViewItem(Me.lstProgramKey.Items(intTargetItemNo))

            '貼り付けたデータの次の行から検索する
            intFirstSelectedNo = intTargetItemNo + 1

        Next

        Call Me.GetDataCount()

        Call Me.SetButtonsEnabled()

        Me.lstProgramKey.Focus()

        'アイコンイメージを更新する
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>貼り付け対象アイテムをシーケンシャルに検索する</summary>
    ''' <param name="intFirstListIndex">検索開始位置のListView.Items(i)でのIndex</param>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer

        Dim I As Integer
        Dim intReturnListIndex As Integer = -1

        ' A start position past the last row returns -1 at once. This happens after a paste into
        ' the final row.
        If intFirstListIndex > Me.lstProgramKey.Items.Count - 1 Then
            Return intReturnListIndex
        End If

        For I = intFirstListIndex To Me.lstProgramKey.Items.Count - 1
            'LisItemIndexからObjectIndexを取得して
            'データの状態を調べる
            intObjectIndex = Me.GetObjectIndex(lstProgramKey.Items(I))
            ' Rows are tested with IsEntry, so any row that is not an entry can receive a pasted
            ' key. The first such row found is returned.
            If Me.GetObject.IsEntry = False Then
                intReturnListIndex = I
                Exit For
            End If
        Next

        Return intReturnListIndex

    End Function

#End Region

#Region " ユーザーインターフェイス制御処理 "
    ''' <summary>
    ''' リストビューダブルクリック時の処理
    ''' </summary>
    Private Sub lstProgramKey_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so a double-click edits
        ' only while the Edit button is enabled.
        Call Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' リストビューキー Up時の処理
    ''' </summary>
    Private Sub lstProgramKey_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Keyboard selection changes are picked up on key release, so the buttons follow the new
        ' selection.
        Call Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' リストビュー マウス Up時の処理
    ''' </summary>
    Private Sub lstProgramKey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Call Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' コピー コンテキストメニュークリック時の処理
    ''' </summary>
    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmCopy.Click
        Call Me.btnCopy_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 削除 コンテキストメニュークリック時の処理
    ''' </summary>
    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        Call Me.btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 編集 コンテキストメニュークリック時の処理
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler has no Handles clause and is not attached in myInit. ctmEdit clicks reach
        ' btnEdit_AcsD_Click through that method's own Handles list.
        Call Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 貼り付け コンテキストメニュークリック時の処理
    ''' </summary>
    Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmPaste.Click
        Call Me.btnPaste_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 検索 コンテキストメニュークリック時の処理
    ''' </summary>
    Private Sub ctmSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmSearch.Click
        Call Me.btnFind_AcsD.PerformClick()
    End Sub

    ''' <summary>フィルタリストボックスチェックイベント</summary>
    Private Sub clbSendModeFilter_ItemCheck(ByVal sender As Object, _
                                            ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' ItemCheck is raised before the CheckedListBox changes its check state, so the filter
        ' must take the new value from e before the list is rebuilt.
        Call Me.myFilter.SetFilterItem(e)
        ' The whole list is rebuilt so that rows hidden or revealed by the changed send mode
        ' appear or disappear, and then the buttons and counts are refreshed.
        Call Me.DispListView()
    End Sub

#End Region

End Class
End Namespace
