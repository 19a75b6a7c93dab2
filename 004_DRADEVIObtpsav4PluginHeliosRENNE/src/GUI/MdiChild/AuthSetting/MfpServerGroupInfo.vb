' Shows the device's authentication server groups in a ListView and lets the user edit, delete or
' mark one as default, keeping each group's edit flag consistent with the baseline list in
' DeviceDataB02. DispListView rebuilds every row from DeviceData, and DispListViewItem refreshes a
' single row; each row's Tag holds the group's zero-based list position. The field intObjectIndex
' chooses the element that the GetObject property reads or replaces, and several helpers set it as
' a side effect, so it must be set right before each GetObject use. Each button handler changes
' data and flags, refreshes rows, recomputes button states and asks m_ParameterInfo to update the
' tree.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.AuthServer
Imports <xmlns:ns="http://www.w3.org/2000/svg">
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports CServerGroupInfo = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo

Namespace GUI.MdiChild.AuthSetting
Public Class MfpServerGroupInfo
    Inherits AbstractMfpView

#Region "初期化"
    ''' <summary>
    ''' Built in myInit with the parameter info's title; the delete handler uses it for its yes/no
    ''' confirmation.
    ''' </summary>
    Dim myMessageBox As CMessageBox
    ''' <summary>
    ''' Cached default group number as text, loaded from DeviceData in DispListView and rewritten by
    ''' ChangeDefault; GetItemData and SetButtonsEnabled compare each group against it through
    ''' IsDefault.
    ''' </summary>
    Dim myDefaultServerGroup As String
    ''' <summary>
    ''' Default group number captured when the view loads, so setListViewItemStatus can tell whether
    ''' the default has moved since then.
    ''' </summary>
    Dim myOriginalDefaultSubjectNo As String
    ''' <summary>
    ''' Shared cursor into ServerGroupInfoList that GetObject reads and writes; GetObjectIndex
    ''' callers, SelectedObject, DispListViewItem and DialogToObject all overwrite it.
    ''' </summary>
    Dim intObjectIndex As Integer

    Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As DataObjectV719.CDevice, _
            ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor receives the three info objects that the rest of this class reads
        ' through its m_ fields.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Must run after InitializeComponent, because myInit styles and hooks up designer controls
        ' that do not exist before it.
        myInit()
    End Sub
#End Region

#Region "ヘルパーメソッド"
    ''' <summary>
    ''' Builds the message box, applies shared styling and the context menu, prepares the list
    ''' columns, then attaches the list's mouse, key and double-click handlers at run time.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        InitListView()
        AddHandler lstServerGroupInfo.MouseUp, AddressOf lstServerGroupInfo_MouseUp
        AddHandler lstServerGroupInfo.KeyUp, AddressOf lstServerGroupInfo_KeyUp
        AddHandler lstServerGroupInfo.DoubleClick, AddressOf lstServerGroupInfo_DoubleClick
    End Sub

    ''' <summary>
    ''' Applies the shared list style with the icon images and builds the columns from the
    ''' ServerGroupInfoColumn configuration, which DispListView and DispListViewItem later walk.
    ''' </summary>
    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstServerGroupInfo, EditContextMenu, ctlIconList.Items, True)
        Utility.CServerGroupInfo.ResetListColumns(m_ParameterInfo.ServerGroupInfoColumn, lstServerGroupInfo)
    End Sub

    ''' <summary>
    ''' Maps a column item number to its cell text: 0 is status, 1 is group number, 2 is name, 3 is
    ''' connection setting, and any other number gives an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objServerGroupInfo As CServerGroupInfo, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0  '状態
                Return m_ParameterInfo.GetStatusMessage(objServerGroupInfo.EditFlag)
            Case 1  'サーバーグループ
                '取得する文字列
                Dim tmpStr As String = objServerGroupInfo.Index.PadLeft(2, "0")
                '既定のサーバーグループには"*"を、それ以外には空白を追加
                If objServerGroupInfo.IsDefault(myDefaultServerGroup) Then
                    ' Example: Index "3" pads to "03" and becomes "03*" for the default group or
                    ' "03 " otherwise, so every number has the same width;
                    ' btnSetDefault_Acsd_Click later parses this text back.
                    tmpStr = tmpStr & "*"
                Else
                    tmpStr = tmpStr & New String(" "c, 1)
                End If
                Return tmpStr

            Case 2  '名称
                '名称
                Return m_ParameterInfo.GetServerGroupInfoName(objServerGroupInfo)
            Case 3  '接続設定
                Return m_ParameterInfo.GetServerGroupInfoConnectSetting(objServerGroupInfo)

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Rebuilds the whole list from DeviceData, refreshes the cached default, and then recomputes
    ''' button states; btnSetDefault_Acsd_Click calls it after changing the default.
    ''' </summary>
    Public Sub DispListView()
        'サーバーグループ一覧のListView
        Dim intColumnIndex As Integer
        Dim objAddItem As ListViewItem

        Me.Cursor = Cursors.WaitCursor

        ' Refreshed before the rows are built, because GetItemData marks the default row with this
        ' value.
        myDefaultServerGroup = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup
        lstServerGroupInfo.BeginUpdate()
        lstServerGroupInfo.Items.Clear()
        ' With no sorter the rows stay in list order, which ChangeDefault and
        ' setListViewItemStatus rely on when they reach rows by position.
        lstServerGroupInfo.ListViewItemSorter = Nothing
        For Each objServerGroupInfo As CServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
            objAddItem = lstServerGroupInfo.Items.Add(GetItemData(objServerGroupInfo, 0), UCtlIconListAuth.GetImageIndex(objServerGroupInfo.EditFlag))

            ' Column 0 is always the item text; later columns become subitems only when visible,
            ' so subitem numbers count visible columns only.
            For intColumnIndex = 1 To m_ParameterInfo.ServerGroupInfoColumn.Count - 1
                If (m_ParameterInfo.ServerGroupInfoColumn.Item(intColumnIndex)).ColumnVisible Then
                    objAddItem.SubItems.Add(GetItemData(objServerGroupInfo, m_ParameterInfo.ServerGroupInfoColumn.Item(intColumnIndex).ItemNo))
                End If
            Next

            ' Stores the zero-based list position, e.g. Index "1" gives 0; GetObjectIndex reads it
            ' back to reach the same element through GetObject.
            objAddItem.Tag = Convert.ToInt32(objServerGroupInfo.Index) - 1
        Next
        lstServerGroupInfo.EndUpdate()
        ' Items.Clear drops every selection, so this selects the first row whenever the list is
        ' not empty.
        If lstServerGroupInfo.Items.Count > 0 AndAlso lstServerGroupInfo.SelectedItems.Count = 0 Then
            lstServerGroupInfo.Items(0).Selected = True
        End If
        SetButtonsEnabled()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Rewrites one row's icon and cells from its list element; it moves intObjectIndex to that row
    ''' as a side effect.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim objServerGroupInfo As CServerGroupInfo
        Dim intColumnIndex As Integer
        Dim intSubItemIndex As Integer

        intObjectIndex = GetObjectIndex(objListViewItem)
        objServerGroupInfo = GetObject
        objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(objServerGroupInfo.EditFlag)

        ' The subitem counter moves forward only for visible columns, matching the order
        ' DispListView used, so each text lands in the cell it was created for.
        intSubItemIndex = 0
        objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objServerGroupInfo, 0)
        For intColumnIndex = 1 To m_ParameterInfo.ServerGroupInfoColumn.Count - 1
            If (m_ParameterInfo.ServerGroupInfoColumn.Item(intColumnIndex)).ColumnVisible Then
                intSubItemIndex += 1
                objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objServerGroupInfo, m_ParameterInfo.ServerGroupInfoColumn.Item(intColumnIndex).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns a row's Tag back into the list position that DispListView stored.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Returns the group behind the n-th selected row, or Nothing when nothing is selected; it
    ''' leaves intObjectIndex pointing at that group, or at -1.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CServerGroupInfo
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        End If
        Return GetObject
    End Function

    ''' <summary>
    ''' Gives -1 when nothing is selected; otherwise the intSelectedIndex-th selected row must
    ''' exist.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstServerGroupInfo.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstServerGroupInfo.SelectedItems(intSelectedIndex))
    End Function
#End Region

#Region "イベント ハンドラ"
    '----------------------------------------------
    '本クラスに該当する設定情報の保持
    '----------------------------------------------
    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DispListView fills the list and the cached default first; the same DeviceData value is
        ' then kept as the starting default for later comparisons.
        DispListView()
        myOriginalDefaultSubjectNo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup
    End Sub

    '----------------------------------------------
    'ボタン使用可否設定
    '----------------------------------------------
    Public Sub SetButtonsEnabled()
        ' Decides button states from the selection: none selected disables all three actions; one
        ' selected enables edit, enables default only for a non-default existing group, and
        ' enables delete only for an existing group; several selected allow delete only.
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        Select Case lstServerGroupInfo.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultSettingButton(False)
            Case 1
                Dim objServerGroupInfo As CServerGroupInfo = SelectedObject(0)
                SetEnabledEditButton(True)
                ' Set before the existence check on purpose, so that a group that does not exist
                ' has its default action turned off again below.
                SetEnabledDefaultSettingButton(Not objServerGroupInfo.IsDefault(myDefaultServerGroup))
                If objServerGroupInfo.IsExist Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                    SetEnabledDefaultSettingButton(False)
                End If
            Case Else
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                ' Choosing a default or editing needs exactly one row, so both stay off for a
                ' multi-row selection.
                SetEnabledDefaultSettingButton(False)
                SetEnabledEditButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the button, the context-menu item and the main form's menu item in the same enabled
    ''' state.
    ''' </summary>
    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        btnSetDefault_AcsD.Enabled = bEnabled
        ctmDefaultSetting.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    '----------------------------------------------
    '選択行の状態取得
    '----------------------------------------------
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                            ByRef bolAllEdited As Boolean, _
                                            ByRef bolDeleted As Boolean)
        Dim intRowIndex As Integer
        Dim intEntryDataCount As Integer = 0
        Dim intExistDataCount As Integer = 0
        Dim intDeletedDataCount As Integer = 0
        ' Each SelectedObject call also moves intObjectIndex, so after the loop it points at the
        ' last selected group.
        For intRowIndex = 0 To lstServerGroupInfo.SelectedItems.Count - 1
            Dim objServerGroupInfo As CServerGroupInfo = SelectedObject(intRowIndex)
            If (objServerGroupInfo.IsEntry) Then
                intEntryDataCount += 1
            End If

            If (objServerGroupInfo.IsExist) Then
                intExistDataCount += 1
            End If

            If (objServerGroupInfo.IsDeleted) Then
                intDeletedDataCount += 1
            End If
        Next
        objDataExist = If(intExistDataCount = 0, CParameterInfo.DataExistStatus.NoEntryData, CParameterInfo.DataExistStatus.ExistEntryData)
        ' True only when every selected group is an entry.
        bolAllEdited = If(intEntryDataCount = lstServerGroupInfo.SelectedItems.Count, True, False)
        ' With no existing group among the selection this is True; otherwise it is True if any
        ' selected group is deleted. Example: three selected, two existing, none deleted gives
        ' False, so SetButtonsEnabled enables delete.
        bolDeleted = If(intExistDataCount > 0, If(intDeletedDataCount > 0, True, False), True)
    End Sub

    '----------------------------------------------
    '編集ボタン使用可否設定
    '----------------------------------------------
#Region "ボタン処理を設定"
    ''' <summary>
    ''' Keeps the edit button, the context-menu item and the main form's menu item in the same
    ''' enabled state.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    '----------------------------------------------
    '削除ボタン使用可否設定
    '----------------------------------------------
    Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
        ' Keeps the delete button, the context-menu item and the main form's menu item in the same
        ' enabled state.
        btnDelete_AcsD.Enabled = blnEnabled
        ctmDelete.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled
    End Sub

    '----------------------------------------------
    'サーバーグループ一覧ダブルクリック時
    '----------------------------------------------
    Private Sub lstServerGroupInfo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only while the button is enabled, so a double-click opens the
        ' editor only when SetButtonsEnabled allowed editing.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    '----------------------------------------------
    'サーバーグループ一覧キーボードイベント発生時
    '----------------------------------------------
    Private Sub lstServerGroupInfo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Keyboard navigation can change the selection, so button states are recomputed
        ' afterwards.
        SetButtonsEnabled()
    End Sub

    '----------------------------------------------
    'サーバーグループ一覧マウスボタンアップ時
    '----------------------------------------------
    Private Sub lstServerGroupInfo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A mouse click can change the selection, so button states are recomputed afterwards.
        SetButtonsEnabled()
    End Sub

    '----------------------------------------------
    'コンテキストメニュー[編集]押下時に編集ボタンのクリックを発生
    '----------------------------------------------
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sends the menu command through the button so both share one code path and its enabled
        ' check.
        btnEdit_AcsD.PerformClick()
    End Sub

    '----------------------------------------------
    'コンテキストメニュー[削除(L)]押下時に削除ボタンのクリックを発生
    '----------------------------------------------
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sends the menu command through the button so both share one code path and its enabled
        ' check.
        btnDelete_AcsD.PerformClick()
    End Sub

    '----------------------------------------------
    'コンテキストメニュー[既定に設定(U)]押下時に既定ボタンのクリックを発生
    '----------------------------------------------
    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sends the menu command through the button so both share one code path and its enabled
        ' check.
        btnSetDefault_AcsD.PerformClick()
    End Sub

#End Region

#Region "ボタン処理"
    '----------------------------------------------
    '削除ボタン押下時の処理
    '----------------------------------------------
    Private Sub btnDelete_AcsD_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs)
        Dim intRowIndex As Integer
        Dim objServerGroupInfo As CServerGroupInfo
        Dim objDialogResult As DialogResult

        ' Nothing changes unless the user answers Yes.
        objDialogResult = myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem")
        If objDialogResult = DialogResult.Yes Then
            For intRowIndex = 0 To lstServerGroupInfo.SelectedItems.Count - 1
                objServerGroupInfo = SelectedObject(intRowIndex)

                ' Edit and Normal groups become Delete; Apply, DefaultEdit and DefaultApply become
                ' AddDelete; any other flag is left as it is.
                Select Case objServerGroupInfo.EditFlag
                    Case CEnumDefine.EEditFlag.Edit, CEnumDefine.EEditFlag.Normal
                        'Helios不具合　No.111 サーバグループ暗号化レベルを編集後、削除を行ったら編集により追加した暗号化レベルが特権設定に反映されていない対応で追加
                        objServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.Delete
                    Case CEnumDefine.EEditFlag.Apply
                        objServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.AddDelete
                    Case CEnumDefine.EEditFlag.DefaultEdit, CEnumDefine.EEditFlag.DefaultApply
                        objServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.AddDelete
                End Select

                ' When the default group is removed, ChangeDefault picks the first entry group in
                ' list order, or "1" if none.
                If (objServerGroupInfo.IsDefault(myDefaultServerGroup)) Then
                    ChangeDefault()
                End If
                objServerGroupInfo.SetDefault()
                ' Refreshes the same selected row that SelectedObject read above, so the cells
                ' show the new flag.
                DispListViewItem(lstServerGroupInfo.SelectedItems(intRowIndex))
            Next
            SetButtonsEnabled()
            ' Run after the loop, so every selected group's new flag is in place before the list
            ' is compared with the baseline.
            RollbackOrijin()
            lstServerGroupInfo.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub


    ''' <summary>
    ''' Baseline copy of the group at the same list position, taken from DeviceDataB02.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CServerGroupInfo
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(intIndex)
    End Function

    '----------------------------------------------
    '編集ボタン押下時の処理
    '----------------------------------------------
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs)
        Dim intSelectedIndex As Integer
        Dim objFEditServerGroup As FEditServerGroup
        Dim intDefaultSubjectNo As Integer

        ' Only the first selected row is edited; SetButtonsEnabled enables this action only for a
        ' single selection.
        intSelectedIndex = SelectedObjectIndex(0)
        objFEditServerGroup = New FEditServerGroup(m_ParameterInfo, m_DeviceInfo)
        With objFEditServerGroup
            ' The dialog works on a copy, so Cancel leaves the stored group untouched.
            .EditServerGroupInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(intSelectedIndex).Copy
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                'OKボタンが押された場合は、DisplistviewItemに設定。
                Dim objServerGroupInfo As CServerGroupInfo = .EditServerGroupInfo
                ' Writes the edited copy back with its corrected flag and leaves intObjectIndex on
                ' that group, which the GetObject check below relies on.
                DialogToObject(objServerGroupInfo, intSelectedIndex)
                ' Example: default "3" gives 2; Convert.ToInt32 turns Nothing into 0, which gives
                ' -1 and forces ChangeDefault below.
                intDefaultSubjectNo = Convert.ToInt32(myDefaultServerGroup) - 1
                If intDefaultSubjectNo < 0 Then
                    '節番号が0より小さい時0をセット
                    intSelectedIndex = 0
                Else
                    intSelectedIndex = intDefaultSubjectNo
                End If
                '入力済みでない場合、または既定が未設定の場合は既定を再設定
                If Not GetObject.IsEntry Or intDefaultSubjectNo < 0 Then
                    ' Picks the first entry group as default, or "1" if there is none.
                    ChangeDefault()
                End If
                DispListViewItem(lstServerGroupInfo.SelectedItems(0))
            End If
        End With

        SetButtonsEnabled()
        ' The dialog is disposed only after its result has been copied out.
        objFEditServerGroup.Dispose()
        objFEditServerGroup = Nothing
        RollbackOrijin()
        lstServerGroupInfo.Focus()
        'ツリーのステータス更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Scans ServerGroupInfoList in order, makes the first entry group the default in both
    ''' DeviceData and the cache, and refreshes that row and the first row; ListView rows are
    ''' reached by the same position because DispListView adds them in list order.
    ''' </summary>
    Private Sub ChangeDefault()
        'リストの先頭から順番に入力済みのグループ番号を探し、
        '存在する場合は、デフォルトに設定。
        Dim intListIndex As Integer = 0
        For Each objServerGroupInfo As CServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
            If objServerGroupInfo.IsEntry Then
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = objServerGroupInfo.Index
                myDefaultServerGroup = objServerGroupInfo.Index
                'リストを更新
                DispListViewItem(lstServerGroupInfo.Items(intListIndex))
                DispListViewItem(lstServerGroupInfo.Items(0))
                Exit Sub
            End If
            intListIndex += 1
        Next
        '1件も有効なグループNoがない場合"1"をデフォルトに設定。
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = "1"
        myDefaultServerGroup = "1"
    End Sub

    ''' <summary>
    ''' Re-derives each row's flag against the baseline: it stops at the first row whose baseline is
    ''' AddDelete while its current flag is Apply, restores the baseline flag when data and default
    ''' are unchanged, and otherwise sets Apply, Delete or Edit.
    ''' </summary>
    Private Sub setListViewItemStatus()
        For intListIndex As Integer = 0 To lstServerGroupInfo.Items.Count - 2
            ' GetObject reads this position, so the cursor must match the row before any
            ' comparison.
            intObjectIndex = intListIndex
            If GetOriginalInfo(intListIndex).EditFlag = CEnumDefine.EEditFlag.AddDelete AndAlso GetObject.EditFlag = CEnumDefine.EEditFlag.Apply Then
                Exit For
            End If

            Dim iniEditFlag As CEnumDefine.EEditFlag = GetOriginalInfo(intListIndex).EditFlag
            If GetObject.Equals(GetOriginalInfo(intListIndex)) AndAlso myOriginalDefaultSubjectNo.Equals(myDefaultServerGroup) Then
                GetObject.EditFlag = iniEditFlag
            ElseIf myOriginalDefaultSubjectNo.Equals(GetObject) OrElse myDefaultServerGroup.Equals(GetObject) Then
                If GetObject.EditFlag = CEnumDefine.EEditFlag.Normal OrElse GetObject.EditFlag = CEnumDefine.EEditFlag.AddDelete Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            ElseIf GetObject.Equals(GetOriginalInfo(intListIndex)) Then
                GetObject.EditFlag = iniEditFlag
            Else
                ' A group that was AddDelete in the baseline and now differs has been re-added, so
                ' it becomes Apply; other changed groups become Delete if no longer an entry, else
                ' Edit.
                If iniEditFlag = CEnumDefine.EEditFlag.AddDelete Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.Apply
                Else
                    If Not GetObject.IsEntry() Then
                        GetObject.EditFlag = CEnumDefine.EEditFlag.Delete
                    Else
                        GetObject.EditFlag = CEnumDefine.EEditFlag.Edit
                    End If
                End If
            End If

            DispListViewItem(lstServerGroupInfo.Items(intListIndex))
        Next
    End Sub

    ''' <summary>
    ''' Sets the edited copy's flag against the baseline and stores it at intObjectIndex1, also
    ''' moving intObjectIndex there.
    ''' </summary>
    Private Sub DialogToObject(ByRef objServerGeoupInfo As CServerGroupInfo, _
                               ByVal intObjectIndex1 As Integer)

        '閉じるボタンを押した時と同じ
        Dim iniEditFlag As CEnumDefine.EEditFlag = GetOriginalInfo(intObjectIndex1).EditFlag


        ' Editing a group back to its baseline data restores the baseline flag, so the row no
        ' longer shows as changed.
        If objServerGeoupInfo.Equals(GetOriginalInfo(intObjectIndex1)) Then
            objServerGeoupInfo.EditFlag = iniEditFlag
        Else
            Select Case iniEditFlag
                ' Normal becomes Edit and AddDelete becomes Apply, both marked as entries; any
                ' other flag keeps the value it came back from the dialog with.
                Case CEnumDefine.EEditFlag.Normal
                    objServerGeoupInfo.EditFlag = CEnumDefine.EEditFlag.Edit
                    objServerGeoupInfo.IsEntryInfo = True
                Case CEnumDefine.EEditFlag.AddDelete
                    objServerGeoupInfo.EditFlag = CEnumDefine.EEditFlag.Apply
                    objServerGeoupInfo.IsEntryInfo = True
                Case Else
            End Select
        End If
        intObjectIndex = intObjectIndex1
        GetObject = objServerGeoupInfo
    End Sub

    ''' <summary>
    ''' Reads or replaces the list element at intObjectIndex; callers must set that field first,
    ''' because nothing here checks its range.
    ''' </summary>
    Private Property GetObject() As CServerGroupInfo
        Get
            Return (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(intObjectIndex))
        End Get
        Set(ByVal value As CServerGroupInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Item(intObjectIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns False at once when the two lists are equal as wholes. Returns True at the first
    ''' position whose flag or entry state differs from the baseline, changing nothing. Otherwise it
    ''' replaces each element whose data still differs with a copy of its baseline and returns
    ''' False. The loops assume the baseline list is at least as long as the current list.
    ''' </summary>
    Private Function RollbackOrijin() As Boolean

        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList) Then
            Return False
        End If

        Dim i As Integer
        For i = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Count - 1
            If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i).EditFlag) Then
                Return True
            End If
            If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i).IsEntry.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i).IsEntry) Then
                Return True
            End If
        Next

        For i = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Count - 1
            If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i)) Then
                ' A copy is stored so that later edits cannot change the baseline object.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(i).Copy
            End If
        Next
        Return False
    End Function

    '----------------------------------------------
    '既定ボタン押下時の処理
    '----------------------------------------------
    Private Sub btnSetDefault_Acsd_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs)
        ' Position of the selected row, kept so the same row can be reselected after DispListView
        ' rebuilds the list.
        Dim intSelectedIndex As Integer = lstServerGroupInfo.SelectedIndices(0)
        Dim objOriginalServerSetting As CServerGroupSetting
        Dim objServerSetting As CServerGroupSetting
        objOriginalServerSetting = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting
        objServerSetting = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting
        ' Parses the second cell, assuming it is the group column. Example: "03 " parses to 3
        ' because trailing spaces are accepted, and is stored as "3". This action is enabled only
        ' for non-default rows, so the cell ends in a space rather than "*".
        objServerSetting.DefaultServerGroup = Convert.ToInt32(lstServerGroupInfo.SelectedItems(0).SubItems(1).Text).ToString
        ' Marks the default as modified only when it differs from the baseline default.
        If objServerSetting.DefaultServerGroup.Equals(objOriginalServerSetting.DefaultServerGroup) Then
            objServerSetting.DefaultServerModifyFlag = False
        Else
            objServerSetting.DefaultServerModifyFlag = True
        End If
        '編集フラグの再設定
        SetServerSettingListEditFlag(objServerSetting, objOriginalServerSetting)
        DispListView()
        '現場の要望により、選択された行にフォーカスするように仕様変更
        lstServerGroupInfo.SelectedItems.Clear()
        lstServerGroupInfo.Items(intSelectedIndex).Selected = True
        SetButtonsEnabled()
        lstServerGroupInfo.Focus()
        'ツリーのステータス更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    '----------------------------------------------
    '既定に設定処理時の編集フラグ設定
    '----------------------------------------------
    Private Sub SetServerSettingListEditFlag(ByVal objServerSetting As CServerGroupSetting, _
                                             ByVal objOriginalServerSetting As CServerGroupSetting)
        ' Updates flags after a default change, touching only Normal and Edit groups; all other
        ' flags are kept.
        Dim defaultOriginalIndex As Integer
        Dim defaultNextIndex As Integer
        Dim intLoopCount As Integer
        ' DefaultServerGroupNumber is one-based, so subtracting 1 gives list positions.
        defaultOriginalIndex = objOriginalServerSetting.DefaultServerGroupNumber - 1
        defaultNextIndex = objServerSetting.DefaultServerGroupNumber - 1
        For intLoopCount = 0 To objServerSetting.ServerGroupInfoList.Count - 1
            Select Case objServerSetting.ServerGroupInfoList(intLoopCount).EditFlag
                Case CEnumDefine.EEditFlag.Normal
                    ' A Normal group becomes Edit only if it is the old or the new default and the
                    ' default actually moved. Example: default moved from 1 to 3, so positions 0
                    ' and 2 become Edit.
                    If Not (intLoopCount = defaultNextIndex Or intLoopCount = defaultOriginalIndex) Then
                        Continue For
                    End If
                    If defaultNextIndex = defaultOriginalIndex Then
                        Continue For
                    End If
                    objServerSetting.ServerGroupInfoList(intLoopCount).EditFlag = CEnumDefine.EEditFlag.Edit
                Case CEnumDefine.EEditFlag.Edit
                    ' An Edit group whose data equals the baseline returns to Normal: for every
                    ' such group when the default did not move, otherwise only for groups that are
                    ' neither the old nor the new default.
                    If defaultNextIndex = defaultOriginalIndex Then
                        If objServerSetting.ServerGroupInfoList(intLoopCount).Equals(objOriginalServerSetting.ServerGroupInfoList(intLoopCount)) Then
                            objServerSetting.ServerGroupInfoList(intLoopCount).EditFlag = CEnumDefine.EEditFlag.Normal
                        End If
                    ElseIf Not (intLoopCount = defaultNextIndex) And Not (intLoopCount = defaultOriginalIndex) Then
                        If objServerSetting.ServerGroupInfoList(intLoopCount).Equals(objOriginalServerSetting.ServerGroupInfoList(intLoopCount)) Then
                            objServerSetting.ServerGroupInfoList(intLoopCount).EditFlag = CEnumDefine.EEditFlag.Normal
                        End If
                    End If
                Case Else
            End Select
        Next
    End Sub

#End Region
#End Region
End Class
End Namespace
