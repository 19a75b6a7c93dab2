' Shows the ICC server group server entries of the device's working data (DeviceData) in a list
' view and lets the user edit or delete them. Each entry's EditFlag is kept relative to the
' baseline copy in DeviceDataB02. Each row's Tag holds the entry's zero-based list position, and
' the shared field intObjectIndex1 acts as a cursor that GetObject reads and writes, so every path
' sets it before touching GetObject. The edit and delete handlers change the working list, redraw
' the affected rows, then call RollbackOrijin to compare against the baseline and UpdateTree to
' refresh the owner's tree. Enablement of the buttons, the context menu and the main menu is
' recomputed by SetButtonsEnabled after each mouse, key or data change.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl

Namespace GUI.MdiChild.AuthSetting
Partial Public Class MfpICCServerGroupServerInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' Shows error and confirmation messages under the title taken from the parameter info in
    ''' myInit.
    ''' </summary>
    Private myMessageBox As IT6Ph233Plugin.Library.CMessageBox
    ''' <summary>
    ''' Zero-based position in the working IccServerGroupServerInfoList that GetObject reads and
    ''' writes; DispListViewItem, SelectedObject and DialogToObject set it, so any code reading
    ''' GetObject must set it first.
    ''' </summary>
    Private intObjectIndex1 As Integer

    '********************************************************************************
    'Function	: MfpICCServerGroupServerInfo
    'Description : コンストラクタ
    'Parameter	: 
    '    _DeviceManagementInfo:CDeviceManagementInfo
    '    _DeviceInfo:CDevice
    '    _ParameterInfo:CParameterInfo
    'Return		: void
    '********************************************************************************
    Sub New(ByVal _DeviceManagementInfo As bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As DataObjectV751.CDevice, _
            ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs first, so m_ParameterInfo and m_DeviceInfo are set before
        ' myInit uses them.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    '********************************************************************************
    'Function	: myInit
    'Description : このコントロール専用のメンバー初期化メソッド
    'Parameter	: void
    'Return		: void
    '********************************************************************************
    Private Sub myInit()
        ' Needs m_ParameterInfo, so it must stay after the base constructor call.
        myMessageBox = New IT6Ph233Plugin.Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'ToolTip, Text のセットとResource適用
        IT6Ph233Plugin.Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        'リストビューのコンテキストメニューをセットする(コントロール単位C)
        IT6Ph233Plugin.Library.CFormUtility.SetResourceContext(Me, EditContextMenu)

        'ListView初期化　ListView列設定
        InitListView()
        'ListViewイベントの設定
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        ' Both mouse and key releases recompute button states, so selection changes made either
        ' way update edit and delete enablement.
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        ' Double-click triggers the edit button and then refreshes button states.
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick

    End Sub

    '********************************************************************************
    'Function	: InitListView
    'Description : ListView初期化 列設定
    'Parameter	: void
    'Return		: void
    '********************************************************************************
    Private Sub InitListView()
        '項目名称の表示など
        IT6Ph233Plugin.Library.CFormUtility.SetListViewStyle(Me.lstTitle, Me.EditContextMenu, Me.ctlIconList.Items, True)


        '列名設定ListView列幅を調整します。
        Utility.CAuthICCServerGroupServerInfo.ResetListColumns(m_ParameterInfo.ICCServerGroupServerInfoListColumn, Me.lstTitle)

    End Sub

    '********************************************************************************
    'Function	: GetItemData
    'Description : 列に表示する文字列を返す
    'Parameter	: 
    '    objIccServerGroupServerInfo:CIccServerGroupServerInfo
    '    intItemNo:Integer
    'Return		: String
    '********************************************************************************
    Private Function GetItemData(ByVal objIccServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo, _
                          ByVal intItemNo As Integer) As String
        ' intItemNo is a column's ItemNo, not its display position; unknown numbers give an empty
        ' string, so an unmapped column shows blank rather than failing.
        Select Case intItemNo
            Case 0  '状態
                Return (m_ParameterInfo.GetStatusMessage(objIccServerGroupServerInfo.EditFlag))
            Case 1  '番号
                ' Index is a string padded to two digits plus one trailing space, e.g. "3" becomes
                ' "03 " and "12" stays "12 ".
                Return (objIccServerGroupServerInfo.Index.PadLeft(2, "0"c) + New String(" "c, 1))
            Case 2  'サーバー種別
                Return (m_ParameterInfo.GetServerKind(objIccServerGroupServerInfo))
            Case 3  'サーバーアドレス
                Return (m_ParameterInfo.GetServerAddress(objIccServerGroupServerInfo))
            Case Else
                Return ("")
        End Select
    End Function

    '********************************************************************************
    'Function	: DispListView
    'Description : リストビューにデータ表示
    'Parameter	: void
    'Return		: void
    '********************************************************************************
    Private Sub DispListView()
        ' Rebuilds every row from the working list; the first cell is always the status text with
        ' its icon, and the later cells follow the visible configured columns.
        Dim i As Integer
        Dim objListViewItem As ListViewItem

        ' BeginUpdate/EndUpdate suppress redraw while all rows are rebuilt, and the wait cursor
        ' covers the rebuild.
        Cursor = Cursors.WaitCursor
        lstTitle.BeginUpdate()
        lstTitle.Items.Clear()

        ' Clearing the sorter keeps rows in the order of the data list instead of being reordered
        ' as they are added.
        lstTitle.ListViewItemSorter = Nothing

        For Each objIccServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList
            objListViewItem = lstTitle.Items.Add(GetItemData(objIccServerGroupServerInfo, 0), _
                                                 UCtlIconListAuth.GetImageIndex(objIccServerGroupServerInfo.EditFlag))
            ' Configured column 0 is taken as the status cell already added above, so this starts
            ' at 1; hidden columns add no sub-item, which DispListViewItem relies on when it
            ' counts only visible columns.
            For i = 1 To m_ParameterInfo.ICCServerGroupServerInfoListColumn.Count - 1
                If m_ParameterInfo.ICCServerGroupServerInfoListColumn(i).ColumnVisible Then
                    objListViewItem.SubItems.Add(GetItemData(objIccServerGroupServerInfo, m_ParameterInfo.ICCServerGroupServerInfoListColumn(i).ItemNo))
                End If
            Next

            ' Tag holds the list position derived from Index, e.g. Index "3" gives Tag 2;
            ' GetObjectIndex reads it back.
            objListViewItem.Tag = Convert.ToInt32(objIccServerGroupServerInfo.Index) - 1
        Next
        lstTitle.EndUpdate()

        ' Selects the first row when nothing is selected, so a non-empty list always opens with a
        ' row to act on.
        If lstTitle.Items.Count > 0 AndAlso lstTitle.SelectedItems.Count = 0 Then
            lstTitle.Items(0).Selected = True

        End If

        ' Runs after selection is settled so button states match the selected row.
        SetButtonsEnabled()
        Cursor = Cursors.Default
    End Sub

    '********************************************************************************
    'Function	: DispListViewItem
    'Description : アイテム表示
    'Parameter	: 
    '    objListViewItem:ListViewItem
    'Return		: void
    '********************************************************************************
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Redraws one existing row in place without rebuilding the list; it must add sub-items in
        ' the same order as DispListView.
        Dim i As Integer
        Dim intItemNo As Integer

        ' Points the shared cursor at this row's entry so each GetObject read below returns that
        ' entry.
        intObjectIndex1 = GetObjectIndex(objListViewItem)
        With GetObject
            objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(.EditFlag)

            ' intItemNo counts only visible columns, so it tracks sub-item positions; e.g. with
            ' columns 1 hidden and 2, 3 visible, columns 2 and 3 write sub-items 1 and 2.
            intItemNo = 0

            objListViewItem.SubItems(intItemNo).Text = GetItemData(GetObject, 0)
            For i = 1 To m_ParameterInfo.ICCServerGroupServerInfoListColumn.Count - 1
                If m_ParameterInfo.ICCServerGroupServerInfoListColumn(i).ColumnVisible Then
                    intItemNo += 1
                    objListViewItem.SubItems(intItemNo).Text = GetItemData(GetObject, _
                                                                           m_ParameterInfo.ICCServerGroupServerInfoListColumn(i).ItemNo)
                End If
            Next
        End With
    End Sub

#Region " IAbsView Interface "

    '********************************************************************************
    'Function	: GetObject
    'Description : 現在のインデックスのオブジェクト
    'Parameter	: void
    'Return		: CIccServerGroupServerInfo
    '********************************************************************************
    Private Property GetObject() As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
        Get
            ' Returns the working entry at intObjectIndex1, so the result depends on whichever
            ' caller last set that field.
            Return (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Item(intObjectIndex1))
        End Get
        Set(ByVal Value As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            ' Replaces the element at intObjectIndex1 in the working list; DialogToObject uses
            ' this to store an edited entry.
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intObjectIndex1) = Value
        End Set
    End Property

    '********************************************************************************
    'Function	: GetObjectIndex
    'Description : オブジェクトのインデックス番号取得
    'Parameter	: 
    '    intListViewItem:ListViewItem
    'Return		: Integer
    '********************************************************************************
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Tag was set in DispListView to Index minus one, so this gives the working-list position.
        Return (Convert.ToInt32(intListViewItem.Tag))
    End Function

    '********************************************************************************
    'Function	: SelectedObject
    'Description : 選択されているオブジェクトを返す
    'Parameter	: 
    '    intSelectedIndex:Integer
    'Return		: DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
    '********************************************************************************
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
        ' As a side effect this moves the shared cursor to the selected entry, so later GetObject
        ' calls see it too.
        intObjectIndex1 = SelectedObjectIndex(intSelectedIndex)
        ' -1 means nothing is selected, and Nothing is returned instead of reading the list.
        If intObjectIndex1 < 0 Then
            Return (Nothing)
        Else
            Return (Me.GetObject)
        End If
    End Function

    '********************************************************************************
    'Function	: SelectedObjectIndex
    'Description : 選択されているオブジェクトのインデックスを返す
    'Parameter	: 
    '    intSelectedIndex:Integer
    'Return		: Integer
    '********************************************************************************
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' intSelectedIndex is a position within SelectedItems, not within the data list.
        If Me.lstTitle.SelectedItems.Count = 0 Then
            Return (-1)
        Else
            Return (GetObjectIndex(Me.lstTitle.SelectedItems(intSelectedIndex)))
        End If
    End Function

#End Region

#Region " イベント処理 "

    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the list when the view loads.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DispListView()

    End Sub

    ''' <summary>
    ''' Sets edit and delete enablement from the number of selected rows and their state.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        ' None selected disables both; one enables edit and enables delete only if the entry
        ' exists; several disable edit and enable delete only when GetSelectedRowStatus reports no
        ' deleted state.
        Select Case lstTitle.SelectedItems.Count
            Case 0
                'ボタンの処理
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)

            Case 1
                ' SelectedObject(0) also moves the shared cursor to this row.
                With SelectedObject(0)

                    'ボタンの処理
                    SetEnabledEditButton(True)

                    ' Only an existing entry can be deleted when a single row is selected.
                    If .IsExist = True Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If
                End With
            Case Else
                '複数選択(選択内容をチェックボタンの処理を制御)
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)

                'ボタンの処理
                SetEnabledDeleteButton(Not bolDeleted)

                '複数選択で編集は不可
                SetEnabledEditButton(False)
        End Select
    End Sub

    '********************************************************************************
    'Function	: GetSelectedRowStatus
    'Description : 行がすべて編集されているか調べる
    'Parameter	: 
    '    objDataExist:CParameterInfo.DataExistStatus
    '    bolAllEdited:Boolean
    '    bolDeleted:Boolean
    'Return		: void
    '********************************************************************************
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                     ByRef bolAllEdited As Boolean, _
                                     ByRef bolDeleted As Boolean)
        ' Counts entry, existing and deleted entries across the selection and reports them through
        ' the three ByRef flags.
        Dim i As Integer
        Dim intEntryCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intDeleteCount As Integer = 0

        ' Each SelectedObject(i) call moves the shared cursor, so it ends on the last selected
        ' entry.
        For i = 0 To (Me.lstTitle.SelectedItems.Count - 1)
            With SelectedObject(i)
                If .IsEntry = True Then
                    intEntryCount += 1
                End If
                If .IsExist = True Then
                    intExistCount += 1
                End If
                If .IsDeleted = True Then
                    intDeleteCount += 1
                End If
            End With
        Next

        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' bolAllEdited is True only when every selected entry is an entry, e.g. 3 of 3.
        If intEntryCount = Me.lstTitle.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        ' bolDeleted is True when no selected entry exists or any is deleted; e.g. 3 selected, 2
        ' existing, 0 deleted gives False, so SetButtonsEnabled enables delete.
        If intExistCount > 0 Then
            If intDeleteCount > 0 Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the edit button, its context menu item and the main view's menu item in the same
    ''' state.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        Me.btnEdit_Acs.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled

        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Keeps the delete button, its context menu item and the main view's remove menu item in the
    ''' same state.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled

        Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so double-click does
        ' nothing while edit is disabled.
        Me.btnEdit_Acs.PerformClick()
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Routes the context menu item through the button so both share one handler path.
        Me.btnEdit_Acs.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Routes the context menu item through the button so both share one handler path.
        Me.btnDelete_Acs.PerformClick()
    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' First checks every selected server against registered groups and aborts the whole delete
        ' on the first match, before asking for confirmation.
        Dim i As Integer
        Dim tmp As String

        For i = 0 To (Me.lstTitle.SelectedItems.Count - 1)
            SelectedObject(i)
            For Each objIccServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList

                ' Only groups marked with IsEntryInfo are checked; the group's ServerSelect1 and
                ' ServerSelect2 are compared as strings with the selected entry's Index.
                If objIccServerGroupServerInfo.IsEntryInfo Then

                    tmp = objIccServerGroupServerInfo.ServerSelect1.ToString
                    If tmp = SelectedObject(i).Index.ToString Then
                        ' Showing the error and returning leaves every selected entry unchanged,
                        ' including any checked earlier in the loop.
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInICCServerGroup", "")
                        Return
                    End If

                    tmp = objIccServerGroupServerInfo.ServerSelect2.ToString
                    If tmp = SelectedObject(i).Index.ToString Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInICCServerGroup", "")
                        Return
                    End If

                End If
            Next
        Next

        ' Changes data only after the user confirms with Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = System.Windows.Forms.DialogResult.Yes Then

            For i = 0 To (Me.lstTitle.SelectedItems.Count - 1)

                With SelectedObject(i)

                    ' Modify or None becomes Delete; Add, Import or Copy becomes NoEntry; any
                    ' other flag is left as it is.
                    Select Case .EditFlag
                        Case EEditFlag.Modify, EEditFlag.None
                            '変更あり・変更なし->削除
                            .EditFlag = EEditFlag.Delete
                        Case EEditFlag.Add
                            '追加->未登録
                            .EditFlag = EEditFlag.NoEntry

                        Case EEditFlag.Import, EEditFlag.Copy
                            '->未登録
                            .EditFlag = EEditFlag.NoEntry
                    End Select

                    '初期値を設定
                    .SetDefault()

                    ' DispListViewItem resets the shared cursor from this row's Tag before
                    ' redrawing it.
                    DispListViewItem(Me.lstTitle.SelectedItems(i))
                End With
            Next

            ' Recomputes buttons after the flags change, since delete enablement depends on
            ' IsExist and IsDeleted.
            SetButtonsEnabled()

            'Dataの変更
            Me.RollbackOrijin()

            Me.lstTitle.Focus()

            ' Runs after the data change and rollback so the tree reflects the final list state.
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

        End If
    End Sub

    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
        ' Baseline entry at the same position in DeviceDataB02, used to decide the edit flag after
        ' editing.
        Return (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intIndex))
    End Function

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objIccServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
        Dim intObjectoIndex1 As Integer
        Dim EditIccServerGroupServerDialog As GUI.Setting.Authentication.AuthServer.FEditIccServerGroupServer
        Dim objEditDialog As Form

        ' Position of the first selected row in the working list.
        intObjectoIndex1 = SelectedObjectIndex(0)

        EditIccServerGroupServerDialog = New GUI.Setting.Authentication.AuthServer.FEditIccServerGroupServer(Me.m_ParameterInfo, Me.m_DeviceInfo)
        objEditDialog = EditIccServerGroupServerDialog
        ' The dialog gets copies of the working and baseline entries, so cancelling leaves both
        ' lists unchanged.
        EditIccServerGroupServerDialog.EditIccServerGroupServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intObjectoIndex1).Copy
        EditIccServerGroupServerDialog.OriginalIccServerGroupServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intObjectoIndex1).Copy

        ' Data is stored and the row redrawn only on OK; buttons, rollback and tree refresh run
        ' either way.
        If objEditDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' 変更データ保存処理
            objIccServerGroupServerInfo = EditIccServerGroupServerDialog.EditIccServerGroupServerInfo

            DialogToObject(objIccServerGroupServerInfo, intObjectoIndex1)

            DispListViewItem(lstTitle.SelectedItems(0))
        End If

        SetButtonsEnabled()

        ' The dialog is disposed here because ShowDialog does not dispose it on close.
        EditIccServerGroupServerDialog.Dispose()
        EditIccServerGroupServerDialog = Nothing

        'Dataの変更
        Me.RollbackOrijin()

        Me.lstTitle.Focus()

        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
    End Sub

    '********************************************************************************
    'Function	: DialogToObject
    'Description : ダイアログの編集結果をオブジェクトに設定
    'Parameter	: 
    '    objIccServerGroupServerInfo:CIccServerGroupServerInfo
    '    intObjectIndex:Integer
    'Return		: void
    '********************************************************************************
    Private Sub DialogToObject(ByRef objIccServerGroupServerInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo, _
                               ByVal intObjectIndex As Integer)
        ' Sets the edited entry's flag against the baseline at the same position and stores it in
        ' the working list.
        Dim editflag As EEditFlag

        editflag = GetOriginalInfo(intObjectIndex).EditFlag

        ' An edit that matches the baseline takes back the baseline flag, e.g. a Modify entry
        ' changed back to its original values returns to the baseline's None.
        If objIccServerGroupServerInfo.Equals(GetOriginalInfo(intObjectIndex)) Then
            objIccServerGroupServerInfo.EditFlag = editflag

        Else
            ' A differing entry moves from None to Modify or from NoEntry to Add and is marked
            ' IsEntryInfo; for any other baseline flag it keeps the flag it came back from the
            ' dialog with.
            Select Case editflag
                Case EEditFlag.None
                    '変更なし -> 変更あり
                    objIccServerGroupServerInfo.EditFlag = EEditFlag.Modify
                    objIccServerGroupServerInfo.IsEntryInfo = True
                Case EEditFlag.NoEntry
                    '未登録 -> 追加
                    objIccServerGroupServerInfo.EditFlag = EEditFlag.Add
                    objIccServerGroupServerInfo.IsEntryInfo = True
            End Select
        End If


        ' Sets the shared cursor so the GetObject setter below writes to the edited position.
        Me.intObjectIndex1 = intObjectIndex


        Me.GetObject = objIccServerGroupServerInfo


    End Sub

    '********************************************************************************
    'Function	: RollbackOrijin
    'Description : 本体と中身比較
    'Parameter	: void
    'Return		: Boolean(True:本体 >< B_02 False:本体　＝＝ B_02)
    '********************************************************************************
    Private Function RollbackOrijin() As Boolean
        '1) 中身を比較
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList) Then
            'Rollback＆Dataの変更

            '2)各々の編集フラグと登録状態再確認
            'EditFlag
            For i As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Count - 1
                ' If any entry's EditFlag or IsEntry differs from the baseline, it returns True at
                ' once and restores nothing.
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).EditFlag) _
                Then
                    Return (True)
                End If

                '登録状態
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).IsEntry.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).IsEntry) Then
                    Return (True)
                End If

            Next

            '3)各々の中身を比較
            For i As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Count - 1
                ' Reached only when every flag and entry state matches the baseline; each entry
                ' whose contents still differ is replaced with a copy of its baseline entry.
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i)) Then
                    'Rollback
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).Copy

                End If
            Next
        End If

        ' False is returned both when the lists were equal and after restoring entries, e.g. flags
        ' all None but one address changed leads to that entry being restored and False returned.
        Return (False)
    End Function

#End Region


    Public Sub Refrash()
        ' Returns at once without changing the list or its buttons.
        Return
    End Sub

End Class
End Namespace
