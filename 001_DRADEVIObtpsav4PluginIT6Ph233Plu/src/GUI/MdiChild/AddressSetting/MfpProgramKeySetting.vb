' Shows a device's program keys in a list and lets the user filter, search, edit, delete, copy and
' paste them. Every action writes straight into the device's ProgramKeyCollection and marks each
' changed key with an edit flag, worked out against a baseline copy taken from the DeviceDataB02
' collection. Each list row's Tag holds the index of its key in the collection. Helpers reach a
' key by first setting the shared intObjectIndex field and then reading or writing GetObject, so
' calls must keep that order. After each change the handlers recount the keys with GetDataCount,
' repaint the affected rows and call SetButtonsEnabled to update the buttons and menus.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.ProgramKey
Imports DRADEVIO.bt.psa.v4.DataObjectV751

Namespace GUI.MdiChild.AddressSetting
    Partial Public Class MfpProgramKeySetting
        Inherits AbstractMfpView

        ''' <summary>
        ''' Copies of the keys taken by the last Copy action; Paste reads from it. It is replaced
        ''' with a new empty collection on Load and at the start of each Copy, so it never holds
        ''' keys from two separate copies.
        ''' </summary>
        Private myProgramKeyCopyCollection As CProgramKeyCollection
        Private myMessageBox As CMessageBox
        Private myFilter As CFilter

        ''' <summary>
        ''' Unit suffix for the count label, built in myInit from the label's designer text before
        ''' DispEntryCount first overwrites that text.
        ''' </summary>
        Private myItemUnit As String
        ''' <summary>
        ''' Separator placed between the entry count and the total count in the count label.
        ''' </summary>
        Private mySpltUnit As String
        ''' <summary>
        ''' Count of empty keys from the last GetDataCount; GetSelectedRowStatus tests the number of
        ''' selected existing keys against it to decide whether copying fits.
        ''' </summary>
        Private myEmptyCount As Integer
        ''' <summary>
        ''' Count of registered keys from the last GetDataCount; the Find button is enabled only
        ''' while it is non-zero.
        ''' </summary>
        Private myEntryCount As Integer
        ''' <summary>
        ''' Send mode names filled by CreateSendModeList; its last element is the mode that IsView
        ''' uses to filter rows that hold no entry.
        ''' </summary>
        Private mySendModeList() As String
        ''' <summary>
        ''' Shared cursor into ProgramKeyCollection. GetObject reads and writes at this index, and
        ''' SelectedObject, DispListViewItem, GetSelectedRowStatus and SearchPasteItemByList all
        ''' move it, so it must be set again just before any GetObject access that follows one of
        ''' these calls.
        ''' </summary>
        Private intObjectIndex As Integer

        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                   ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)

            ' The base view stores the device and parameter info used throughout.
            ' InitializeComponent creates the controls, and myInit reads those controls, so the
            ' three calls must stay in this order.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()

            myInit()
        End Sub

        ''' <summary>
        ''' Prepares helpers, styles and the send mode list, then attaches the list and filter
        ''' handlers; it must run after InitializeComponent because it reads the label text and the
        ''' designer controls.
        ''' </summary>
        Private Sub myInit()
            myProgramKeyCopyCollection = New CProgramKeyCollection
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            myFilter = New CFilter(clbSendModeFilter, m_ParameterInfo)

            Call CFormUtility.SetControlStyle(Me, ToolTip1)
            Call CFormUtility.SetResourceContext(Me, EditContextMenu)
            ' Fills mySendModeList by reference. The filter initialisation and IsView below both
            ' depend on this list, so it must be built first.
            Call Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.CreateSendModeList(mySendModeList, m_ParameterInfo, "", m_DeviceInfo)
            Call InitListView()
            myFilter.Initialize(mySendModeList, CParameterInfo.AbbrType.ProgramKey)

            ' Reads the label's designer text once, with a leading space, as the unit; after
            ' DispEntryCount rewrites the label this text can no longer be recovered.
            Me.myItemUnit = New String(CChar(" "), 1) + Me.lblProgramItemCount.Text
            Me.mySpltUnit = New String(CChar(" "), 1) + "/" + New String(CChar(" "), 1)

            AddHandler clbSendModeFilter.ItemCheck, AddressOf clbSendModeFilter_ItemCheck
            'listProgramKey INIT
            AddHandler lstProgramKey.MouseUp, AddressOf lstProgramKey_MouseUp
            AddHandler lstProgramKey.KeyUp, AddressOf lstProgramKey_KeyUp
            AddHandler lstProgramKey.DoubleClick, AddressOf lstProgramKey_DoubleClick
        End Sub

        ''' <summary>
        ''' Applies the shared list style and context menu, then builds the columns from
        ''' ProgramKeyListColumn; DispListView and DispListViewItem rely on the same column settings
        ''' to fill sub-items.
        ''' </summary>
        Private Sub InitListView()
            Call CFormUtility.SetListViewStyle(lstProgramKey, EditContextMenu, ctlIconList.Items, True)
            Call Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.ResetListColumns(m_ParameterInfo.ProgramKeyListColumn, lstProgramKey)
        End Sub

#Region "画面の表示"
        'ListViewにアイテムを表示
        Private Function IsView(ByVal objProgramKey As CProgramKey) As Boolean
            ' A registered key is filtered by its own send mode. A key with no entry has no real
            ' mode, so it is shown or hidden by the state of the last mode in mySendModeList.
            If objProgramKey.IsEntry Then
                Return myFilter.IsCheckSendMode(objProgramKey.SendConfiguration.AddressInfo.SendMode)
            End If
            Return myFilter.IsCheckSendMode(mySendModeList(mySendModeList.GetUpperBound(0)))
        End Function

        ''' <summary>
        ''' Returns the text for one cell, picked by the column's ItemNo. Item 0 is the edit status
        ''' message, items 1 to 4 are key number, name, send mode name and address or phone, and any
        ''' other number gives an empty string.
        ''' </summary>
        Private Function GetItemData(ByVal objProgramKey As CProgramKey, ByVal intItemNo As Integer, _
                                     ByVal objAbbrCollection As CAbbrCollection, _
                                     ByVal objGroupAbbrCollection As CGroupAbbrCollection) As String
            Select Case intItemNo
                Case 0
                    Return m_ParameterInfo.GetStatusMessage(objProgramKey.EditFlag)
                Case 1 '短縮No.
                    Return objProgramKey.DispKeyNo
                Case 2 '宛先名
                    Return objProgramKey.Name
                Case 3 '宛先種類
                    Return m_ParameterInfo.GetSendModeNameProgramKey(objProgramKey.SendConfiguration.AddressInfo.SendMode, objProgramKey.IsEntry)
                Case 4 '宛先(電話番号)
                    Return m_ParameterInfo.GetAddressPhone(objProgramKey.SendConfiguration.AddressInfo, objAbbrCollection, objGroupAbbrCollection)
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Rebuilds every row from ProgramKeyCollection, in collection order, for the keys that
        ''' pass the send mode filter. It then refreshes the buttons and the count label. The sorter
        ''' is cleared so that adding items does not reorder them.
        ''' </summary>
        Public Sub DispListView()
            Me.Cursor = Cursors.WaitCursor
            Me.lstProgramKey.BeginUpdate()
            Me.lstProgramKey.Items.Clear()
            Me.lstProgramKey.ListViewItemSorter = Nothing
            '一覧表示
            For Each objProgramKey As CProgramKey In m_DeviceInfo.DeviceData.Address.ProgramKeyCollection

                If Me.IsView(objProgramKey) Then

                    ' Column 0 always shows the status, and the icon follows the key's state; the
                    ' later columns are added only when visible, so sub-item positions shift past
                    ' hidden columns.
                    Dim objListViewItem As ListViewItem = Me.lstProgramKey.Items.Add(Me.GetItemData(objProgramKey, 0, m_DeviceInfo.DeviceData.Address.AbbrCollection, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection), UCtlIconListAddress.GetImageIndex(objProgramKey))
                    For intColumnIndex As Integer = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1
                        If m_ParameterInfo.ProgramKeyListColumn(intColumnIndex).ColumnVisible Then
                            objListViewItem.SubItems.Add(Me.GetItemData(objProgramKey, m_ParameterInfo.ProgramKeyListColumn(intColumnIndex).ItemNo, m_DeviceInfo.DeviceData.Address.AbbrCollection, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection))
                        End If
                    Next
                    ' Stores the zero-based collection index, derived from the 1-based KeyNo, so
                    ' that GetObjectIndex can map the row back to its key. For example, KeyNo "5"
                    ' gives Tag 4. This assumes each key sits at position KeyNo - 1 in the
                    ' collection.
                    objListViewItem.Tag = Convert.ToInt32(objProgramKey.KeyNo) - 1

                End If

            Next

            Me.lstProgramKey.EndUpdate()

            Call SetButtonsEnabled()

            Call GetDataCount()

            Me.Cursor = Cursors.Default

        End Sub

        ''' <summary>
        ''' Repaints an existing row in place from its current key. It must walk the columns exactly
        ''' as DispListView did, counting only visible columns, or the sub-item indexes will not
        ''' match the row built earlier.
        ''' </summary>
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

            ' Moves the shared cursor to this row's key, so callers that rely on intObjectIndex
            ' afterwards must set it again.
            Me.intObjectIndex = GetObjectIndex(objListViewItem)
            Dim objProgramKey As CProgramKey = Me.GetObject
            objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objProgramKey)
            Dim intSubItemIndex As Integer = 0
            objListViewItem.SubItems(intSubItemIndex).Text = Me.GetItemData(objProgramKey, 0, m_DeviceInfo.DeviceData.Address.AbbrCollection, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
            For intColumnIndex As Integer = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1
                If m_ParameterInfo.ProgramKeyListColumn(intColumnIndex).ColumnVisible Then
                    intSubItemIndex += 1
                    objListViewItem.SubItems(intSubItemIndex).Text = Me.GetItemData(objProgramKey, m_ParameterInfo.ProgramKeyListColumn(intColumnIndex).ItemNo, m_DeviceInfo.DeviceData.Address.AbbrCollection, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
                End If
            Next

        End Sub

        ''' <summary>
        ''' Refreshes the text and icon of every row now shown without rebuilding the list, so the
        ''' filter result and the row order stay as they are.
        ''' </summary>
        Public Sub ReDispListView()

            If Not lstProgramKey.Items.Count > 0 Then Exit Sub

            For intListIndex As Integer = 0 To lstProgramKey.Items.Count - 1
                DispListViewItem(lstProgramKey.Items(intListIndex))
            Next

        End Sub
#End Region

        Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        End Sub

        ''' <summary>
        ''' Clears the copy buffer, then counts the keys before building the list, so that
        ''' myEntryCount is ready when SetButtonsEnabled runs inside DispListView.
        ''' </summary>
        Private Sub MfpProgramKeySetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
            Me.myProgramKeyCopyCollection = New CProgramKeyCollection

            Call GetDataCount()
            Call DispListView()
        End Sub

        ''' <summary>
        ''' Sets Edit, Delete, Copy, Paste and Find from the current selection. With one row
        ''' selected: Edit is off for keys marked NeedDeletion, Delete and Copy need an existing
        ''' key, and Paste needs an empty, not-deleted row plus a copy buffer that fits. With
        ''' several rows: Edit needs every row registered and editable, and Paste is always off.
        ''' Find depends only on myEntryCount.
        ''' </summary>
        Public Sub SetButtonsEnabled()

            Dim objEmptyStatusAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
            Dim objEmptyStatusSelected As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
            Dim objExistStatusSelected As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
            Dim bolAllEdited As Boolean = False
            Dim bolEnableEdit As Boolean = False

            Select Case lstProgramKey.SelectedItems.Count

                '未選択状態
                Case 0
                    Call SetEnabledEditButton(False)
                    Call SetEnabledDeleteButton(False)
                    Call SetEnabledCopyButton(False)
                    Call SetEnabledPasteButton(False)

                    '単一選択
                Case 1
                    Call GetSelectedRowStatus(objEmptyStatusAll, objEmptyStatusSelected, objExistStatusSelected, bolAllEdited, bolEnableEdit)
                    ' SelectedObject also moves intObjectIndex, which GetSelectedRowStatus above
                    ' already changed, so objProgramKey is the reliable reference here.
                    Dim objProgramKey As CProgramKey = SelectedObject(0)
                    If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.NeedDeletion Then
                        Call SetEnabledEditButton(False)
                    Else
                        Call SetEnabledEditButton(bolEnableEdit)
                    End If
                    If objProgramKey.IsExist Then
                        Call SetEnabledDeleteButton(True)
                        ' Copy is allowed only when every selected row is registered and the
                        ' selected existing keys do not exceed the empty key count from
                        ' GetDataCount.
                        Call SetEnabledCopyButton(bolAllEdited And IsEmptyPastedData(objEmptyStatusAll))
                        Call SetEnabledPasteButton(False)
                    Else
                        Call SetEnabledDeleteButton(False)
                        Call SetEnabledCopyButton(False)
                        If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.NeedDeletion Then
                            Call SetEnabledPasteButton(False)
                        Else
                            ' Paste is offered on an empty row only if the buffer is non-empty and
                            ' enough empty rows lie from this row to the end of the list.
                            Call SetEnabledPasteButton(IsExistCopyData(objEmptyStatusSelected))
                        End If
                    End If

                    '複数選択
                Case Else
                    Call GetSelectedRowStatus(objEmptyStatusAll, objEmptyStatusSelected, objExistStatusSelected, _
                                              bolAllEdited, _
                                              bolEnableEdit)
                    ' Both flags must hold: every selected row is registered and every row's send
                    ' mode is editable for this device.
                    Call SetEnabledEditButton(bolAllEdited And bolEnableEdit)
                    Call SetEnabledDeleteButton(IsExistRegistedData(objExistStatusSelected))
                    Call SetEnabledCopyButton(bolAllEdited And IsEmptyPastedData(objEmptyStatusAll))
                    Call SetEnabledPasteButton(False)
            End Select

            ' Search is useless with no registered keys, so Find is turned off when the last count
            ' found none.
            If Me.myEntryCount = 0 Then

                Call SetEnabledFindButton(False)

            Else

                Call SetEnabledFindButton(True)

            End If


        End Sub

        ''' <summary>
        ''' Returns True only when the status's underlying value is zero, and False for any other
        ''' value.
        ''' </summary>
        Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
            If objDataExist <> 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Returns True only when the status's underlying value is zero, meaning the check passed
        ''' within its limit.
        ''' </summary>
        Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
            If objDataEmpty <> 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Paste needs both a non-empty copy buffer and a zero-valued empty status; either failing
        ''' gives False.
        ''' </summary>
        Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
            If Me.myProgramKeyCopyCollection.Count = 0 Then
                Return False
            End If
            If objDataEmpty <> 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Each SetEnabled helper switches the toolbar button, the context menu item and the main
        ''' window's Edit menu item together, so the three always agree.
        ''' </summary>
        Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
            Me.btnEdit_AcsD.Enabled = blnEnabled
            Me.ctmEdit.Enabled = blnEnabled
            Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
        End Sub

        Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
            Me.btnDelete_Acs.Enabled = bEnabled
            Me.ctmDelete.Enabled = bEnabled
            Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
        End Sub

        Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
            Me.btnCopy_Acs.Enabled = bEnabled
            Me.ctmCopy.Enabled = bEnabled
            Me.m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
        End Sub

        Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
            Me.btnPaste_Acs.Enabled = bEnabled
            Me.ctmPaste.Enabled = bEnabled
            Me.m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
        End Sub

        Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
            Me.btnFind_AcsD.Enabled = bEnabled
            Me.ctmSearch.Enabled = bEnabled
            Me.m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
        End Sub

        ''' <summary>
        ''' Counts, over the selected rows, the registered keys, the existing keys and the keys
        ''' whose send mode is editable, and returns the results through its ByRef arguments. It
        ''' also counts the rows without an existing key from the first selected list position to
        ''' the end. This count decides whether the copy buffer fits when pasting.
        ''' </summary>
        Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolEnableEdit As Boolean)
            Dim intEntryCount As Integer = 0
            Dim intExistDataCount As Integer = 0
            Dim intEditPartsCount As Integer = 0

            For intLoop As Integer = 0 To lstProgramKey.SelectedItems.Count - 1
                Dim objProgramKey As CProgramKey = SelectedObject(intLoop)
                '行の中に登録済みデータがあったら
                If objProgramKey.IsEntry Then
                    intEntryCount += 1
                End If
                If objProgramKey.IsExist Then
                    intExistDataCount += 1
                End If

                If m_ParameterInfo.IsEnableSendMode("", objProgramKey.SendConfiguration.AddressInfo.SendMode, m_DeviceInfo, SelectedObject(intLoop)) Then
                    intEditPartsCount += 1
                End If
            Next

            ' For example, with 3 existing keys selected and myEmptyCount equal to 2, the copies
            ' would not fit, so the status becomes LimitOver.
            If intExistDataCount > Me.myEmptyCount Then '選択された行の空行の数が空行数を超えた
                objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
            Else
                objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
            End If

            If intExistDataCount = 0 Then '選択された行に登録済み行がなくて
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
            Else
                objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
            End If


            If intEntryCount = lstProgramKey.SelectedItems.Count Then
                bolAllEdited = True
            Else
                bolAllEdited = False
            End If

            Dim intEmptyCopy As Integer = 0
            ' Only rows now shown in the list are counted, so hidden rows never count as paste
            ' targets. For example, a 3-key buffer with 2 empty rows from the selection down gives
            ' LimitOver.
            For intLoop As Integer = lstProgramKey.SelectedIndices(0) To lstProgramKey.Items.Count - 1
                Me.intObjectIndex = GetObjectIndex(lstProgramKey.Items(intLoop))
                If Not Me.GetObject().IsExist Then
                    intEmptyCopy += 1
                End If
            Next
            If Me.myProgramKeyCopyCollection.Count > intEmptyCopy Then
                objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
            Else
                objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
            End If

            '選択されたすべての宛先の宛先種類が編集可能な場合、編集可能(Trueを返す)
            If intEditPartsCount = lstProgramKey.SelectedItems.Count Then
                bolEnableEdit = True
            Else
                bolEnableEdit = False
            End If

        End Sub

        ''' <summary>
        ''' Reads or replaces the key at the shared intObjectIndex. Callers must set the index
        ''' immediately before use, because many helpers move it.
        ''' </summary>
        Private Property GetObject() As CProgramKey
            Get
                Return Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(Me.intObjectIndex)
            End Get
            Set(ByVal value As CProgramKey)
                Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(Me.intObjectIndex) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads back the collection index stored in the row's Tag by DispListView.
        ''' </summary>
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

        ''' <summary>
        ''' Moves intObjectIndex to the n-th selected row's key as a side effect, and returns
        ''' Nothing when nothing is selected.
        ''' </summary>
        Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CProgramKey
            Me.intObjectIndex = SelectedObjectIndex(intSelectedIndex)
            If intObjectIndex < 0 Then Return Nothing
            Return Me.GetObject
        End Function

        ''' <summary>
        ''' Returns the index without touching intObjectIndex, or -1 when no row is selected.
        ''' </summary>
        Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
            If Me.lstProgramKey.SelectedItems.Count = 0 Then Return -1
            Return GetObjectIndex(Me.lstProgramKey.SelectedItems(intSelectedIndex))
        End Function

        ''' <summary>
        ''' Recounts the entry and empty keys from the whole collection, not just the filtered rows,
        ''' into the count fields that SetButtonsEnabled and GetSelectedRowStatus read, then updates
        ''' the label. The group count it receives is not used here.
        ''' </summary>
        Public Sub GetDataCount()
            Dim intGroupNoCount As Integer = 0
            Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.DataCount(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, myEntryCount, myEmptyCount, intGroupNoCount)

            DispEntryCount(myEntryCount)

        End Sub

        Private Sub DispEntryCount(ByVal intEntryCount As Integer)
            ' Produces text such as "3 / 100" followed by the unit: registered keys, then the
            ' total number of key slots in the collection.
            Me.lblProgramItemCount.Text = intEntryCount.ToString() + Me.mySpltUnit + Convert.ToString(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Count) + myItemUnit
        End Sub

        ''' <summary>
        ''' Opens a modal search over the list, using the columns chosen by GetFindColumn. The last
        ''' keyword is kept in m_ParameterInfo so the next search starts from it. The search may
        ''' change the selection, so the buttons are refreshed afterwards.
        ''' </summary>
        Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Dim objFindKeyWord As New GUI.Common.FFindKeyWord(m_ParameterInfo.MessageBoxTitle, m_ParameterInfo.HelpFolderPath, Me.lstProgramKey, m_ParameterInfo.GetFindColumn(0, m_ParameterInfo.ProgramKeyListColumn), m_ParameterInfo.GetFindColumn(2, m_ParameterInfo.ProgramKeyListColumn), "")

            objFindKeyWord.FindWord = m_ParameterInfo.FindKeyWord
            objFindKeyWord.ShowDialog()
            m_ParameterInfo.FindKeyWord = objFindKeyWord.FindWord

            objFindKeyWord.Dispose()
            objFindKeyWord = Nothing

            Call SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Returns the stored baseline key at the same collection index from DeviceDataB02; edits
        ''' are compared with it to decide the edit flag.
        ''' </summary>
        Private Function GetOriginalInfo(ByVal intIndex As Integer) As CProgramKey
            Return Me.m_DeviceInfo.DeviceDataB02.Address.ProgramKeyCollection.Item(intIndex)
        End Function

        ''' <summary>
        ''' Builds the baseline that an edited key is compared with. A key marked NeedMatching whose
        ''' edit is NeedDeletion, and any NeedInitialize key, are compared with default settings
        ''' under the baseline's own flag. Every other case uses a copy of the stored baseline.
        ''' </summary>
        Private Function CreateOriginalInfo(ByVal intIndex As Integer, ByVal objEditProgramKey As CProgramKey) As CProgramKey
            Select Case Me.GetOriginalInfo(intIndex).EditFlag
                Case CEnumDefine.EEditFlag.NeedMatching '一致化状態
                    If objEditProgramKey.EditFlag = CEnumDefine.EEditFlag.NeedDeletion Then
                        Dim objTargrtOriginalKey As CProgramKey = objEditProgramKey.Copy
                        Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.SettingDefault(objTargrtOriginalKey, Me.m_DeviceInfo.IsA4Device, Me.m_DeviceInfo.IsSparrowDevice, Me.m_DeviceInfo.IsSparrowBKDevice)
                        objTargrtOriginalKey.EditFlag = CEnumDefine.EEditFlag.NeedMatching
                        Return objTargrtOriginalKey
                    Else
                        Return Me.GetOriginalInfo(intIndex).Copy
                    End If

                Case CEnumDefine.EEditFlag.NeedInitialize '元はなし
                    Dim objTargrtOriginalKey As CProgramKey = objEditProgramKey.Copy
                    Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.SettingDefault(objTargrtOriginalKey, Me.m_DeviceInfo.IsA4Device, Me.m_DeviceInfo.IsSparrowDevice, Me.m_DeviceInfo.IsSparrowBKDevice)
                    objTargrtOriginalKey.EditFlag = CEnumDefine.EEditFlag.NeedInitialize
                    Return objTargrtOriginalKey

                Case Else '変更、削除
                    Return Me.GetOriginalInfo(intIndex).Copy
            End Select
        End Function

        ''' <summary>
        ''' Edits the selection. A single row opens the full editor, after a send mode prompt if the
        ''' slot is empty. Several rows open only the reference licence editor and apply the result
        ''' to each. Either way each key is compared with its baseline to set its flag, and the tree
        ''' view is updated.
        ''' </summary>
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Dim objEdit As New FSingleEdit(m_ParameterInfo, m_DeviceInfo, False)

            ' Sets the shared cursor to the first selected key; CreateOriginalInfo and the later
            ' GetObject write depend on this index.
            intObjectIndex = Me.SelectedObjectIndex(0)

            '１項目選択時
            If Me.lstProgramKey.SelectedItems.Count = 1 Then
                Dim intRet As Integer = 0
                ' An empty slot has no send mode yet, so the user picks one first. Cancelling sets
                ' intRet to -1 and skips the editor; picking a mode sets it to 1, and the chosen
                ' key is handed to the editor.
                If Not Me.SelectedObject(0).IsExist Then
                    '未設定の行が選択されていた場合、宛先種類を決めさせる
                    Dim objMode As New FSelectMode(m_ParameterInfo, m_DeviceInfo, False)
                    objMode.EditProgramKey = Me.GetObject.Copy
                    If objMode.ShowDialog() = DialogResult.OK Then
                        intRet = 1
                        objEdit.EditProgramKey = objMode.EditProgramKey
                    Else
                        intRet = -1
                    End If

                    objMode.Dispose()
                    objMode = Nothing
                End If

                If intRet > -1 Then
                    If intRet = 0 Then
                        objEdit.EditProgramKey = Me.GetObject.Copy
                    End If

                    ' The baseline is built from the key about to be edited. Its EditFlag is kept
                    ' below as the status to fall back on.
                    Dim objTargrtOriginalKey As CProgramKey = Me.CreateOriginalInfo(Me.intObjectIndex, objEdit.EditProgramKey)
                    objEdit.OriginalProgramKey = objTargrtOriginalKey

                    '変更したか?
                    If objEdit.ShowDialog() = DialogResult.OK Then
                        Dim objStatus As CEnumDefine.EEditFlag = objTargrtOriginalKey.EditFlag
                        ' When the licence type did not change, the field that this type does not
                        ' use is copied back from the baseline. The Group type keeps the level and
                        ' the Level type keeps the group number, so hidden fields do not make an
                        ' unchanged key count as modified.
                        If objEdit.EditProgramKey.ReferLicence.UseReferLicence.Equals(objTargrtOriginalKey.ReferLicence.UseReferLicence) Then
                            If objEdit.EditProgramKey.ReferLicence.UseReferLicence = "Group" Then
                                objEdit.EditProgramKey.ReferLicence.ReferPossibleLevel = objTargrtOriginalKey.ReferLicence.ReferPossibleLevel
                            ElseIf objEdit.EditProgramKey.ReferLicence.UseReferLicence = "Level" Then
                                objEdit.EditProgramKey.ReferLicence.ReferGroupNo = objTargrtOriginalKey.ReferLicence.ReferGroupNo
                            End If
                        End If
                        '編集不能項目を引き継ぐように修正

                        If objEdit.EditProgramKey.Equals(objTargrtOriginalKey) Then
                            objEdit.EditProgramKey.EditFlag = objStatus
                        Else
                            Select Case objStatus
                                Case CEnumDefine.EEditFlag.NeedMatching
                                    objEdit.EditProgramKey.EditFlag = CEnumDefine.EEditFlag.NeedModification
                                Case CEnumDefine.EEditFlag.NeedInitialize
                                    objEdit.EditProgramKey.EditFlag = CEnumDefine.EEditFlag.NewReserved
                            End Select
                        End If

                        ' Writes into the collection at intObjectIndex, still the index set before
                        ' the dialogs because nothing in between moved it. The counts are then
                        ' updated before the row is repainted.
                        Me.GetObject = objEdit.EditProgramKey
                        Call GetDataCount()
                        Call DispListViewItem(Me.lstProgramKey.SelectedItems(0))
                    End If
                End If

                Call SetButtonsEnabled()

                objEdit.Dispose()
                objEdit = Nothing

                Me.lstProgramKey.Focus()

                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

            ElseIf Me.lstProgramKey.SelectedItems.Count > 1 Then '複数項目選択時

                ' Before opening the dialog, works out the licence type and level or group that
                ' all selected keys share, or empty strings when they differ.
                Dim strTargetRefer As String = GetRefer()
                Dim strTargetReferPossibleLevel As String = GetReferPossibleLevel(strTargetRefer)

                Dim objSelecRefer As FSelectReferMulti = Nothing
                objSelecRefer = New FSelectReferMulti(Me.m_DeviceInfo, strTargetRefer, strTargetReferPossibleLevel, Me.m_ParameterInfo)
                objSelecRefer.IsGroupEdit = False

                Try

                    If objSelecRefer.ShowDialog() = DialogResult.OK Then
                        Dim intListIndex As Integer
                        Dim objProgramKey As CProgramKey
                        Dim intObjIndex As Integer
                        Dim intObjIndexList(lstProgramKey.SelectedItems.Count - 1) As Integer
                        For intListIndex = 0 To lstProgramKey.SelectedItems.Count - 1
                            '更新を行う
                            objProgramKey = SelectedObject(intListIndex)
                            intObjIndex = SelectedObjectIndex(intListIndex)
                            intObjIndexList(intListIndex) = intObjIndex
                            ' The baseline is taken before the licence change, so the comparison
                            ' below sees whether this key now differs from its stored original.
                            Dim objTargrtOriginalKey As CProgramKey = Me.CreateOriginalInfo(intObjIndex, objProgramKey)

                            '追加，変更
                            objProgramKey.ReferLicence.UseReferLicence = objSelecRefer.UseReferLicence
                            If objProgramKey.ReferLicence.UseReferLicence = "Level" Then
                                objProgramKey.ReferLicence.ReferPossibleLevel = objSelecRefer.ReferPossibleLevel
                            ElseIf objProgramKey.ReferLicence.UseReferLicence = "Group" Then
                                objProgramKey.ReferLicence.ReferGroupNo = objSelecRefer.ReferGroupNo
                            End If

                            Dim objStatus As CEnumDefine.EEditFlag = objTargrtOriginalKey.EditFlag
                            If objProgramKey.Equals(objTargrtOriginalKey) Then
                                objProgramKey.EditFlag = objStatus
                            Else
                                Select Case objStatus
                                    Case CEnumDefine.EEditFlag.NeedMatching
                                        objProgramKey.EditFlag = CEnumDefine.EEditFlag.NeedModification
                                    Case CEnumDefine.EEditFlag.NeedInitialize
                                        objProgramKey.EditFlag = CEnumDefine.EEditFlag.NewReserved
                                End Select
                            End If

                            ' The cursor is set again explicitly before the write, since
                            ' DispListViewItem on the previous pass and SelectedObject here both
                            ' moved it.
                            Me.intObjectIndex = intObjIndex
                            Me.GetObject = objProgramKey
                            Call DispListViewItem(Me.lstProgramKey.SelectedItems(intListIndex))
                        Next

                        Call GetDataCount()
                    End If

                    Call SetButtonsEnabled()

                Finally
                    ' Both dialogs are released even if applying the change throws, because they
                    ' sit in the Finally block.
                    objSelecRefer.Dispose()
                    objSelecRefer = Nothing
                    objEdit.Dispose()
                    objEdit = Nothing
                End Try

                Me.lstProgramKey.Focus()

                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

            End If
        End Sub

        ''' <summary>
        ''' Returns the licence type shared by every selected key. It returns an empty string when
        ''' the first key has none or when any later key differs. For example, Level, Level, Group
        ''' gives "".
        ''' </summary>
        Private Function GetRefer() As String
            Dim strTargetRefer As String = ""
            Dim intListIndex As Integer = 0

            Dim objProgramKey As CProgramKey = SelectedObject(intListIndex)
            strTargetRefer = objProgramKey.ReferLicence.UseReferLicence

            If strTargetRefer = "" Then
                Return strTargetRefer
            End If

            For intListIndex = 1 To lstProgramKey.SelectedItems.Count - 1
                objProgramKey = SelectedObject(intListIndex)
                If strTargetRefer <> objProgramKey.ReferLicence.UseReferLicence Then
                    strTargetRefer = ""
                    Exit For
                End If
            Next

            Return strTargetRefer
        End Function

        ''' <summary>
        ''' For a shared type, returns the level for Level or the group number for any other type
        ''' when every selected key has the same value, and an empty string otherwise or when no
        ''' type is shared.
        ''' </summary>
        Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String
            Dim strReferPossibleLevel As String = ""
            Dim intListIndex As Integer = 0
            Dim objProgramKey As CProgramKey

            If strTargetRefer = "" Then
                Return strReferPossibleLevel
            End If

            objProgramKey = SelectedObject(intListIndex)
            If strTargetRefer = "Level" Then
                strReferPossibleLevel = objProgramKey.ReferLicence.ReferPossibleLevel
            Else
                strReferPossibleLevel = objProgramKey.ReferLicence.ReferGroupNo
            End If

            For intListIndex = 1 To lstProgramKey.SelectedItems.Count - 1
                objProgramKey = SelectedObject(intListIndex)
                If strTargetRefer = "Level" Then
                    If strReferPossibleLevel <> objProgramKey.ReferLicence.ReferPossibleLevel Then
                        strReferPossibleLevel = ""
                        Exit For
                    End If
                Else
                    If strReferPossibleLevel <> objProgramKey.ReferLicence.ReferGroupNo Then
                        strReferPossibleLevel = ""
                        Exit For
                    End If
                End If
            Next

            Return strReferPossibleLevel
        End Function

        ''' <summary>
        ''' After the user confirms, empties each selected key and moves its flag. A modified or
        ''' matching key becomes NeedDeletion. A new key, or a key marked NoNeedDeletion or
        ''' NewReservedNoNeedDeletion, goes back to NeedInitialize. Keys with any other flag keep
        ''' it.
        ''' </summary>
        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then

                For intListIndex As Integer = 0 To lstProgramKey.SelectedItems.Count - 1
                    Dim objProgramKey As CProgramKey = SelectedObject(intListIndex)

                    Select Case objProgramKey.EditFlag
                        Case CEnumDefine.EEditFlag.NeedModification, CEnumDefine.EEditFlag.NeedMatching
                            '一致化状態or変更の場合:削除(変更済状態へ)
                            objProgramKey.EditFlag = CEnumDefine.EEditFlag.NeedDeletion
                        Case CEnumDefine.EEditFlag.NewReserved
                            '新規の場合 :キャンセル(未設定状態へ)
                            objProgramKey.EditFlag = CEnumDefine.EEditFlag.NeedInitialize
                        Case CEnumDefine.EEditFlag.NoNeedDeletion, CEnumDefine.EEditFlag.NewReservedNoNeedDeletion
                            '削除,新規削除の場合 :キャンセル(未設定状態へ)
                            objProgramKey.EditFlag = CEnumDefine.EEditFlag.NeedInitialize
                    End Select

                    '値をすべて初期化する
                    objProgramKey.Name = ""
                    ' The name and send mode are cleared first, and SettingDefault then resets the
                    ' remaining settings for this device type, so the slot ends up empty.
                    objProgramKey.SendConfiguration.AddressInfo.SendMode = "None"
                    Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.SettingDefault(objProgramKey, m_DeviceInfo.IsA4Device, m_DeviceInfo.IsSparrowDevice, m_DeviceInfo.IsSparrowBKDevice)

                    Call DispListViewItem(Me.lstProgramKey.SelectedItems(intListIndex))
                Next

                Call GetDataCount()
                Call SetButtonsEnabled()

                Me.lstProgramKey.Focus()

                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        End Sub

        ''' <summary>
        ''' Fills a new copy buffer with copies of the selected registered keys, in selection order;
        ''' empty rows are skipped. A group number of "0" is stored as "1" in the copy.
        ''' </summary>
        Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myProgramKeyCopyCollection = New CProgramKeyCollection

            For intListIndex As Integer = 0 To lstProgramKey.SelectedItems.Count - 1
                Dim objProgramKey As CProgramKey = SelectedObject(intListIndex).Copy
                If objProgramKey.ReferLicence.ReferGroupNo = "0" Then
                    objProgramKey.ReferLicence.ReferGroupNo = "1"
                End If
                '空行をコピーは制限から要除外
                If objProgramKey.IsEntry Then
                    Me.myProgramKeyCopyCollection.Add(objProgramKey)
                End If

            Next
        End Sub

        ''' <summary>
        ''' Pastes the buffer into empty, not-deleted rows from the first selected row down, one key
        ''' per row. Each target slot keeps its own KeyNo and is marked NewReserved. FAX keys aimed
        ''' at a line that is set to receive only are switched to "None". Pasting stops early when
        ''' no empty row remains.
        ''' </summary>
        Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            If Me.myProgramKeyCopyCollection.Count = 0 Then
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
                Exit Sub
            End If
            Dim intCopyIndex As Integer
            Dim intStartIndex As Integer = lstProgramKey.SelectedIndices(0)
            Dim intListIndex As Integer
            ' This local hides the field of the same name; SearchPasteItemByList still moves the
            ' field, but the writes below use this local.
            Dim intObjectIndex As Integer
            Dim strKeyNo As String
            ' Keeps only the keys this device can accept. If some were dropped, the user chooses
            ' whether to paste the rest or cancel.
            Dim objPasteEnableData As CProgramKeyCollection = Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CProgramKey.GetPasteEnableData(Me.myProgramKeyCopyCollection, _
                                                                                                 Me.m_DeviceInfo, _
                                                                                                 m_ParameterInfo)
            If objPasteEnableData.Count <> Me.myProgramKeyCopyCollection.Count Then
                If myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = DialogResult.No Then
                    Exit Sub
                End If
            End If
            For intCopyIndex = 0 To objPasteEnableData.Count - 1

                intListIndex = SearchPasteItemByList(intStartIndex)
                If intListIndex < 0 Then
                    Exit For
                End If

                intObjectIndex = GetObjectIndex(lstProgramKey.Items(intListIndex))
                strKeyNo = Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).KeyNo
                ' The copy takes over the slot, but its key number is replaced by the target's,
                ' which is also written as the address number in its S/MIME setting.
                m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex) = objPasteEnableData(intCopyIndex).Copy
                m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).EditFlag = CEnumDefine.EEditFlag.NewReserved
                m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).KeyNo = strKeyNo '短縮No.引き継ぎ
                m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = strKeyNo

                '貼付した行の宛先種別が、FAXで、2nd Line, 3rd Line, 4th Lineの内ライン設定が受信の場合、
                'そのラインが直指定されている場合未使用ラインに設定する。
                If Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).WhatIsMySendMode = CEnumDefine.SendModeType.FAX Then
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd Then
                        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") AndAlso _
                           Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line2") Then
                            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    End If

                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd Then
                        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") AndAlso _
                           Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line3") Then
                            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    End If

                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th Then
                        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") AndAlso _
                              Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line4") Then
                            Me.m_DeviceInfo.DeviceData.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    End If
                End If

                Call DispListViewItem(lstProgramKey.Items(intListIndex))
                ' The next search starts after the row just filled. For example, with empty rows
                ' at 10, 12 and 15 and row 10 selected, three keys go into rows 10, 12 and 15.
                intStartIndex = intListIndex + 1
            Next

            Call GetDataCount()

            Call SetButtonsEnabled()

            Me.lstProgramKey.Focus()

            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End Sub

        ''' <summary>
        ''' Returns the list position of the first row at or after the given position whose key has
        ''' no entry and is not marked NeedDeletion, or -1 if there is none or the start lies past
        ''' the end. The search moves intObjectIndex.
        ''' </summary>
        Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
            Dim intListIndex As Integer
            Dim intPasteIndex As Integer = -1

            If intFirstListIndex > lstProgramKey.Items.Count - 1 Then
                Return intPasteIndex
            End If

            For intListIndex = intFirstListIndex To lstProgramKey.Items.Count - 1
                intObjectIndex = GetObjectIndex(lstProgramKey.Items(intListIndex))
                If Not GetObject.IsEntry AndAlso GetObject.EditFlag <> CEnumDefine.EEditFlag.NeedDeletion Then
                    intPasteIndex = intListIndex
                    Exit For
                End If
            Next

            Return intPasteIndex
        End Function

        ''' <summary>
        ''' A double click goes through the Edit button, so it follows the same path as clicking
        ''' Edit.
        ''' </summary>
        Private Sub lstProgramKey_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            Me.btnEdit_AcsD.PerformClick()
        End Sub

        ''' <summary>
        ''' Keyboard and mouse actions can change the selection, so both refresh the buttons
        ''' afterwards.
        ''' </summary>
        Private Sub lstProgramKey_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            Call SetButtonsEnabled()
        End Sub

        Private Sub lstProgramKey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
            Call SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Each context menu handler forwards to its toolbar button, so the menus and buttons share
        ''' one code path.
        ''' </summary>
        Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.btnCopy_Acs.PerformClick()
        End Sub

        Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.btnDelete_Acs.PerformClick()
        End Sub

        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.btnPaste_Acs.PerformClick()
        End Sub

        Private Sub ctmSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.btnFind_AcsD.PerformClick()
        End Sub

        ''' <summary>
        ''' Passes the check change to the filter, then rebuilds the whole list so that rows appear
        ''' or disappear according to the new send mode choice.
        ''' </summary>
        Private Sub clbSendModeFilter_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs)
            myFilter.SetFilterItem(e)
            Me.DispListView()
        End Sub

    End Class
End Namespace
