' Shows the ICC server group server entries of the device's authentication settings in a list view
' and lets the user edit or delete them. Two copies of the list are used: DeviceData is the
' working copy the view reads and changes, and DeviceDataB02 holds the matching original entries
' that edits are compared against. Each row's Tag stores its list position, and the GetObject
' property reads or writes the working list at the position held in intObjectIndex1.
' intObjectIndex1 must therefore be set, through GetObjectIndex, SelectedObject or DialogToObject,
' before GetObject is used. After any change, the buttons and menus are re-evaluated,
' RollbackOrijin reconciles the working list with the originals, and the device tree is redrawn.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common ' デバイスマネージャ タスクリストNo56

Namespace GUI.MdiChild.AuthSetting
Public Class MfpICCServerGroupServerInfo
    Inherits AbstractMfpView

#Region "Local Variables"
    ''' <summary>
    ''' Created in myInit with the parameter info's message box title; the delete handler uses it
    ''' for the "already registered" error and the delete confirmation.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Working-list position that the GetObject property reads and writes. Several methods
    ''' overwrite it as a side effect, so set it immediately before each GetObject access.
    ''' </summary>
    Private intObjectIndex1 As Integer
#End Region

#Region "New"
    ''' <summary>
    ''' The base constructor runs first and stores the device and parameter info, which myInit needs
    ''' right after InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() の呼び出しの後で初期化を追加してください。
        myInit()
    End Sub

#End Region

#Region "Init"
    '------------------------------------------------------------
    ' Method:   myInit
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub myInit()
        ' Controls and fields are set up in order: message box, control styles, context menu, list
        ' columns, and finally the list event handlers.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' スタイルの設定
        CFormUtility.SetControlStyle(Me, ToolTip1)

        'ポップアップメニュー
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        ' The columns must exist before the Load handler calls DispListView, which adds sub-items
        ' from the same column definition list.
        InitListView()

        'イベントの設定
        AddHandler Me.lstTitle.MouseUp, AddressOf Me.lstTitle_MouseUp
        ' KeyUp and MouseUp re-evaluate the buttons whenever the selection may have changed by
        ' keyboard or mouse.
        AddHandler Me.lstTitle.KeyUp, AddressOf Me.lstTitle_KeyUp
        ' Double-click on a row behaves like pressing the edit button.
        AddHandler Me.lstTitle.DoubleClick, AddressOf Me.lstTitle_DoubleClick
    End Sub
#End Region
#Region "Listview"
    '------------------------------------------------------------
    ' Method:  InitListview
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub InitListView()
        ' スタイルの設定
        CFormUtility.SetListViewStyle(Me.lstTitle, Me.EditContextMenu, ctlIconList.Items, True)

        ' リストビュー初期化
        CAuthICCServerGroupServerInfo.ResetListColumns(m_ParameterInfo.ICCServerGroupServerInfoListColumn, Me.lstTitle)

    End Sub

    '------------------------------------------------------------
    ' Method:   GetItemData
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  項目データを返す
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Function GetItemData(ByVal objIccServerGroupServerInfo As CIccServerGroupServerInfo, ByVal intItemNo As Integer) As String
        ' Maps an item number from the column definitions to the text for that cell. Unknown item
        ' numbers produce an empty cell, not an error.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objIccServerGroupServerInfo.EditFlag)
            Case 1
                ' Index is a string. It is left-padded with zeros to at least two characters and
                ' followed by one space, so "5" shows as "05 " and "12" stays "12 ".
                Return objIccServerGroupServerInfo.Index.PadLeft(2, "0"c) & New String(" "c, 1)
            Case 2
                Return m_ParameterInfo.GetServerKind(objIccServerGroupServerInfo)
            Case 3
                Return m_ParameterInfo.GetServerAddress(objIccServerGroupServerInfo)
            Case Else
                Return ""
        End Select
    End Function

    '------------------------------------------------------------
    ' Method:   DispListView
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub DispListView()
        ' Rebuilds every row from the working list. Column 0 becomes the item text and each later
        ' visible column adds one sub-item. Each row's Tag is set to the entry's Index minus one,
        ' which only points at the right entry if Index equals its 1-based list position; for
        ' example, Index "3" gives Tag 2.
        Dim objListViewItem As ListViewItem
        Dim i As Integer

        ' The wait cursor is restored to the default only at the end of this method.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' BeginUpdate and EndUpdate stop the list from repainting for each added row.
        Me.lstTitle.BeginUpdate()

        ' クリア
        Me.lstTitle.Items.Clear()
        ' Without a sorter, rows stay in the same order as the list they are added from.
        Me.lstTitle.ListViewItemSorter = Nothing

        ' データセット
        For Each objIccServerGroupServerInfo As CIccServerGroupServerInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList
            ' Column 0 always holds the status text, whatever its visibility setting, and the row
            ' icon follows the entry's EditFlag.
            objListViewItem = Me.lstTitle.Items.Add(GetItemData(objIccServerGroupServerInfo, 0), ctlIconList.GetImageIndex(objIccServerGroupServerInfo.EditFlag))
            ' The loop starts at 1 because column 0 is already the item text. Hidden columns get
            ' no sub-item, so sub-item positions only count visible columns.
            For i = 1 To m_ParameterInfo.ICCServerGroupServerInfoListColumn.Count - 1
                If (m_ParameterInfo.ICCServerGroupServerInfoListColumn(i).ColumnVisible) Then
                    objListViewItem.SubItems.Add(GetItemData(objIccServerGroupServerInfo, m_ParameterInfo.ICCServerGroupServerInfoListColumn(i).ItemNo))
                End If
            Next

            ' 項目インデックスの保存（オブジェクトとの対応を取る）
            objListViewItem.Tag = Convert.ToInt32(objIccServerGroupServerInfo.Index) - 1
        Next

        ' The row selected below must exist before SetButtonsEnabled reads the selection.
        Me.lstTitle.EndUpdate()

        ' 何か選択されていないとボタン処理が行われないため、最初の項目を選択する
        If (Me.lstTitle.Items.Count > 0) Then
            If (Me.lstTitle.SelectedItems.Count = 0) Then
                Me.lstTitle.Items(0).Selected = True
            End If
        End If

        ' ボタンの使用設定
        SetButtonsEnabled()

        ' Rows are now filled and the buttons match the current selection.
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    '------------------------------------------------------------
    ' Method:   DispListViewItem
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  リストアイテムの表示処理
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        ' Refreshes the icon and texts of one existing row in place. The sub-item layout must
        ' match what DispListView built: the item text first, then one sub-item per visible column
        ' in column order.
        Dim intArrayIndex As Integer
        Dim intItem As Integer
        Dim objIccServerGroupServerInfo As CIccServerGroupServerInfo

        ' オブジェクトインデックスを求める
        intObjectIndex1 = GetObjectIndex(objListViewItem)

        ' 表示対象のオブジェクトを求める
        objIccServerGroupServerInfo = Me.GetObject

        ' 表示
        objListViewItem.ImageIndex = ctlIconList.GetImageIndex(objIccServerGroupServerInfo.EditFlag)
        ' intItem counts the sub-item positions actually filled. It advances only for visible
        ' columns, so it stays in step with DispListView.
        intItem = 0
        objListViewItem.SubItems(intItem).Text = GetItemData(objIccServerGroupServerInfo, 0)
        For intArrayIndex = 1 To m_ParameterInfo.ICCServerGroupServerInfoListColumn.Count - 1
            If (m_ParameterInfo.ICCServerGroupServerInfoListColumn(intArrayIndex).ColumnVisible) Then
                intItem = intItem + 1
                objListViewItem.SubItems(intItem).Text = GetItemData(objIccServerGroupServerInfo, m_ParameterInfo.ICCServerGroupServerInfoListColumn(intArrayIndex).ItemNo)
            End If
        Next

    End Sub
#End Region

#Region "Base Object Methods"
    '------------------------------------------------------------
    ' Property: GetObject/SetObject
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  指定されたオブジェクトを取得/設定します
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Property GetObject() As CIccServerGroupServerInfo
        Get
            ' Reads and writes the working list at intObjectIndex1. The setter replaces the whole
            ' entry at that position.
            Return Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intObjectIndex1)
        End Get
        Set(ByVal value As CIccServerGroupServerInfo)
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intObjectIndex1) = value
        End Set
    End Property

    '------------------------------------------------------------
    ' Function: GetObjectIndex
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Returns the list position stored in the row's Tag by DispListView. Convert.ToInt32 turns
        ' a Nothing tag into 0.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    '------------------------------------------------------------
    ' Function: SelectedObject
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CIccServerGroupServerInfo
        ' Besides returning the entry, this leaves intObjectIndex1 pointing at it. Any later
        ' GetObject call therefore uses this selection.
        intObjectIndex1 = SelectedObjectIndex(intSelectedIndex)
        If (intObjectIndex1 < 0) Then Return Nothing
        Return Me.GetObject
    End Function

    '------------------------------------------------------------
    ' Function: SelectedObjectIndex
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  選択されたオブジェクトを示すインデックスを取得する
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' With nothing selected, -1 is returned, and SelectedObject returns Nothing without
        ' touching the list.
        If (Me.lstTitle.SelectedItems.Count = 0) Then
            Return -1

        End If
        ' intSelectedIndex indexes the selected rows, not the list. For example, if rows 1 and 4
        ' are selected, passing 1 returns row 4's tagged position.
        Return GetObjectIndex(Me.lstTitle.SelectedItems.Item(intSelectedIndex))
    End Function

#End Region
#Region "Private Methods"
    '------------------------------------------------------------
    ' Method: MfpTitleSetting_SizeChanged
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    '------------------------------------------------------------
    ' Method:  MfpTitleSetting_Load
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 宛先リストの表示
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '宛先リストの表示
        DispListView()
    End Sub

    '------------------------------------------------------------
    ' Function: SetButtonsEnabled
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: ボタンの有効設定
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Public Sub SetButtonsEnabled()
        ' Decides which buttons are enabled from the number of selected rows. With none, edit and
        ' delete are both off. With one, edit is on and delete is on only if that entry exists.
        ' With several, edit is off and delete depends on GetSelectedRowStatus.
        Dim objDataExist As CParameterInfo.DataExistStatus
        Dim bolAllEdited As Boolean
        Dim bolDeleted As Boolean

        ' 情報をそれぞれ初期化
        objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        bolAllEdited = False
        bolDeleted = False

        Select Case Me.lstTitle.SelectedItems.Count
            Case 0
                ' ボタンの使用設定
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)

            ' Only a single selection allows editing, because the edit handler opens the dialog
            ' for the first selected row only.
            Case 1
                ' 選択中の情報
                Dim objIccServerGroupServerInfo As CIccServerGroupServerInfo = SelectedObject(0)

                ' 編集
                SetEnabledEditButton(True)

                ' 情報取得
                If (objIccServerGroupServerInfo.IsExist) Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                End If

            ' Delete stays enabled for a multi-selection only if at least one selected entry
            ' exists and none of them is already deleted.
            Case Else
                ' 選択行の情報取得
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)

                ' 削除
                SetEnabledDeleteButton(Not bolDeleted)

                ' 編集
                SetEnabledEditButton(False)
        End Select

    End Sub

    '------------------------------------------------------------
    ' Method:  GetSelectedRowStatus
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 選択されたセルの状態を取得
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        ' Counts how many selected entries are in entry state, exist or are deleted, and returns
        ' the results through the ByRef arguments. The caller's initial values are always
        ' overwritten. Each SelectedObject call also moves intObjectIndex1, so it ends on the last
        ' selected row.
        Dim i As Integer = 0
        Dim intCntEntry As Integer = 0
        Dim intCntExist As Integer = 0
        Dim intCntDelete As Integer = 0

        ' Runs once per selected row; SetButtonsEnabled only calls this when two or more rows are
        ' selected.
        For i = 0 To Me.lstTitle.SelectedItems.Count - 1
            ' 選択中の情報
            Dim objIccServerGroupServerInfo As CIccServerGroupServerInfo = SelectedObject(i)

            ' 状態カウント
            If (objIccServerGroupServerInfo.IsEntry) Then intCntEntry += 1
            If (objIccServerGroupServerInfo.IsExist) Then intCntExist += 1
            If (objIccServerGroupServerInfo.IsDeleted) Then intCntDelete += 1

        Next

        ' 判定

        ' 情報存在
        If (intCntExist = 0) Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' 全て編集中
        If (intCntEntry = Me.lstTitle.SelectedItems.Count) Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        ' 削除
        If (intCntExist > 0) Then
            ' bolDeleted is true when no selected entry exists, or when any existing selection
            ' includes a deleted one. For example, three selected with two existing and one
            ' deleted gives True, so delete is disabled. Three existing with none deleted gives
            ' False.
            If (intCntDelete > 0) Then
                ' すでに削除されている情報がある（Delete済）
                bolDeleted = True
            Else
                ' すべて削除されていない
                bolDeleted = False
            End If
        Else
            ' すべて削除されている
            bolDeleted = True
        End If
    End Sub

    '------------------------------------------------------------
    ' Method:   SetEnabledEditButton
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 編集ボタンの有効設定
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)

        ' 編集
        Me.btnEdit_Acs.Enabled = blnEnabled
        ' The button, the context menu item and the device view's Modify menu item are kept in the
        ' same state.
        Me.ctmEdit.Enabled = blnEnabled

        ' The main device view's Modify menu item is reached through the parameter info.
        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    '------------------------------------------------------------
    ' Method:       SetEnabledDeleteButton
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 削除ボタンの有効設定
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        ' 削除
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled

        ' The device view's Remove menu item follows the delete button in the same way.
        Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    '------------------------------------------------------------
    ' Function: lstTitle_DoubleClick
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  編集ボタン押下処理
    ' Note:
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History: 
    '------------------------------------------------------------
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        ' 編集ボタン押下処理
        Me.btnEdit_Acs.PerformClick()

        ' ボタンの使用不能設定
        SetButtonsEnabled()
    End Sub

    '------------------------------------------------------------
    ' Function: lstTitle_KeyUp
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  ボタンの有効状態設定
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' ボタンの使用不能設定
        SetButtonsEnabled()
    End Sub

    '------------------------------------------------------------
    ' Function: lstTitle_MouseUp
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  ボタンの有効状態設定
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' ボタンの使用不能設定
        SetButtonsEnabled()
    End Sub

    '------------------------------------------------------------
    ' Method: ctmEdit_Click
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 編集ヘルプコンテキストクリック
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        ' 編集ボタン押下処理
        Me.btnEdit_Acs.PerformClick()
    End Sub

    '------------------------------------------------------------
    ' Function: ctmDelete_Click
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 削除ヘルプコンテキストクリック
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        ' 消去ボタン押下処理
        Me.btnDelete_Acs.PerformClick()
    End Sub

    '------------------------------------------------------------
    ' Method:  btnDelete_Acs_Click
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  No.43
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Works in two passes. The first checks every selected entry and stops with an error,
        ' before anything is changed, if any entry is used by a group. The second asks for
        ' confirmation once and then marks and resets all selected entries.
        Dim intSelectedIndex As Integer

        '' NOTE: Delete this Group if used in Entry Server Group is existed(mustn't delete). 
        For intSelectedIndex = 0 To Me.lstTitle.SelectedItems.Count - 1
            ' 選択中の情報
            Dim objIccServerGroupServerInfo As CIccServerGroupServerInfo = SelectedObject(intSelectedIndex)

            ' Only groups with IsEntryInfo True are checked. A group whose ServerSelect1 or
            ' ServerSelect2 text equals the entry's Index text blocks the deletion; for example,
            ' ServerSelect1 = 2 against Index "2".
            For Each objIccServerGroupInfo As CIccServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList

                ' Save group not be delete if it was entry and had been set in Group information
                If objIccServerGroupInfo.IsEntryInfo = True Then
                    ' The comparison is on ToString values, so both sides must use the same text
                    ' form of the number.
                    If objIccServerGroupInfo.ServerSelect1.ToString = SelectedObject(intSelectedIndex).Index.ToString Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInICCServerGroup", "") ' 改造版 FTPタスクNo389
                        Return
                    End If
                    If objIccServerGroupInfo.ServerSelect2.ToString = SelectedObject(intSelectedIndex).Index.ToString Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInICCServerGroup", "") ' 改造版 FTPタスクNo389
                        Return
                    End If
                End If
            Next

        Next

        ' No.43 delete item
        If (myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes) Then

            ' 消去ボタン:
            ' 選択されているすべての項目に対して消去フラグをセット
            For intSelectedIndex = 0 To Me.lstTitle.SelectedItems.Count - 1
                ' 選択中の情報
                Dim objIccServerGroupServerInfo As CIccServerGroupServerInfo = SelectedObject(intSelectedIndex)

                ' 削除 < 編集
                Select Case objIccServerGroupServerInfo.EditFlag
                    ' An existing entry that was unchanged or modified becomes Deleted.
                    Case CEnumDefine.EEditFlag.Modified, CEnumDefine.EEditFlag.NoEdited
                        objIccServerGroupServerInfo.EditFlag = CEnumDefine.EEditFlag.Deleted
                    ' Added entries, and entries already flagged ModifiedDeleted or AddedModified,
                    ' become Adddeleted. Any other flag is left as it is.
                    Case CEnumDefine.EEditFlag.Added
                        objIccServerGroupServerInfo.EditFlag = CEnumDefine.EEditFlag.Adddeleted
                    ' Entries in this case end with the same flag as added ones.
                    Case CEnumDefine.EEditFlag.ModifiedDeleted, CEnumDefine.EEditFlag.AddedModified
                        objIccServerGroupServerInfo.EditFlag = CEnumDefine.EEditFlag.Adddeleted
                End Select

                '---------------------------------------------------------
                ' No.43 delete function
                '---------------------------------------------------------
                objIccServerGroupServerInfo.SetDefault()

                ' 表示
                DispListViewItem(Me.lstTitle.SelectedItems.Item(intSelectedIndex))
            Next

            ' ボタンの使用設定
            SetButtonsEnabled()
            ' Reconciles the working list with the originals after the flags and defaults change.
            ' Its Boolean result is not read here.
            RollbackOrijin()
            ' リストにフォーカス
            Me.lstTitle.Focus()

            ' ツリービュー更新
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

        End If

    End Sub

    '------------------------------------------------------------
    ' Function: GetOriginalInfo
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  
    ' Note:
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CIccServerGroupServerInfo

        ' Returns the original entry at the same position in DeviceDataB02. This position must
        ' also be valid in that list.
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intIndex)

    End Function


    '------------------------------------------------------------
    ' Function btnEdit_Acs
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose: 編集ボタン押下時処理
    ' Note: 
    ' Deriv.:   1.0.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_Acs.Click
        ' Edits the first selected row in a modal dialog. The dialog works on copies of the
        ' working and original entries, so the list changes only if the user confirms with OK.
        Dim intSelected As Integer

        ' 選択されている項目のインデックスを求める
        intSelected = SelectedObjectIndex(0)

        ' ダイアログを開く
        Dim myDialog As New Setting.Authentication.AuthServer.FEditIccServerGroupServer(m_ParameterInfo, Me.m_DeviceInfo)

        ' The dialog is shown through a Form reference, but its edited result is read back through
        ' myDialog.
        Dim frm As Form = myDialog

        ' 表示するデータの設定
        myDialog.EditIccServerGroupServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intSelected).Copy
        ' The original copy comes from DeviceDataB02 at the same position as the working entry.
        myDialog.OriginalIccServerGroupServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(intSelected).Copy

        ' ダイアログを Modal で開き、データが OK なら表示、保存
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim objEditInfo As CIccServerGroupServerInfo = myDialog.EditIccServerGroupServerInfo
            ' DialogToObject sets the EditFlag from a comparison with the original, then writes
            ' the entry back at intSelected.
            DialogToObject(objEditInfo, intSelected)
            ' 表示の更新
            DispListViewItem(Me.lstTitle.SelectedItems.Item(0))

        End If

        ' ボタンのイネーブルを設定
        SetButtonsEnabled()
        ' ダイアログの破棄
        myDialog.Dispose()
        myDialog = Nothing
        ' The dialog is disposed before the working list is reconciled and the tree is refreshed,
        ' whether the user chose OK or not.
        RollbackOrijin()
        ' リストにフォーカスを当てる
        Me.lstTitle.Focus()

        ' ツリービュー更新
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)

    End Sub

#End Region
#Region "Input/Output"

    '------------------------------------------------------------
    ' Method:   DialogToObject
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Sub DialogToObject(ByRef objIccServerGroupServerInfo As CIccServerGroupServerInfo, ByVal intObjectIndex As Integer)
        ' Sets the edited entry's EditFlag and writes the entry into the working list at
        ' intObjectIndex. If the content equals the original, the original flag is restored, so an
        ' edit that is undone leaves no trace.
        Dim objOriginalEditFlag As CEnumDefine.EEditFlag

        ' 編集フラグ
        objOriginalEditFlag = GetOriginalInfo(intObjectIndex).EditFlag

        ' 内容の比較
        If (objIccServerGroupServerInfo.Equals(GetOriginalInfo(intObjectIndex))) Then

            ' 変更なし >  元の編集フラグに戻す
            objIccServerGroupServerInfo.EditFlag = objOriginalEditFlag
        Else
            ' A changed NoEdited entry becomes Modified, and a changed Adddeleted entry becomes
            ' Added again. Both also get IsEntryInfo True. Any other original flag keeps the flag
            ' the dialog returned.
            Select Case objOriginalEditFlag
                Case CEnumDefine.EEditFlag.NoEdited
                    ' 未編集>変更
                    objIccServerGroupServerInfo.EditFlag = CEnumDefine.EEditFlag.Modified
                    objIccServerGroupServerInfo.IsEntryInfo = True
                Case CEnumDefine.EEditFlag.Adddeleted
                    ' 追加→追加 
                    objIccServerGroupServerInfo.EditFlag = CEnumDefine.EEditFlag.Added
                    objIccServerGroupServerInfo.IsEntryInfo = True
            End Select
        End If

        ' The index is set first so that the GetObject setter writes to the entry that was edited.
        intObjectIndex1 = intObjectIndex
        Me.GetObject = objIccServerGroupServerInfo
    End Sub

    '------------------------------------------------------------
    ' Method:   RollbackOrijin
    ' Class:    MfpICCServerGroupServerInfo
    ' Purpose:  デバイスマネージャ タスクリストNo.56
    ' Note: 
    ' Deriv.:   1.0.0
    ' Created:  2015/12/07
    ' History:  
    '------------------------------------------------------------
    Private Function RollbackOrijin() As Boolean
        ' Compares the working list with DeviceDataB02 and returns True as soon as any position
        ' differs in EditFlag or in IsEntry. Only when every flag and entry state matches does it
        ' copy each differing original back into the working list and return False. If the two
        ' lists are Equal as a whole, nothing is checked.
        Dim i As Integer
        Dim j As Integer
        If Not (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList)) Then
            'リストが更新されている場合はすべてに対して調査を行う（リストを破棄して更新なのにEditFlagを変更する必要はない）
            For i = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Count - 1
                ' The loop walks the working list's count, so the original list needs at least as
                ' many entries.
                If Not (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).EditFlag)) Then
                    Return True
                End If
                'Entryステータスの変更判定（変更があればB02と格納し直す）
                If Not (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).IsEntry().Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(i).IsEntry())) Then
                    Return True
                End If
            Next
            ' At this point every position has the same EditFlag and entry state. Entries that
            ' still differ are replaced by copies of the originals, so the working list does not
            ' share objects with DeviceDataB02.
            For j = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList.Count - 1
                If Not (m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(j).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(j))) Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(j) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(j).Copy()
                End If
            Next
        End If
        Return False
    End Function

#End Region
#Region "Implements"
    ''' <summary>
    ''' Has no body, so a call to it changes nothing in this view.
    ''' </summary>
    Public Sub Refrash()

    End Sub
#End Region
End Class

End Namespace
