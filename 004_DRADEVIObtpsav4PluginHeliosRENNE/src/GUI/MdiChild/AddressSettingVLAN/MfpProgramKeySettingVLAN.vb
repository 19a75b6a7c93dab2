' Shows the program keys held in the device's VLAN address data in a ListView, filtered by send
' mode, and lets the user edit, delete, copy, paste and search them. Each row's Tag holds the
' key's index in ProgramKeyCollection (KeyNo minus 401). The shared field intObjectIndex, read and
' written through the GetObject property, selects which entry is touched, and many helpers
' overwrite it as a side effect. Edits are compared with a baseline taken from the
' DeviceDataB02VLAN collection at the same index to decide each key's EditFlag. After a change,
' GetDataCount refreshes the counts, SetButtonsEnabled recomputes which commands are allowed and
' UpdateTree is called on the parameter info.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.ProgramKey
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl

Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AddressSettingVLAN
Public Class MfpProgramKeySettingVLAN
    Inherits AbstractMfpView

#Region " 変数定義 "

    ''' <summary>
    ''' Private clipboard of entries copied by the Copy command, which paste reads from. It is
    ''' replaced on load and on every copy, and its count gates paste in IsExistCopyData and
    ''' GetSelectedRowStatus.
    ''' </summary>
    Private myProgramKeyCopyCollection As CProgramKeyCollection
    Private myMessageBox As Library.CMessageBox

    ''' <summary>
    ''' Wraps the send-mode checklist. IsView asks it whether a key's send mode is currently
    ''' checked.
    ''' </summary>
    Private myFilter As GUI.Common.CFilter

    ''' <summary>
    ''' Suffix for the count label, built in myInit from the label's designer text before
    ''' DispEntryCount first overwrites that text.
    ''' </summary>
    Private myItemUnit As String
    Private mySpltUnit As String
    ''' <summary>
    ''' Filled by GetDataCount. GetSelectedRowStatus compares the number of selected existing keys
    ''' against it to decide whether a copy would fit.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Number of registered keys, also set by GetDataCount; zero disables Find.
    ''' </summary>
    Private myEntryCount As Integer
    ''' <summary>
    ''' Send modes offered by the filter. IsView treats its last element as the mode of unregistered
    ''' keys.
    ''' </summary>
    Private mySendModeList() As String
    ''' <summary>
    ''' Shared cursor into ProgramKeyCollection used by GetObject. SelectedObject, DispListViewItem,
    ''' GetSelectedRowStatus and SearchPasteItemByList overwrite it, so read GetObject immediately
    ''' after the call that set it.
    ''' </summary>
    Private intObjectIndex As Integer


#End Region

#Region " コンストラクタ "

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()

        'Windows フォーム デザイナーで InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.myInit()

    End Sub

#End Region

#Region " 初期処理 "

    ''' <summary>
    ''' Order matters here: the send-mode list must exist before the filter is initialised and
    ''' before IsView runs, and the label text must be captured before any count is displayed.
    ''' </summary>
    Private Sub myInit()

        Me.myProgramKeyCopyCollection = New CProgramKeyCollection
        myMessageBox = New Library.CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)
        Me.myFilter = New GUI.Common.CFilter(Me.clbSendModeFilter, Me.m_ParameterInfo)

        ' コントロールスタイルの設定
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        Library.CFormUtility.SetResourceContext(Me, Me.EditContextMenu)

        ' The send-mode list produced here feeds both myFilter.Initialize and IsView.
        Utility.CProgramKey.CreateSendModeList(mySendModeList, Me.m_ParameterInfo, "", m_DeviceInfo)

        'リストビュー設定
        Me.InitListView()

        ' フィルタ
        myFilter.Initialize(mySendModeList, CParameterInfo.AbbrType.ProgramKey)

        ' Label text gains a leading space, and the separator becomes " / ". For example, 3
        ' entries out of 100 slots are then shown as "3 / 100" followed by the label's original
        ' text.
        myItemUnit = New String(CChar(" "), 1) & lblProgramItemCount.Text
        mySpltUnit = New String(CChar(" "), 1) & "/" & New String(CChar(" "), 1)

        'リスナー登録
        AddHandler clbSendModeFilter.ItemCheck, AddressOf clbSendModeFilter_ItemCheck
        ' List events are wired here rather than with Handles clauses, so they are active only
        ' after myInit has run.
        AddHandler lstProgramKey.MouseUp, AddressOf lstProgramKey_MouseUp
        AddHandler lstProgramKey.KeyUp, AddressOf lstProgramKey_KeyUp
        AddHandler lstProgramKey.DoubleClick, AddressOf lstProgramKey_DoubleClick

    End Sub

#End Region

#Region " リストビュー設定 "

    ''' <summary>
    ''' Builds the columns from ProgramKeyListColumn; DispListView and DispListViewItem walk the
    ''' same column list, so their visible columns line up with what is built here.
    ''' </summary>
    Private Sub InitListView()

        Library.CFormUtility.SetListViewStyle(lstProgramKey, EditContextMenu, ctlIconList.Items, True)

        Utility.CProgramKey.ResetListColumns(Me.m_ParameterInfo.ProgramKeyListColumn, lstProgramKey)

    End Sub

#End Region

#Region "データ取得"

    ''' <summary>
    ''' Registered keys are judged by their own send mode. Unregistered keys are judged by the last
    ''' send mode in mySendModeList, so unchecking that filter item hides every empty slot.
    ''' </summary>
    Private Function IsView(ByVal objProgramKey As CProgramKey) As Boolean

        If objProgramKey.IsEntry = True Then
            Return myFilter.IsCheckSendMode(objProgramKey.SendConfiguration.AddressInfo.SendMode)
        Else
            Return myFilter.IsCheckSendMode(mySendModeList(mySendModeList.GetUpperBound(0)))
        End If

    End Function

    ''' <summary>
    ''' Maps a column's ItemNo to its text: 0 is the edit status, 1 the displayed key number, 2 the
    ''' name, 3 the send-mode name and 4 the address. Any other number gives an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objProgramKey As CProgramKey, ByVal intItemNo As Integer, ByVal objAbbrCollection As CAbbrCollection, ByVal objGroupAbbrCollection As CGroupAbbrCollection) As String

        Select Case intItemNo
            Case 0
                Return Me.m_ParameterInfo.GetStatusMessage(objProgramKey.EditFlag)

            Case 1
                Return objProgramKey.DispKeyNo

            Case 2
                Return objProgramKey.Name

            Case 3
                Return Me.m_ParameterInfo.GetSendModeNameProgramKey(objProgramKey.SendConfiguration.AddressInfo.SendMode, objProgramKey.IsEntry)

            Case 4
                Return Me.m_ParameterInfo.GetAddressPhone(objProgramKey.SendConfiguration.AddressInfo, objAbbrCollection, objGroupAbbrCollection)

            Case Else

        End Select

        Return ""

    End Function

#End Region

#Region "データ表示"

    ''' <summary>
    ''' Rebuilds the list from scratch in collection order. The sorter is cleared so that row order
    ''' follows KeyNo, which the paste and empty-slot scans rely on when they walk forward by row
    ''' index.
    ''' </summary>
    Public Sub DispListView()

        Dim i As Integer
        Dim objListViewItem As ListViewItem

        Me.Cursor = Cursors.WaitCursor

        lstProgramKey.BeginUpdate()
        lstProgramKey.Items.Clear()
        lstProgramKey.ListViewItemSorter = Nothing

        For Each objProgramKey As CProgramKey In Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection

            If IsView(objProgramKey) = True Then
                ' Column 0 always receives the status text; the loop below adds sub-items only for
                ' visible columns from index 1 on.
                objListViewItem = lstProgramKey.Items.Add(GetItemData(objProgramKey, 0, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection), UCtlIconListAddress.GetImageIndex(objProgramKey))

                For i = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1
                    If m_ParameterInfo.ProgramKeyListColumn(i).ColumnVisible = True Then
                        objListViewItem.SubItems.Add(GetItemData(objProgramKey, m_ParameterInfo.ProgramKeyListColumn(i).ItemNo, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection))
                    End If
                Next

                ' Stores the collection index for later lookups. For example, KeyNo "401" gives 0
                ' and "405" gives 4, which assumes the collection holds keys in KeyNo order
                ' starting at 401.
                objListViewItem.Tag = Convert.ToInt32(objProgramKey.KeyNo) - 401
            End If
        Next

        lstProgramKey.EndUpdate()

        ' Counts are refreshed before the buttons because SetButtonsEnabled reads myEntryCount and
        ' myEmptyCount.
        GetDataCount()
        SetButtonsEnabled()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Rewrites an existing row in place instead of rebuilding the list. intIndex advances only for
    ''' visible columns, mirroring DispListView so each value lands in the right sub-item. This also
    ''' leaves intObjectIndex pointing at the row's key.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim i As Integer
        Dim intIndex As Integer

        intObjectIndex = GetObjectIndex(objListViewItem)
        With GetObject
            objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(GetObject)

            intIndex = 0
            objListViewItem.SubItems(intIndex).Text = GetItemData(GetObject, 0, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)

            For i = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1
                If m_ParameterInfo.ProgramKeyListColumn(i).ColumnVisible = True Then
                    intIndex += 1
                    objListViewItem.SubItems(intIndex).Text = GetItemData(GetObject, m_ParameterInfo.ProgramKeyListColumn(i).ItemNo, Me.m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection, Me.m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Refreshes every row currently shown without reapplying the filter, so rows are neither added
    ''' nor removed.
    ''' </summary>
    Public Sub ReDispListView()

        Dim i As Integer

        If lstProgramKey.Items.Count > 0 Then
            For i = 0 To lstProgramKey.Items.Count - 1
                DispListViewItem(lstProgramKey.Items.Item(i))
            Next
        End If

    End Sub

#End Region

    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Clears the clipboard, then counts and redraws the list.
    ''' </summary>
    Private Sub MfpProgramKeySettingVLAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' データバックアップ

        myProgramKeyCopyCollection = New CProgramKeyCollection
        Me.GetDataCount()
        Me.DispListView()
    End Sub

#Region "ボタンの制限について"
    ''' <summary>
    ''' Recomputes enablement for Edit, Delete, Copy, Paste and Find from the selection and the
    ''' counts. With no selection, all four edit commands are off.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim objSelectedRowDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objSelectedRowDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim objSelectedRowDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolSelectedRowAllEdited As Boolean = False
        Dim bolSelectedRowEnabledEdited As Boolean = False
        Select Case lstProgramKey.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledCopyButton(False)
                SetEnabledPasteButton(False)


            Case 1
                GetSelectedRowStatus(objSelectedRowDataEmptyAll, objSelectedRowDataEmptyUnder, objSelectedRowDataExist, bolSelectedRowAllEdited, bolSelectedRowEnabledEdited)
                Dim objTarget As CProgramKey = SelectedObject(0)

                ' A key flagged Delete cannot be edited. Otherwise Edit depends on whether its
                ' send mode is editable on this device.
                If SelectedObject(0).EditFlag = EEditFlag.Delete Then
                    ' 編集
                    SetEnabledEditButton(False)
                Else
                    SetEnabledEditButton(bolSelectedRowEnabledEdited)

                End If
                ' An existing key may be deleted, and copied when it is a registered entry and
                ' enough empty slots exist. Paste is allowed only onto an empty slot.
                If objTarget.IsExist Then
                    SetEnabledDeleteButton(True)
                    SetEnabledCopyButton(bolSelectedRowAllEdited And IsEmptyPastedData(objSelectedRowDataEmptyAll))
                    SetEnabledPasteButton(False)
                Else
                    SetEnabledDeleteButton(False)
                    SetEnabledCopyButton(False)
                    ' An empty slot that came from a deletion refuses paste. Otherwise paste needs
                    ' a non-empty clipboard and enough empty rows from this one down.
                    If SelectedObject(0).EditFlag = EEditFlag.Delete Then
                        SetEnabledPasteButton(False)
                    Else
                        SetEnabledPasteButton(IsExistCopyData(objSelectedRowDataEmptyUnder))
                    End If

                End If


            ' With several rows selected, Edit needs every row registered and editable, Delete
            ' needs at least one existing row, and Paste stays off because it targets a single
            ' start row.
            Case Else
                GetSelectedRowStatus(objSelectedRowDataEmptyAll, objSelectedRowDataEmptyUnder, objSelectedRowDataExist, bolSelectedRowAllEdited, bolSelectedRowEnabledEdited)
                SetEnabledEditButton(bolSelectedRowAllEdited And bolSelectedRowEnabledEdited)

                SetEnabledDeleteButton(IsExistRegistedData(objSelectedRowDataExist))
                SetEnabledCopyButton(bolSelectedRowAllEdited And IsEmptyPastedData(objSelectedRowDataEmptyAll))
                SetEnabledPasteButton(False)
        End Select
        If myEntryCount = 0 Then
            SetEnabledFindButton(False)
        Else
            SetEnabledFindButton(True)
        End If
    End Sub

    ''' <summary>
    ''' Any status other than NoEntryData counts as existing data.
    ''' </summary>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean

        If objDataExist = CParameterInfo.DataExistStatus.NoEntryData Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Paste is possible only when something was copied and the empty rows below the selection can
    ''' hold all of it.
    ''' </summary>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        If myProgramKeyCopyCollection.Count = 0 Then
            Return False
        ElseIf objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Each SetEnabled method switches the toolbar button, the context-menu item and the device
    ''' view's menu item together so the three stay in step.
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
    ''' Gathers the selection facts SetButtonsEnabled needs, returned through ByRef arguments. It
    ''' needs at least one selected row because it reads SelectedIndices(0), and it leaves
    ''' intObjectIndex at the last row scanned.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolEnableEdit As Boolean)

        Dim i As Integer
        Dim intEntryCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim intEnableEditCount As Integer = 0

        For i = 0 To Me.lstProgramKey.SelectedItems.Count - 1
            With Me.SelectedObject(i)
                If .IsEntry Then
                    intEntryCount += 1
                End If
                If .IsExist = True Then
                    intExistCount += 1
                End If
                If m_ParameterInfo.IsEnableSendModeVLAN("", .SendConfiguration.AddressInfo.SendMode, Me.m_DeviceInfo, SelectedObject(i)) = True Then
                    intEnableEditCount += 1
                End If
            End With
        Next


        ' For example, selecting 3 existing keys while myEmptyCount is 2 gives LimitOver, which
        ' disables Copy.
        If intExistCount > Me.myEmptyCount Then
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        If intEntryCount = Me.lstProgramKey.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        ' Counts unregistered keys from the first selected row to the end of the list. For
        ' example, if rows 5 to 9 hold 2 empty slots and the clipboard holds 3 items, the result
        ' is LimitOver and Paste is disabled. Only rows shown under the current filter are
        ' counted, which matches how paste searches for slots.
        For i = Me.lstProgramKey.SelectedIndices.Item(0) To Me.lstProgramKey.Items.Count - 1
            intObjectIndex = GetObjectIndex(lstProgramKey.Items.Item(i))
            If Not GetObject.IsExist Then
                intEmptyCount += 1
            End If
        Next

        If Me.myProgramKeyCopyCollection.Count > intEmptyCount Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

        ' Edit is allowed only when every selected key's send mode passes the VLAN send-mode
        ' check.
        If intEnableEditCount = Me.lstProgramKey.SelectedItems.Count Then
            bolEnableEdit = True
        Else
            bolEnableEdit = False
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Reads or replaces the collection entry at intObjectIndex. The setter swaps the object stored
    ''' in the collection.
    ''' </summary>
    Private Property GetObject() As CProgramKey
        Get
            Return Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex)
        End Get
        Set(ByVal Value As CProgramKey)
            Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex) = Value
        End Set
    End Property

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Sets intObjectIndex to the selected row's collection index and returns that entry, or
    ''' Nothing when nothing is selected.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CProgramKey
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        Else
            Return GetObject
        End If
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If Me.lstProgramKey.SelectedItems.Count = 0 Then Return -1
        Return GetObjectIndex(Me.lstProgramKey.SelectedItems.Item(intSelectedIndex))
    End Function

#Region "登録件数　件数表示"
    ''' <summary>
    ''' DataCount fills the entry and empty counts from the whole collection, not just the visible
    ''' rows. Its last output is not kept.
    ''' </summary>
    Public Sub GetDataCount()
        Dim intEmpty As Integer = 0
        Utility.CProgramKey.DataCount(Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, myEntryCount, myEmptyCount, intEmpty)
        DispEntryCount(myEntryCount)
    End Sub

    ''' <summary>
    ''' Shows registered entries against the collection size, for example "3 / 100" followed by the
    ''' unit text.
    ''' </summary>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer)
        lblProgramItemCount.Text = intEntryCount.ToString & mySpltUnit & Convert.ToString(Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Count) & myItemUnit
    End Sub
#End Region

#Region "検索"

    ''' <summary>
    ''' Opens the keyword search over the list with the find columns for item numbers 0 and 2. The
    ''' keyword is stored back in m_ParameterInfo so the next search starts with it.
    ''' </summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objFind As GUI.Common.FFindKeyWord
        objFind = New GUI.Common.FFindKeyWord(Me.m_ParameterInfo.MessageBoxTitle, Me.m_ParameterInfo.HelpFolderPath, lstProgramKey, Me.m_ParameterInfo.GetFindColumn(0, Me.m_ParameterInfo.ProgramKeyListColumn), Me.m_ParameterInfo.GetFindColumn(2, Me.m_ParameterInfo.ProgramKeyListColumn), "")
        objFind.FindWord = Me.m_ParameterInfo.FindKeyWord
        objFind.ShowDialog()
        Me.m_ParameterInfo.FindKeyWord = objFind.FindWord
        objFind.Dispose()
        objFind = Nothing
        SetButtonsEnabled()
    End Sub

#End Region

#Region "編集"
    ''' <summary>
    ''' Baseline entry at the same index, taken from DeviceDataB02VLAN, that edits are compared
    ''' against.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CProgramKey

        Return Me.m_DeviceInfo.DeviceDataB02VLAN.Address.ProgramKeyCollection.Item(intIndex)

    End Function

    ''' <summary>
    ''' Builds the reference that an edited key is compared with. If the baseline is flagged Change
    ''' and the key is now deleted, or the baseline is flagged Add, the result is a defaulted copy
    ''' of the edited key carrying the baseline flag. Otherwise it is a copy of the baseline.
    ''' </summary>
    Private Function CreateOriginalInfo(ByVal intIndex As Integer, ByVal objEditProgramKey As CProgramKey) As CProgramKey

        With Me.GetOriginalInfo(intIndex)
            Select Case .EditFlag
                Case EEditFlag.Change
                    If objEditProgramKey.EditFlag = EEditFlag.Delete Then
                        Dim objBack As CProgramKey

                        objBack = objEditProgramKey.Copy
                        Utility.CProgramKey.SettingDefault(objBack, Me.m_DeviceInfo.IsA4Device)
                        objBack.EditFlag = EEditFlag.Change
                        Return objBack
                    Else
                        Return Me.GetOriginalInfo(intIndex).Copy
                    End If
                Case EEditFlag.Add
                    Dim objBack As CProgramKey

                    objBack = objEditProgramKey.Copy
                    Utility.CProgramKey.SettingDefault(objBack, Me.m_DeviceInfo.IsA4Device)
                    objBack.EditFlag = EEditFlag.Add
                    Return objBack
            End Select
        End With

        Return Me.GetOriginalInfo(intIndex).Copy

    End Function

    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim objEdit As FSingleEdit
        Dim objEditFlag As EEditFlag

        objEdit = New FSingleEdit(m_ParameterInfo, m_DeviceInfo, True)
        ' intObjectIndex stays on the first selected key through the rest of the single-row path,
        ' because every later lookup resolves the same selection.
        intObjectIndex = SelectedObjectIndex(0)

        If lstProgramKey.SelectedItems.Count = 1 Then

            Dim intSingleReturn As Integer = 0

            ' An empty slot first goes through mode selection: Cancel ends the edit (-1), and OK
            ' passes the chosen key on (1). An existing key (0) is edited as a copy of itself.
            If SelectedObject(0).IsExist = False Then

                Dim objSelect As FSelectMode

                objSelect = New FSelectMode(m_ParameterInfo, m_DeviceInfo, True)
                objSelect.EditProgramKey = Me.GetObject.Copy
                If objSelect.ShowDialog() = DialogResult.OK Then
                    intSingleReturn = 1
                    objEdit.EditProgramKey = objSelect.EditProgramKey
                Else
                    intSingleReturn = -1
                End If
                objSelect.Dispose()
                objSelect = Nothing
            End If

            If Not intSingleReturn = -1 Then

                If intSingleReturn = 0 Then
                    objEdit.EditProgramKey = Me.GetObject.Copy
                End If

                '画面表示
                Dim objOriginalProgramKey As CProgramKey = CreateOriginalInfo(intObjectIndex, objEdit.EditProgramKey)
                objEdit.OriginalProgramKey = objOriginalProgramKey
                If objEdit.ShowDialog() = DialogResult.OK Then

                    objEditFlag = objOriginalProgramKey.EditFlag

                    ' When the refer licence type is unchanged, the field the type does not use is
                    ' taken from the baseline. This stops a stale hidden value from making Equals
                    ' report a change; for example, with type "Group" on both sides, the level is
                    ' copied from the original.
                    If objEdit.EditProgramKey.ReferLicence.UseReferLicence.Equals(objOriginalProgramKey.ReferLicence.UseReferLicence) Then
                        If objEdit.EditProgramKey.ReferLicence.UseReferLicence = "Group" Then
                            objEdit.EditProgramKey.ReferLicence.ReferPossibleLevel = objOriginalProgramKey.ReferLicence.ReferPossibleLevel
                        ElseIf objEdit.EditProgramKey.ReferLicence.UseReferLicence = "Level" Then
                            objEdit.EditProgramKey.ReferLicence.ReferGroupNo = objOriginalProgramKey.ReferLicence.ReferGroupNo
                        End If
                    End If

                    ' If the result matches the baseline, the baseline flag is restored. If it
                    ' differs, a Change baseline becomes Nothing and an Add baseline becomes
                    ' Insert; other baseline flags keep the flag the editor set.
                    If objEdit.EditProgramKey.Equals(objOriginalProgramKey) Then
                        objEdit.EditProgramKey.EditFlag = objEditFlag
                    Else
                        Select Case objEditFlag
                            Case EEditFlag.Change
                                objEdit.EditProgramKey.EditFlag = EEditFlag.Nothing
                            Case EEditFlag.Add
                                objEdit.EditProgramKey.EditFlag = EEditFlag.Insert
                        End Select

                    End If

                    ' Writes the edited copy into the collection at the selected index, then
                    ' refreshes the counts and that row.
                    GetObject = objEdit.EditProgramKey
                    GetDataCount()
                    DispListViewItem(lstProgramKey.SelectedItems.Item(0))

                End If

            End If

            SetButtonsEnabled()

            objEdit.Dispose()
            objEdit = Nothing
            lstProgramKey.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

        ElseIf lstProgramKey.SelectedItems.Count > 1 Then
            ' Pre-fills the multi-edit dialog with the refer type and level or group shared by all
            ' selected keys, or with empty values where they differ.
            Dim strTargetRefer As String = GetRefer()
            Dim strTargetReferPossibleLevel As String = GetReferPossibleLevel(strTargetRefer)

            Dim objMultiReferEdit As GUI.Setting.Address.UserControl.FSelectReferMulti = Nothing
            Dim i As Integer
            Dim objProgramKey As CProgramKey
            Dim intSelectedObjectIndex As Integer
            Dim intObjectIndexArray(lstProgramKey.SelectedItems.Count - 1) As Integer

            objMultiReferEdit = New GUI.Setting.Address.UserControl.FSelectReferMulti(m_DeviceInfo, strTargetRefer, strTargetReferPossibleLevel, m_ParameterInfo)
            objMultiReferEdit.IsGroupEdit = False
            Try
                If objMultiReferEdit.ShowDialog() = DialogResult.OK Then

                    For i = 0 To Me.lstProgramKey.SelectedItems.Count - 1
                        ' objProgramKey is the live collection entry and is changed in place. Its
                        ' baseline is therefore built before any field is changed.
                        objProgramKey = SelectedObject(i)

                        intSelectedObjectIndex = SelectedObjectIndex(i)
                        intObjectIndexArray(i) = intSelectedObjectIndex

                        Dim objOriginalProgramKey As CProgramKey = CreateOriginalInfo(intSelectedObjectIndex, objProgramKey)

                        objProgramKey.ReferLicence.UseReferLicence = objMultiReferEdit.UseReferLicence
                        If objProgramKey.ReferLicence.UseReferLicence = "Level" Then
                            objProgramKey.ReferLicence.ReferPossibleLevel = objMultiReferEdit.ReferPossibleLevel
                        ElseIf objProgramKey.ReferLicence.UseReferLicence = "Group" Then
                            objProgramKey.ReferLicence.ReferGroupNo = objMultiReferEdit.ReferGroupNo
                        End If

                        objEditFlag = objOriginalProgramKey.EditFlag

                        ' Applies the same flag rule as a single edit, one key at a time.
                        If objProgramKey.Equals(objOriginalProgramKey) Then
                            objProgramKey.EditFlag = objEditFlag
                        Else
                            Select Case objEditFlag
                                Case EEditFlag.Change
                                    objProgramKey.EditFlag = EEditFlag.Nothing
                                Case EEditFlag.Add
                                    objProgramKey.EditFlag = EEditFlag.Insert
                            End Select

                        End If

                        ' Resets intObjectIndex before writing back, since CreateOriginalInfo and
                        ' the other lookups in this loop move the cursor.
                        intObjectIndex = intSelectedObjectIndex
                        GetObject = objProgramKey

                        DispListViewItem(Me.lstProgramKey.SelectedItems.Item(i))
                    Next
                    GetDataCount()
                End If
                SetButtonsEnabled()

            Finally
                If objMultiReferEdit IsNot Nothing Then
                    objMultiReferEdit.Dispose()
                    objMultiReferEdit = Nothing
                End If

            End Try
            lstProgramKey.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If

    End Sub

    ''' <summary>
    ''' Returns the UseReferLicence value shared by all selected keys. It returns an empty string if
    ''' the first key's value is empty or any key differs; for example "Level", "Level", "Group"
    ''' gives "".
    ''' </summary>
    Private Function GetRefer() As String
        Dim i As Integer
        Dim strRefer As String = ""
        Dim objProgramKey As CProgramKey

        i = 0
        objProgramKey = SelectedObject(i)
        strRefer = objProgramKey.ReferLicence.UseReferLicence

        If strRefer = "" Then
            Return strRefer
        End If

        For i = 1 To Me.lstProgramKey.SelectedItems.Count - 1
            objProgramKey = SelectedObject(i)
            If Not strRefer = objProgramKey.ReferLicence.UseReferLicence Then
                strRefer = ""
                Exit For
            End If
        Next

        Return strRefer

    End Function

    ''' <summary>
    ''' For "Level" it compares ReferPossibleLevel, and for any other non-empty type it compares
    ''' ReferGroupNo. The value is returned only if every selected key agrees, otherwise an empty
    ''' string.
    ''' </summary>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String
        Dim i As Integer
        Dim strReferPossibleLevel As String = ""
        Dim objProgramKey As CProgramKey

        If strTargetRefer = "" Then
            Return strReferPossibleLevel
        End If

        i = 0
        objProgramKey = SelectedObject(i)
        If strTargetRefer = "Level" Then
            strReferPossibleLevel = objProgramKey.ReferLicence.ReferPossibleLevel
        Else
            strReferPossibleLevel = objProgramKey.ReferLicence.ReferGroupNo
        End If

        For i = 1 To Me.lstProgramKey.SelectedItems.Count - 1
            objProgramKey = SelectedObject(i)

            If strTargetRefer = "Level" Then
                If Not strReferPossibleLevel = objProgramKey.ReferLicence.ReferPossibleLevel Then
                    strReferPossibleLevel = ""
                    Exit For
                End If
            Else
                If Not strReferPossibleLevel = objProgramKey.ReferLicence.ReferGroupNo Then
                    strReferPossibleLevel = ""
                    Exit For
                End If
            End If
        Next

        Return strReferPossibleLevel

    End Function

#End Region

#Region " 削除 "

    ''' <summary>
    ''' Deletion is confirmed first. Each selected key then has its flag moved on, its address
    ''' cleared and defaults applied, and its row is redrawn in place, so the slot stays in the list
    ''' as empty.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> System.Windows.Forms.DialogResult.Yes Then
            Return
        End If
        Dim intIndex As Integer
        Dim objProgramKey As CProgramKey

        For intIndex = 0 To Me.lstProgramKey.SelectedItems.Count - 1
            '削除フラグ更新
            objProgramKey = SelectedObject(intIndex)
            ' Nothing and Change become Delete. Insert, TempCreate and TempChange become Add. Any
            ' other flag is left as it is.
            Select Case objProgramKey.EditFlag
                Case EEditFlag.Nothing, EEditFlag.Change
                    objProgramKey.EditFlag = EEditFlag.Delete
                Case EEditFlag.Insert
                    objProgramKey.EditFlag = EEditFlag.Add
                Case EEditFlag.TempCreate, EEditFlag.TempChange
                    objProgramKey.EditFlag = EEditFlag.Add
            End Select

            'アドレス削除
            objProgramKey.Name = ""
            objProgramKey.SendConfiguration.AddressInfo.SendMode = "None"
            Utility.CProgramKey.SettingDefault(objProgramKey, Me.m_DeviceInfo.IsA4Device)
            DispListViewItem(Me.lstProgramKey.SelectedItems.Item(intIndex))
        Next

        GetDataCount()
        SetButtonsEnabled()
        lstProgramKey.Focus()
        Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

#End Region

#Region " コピー "
    ''' <summary>
    ''' Each copy replaces the clipboard. Only registered entries are kept, as copies, so later
    ''' edits do not affect the clipboard.
    ''' </summary>
    Private Sub btnCopy_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim intIndex As Integer
        Dim objCopyData As CProgramKey

        myProgramKeyCopyCollection = New CProgramKeyCollection

        For intIndex = 0 To Me.lstProgramKey.SelectedItems.Count - 1
            objCopyData = Me.SelectedObject(intIndex).Copy

            ' A copied group number of "0" is stored as "1".
            If objCopyData.ReferLicence.ReferGroupNo = "0" Then
                objCopyData.ReferLicence.ReferGroupNo = "1"
            End If

            If objCopyData.IsEntry = True Then
                myProgramKeyCopyCollection.Add(objCopyData)
            End If
        Next

    End Sub

#End Region

#Region " 貼り付け "

    ''' <summary>
    ''' Pastes clipboard items into successive unregistered rows, starting at the first selected
    ''' row. It stops when no empty row remains below, so surplus items are dropped.
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        If Me.myProgramKeyCopyCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        Dim intListViewItemIndex As Integer
        Dim intListIndex As Integer
        ' This local shadows the intObjectIndex field, so this loop indexes the collection
        ' directly rather than through GetObject.
        Dim intObjectIndex As Integer
        Dim strKeyNo As String

        ' 貼り付け可能なデータを取得
        Dim objPasteEnableData As CProgramKeyCollection

        intListViewItemIndex = Me.lstProgramKey.SelectedIndices(0)

        ' Keeps only the clipboard items this device can accept.
        objPasteEnableData = Utility.CProgramKey.GetPasteEnableData(myProgramKeyCopyCollection, Me.m_DeviceInfo, Me.m_ParameterInfo)

        '貼付可能件数と貼付情報の件数が異なる場合、貼付を行うか確認を行う
        If objPasteEnableData.Count <> myProgramKeyCopyCollection.Count AndAlso myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        For intIndex As Integer = 0 To objPasteEnableData.Count - 1
            intListIndex = Me.SearchPasteItemByList(intListViewItemIndex)

            If intListIndex < 0 Then
                Exit For
            Else

                intObjectIndex = GetObjectIndex(lstProgramKey.Items.Item(intListIndex))
                strKeyNo = Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).KeyNo
                ' The pasted copy replaces the slot's entry and is marked Insert. It keeps the
                ' slot's own KeyNo and S/MIME address number so the key stays in its position.
                Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex) = objPasteEnableData(intIndex).Copy
                Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).EditFlag = EEditFlag.Insert
                Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).KeyNo = strKeyNo 'KeyNo
                Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = strKeyNo
                ' For fax keys, if a second, third or fourth line is supported and set to
                ' "ReceiveOnly" and the pasted key sends on that line, the line is set to "None".
                If (Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).WhatIsMySendMode = CEnumDefine.SendModeType.Fax) Then
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") AndAlso Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line2") Then
                        Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                    End If
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") AndAlso Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line3") Then
                        Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                    End If
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") AndAlso Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine.Equals("Line4") Then
                        Me.m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection.Item(intObjectIndex).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                    End If
                End If

                DispListViewItem(Me.lstProgramKey.Items.Item(intListIndex))

                ' The next search starts after the slot just filled. For example, with row 2
                ' selected, row 3 registered and row 4 empty, the first item goes to row 2 and the
                ' second to row 4.
                intListViewItemIndex = intListIndex + 1
            End If


        Next

        GetDataCount()
        SetButtonsEnabled()
        lstProgramKey.Focus()
        Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' Returns the first row at or after the start index whose key is not a registered entry. It
    ''' returns -1 if there is none or the start is past the end, and it moves the intObjectIndex
    ''' field as it scans.
    ''' </summary>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        Dim intIndex As Integer
        Dim intReturn As Integer = -1

        If intFirstListIndex > Me.lstProgramKey.Items.Count - 1 Then
            Return intReturn
        End If

        For intIndex = intFirstListIndex To Me.lstProgramKey.Items.Count - 1

            intObjectIndex = GetObjectIndex(lstProgramKey.Items.Item(intIndex))

            If Not GetObject.IsEntry Then
                intReturn = intIndex
                Exit For
            End If
        Next

        Return intReturn

    End Function

#End Region

#Region " ダブルクリック "
    Private Sub lstProgramKey_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ' PerformClick raises Click only when the button is enabled, so the enablement rules also
        ' apply to double-click and to the context-menu commands below.
        Me.btnEdit_AcsD.PerformClick()

    End Sub

#End Region

    ''' <summary>
    ''' Selection can change by keyboard or mouse, so enablement is recomputed after either.
    ''' </summary>
    Private Sub lstProgramKey_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' ボタンの条件を設定する
        SetButtonsEnabled()
    End Sub

    Private Sub lstProgramKey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' ボタンの条件を設定する
        SetButtonsEnabled()
    End Sub

#Region " コンテキストメニューイベント"

    ''' <summary>
    ''' Each context-menu item delegates to its toolbar button.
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

#End Region

    ''' <summary>
    ''' ItemCheck fires before the checked state changes, so the event args are handed to the filter
    ''' to record the new state, and then the list is rebuilt.
    ''' </summary>
    Private Sub clbSendModeFilter_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)

        myFilter.SetFilterItem(e)
        DispListView()

    End Sub

End Class
End Namespace
