' Shows the program keys of the device's VLAN address data in a ListView, filtered by send mode
' through a checked list box, and lets the user edit, delete, copy, paste and search them.
' DispListView builds one row per visible key and stores the key's collection index in the row
' Tag. GetObject, SelectedObject and several loops all read and write through the shared field
' intObjectIndex, so any call that sets it changes which key GetObject returns next. Each edit
' writes back into the collection with an EditFlag worked out by comparing against an original
' built from DeviceDataB02VLAN. After every change the rows are redrawn, the counts recomputed,
' the buttons re-enabled and the device tree updated.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common

Namespace GUI.MdiChild.AddressSettingVLAN
Public Class MfpProgramKeySettingVLAN
    Inherits AbstractMfpView

#Region "プライベート変数/定数定義"
    ''' <summary>
    ''' Copy buffer filled by btnCopy_Acs_Click with copies of registered keys; it is replaced as a
    ''' whole on each copy and on Load, and paste stays disabled while it is empty.
    ''' </summary>
    Private myProgramKeyCopyCollection As DataObjectV751.Device.Address.CProgramKeyCollection
    Private myMessageBox As Library.CMessageBox
    Private myFilter As GUI.Common.CFilter
    ''' <summary>
    ''' Count label suffix: a space followed by the label's design-time text, captured once in
    ''' myInit.
    ''' </summary>
    Private myItemUnit As String
    Private mySpltUnit As String
    ''' <summary>
    ''' Filled by Utility.CProgramKey.DataCount; GetSelectedRowStatus compares it with the number of
    ''' existing keys in the selection to decide whether copy is allowed.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Number of registered keys, shown in the count label; Find is disabled while it is zero.
    ''' </summary>
    Private myEntryCount As Integer

    ''' <summary>
    ''' Send modes offered by the filter; IsView uses its last element for rows that hold no entry.
    ''' </summary>
    Private mySendModeList() As String

    ''' <summary>
    ''' Shared cursor into ProgramKeyCollection that GetObject reads and writes; it is set by
    ''' SelectedObject, DispListViewItem, GetSelectedRowStatus and SearchPasteItemByList as a side
    ''' effect.
    ''' </summary>
    Private intObjectIndex As Integer

#End Region

    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV751.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        ' Base construction runs before InitializeComponent and myInit, which read m_ParameterInfo
        ' and m_DeviceInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub


#Region "初期化関連"
    ''' <summary>
    ''' Order matters here: the send mode list must exist before myFilter.Initialize and IsView use
    ''' it, and the event handlers are attached last, so check changes made while the filter is
    ''' initialized never reach clbSendModeFilter_ItemCheck.
    ''' </summary>
    Private Sub myInit()
        myProgramKeyCopyCollection = New DataObjectV751.Device.Address.CProgramKeyCollection
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myFilter = New GUI.Common.CFilter(Me.clbSendModeFilter, m_ParameterInfo)

        'メニューのリソース設定
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        Library.CFormUtility.SetResourceContext(Me, Me.EditContextMenu)


        ' Must run before myFilter.Initialize below and before any row is built, because both
        ' index into mySendModeList.
        Utility.CProgramKey.CreateSendModeList(mySendModeList, m_ParameterInfo, "", m_DeviceInfo)

        InitListView()

        '初期化
        myFilter.Initialize(mySendModeList, CParameterInfo.AbbrType.ProgramKey)
        ' The label's designer text is read here, before GetDataCount first overwrites it; with 3
        ' entries out of 10 the label later reads "3 / 10" followed by this suffix.
        myItemUnit = New String(" "c, 1) & Me.lblProgramItemCount.Text
        mySpltUnit = New String(" "c, 1) & "/" & New String(" "c, 1)

        'イベント関連づけ
        AddHandler clbSendModeFilter.ItemCheck, AddressOf Me.clbSendModeFilter_ItemCheck
        AddHandler lstProgramKey.MouseUp, AddressOf Me.lstProgramKey_MouseUp
        AddHandler lstProgramKey.KeyUp, AddressOf Me.lstProgramKey_KeyUp
        AddHandler lstProgramKey.DoubleClick, AddressOf Me.lstProgramKey_DoubleClick

    End Sub

    ''' <summary>
    ''' Applies the shared list style and context menu, then builds the columns from
    ''' ProgramKeyListColumn, which also fixes which item numbers GetItemData is asked for.
    ''' </summary>
    Private Sub InitListView()
        Library.CFormUtility.SetListViewStyle(lstProgramKey, Me.EditContextMenu, _
                     Me.ctlIconList.Items, True)
        Utility.CProgramKey.ResetListColumns(Me.m_ParameterInfo.ProgramKeyListColumn, Me.lstProgramKey)
    End Sub

#End Region

#Region "リスト関連"
    ''' <summary>
    ''' A registered key is shown when its own send mode is checked in the filter; an unregistered
    ''' key is shown when the last send mode in the list is checked, so all empty rows appear or
    ''' hide together.
    ''' </summary>
    Private Function IsView(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey) As Boolean
        If objProgramKey.IsEntry Then
            Return myFilter.IsCheckSendMode(objProgramKey.SendConfiguration.AddressInfo.SendMode)
        End If
        Return myFilter.IsCheckSendMode(mySendModeList(mySendModeList.GetUpperBound(0)))
    End Function

    ''' <summary>
    ''' Maps a column item number to display text: 0 status from EditFlag, 1 displayed key number, 2
    ''' name, 3 send mode name, 4 destination resolved through the abbreviated and group
    ''' collections; any other number gives an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objProgramKey As DataObjectV751.Device.Address.CProgramKey, _
                                 ByVal intItemNo As Integer, ByVal objAbbrCollection As DataObjectV751.Device.Address.CAbbrCollection, ByVal objGroupAbbrCollection As DataObjectV751.Device.Address.CGroupAbbrCollection) As String
        Select Case intItemNo
            Case 0 '状態
                Return (m_ParameterInfo.GetStatusMessage(objProgramKey.EditFlag))
            Case 1 'キー番号
                Return (objProgramKey.DispKeyNo)
            Case 2 '名前
                Return (objProgramKey.Name)
            Case 3 '通信モード
                Return m_ParameterInfo.GetSendModeNameProgramKey(objProgramKey.SendConfiguration.AddressInfo.SendMode, objProgramKey.IsEntry)
            Case 4 '宛先
                Return (m_ParameterInfo.GetAddressPhone(objProgramKey.SendConfiguration.AddressInfo, objAbbrCollection, objGroupAbbrCollection))
            Case Else
                Return ("")
        End Select
    End Function

    ''' <summary>
    ''' リストの再表示
    ''' 表示フィルタにかかっていないデータを表示します
    ''' （データの先頭から表示)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        Dim objItem As System.Windows.Forms.ListViewItem

        '速度対策中
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' BeginUpdate and EndUpdate stop the ListView from repainting for every added row during
        ' the rebuild.
        lstProgramKey.BeginUpdate()

        lstProgramKey.Items.Clear()
        ' Removing the sorter keeps the rows in collection order, which SearchPasteItemByList and
        ' GetSelectedRowStatus rely on when they walk rows from an index downward.
        lstProgramKey.ListViewItemSorter = Nothing

        For Each objData As DataObjectV751.Device.Address.CProgramKey In m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection
            If IsView(objData) Then
                objItem = Me.lstProgramKey.Items.Add(GetItemData(objData, 0, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection), _
                                                     GUI.Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objData))
                ' Column 0 is the item text itself, so the loop starts at 1 and adds a subitem
                ' only for visible columns; subitem positions therefore follow the order of
                ' visible columns, the same order DispListViewItem counts through.
                For i As Integer = 1 To Me.m_ParameterInfo.ProgramKeyListColumn.Count - 1
                    If (Me.m_ParameterInfo.ProgramKeyListColumn(i).ColumnVisible = True) Then
                        objItem.SubItems.Add(GetItemData(objData, Me.m_ParameterInfo.ProgramKeyListColumn(i).ItemNo, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection))
                    End If
                Next
                ' The Tag is KeyNo converted to an integer minus 401; for KeyNo "405" the Tag is
                ' 4, and GetObjectIndex reads it back as the collection index.
                objItem.Tag = Convert.ToInt32(objData.KeyNo) - 401
            End If
        Next

        Me.lstProgramKey.EndUpdate()

        ' Button state is set before GetDataCount, so the Find button here still uses myEntryCount
        ' from the previous count.
        SetButtonsEnabled()

        GetDataCount()

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' 指定したIndexのデータを再表示
    ''' 【必ずDeviceInfo内データの更新後呼び出し】
    ''' </summary>
    ''' <param name="objListViewItem"></param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem( _
    ByVal objListViewItem As System.Windows.Forms.ListViewItem)

        ' Resolves the row's collection index into the shared cursor so that GetObject returns
        ' this row's key; the data must already be updated, since only the display is refreshed
        ' here.
        intObjectIndex = GetObjectIndex(objListViewItem)
        Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey = Me.GetObject
        objListViewItem.ImageIndex = GUI.Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objProgramKey)
        ' intColIndex advances only for visible columns, matching the subitems added in
        ' DispListView; if the column visibility changed without a rebuild, the positions no
        ' longer match.
        Dim intColIndex As Integer = 0
        objListViewItem.SubItems(intColIndex).Text = GetItemData(objProgramKey, 0, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)

        For i As Integer = 1 To Me.m_ParameterInfo.ProgramKeyListColumn.Count - 1
            If (Me.m_ParameterInfo.ProgramKeyListColumn(i).ColumnVisible = True) Then
                intColIndex = intColIndex + 1
                objListViewItem.SubItems(intColIndex).Text = GetItemData(objProgramKey, Me.m_ParameterInfo.ProgramKeyListColumn(i).ItemNo, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)
            End If
        Next
    End Sub

    ''' <summary>
    ''' すべてのItemを再表示します
    ''' 【必ずDeviceInfo内データの更新後呼び出し】
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReDispListView()
        ' Refreshes text and icon of existing rows only; rows are not added or removed, so the
        ' filter is not re-applied.
        If lstProgramKey.Items.Count > 0 Then
            For i As Integer = 0 To lstProgramKey.Items.Count - 1
                DispListViewItem(lstProgramKey.Items(i))
            Next
        End If
    End Sub

    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Clears any previous copy buffer and counts first, so myEntryCount is current when
    ''' DispListView calls SetButtonsEnabled.
    ''' </summary>
    Private Sub MfpProgramKeySettingVLAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        myProgramKeyCopyCollection = New DataObjectV751.Device.Address.CProgramKeyCollection
        GetDataCount()
        DispListView()
    End Sub

    ''' <summary>
    ''' With no selection every edit action is off; with one row the enable state depends on whether
    ''' that key exists and on its EditFlag; with several rows edit requires all rows to be
    ''' registered and editable, and paste is always off. Find depends only on myEntryCount.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        '3つまたは2つの値
        Dim objDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolEnableEdit As Boolean = False

        Select Case lstProgramKey.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledCopyButton(False)
                SetEnabledPasteButton(False)
            Case 1
                GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdited, bolEnableEdit)

                '選択したレコードを取得する
                Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey = SelectedObject(0)
                ' A key scheduled for deletion cannot be edited, even when its send mode would
                ' allow it.
                If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.SCHEDULEDELETE Then
                    SetEnabledEditButton(False)
                Else
                    SetEnabledEditButton(bolEnableEdit)
                End If
                ' An existing key can be deleted and copied but not pasted over; a non-existing
                ' key can only be a paste target.
                If objProgramKey.IsExist Then
                    SetEnabledDeleteButton(True)
                    SetEnabledCopyButton(bolAllEdited And IsEmptyPastedData(objDataEmptyAll))
                    SetEnabledPasteButton(False)
                Else
                    SetEnabledDeleteButton(False)
                    SetEnabledCopyButton(False)
                    If SelectedObject(0).EditFlag = CEnumDefine.EEditFlag.SCHEDULEDELETE Then
                        SetEnabledPasteButton(False)
                    Else
                        ' Paste needs a non-empty copy buffer and enough non-existing rows from
                        ' the selection downward to hold it, as measured by GetSelectedRowStatus.
                        SetEnabledPasteButton(IsExistCopyData(objDataEmptyUnder))
                    End If
                End If
            Case Else
                GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdited, bolEnableEdit)

                SetEnabledEditButton(bolAllEdited And bolEnableEdit)

                ' Delete is allowed when at least one selected key exists.
                SetEnabledDeleteButton(IsExistRegistedData(objDataExist))
                SetEnabledCopyButton(bolAllEdited And IsEmptyPastedData(objDataEmptyAll))
                SetEnabledPasteButton(False)
        End Select

        If myEntryCount = 0 Then
            SetEnabledFindButton(False)
        Else
            SetEnabledFindButton(True)
        End If

    End Sub

    ''' <summary>
    ''' True only for ExistEntryData; any other status gives False.
    ''' </summary>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        If objDataExist <> CParameterInfo.DataExistStatus.ExistEntryData Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' True only for Normal; LimitOver gives False.
    ''' </summary>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' False when the copy buffer is empty, or when there are not enough free rows from the
    ''' selection downward; True otherwise.
    ''' </summary>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If myProgramKeyCopyCollection.Count = 0 Then
            Return False
        End If

        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each SetEnabled method switches the toolbar button, the context menu item and the main
    ''' window's Edit menu item together, so all three stay in step.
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
    ''' Walks the selection once to count registered keys, existing keys and keys whose send mode
    ''' IsEnableSendModeVLAN accepts, then walks the list from the first selected row to the end
    ''' counting rows without an existing key. Every result is returned through ByRef, and
    ''' intObjectIndex is left pointing at the last row walked. Needs at least one selected row,
    ''' since SelectedIndices.Item(0) is read.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolEnableEdit As Boolean)
        Dim intEntryCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim intEditCount As Integer = 0
        For i As Integer = 0 To lstProgramKey.SelectedItems.Count - 1
            Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey = SelectedObject(i)
            If objProgramKey.IsEntry Then
                intEntryCount = intEntryCount + 1
            End If
            If objProgramKey.IsExist Then
                intExistCount = intExistCount + 1
            End If
            If (m_ParameterInfo.IsEnableSendModeVLAN("", objProgramKey.SendConfiguration.AddressInfo.SendMode, Me.m_DeviceInfo, SelectedObject(i))) Then
                intEditCount += 1
            End If

        Next

        ' For example, with 3 existing keys selected and myEmptyCount 2, the status is LimitOver
        ' and copy is disabled.
        If intExistCount > myEmptyCount Then
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' bolAllEdited is True only when every selected key is registered.
        If intEntryCount = lstProgramKey.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        Dim intRestListCount As Integer = 0

        ' Counts free rows in display order from the first selected row downward, the same range
        ' that btnPaste_Acs_Click fills.
        For i As Integer = lstProgramKey.SelectedIndices.Item(0) To lstProgramKey.Items.Count - 1
            intObjectIndex = GetObjectIndex(lstProgramKey.Items(i))
            If GetObject.IsExist = False Then
                intRestListCount = intRestListCount + 1
            End If
        Next

        ' For example, with 4 copied keys and only 3 free rows below the selection, the status is
        ' LimitOver and paste is disabled.
        If myProgramKeyCopyCollection.Count > intRestListCount Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

        '全く機能制限に掛からないキーは編集できない
        If intEditCount = lstProgramKey.SelectedItems.Count Then
            ' True only when every selected key passed IsEnableSendModeVLAN.
            bolEnableEdit = True
        Else
            bolEnableEdit = False
        End If

    End Sub


#Region "データ関連"
    ''' <summary>
    ''' Reads or replaces the key at intObjectIndex in the VLAN program key collection; callers must
    ''' set intObjectIndex first.
    ''' </summary>
    Private Property GetObject() As DataObjectV751.Device.Address.CProgramKey
        Get
            Return m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV751.Device.Address.CProgramKey)
            m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' Turns a row's Tag, set in DispListView, back into the collection index.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) _
       As Integer
        Return (Convert.ToInt32(intListViewItem.Tag))
    End Function

    ''' <summary>
    ''' Returns the key behind the n-th selected row and leaves intObjectIndex pointing at it;
    ''' returns Nothing when nothing is selected.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV751.Device.Address.CProgramKey
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return (Nothing)
        End If
        Return (GetObject)
    End Function

    ''' <summary>
    ''' 選択項目の「ObjectIndex」を取得
    ''' </summary>
    ''' <param name="intSelectedIndex">[INPUT]indicates the listview item index</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) _
    As Integer
        ' With no selection this returns -1 without touching the index; otherwise intSelectedIndex
        ' must be smaller than the selection count.
        If lstProgramKey.SelectedItems.Count = 0 Then
            Return (-1)
        End If
        Return (GetObjectIndex(lstProgramKey.SelectedItems.Item(intSelectedIndex)))
    End Function

    Public Sub GetDataCount()
        Dim intTempEmpty As Integer = 0
        ' DataCount fills the entry and empty counts; the third count is taken into a local and
        ' not kept.
        Utility.CProgramKey.DataCount(m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, myEntryCount, myEmptyCount, intTempEmpty)
        DispEntryCount(myEntryCount)
    End Sub
    Private Sub DispEntryCount( _
        ByVal intEntryCount As Integer)
        ' The label reads "entries / total" plus the unit text, where total is the size of the
        ' whole collection, not only the rows the filter shows.
        lblProgramItemCount.Text = (intEntryCount.ToString + mySpltUnit + _
                                    Convert.ToString(m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Count) + _
                                    myItemUnit)
    End Sub

#End Region

#Region "メニューコマンド"
    ''' <summary>
    ''' 検索ボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFind_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The search dialog works directly on lstProgramKey with the columns GetFindColumn picks
        ' for item numbers 0 and 2; the keyword is kept in m_ParameterInfo so the next search
        ' starts from it.
        Dim objFindKeyWord As New GUI.Common.FFindKeyWord(m_ParameterInfo.MessageBoxTitle, m_ParameterInfo.HelpFolderPath, lstProgramKey, _
                                                                                    m_ParameterInfo.GetFindColumn(0, _
                                                                                                                     m_ParameterInfo.ProgramKeyListColumn), _
                                                                   m_ParameterInfo.GetFindColumn(2, _
                                                                                                 m_ParameterInfo.ProgramKeyListColumn), _
                                                                   "")
        objFindKeyWord.FindWord = m_ParameterInfo.FindKeyWord
        objFindKeyWord.ShowDialog()
        m_ParameterInfo.FindKeyWord = objFindKeyWord.FindWord
        objFindKeyWord.Dispose()
        objFindKeyWord = Nothing

        SetButtonsEnabled()
    End Sub


    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV751.Device.Address.CProgramKey
        ' Reads the baseline key at the same index from DeviceDataB02VLAN, the data the edit flags
        ' are compared against.
        Return m_DeviceInfo.DeviceDataB02VLAN.Address.ProgramKeyCollection(intIndex)
    End Function

    ''' <summary>
    ''' 比較用の元データを作成します
    ''' </summary>
    ''' <param name="intIndex">Index of the object</param>
    ''' <param name="objEditProgramKey">the editing object</param>
    ''' <remarks></remarks>
    Private Function CreateOriginalInfo(ByVal intIndex As Integer, _
                                        ByVal objEditProgramKey As DataObjectV751.Device.Address.CProgramKey) _
                                        As DataObjectV751.Device.Address.CProgramKey
        ' The baseline's EditFlag chooses the comparison base: for NOADD, and for NOCHANGE when
        ' the edited key is scheduled for deletion, a copy of the edited key reset to defaults is
        ' used and given that flag; otherwise a copy of the stored baseline is returned.
        Dim objEditFlag As CEnumDefine.EEditFlag
        objEditFlag = GetOriginalInfo(intIndex).EditFlag
        Select Case objEditFlag
            Case CEnumDefine.EEditFlag.NOADD
                Dim objResult As DataObjectV751.Device.Address.CProgramKey = objEditProgramKey.Copy
                Utility.CProgramKey.SettingDefault(objResult, Me.m_DeviceInfo.IsA4Device, Me.m_DeviceInfo.IsSparrowDevice, Me.m_DeviceInfo.IsSparrowBKDevice)
                objResult.EditFlag = CEnumDefine.EEditFlag.NOADD
                Return (objResult)

            Case CEnumDefine.EEditFlag.NOCHANGE
                If (objEditProgramKey.EditFlag = CEnumDefine.EEditFlag.SCHEDULEDELETE) Then
                    Dim objResult As DataObjectV751.Device.Address.CProgramKey = objEditProgramKey.Copy
                    Utility.CProgramKey.SettingDefault(objResult, Me.m_DeviceInfo.IsA4Device, Me.m_DeviceInfo.IsSparrowDevice, Me.m_DeviceInfo.IsSparrowBKDevice)
                    objResult.EditFlag = CEnumDefine.EEditFlag.NOCHANGE
                    Return objResult
                Else
                    Return (GetOriginalInfo(intIndex).Copy)
                End If

            Case Else
                Return (GetOriginalInfo(intIndex).Copy)
        End Select
    End Function

    ''' <summary>
    ''' 編集 処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim objEditForm As New GUI.Setting.Address.ProgramKey.FSingleEdit(m_ParameterInfo, m_DeviceInfo, True)

        ' Sets the shared cursor to the first selected key; GetObject in the single-edit branch
        ' and the write-back further down use this index.
        intObjectIndex = SelectedObjectIndex(0)

        '選択した場合、単独で編集
        '選択しない場合、グループ編集（一括編集）
        If (lstProgramKey.SelectedItems.Count = 1) Then
            ' SINGLE EDIT
            Dim intSelectModeResult As Integer = 0
            'コピーしたデータを貼り付けた場合
            If SelectedObject(0).IsExist = False Then
                ' For a non-existing key the mode dialog runs first: intSelectModeResult becomes 1
                ' when it supplies the key to edit, -1 when cancelled, and stays 0 when the dialog
                ' is not shown.
                Dim objSelectMode As New GUI.Setting.Address.ProgramKey.FSelectMode(m_ParameterInfo, m_DeviceInfo, True)
                objSelectMode.EditProgramKey = GetObject.Copy
                If objSelectMode.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    intSelectModeResult = 1
                    objEditForm.EditProgramKey = objSelectMode.EditProgramKey
                Else
                    intSelectModeResult = -1
                End If
                objSelectMode.Dispose()
                objSelectMode = Nothing
            End If

            If intSelectModeResult > -1 Then
                If intSelectModeResult = 0 Then
                    objEditForm.EditProgramKey = GetObject.Copy
                End If

                ' The comparison base is built from the key handed to the edit form, so it covers
                ' both the mode-dialog case and the plain copy case.
                Dim objOriginalProgramKey As DataObjectV751.Device.Address.CProgramKey = CreateOriginalInfo(intObjectIndex, objEditForm.EditProgramKey)
                objEditForm.OriginalProgramKey = objOriginalProgramKey

                If objEditForm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Dim objEditFlag As CEnumDefine.EEditFlag
                    objEditFlag = objOriginalProgramKey.EditFlag

                    ' When the refer mode did not change, the field that the mode does not use is
                    ' copied back from the original, so only the field the mode uses can make the
                    ' key differ.
                    If objEditForm.EditProgramKey.ReferLicence.UseReferLicence.Equals(objOriginalProgramKey.ReferLicence.UseReferLicence) Then
                        If objEditForm.EditProgramKey.ReferLicence.UseReferLicence = "Group" Then
                            objEditForm.EditProgramKey.ReferLicence.ReferPossibleLevel = objOriginalProgramKey.ReferLicence.ReferPossibleLevel
                        ElseIf objEditForm.EditProgramKey.ReferLicence.UseReferLicence = "Level" Then
                            objEditForm.EditProgramKey.ReferLicence.ReferGroupNo = objOriginalProgramKey.ReferLicence.ReferGroupNo
                        End If
                    End If

                    ' An unchanged key keeps the original flag; a changed key moves NOCHANGE to
                    ' CHANGE and NOADD to ADDCHANGE; any other flag is left as the edit form set
                    ' it.
                    If objEditForm.EditProgramKey.Equals(objOriginalProgramKey) Then
                        objEditForm.EditProgramKey.EditFlag = objEditFlag
                    Else
                        Select Case objEditFlag
                            Case CEnumDefine.EEditFlag.NOCHANGE
                                objEditForm.EditProgramKey.EditFlag = CEnumDefine.EEditFlag.CHANGE

                            Case CEnumDefine.EEditFlag.NOADD
                                objEditForm.EditProgramKey.EditFlag = CEnumDefine.EEditFlag.ADDCHANGE

                        End Select
                    End If

                    ' Writes the edited copy back at intObjectIndex, still the index set from the
                    ' first selected row.
                    GetObject = objEditForm.EditProgramKey

                    GetDataCount()

                    DispListViewItem(lstProgramKey.SelectedItems.Item(0))
                End If
            End If

            SetButtonsEnabled()

            objEditForm.Dispose()
            objEditForm = Nothing
            lstProgramKey.Focus()

            ' Refreshes the device tree so it reflects the changed data.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

        ElseIf (lstProgramKey.SelectedItems.Count > 1) Then
            ' MULTI-EDIT
            'MultiEdit using the UserControl
            Dim strTargetRefer As String = GetRefer()
            ' Pre-fills the multi-edit dialog: the refer mode is shared only when every selected
            ' key has the same one, and the level or group value only when that too is the same
            ' for all; otherwise an empty string is passed.
            Dim strReferPossibleLevel As String = GetReferPossibleLevel(strTargetRefer)
            Dim intList() As Integer
            Dim intItemIndex As Integer
            Dim intListIndex As Integer
            Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey
            Dim intObjIndex As Integer
            Dim objOriginalProgramKey As DataObjectV751.Device.Address.CProgramKey
            Dim objEditFlag As CEnumDefine.EEditFlag

            ReDim intList(lstProgramKey.SelectedItems.Count - 1)

            '初期値
            Dim objConfigDialog As GUI.Setting.Address.UserControl.FSelectReferMulti = Nothing

            objConfigDialog = New GUI.Setting.Address.UserControl.FSelectReferMulti(m_DeviceInfo, strTargetRefer, strReferPossibleLevel, m_ParameterInfo)
            objConfigDialog.IsGroupEdit = False
            Try
                If objConfigDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    ' For each selected row the original is built before the dialog's refer values
                    ' are applied, and the same flag rules as in single edit then decide the new
                    ' EditFlag.
                    For intListIndex = 0 To lstProgramKey.SelectedItems.Count - 1
                        objProgramKey = SelectedObject(intListIndex)
                        intObjIndex = SelectedObjectIndex(intListIndex)
                        intList(intListIndex) = intObjIndex
                        objOriginalProgramKey = CreateOriginalInfo(intObjIndex, objProgramKey)
                        objProgramKey.ReferLicence.UseReferLicence = objConfigDialog.UseReferLicence
                        If objProgramKey.ReferLicence.UseReferLicence = "Level" Then
                            objProgramKey.ReferLicence.ReferPossibleLevel = objConfigDialog.ReferPossibleLevel
                        ElseIf objProgramKey.ReferLicence.UseReferLicence = "Group" Then
                            objProgramKey.ReferLicence.ReferGroupNo = objConfigDialog.ReferGroupNo
                        End If
                        objEditFlag = objOriginalProgramKey.EditFlag
                        If objProgramKey.Equals(objOriginalProgramKey) Then
                            objProgramKey.EditFlag = objEditFlag
                        Else
                            Select Case objEditFlag
                                Case CEnumDefine.EEditFlag.NOCHANGE
                                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.CHANGE

                                Case CEnumDefine.EEditFlag.NOADD
                                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.ADDCHANGE

                            End Select
                        End If

                        ' Points the shared cursor at this row again before the write, since
                        ' GetObject writes wherever intObjectIndex points.
                        intObjectIndex = intObjIndex
                        GetObject = objProgramKey

                        DispListViewItem(lstProgramKey.SelectedItems.Item(intListIndex))
                    Next

                    GetDataCount()

                End If
                SetButtonsEnabled()
            Finally
                objConfigDialog.Dispose()
                objConfigDialog = Nothing
            End Try
            lstProgramKey.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
        If objEditForm IsNot Nothing Then objEditForm.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the first selected key's refer mode when all selected keys share it; for modes
    ''' "Level", "Level" and "Group" it returns an empty string. An empty first mode is returned as
    ''' is without checking the others.
    ''' </summary>
    Private Function GetRefer() As String
        Dim strTargetRefer As String = ""
        Dim i As Integer

        i = 0
        Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey = SelectedObject(i)
        strTargetRefer = objProgramKey.ReferLicence.UseReferLicence
        If strTargetRefer <> "" Then
            For i = 1 To lstProgramKey.SelectedItems.Count - 1
                objProgramKey = SelectedObject(i)
                If strTargetRefer <> objProgramKey.ReferLicence.UseReferLicence Then
                    strTargetRefer = ""
                    Exit For
                End If
            Next
        End If
        Return strTargetRefer
    End Function

    ''' <summary>
    ''' With "Level" compares ReferPossibleLevel, with any other non-empty mode compares
    ''' ReferGroupNo; returns the common value, or an empty string when any key differs or no mode
    ''' is shared.
    ''' </summary>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String
        Dim strReferPossibleLevel As String = ""
        Dim i As Integer
        If strTargetRefer <> "" Then
            i = 0
            Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey = SelectedObject(i)
            If strTargetRefer = "Level" Then
                strReferPossibleLevel = objProgramKey.ReferLicence.ReferPossibleLevel
            Else
                strReferPossibleLevel = objProgramKey.ReferLicence.ReferGroupNo
            End If

            For i = 1 To lstProgramKey.SelectedItems.Count - 1
                objProgramKey = SelectedObject(i)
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
        End If
        Return strReferPossibleLevel
    End Function

    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Nothing changes unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then
            Exit Sub
        End If

        ' Keys are not removed from the collection: each is reset in place, and the rows stay
        ' where they are.
        For i As Integer = 0 To lstProgramKey.SelectedItems.Count - 1
            Dim objProgramKey As DataObjectV751.Device.Address.CProgramKey = SelectedObject(i)
            '編集モードの変更
            Select Case objProgramKey.EditFlag
                ' Keys that came from the device become SCHEDULEDELETE; keys added or scheduled
                ' for adding in this session go back to NOADD; other flags stay as they are.
                Case CEnumDefine.EEditFlag.CHANGE, CEnumDefine.EEditFlag.NOCHANGE
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.SCHEDULEDELETE
                Case CEnumDefine.EEditFlag.ADDCHANGE
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.NOADD
                Case CEnumDefine.EEditFlag.SCHEDULEAPPEND, CEnumDefine.EEditFlag.SCHEDULECHANGE
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.NOADD
            End Select
            ' The name and send mode are cleared before SettingDefault resets the rest for the
            ' device type, so the key counts as unregistered when counted again.
            objProgramKey.Name = ""
            objProgramKey.SendConfiguration.AddressInfo.SendMode = "None"
            Utility.CProgramKey.SettingDefault(objProgramKey, Me.m_DeviceInfo.IsA4Device, Me.m_DeviceInfo.IsSparrowDevice, Me.m_DeviceInfo.IsSparrowBKDevice)
            DispListViewItem(lstProgramKey.SelectedItems.Item(i))
        Next

        GetDataCount()
        SetButtonsEnabled()
        lstProgramKey.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' コピー処理：選択した項目をデータコレクションにコピー(Deep Copy)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCopy_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Starts a new buffer each time, so an earlier copy is discarded.
        myProgramKeyCopyCollection = New DataObjectV751.Device.Address.CProgramKeyCollection
        For i As Integer = 0 To lstProgramKey.SelectedItems.Count - 1
            Dim objprogramkey As DataObjectV751.Device.Address.CProgramKey = SelectedObject(i).Copy
            ' A group number of "0" in the copy becomes "1"; the key in the list is left
            ' unchanged.
            If objprogramkey.ReferLicence.ReferGroupNo = "0" Then
                objprogramkey.ReferLicence.ReferGroupNo = "1"
            End If
            ' Only registered keys are buffered, so a selection without any entry leaves the
            ' buffer empty and paste disabled.
            If objprogramkey.IsEntry = True Then
                myProgramKeyCopyCollection.Add(objprogramkey)
            End If
        Next
    End Sub

    Private Sub btnPaste_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If myProgramKeyCopyCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If
        ' Pasting starts at the first selected row and fills free rows downward in display order.
        Dim intTargetIndex As Integer = lstProgramKey.SelectedIndices.Item(0)
        Dim j As Integer
        Dim intObjectIndex As Integer
        Dim strOrgKeyNo As String


        Dim objProgramKeyCollection As DataObjectV751.Device.Address.CProgramKeyCollection
        ' GetPasteEnableData returns the copies that can be pasted on this device; when some are
        ' dropped the user chooses whether to paste the rest.
        objProgramKeyCollection = Utility.CProgramKey.GetPasteEnableData(myProgramKeyCopyCollection, _
                                                                        m_DeviceInfo, _
                                                                        m_ParameterInfo)

        If objProgramKeyCollection.Count <> myProgramKeyCopyCollection.Count Then
            If (myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = Windows.Forms.DialogResult.No) Then
                Exit Sub
            End If
        End If

        For i As Integer = 0 To objProgramKeyCollection.Count - 1
            ' Finds the next unregistered row at or below intTargetIndex; when none is left the
            ' remaining copies are skipped.
            j = SearchPasteItemByList(intTargetIndex)
            If j < 0 Then
                Exit For
            End If

            intObjectIndex = GetObjectIndex(lstProgramKey.Items(j))
            ' The target keeps its own key number: the copy replaces the key, is flagged
            ' ADDCHANGE, and gets the original KeyNo and S/MIME address number back.
            strOrgKeyNo = m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).KeyNo
            'データのコピー
            m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex) = objProgramKeyCollection.Item(i).Copy
            m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).EditFlag = CEnumDefine.EEditFlag.ADDCHANGE
            m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).KeyNo = strOrgKeyNo
            m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = strOrgKeyNo
            'No Fax transimission are available when FAX1 is set ReceiveOnly
            If (m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).WhatIsMySendMode = CEnumDefine.SendModeType.Fax) Then
                If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd) Then
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") Then
                        If Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line2") Then
                            Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    End If
                End If
                If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd) Then
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") Then
                        If Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line3") Then
                            Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    End If
                End If
                If (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th) Then
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") Then
                        If Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line4") Then
                            Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    End If
                End If
            End If
            DispListViewItem(lstProgramKey.Items(j))
            ' The next search starts below the row just filled, so each copy lands on a different
            ' row.
            intTargetIndex = j + 1
        Next
        GetDataCount()
        SetButtonsEnabled()

        lstProgramKey.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' 貼り付け実行前に対象リストのインデックスを取得
    ''' </summary>
    ''' <param name="intFirstListIndex">対象リストの開始インデックス</param>
    ''' <returns>リストのインデックス</returns>
    ''' <remarks></remarks>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        ' Returns the list index of the first row at or after intFirstListIndex whose key is not
        ' registered, or -1 when the start is past the end or no such row exists; it moves
        ' intObjectIndex as it walks.
        Dim i As Integer
        Dim intReturnListIndex As Integer = -1
        If lstProgramKey.Items.Count - 1 >= intFirstListIndex Then
            For i = intFirstListIndex To lstProgramKey.Items.Count - 1
                intObjectIndex = GetObjectIndex(lstProgramKey.Items(i))
                If Not GetObject.IsEntry Then
                    intReturnListIndex = i
                    Exit For
                End If
            Next
        End If

        Return intReturnListIndex
    End Function

#End Region

#End Region

#Region "メニューコマンド関連"
    ''' <summary>
    ''' リストダブルクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstProgramKey_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Double-clicking reuses the edit button's handler.
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' Selection changes by keyboard or mouse re-evaluate which actions are enabled.
    ''' </summary>
    Private Sub lstProgramKey_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub lstProgramKey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Each context menu item reuses its toolbar button's handler through PerformClick.
    ''' </summary>
    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnCopy_Acs.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnPaste_Acs.PerformClick()
    End Sub

    Private Sub ctmSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnFind_AcsD.PerformClick()
    End Sub

    Private Sub clbSendModeFilter_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' ItemCheck fires before the check state changes, so the event args carrying the new value
        ' go to the filter before the list is rebuilt from the start.
        myFilter.SetFilterItem(e)
        DispListView()
    End Sub

#End Region

End Class
End Namespace
