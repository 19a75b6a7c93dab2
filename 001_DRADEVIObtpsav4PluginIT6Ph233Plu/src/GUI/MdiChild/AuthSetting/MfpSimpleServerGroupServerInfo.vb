' Shows a device's simple-server-group server entries as a list view and lets the user edit or
' delete them, with every change written into the device data. DispListView fills the rows, and
' each row's Tag holds the position of its entry in SimpleServerGroupServerInfoList.
' SelectedObject, DispListViewItem and DialogToObject set the shared intObjectIndex field, and
' GetObject then reads or writes the entry at that position. Edits are compared against
' DeviceDataB02, which supplies the edit flags that DialogToObject restores and the copies that
' RollbackOrijin writes back. After each edit or delete, the buttons are re-enabled,
' RollbackOrijin runs and the tree is refreshed.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.BusinessLogic
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.AuthServer
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AuthSetting
Public Class MfpSimpleServerGroupServerInfo
    Inherits AbstractMfpView
    ''' <summary>
    ''' Created in myInit with the parameter info's message-box title, so it is usable only after
    ''' construction finishes.
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' オブジェクトインデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private intObjectIndex As Integer

    ''' <summary>
    ''' The order matters: the base constructor supplies m_ParameterInfo and m_DeviceInfo, and
    ''' InitializeComponent creates the controls. myInit needs both, so it must run last.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Call myInit()
    End Sub


#Region "初期処理"
    Private Sub myInit()
        'メッセージボックス
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        'フォーム初期化
        Call CFormUtility.SetControlStyle(Me, ToolTip1)
        'コンテキストメニュー設定
        Call CFormUtility.SetResourceContext(Me, EditContextMenu)
        '仮に一覧設定
        Call InitListView()

        ' The list-view handlers are wired here with AddHandler rather than with Handles clauses,
        ' so they are active only after myInit has run.
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    ''' <summary>
    ''' リストビュー初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        '設定していない場合のコントロールの設定
        Call CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, ctlIconList.Items, True)

        'リスト列をセット
        CAuthSimpleServerGroupServerInfo.ResetListColumns(m_ParameterInfo.SimpleServerGroupServerInfoListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' Maps a column item number to display text. Item 0 is the status text for the edit flag, and
    ''' unknown numbers give an empty string. For item 1, an Index of "3" becomes "03" followed by
    ''' one space.
    ''' </summary>
    Private Function GetItemData(ByVal objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0 '状態
                Return m_ParameterInfo.GetStatusMessage(objSimpleServerGroupServerInfo.EditFlag)
            Case 1
                Return objSimpleServerGroupServerInfo.Index.PadLeft(2, "0"c) + New String(" "c, 1)
            Case 2  'サーバ種別
                Return m_ParameterInfo.GetServerKind(objSimpleServerGroupServerInfo)
            Case 3
                Return m_ParameterInfo.GetServerAddress(objSimpleServerGroupServerInfo)
            Case Else
                Return ""
        End Select
    End Function


#End Region

#Region "メインボタン初期処理"

    ''' <summary>
    ''' ListView更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()
        ' Rebuilds every row from the current device data and selects the first row when there is
        ' one.
        Dim intRowNo As Integer
        Dim lvw As ListViewItem

        Me.Cursor = Cursors.WaitCursor

        '行数定義    
        '表示開始
        lstTitle.BeginUpdate()
        ' Clearing the items and dropping the sorter keeps the rows in list order while they are
        ' added.
        lstTitle.Items.Clear()
        lstTitle.ListViewItemSorter = Nothing

        ' The status text becomes the item text, and the column loop starts at 1 so column 0 is
        ' not added twice. Only visible columns become subitems. For example, with columns 0 to 3
        ' and column 2 hidden, the subitems are status, column 1 and column 3.
        For Each objSimpleServerGroupInfo As CSimpleServerGroupServerInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList
            lvw = lstTitle.Items.Add(GetItemData(objSimpleServerGroupInfo, 0), UCtlIconListAuth.GetImageIndex(objSimpleServerGroupInfo.EditFlag))
            For intRowNo = 1 To m_ParameterInfo.SimpleServerGroupServerInfoListColumn.Count - 1
                If m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intRowNo).ColumnVisible = True Then
                    lvw.SubItems.Add(GetItemData(objSimpleServerGroupInfo, m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intRowNo).ItemNo))
                End If
            Next intRowNo

            '内容を取得するために、見出しの位置を格納しておく           
            lvw.Tag = Convert.ToInt32(objSimpleServerGroupInfo.Index) - 1
        Next

        '表示終了
        lstTitle.EndUpdate()

        ' After Clear nothing is selected, so a non-empty list always gets its first row selected
        ' here. This lets SetButtonsEnabled enable the edit button.
        If (lstTitle.Items.Count > 0) AndAlso (lstTitle.SelectedItems.Count = 0) Then
            lstTitle.Items.Item(0).Selected = True
        End If

        Call SetButtonsEnabled()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' ListViewのアイテムに表示データを設定する
    ''' </summary>
    ''' <param name="objListViewItem">ListViewItemオブジェクト</param>
    ''' <remarks></remarks>
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        'オブジェクトインデックスを取得しておく
        intObjectIndex = GetObjectIndex(objListViewItem)
        ' intObjectIndex has just been set from the row's Tag, so GetObject returns the entry that
        ' this row shows.
        Dim objSimpleServerGroupInfo As CSimpleServerGroupServerInfo = GetObject

        objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(objSimpleServerGroupInfo.EditFlag)

        Dim intRowNo As Integer
        ' Subitem positions count only visible columns, so a separate counter is needed. With
        ' column 2 hidden, column 3 is written to SubItems(2), which matches the layout that
        ' DispListView built.
        Dim intSubItemIndex As Integer = 0
        objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objSimpleServerGroupInfo, 0) '状態
        For intRowNo = 1 To m_ParameterInfo.SimpleServerGroupServerInfoListColumn.Count - 1
            If m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intRowNo).ColumnVisible = True Then
                intSubItemIndex += 1
                objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objSimpleServerGroupInfo, m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intRowNo).ItemNo)
            End If
        Next intRowNo
    End Sub


    ''' <summary>
    ''' Reads or replaces the list entry at intObjectIndex. The setter replaces the whole object in
    ''' the device data.
    ''' </summary>
    Private Property GetObject() As CSimpleServerGroupServerInfo
        Get
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intObjectIndex)
        End Get
        Set(ByVal value As CSimpleServerGroupServerInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intObjectIndex) = value
        End Set
    End Property


    ''' <summary>
    ''' オブジェクトインデックスを返す
    ''' </summary>
    ''' <param name="intListViewItem">ListViewIndex</param>
    ''' <remarks></remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Returns the list position that DispListView stored in the Tag, which is Index minus 1.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' 選択されているアイテムのオブジェクトを返す
    ''' </summary>
    ''' <param name="intSelectedIndex">ListViewSelectedIndex</param>
    ''' <remarks></remarks>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CSimpleServerGroupServerInfo
        ' This also moves the shared intObjectIndex, so any later GetObject call refers to this
        ' selection.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)

        If intObjectIndex < 0 Then
            Return Nothing
        End If

        Return GetObject
    End Function

    ''' <summary>
    ''' 選択されているアイテムのオブジェクトインデックスを返す
    ''' </summary>
    ''' <param name="intSelectedIndex">ListViewSelectedIndex</param>
    ''' <remarks></remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' With no selection, SelectedObject returns Nothing and btnEdit_Acs_Click would get -1.
        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstTitle.SelectedItems.Item(intSelectedIndex))
    End Function

    ''' <summary>
    ''' リサイズ
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
    End Sub

    ''' <summary>
    ''' The list is filled on Load, after construction, so the data and column settings are already
    ''' in place.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '表示
        Call DispListView()
    End Sub

    ''' <summary>
    ''' 設定画面EnabledList状態をセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        '編集ボタン/削除ボタン/行追加ボタン設定
        Dim intDataExistStatus As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        ' Only bolDeleted decides a button state below. The other two outputs of
        ' GetSelectedRowStatus are filled but not used for buttons.
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        Select Case lstTitle.SelectedItems.Count
            Case 0 '0行選択の場合
                '編集ボタンは押せない。削除ボタンは押せない
                Call Me.SetEnabledEditButton(False)
                Call SetEnabledDeleteButton(False)
            ' SelectedObject(0) cannot be Nothing here because exactly one row is selected. Edit
            ' is allowed even for an empty entry, but delete is allowed only when the entry
            ' exists.
            Case 1 ' one row 1行選択の場合
                Dim objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo = SelectedObject(0)
                '１行が選択されているときは行データがあっても無くても設定編集を行える
                Call SetEnabledEditButton(True)

                If objSimpleServerGroupServerInfo.IsExist() Then
                    '削除ボタンを押せる
                    Call SetEnabledDeleteButton(True)
                Else
                    '削除ボタンを押せない
                    Call SetEnabledDeleteButton(False)
                End If
            ' Selecting several rows disables edit. Delete is enabled only when at least one
            ' selected entry exists and none of them is deleted.
            Case Else '2行以上選択
                '編集ボタン常に押せない、削除ボタンはデータがあって既削除でない場合押せる
                Call GetSelectedRowStatus(intDataExistStatus, bolAllEdited, bolDeleted)

                '削除ボタンは、データがあってすべて削除されていない場合に有効
                Call SetEnabledDeleteButton(Not bolDeleted)
                Call SetEnabledEditButton(False)
        End Select
    End Sub


    ''' <summary>
    ''' 選択行の状態を取得
    ''' </summary>
    ''' <param name="objDataExist">無、有（ある行、無い行の選択）</param>
    ''' <param name="bolAllEdited">すべての行が設定行の場合True</param>
    ''' <param name="bolDeleted">すべての行が削除されていればTrue;一つでも削除されていない場合False</param>
    ''' <remarks></remarks>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        ' Counts the selected entries that are entries, that exist and that are deleted. For
        ' example, 3 selected rows with 2 existing and 1 deleted give bolDeleted True, which
        ' disables delete. With no existing rows, bolDeleted is True whatever the delete count is.
        Dim intSelectedItemsCount As Integer
        Dim intEntryItems As Integer = 0
        Dim intExistItems As Integer = 0
        Dim intDeleteItems As Integer = 0

        For intSelectedItemsCount = 0 To lstTitle.SelectedItems.Count - 1
            Dim objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo = SelectedObject(intSelectedItemsCount)
            '設定されている場合
            If objSimpleServerGroupServerInfo.IsEntry() Then intEntryItems += 1
            '既存の場合
            If objSimpleServerGroupServerInfo.IsExist() Then intExistItems += 1
            '削除されている場合
            If objSimpleServerGroupServerInfo.IsDeleted() Then intDeleteItems += 1
        Next intSelectedItemsCount

        'intDataExistStatus
        If intExistItems = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData    '無
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData '有
        End If

        'あたらしく追加されていない場合（設定が入っているかどうでもいい）
        If intEntryItems = lstTitle.SelectedItems.Count Then
            bolAllEdited = True '設定行で確定
        Else
            bolAllEdited = False
        End If

        If intExistItems > 0 Then
            '頭が無い場合(001,控え）
            If intDeleteItems > 0 Then
                bolDeleted = True  '一行でもすでに削除されている
            Else
                bolDeleted = False
            End If
        Else
            '頭が無い場合(すべて未設定）
            bolDeleted = True
        End If
    End Sub

    '編集ボタンEnable状態をセット
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Keeps the edit button, the context-menu item and the main window's Modify menu item in
        ' the same state.
        btnEdit_Acs.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled

        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    '削除ボタンEnable状態をセット
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        ' Keeps the delete button, the context-menu item and the main window's Remove menu item in
        ' the same state.
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled

        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' A double-click runs the edit path only if btnEdit_Acs is enabled, since PerformClick does
    ''' nothing on a disabled button. Button states are then recomputed.
    ''' </summary>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Call btnEdit_Acs.PerformClick() '編集
        Call SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Selection can change through keys or the mouse, so both events re-evaluate the button
    ''' states.
    ''' </summary>
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Call SetButtonsEnabled()
    End Sub


    ''' <summary>
    ''' The context-menu items route through the buttons, so the edit and delete logic stays in one
    ''' place.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        Call btnEdit_Acs.PerformClick() '編集
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        Call btnDelete_Acs.PerformClick() '削除
    End Sub

#End Region

#Region "ボタンクリック"


    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' First pass, before any change: if any group entry that holds data names a selected
        ' server in ServerSelect1 or ServerSelect2, compared as strings with the server's Index,
        ' an error is shown and nothing is deleted.
        Dim intCount As Integer = 0
        For intCount = 0 To lstTitle.SelectedItems.Count - 1
            For Each ol As CSimpleServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList
                If ol.IsEntryInfo = True Then
                    If ol.ServerSelect1.ToString = SelectedObject(intCount).Index.ToString Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInSimpleServerGroup", "")
                        Exit Sub
                    ElseIf ol.ServerSelect2.ToString = SelectedObject(intCount).Index.ToString Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInSimpleServerGroup", "")
                        Exit Sub
                    End If
                End If
            Next
        Next


        ' Entries change only after the user confirms. Each selected entry's edit flag moves to a
        ' delete state, and any flag not listed in the Select Case keeps its value.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            For intCount = 0 To lstTitle.SelectedItems.Count - 1
                Dim objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo = SelectedObject(intCount)
                Select Case objSimpleServerGroupServerInfo.EditFlag
                    Case EEditFlag.NONE, EEditFlag.EDIT_ENTRY '0,3
                        objSimpleServerGroupServerInfo.EditFlag = EEditFlag.DELETE_EXIST '2
                    Case EEditFlag.EDIT_EXIST '1
                        objSimpleServerGroupServerInfo.EditFlag = EEditFlag.DELETE_EDIT_EXIST '4
                    Case EEditFlag.DELETE_ENTRY, EEditFlag.DELETE_EDIT_ENTRY '5.6
                        objSimpleServerGroupServerInfo.EditFlag = EEditFlag.DELETE_EDIT_EXIST '4
                End Select

                ' SetDefault is called on the same object after its flag has been set.
                objSimpleServerGroupServerInfo.SetDefault()

                'リストビューを更新
                Call DispListViewItem(lstTitle.SelectedItems.Item(intCount))
            Next

            Call SetButtonsEnabled()
            'Shift無効アクション

            Call Me.RollbackOrijin()
            lstTitle.Focus()
            ' The tree view is refreshed from the updated device data after each delete.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If

    End Sub

    ''' <summary>
    ''' 元DeviseInfo取り出し
    ''' </summary>
    ''' <param name="intIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CSimpleServerGroupServerInfo
        ' DeviceDataB02 provides the baseline entry at the same position. Its edit flag and values
        ' are what edits are compared against.
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intIndex)
    End Function

    ''' <summary>
    ''' 編集処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_Acs.Click

        ' The edit button is enabled only with one row selected, so position 0 of the selection is
        ' the entry being edited.
        Dim intObjectIndex1 As Integer = SelectedObjectIndex(0)
        Dim dlg As New FEditSimpleServerGroupServer(m_ParameterInfo, m_DeviceInfo)
        With dlg
            Dim frm As Form = dlg
            ' The dialog gets copies of both the current entry and the baseline entry. Cancelling
            ' therefore leaves the device data unchanged.
            .EditSimpleServerGroupServerInfo = CType(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(intObjectIndex1).Copy(), CSimpleServerGroupServerInfo)
            .OriginalSimpleServerGroupServerInfo = CType(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Item(intObjectIndex1).Copy(), CSimpleServerGroupServerInfo)
            If frm.ShowDialog() = DialogResult.OK Then
                Dim objEditInfo As CSimpleServerGroupServerInfo = .EditSimpleServerGroupServerInfo
                ' Only an OK result writes back, and DialogToObject then sets intObjectIndex to
                ' this row's position before storing the entry.
                DialogToObject(objEditInfo, intObjectIndex1)
                'リストビューを更新
                Call DispListViewItem(lstTitle.SelectedItems.Item(0))
            End If
            Call SetButtonsEnabled()

            ' The dialog is disposed explicitly because a form shown with ShowDialog is not
            ' disposed when it closes.
            .Dispose()
            dlg = Nothing

            'Shift無効アクション
            Call Me.RollbackOrijin()
            lstTitle.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End With
    End Sub

    ''' <summary>
    ''' When the edited entry differs from the baseline, a baseline of EDIT_ENTRY gives NONE and a
    ''' baseline of DELETE_EDIT_EXIST gives EDIT_EXIST. Both of these cases also set IsEntryInfo to
    ''' True. When the entry equals the baseline, the baseline flag is restored, so undoing every
    ''' change leaves no edit state.
    ''' </summary>
    Private Sub DialogToObject(ByRef objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo, ByVal intObjectIndex1 As Integer)
        '子タブ以外の設定を呼び出し元のDeviceInfoにコピーする
        Dim oriEflg As EEditFlag = GetOriginalInfo(intObjectIndex1).EditFlag
        If Not objSimpleServerGroupServerInfo.Equals(GetOriginalInfo(intObjectIndex1)) Then
            '状態設定なし / 追加（未設定) / 更新（未設定）
            Select Case oriEflg
                Case EEditFlag.EDIT_ENTRY
                    objSimpleServerGroupServerInfo.EditFlag = EEditFlag.NONE
                    objSimpleServerGroupServerInfo.IsEntryInfo = True
                Case EEditFlag.DELETE_EDIT_EXIST
                    objSimpleServerGroupServerInfo.EditFlag = EEditFlag.EDIT_EXIST
                    objSimpleServerGroupServerInfo.IsEntryInfo = True
            End Select
        Else
            objSimpleServerGroupServerInfo.EditFlag = oriEflg
        End If
        ' GetObject writes at intObjectIndex, so the field must point at the edited position
        ' before the assignment.
        intObjectIndex = intObjectIndex1
        GetObject = objSimpleServerGroupServerInfo
    End Sub
#End Region

#Region " << Shift無効 >> "
    ''' <summary>
    ''' Shift無効のため一覧をロールバックする
    ''' </summary>
    ''' <remarks></remarks>
    Private Function RollbackOrijin() As Boolean
        ' This does nothing when the whole list equals the baseline list. Otherwise it returns
        ' True as soon as any position differs in EditFlag or IsEntry, and the lists are left as
        ' they are.
        If Not (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList)) Then
            Dim i, ii As Integer
            For i = 0 To CInt(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Count) - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).EditFlag) Then
                    Return True
                End If
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).IsEntry.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).IsEntry) Then
                    Return True
                End If
            Next
            ' This is reached only when every position matches its baseline in EditFlag and
            ' IsEntry. Any entry that still differs is then replaced by a copy of its baseline.
            For ii = 0 To CInt(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Count) - 1
                If Not (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(ii).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(ii))) Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(ii) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(ii).Copy
                End If
            Next
        End If
        ' False means either that the lists were equal or that the restoring pass has run.
        Return False
    End Function

#End Region

    ''' <summary>
    ''' 内容を再取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Refrash()

    End Sub

End Class
End Namespace
