' Shows the device's packet filtering address-range list in a ListView and lets the user edit,
' enable, disable, delete and reorder entries, writing each change straight into the
' AddressRangeList of m_DeviceInfo.DeviceData. Each change handler updates that list and records
' the rows to reselect in SelectedIndexes. UpDateListView then redraws every row and reselects
' them, and SetButtonsEnabled recomputes which buttons and menu items apply. Rows map to list
' entries through their Tag, and GetObject reads the entry at the shared intObjectIndex cursor, so
' callers must set that field just before using it. Edits, moves and enable/disable rederive each
' touched entry's EditFlag by comparing it with the entry at the same index in DeviceDataB02, then
' call UpdateTree.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports AddressRangeUtility = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAddressRange
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.FMSAuth.DlgUtility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.FMSAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpPacketFilteringSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit with the parameter info's message title, and used for the no-selection
    ''' error and the delete confirmation.
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Unit suffix for the count label: a space followed by the label's design-time text, captured
    ''' in myInit before DispEntryCount first overwrites that text.
    ''' </summary>
    Private myItemUnit As String
    ''' <summary>
    ''' Separator placed between the entry count and the maximum count in the label.
    ''' </summary>
    Private mySpltUnit As String

    ''' <summary>
    ''' Empty-slot count left by the last GetDataCount; IsDataFull reads it, so it is only as
    ''' current as that call.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Entry count left by the last GetDataCount, shown in the count label and returned by that
    ''' function.
    ''' </summary>
    Private myEntryCount As Integer
    ''' <summary>
    ''' Shared cursor into AddressRangeList that GetObject reads and writes; SelectedObject,
    ''' SingleEdit, GetDataForMultiEdit, DispListViewItem and GetSelectedRowStatus all move it, so
    ''' code using GetObject must set it immediately before.
    ''' </summary>
    Private intObjectIndex As Integer
    ''' <summary>
    ''' Row indexes to reselect after the next redraw; the edit, move, enable/disable and delete
    ''' paths fill it, and DispListView or UpDateListView clear it once they have applied it.
    ''' </summary>
    Private SelectedIndexes As New List(Of Integer)

#Region "初期処理"
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                   ByVal _DeviceInfo As CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        Me.InitializeComponent()
        ' Assigned here before myInit, which reads m_ParameterInfo for the message title, the list
        ' columns and the initial review.
        m_DeviceInfo = _DeviceInfo
        m_ParameterInfo = _ParameterInfo
        myInit()
    End Sub

    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetResourceContext(Me, EditContextMenuPacketFilteringAddressRange)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CTitle.InitPanel(lblTitlePacketFiltering, Nothing, Nothing)

        InitListView()

        '件数表示ラベル初期化
        myItemUnit = New String(" "c, 1) & lblPacketFilteringItemCount.Text
        ' Worked example: with 3 entries, a maximum of 10 and a label whose design text was "X",
        ' DispEntryCount writes "3 / 10 X".
        mySpltUnit = New String(" "c, 1) & "/" & New String(" "c, 1)

        ' Attached here rather than with Handles; key and mouse releases keep the button states in
        ' step with the selection, and a double-click routes to Edit.
        AddHandler lstPacketFilteringAddressRange.MouseUp, AddressOf lstPacketFilteringAddressRange_MouseUp
        AddHandler lstPacketFilteringAddressRange.KeyUp, AddressOf lstPacketFilteringAddressRange_KeyUp
        AddHandler lstPacketFilteringAddressRange.DoubleClick, AddressOf lstPacketFilteringAddressRange_DoubleClick

        ' The returned flag is dropped here; the call is made for its side effect of enabling or
        ' disabling the whole page, depending on whether packet filtering is on.
        ReviewSubItem()
    End Sub

    Private Sub InitListView()
        'アドレスリスト
        CFormUtility.SetListViewStyle(lstPacketFilteringAddressRange, EditContextMenuPacketFilteringAddressRange, _
                                      ctlIconList.Items, True)
        ' Columns come from m_ParameterInfo.AddressRangeColumn; DispListView and DispListViewItem
        ' walk the same collection, so subitem n always matches column n.
        AddressRangeUtility.ResetListColumns(m_ParameterInfo.AddressRangeColumn, Me.lstPacketFilteringAddressRange)
    End Sub

    'リスト表示用データ整形
    Private Function GetItemData(ByVal objAddressRangeInfo As CAddressRange, _
                                 ByVal intItemNo As Integer) As String

        ' Maps one column's ItemNo to display text for an entry. Enable, AddressInOut and
        ' AddressPolicy values other than the ones tested, and any ItemNo not listed, fall through
        ' to the empty string at the end.
        Select Case intItemNo
            Case 0 '編集            
                Return m_ParameterInfo.GetStatusMessage(objAddressRangeInfo.EditFlag)
            Case 1 '連番
                ' The entry's own Index is returned, but DispListView and DispListViewItem never
                ' call this case; column 1 is filled with the row number instead.
                Return objAddressRangeInfo.Index
            Case 2 '有効                
                If objAddressRangeInfo.Enable = "On" Then
                    Return m_ParameterInfo.GetPacketAttribute("Enabled")
                ElseIf objAddressRangeInfo.Enable = "Off" Then
                    Return m_ParameterInfo.GetPacketAttribute("Disabled")
                End If
            Case 3 '送受信
                If objAddressRangeInfo.AddressInOut = "Input" Then
                    Return m_ParameterInfo.GetPacketAttribute("Receive")
                ElseIf objAddressRangeInfo.AddressInOut = "OutPut" Then
                    Return m_ParameterInfo.GetPacketAttribute("Send")
                End If
            Case 4 '許可/拒否
                If objAddressRangeInfo.AddressPolicy = "Accept" Then
                    Return m_ParameterInfo.GetPacketAttribute("Allow")
                ElseIf objAddressRangeInfo.AddressPolicy = "Drop" Then
                    Return m_ParameterInfo.GetPacketAttribute("Deny")
                End If
            Case 5 'アドレスタイプ
                Return objAddressRangeInfo.AddressType
            Case 6 'アドレス
                ' The address text depends on AddressType: IPv4 uses the range text from
                ' GetAddresss, while IPv6 and Mac use the stored strings. Any other type gives an
                ' empty cell.
                If "IPv4".Equals(objAddressRangeInfo.AddressType) Then
                    Return objAddressRangeInfo.IPv4Address.GetAddresss()
                ElseIf "IPv6".Equals(objAddressRangeInfo.AddressType) Then
                    Return objAddressRangeInfo.IPv6Address
                ElseIf "Mac".Equals(objAddressRangeInfo.AddressType) Then
                    Return objAddressRangeInfo.MacAddress
                End If
                Return ""
        End Select
        Return ""
    End Function

#End Region

#Region "Window表示＆データ処理"
    ''' <summary>
    ''' 表示　初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        Dim intColumnNo As Integer
        Dim intRowNo As Integer = 1
        Dim objListViewItem As ListViewItem

        ' Wait cursor for the rebuild, restored to the default once the rows, selection, buttons
        ' and count are done.
        Me.Cursor = Cursors.WaitCursor
        '開始
        lstPacketFilteringAddressRange.BeginUpdate()

        ' The selection is cleared before the rows are removed. The sorter is then dropped so rows
        ' stay in AddressRangeList order, which the Tag values and SetList's use of row indexes
        ' depend on.
        lstPacketFilteringAddressRange.SelectedIndices.Clear()
        '全てのリストを削除する
        lstPacketFilteringAddressRange.Items.Clear()
        lstPacketFilteringAddressRange.ListViewItemSorter = Nothing

        For Each objAddressRangeInfo As CAddressRange In Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList
            ' Every entry gets a row, so row numbers match list positions.
            objListViewItem = lstPacketFilteringAddressRange.Items.Add(GetItemData(objAddressRangeInfo, 0), _
                                                                       UCtlIconListAuth.GetImageIndex(objAddressRangeInfo))
            ' Column 1 always shows the one-based row number.
            objListViewItem.SubItems.Add(intRowNo.ToString)

            ' Columns from 2 upward take the text for each configured column's ItemNo, so the
            ' column order follows AddressRangeColumn.
            For intColumnNo = 2 To m_ParameterInfo.AddressRangeColumn.Count - 1
                objListViewItem.SubItems.Add(GetItemData(objAddressRangeInfo, _
                                                         m_ParameterInfo.AddressRangeColumn(intColumnNo).ItemNo))
            Next
            ' Tag holds the zero-based row position, and GetObjectIndex reads it back as the
            ' AddressRangeList index. The two agree because every entry is shown.
            objListViewItem.Tag = intRowNo - 1
            intRowNo += 1
        Next objAddressRangeInfo
        ' intRowNo is reused from 0 as a position into SelectedIndexes; each pass selects the row
        ' stored at that position, in stored order.
        intRowNo = 0
        '終了
        lstPacketFilteringAddressRange.EndUpdate()

        ' Example: after rows 2 and 3 move up, SelectedIndexes holds 1 and 2, so those rows are
        ' selected and the list is emptied. With nothing stored, the freshly built rows carry no
        ' selection, so row 0 is selected.
        If lstPacketFilteringAddressRange.Items.Count > 0 Then
            If SelectedIndexes.Count > 0 Then
                For Each SelectedIndex As Integer In SelectedIndexes
                    lstPacketFilteringAddressRange.Items(SelectedIndexes(intRowNo)).Selected = True
                    intRowNo += 1
                Next
                SelectedIndexes.Clear()
            Else
                If lstPacketFilteringAddressRange.SelectedItems.Count = 0 Then
                    lstPacketFilteringAddressRange.Items(0).Selected = True
                End If
            End If
        End If

        ' Buttons are set first, then the count label is refreshed from the data.
        SetButtonsEnabled()
        GetDataCount()

        Me.Cursor = Cursors.Default
        ' Focus goes back to the list so keyboard selection keeps working after a rebuild.
        lstPacketFilteringAddressRange.Focus()
    End Sub

    ''' <summary>
    ''' 表示　更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpDateListView()
        Dim intRowNo As Integer = 1
        ' Rewrites the text of the existing rows in place instead of rebuilding them, so the row
        ' count must already equal the AddressRangeList count. Every change path here keeps that
        ' count fixed; delete resets entries rather than removing them.
        For Each lviItem As ListViewItem In lstPacketFilteringAddressRange.Items
            DispListViewItem(lviItem, intRowNo)
            intRowNo += 1
        Next
        intRowNo = 0
        ' The current selection is dropped, so only the stored SelectedIndexes end up selected, or
        ' row 0 when none are stored.
        lstPacketFilteringAddressRange.SelectedIndices.Clear()
        If lstPacketFilteringAddressRange.Items.Count > 0 Then
            If SelectedIndexes.Count > 0 Then
                For Each SelectedIndex As Integer In SelectedIndexes
                    lstPacketFilteringAddressRange.Items(SelectedIndexes(intRowNo)).Selected = True
                    intRowNo += 1
                Next
                SelectedIndexes.Clear()
            Else
                If lstPacketFilteringAddressRange.SelectedItems.Count = 0 Then
                    lstPacketFilteringAddressRange.Items(0).Selected = True
                End If
            End If
        End If
        ' Unlike DispListView, this does not refresh the count label.
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Listの内容をClear後に再描画
    ''' </summary>
    ''' <param name="objListViewItem">更新するListViewItem</param>
    ''' <param name="nIndex">更新する行番号</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem, _
                          ByVal nIndex As Integer)
        Dim intColumnNo As Integer
        Dim objAddressRangeInfo As CAddressRange

        ' The row's Tag picks the entry through the shared cursor, so intObjectIndex is left
        ' pointing at this row's entry afterwards.
        intObjectIndex = Me.GetObjectIndex(objListViewItem)
        objAddressRangeInfo = Me.GetObject
        objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(objAddressRangeInfo)
        objListViewItem.SubItems(0).Text = GetItemData(objAddressRangeInfo, 0)
        ' nIndex is the one-based row position passed by UpDateListView.
        objListViewItem.SubItems(1).Text = nIndex.ToString

        ' Writes into subitems that DispListView already created for every configured column; no
        ' subitems are added here.
        For intColumnNo = 2 To m_ParameterInfo.AddressRangeColumn.Count - 1
            objListViewItem.SubItems(intColumnNo).Text = GetItemData(objAddressRangeInfo, _
                                                         m_ParameterInfo.AddressRangeColumn(intColumnNo).ItemNo)
        Next
    End Sub
#End Region

#Region "表示処理"
    Private Sub MfpPacketFilteringSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MfpPacketFilteringSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The count is taken before the rows are built, and DispListView takes it again at its
        ' end.
        GetDataCount()
        DispListView()
    End Sub

    '選択されていた行の選択を解除する
    Private Sub ClearSelectedRow()
        For Each lviItem As ListViewItem In lstPacketFilteringAddressRange.SelectedItems
            lviItem.Selected = False
        Next
    End Sub
#End Region

#Region "Edit処理"
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' Zero selected rows shows the no-selection error, one opens the single-entry dialog with
        ' all fields, and more open the dialog that edits only the shared fields.
        Select Case lstPacketFilteringAddressRange.SelectedItems.Count
            Case 0
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Case 1
                SingleEdit()
            Case Else
                MultiEdit()
        End Select
    End Sub

    Private Function GetDataForMultiEdit() As CAddressRange
        ' Starts from a copy of the first selected entry, so setting the dialog defaults never
        ' changes the list.
        intObjectIndex = SelectedObjectIndex(0)
        Dim ReturnData As CAddressRange = GetObject.Copy

        ' If any other selected entry differs in AddressInOut, the default falls back to "Input";
        ' for example, a selection holding Input and OutPut entries opens the dialog showing
        ' Input.
        For intIndex As Integer = 1 To lstPacketFilteringAddressRange.SelectedItems.Count - 1
            intObjectIndex = SelectedObjectIndex(intIndex)
            Dim SecondItem As CAddressRange = GetObject
            If Not ReturnData.AddressInOut = SecondItem.AddressInOut Then
                ReturnData.AddressInOut = "Input"
                Exit For
            End If
        Next

        ' AddressPolicy is handled the same way, falling back to "Accept" on the first difference.
        ' Either way intObjectIndex is left at the last entry visited.
        For intIndex As Integer = 1 To lstPacketFilteringAddressRange.SelectedItems.Count - 1
            intObjectIndex = SelectedObjectIndex(intIndex)
            Dim SecondItem As CAddressRange = GetObject
            If Not ReturnData.AddressPolicy = SecondItem.AddressPolicy Then
                ReturnData.AddressPolicy = "Accept"
                Return ReturnData
            End If
        Next
        Return ReturnData
    End Function

    Private Sub MultiEdit()
        Dim FPacketFiltering As FPacketFilteringSetting
        Dim AddressRangeInfo As CAddressRange

        ' False opens the dialog in its multi-entry form; SingleEdit passes True.
        FPacketFiltering = New FPacketFilteringSetting(m_ParameterInfo, False)
        AddressRangeInfo = GetDataForMultiEdit()
        ' The dialog works on a copy, so cancelling leaves every list entry untouched.
        FPacketFiltering.EditAddressRangeInfo = AddressRangeInfo.Copy

        If FPacketFiltering.ShowDialog = DialogResult.OK Then
            AddressRangeInfo = FPacketFiltering.EditAddressRangeInfo.Copy
            ' With _Single False, SetList copies only AddressInOut and AddressPolicy into every
            ' selected entry, and each entry keeps its own type and address.
            SetList(AddressRangeInfo, False)
            ' The current selection is recorded so that UpDateListView reselects the same rows.
            SetSelectedItems()
            UpDateListView()
            lstPacketFilteringAddressRange.Focus()
            ' The tree is refreshed only when the dialog is confirmed.
            m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        Else
            ' On cancel only the selection is recorded; nothing is redrawn here, so the stored
            ' indexes wait for the next DispListView or UpDateListView.
            SetSelectedItems()
        End If
    End Sub

    Private Sub SetSelectedItems()
        ' Replaces SelectedIndexes with the row index of every row that is selected right now.
        SelectedIndexes.Clear()
        For Each lviItem As ListViewItem In lstPacketFilteringAddressRange.SelectedItems
            SelectedIndexes.Add(lviItem.Index)
        Next
    End Sub

    ''' <summary>
    ''' Writes the dialog result into each selected entry, addressed by row index, which equals the
    ''' list index because every entry has a row in list order.
    ''' </summary>
    Private Sub SetList(ByVal objEdit As CAddressRange, ByVal _Single As Boolean)
        Dim ErrorString As String = ""
        ' Cleared here and refilled with each written row, so the rows just edited are the ones
        ' reselected.
        SelectedIndexes.Clear()
        For Each lviItem As ListViewItem In lstPacketFilteringAddressRange.SelectedItems
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).AddressInOut = objEdit.AddressInOut
            m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).AddressPolicy = objEdit.AddressPolicy
            ' Only a single edit changes AddressType and the address. The address field copied
            ' depends on the new type: IPv4 copies the start and end, IPv6 and Mac copy their
            ' string, and any other type copies no address.
            If _Single Then
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).AddressType = objEdit.AddressType
                If objEdit.AddressType = "IPv4" Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).IPv4Address.StartAddress = objEdit.IPv4Address.StartAddress
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).IPv4Address.EndAddress = objEdit.IPv4Address.EndAddress
                ElseIf objEdit.AddressType = "IPv6" Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).IPv6Address = objEdit.IPv6Address
                ElseIf objEdit.AddressType = "Mac" Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).MacAddress = objEdit.MacAddress
                End If
            End If

            Dim objTarget As CAddressRange = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index)
            ' The merged entry is validated; an invalid one is flagged Err, whatever the baseline
            ' holds. Otherwise the merged entry is compared with the DeviceDataB02
            ' entry at the same index: unequal gives ReEntry, equal gives Original.
            If Not AddressRangeUtility.Validator(objTarget, ErrorString) Then
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).EditFlag = CEnumDefine.EEditFlag.Err
            Else
                If Not objTarget.Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index)) Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).EditFlag = CEnumDefine.EEditFlag.ReEntry
                Else
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviItem.Index).EditFlag = CEnumDefine.EEditFlag.Original
                End If
            End If

            SelectedIndexes.Add(lviItem.Index)
        Next
    End Sub

    Private Sub SingleEdit()
        Dim FPacketFiltering As FPacketFilteringSetting
        Dim AddressRangeInfo As CAddressRange

        FPacketFiltering = New FPacketFilteringSetting(m_ParameterInfo, True)
        ' The first selected row's Tag sets the cursor, and the dialog receives a copy of that
        ' entry.
        intObjectIndex = SelectedObjectIndex(0)
        FPacketFiltering.EditAddressRangeInfo = GetObject.Copy

        If FPacketFiltering.ShowDialog = DialogResult.OK Then
            AddressRangeInfo = FPacketFiltering.EditAddressRangeInfo.Copy
            ' True makes SetList copy the type and the address as well as the direction and
            ' policy.
            SetList(AddressRangeInfo, True)
            SetSelectedItems()
            UpDateListView()
            lstPacketFilteringAddressRange.Focus()
            m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        Else
            SetSelectedItems()
        End If
    End Sub

#End Region

#Region "ListView,ListViewItem,ArrayList へのアクセス"

    ''' <summary>
    ''' リストのカウント
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetDataCount() As Integer
        Dim intMaxCount As Integer = 0
        ' The list is passed with intMaxCount, myEntryCount and myEmptyCount; the maximum and
        ' entry counts are then shown in the label.
        AddressRangeUtility.DataCount(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList, _
                                          intMaxCount, myEntryCount, myEmptyCount)
        DispEntryCount(myEntryCount, intMaxCount)
        Return myEntryCount
    End Function

    ''' <summary>
    ''' 件数の表示
    ''' </summary>
    ''' <param name="intEntryCount"></param>
    ''' <param name="intMaxCount"></param>
    ''' <remarks></remarks>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer, ByVal intMaxCount As Integer)
        lblPacketFilteringItemCount.Text = intEntryCount.ToString & mySpltUnit & intMaxCount.ToString & myItemUnit
    End Sub

    ''' <summary>
    ''' データオブジェクト取得
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property GetObject() As CAddressRange
        Get
            ' Reads or replaces the slot at intObjectIndex with no range check of its own;
            ' SelectedObject checks for the -1 that SelectedObjectIndex returns before reaching
            ' here.
            Return Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex)
        End Get
        Set(ByVal Value As CAddressRange)
            Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' データオブジェクトのIndexを得る
    ''' </summary>
    ''' <param name="intListViewItem"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' The Tag is the zero-based list position that DispListView stored when it built the row.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CAddressRange
        ' Side effect: the shared cursor is moved to the selected entry, or set to -1 when there
        ' is no selection.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then Return Nothing
        Return GetObject
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' Returns -1 when the list is empty or nothing is selected. Otherwise intSelectedIndex is
        ' a position within the selection, not a row index; 1 means the second selected row.
        If lstPacketFilteringAddressRange.Items.Count = 0 Then Return -1
        If lstPacketFilteringAddressRange.SelectedItems.Count = 0 Then Return -1
        Return GetObjectIndex(lstPacketFilteringAddressRange.SelectedItems(intSelectedIndex))
    End Function

    ''' <summary>
    ''' データリストの満床判定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsDataFull() As Boolean
        ' The list counts as full when the last GetDataCount found no empty slot.
        If myEmptyCount < 1 Then Return True
        Return False
    End Function

    ''' <summary>
    ''' 行選択
    ''' </summary>
    ''' <param name="objDataExist"></param>
    ''' <param name="bolAllEdited"></param>
    ''' <param name="bolDeleted"></param>
    ''' <param name="bolUpEnabled"></param>
    ''' <param name="bolDownEnabled"></param>
    ''' <remarks></remarks>
    Private Sub GetSelectedRowStatus( _
                            ByRef objDataExist As CParameterInfo.DataExistStatus, _
                            ByRef bolAllEdited As Boolean, _
                            ByRef bolDeleted As Boolean, _
                            ByRef bolUpEnabled As Boolean, _
                            ByRef bolDownEnabled As Boolean, _
                            ByRef bolEmptyPacketFilterData As Boolean)

        ' Counts over the selected rows feed the ByRef results at the end.
        ' bolEmptyPacketFilterData is only ever set True here, so the caller must pass it in as
        ' False, as SetButtonsEnabled does.
        Dim intEntryCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intDeletedCount As Integer = 0
        ' Up and Down start enabled; once either turns off it stays off for the remaining rows,
        ' because its neighbour check below is skipped while it is False.
        bolUpEnabled = True
        bolDownEnabled = True

        For i As Integer = 0 To lstPacketFilteringAddressRange.SelectedItems.Count - 1
            ' A missing entry ends the scan early with NoEntryData and both flags False, leaving
            ' Up and Down as they stood.
            If SelectedObject(i) Is Nothing Then
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
                bolAllEdited = False
                bolDeleted = False
                Return
            End If
            ' Each SelectedObject call moves the cursor to row i's entry again.
            With SelectedObject(i)
                If .IsEntry Then intEntryCount += 1
                If .IsExist Then intExistCount += 1
                If .IsDeleted Then intDeletedCount += 1
                If .IsEmptyPacketFilterData Then bolEmptyPacketFilterData = True
            End With

            'カーソル位置により処理
            If bolUpEnabled AndAlso lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i)))).Index > 0 Then
                intObjectIndex = lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i))) - 1).Index
                'Up 有効判定　削除機能予約中は無効にする
                If Not (lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i))) - 1) Is Nothing) AndAlso GetObject.IsDeleted() Then
                    bolUpEnabled = False
                Else
                    bolUpEnabled = True
                End If
            End If

            ' Same check for Down, made only when a row exists below, using the entry below.
            If bolDownEnabled AndAlso lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i)))).Index + 1 < lstPacketFilteringAddressRange.Items.Count Then
                intObjectIndex = lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i))) + 1).Index
                'Down 有効判定　削除機能予約中は無効にする
                If Not (lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                        Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i))) + 1) Is Nothing) AndAlso GetObject.IsDeleted() Then
                    bolDownEnabled = False
                Else
                    bolDownEnabled = True
                End If
            End If
            ' The top row never allows Up, and the bottom row never allows Down.
            If lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i)))).Index = 0 Then
                'Upボタン無し
                bolUpEnabled = False
            End If
            If lstPacketFilteringAddressRange.Items(Convert.ToInt32( _
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IndexOf(SelectedObject(i)))).Index + 1 = lstPacketFilteringAddressRange.Items.Count Then
                'Downボタン無し
                bolDownEnabled = False
            End If
        Next
        ' NoEntryData when none of the selected entries IsExist, ExistEntryData otherwise.
        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If
        ' AllEdited only when every selected entry IsEntry; Deleted when at least one IsDeleted.
        If intEntryCount = lstPacketFilteringAddressRange.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If
        If intDeletedCount > 0 Then
            bolDeleted = True
        Else
            bolDeleted = False
        End If
    End Sub

    ''' <summary>
    ''' ボタンの有効無効処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolDeleted As Boolean = False
        Dim bolAllEdited As Boolean = False   '2005/09/27
        Dim bolUpEnabled As Boolean = False
        Dim bolDownEnabled As Boolean = False
        Dim bolEmptyPacketFilterData As Boolean = False

        Select Case lstPacketFilteringAddressRange.SelectedItems.Count  '2006/09/14
            ' With nothing selected the method returns at once, and every button keeps whatever
            ' state it had.
            Case 0
                Return
            Case 1
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted, bolUpEnabled, bolDownEnabled, bolEmptyPacketFilterData)
                With SelectedObject(0)
                    ' Edit and Delete need an existing entry that is not deleted.
                    If Not SelectedObject(0) Is Nothing AndAlso .IsExist Then
                        SetEnabledEditButton(Not bolDeleted)
                        SetEnabledDeleteButton(Not bolDeleted)
                        If lstPacketFilteringAddressRange.SelectedItems(0).Index = 0 Then
                            SetEnabledUpButton(False)
                            SetEnabledDownButton(True)
                        ElseIf lstPacketFilteringAddressRange.SelectedItems(0).Index = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.Count - 1 Then
                            SetEnabledUpButton(True)
                            SetEnabledDownButton(False)
                        End If
                    Else
                        SetEnabledEditButton(False)
                        SetEnabledDeleteButton(False)
                    End If
                    ' Later calls win: when the entry is not deleted, the final Up and Down come
                    ' from bolUpEnabled and bolDownEnabled, and when it is deleted, Up, Down,
                    ' Enable and Disable are all off.
                    SetEnabledEnableButton(Not bolDeleted)
                    SetEnabledDisableButton(Not bolDeleted)
                    SetEnabledUpButton(Not bolDeleted)
                    SetEnabledDownButton(Not bolDeleted)

                    If Not bolDeleted Then
                        SetEnabledUpButton(bolUpEnabled)
                        SetEnabledDownButton(bolDownEnabled)
                    End If
                    ' An empty packet filter entry turns off Delete, Enable and Disable, whatever
                    ' was set before.
                    If bolEmptyPacketFilterData Then
                        SetEnabledDeleteButton(False)
                        SetEnabledEnableButton(False)
                        SetEnabledDisableButton(False)
                    End If
                End With
            Case Else
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted, bolUpEnabled, bolDownEnabled, bolEmptyPacketFilterData)
                ' With several rows selected, Edit needs every selected entry to be IsEntry and
                ' none of them deleted.
                SetEnabledEditButton(bolAllEdited And Not bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledEnableButton(Not bolDeleted)
                SetEnabledDisableButton(Not bolDeleted)
                SetEnabledUpButton(Not bolDeleted)
                SetEnabledDownButton(Not bolDeleted)

                ' Edge rows turn off Up or Down. When nothing is deleted, this is then replaced by
                ' GetSelectedRowStatus's result, which checks the same edges.
                For Each lviSelectedItem As ListViewItem In lstPacketFilteringAddressRange.SelectedItems
                    If lviSelectedItem.Index = 0 Then
                        SetEnabledUpButton(False)
                    End If
                    If lviSelectedItem.Index = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.Count - 1 Then
                        SetEnabledDownButton(False)
                    End If
                Next
                If Not bolDeleted Then
                    SetEnabledUpButton(bolUpEnabled)
                    SetEnabledDownButton(bolDownEnabled)
                End If
                If bolEmptyPacketFilterData Then
                    SetEnabledDeleteButton(False)
                    SetEnabledEnableButton(False)
                    SetEnabledDisableButton(False)
                End If
        End Select
    End Sub

    Private Sub SetEnabledEnableButton(ByVal blnEnabled As Boolean)
        btnEnable_Acs.Enabled = blnEnabled
        ctmEnable.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledDisableButton(ByVal blnEnabled As Boolean)
        btnDisable_Acs.Enabled = blnEnabled
        ctmDisable.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        ' The main view's modify menu entry follows the same state, so the button, context menu
        ' and main menu stay in step.
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
        btnDelete_Acs.Enabled = blnEnabled
        ctmRemove.Enabled = blnEnabled
        ' The main view's remove menu entry follows the Delete state too.
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledUpButton(ByVal blnEnabled As Boolean)
        btnUp_Acs.Enabled = blnEnabled
        ctmUp.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledDownButton(ByVal blnEnabled As Boolean)
        btnDown_Acs.Enabled = blnEnabled
        ctmDown.Enabled = blnEnabled
    End Sub

    Private Sub lstPacketFilteringAddressRange_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Re-evaluates the buttons after a keyboard selection change.
        SetButtonsEnabled()
    End Sub

    Private Sub lstPacketFilteringAddressRange_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub lstPacketFilteringAddressRange_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Goes through the Edit button's click, so the same selection-count dispatch applies.
        btnEdit_AcsD.PerformClick()
    End Sub
#End Region

#Region "ButtonClick"
    ''' <summary>
    ''' Click時(削除)処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Delete asks for confirmation first; the list is then redrawn in place, because deletion
        ' resets entries instead of removing them.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            DeleteItemsInListView(lstPacketFilteringAddressRange)
            UpDateListView()
        End If
    End Sub

    Private Sub btnEnable_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnable_Acs.Click
        ' The buttons and the matching context-menu items call the same worker, then redraw the
        ' rows in place.
        SetEnableDisableItemsInListView(lstPacketFilteringAddressRange, True)
        UpDateListView()
    End Sub

    Private Sub btnDisable_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisable_Acs.Click
        SetEnableDisableItemsInListView(lstPacketFilteringAddressRange, False)
        UpDateListView()
    End Sub

    Private Sub btnUp_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp_Acs.Click
        MoveItemsInListView(lstPacketFilteringAddressRange, True)
        UpDateListView()
    End Sub

    Private Sub btnDown_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown_Acs.Click
        MoveItemsInListView(lstPacketFilteringAddressRange, False)
        UpDateListView()
    End Sub
#End Region

#Region "ContextMenuClick"
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        ' Edit and Remove menu items go through the buttons' clicks, so Remove also asks for
        ' confirmation.
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmEnable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEnable.Click
        SetEnableDisableItemsInListView(lstPacketFilteringAddressRange, True)
        UpDateListView()
    End Sub

    Private Sub ctmDisable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDisable.Click
        SetEnableDisableItemsInListView(lstPacketFilteringAddressRange, False)
        UpDateListView()
    End Sub

    Private Sub ctmUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmUp.Click
        MoveItemsInListView(lstPacketFilteringAddressRange, True)
        UpDateListView()
    End Sub

    Private Sub ctmDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDown.Click
        MoveItemsInListView(lstPacketFilteringAddressRange, False)
        UpDateListView()
    End Sub
#End Region

#Region "リストビューアイテム移動"
    Private Sub MoveItemsInListView(ByRef lvwListView As ListView, _
                             ByVal blnMoveUp As Boolean)
        ' Position into selectedIndex while SelectedIndexes is being built.
        Dim NowSelectedIndexNo As Integer = 0   '2006/09/14

        Try
            Dim intSelectedIndexMove As Integer
            ' The edge row in the move direction: row 0 when moving up, the last row when moving
            ' down. Collecting stops once that row is reached.
            intSelectedIndexMove = lvwListView.Items.Count - 1
            If blnMoveUp Then
                intSelectedIndexMove = 0
            End If
            Dim selectedIndex As New List(Of Integer)()
            For Each lviSelectedItem As ListViewItem In lvwListView.SelectedItems
                selectedIndex.Add(lviSelectedItem.Index)
                If lviSelectedItem.Index = intSelectedIndexMove Then
                    Exit For
                End If
            Next
            ' Reversing for Down means the row nearest the bottom is swapped first when the
            ' selection is in ascending order. With rows 2 and 3 selected, swapping 3 with 4 and
            ' then 2 with 3 leaves them at 3 and 4. Swapping 2 with 3 first would carry that entry
            ' on to 4.
            If Not blnMoveUp Then
                selectedIndex.Reverse()
            End If

            Dim Tmp As CAddressRange
            For Each count As Integer In selectedIndex
                ' The swap goes through copies, so each slot ends up holding its own object.
                Tmp = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count).Copy()
                If blnMoveUp Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count) = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count - 1).Copy()
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count - 1) = Tmp.Copy()
                Else
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count) = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count + 1).Copy()
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(count + 1) = Tmp.Copy()
                End If
            Next
            SelectedIndexes.Clear()
            ' //  2006/09/14
            If blnMoveUp Then
                ' The new selection is each old index shifted one row in the move direction; rows
                ' 2 and 3 moved up give 1 and 2.
                For Each count As Integer In selectedIndex
                    SelectedIndexes.Add(selectedIndex(NowSelectedIndexNo) - 1)
                    NowSelectedIndexNo += 1
                Next
            Else
                For Each count As Integer In selectedIndex
                    SelectedIndexes.Add(selectedIndex(NowSelectedIndexNo) + 1)
                    NowSelectedIndexNo += 1
                Next
            End If
            ' The loop variable is a local that hides the field, so GetObject's cursor is not
            ' moved. Each position is compared with DeviceDataB02: a differing entry becomes
            ' ReEntry, and an equal one takes back DeviceDataB02's flag. Swapping two different
            ' entries marks both ReEntry, and swapping them back restores their earlier flags.
            For intObjectIndex As Integer = 0 To m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.Count - 1
                If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex).Equals( _
                    m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex)) Then

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex).EditFlag = CEnumDefine.EEditFlag.ReEntry
                Else
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex).EditFlag = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(intObjectIndex).EditFlag
                End If
            Next

            m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        Catch
        Finally
            ' Whether or not an exception was discarded by the empty Catch, the list gets focus
            ' back.
            lvwListView.Focus()
        End Try
    End Sub

#End Region

#Region "リストビューアイテムの有効、無効"
    Private Sub SetEnableDisableItemsInListView(ByRef lvwListView As ListView, _
                                   ByVal blnEnable As Boolean)
        Try
            SelectedIndexes.Clear()
            For Each lviSelectedItem As ListViewItem In lvwListView.SelectedItems
                If blnEnable Then
                    ' Only IsEnable changes here. The flag is then rederived against DeviceDataB02
                    ' as in MoveItemsInListView, so disabling and re-enabling an unchanged entry
                    ' restores its earlier flag.
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).IsEnable = True
                Else
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).IsEnable = False
                End If
                If Not m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).Equals( _
                             m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index)) Then

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).EditFlag = CEnumDefine.EEditFlag.ReEntry
                Else
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).EditFlag = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).EditFlag
                End If
                ' Each changed row is recorded so UpDateListView reselects it.
                SelectedIndexes.Add(lviSelectedItem.Index)
            Next
            m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        Catch
        Finally
            lvwListView.Focus()
        End Try
    End Sub

    Private Sub DeleteItemsInListView(ByRef lvwListView As ListView)
        Try
            SelectedIndexes.Clear()
            For Each lviSelectedItem As ListViewItem In lvwListView.SelectedItems
                ' The entry is reset to defaults in place rather than removed, which keeps the row
                ' count equal to the list count. The Delete flag is written at that index in both
                ' DeviceData and DeviceDataB02.
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).SetDefault()
                m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).EditFlag = CEnumDefine.EEditFlag.Delete
                m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList(lviSelectedItem.Index).EditFlag = CEnumDefine.EEditFlag.Delete
                SelectedIndexes.Add(lviSelectedItem.Index)
            Next
            m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        Catch
        Finally
            lvwListView.Focus()
        End Try
    End Sub
#End Region

#Region "Click Review"
    ''' <summary>
    ''' Reports the list's edit state to the tree as the tree's flags (OnError, Edited or NoChange).
    ''' </summary>
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        ' With packet filtering off the whole page is disabled and reports NoChange, whatever the
        ' list holds.
        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.IsPacketFilteringEnable Then
            Me.Enabled = False
            Return CEnumDefine.EEditFlag.NoChange
        Else
            Me.Enabled = True
        End If

        ' An error takes precedence over edited.
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IsError Then
            Return CEnumDefine.EEditFlag.OnError
        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.PacketFiltering.AddressRangeList.IsEdited Then
            Return CEnumDefine.EEditFlag.Edited
        Else
            Return CEnumDefine.EEditFlag.NoChange
        End If
    End Function

#End Region

End Class
End Namespace
