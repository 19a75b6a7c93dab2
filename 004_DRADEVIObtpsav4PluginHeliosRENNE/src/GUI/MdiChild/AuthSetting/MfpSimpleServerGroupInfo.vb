' Shows the simple server group entries of a device's authentication settings in a list and lets
' the user edit or delete them, tracking each entry's edit state against a backup of the settings.
' DispListView builds rows from DeviceData, each item's Tag holding the entry's zero-based list
' position, and DispListViewItem redraws a single row after an edit or delete. The shared field
' intObjectIndex selects which list entry the GetObject property reads or writes, so each path
' sets it (via SelectedObject, DispListViewItem or DialogToObject) before touching GetObject.
' After an edit or delete, RollbackOrijin compares DeviceData with the DeviceDataB02 backup,
' button states are recomputed and the device tree is asked to redraw.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.AuthServer
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' Relies on m_ParameterInfo and m_DeviceInfo from AbstractMfpView: the first supplies column
''' definitions, display text and the main view's menus, the second holds the edited data in
''' DeviceData and the backup in DeviceDataB02.
''' </summary>
Public Class MfpSimpleServerGroupInfo
    Inherits AbstractMfpView
    ''' <summary>
    ''' Confirmation dialog helper, created in myInit with the title from m_ParameterInfo; only the
    ''' delete handler uses it.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Zero-based position in SimpleServerGroupInfoList that GetObject reads and writes;
    ''' SelectedObject, DispListViewItem and DialogToObject overwrite it as a side effect, so its
    ''' value is only meaningful right after one of those calls.
    ''' </summary>
    Private intObjectIndex As Integer

#Region "初期表示処理"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs first so m_ParameterInfo and m_DeviceInfo are set before
        ' myInit reads them, and InitializeComponent must precede myInit because myInit works on
        ' the designer-created controls.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        '---------------------------------------------
        '本メソッドは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '---------------------------------------------

        myInit()

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     初期処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub myInit()
        ' Created before any handler is attached, since btnDelete_Acs_Click needs it to ask for
        ' confirmation.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' コントロールの初期化
        CFormUtility.SetControlStyle(Me, ToolTip1)

        'リソースファイルからボタン等の名称を取得する
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        '表示情報の初期化
        InitListView()

        '項目ダブルクリック
        AddHandler lstTitle.MouseUp, New System.Windows.Forms.MouseEventHandler(AddressOf lstTitle_MouseUp)
        ' MouseUp and KeyUp catch selection changes made by mouse or keyboard so the Edit and
        ' Delete buttons follow the current selection; DoubleClick opens the edit dialog.
        AddHandler lstTitle.KeyUp, New System.Windows.Forms.KeyEventHandler(AddressOf lstTitle_KeyUp)
        AddHandler lstTitle.DoubleClick, New System.EventHandler(AddressOf lstTitle_DoubleClick)
    End Sub

#End Region

#Region "一覧初期処理"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     一覧に表示する情報の初期化を行う
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub InitListView()
        'ListViewの基本設定
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, ctlIconList.Items, True)
        '項目リストの内容を設定
        Utility.CAuthSimpleServerGroupInfo.ResetListColumns(m_ParameterInfo.SimpleServerGroupInfoListColumn, lstTitle)
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     指定された項目内容を取得する
    ''' </summary>
    ''' <param name="objSimpleServerGroupInfo">外部認証情報設定(簡易)オブジェクト</param>
    ''' <param name="intItemNo">項目NO</param>
    ''' <returns>項目内容</returns>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Function GetItemData(ByVal objSimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo, _
                                      ByVal intItemNo As Integer) As String

        ' Maps a column ItemNo to display text: 0 is the status text for EditFlag, 1 the row
        ' number, 2 the group name, 3 the connection setting, and any other number an empty
        ' string, so an unknown column shows blank.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objSimpleServerGroupInfo.EditFlag)
            Case 1  '行No
                ' Pads Index to two characters and appends one space, e.g. Index "3" becomes "03 "
                ' and "12" becomes "12 "; longer values are not cut.
                Return objSimpleServerGroupInfo.Index.PadLeft(2, "0"c) & New String(" "c, 1)
            Case 2  '外部認証情報グループ名
                Return m_ParameterInfo.GetSimpleServerGroupName(objSimpleServerGroupInfo)
            Case 3
                Return m_ParameterInfo.GetSimpleServerGroupConnectSetting(objSimpleServerGroupInfo)
            Case Else
                Return ""
        End Select

    End Function

#End Region

#Region "一覧表示処理"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     一覧に値を表示する
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub DispListView()
        ' Rebuilds every row from DeviceData; run on form load, after which single rows are
        ' refreshed by DispListViewItem instead.
        Dim objListItem As ListViewItem
        Dim intCount As Integer

        'ステータスバーに選択中表示を行う
        Me.Cursor = Cursors.WaitCursor

        ' BeginUpdate and EndUpdate suppress redrawing while all rows are added, so the list
        ' repaints once at the end.
        lstTitle.BeginUpdate()              ' ListView一時停止

        'リストビューの初期化
        lstTitle.Items.Clear()
        ' Clearing the sorter keeps items in the order they are added, which is the order of
        ' SimpleServerGroupInfoList.
        lstTitle.ListViewItemSorter = Nothing

        '対象情報数分繰り返す
        For Each objSimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList
            '第0項目の表示処理
            objListItem = lstTitle.Items.Add(GetItemData(objSimpleServerGroupInfo, 0), DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objSimpleServerGroupInfo.EditFlag))
            '第1項目以降の表示処理
            For intCount = 1 To m_ParameterInfo.SimpleServerGroupInfoListColumn.Count - 1    'SubItem分繰り返し
                'コラム表示の指定があれば…
                If m_ParameterInfo.SimpleServerGroupInfoListColumn(intCount).ColumnVisible Then
                    ' Subitems are added only for visible columns, so subitem positions are
                    ' compacted: with columns 1 to 3 and column 2 hidden, a row holds status,
                    ' column 1 and column 3 at positions 0, 1 and 2. DispListViewItem depends on
                    ' the same compaction.
                    objListItem.SubItems.Add(GetItemData(objSimpleServerGroupInfo, m_ParameterInfo.SimpleServerGroupInfoListColumn(intCount).ItemNo))
                End If
            Next
            '戻り値数値変換後、値とした
            objListItem.Tag = Convert.ToInt32(objSimpleServerGroupInfo.Index) - 1
        Next

        '一覧選択処理
        lstTitle.EndUpdate()            ' ListView再開


        '無選択でインデックスがあれば、0番目を選択
        If lstTitle.Items.Count > 0 AndAlso lstTitle.SelectedItems.Count = 0 Then
            ' Selecting the first row when nothing is selected lets SetButtonsEnabled enable Edit
            ' right after the list is built; an empty list leaves both buttons disabled.
            lstTitle.Items(0).Selected = True
        End If

        'ボタンの表示制御
        SetButtonsEnabled()

        'ステータスバーの選択中表示を解除する
        Me.Cursor = Cursors.Default
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     指定されたListViewItemの行を更新する
    ''' </summary>
    ''' <param name="objListViewItem">更新対象のListViewItem</param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        ' Refreshes one existing row in place without clearing the list; intObjectIndex is first
        ' taken from the item's Tag so GetObject addresses that row's entry.
        Dim intSubItemCount As Integer
        Dim intColumnCount As Integer

        'ListViewItemに設定されているIndex
        intObjectIndex = GetObjectIndex(objListViewItem)

        'Indexで指定された外部認証情報設定(簡易)オブジェクトを取得
        With GetObject
            'Viewを更新
            '--------------------------------------------------
            'ステータス
            objListViewItem.ImageIndex = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(.EditFlag)
            'SubItem更新
            '第0以降の前回に表示されていたコラム数分繰り返し更新する
            intColumnCount = 0
            ' Position 0 always holds the status text; the status icon is set separately through
            ' ImageIndex above.
            objListViewItem.SubItems(intColumnCount).Text = GetItemData(GetObject, 0)
            For intSubItemCount = 1 To m_ParameterInfo.SimpleServerGroupInfoListColumn.Count - 1     'SubItem分繰り返し
                '追加項目表示の指定があれば
                If m_ParameterInfo.SimpleServerGroupInfoListColumn(intSubItemCount).ColumnVisible Then
                    ' intColumnCount advances only for visible columns, mirroring DispListView, so
                    ' the visibility flags must be the same as when the row was built or the
                    ' subitem positions no longer line up; with columns 1 and 3 visible, positions
                    ' 1 and 2 are written.
                    intColumnCount += 1
                    '項目内容の設定
                    objListViewItem.SubItems(intColumnCount).Text = GetItemData(GetObject, m_ParameterInfo.SimpleServerGroupInfoListColumn(intSubItemCount).ItemNo)
                End If
            Next
        End With
    End Sub

#End Region

#Region "リスト選択処理"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     処理対象の外部認証情報設定(簡易)パラメータオブジェクト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Property GetObject() As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo
        Get
            ' Reads the entry at intObjectIndex, so the caller must have set that field first; the
            ' setter below replaces the entry at the same position.
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intObjectIndex)
        End Get
        Set(ByVal objSimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intObjectIndex) = objSimpleServerGroupInfo
        End Set
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ListViewItemオブジェクトに設定された外部認証情報設定(簡易)パラメータオブジェクトに対するインデックスを返す
    ''' </summary>
    ''' <param name="intListViewItem">外部認証情報設定(簡易)パラメータオブジェクトに対するインデックスを取得するListViewItemオブジェクト</param>
    ''' <returns>外部認証情報設定(簡易)パラメータオブジェクトに対するインデックス</returns>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

        ' DispListView set the Tag to the entry's Index minus one, e.g. Index "03" gives Tag 2,
        ' the zero-based position both in SimpleServerGroupInfoList and in the backup list.
        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択中の外部認証情報設定(簡易)パラメータオブジェクトを返す
    ''' </summary>
    ''' <param name="intSelectedIndex">選択行の適用順序番号(0~)</param>
    ''' <returns>選択中の外部認証情報設定(簡易)パラメータオブジェクト</returns>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo
        'リストビューで選択中のIndexを取得
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        '該当のIndexがない場合には、処理を中断
        If intObjectIndex < 0 Then Return Nothing

        ' Reached only with a selection; the result is the entry behind the intSelectedIndex-th
        ' selected item, and intObjectIndex is left pointing at it. With no selection Nothing is
        ' returned instead.
        Return GetObject
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     外部認証情報設定(簡易)パラメータオブジェクトに対するインデックス（配列要素番号）を返す
    ''' </summary>
    ''' <param name="intSelectedIndex">選択行の適用順序番号(0~)</param>
    ''' <returns>外部認証情報設定(簡易)パラメータオブジェクトに対するインデックス（配列要素番号）</returns>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' -----------------------------------------------------------------------------
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' -1 marks an empty selection; intSelectedIndex counts within SelectedItems, not within
        ' the whole list, and must be below SelectedItems.Count.
        If lstTitle.SelectedItems.Count = 0 Then Return -1
        Return GetObjectIndex(lstTitle.SelectedItems.Item(intSelectedIndex))
    End Function

#End Region

#Region "各種イベント処理"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     サイズ可変時に発生するイベント。コントロールのドッキング、アンカー処理が終了した後に発生する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'リスト表示処理
        DispListView()
    End Sub


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ボタンの表示状態変更
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Public Sub SetButtonsEnabled()

        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False            '全て編集済みの場合、「編集済みに戻す」ボタンを使用不可とする
        Dim bolDeleted As Boolean = False              '選択行がすべて消去済みの場合、ボタンを使用不可とする
        Dim SimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo

        ' Button rules by selection size: none disables Edit and Delete; one enables Edit and
        ' enables Delete only when that entry IsExist; several disable Edit, since editing works
        ' on the first selected row only, and enable Delete unless GetSelectedRowStatus reports
        ' bolDeleted.
        Select Case lstTitle.SelectedItems.Count
            Case 0  'レコードが選択されていない場合
                '「編集」「消去」ボタンを使用不可とする
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1  'レコードが1つ選択されている場合
                ' SelectedObject also moves intObjectIndex to this entry.
                SimpleServerGroupInfo = SelectedObject(0)
                SetEnabledEditButton(True)
                If SimpleServerGroupInfo.IsExist Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                End If
            Case Else  'レコードが複数選択されている場合
                '選択された行のステータスを調べ
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                '必要であれば「編集」「消去」ボタンを使用不可とする
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledEditButton(False)
        End Select

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     選択行がすべて「追加」「編集済」のものか、全て消去済みかを調べる
    ''' </summary>
    ''' <param name="objDataExist">入力欄のステータス（入力あり／なし)</param>
    ''' <param name="bolAllEdited">全て「追加」「編集済」のもの</param>
    ''' <param name="bolDeleted">全て消去済み</param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' -----------------------------------------------------------------------------
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus _
                                     , ByRef bolAllEdited As Boolean _
                                     , ByRef bolDeleted As Boolean)

        Dim intCount As Integer
        Dim intEntryDataCount As Integer = 0               '「新規」or「編集済」の行数
        Dim intExistDataCount As Integer = 0               ',削除済み以外の行数
        Dim intDeletedCount As Integer = 0              '消去済みの行数

        ' Each SelectedObject call moves intObjectIndex, so after the loop it points at the last
        ' selected entry.
        For intCount = 0 To lstTitle.SelectedItems.Count - 1

            With SelectedObject(intCount)
                If .IsEntry() Then
                    intEntryDataCount += 1
                End If

                If .IsExist() Then
                    intExistDataCount += 1
                End If

                If .IsDeleted() Then
                    intDeletedCount += 1
                End If
            End With
        Next

        ' ExistEntryData is reported when at least one selected entry IsExist, NoEntryData when
        ' none does.
        If intExistDataCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData       '選択された行の全てがデータなし
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData    '選択された行にデータが１つでもあればTrue
        End If

        ' bolAllEdited holds only when every selected entry IsEntry.
        If intEntryDataCount = lstTitle.SelectedItems.Count Then
            bolAllEdited = True                         '選択行が全て「追加」「編集済」のものであればTrue
        Else
            bolAllEdited = False
        End If

        ' bolDeleted is True when any selected entry IsDeleted or when no selected entry IsExist;
        ' e.g. three selected, two existing and one deleted gives True, and three existing with
        ' none deleted gives False.
        If intExistDataCount > 0 Then                    '削除済以外の行がある場合/または何も選択されていない場合
            If intDeletedCount > 0 Then                 '消去済みの行が1つでもあればTrue
                bolDeleted = True
            Else                                        '消去済みの行が1つもなければFalse
                bolDeleted = False
            End If
        Else                                            '選択行が全て消去済の場合
            bolDeleted = True
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     編集ボタンの使用可否を設定する。<br/>
    '''     該当するメニューがある場合、メニューバーのメニューにも同時に設定する。
    ''' </summary>
    ''' <param name="blnEnabled">編集ボタンの使用可否</param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' -----------------------------------------------------------------------------
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Button, context menu item and the main view's Modify menu are set together so every
        ' route to editing shares one state.
        btnEdit_Acs.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     消去ボタンの使用可否を設定する。<br/>
    '''     該当するメニューがある場合、メニューバーのメニューにも同時に設定する。
    ''' </summary>
    ''' <param name="bEnabled">消去ボタンの使用可否</param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' -----------------------------------------------------------------------------
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        ' Same three-way update for deleting: the button, the context menu item and the main
        ' view's Remove menu.
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     一覧のダブルクリック時(Enterキー押下時)の動作
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Routes through the Edit button's click so a double click behaves exactly like pressing
        ' Edit, then recomputes the buttons for the resulting selection.
        btnEdit_Acs.PerformClick()
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Keyboard navigation can change the selection without a click, so the buttons are
        ' recomputed on every key release.
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Mouse release covers clicks and drag selections alike.
        SetButtonsEnabled()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     本文編集（ポップアップメニュー）選択時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click

        ' The context menu item shares the Edit button's handler rather than duplicating it.
        btnEdit_Acs.PerformClick()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     本文消去（ポップアップメニュー）選択時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click

        ' The context menu item shares the Delete button's handler rather than duplicating it.
        btnDelete_Acs.PerformClick()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     消去ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        Dim SimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo

        'メッセージ表示を行う（標準）
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            Dim intCount As Integer
            ' Each selected row is handled in turn: its EditFlag moves to a deleted state, its
            ' data is reset by SetDefault, and its row is redrawn from the Tag it carries.
            For intCount = 0 To lstTitle.SelectedItems.Count - 1
                SimpleServerGroupInfo = SelectedObject(intCount)
                ' Flag transitions: NoEntryOrExist and EntryInfoComplate become ExistDataDeleted;
                ' ExistDataEdited becomes ExistDataEditDeleted; NewEntryDeleted and
                ' NewEntryEditDeleted also become ExistDataEditDeleted; any other flag is left as
                ' it is.
                Select Case SimpleServerGroupInfo.EditFlag
                    Case v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntryOrExist, v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EntryInfoComplate
                        SimpleServerGroupInfo.EditFlag = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ExistDataDeleted
                    Case v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ExistDataEdited
                        SimpleServerGroupInfo.EditFlag = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ExistDataEditDeleted
                    Case v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NewEntryDeleted, v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NewEntryEditDeleted
                        SimpleServerGroupInfo.EditFlag = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ExistDataEditDeleted
                End Select
                ' データの初期化
                SimpleServerGroupInfo.SetDefault()

                '更新行更新
                DispListViewItem(lstTitle.SelectedItems.Item(intCount))
            Next
            'ボタンの表示状態を再設定
            SetButtonsEnabled()
            'オリジナルにもどったか確認
            RollbackOrijin()

            ' Focus returns to the list so keyboard selection continues, and the tree is then
            ' redrawn so its icons show the new states.
            lstTitle.Focus()
            '一覧のアイコン情報を更新するため、ツリー再描画を指定する
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     指定された外部認証情報設定(簡易)インデックス番号に対するオリジナルのパラメータオブジェクトを返す
    ''' </summary>
    ''' <param name="intIndex">オリジナルの外部認証情報設定(簡易)パラメータオブジェクトを取得するインデックス番号</param>
    ''' <returns>外部認証情報設定(簡易)インデックス番号に対するオリジナルのパラメータオブジェクト</returns>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo
        ' DeviceDataB02 holds the backup of the settings; the same zero-based position addresses
        ' the matching entry there.
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intIndex)
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     編集ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_Acs.Click
        Dim SimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo
        Dim intSelectedIndex As Integer

        ' Editing uses only the first selected row; SelectedObjectIndex gives -1 with no
        ' selection, so this handler expects a selected row, which SetButtonsEnabled arranges by
        ' enabling Edit only for exactly one.
        intSelectedIndex = SelectedObjectIndex(0)

        Dim mf As New FEditSimpleServerGroup(m_ParameterInfo, m_DeviceInfo)

        With mf
            ' The dialog is given the result of Copy rather than the list entry itself, and its
            ' edits reach the list only through DialogToObject when it returns OK.
            .EditSimpleServerGroupInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intSelectedIndex).Copy
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                SimpleServerGroupInfo = .EditSimpleServerGroupInfo
                'ダイアログからオブジェクトへ値を返す
                DialogToObject(SimpleServerGroupInfo, intSelectedIndex)
                'リストビューのアイテムを更新
                DispListViewItem(lstTitle.SelectedItems.Item(0))
            End If
            'ボタンの表示状態を再設定
            SetButtonsEnabled()
            ' The dialog is disposed whether it returned OK or not.
            .Dispose()
        End With

        mf = Nothing

        ' Runs after every dialog close, Cancel included, so entries that match the backup again
        ' are folded back into it.
        RollbackOrijin()

        lstTitle.Focus()

        '一覧のアイコン情報を更新するため、ツリー再描画を指定する
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ダイアログからオブジェクトへ値を返す
    ''' </summary>
    ''' <param name="objSimpleServerGroupInfo">本文パラメータオブジェクト</param>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' --------------------------------------------------------------------------------
    Private Sub DialogToObject(ByRef objSimpleServerGroupInfo As v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo, ByVal intObjectIndex1 As Integer)
        Dim enmOriginalEditFlag As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        With objSimpleServerGroupInfo

            'OriginalのEditFlag退避
            enmOriginalEditFlag = GetOriginalInfo(intObjectIndex1).EditFlag

            ' If the edited entry equals the backup, its EditFlag is reset to the backup's flag,
            ' so an edit that undoes itself leaves no edited state. Otherwise only two backup
            ' flags are rewritten: EntryInfoComplate becomes NoEntryOrExist and
            ' ExistDataEditDeleted becomes ExistDataEdited, both with IsEntryInfo set; any other
            ' backup flag keeps whatever flag the dialog left.
            If .Equals(GetOriginalInfo(intObjectIndex1)) Then
                '何の変更もなかった場合、元に戻す
                .EditFlag = enmOriginalEditFlag
            Else
                'EditFlagを更新
                Select Case enmOriginalEditFlag
                    Case v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EntryInfoComplate
                        .EditFlag = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntryOrExist
                        .IsEntryInfo = True
                    Case v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ExistDataEditDeleted
                        .EditFlag = v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ExistDataEdited
                        .IsEntryInfo = True
                End Select
            End If
        End With

        '反映先のインデックスのオブジェクトに上書き
        intObjectIndex = intObjectIndex1
        ' intObjectIndex is set to the target position first because the GetObject setter writes
        ' wherever that field points.
        GetObject = objSimpleServerGroupInfo

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     BackupオリジナルデータとのDiffをとり、オリジナルに戻ったか確認し、戻った場合ステータス変更を行う
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' -----------------------------------------------------------------------------
    Private Function RollbackOrijin() As Boolean

        ' Compares the whole list with the backup; if they are equal nothing changes and False is
        ' returned.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList) = False Then
            '変更箇所を探す
            '１つでもステータスに変更がある場合Trueを返す
            For intListCount As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Count - 1
                ' The first entry whose EditFlag or IsEntry differs from the backup ends the check
                ' with True and leaves the data untouched.
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount).EditFlag) = False Then
                    Return True
                End If
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount).IsEntry.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount).IsEntry) = False Then
                    Return True
                End If
            Next

            'ステータスに変更がないが、インスタンスに変更があった場合、オリジナルに戻す
            For intListCount As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Count - 1
                ' Reached only when every status matches the backup: each entry that still differs
                ' is replaced by a Copy of its backup entry. Both loops index the backup by the
                ' DeviceData count, so the two lists are expected to be the same length.
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount)) = False Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Item(intListCount).Copy
                End If
            Next
        End If

        ' The callers in this class ignore the result.
        Return False
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     オブジェクトの状態と、コントロールの表示をあわせる
    ''' </summary>
    ''' <remarks></remarks>
    ''' <hisitory>
    ''' </hisitory>
    ''' -----------------------------------------------------------------------------
    Public Sub Refrash()

    End Sub

#End Region

End Class
End Namespace
