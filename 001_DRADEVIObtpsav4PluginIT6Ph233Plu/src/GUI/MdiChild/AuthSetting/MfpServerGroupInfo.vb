' Shows the device's server group list in a ListView and lets the user edit a group, delete groups
' and make one group the default. Rows are built from the working list in m_DeviceInfo.DeviceData
' by calling GetItemData once per visible column, and each row's Tag holds the group's zero-based
' list position. The shared field intObjectIndex decides which list element the GetObject property
' reads or writes, so every path that sets it must do so before using GetObject. Edit flags are
' worked out by comparing against DeviceDataB02, which serves as the original copy. After an edit
' or delete, RollbackOrijin may copy original elements back into the working list.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.AuthServer
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl

Namespace GUI.MdiChild.AuthSetting
''' <summary>[12]認証設定における「サーバーグループ一覧:」を表示するサーバーグループ選択画面</summary>
Public Class MfpServerGroupInfo

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit uses the designer-created
    ''' controls (the list, ToolTip1 and EditContextMenu), and those are not created until then.
    ''' </summary>
    Public Sub New(_DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
               _DeviceInfo As DataObjectV751.CDevice, _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化で処理を追加する場合はmyInitに追加する。
        myInit()
    End Sub

    ''' <summary>
    ''' Created in myInit with the title from the parameter info, and used for the delete
    ''' confirmation.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' The current default group as the string the device data holds, for example "3". It is
    ''' reloaded by DispListView and rewritten by ChangeDefault, and GetItemData and
    ''' SetButtonsEnabled read it through IsDefault, so it must be current before rows are drawn.
    ''' </summary>
    Private myDefaultServerGroup As String
    ''' <summary>
    ''' The default group as it was when the form loaded. Only setListViewItemStatus compares
    ''' against it.
    ''' </summary>
    Private myOriginalDefaultSubjectNo As String
    ''' <summary>
    ''' The shared cursor into ServerGroupInfoList that GetObject uses. DispListViewItem,
    ''' SelectedObject, DialogToObject, ChangeDefault's callees and the edit handler all overwrite
    ''' it, so read GetObject right after setting the index.
    ''' </summary>
    Private intObjectIndex As Integer '現在処理中のオブジェクトインデックス

    ''' <summary>初期化処理</summary>
    Private Sub myInit()
        '------------------------------------------------
        'メンバー変数設定
        '------------------------------------------------
        '画面に表示するメッセージボックスを設定
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'ツールチップの設定を行う
        CFormUtility.SetControlStyle(Me, ToolTip1)
        'コンテキストメニューの初期化
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        ' Columns must be set up before DispListView adds rows, because DispListView builds sub
        ' items from the same ServerGroupInfoColumn definitions.
        InitListView()

        '1) [リスト項目に対するマウス/キー動作>名前リスト]
        '・[リスト項目]を右クリック>コンテンツで該当のリスト項目が選択されていることを確認
        AddHandler Me.lstServerGroupInfo.MouseUp, AddressOf lstServerGroupInfo_MouseUp

        '2) [リスト項目に対するマウス/キー動作>サーバーグループ一覧]
        '・[リスト項目]をPageDown、End、Home、PageUp、上方向キー、下方向キー押下げで該当のリスト項目に応じて選択状態を変更
        AddHandler Me.lstServerGroupInfo.KeyUp, AddressOf lstServerGroupInfo_KeyUp

        '3) [リスト項目に対するマウス/キー動作>名前リスト]
        '・[リスト項目]をダブルクリック>該当1件の[編集]の処理を行う
        AddHandler Me.lstServerGroupInfo.DoubleClick, AddressOf lstServerGroupInfo_DoubleClick

    End Sub

    ''' <summary>リストビューの初期処理</summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        'サーバーグループ一覧リストの設定
        CFormUtility.SetListViewStyle(Me.lstServerGroupInfo, Me.EditContextMenu, Me.ctlIconList.Items, True)

        'リストにカラムを表示する
        Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CServerGroupInfo.ResetListColumns(m_ParameterInfo.ServerGroupInfoColumn, Me.lstServerGroupInfo)
    End Sub

    ''' <summary>名前とサーバーグループ設定[ID]を表示する形式の文字列生成</summary>
    Private Function GetItemData(ByVal objServerGroupInfo As CServerGroupInfo, ByVal intItemNo As Integer) As String
        ' intItemNo is a column's ItemNo, not its position. 0 is the edit status text, 1 the
        ' number, 2 the name, 3 the connection setting, and any other value gives an empty cell.
        Dim strDisplay As String = ""
        Select Case intItemNo
            Case 0  '編集状態フラグ
                Return m_ParameterInfo.GetStatusMessage(objServerGroupInfo.EditFlag)
            Case 1
                ' Index is padded to two digits and followed by one marker character. For example,
                ' Index "3" gives "03*" when it is the default and "03 " otherwise, so the column
                ' width stays the same.
                strDisplay = objServerGroupInfo.Index.PadLeft(2, "0"c)
                If objServerGroupInfo.IsDefault(myDefaultServerGroup) Then
                    strDisplay = strDisplay & "*"
                Else
                    strDisplay = strDisplay & New String(" "c, 1)
                End If
                Return strDisplay
            Case 2
                Return m_ParameterInfo.GetServerGroupInfoName(objServerGroupInfo)
            Case 3
                Return m_ParameterInfo.GetServerGroupInfoConnectSetting(objServerGroupInfo)
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>サーバーグループ一覧の表示</summary>
    Public Sub DispListView()
        ' A full rebuild: the wait cursor is shown, the default is reloaded, the rows are cleared
        ' and the list is refilled inside BeginUpdate and EndUpdate.
        Me.Cursor = Cursors.WaitCursor
        Dim mII As Integer
        ' Loaded before any row is built, because the number column marks the default with "*".
        myDefaultServerGroup = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup
        lstServerGroupInfo.BeginUpdate()
        lstServerGroupInfo.Items.Clear()
        ' With no sorter, row position equals list position. ChangeDefault and
        ' setListViewItemStatus rely on this when they use Items.Item(i) for list element i.
        lstServerGroupInfo.ListViewItemSorter = Nothing

        For Each objServerGroupInfo As CServerGroupInfo In _
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
            'リストにデータを入れる。
            Dim mobjListViewItem As System.Windows.Forms.ListViewItem = lstServerGroupInfo.Items.Add(GetItemData(objServerGroupInfo, 0), UCtlIconListAuth.GetImageIndex(objServerGroupInfo.EditFlag))
            ' Column 0 is filled by Items.Add, so the loop starts at 1. Hidden columns get no sub
            ' item, so sub item positions shift left past each hidden column.
            For mII = 1 To m_ParameterInfo.ServerGroupInfoColumn.Count - 1
                If m_ParameterInfo.ServerGroupInfoColumn(mII).ColumnVisible Then
                    mobjListViewItem.SubItems.Add(GetItemData(objServerGroupInfo, m_ParameterInfo.ServerGroupInfoColumn(mII).ItemNo))
                End If
            Next
            ' Converts the 1-based group number to a list position. For example, Index "5" is
            ' stored as 4, which GetObjectIndex later hands to GetObject.
            mobjListViewItem.Tag = Convert.ToInt32(objServerGroupInfo.Index) - 1
        Next
        lstServerGroupInfo.EndUpdate()

        '初期選択
        If lstServerGroupInfo.Items.Count > 0 AndAlso lstServerGroupInfo.SelectedItems.Count = 0 Then
            lstServerGroupInfo.Items.Item(0).Selected = True
        End If
        ' Button state depends on the new selection, so it is refreshed after the rebuild.
        SetButtonsEnabled()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>ListViewItemに対するデータ表示処理</summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' 対象のServerGroupInfo情報取得
        intObjectIndex = GetObjectIndex(objListViewItem)
        ' GetObject reads the element at the index just taken from the row's Tag.
        Dim objServerGroupInfo As CServerGroupInfo = Me.GetObject

        ' イメージインデックス設定
        objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(objServerGroupInfo.EditFlag)

        ' リストアイテムの作成
        Dim mII As Integer
        ' intIndex counts sub items separately from mII because hidden columns have no sub item.
        ' The loop must walk the columns in the same order as DispListView, or text lands in the
        ' wrong cell.
        Dim intIndex As Integer = 0
        '編集状態
        objListViewItem.SubItems(intIndex).Text = GetItemData(objServerGroupInfo, 0)
        '名前    サーバーグループ設定[ID]
        For mII = 1 To m_ParameterInfo.ServerGroupInfoColumn.Count - 1
            If m_ParameterInfo.ServerGroupInfoColumn(mII).ColumnVisible Then
                intIndex += 1
                objListViewItem.SubItems(intIndex).Text = GetItemData(objServerGroupInfo, m_ParameterInfo.ServerGroupInfoColumn(mII).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>指定されたListViewItemに対するCServerGroupInfoインスタンスのindexを返す</summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Tag is set only by DispListView, so rows not built there have no usable index.
        Return System.Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>SelectedItemの指定内容を表すCServerGroupInfoインスタンスを返す</summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CServerGroupInfo
        ' Has the side effect of setting intObjectIndex, so after this call GetObject refers to
        ' the selected element.
        Me.intObjectIndex = Me.SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        End If
        Return Me.GetObject
    End Function


    ''' <summary>SelectedItemの指定内容に対応するオブジェクトのindexを返す</summary>
    ''' <param name="intSelectedIndex">SelectedItemsのindex</param>
    ''' <remarks>当該オブジェクトが存在しない場合、-1を返す</remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' Returns -1 when nothing is selected. A non-empty selection with an out-of-range
        ' intSelectedIndex is not checked here.
        If lstServerGroupInfo.SelectedItems.Count = 0 Then
            Return -1
        End If
        Return Me.GetObjectIndex(lstServerGroupInfo.SelectedItems.Item(intSelectedIndex))
    End Function

    '================================================================================
    ' フォーム的な処理
    '================================================================================

    ''' <summary>画面ロード</summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        '================================================================================
        ' フォームデータ関連
        '================================================================================
        DispListView()
        ' Taken from the working data at load, after the list is first drawn.
        myOriginalDefaultSubjectNo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup
    End Sub

    ''' <summary>リストビューの内容に連動してコントロールの状態を制御する</summary>
    ''' <remarks>
    ''' リストの内容に応じてボタン等の制御を行う。<br/>
    ''' - 未選択の場合:
    '''     - 編集ボタン、削除ボタンは押下不可
    ''' - 単一の行が選択状態の場合:
    '''     - 未設定の項目を選択しているときには、OK(Set)ボタンは押下不可
    '''     - 設定済の項目を選択しているときには、OK(Set)ボタンは押下可
    '''     - 編集ボタン、削除ボタンは押下可
    ''' - 複数の行が選択状態の場合:
    '''     - 全ての行が未設定の場合: 全てのボタンは押下不可
    '''     - 設定済の行が含まれる場合で、全ての行が削除状態の場合: OK(Set)ボタンおよび削除ボタンは押下不可
    '''     - 設定済の行が含まれる場合で、一部の行に設定済の行がある場合:OK(Set)ボタンおよび削除ボタンを押下可
    '''     - 編集可能な行が含まれる場合は、編集ボタンも押下可（それ以外は押下不可）<br/>
    ''' - リスト項目選択に対するボタン状態制御
    '''     - 1) [リスト項目に対するマウス/キー動作>名前リスト]
    '''     - ＞[リスト項目][編集]ボタン押下
    '''     - ＞[リスト項目][削除]ボタン押下
    '''     - ＞[右クリックメニュー]
    '''     - 2) [リスト項目に対するマウス/キー動作>サーバーグループ一覧]
    '''     - [リスト項目]をPageDown、End、Home、PageUp、上方向キー、下方向キー押下げで？？を変更
    '''     - 3) [リスト項目に対するマウス/キー動作>名前リスト]
    '''     - [リスト項目]をダブルクリック
    ''' </remarks>
    Public Sub SetButtonsEnabled()
        ' Only bolDeleted, filled for multi-selection, affects the buttons below. The other two
        ' results are collected but not read.
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False
        Dim objServerGroupInfo As CServerGroupInfo

        Select Case lstServerGroupInfo.SelectedItems.Count
            Case 0
                Call SetEnabledEditButton(False)
                Call SetEnabledDeleteButton(False)
                Call SetEnabledDefaultSettingButton(False)

            Case 1
                objServerGroupInfo = Me.SelectedObject(0)
                SetEnabledEditButton(True)
                SetEnabledDefaultSettingButton(Not objServerGroupInfo.IsDefault(myDefaultServerGroup))
                If objServerGroupInfo.IsExist Then
                    '既存
                    SetEnabledDeleteButton(True)
                Else
                    '未設定
                    SetEnabledDeleteButton(False)
                    SetEnabledDefaultSettingButton(False)
                End If

            ' Multi-selection never allows edit or set-default. Delete is allowed unless
            ' GetSelectedRowStatus reports bolDeleted.
            Case Else
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledDefaultSettingButton(False)
                SetEnabledEditButton(False)
        End Select
    End Sub

    ''' <summary>OK(Set)ボタンの使用可/不可を設定</summary>
    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        ' Each enable setter keeps three controls in step: the form button, the context menu item
        ' and the menu item on the parent device view.
        Me.btnSetDefault_AcsD.Enabled = bEnabled
        Me.ctmDefaultSetting.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    ''' <summary>指定範囲のユーザー/グループ情報の状態を取得する</summary>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        Dim mII As Integer
        Dim intEditedCount As Integer = 0 'データが編集されたか
        Dim intRegistedCount As Integer = 0 'データが存在するか
        Dim intDeletedCount As Integer = 0 '削除されているか
        ' SelectedObject moves intObjectIndex on every pass, so GetObject ends up pointing at the
        ' last selected element.
        For mII = 0 To lstServerGroupInfo.SelectedItems.Count - 1
            Dim objServerGroupInfo As CServerGroupInfo = SelectedObject(mII)
            If objServerGroupInfo.IsEntry Then intEditedCount += 1
            If objServerGroupInfo.IsExist Then intRegistedCount += 1
            If objServerGroupInfo.IsDeleted Then intDeletedCount += 1
        Next
        objDataExist = If(intRegistedCount = 0, CParameterInfo.DataExistStatus.NoEntryData, CParameterInfo.DataExistStatus.ExistEntryData)
        bolAllEdited = If(intEditedCount = lstServerGroupInfo.SelectedItems.Count, True, False)
        ' bolDeleted is true when no selected row exists, or when any selected row is deleted. For
        ' example, three rows with two existing and one deleted give True, which disables delete;
        ' two existing rows with none deleted give False.
        If intRegistedCount > 0 Then
            If intDeletedCount > 0 Then         '削除されている
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If
    End Sub

    ''' <summary>[編集]ボタンの使用可/不可を設定</summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>[削除]ボタンの使用可/不可を設定</summary>
    Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
        Me.btnDelete_AcsD.Enabled = blnEnabled
        Me.ctmDelete.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled
    End Sub

    ''' <summary>リスト項目に対するマウス/キー動作:3) [リスト項目に対するマウス/キー動作>名前リスト]</summary>
    Private Sub lstServerGroupInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Routing through PerformClick means a disabled edit button makes the double click do
        ' nothing, for example when several rows are selected.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' <summary>リスト項目に対するマウス/キー動作:2) [リスト項目に対するマウス/キー動作>サーバーグループ一覧]</summary>
    Private Sub lstServerGroupInfo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Arrow, Page and Home/End keys can move the selection, so button state is recomputed
        ' after each key release.
        SetButtonsEnabled()
    End Sub

    ''' <summary>リスト項目に対するマウス/キー動作:1) [リスト項目に対するマウス/キー動作>名前リスト]</summary>
    Private Sub lstServerGroupInfo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A click can change the selection, including the right-click that opens the context menu,
        ' so button state is refreshed first.
        SetButtonsEnabled()
    End Sub


    ''' <summary>右クリックメニューの[編集]サーバーグループの編集処理を行う</summary>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each context menu item forwards to its button, so edit, delete and set-default logic
        ' lives in one place and each item follows its button's enabled state.
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>右クリックメニューの[削除]，選択アイテムの削除処理を行う</summary>
    ''' <remarks></remarks>
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDelete_AcsD.PerformClick()
    End Sub

    ''' <summary>右クリックメニューの[既定に設定]既定に設定処理を行う</summary>
    ''' <remarks></remarks>
    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnSetDefault_AcsD.PerformClick()
    End Sub

    ''' <summary>選択されているサーバーグループの削除</summary>
    Private Sub btnDelete_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            '選択されているリストアイテムを削除
            Dim mII As Integer
            ' Each selected row is processed by its position in SelectedItems. SelectedObject also
            ' points intObjectIndex at that element.
            For mII = 0 To lstServerGroupInfo.SelectedItems.Count - 1
                Dim objServerGroupInfo As CServerGroupInfo = SelectedObject(mII)
                '削除
                Select Case objServerGroupInfo.EditFlag
                    ' Rows that exist on the device become DELETED. Rows added only in this
                    ' session (NEW, NEWEDITED, NEWCOPY) drop back to NOTHING. Any other flag is
                    ' left as is.
                    Case EEditFlag.EDITED, EEditFlag.NOCHANGE
                        objServerGroupInfo.EditFlag = EEditFlag.DELETED
                    Case EEditFlag.NEW
                        objServerGroupInfo.EditFlag = EEditFlag.NOTHING
                    Case EEditFlag.NEWEDITED, EEditFlag.NEWCOPY
                        objServerGroupInfo.EditFlag = EEditFlag.NOTHING
                End Select
                ' A deleted default is replaced by the first remaining entry, chosen by
                ' ChangeDefault, so the default does not point at a removed group.
                If objServerGroupInfo.IsDefault(myDefaultServerGroup) = True Then
                    ChangeDefault()
                End If

                objServerGroupInfo.SetDefault()

                ' Repaints the row so its icon and status text show the new flag.
                DispListViewItem(lstServerGroupInfo.SelectedItems.Item(mII))
            Next
            ' Button state, rollback and tree refresh run once, after all selected rows are
            ' processed.
            SetButtonsEnabled()
            'オリジナルデータがあれば、変更をオリジナルに初期化
            RollbackOrijin()
            lstServerGroupInfo.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub

    ''' <summary>オリジナルの情報取得</summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CServerGroupInfo
        ' Reads the original element at the same position. The original list is expected to be as
        ' long as the working list.
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(intIndex)
    End Function

    ''' <summary>選択されているグループの編集</summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mobjFEditServerGroup As FEditServerGroup
        Dim mobjForm As System.Windows.Forms.Form
        Dim objServerGroupInfo As CServerGroupInfo
        ' The edit button is enabled only for a single selection, so the first selected row is the
        ' one edited.
        Dim Index As Integer = SelectedObjectIndex(0)

        '編集画面のオープン
        mobjFEditServerGroup = New FEditServerGroup(m_ParameterInfo, m_DeviceInfo)
        mobjForm = mobjFEditServerGroup
        ' The dialog gets a Copy, so cancelling leaves the working list element untouched.
        mobjFEditServerGroup.EditServerGroupInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(Index).Copy

        If mobjForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' OK選択
            objServerGroupInfo = mobjFEditServerGroup.EditServerGroupInfo
            ' Stores the dialog result into the working list at Index and sets its edit flag.
            Call DialogToObject(objServerGroupInfo, Index)
            ' D is the default's list position. For example, default "3" gives 2. A D below zero
            ' means there is no usable default number.
            Dim D As Integer = Convert.ToInt32(myDefaultServerGroup) - 1
            Index = If(D < 0, 0, D)
            ' GetObject is pointed at the default row before it is checked.
            intObjectIndex = Index
            ' If the default row is no longer an entry, or there is no default, the first entry
            ' becomes the default.
            If GetObject.IsEntry = False Or D < 0 Then
                ChangeDefault()
            End If
            ' Repaints the edited row, which is still the first selected item.
            DispListViewItem(lstServerGroupInfo.SelectedItems.Item(0))
        End If
        '選択ボタンの設定
        SetButtonsEnabled()

        'ダイアログの解放
        mobjFEditServerGroup.Dispose()
        ' The dialog is disposed and released before the list data is possibly rolled back.
        mobjFEditServerGroup = Nothing
        'オリジナルデータがあれば、変更をオリジナルに初期化
        RollbackOrijin()

        lstServerGroupInfo.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>既定のサーバーグループを登録済みの先頭の項目に変更する（登録済みの項目が無い場合は1に設定する）</summary>
    Private Sub ChangeDefault()
        ' index counts rows alongside the list, which matches because DispListView adds rows in
        ' list order with no sorter.
        Dim index As Integer = 0
        Dim objServerGroupInfo As CServerGroupInfo
        For Each objServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
            If objServerGroupInfo.IsEntry = True Then
                '登録済みの先頭の項目に設定
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = objServerGroupInfo.Index
                ' The device data and the cached myDefaultServerGroup are updated together so
                ' IsDefault checks agree with the stored default.
                myDefaultServerGroup = objServerGroupInfo.Index

                '表記を更新
                DispListViewItem(lstServerGroupInfo.Items.Item(index))
                '1番目の状態も更新（既定項目が移動するため）
                DispListViewItem(lstServerGroupInfo.Items.Item(0))
                Exit Sub
            End If
            index = index + 1
        Next
        ' With no entry at all, the default falls back to "1". No rows are repainted on this path.
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = "1"
        myDefaultServerGroup = "1"
    End Sub

    ''' <summary>
    ''' グリッド上の情報の編集フラグを設定
    ''' </summary>
    Private Sub setListViewItemStatus()
        '以下、オリジナルデータがある場合の処理
        Dim I As Integer
        ' Holds the original's flag so a row can be reset to it.
        Dim tmpServerGroupInfoEditFlag As EEditFlag

        ' Stops at Count - 2, so the last row is not visited. The loop also stops early at the
        ' first row whose original is NOTHING and whose working flag is NEW.
        For I = 0 To lstServerGroupInfo.Items.Count - 2
            intObjectIndex = I
            If GetOriginalInfo(I).EditFlag = EEditFlag.NOTHING AndAlso GetObject.EditFlag = EEditFlag.NEW Then
                Exit For
            End If

            tmpServerGroupInfoEditFlag = GetOriginalInfo(I).EditFlag

            ' When the row matches the original and the default number is unchanged, the row gets
            ' its original flag back.
            If GetObject.Equals(GetOriginalInfo(I)) AndAlso myOriginalDefaultSubjectNo.Equals(myDefaultServerGroup) Then            'オリジナルとオブジェクトを比較
                '一致した場合
                GetObject.EditFlag = tmpServerGroupInfoEditFlag '元のフラグ
            ElseIf myOriginalDefaultSubjectNo.Equals(GetObject) OrElse myDefaultServerGroup.Equals(GetObject) Then
                If GetObject.EditFlag = EEditFlag.NOCHANGE OrElse GetObject.EditFlag = EEditFlag.NOTHING Then
                    GetObject.EditFlag = EEditFlag.EDITED
                End If
            Else
                ' Otherwise, a row equal to its original gets the original flag. A row whose
                ' original was NOTHING becomes NEW. Any other changed row becomes DELETED if it is
                ' no longer an entry, or EDITED if it is.
                If GetObject.Equals(GetOriginalInfo(I)) Then
                    GetObject.EditFlag = tmpServerGroupInfoEditFlag
                Else
                    'オリジナルが未登録の場合は、新規にする
                    If tmpServerGroupInfoEditFlag = EEditFlag.NOTHING Then
                        GetObject.EditFlag = EEditFlag.NEW
                    Else
                        '登録されていない場合は削除、登録されている場合は編集済にする
                        If GetObject.IsEntry = False Then
                            GetObject.EditFlag = EEditFlag.DELETED
                        Else
                            GetObject.EditFlag = EEditFlag.EDITED
                        End If
                    End If
                End If
            End If

            ' Repaints the row. DispListViewItem also resets intObjectIndex from the row's Tag.
            DispListViewItem(lstServerGroupInfo.Items.Item(I))
        Next I
    End Sub

    ''' <summary>編集項目からオブジェクトに設定を行う。[表設定]</summary>
    Private Sub DialogToObject(ByRef objServerGeoupInfo As CServerGroupInfo, ByVal intObjectIndex1 As Integer)
        'オリジナルの編集フラグ[0-1問題対策]
        Dim objOriginalServerSettingsEditFlag As EEditFlag

        'オリジナルの取得
        objOriginalServerSettingsEditFlag = GetOriginalInfo(intObjectIndex1).EditFlag
        'データが同一の場合
        If objServerGeoupInfo.Equals(GetOriginalInfo(intObjectIndex1)) Then
            ' If the dialog result equals the original, the original flag is restored. For
            ' example, editing a NOCHANGE group and typing back the same values leaves it
            ' NOCHANGE.
            objServerGeoupInfo.EditFlag = objOriginalServerSettingsEditFlag
        Else
            ' A changed group whose original was NOCHANGE becomes EDITED, and one whose original
            ' was NOTHING becomes NEW. Both are marked as entries. For any other original flag,
            ' the dialog's flag is kept.
            Select Case objOriginalServerSettingsEditFlag
                Case EEditFlag.NOCHANGE
                    objServerGeoupInfo.EditFlag = EEditFlag.EDITED
                    objServerGeoupInfo.IsEntryInfo = True
                Case EEditFlag.NOTHING
                    objServerGeoupInfo.EditFlag = EEditFlag.NEW
                    objServerGeoupInfo.IsEntryInfo = True
            End Select
        End If
        '対象インデックスの保持
        intObjectIndex = intObjectIndex1
        'オブジェクトに設定
        Me.GetObject = objServerGeoupInfo
    End Sub

#Region " 処理対象関連"

    ''' <summary>処理対象情報の取得・設定用プロパティ</summary>
    ''' <remarks></remarks>
    Private Property GetObject() As CServerGroupInfo
        Get
            ' GetObject does no bounds check, so it fails if intObjectIndex is -1 or past the end
            ' of the list.
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(intObjectIndex)
        End Get
        Set(ByVal Value As CServerGroupInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' When the working list differs from the original, this first checks every element. If any
    ''' EditFlag or IsEntry differs, it returns True and copies nothing. Otherwise it replaces each
    ''' differing element with a Copy of its original and returns False. Equal lists also give
    ''' False.
    ''' </summary>
    Private Function RollbackOrijin() As Boolean
        '複写前データB02と作業用をチェックしてデータが異なっていた場合に複写を行う
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Equals( _
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList) Then
            '編集フラグまたは登録状態が異なる項目がある場合は複写しない
            For I As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Count - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I).EditFlag) Then
                    Return True
                End If
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I).IsEntry.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I).IsEntry) Then
                    Return True
                End If
            Next
            For I As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Count - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I)) Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(I).Copy
                End If
            Next
        End If
        Return False
    End Function
#End Region

    ''' <summary>選択されているサーバーグループを既定に設定する</summary>
    ''' <remarks></remarks>
    Private Sub btnSetDefault_Acsd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'SetDefaultする
        Dim intSelectedIndex As Integer = lstServerGroupInfo.SelectedIndices(0)
        'オリジナルの取得
        Dim objOriginalServerGroupSettings As CServerGroupSetting = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting

        ' The new default is read back from the displayed text of sub item 1, so it depends on
        ' that column showing the padded number. The trailing space on a non-default row is
        ' accepted by the integer parse: "04 " gives 4, which is stored as "4".
        With m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting
            '内容を設定
            .DefaultServerGroup = Convert.ToInt32(lstServerGroupInfo.SelectedItems(0).SubItems(1).Text).ToString
            ' DefaultServerModifyFlag is set only when the new default string differs from the
            ' original default string.
            If .DefaultServerGroup.Equals(objOriginalServerGroupSettings.DefaultServerGroup) Then
                .DefaultServerModifyFlag = False
            Else
                .DefaultServerModifyFlag = True
            End If
            'サーバー設定の編集フラグを設定
            SetServerSettingListEditFlag(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting, objOriginalServerGroupSettings)
        End With
        'リスト再表示処理
        DispListView()

        lstServerGroupInfo.SelectedItems.Clear()
        lstServerGroupInfo.Items(intSelectedIndex).Selected = True
        SetButtonsEnabled()
        lstServerGroupInfo.Focus()

        'ツリーの更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' 任意のサーバー設定を既定に設定する場合の　サーバー設定一覧の編集フラグ制御を行う
    ''' </summary>
    ''' <param name="objServerSetting">更新するCServerGroupSettingオブジェクト</param>
    ''' <param name="objOriginalServerSetting">元となるCServerGroupSettingオブジェクト</param>
    Private Sub SetServerSettingListEditFlag(ByVal objServerSetting As CServerGroupSetting, ByVal objOriginalServerSetting As CServerGroupSetting)
        ' Both default numbers are turned into zero-based list positions so they can be compared
        ' with I.
        Dim intOldDefaultNo As Integer = objOriginalServerSetting.DefaultServerGroupNumber - 1
        Dim intNewDefaultNo As Integer = objServerSetting.DefaultServerGroupNumber - 1

        For I As Integer = 0 To objServerSetting.ServerGroupInfoList.Count - 1
            Select Case objServerSetting.ServerGroupInfoList(I).EditFlag
                Case EEditFlag.NOCHANGE
                    ' An unchanged row becomes EDITED only when the default really moved and the
                    ' row is the old or the new default. For example, moving the default from 1 to
                    ' 3 marks positions 0 and 2 as EDITED.
                    If Not (I = intNewDefaultNo Or I = intOldDefaultNo) OrElse intNewDefaultNo = intOldDefaultNo Then
                        'デフォルト設定の入替に使用されていない項目
                        Continue For
                    End If
                    objServerSetting.ServerGroupInfoList(I).EditFlag = EEditFlag.EDITED
                Case EEditFlag.EDITED
                    ' If the default is back at its original number, any EDITED row equal to its
                    ' original returns to NOCHANGE. Otherwise only rows that are not the old or
                    ' new default may return to NOCHANGE.
                    If intNewDefaultNo = intOldDefaultNo Then
                        '既定の変更なし：オリジナル同等の項目は未変更に戻す
                        If objServerSetting.ServerGroupInfoList(I).Equals(objOriginalServerSetting.ServerGroupInfoList(I)) Then
                            objServerSetting.ServerGroupInfoList(I).EditFlag = EEditFlag.NOCHANGE
                        End If
                    ElseIf Not (I = intNewDefaultNo) And Not (I = intOldDefaultNo) AndAlso objServerSetting.ServerGroupInfoList(I).Equals(objOriginalServerSetting.ServerGroupInfoList(I)) Then
                        'デフォルト入替に使用されていない、オリジナル同等の項目
                        objServerSetting.ServerGroupInfoList(I).EditFlag = EEditFlag.NOCHANGE
                    End If
                ' Rows with any other flag, such as NEW or DELETED, keep their flag.
                Case Else
                    '条件外
                    Continue For
            End Select
        Next
    End Sub

End Class
End Namespace
