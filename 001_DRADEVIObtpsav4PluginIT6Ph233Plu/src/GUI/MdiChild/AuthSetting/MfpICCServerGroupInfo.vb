Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.AuthServer
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' Lists the IC card authentication server groups of one device. It edits them in DeviceData
    ''' and compares them against DeviceDataB02.
    ''' </summary>
    Public Class MfpICCServerGroupInfo

#Region "Field"

        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' Shared cursor into the server group list. SelectedObject, DispListViewItem and
        ''' DialogToObject set it, and GetObject reads it, so it must be set right before each
        ''' GetObject use.
        ''' </summary>
        Private intIndex As Integer
#End Region


#Region "Initialize"

        ''' <summary>
        ''' Initializes a new  instance of the <see cref="MfpICCServerGroupInfo" /> class.
        ''' </summary>
        ''' <param name="_DeviceManagementInfo">The _ device management info.</param>
        ''' <param name="_DeviceInfo">The _ device info.</param>
        ''' <param name="_ParameterInfo">The _ parameter info.</param>
#Disable Warning IDE0060 ' Remove unused parameter
        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
#Enable Warning IDE0060 ' Remove unused parameter
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            myInit()
        End Sub

        ''' <summary>
        ''' My init.
        ''' </summary>
        Private Sub myInit()

            'MessageBoxのタイトルを取得に設定
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

            'フォームテキストを取得してスカラのテキストを変更する
            CFormUtility.SetControlStyle(Me, ToolTip1)
            CFormUtility.SetResourceContext(Me, EditContextMenu)

            InitListView()

            'EventHandlerの設定
            AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
            ' Key and mouse release both recompute the button state, so selection changes made by
            ' keyboard or mouse are both covered.
            AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
            AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
        End Sub

        ''' <summary>
        ''' Inits the list view.
        ''' </summary>
        Private Sub InitListView()
            Dim columnList As CListColumnCollection

            CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, ctlIconList.Items, True)

            columnList = m_ParameterInfo.ICCServerGroupInfoListColumn

            'リスト列の幅、位置の初期化
            CAuthICCServerGroupInfo.ResetListColumns(columnList, lstTitle)

        End Sub

        ''' <summary>
        ''' Gets the item data.
        ''' </summary>
        ''' <param name="objIccServerGroupInfo">オブジェクト</param>
        ''' <param name="intItemNo">アイテム番号</param>
        Private Function GetItemData(ByVal objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo,
                                          ByVal intItemNo As Integer) As String

            Select Case intItemNo

                Case 0
                    Return m_ParameterInfo.GetStatusMessage(objIccServerGroupInfo.EditFlag)

                Case 1
                    ' Pads to two digits and adds one trailing space. For example, "3" becomes "03
                    ' " and "12" becomes "12 ".
                    Return objIccServerGroupInfo.Index.PadLeft(2, Convert.ToChar("0")) + New String(Chr(32), 1)

                Case 2
                    Return m_ParameterInfo.GetServerGroupName(objIccServerGroupInfo)

                Case 3
                    Return m_ParameterInfo.GetServerGroupConnectSetting(objIccServerGroupInfo)

                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>
        ''' Disps the list view.
        ''' </summary>
        Private Sub DispListView()

            Dim objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Dim itmX As ListViewItem
            Dim intCol As Integer

            Cursor = Cursors.WaitCursor

            'リストの再表示
            lstTitle.BeginUpdate()
            lstTitle.Items.Clear()
            ' Removing the sorter keeps the rows in list order, which is the order Tag relies on.
            lstTitle.ListViewItemSorter = Nothing

            For Each objIccServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList

                itmX = lstTitle.Items.Add(GetItemData(objIccServerGroupInfo, 0), UCtlIconListAuth.GetImageIndex(objIccServerGroupInfo.EditFlag))

                ' Column 0 is always the status text with its icon. Hidden columns get no
                ' sub-item, so sub-item positions differ from column positions.
                For intCol = 1 To m_ParameterInfo.ICCServerGroupInfoListColumn.Count - 1
                    If m_ParameterInfo.ICCServerGroupInfoListColumn(intCol).ColumnVisible Then
                        itmX.SubItems.Add(GetItemData(objIccServerGroupInfo, m_ParameterInfo.ICCServerGroupInfoListColumn(intCol).ItemNo))
                    End If
                Next

                ' Index is a 1-based string, while Tag holds the 0-based list position. For
                ' example, Index "3" gives Tag 2.
                itmX.Tag = Convert.ToInt32(objIccServerGroupInfo.Index) - 1
            Next

            lstTitle.EndUpdate()

            ' After the clear nothing is selected, so a non-empty list always starts with its
            ' first row selected.
            If lstTitle.Items.Count > 0 AndAlso lstTitle.SelectedItems.Count = 0 Then
                lstTitle.Items(0).Selected = True
            End If
            SetButtonsEnabled()

            Cursor = Cursors.Default
        End Sub

        ''' <summary>
        ''' Disp list item.
        ''' </summary>
        ''' <param name="objListViewItem">オブジェクト</param>
        Public Sub DispListViewItem(objListViewItem As ListViewItem)
            Dim objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Dim intCol As Integer
            Dim intSubItemIndex As Integer = 0

            intIndex = GetObjectIndex(objListViewItem)
            objIccServerGroupInfo = GetObject

            objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(objIccServerGroupInfo.EditFlag)

            objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objIccServerGroupInfo, 0)

            ' Must skip hidden columns exactly as DispListView does, or intSubItemIndex goes past
            ' the row's sub-items.
            For intCol = 1 To m_ParameterInfo.ICCServerGroupInfoListColumn.Count - 1
                If m_ParameterInfo.ICCServerGroupInfoListColumn(intCol).ColumnVisible Then
                    intSubItemIndex += 1
                    objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objIccServerGroupInfo, m_ParameterInfo.ICCServerGroupInfoListColumn(intCol).ItemNo)
                End If
            Next

        End Sub

        ''' <summary>
        ''' Gets or sets the object.
        ''' </summary>
        ''' <value>The object.</value>
        Private Property GetObject As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Get
                ' Reads the entry at intIndex. The setter replaces that entry in the working list.
                Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex)
            End Get
            Set(value As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex) = value
            End Set
        End Property

        ''' <summary>
        ''' Gets the index of the object.
        ''' </summary>
        ''' <param name="intListViewItem">The int list view item.</param>
        ''' <returns>System.Int32.</returns>
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

        ''' <summary>
        ''' Selecteds the object.
        ''' </summary>
        ''' <param name="intSelectedIndex">Index of the int selected.</param>
        ''' <returns>DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo.</returns>
        Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            intIndex = SelectedObjectIndex(intSelectedIndex)

            ' A negative index means no row is selected, so the result is Nothing.
            If intIndex < 0 Then
                Return Nothing
            End If

            Return GetObject
        End Function


        Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
            ' Returns -1 when nothing is selected, so callers never read SelectedItems(0) on an
            ' empty selection through this path.
            If lstTitle.SelectedItems.Count = 0 Then Return -1
            Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
        End Function

#End Region

#Region "Private Event Handler"

#Region "Event Handler"

        ''' <summary>
        ''' Handles the SizeChanged event of the MfpTitleSetting control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' Handles the Load event of the MfpTitleSetting control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            ' Fills the list once, when the view loads.
            DispListView()
        End Sub

        ''' <summary>
        ''' Sets the enabled state of the buttons and menus for the current selection.
        ''' </summary>
        Public Sub SetButtonsEnabled()

            Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
            Dim bolAllEdited As Boolean = False
            Dim bolDeleted As Boolean = False

            Select Case lstTitle.SelectedItems.Count
                Case 0
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)

                Case 1

                    Dim objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo = SelectedObject(0)
                    SetEnabledEditButton(True)
                    ' A single row can be deleted only if its entry exists. Edit stays enabled
                    ' either way.
                    If objIccServerGroupInfo.IsExist Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If

                Case Else
                    GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                    ' With several rows selected, Delete needs at least one existing entry and no
                    ' deleted ones. Edit is never allowed for more than one row.
                    SetEnabledDeleteButton(Not bolDeleted)

                    SetEnabledEditButton(False)

            End Select
        End Sub

#Region " Private Sub GetSelectedRowStatus(...)..."

        ''' <summary>
        ''' Gets the selected row status.
        ''' </summary>
        ''' <param name="objDataExist">The obj data exist.</param>
        ''' <param name="bolAllEdited">if set to <c>true</c> [bol all edited].</param>
        ''' <param name="bolDeleted">if set to <c>true</c> [bol deleted].</param>
        Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus,
                                         ByRef bolAllEdited As Boolean,
                                         ByRef bolDeleted As Boolean)

            Dim objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Dim intCol As Integer
            Dim inEntryCount As Integer = 0
            Dim intExistCount As Integer = 0
            Dim intDeletedCount As Integer = 0

            For intCol = 0 To lstTitle.SelectedItems.Count - 1
                objIccServerGroupInfo = SelectedObject(intCol)

                If objIccServerGroupInfo.IsEntry Then inEntryCount += 1
                If objIccServerGroupInfo.IsExist Then intExistCount += 1
                If objIccServerGroupInfo.IsDeleted Then intDeletedCount += 1

            Next

            If intExistCount = 0 Then
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
            Else
                objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
            End If

            If inEntryCount = lstTitle.SelectedItems.Count Then
                bolAllEdited = True
            Else
                bolAllEdited = False
            End If

            ' The selection counts as deleted when nothing in it exists or when any existing entry
            ' is already deleted. Delete is then disabled.
            If intExistCount > 0 Then
                If intDeletedCount > 0 Then
                    bolDeleted = True
                Else
                    bolDeleted = False
                End If
            Else
                bolDeleted = True
            End If
        End Sub

#End Region

#Region "ボタン/メニューの操作設定"

        ''' <summary>
        ''' Sets the enabled edit button.
        ''' </summary>
        ''' <param name="blnEnabled">if set to <c>true</c> [BLN enabled].</param>
        Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
            btnEdit_Acs.Enabled = blnEnabled

            ctmEdit.Enabled = blnEnabled

            ' Keeps the button, the context menu and the main window's Edit menu in the same
            ' state.
            m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
        End Sub

        ''' <summary>
        ''' Sets the enabled delete button.
        ''' </summary>
        ''' <param name="bEnabled">if set to <c>true</c> [b enabled].</param>
        Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
            btnDelete_Acs.Enabled = bEnabled

            ctmDelete.Enabled = bEnabled

            ' Keeps the button, the context menu and the main window's Remove menu in the same
            ' state.
            m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
        End Sub
#End Region

        ''' <summary>
        ''' Handles the DoubleClick event of the lstTitle control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            ' PerformClick raises Click only while the button can be selected. When Edit is
            ' disabled, a double-click opens nothing.
            btnEdit_Acs.PerformClick()
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Handles the KeyUp event of the lstTitle control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="KeyEventArgs" /> instance containing the event data.</param>
        Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Handles the mouse button up event of the lstTitle control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
        Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Handles the Click event of the ctmEdit control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ctmEdit.Click
            btnEdit_Acs.PerformClick()
        End Sub

        ''' <summary>
        ''' Handles the Click event of the ctmDelete control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ctmDelete.Click
            btnDelete_Acs.PerformClick()
        End Sub

        ''' <summary>
        ''' Handles the Click event of the btnDelete_Acs control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete_Acs.Click
            Dim objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Dim intCol As Integer

            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
                For intCol = 0 To lstTitle.SelectedItems.Count - 1
                    objIccServerGroupInfo = SelectedObject(intCol)

                    ' The new flag depends on the old one. NoEdit and Edited become DeleteEdit.
                    ' NoEditDefault, AddNew and UpdateNew become Delete. Other flags are left
                    ' unchanged.
                    Select Case objIccServerGroupInfo.EditFlag
                        Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEdit, DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edited
                            objIccServerGroupInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.DeleteEdit
                        Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEditDefault
                            objIccServerGroupInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete
                        Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.AddNew, DataObjectV751.Device.Common.CEnumDefine.EEditFlag.UpdateNew
                            objIccServerGroupInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete
                    End Select

                    ' Runs for every selected entry, whatever its flag was, so its values are
                    ' reset even when the flag did not change.
                    objIccServerGroupInfo.SetDefault()

                    ' SelectedItems(intCol) and SelectedObject(intCol) refer to the same row, so
                    ' the row shown is the entry just changed.
                    DispListViewItem(lstTitle.SelectedItems(intCol))
                Next
                SetButtonsEnabled()
                '状態が読込み時と同じ場合は読込み時の情報に戻す
                RollbackOrijin()
                lstTitle.Focus()
                ' Refreshes the device tree after the list changes.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        End Sub

        ''' <summary>
        ''' Gets the original info.
        ''' </summary>
        Private Function GetOriginalInfo(intIndex As Integer) As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo

            ' Reads the entry at the same position in the copy read from the device. Both lists
            ' are assumed to share positions.
            Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex)
        End Function

        ''' <summary>
        ''' Handles the Click event of the btnEdit_Acs control.
        ''' </summary>
        ''' <param name="sender">The source of the event.</param>
        ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
        Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit_Acs.Click

            Dim intList As Integer
            Dim objFEditIccServerGroup As FEditIccServerGroup
            Dim objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo

            ' Uses only the first selected row. This handler is reached through the Edit button,
            ' which is enabled only for a single selection.
            intList = SelectedObjectIndex(0)

            objFEditIccServerGroup = New FEditIccServerGroup(m_ParameterInfo, m_DeviceInfo)


            ' The dialog edits a copy, so Cancel leaves the working list untouched.
            objFEditIccServerGroup.EditIccServerGroupInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).Copy()
            objIccServerGroupInfo = objFEditIccServerGroup.EditIccServerGroupInfo
            If objFEditIccServerGroup.ShowDialog = DialogResult.OK Then
                DialogToObject(objIccServerGroupInfo, intList)
                DispListViewItem(lstTitle.SelectedItems(0))
            End If
            SetButtonsEnabled()
            objFEditIccServerGroup.Dispose()
            '状態が読込み時と同じ場合は読込み時の情報に戻す
            RollbackOrijin()
            lstTitle.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End Sub

        ''' <summary>
        ''' Dialogs to object.
        ''' </summary>
        ''' <param name="objIccServerGroupInfo">The obj iccserver group info.</param>
        ''' <param name="intObjectIndex">Index of the int object.</param>
        Private Sub DialogToObject(ByRef objIccServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo,
                                           ByVal intObjectIndex As Integer)
            ' The new state depends on the entry's state as read from the device, not its current
            ' state. Read as Edited or Delete, with changed values, it becomes NoEdit or
            ' NoEditDefault and is marked as entered. Any other read state keeps the flag the
            ' dialog left. Values equal to the read entry restore the read flag.
            Dim objEditFlagOld As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
            '元のEditFlag取得
            objEditFlagOld = GetOriginalInfo(intObjectIndex).EditFlag

            '変更前後の情報が異なる場合
            If objIccServerGroupInfo.Equals(GetOriginalInfo(intObjectIndex)) = False Then
                '変更前の状態により変更後の状態を設定
                Select Case objEditFlagOld
                    '変更前が編集の場合
                    Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edited
                        objIccServerGroupInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEdit
                        objIccServerGroupInfo.IsEntryInfo = True

                        '変更前が消去の場合
                    Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete
                        objIccServerGroupInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEditDefault
                        objIccServerGroupInfo.IsEntryInfo = True

                End Select
            Else
                '変更前後の情報が同じ場合は元の状態に戻す
                objIccServerGroupInfo.EditFlag = objEditFlagOld
            End If
            '再取得時、Index1に戻るため
            intIndex = intObjectIndex
            ' Writes the dialog's copy back into the working list. intIndex must be set first,
            ' because GetObject indexes by it.
            GetObject = objIccServerGroupInfo
        End Sub

#End Region

        ''' <summary>
        ''' Rollbacks the orijin.
        ''' </summary>
        Private Function RollbackOrijin() As Boolean
            Dim intList As Integer
            ' Returns True at the first entry whose EditFlag or IsEntry differs from the copy read
            ' from the device, and then nothing is rolled back. Only when every entry's flags
            ' match are the differing entries replaced by copies of the read values. Both lists
            ' are walked by the same index, so the read copy must be at least as long as the
            ' working list.
            If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList) = False Then
                For intList = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Count - 1
                    ' Checks only the state flags. Any field difference on an entry whose flags
                    ' match is undone by the second loop.
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).EditFlag) = False Then
                        Return True
                    End If
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).IsEntry.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).IsEntry) = False Then
                        Return True
                    End If
                Next
                For intList = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Count - 1
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList)) = False Then
                        ' Copy() keeps later edits to the working entry away from the read values
                        ' used for comparison.
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intList).Copy()
                    End If
                Next
            End If

            Return False
        End Function


        Public Sub Refrash()
        End Sub

#End Region
    End Class
End Namespace
