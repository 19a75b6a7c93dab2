' Shows the device's CAbbr entries from m_DeviceInfo.DeviceData.Address.AbbrCollection in the
' lstDial ListView, filtered by send mode, and handles find, single and multiple edit, delete,
' copy and paste, and number change on them. Each list row's Tag holds a zero-based collection
' index, and the shared field intObjectIndex selects the slot that the GetAbbr property reads and
' writes, so each method sets it before using GetAbbr. Edits go straight into DeviceData, and each
' changed entry's EditFlag is worked out by comparing it with the matching entry in DeviceDataB02.
' Most changes then call GetDataCount to recount entries and refresh the count label,
' SetButtonsEnabled to recompute the buttons and menus, and UpdateTree on m_ParameterInfo.
' Deleting and renumbering also follow the entry's links in group entries, program keys, both TSI
' lists and fax forwarding.
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address
Imports System.Drawing
Imports System.Windows.Forms

Namespace GUI.MdiChild.AddressSetting
Public Class MfpAbbrSetting
    Inherits AbstractMfpView
#Region "変数定義"
    ''' <summary>
    ''' Count of slots without an entry. GetDataCount refills it, GetSelectedRowStatus compares
    ''' selected rows against it, and GetAllEmptyCount returns it as last counted.
    ''' </summary>
    Private myEmptyCount As Integer
    ''' <summary>
    ''' Count of slots holding an entry. GetDataCount refills it and shows it in the count label,
    ''' and SetButtonsEnabled reads it for the Find and number-change buttons.
    ''' </summary>
    Private myEntryCount As Integer
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Wraps the clbSendModeFilter checked list box and decides which send modes IsView lets
    ''' through.
    ''' </summary>
    Private myFilter As CFilter
    ''' <summary>
    ''' A space followed by the label's designer text, appended after the totals in the count label.
    ''' </summary>
    Private myItemUnit As String
    ''' <summary>
    ''' Separator " / " placed between the entry count and the slot total in the count label.
    ''' </summary>
    Private mySpltUnit As String
    ''' <summary>
    ''' Filled by Utility.CAbbr.CreateSendModeList in myInit. IsView uses its last element as the
    ''' filter key for slots without an entry.
    ''' </summary>
    Private mySendModeList() As String
#End Region
#Region "フォームのイベント処理群"
    ''' <summary>
    ''' Cursor into AbbrCollection used by the GetAbbr property. Many methods move it, so code that
    ''' reads GetAbbr sets it right before the read and must not expect it to keep a value across
    ''' calls to other methods.
    ''' </summary>
    Private intObjectIndex As Integer
#Region "初期化処理"
#Region "フォームロード"
    ''' <summary>
    ''' Initialization of the window controle
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The call for the Windows form designer it is necessary.  
        InitializeComponent()

        ' The initialization processing after calling InitializeComponent().
        myInit()
    End Sub
#End Region
#End Region
#Region "メソッド"
#Region "ユーザー定義メソッド"
#Region "初期化"
#Region "画面初期化"
    Public Event DataChanged()
    ''' <summary>
    ''' Runs from the constructor after InitializeComponent, so every designer control already
    ''' exists. The send mode list is built before the filter is initialised, because the filter and
    ''' IsView both read it.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myFilter = New CFilter(clbSendModeFilter, m_ParameterInfo)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        ' Fills mySendModeList for this device and parameter set. myFilter.Initialize and IsView
        ' depend on it being filled first.
        Call Utility.CAbbr.CreateSendModeList(mySendModeList, m_ParameterInfo, m_DeviceInfo)

        Call InitListView()
        myFilter.Initialize(mySendModeList, CParameterInfo.AbbrType.SpeedDial)
        ' Captures the label's designer text before DispEntryCount first overwrites it. Every
        ' later count display reuses this suffix, so moving this line after any GetDataCount call
        ' would lose the original text.
        myItemUnit = New String(CType(" ", Char), 1) + lblDialItemCount.Text
        ' Builds " / ". With 120 entries in 1000 slots and a label suffix of " items",
        ' DispEntryCount shows "120 / 1000 items".
        mySpltUnit = New String(CType(" ", Char), 1) + "/" + New String(CType(" ", Char), 1)

        ' The handlers are attached only after the filter and list are set up, so any ItemCheck
        ' raised while the filter is being initialised reaches no handler and does not redraw the
        ' list. SetlstDialHandlerEnable later removes and re-adds these same three list handlers
        ' in matching pairs.
        AddHandler clbSendModeFilter.ItemCheck, AddressOf clbSendModeFilter_ItemCheck
        AddHandler lstDial.MouseUp, AddressOf lstDial_MouseUp
        AddHandler lstDial.KeyUp, AddressOf lstDial_KeyUp
        AddHandler lstDial.DoubleClick, AddressOf lstDial_DoubleClick
    End Sub
#End Region
#Region "リスト初期化"
    ''' <summary>
    ''' Initialization of ListView
    ''' </summary>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub InitListView()
        ' Applies the shared list style, the edit context menu and the icon list to lstDial, then
        ' rebuilds its columns from m_ParameterInfo.AbbrListColumn. DispListView and
        ' DispListViewItem walk that same column list to fill sub-items.
        CFormUtility.SetListViewStyle(lstDial, EditContextMenu, ctlIconList.Items, True)
        Utility.CAbbr.ResetListColumns(m_ParameterInfo.AbbrListColumn, lstDial)

    End Sub
#End Region
#End Region
    ''' <summary>
    '''   Check object View state
    ''' </summary>
    ''' <param name="objAbbr">Object to be checed</param>
    ''' <returns>[True] : View item / [False] : Hidden item</returns>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Function IsView(ByVal objAbbr As CAbbr) As Boolean
        ' An entry is filtered by its own send mode. A slot without an entry has no meaningful
        ' send mode, so it is filtered by the last element of mySendModeList.
        If objAbbr.IsEntry Then
            Return myFilter.IsCheckSendMode(objAbbr.SendConfiguration.AddressInfo.SendMode)
        Else
            Return myFilter.IsCheckSendMode(mySendModeList(mySendModeList.GetUpperBound(0)))
        End If
    End Function
    ''' <summary>
    '''   Get Display String from Abbr Data
    ''' </summary>        
    Private Function GetItemData(ByVal objAbbr As CAbbr, ByVal intItemNo As Integer) As String
        ' Maps a column's ItemNo to display text: 0 edit status, 1 displayed number, 2 name, 3
        ' send mode name, 4 address, 5 frequent-use text, 6 search key. Any other number gives an
        ' empty cell.
        Select Case intItemNo
            Case 0  'EditFlag
                Return m_ParameterInfo.GetStatusMessage(objAbbr.EditFlag)
            Case 1  'AbbrNo
                Return objAbbr.DispAbbrNo
            Case 2  'Name
                Return objAbbr.Name
            Case 3  'SendMode
                Return m_ParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode)
            Case 4  'Address
                Return m_ParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing)
            Case 5  'WellUse
                Return m_ParameterInfo.GetWellUse(Convert.ToBoolean(objAbbr.WellUse))
            Case 6  'SearchKey
                ' The search key is shown only for slots where IsExist is true; other slots get an
                ' empty cell.
                If objAbbr.IsExist Then
                    Return m_ParameterInfo.GetSearchKey(objAbbr.SearchKey)
                End If
                Return ""
            Case Else
                Return ""
        End Select
    End Function
#Region "リストの表示"
    ''' <summary>
    ''' Put data to ListView
    ''' <para>Precondition : SpeedDial Data is correct. Confirm before call.</para> 
    ''' </summary>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Public Sub DispListView(Optional ByVal blnImport As Boolean = False)
        ' Rebuilds the whole list from AbbrCollection in collection order, and shows only the
        ' entries IsView accepts. BeginUpdate and EndUpdate hold repainting off while the rows are
        ' added.
        Me.Cursor = Cursors.WaitCursor

        lstDial.BeginUpdate()
        lstDial.Items.Clear()
        ' Removing the sorter means rows are not re-sorted as they are added, so list order
        ' follows collection order.
        lstDial.ListViewItemSorter = Nothing
        Dim objAbbr As CAbbr

        For Each objAbbr In m_DeviceInfo.DeviceData.Address.AbbrCollection

            ' Column 0, the edit status, becomes the item text. Later columns become sub-items
            ' only when they are visible, so sub-item positions count visible columns, not column
            ' indexes.
            If IsView(objAbbr) Then   '----- 表示対象チェック 

                '----- メインとなるエントリ情報の表示
                Dim objLvI As ListViewItem = lstDial.Items.Add(GetItemData(objAbbr, 0), Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objAbbr))

                '----- サブエントリ情報の表示 
                Dim i As Integer
                ' Starts at 1 because column 0 is already the item text. With columns 1 and 3
                ' visible and column 2 hidden, sub-items 1 and 2 take the data for columns 1 and
                ' 3.
                For i = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
                    If m_ParameterInfo.AbbrListColumn(i).ColumnVisible Then
                        objLvI.SubItems.Add(GetItemData(objAbbr, m_ParameterInfo.AbbrListColumn(i).ItemNo))
                    End If
                Next

                ' The Tag becomes the zero-based collection index derived from the entry number,
                ' for example AbbrNo "12" gives 11. GetObjectIndex and GetAbbr use it as the
                ' position in AbbrCollection, so entry n must sit at position n - 1.
                objLvI.Tag = Convert.ToInt32(objAbbr.AbbrNo) - 1

            End If
        Next
        lstDial.EndUpdate()

        ' After Clear no row is selected, so outside an import the first row is selected. That
        ' gives the edit buttons a target once SetButtonsEnabled runs below.
        If Not blnImport Then
            If lstDial.Items.Count > 0 Then
                If lstDial.SelectedItems.Count = 0 Then
                    lstDial.Items.Item(0).Selected = True
                End If
            End If
        End If
        ' Recounts before SetButtonsEnabled because the Find and number-change states read
        ' myEntryCount.
        Call GetDataCount()
        SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refreshes one existing row in place after its entry changed: the icon, then the item text,
    ''' then each visible column. The visible-column walk must match DispListView, because intRow
    ''' only advances on visible columns, exactly as sub-items were added there.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Leaves intObjectIndex pointing at this row's slot, so callers see the cursor moved.
        intObjectIndex = GetObjectIndex(objListViewItem)
        Dim currentAbbr As CAbbr = GetAbbr
        objListViewItem.ImageIndex = Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(currentAbbr)
        Dim intCol As Integer
        Dim intRow As Integer = 0

        objListViewItem.SubItems(intRow).Text = GetItemData(currentAbbr, 0)
        For intCol = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
            If m_ParameterInfo.AbbrListColumn(intCol).ColumnVisible Then
                intRow += 1
                objListViewItem.SubItems(intRow).Text = GetItemData(currentAbbr, m_ParameterInfo.AbbrListColumn(intCol).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Abbr data at the current object index
    ''' </summary>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Property GetAbbr() As CAbbr
        Get
            ' Reads or replaces the slot at intObjectIndex. The setter swaps the whole CAbbr
            ' object in the collection, which is how SingleEdit, paste and number change store
            ' their results.
            Return m_DeviceInfo.DeviceData.Address.AbbrCollection(intObjectIndex)
        End Get
        Set(ByVal value As CAbbr)
            m_DeviceInfo.DeviceData.Address.AbbrCollection(intObjectIndex) = value
        End Set
    End Property
    ''' <summary>
    ''' Turns a row's Tag back into the collection index. Rows built by DispListView always carry an
    ''' integer Tag.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function
#End Region
#Region "画面リサイズ"
    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
#End Region
    Private Sub MfpAbbrSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Find and renumber states read myEntryCount; DispListView recounts before it enables
        ' the buttons.
        GetDataCount()
        DispListView(False)
    End Sub
#Region "ファンクションボタン"

#Region "検索押下"
    ''' <summary>
    ''' Find and select key word in ListView
    ''' </summary>
    ''' <param name="sender">Button</param>
    ''' <param name="e">Click Event</param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub btnFind_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hands the live list and the columns resolved by GetFindColumn for items 0 and 2 to the
        ' find dialog, which works on lstDial itself.
        Dim frmfind As New FFindKeyWord(m_ParameterInfo.MessageBoxTitle, m_ParameterInfo.HelpFolderPath,
                                        Me.lstDial,
                                        m_ParameterInfo.GetFindColumn(0, m_ParameterInfo.AbbrListColumn),
                                        m_ParameterInfo.GetFindColumn(2, m_ParameterInfo.AbbrListColumn), "")
        ' The last keyword is kept on m_ParameterInfo, so it is offered again the next time the
        ' dialog opens and is saved back after it closes.
        frmfind.FindWord = m_ParameterInfo.FindKeyWord
        frmfind.ShowDialog()
        m_ParameterInfo.FindKeyWord = frmfind.FindWord
        frmfind.Dispose()
        frmfind = Nothing

        ' The dialog may have changed which rows are selected, so the button states are
        ' recomputed.
        SetButtonsEnabled()
    End Sub
#End Region

#Region "編集押下"
    ''' <summary>
    ''' Call Single Edit or Multi Edit
    ''' </summary>
    ''' <param name="sender">Button</param>
    ''' <param name="e">Click Event</param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The choice depends only on how many rows are selected: none shows an error, one opens
        ' the single editor, several open the multiple editor.
        Select Case lstDial.SelectedItems.Count
            Case 0  'No sellect item
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")

            Case 1  'Single edit
                SingleEdit()
            Case Else   'Multi edit
                MultiEdit()
        End Select

    End Sub
    'Give "NoSetting" value to an empty search key
    Private Function ChangeSearchKey(strSearchKey As String) As String
        ' Turns an empty search key into "NoSetting". MultiEdit uses the same marker for keys that
        ' differ between rows, so the editor receives one value either way.
        Dim retSearchKey As String = strSearchKey
        If (strSearchKey = "") Then
            retSearchKey = "NoSetting"
        End If

        Return retSearchKey
    End Function
    'MultipleEdit
    Private Sub MultiEdit()
        ' Merges the selected entries into one set of starting values for the multiple-edit
        ' dialog. A field whose values differ between rows is shown as mixed, and after OK only
        ' the field groups the dialog marks as edited are written back to every selected row.
        Dim strWellUse As String = ""
        Dim strSearchKey As String = ""
        Dim intIndex As Integer
        Dim i As Integer
        Dim multiReferLicence As CReferLicence = New CReferLicence
        Dim levelCheck As Boolean = False
        Dim groupCheck As Boolean = False
        Try
            For i = 0 To lstDial.SelectedItems.Count - 1
                intIndex = GetObjectIndex(lstDial.SelectedItems(i))
                If i = 0 Then

                    ' The first selected row sets the starting values, and each later row can only
                    ' turn them into the mixed markers.
                    strWellUse = m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).WellUse
                    strSearchKey = ChangeSearchKey(m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).SearchKey)
                Else
                    ' "" means mixed for WellUse. Once it is "", the AndAlso skips the comparison,
                    ' so the value stays mixed. For example, True, True, False gives "".
                    If strWellUse <> "" AndAlso _
                        Convert.ToBoolean(strWellUse) <> Convert.ToBoolean(m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).WellUse) Then

                        strWellUse = ""
                    End If
                    ' Once the key is "NoSetting" it stays that way, whether it came from an empty
                    ' key or from two rows that differ.
                    If strSearchKey <> "NoSetting" _
                        AndAlso strSearchKey <> ChangeSearchKey(m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).SearchKey) Then
                        strSearchKey = "NoSetting"
                    End If
                End If

                'Change the value about using refer licence
                If m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).ReferLicence.UseReferLicence = "Group" Then
                    ' Records that at least one selected row uses a group. The group number is
                    ' taken from the first row and cleared to "" once a later group row has a
                    ' different number.
                    groupCheck = True
                    If i = 0 Then
                        multiReferLicence.ReferGroupNo = m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).ReferLicence.ReferGroupNo
                    ElseIf multiReferLicence.ReferGroupNo <> m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).ReferLicence.ReferGroupNo Then
                        multiReferLicence.ReferGroupNo = ""
                    End If
                ElseIf m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).ReferLicence.UseReferLicence = "Level" Then
                    ' Same idea for rows using a level: the level is taken from the first row and
                    ' cleared when a later level row differs.
                    levelCheck = True
                    If i = 0 Then
                        multiReferLicence.ReferPossibleLevel = m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).ReferLicence.ReferPossibleLevel
                    ElseIf multiReferLicence.ReferPossibleLevel <> m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intIndex).ReferLicence.ReferPossibleLevel Then
                        multiReferLicence.ReferPossibleLevel = ""
                    End If
                End If
            Next

            ' If the selection mixes group rows and level rows, the mode and both values are
            ' cleared so the dialog shows no single setting. A selection of only one kind keeps
            ' that mode.
            If levelCheck And groupCheck Then
                multiReferLicence.ReferGroupNo = ""
                multiReferLicence.ReferPossibleLevel = ""
                multiReferLicence.UseReferLicence = ""
            ElseIf groupCheck Then
                multiReferLicence.UseReferLicence = "Group"
            ElseIf levelCheck Then
                multiReferLicence.UseReferLicence = "Level"
            End If

            ' The dialog gets the merged values. A mixed WellUse is shown as an indeterminate
            ' check box with an underlying True.
            Dim frmEdit As New SpeedDial.FMultiEdit(m_ParameterInfo, m_DeviceInfo)
            frmEdit.SearchKeyValue = strSearchKey

            If strWellUse = "" Then
                frmEdit.WellUseValue = True
                frmEdit.WellUseCheckState = CheckState.Indeterminate
            Else
                frmEdit.WellUseValue = Convert.ToBoolean(strWellUse)
            End If

            frmEdit.ReferData = multiReferLicence
            ' After OK each edited field group is written separately. SetMultiData for the refer
            ' licence receives multiReferLicence, the object handed to the dialog as ReferData.
            If frmEdit.ShowDialog = Windows.Forms.DialogResult.OK Then
                If frmEdit.ChkEdit_SearchKey Then
                    SetMultiData(frmEdit.SearchKeyValue, frmEdit.WellUseValue, frmEdit.WellUseCheckState)
                End If
                If frmEdit.ChkEdit_Reffer Then
                    SetMultiData(multiReferLicence)
                End If
            End If
            frmEdit.Dispose()
            frmEdit = Nothing

        Finally
            multiReferLicence = Nothing
        End Try
        ' Focus and the tree refresh run whether the dialog was accepted or cancelled.
        lstDial.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
    ''' <summary>
    ''' Returns the entry at the same index in DeviceDataB02. EditFlag decisions compare against it,
    ''' and its EditFlag is the starting flag they fall back to.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CAbbr
        Return m_DeviceInfo.DeviceDataB02.Address.AbbrCollection.Item(intIndex)
    End Function
    ''' <summary>
    ''' Set data to CAbbr class by multiedit
    ''' </summary>
    ''' <param name="strSearchKey">SearchKey Value</param>
    ''' <param name="bolWellUse">WellUse Value</param>
    ''' <param name="enmWellUseState"></param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub SetMultiData(ByVal strSearchKey As String,
                             ByVal bolWellUse As Boolean,
                             ByVal enmWellUseState As CheckState)
        ' Writes the merged multiple-edit values to every selected row, then sets each row's
        ' EditFlag and refreshes its list row.
        Dim i As Integer
        Dim intIndex As Integer
        Dim enmEditFlag As CEnumDefine.EEditFlag
        For i = 0 To (lstDial.SelectedItems.Count - 1)
            intIndex = GetObjectIndex(lstDial.SelectedItems(i))
            ' An indeterminate check box means the rows disagreed and the user left them that way,
            ' so WellUse stays as it is on each row.
            If (enmWellUseState <> CheckState.Indeterminate) Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).WellUse = Convert.ToString(bolWellUse)
            End If
            ' Both "" and "NoSetting" mean leave the search key unchanged, so only a real key is
            ' written.
            If Not (strSearchKey.Equals("")) AndAlso (strSearchKey <> "NoSetting") Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).SearchKey = strSearchKey
            End If
            ' If the row now equals its DeviceDataB02 entry, its flag goes back to that entry's
            ' flag, which undoes an earlier Updated mark. If it differs, NoChanged becomes Updated
            ' and Empty becomes Added. Any other starting flag, such as Added, is left as the row
            ' already has it.
            enmEditFlag = GetOriginalInfo(intIndex).EditFlag
            If m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).Equals(GetOriginalInfo(intIndex)) Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).EditFlag = enmEditFlag
            Else
                Select Case enmEditFlag
                    Case CEnumDefine.EEditFlag.EF_NoChanged
                        m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.EF_Updated
                    Case CEnumDefine.EEditFlag.EF_Empty
                        m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.EF_Added
                End Select
            End If
            ' Each row is refreshed right after its own change, and the counts are refreshed once
            ' after the loop.
            DispListViewItem(lstDial.SelectedItems(i))
        Next
        GetDataCount()
    End Sub
    ''' <summary>
    ''' Set data to CAbbr class by multiedit
    ''' </summary>
    ''' <param name="referData"></param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub SetMultiData(ByVal referData As CReferLicence)
        Dim i As Integer
        Dim intIndex As Integer
        Dim enmEditFlag As CEnumDefine.EEditFlag
        For i = 0 To (lstDial.SelectedItems.Count - 1)
            intIndex = GetObjectIndex(lstDial.SelectedItems(i))
            ' The mode is always written, even "" from a mixed selection. Only a "Group" mode
            ' writes the group number; every other mode, including "", writes the level.
            m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).ReferLicence.UseReferLicence = referData.UseReferLicence
            If referData.UseReferLicence = "Group" Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).ReferLicence.ReferGroupNo = referData.ReferGroupNo
            Else
                m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).ReferLicence.ReferPossibleLevel = referData.ReferPossibleLevel
            End If


            ' Same EditFlag rule as the other overload: back to the DeviceDataB02 flag when equal,
            ' otherwise NoChanged becomes Updated and Empty becomes Added.
            enmEditFlag = GetOriginalInfo(intIndex).EditFlag

            If m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).Equals(GetOriginalInfo(intIndex)) Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).EditFlag = enmEditFlag
            Else
                Select Case enmEditFlag
                    Case CEnumDefine.EEditFlag.EF_NoChanged
                        m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.EF_Updated
                    Case CEnumDefine.EEditFlag.EF_Empty
                        m_DeviceInfo.DeviceData.Address.AbbrCollection(intIndex).EditFlag = CEnumDefine.EEditFlag.EF_Added
                End Select
            End If
            DispListViewItem(lstDial.SelectedItems(i))
        Next
        GetDataCount()
    End Sub

    ''' <summary>
    ''' Edits one selected entry on a copy, so the stored entry changes only when the user accepts.
    ''' An unused slot first goes through the send mode selection dialog, and cancelling that dialog
    ''' ends the edit with nothing changed.
    ''' </summary>
    Private Sub SingleEdit()
        Dim objAbbr As CAbbr
        Dim intIndex As Integer = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
        intObjectIndex = intIndex
        ' Stores the slot index from the Tag and edits a Copy, so cancelling either dialog leaves
        ' the collection untouched.
        objAbbr = GetAbbr.Copy
        Dim isExist As Boolean = objAbbr.IsExist
        If Not isExist Then     '----- Not used yet 
            Dim frmSelectMode As New SpeedDial.FSelectMode(m_ParameterInfo, m_DeviceInfo, False)
            Try
                frmSelectMode.EditAbbr = objAbbr

                If frmSelectMode.ShowDialog = Windows.Forms.DialogResult.OK Then
                    objAbbr = frmSelectMode.EditAbbr
                    ' Accepting the mode selection turns the empty slot into an entry to edit, so
                    ' the single editor opens next.
                    isExist = True
                End If
            Finally
                frmSelectMode.Dispose()
                frmSelectMode = Nothing
            End Try
        End If

        If isExist Then
            Dim frmSingleEdit As New SpeedDial.FSingleEdit(m_ParameterInfo, m_DeviceInfo, False)
            Try
                frmSingleEdit.EditAbbr = objAbbr
                ' The editor also gets a copy of the DeviceDataB02 entry as its original.
                frmSingleEdit.OriginalAbbr = GetOriginalInfo(intIndex).Copy
                If frmSingleEdit.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim enmEditFlag As CEnumDefine.EEditFlag
                    enmEditFlag = GetOriginalInfo(intIndex).EditFlag
                    Dim objFormerAbbr As CAbbr = GetOriginalInfo(intIndex).Copy
                    ' When the refer licence mode is unchanged, the field the mode does not use is
                    ' reset to the original value. Then a leftover value in the unused field
                    ' cannot make Equals report a change.
                    If frmSingleEdit.EditAbbr.ReferLicence.UseReferLicence.Equals(objFormerAbbr.ReferLicence.UseReferLicence) Then
                        If frmSingleEdit.EditAbbr.ReferLicence.UseReferLicence = "Group" Then
                            frmSingleEdit.EditAbbr.ReferLicence.ReferPossibleLevel = objFormerAbbr.ReferLicence.ReferPossibleLevel
                        ElseIf frmSingleEdit.EditAbbr.ReferLicence.UseReferLicence = "Level" Then
                            frmSingleEdit.EditAbbr.ReferLicence.ReferGroupNo = objFormerAbbr.ReferLicence.ReferGroupNo
                        End If
                    End If
                    ' Same EditFlag rule as multiple edit: back to the original flag when nothing
                    ' really changed, otherwise NoChanged becomes Updated and Empty becomes Added.
                    If frmSingleEdit.EditAbbr.Equals(GetOriginalInfo(intIndex)) Then
                        frmSingleEdit.EditAbbr.EditFlag = enmEditFlag
                    Else
                        Select Case enmEditFlag
                            Case CEnumDefine.EEditFlag.EF_NoChanged
                                frmSingleEdit.EditAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Updated
                            Case CEnumDefine.EEditFlag.EF_Empty
                                frmSingleEdit.EditAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Added
                        End Select
                    End If

                    ' GetAbbr writes at whatever intObjectIndex holds, so it is set to this row's
                    ' slot right before the edited entry replaces it.
                    intObjectIndex = intIndex
                    GetAbbr = frmSingleEdit.EditAbbr
                    Call GetDataCount()
                    DispListViewItem(lstDial.SelectedItems(0))
                End If
                ' Buttons, focus and the tree refresh also run when the editor is cancelled, but
                ' only if the editor was opened.
                SetButtonsEnabled()
                lstDial.Focus()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Finally
                frmSingleEdit.Dispose()
                frmSingleEdit = Nothing
            End Try
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Set Button Status
    ''' </summary>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Public Sub SetButtonsEnabled()
        ' Recomputes every edit action from the current selection and counts. Each action is set
        ' on three controls together: the toolbar button, the context menu item and the device
        ' view's menu item.
        Try
            ' The list's mouse, key and double-click handlers are detached while the states are
            ' worked out, and Finally attaches them again. This keeps one attachment of each,
            ' since these handlers call this method themselves.
            SetlstDialHandlerEnable(False)
            Dim objDataEmptyAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
            Dim objDataEmptyUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal

            Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
            Dim bolAllEdit As Boolean = False 'For Group and Programkey button
            Dim bolEnableEdit As Boolean = False 'For Single Edit
            Select Case lstDial.SelectedItems.Count
                ' With nothing selected every selection-based action is off. Find is decided later
                ' from myEntryCount.
                Case 0
                    'No edit button
                    SetEnabledEditButton(False)
                    'Delete
                    SetEnabledDeleteButton(False)
                    'No use Copy button
                    SetEnabledCopyButton(False)
                    'No use Paste button
                    SetEnabledPasteButton(False)
                    btnChangeNo_AcsD.Enabled = False
                Case 1
                    ' One row: Edit needs the row not Deleted and its send mode in the editable
                    ' list. Delete and Copy need an entry. Paste needs an empty, non-deleted slot
                    ' and clipboard data that fits below it.
                    intObjectIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
                    Dim currentAbbr As CAbbr = GetAbbr
                    ' Get status message of EditFlag & setting button
                    Call GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdit, bolEnableEdit)
                    'Edit
                    If (currentAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Deleted) Then
                        SetEnabledEditButton(False)
                    Else
                        SetEnabledEditButton(bolEnableEdit)
                    End If
                    'Delete
                    If currentAbbr.IsExist Then
                        ' Copy also depends on bolAllEdit, which for one row means the row has an
                        ' entry.
                        SetEnabledDeleteButton(True)
                        'Copy
                        SetEnabledCopyButton(bolAllEdit)
                        'Paste
                        SetEnabledPasteButton(False)
                    Else
                        SetEnabledDeleteButton(False)
                        'Copy
                        SetEnabledCopyButton(False)
                        'Paste
                        If currentAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Deleted Then
                            SetEnabledPasteButton(False)
                        Else
                            ' Paste is allowed only when the clipboard holds entries and at least
                            ' that many empty slots lie from this row to the end of the list.
                            SetEnabledPasteButton(IsExistCopyData(objDataEmptyUnder))
                        End If
                    End If
                    ' Number change is offered only for entries whose flag is Updated or
                    ' NoChanged.
                    If (currentAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Updated Or currentAbbr.EditFlag = CEnumDefine.EEditFlag.EF_NoChanged) Then
                        btnChangeNo_AcsD.Enabled = True
                    Else
                        btnChangeNo_AcsD.Enabled = False
                    End If
                ' Several rows: Edit needs every row to have an entry and an editable send mode.
                ' Delete needs at least one row with an entry. Paste and number change are off.
                Case Else
                    ' Get status message of EditFlag & setting button
                    Call GetSelectedRowStatus(objDataEmptyAll, objDataEmptyUnder, objDataExist, bolAllEdit, bolEnableEdit)
                    'Edit
                    SetEnabledEditButton(bolAllEdit And bolEnableEdit)
                    'Delete
                    SetEnabledDeleteButton(IsExistRegistedData(objDataExist))
                    'Copy
                    SetEnabledCopyButton(bolAllEdit)
                    'No use Paste button
                    SetEnabledPasteButton(False)
                    btnChangeNo_AcsD.Enabled = False
            End Select
            ' Find has nothing to search when no slot holds an entry.
            If (myEntryCount = 0) Then
                'Find
                SetEnabledFindButton(False)
            Else
                SetEnabledFindButton(True)
            End If

            ' Number change is also turned off when myEntryCount reaches exactly 1000 under the
            ' FullAddress mode, or exactly 500 under any other mode.
            If CAuthSetting.EAuthModeSimple_ZusBK.FullAddress.Equals(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK) Then
                If (myEntryCount = 1000) Then
                    btnChangeNo_AcsD.Enabled = False
                End If
            Else
                If (myEntryCount = 500) Then
                    btnChangeNo_AcsD.Enabled = False
                End If
            End If
        Catch ex As Exception
            ' On any exception the states already set stay as they are; Finally still attaches the
            ' handlers again.
            Return
        Finally
            SetlstDialHandlerEnable(True)
        End Try
    End Sub
    ''' <summary>
    ''' Returns through ByRef arguments: whether the selected entries outnumber the empty slots,
    ''' whether the clipboard fits in the empty slots below the first selected row, whether any
    ''' selected row has an entry, whether all rows have entries, and whether every row's send mode
    ''' is editable. Callers must have at least one row selected, because the lower loop reads
    ''' SelectedIndices(0).
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, _
                                     ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, _
                                     ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                     ByRef bolAllEdited As Boolean, _
                                     ByRef bolEnableEdit As Boolean)
        Dim i As Integer
        ' Variables
        Dim intEditedRows As Integer = 0
        Dim intExistRows As Integer = 0
        Dim intClipBoardCountAbbr As Integer = 0
        Dim intEnableRows As Integer = 0
        ' Despite its name, this list holds the send modes that allow editing; a row counts as
        ' editable when its send mode string is in it.
        Dim lstErrors As ArrayList = New ArrayList()
        ' Available sendmode
        lstErrors.Add("Email")
        lstErrors.Add("Ftp")
        lstErrors.Add("Smb")
        lstErrors.Add("Box")
        lstErrors.Add("None")
        ' Check Fax optional
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True Then
            ' Fax modes are added only when the device supports fax. IPAddressFax and SipFax
            ' depend further on the network fax type, and SipFax also on the adapter support flag.
            lstErrors.Add("Fax")
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                lstErrors.Add("IPAddressFax")
            End If

            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = True AndAlso _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "SipFax" Then
                lstErrors.Add("SipFax")
            End If
        Else
            ' Without fax support, Fax is still allowed when the prefix and suffix connection is
            ' present and the HDD option is installed.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix _
                AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                lstErrors.Add("Fax")
            End If
        End If
        ' Check Ifax optional
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax = True Then
            lstErrors.Add("Ifax")
        End If
        ' These two modes are always allowed, whatever the device supports.
        lstErrors.Add("WebDav")
        lstErrors.Add("IPFaxT38")
        ' Get edited items count
        For Each dgvr As ListViewItem In lstDial.SelectedItems
            ' Moves the shared cursor for each selected row, so after this loop intObjectIndex is
            ' left on the last row checked.
            intObjectIndex = Convert.ToInt32(dgvr.Tag)
            Dim abbr As CAbbr = GetAbbr
            If abbr.IsEntry Then
                intEditedRows += 1
            End If
            If abbr.IsExist Then
                intExistRows += 1
            End If
            ' Check send mode type
            If lstErrors.Contains(abbr.SendConfiguration.AddressInfo.SendMode) Then
                intEnableRows += 1
            End If
        Next
        ' Get selected row status
        If intExistRows > myEmptyCount Then
            ' LimitOver when more selected rows hold entries than there are empty slots in the
            ' collection.
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If
        ' Get data exist status
        If intExistRows = 0 Then
            ' NoEntryData when no selected row holds an entry; IsExistRegistedData turns this into
            ' the multi-row Delete state.
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If
        ' Get edit state
        If intEditedRows = lstDial.SelectedItems.Count Then
            ' True only when every selected row has an entry; zero such rows out of two gives
            ' False.
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        ' Get the empty items count under focused item
        For i = lstDial.SelectedIndices.Item(0) To lstDial.Items.Count - 1
            intObjectIndex = GetObjectIndex(lstDial.Items(i))
            If Not GetAbbr.IsExist Then
                intClipBoardCountAbbr += 1
            End If
        Next

        If m_ParameterInfo.FDeviceView.ClipBoardCountAbbr > intClipBoardCountAbbr Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If
        ' Check enable edit button
        If intEnableRows = lstDial.SelectedItems.Count Then
            ' Edit is allowed only when all selected rows have editable send modes; one row
            ' outside the list turns it off.
            bolEnableEdit = True
        Else
            bolEnableEdit = False
        End If
    End Sub
    ''' <summary>
    ''' True only for ExistEntryData.
    ''' </summary>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        If objDataExist <> CParameterInfo.DataExistStatus.ExistEntryData Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' True only for the Normal status.
    ''' </summary>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' True only when the clipboard holds at least one entry and the empty-slot status is Normal.
    ''' </summary>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If m_ParameterInfo.FDeviceView.ClipBoardCountAbbr = 0 Then
            Return False
        End If
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Keeps the button, context menu item and device view menu item in the same state, so none of
    ''' the three can start an edit the others block. The delete, copy, paste and find setters below
    ''' do the same for their actions.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled

        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled

        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        btnCopy_Acs.Enabled = bEnabled
        ctmCopy.Enabled = bEnabled

        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        btnPaste_Acs.Enabled = bEnabled
        ctmPaste.Enabled = bEnabled

        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub
    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
        'Find button
        btnFind_AcsD.Enabled = bEnabled

        ctmSearch.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
    End Sub

#Region "削除押下"
    ''' <summary>
    ''' Remove CAbbr Data
    ''' </summary>
    ''' <param name="sender">Button</param>
    ''' <param name="e">Click Event</param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Deletes every selected entry after confirmation. It first looks for links from TSI
        ' lists, fax forwarding, group entries and program keys, and asks a second time when any
        ' reported link is found. The links and the entries are then cleared together.
        Dim blnData As Boolean = False    'Use for Grouop AbbrDelete message
        Dim blnPrg As Boolean = False 'Use for Program Delete Message
        Dim blnFwd As Boolean = False
        Dim blnCheck As Boolean = False

        ' Nothing is checked or changed unless the first confirmation is answered Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            Dim objCurrentAbbr As CAbbr

            ' The second confirmation starts with this heading, and one line is appended for each
            ' kind of link found.
            Dim strDeleteTsiErrorMsg As String = CResource.GetResource("Message_LinkedAbbr", "", "") & Environment.NewLine

            Dim flgTsiAbbr As Boolean = False

            Dim bolTsiEntry As Boolean = False

            ' *****************************
            ' TSI
            ' *****************************
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") Then
                ' Tsi mode : Mode2
                For Each dgvr As ListViewItem In lstDial.SelectedItems
                    ' When the first TSI setting is enabled ("TRUE" in any case), a selected entry
                    ' is linked if a TSI row names its number, or its box ID for box rows. The
                    ' outer loop stops at the first linked entry, and the link goes into the
                    ' message.
                    intObjectIndex = Convert.ToInt32(dgvr.Tag)
                    objCurrentAbbr = GetAbbr
                    For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationAbbr AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(objCurrentAbbr.AbbrNo) Then

                            bolTsiEntry = True
                            strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If

                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationBox AndAlso _
                           m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo.Equals(objCurrentAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then

                            bolTsiEntry = True
                            strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If
                    Next

                    If bolTsiEntry Then
                        Exit For
                    End If
                Next
            Else
                ' Tsi mode : Mode1
                For Each dgvr As ListViewItem In lstDial.SelectedItems
                    ' When that setting is off, links are still looked for, but they only set
                    ' flgTsiAbbr. No message line is added and no second confirmation is asked for
                    ' them, yet the links are still cleared later.
                    intObjectIndex = Convert.ToInt32(dgvr.Tag)
                    objCurrentAbbr = GetAbbr
                    For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationAbbr AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(objCurrentAbbr.AbbrNo) Then

                            flgTsiAbbr = True
                            Exit For
                        End If

                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).IsDestinationBox AndAlso _
                           m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo.Equals(objCurrentAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then

                            flgTsiAbbr = True
                            Exit For
                        End If
                    Next

                    If flgTsiAbbr Then
                        Exit For
                    End If
                Next
            End If

            ' *****************************
            ' TSI2
            ' *****************************
            If Not bolTsiEntry AndAlso Not flgTsiAbbr AndAlso _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON") Then
                ' Tsi2 mode : Mode2
                For Each dgvr As ListViewItem In lstDial.SelectedItems
                    ' The second TSI list is checked the same way when it is enabled ("ON") and
                    ' nothing was found above. Otherwise the silent loop below runs, which can set
                    ' flgTsiAbbr.
                    intObjectIndex = Convert.ToInt32(dgvr.Tag)
                    objCurrentAbbr = GetAbbr

                    For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationAbbr AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(objCurrentAbbr.AbbrNo) Then

                            bolTsiEntry = True
                            strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If

                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationBox AndAlso _
                           m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo.Equals(objCurrentAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then

                            bolTsiEntry = True
                            strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                            Exit For
                        End If
                    Next

                    If bolTsiEntry Then
                        Exit For
                    End If
                Next
            Else
                ' Tsi mode : Mode1
                For Each dgvr As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(dgvr.Tag)
                    objCurrentAbbr = GetAbbr
                    For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationAbbr AndAlso _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).AbbrNo.Equals(objCurrentAbbr.AbbrNo) Then

                            flgTsiAbbr = True
                            Exit For
                        End If

                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).IsDestinationBox AndAlso _
                           m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(i).BoxNo.Equals(objCurrentAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then

                            flgTsiAbbr = True
                            Exit For
                        End If
                    Next

                    If flgTsiAbbr Then
                        Exit For
                    End If
                Next
            End If

            ' Entry numbers are collected as integers so the forwarding check and RemoveAbbrData
            ' can match them.
            Dim deleteAbbrList As ArrayList = New ArrayList()
            For Each dgvr As ListViewItem In lstDial.SelectedItems
                intObjectIndex = Convert.ToInt32(dgvr.Tag)
                deleteAbbrList.Add(Convert.ToInt32(GetAbbr.AbbrNo))
            Next

            ' *****************************
            ' Confirm Deletion of Fax Forward Destination Abbr
            ' *****************************
            If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition Is Nothing AndAlso _
               Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("") AndAlso _
               Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("None") AndAlso _
               m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Kind.Equals("Abbr") AndAlso _
               IsNumeric(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo) Then

                ' Forwarding counts as a link only when a condition is set, the kind is "Abbr",
                ' the target is numeric and the target is among the entries being deleted.
                Dim targetNo As Integer = Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo)
                If deleteAbbrList.Contains(targetNo) Then
                    blnFwd = True
                    strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("LinkAbbrForwarding", "", "")
                End If
            End If

            ' Group and program key links are looked for across the selection. Each flag stays
            ' True once set, and the loop stops once both are True.
            blnCheck = False

            For Each dgvr As ListViewItem In lstDial.SelectedItems
                intObjectIndex = Convert.ToInt32(dgvr.Tag)
                objCurrentAbbr = GetAbbr

                If Not blnData Then
                    'Group And ProgramKey
                    blnData = Utility.CGroupAbbr.IsFoundLinkAbbrData(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, objCurrentAbbr.AbbrNo)
                End If
                If Not blnPrg Then
                    blnPrg = Utility.CProgramKey.IsFoundLinkAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, objCurrentAbbr.AbbrNo, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
                End If
                If blnData Or blnPrg Then
                    blnCheck = True
                    If blnData And blnPrg Then  'RAR 79344
                        Exit For
                    End If
                End If
            Next

            If blnData Then
                strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("SendMode_GroupAbbr", "", "")
            End If
            If blnPrg Then
                strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
            End If

            ' Only links reported in the message lead to the second question; answering No ends
            ' the delete before anything changes.
            If blnCheck Or blnFwd Or bolTsiEntry Then
                ' Show delete TSI message
                strDeleteTsiErrorMsg = strDeleteTsiErrorMsg & Environment.NewLine & CResource.GetResource("Message_DoDeleteGroup", "", "")
                If myMessageBox.ShowYesNoMsgNatural(strDeleteTsiErrorMsg) = Windows.Forms.DialogResult.No Then
                    Return
                End If
            End If

            Try
                Me.Cursor = Cursors.WaitCursor
                lstDial.BeginUpdate()


                ' Clears the group references to all deleted numbers at once, passing the program
                ' key collection and TSI settings along.
                Utility.CGroupAbbr.RemoveAbbrData(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, deleteAbbrList, m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi)

                Dim objAbbr As CAbbr

                For Each dgvr As ListViewItem In lstDial.SelectedItems
                    intObjectIndex = Convert.ToInt32(dgvr.Tag)
                    objAbbr = GetAbbr

                    '------------------------------------
                    '   Change object status
                    '------------------------------------
                    Select Case objAbbr.EditFlag
                        ' An entry with a device-side state (Updated, NoChanged) becomes Deleted.
                        ' Added, Incomplete and Imported entries become Empty. Empty and Deleted
                        ' stay as they are.
                        Case CEnumDefine.EEditFlag.EF_Updated, CEnumDefine.EEditFlag.EF_NoChanged
                            objAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Deleted
                        Case CEnumDefine.EEditFlag.EF_Added
                            objAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Empty
                        Case CEnumDefine.EEditFlag.EF_Incomplete, CEnumDefine.EEditFlag.EF_Imported
                            objAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Empty
                    End Select
                    ' Resets the entry's fields to defaults after its flag is set.
                    objAbbr.SetDefault(False)

                    ' Also remove the programkey!
                    Utility.CProgramKey.RemoveAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, objAbbr.AbbrNo)

                    ' Forwarding is cleared only for the entry whose number equals TargetNo as
                    ' text: the target is emptied and the condition set to "None".
                    If blnFwd AndAlso objAbbr.AbbrNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = ""
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition = "None"
                    End If

                    ' TSI rows are cleared for every deleted entry once any TSI link was found,
                    ' whether or not it was reported.
                    If bolTsiEntry Or flgTsiAbbr Then
                        RemoveTsiAbbr(objAbbr.AbbrNo)
                    End If

                    DispListViewItem(dgvr)
                Next
                lstDial.EndUpdate()
                GetDataCount()
                SetButtonsEnabled()
                lstDial.Focus()

                ' Other views of the speed-dial list are refreshed before the tree.
                m_ParameterInfo.UpdateListViewByDeleteSpeedDial()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Catch ex As Exception
                ' An exception ends the delete where it happened; Finally still restores the
                ' cursor.
                Return
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "コピー押下"
    ''' <summary>
    ''' Copy CAbbr Information to ClipBoard
    ''' </summary>
    ''' <param name="sender">Button</param>
    ''' <param name="e">Click Event</param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Collects copies of the selected rows that hold entries into a new collection and hands
        ' it to the device view's clipboard. Empty rows are skipped, so the clipboard can hold
        ' fewer entries than rows selected.
        Dim objCurrentAbbr As CAbbr
        Dim lstAbbr As New CAbbrCollection

        For Each dgvr As ListViewItem In lstDial.SelectedItems

            '-----Get abbrNo value from referItemNo
            intObjectIndex = Convert.ToInt32(dgvr.Tag)
            objCurrentAbbr = GetAbbr

            If objCurrentAbbr.IsEntry() Then
                'When Group Level is used, will save the copy data with Possible level of Group data
                If (objCurrentAbbr.ReferLicence.UseReferLicence = "Group") Then

                    ' For a group entry, the level is taken from the group list at position group
                    ' number - 1, so group "3" reads element 2 and the copied entry carries the
                    ' group's level.
                    objCurrentAbbr.ReferLicence.ReferPossibleLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList(Convert.ToInt32(objCurrentAbbr.ReferLicence.ReferGroupNo) - 1).ReferPossibleLevel
                End If
                lstAbbr.Add(objCurrentAbbr.Copy)

            End If
        Next
        m_ParameterInfo.FDeviceView.ClipBoardCopyAbbr(lstAbbr)
    End Sub
#End Region

#Region "貼り付け押下"
    ''' <summary>
    ''' Paste CAbbr Information from ClipBoard
    ''' </summary>
    ''' <param name="sender">Button</param>
    ''' <param name="e">Click Event</param>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' GetPasteEnableData keeps the clipboard entries that can be pasted into this device. If
        ' some were dropped the user is asked whether to go on, and an empty result ends the
        ' paste.
        Dim objCopiedAbbr As CAbbrCollection = Utility.CAbbr.GetPasteEnableData(m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo, m_ParameterInfo.FDeviceView.ClipBoardPasteAbbr, m_DeviceInfo, m_DeviceManagementInfo, m_ParameterInfo)
        If objCopiedAbbr.Count <> m_ParameterInfo.FDeviceView.ClipBoardCountAbbr AndAlso myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = DialogResult.No Then
            Return
        End If
        If objCopiedAbbr.Count = 0 Then
            Return
        End If
        ' The paste starts at the first selected row. Each entry fills the next empty, non-deleted
        ' row from there down; when no such row is left, the remaining entries are not pasted.
        Dim intTargetItem As Integer = lstDial.SelectedIndices(0)
        Dim intTargetObject As Integer
        Dim intTargetListViewRowIndex As Integer
        Dim strOldAbbrNo As String
        Dim strMessage As String = ""
        m_ParameterInfo.FDeviceView.ClipBoardDeviceType()

        For intSourceObject As Integer = 0 To objCopiedAbbr.Count - 1
            ' For example, start at row 4 with rows 4 and 6 empty and row 5 used: entry 1 goes to
            ' row 4, entry 2 to row 6, and a third entry finds no row, which ends the loop.
            intTargetListViewRowIndex = SearchPasteItemByList(intTargetItem)
            If intTargetListViewRowIndex < 0 Then
                Exit For
            End If
            intTargetObject = GetObjectIndex(lstDial.Items(intTargetListViewRowIndex))
            ' The pasted copy takes over the slot but keeps the slot's own number, also used as
            ' its S/MIME address number, and is marked Added.
            strOldAbbrNo = m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).AbbrNo
            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject) = objCopiedAbbr.Item(intSourceObject).Copy
            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).EditFlag = CEnumDefine.EEditFlag.EF_Added
            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).AbbrNo = strOldAbbrNo
            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = strOldAbbrNo
            ' With certificate data present, SmimeData is marked "Exist".
            If Not (m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).SendConfiguration.AddressInfo.SmimeSetting.CertData Is Nothing) AndAlso m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).SendConfiguration.AddressInfo.SmimeSetting.CertData.Length <> 0 Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).SendConfiguration.AddressInfo.SmimeData = "Exist"
            End If

            If MyBase.m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).WhatIsMySendMode = CEnumDefine.SendModeType.Fax Then

                m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).FaxConfiguration.FaxCommonMode.CommLine.CommLine = objCopiedAbbr.Item(intSourceObject).FaxConfiguration.FaxCommonMode.CommLine.CommLine
                Select Case m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).FaxConfiguration.FaxCommonMode.CommLine.CommLine
                    Case "Line2"
                        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd OrElse _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting = "ReceiveOnly" Then
                            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    Case "Line3"
                        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd OrElse _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting = "ReceiveOnly" Then
                            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                    Case "Line4"
                        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th OrElse _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting = "ReceiveOnly" Then
                            m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None"
                        End If
                End Select
            End If

            ' Validation receives a reference date: the device's communication date from
            ' DeviceDataB02 when its year is set, otherwise the current local time.
            Dim FixReportTime As String = ""
            If (m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year Is Nothing) OrElse m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
                FixReportTime = DateTime.Now.ToString
            Else
                FixReportTime = New DateTime(Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)).ToString
            End If
            ' An entry that fails validation stays pasted but is marked Incomplete.
            If Not Utility.CAbbr.Validator(m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject), strMessage, "", FixReportTime, m_ParameterInfo.IsSupportPrefixSuffix(m_DeviceInfo)) Then
                m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intTargetObject).EditFlag = CEnumDefine.EEditFlag.EF_Incomplete
            End If
            DispListViewItem(lstDial.Items(intTargetListViewRowIndex))
            ' The next search starts below the row just filled.
            intTargetItem = intTargetListViewRowIndex + 1
        Next
        GetDataCount()
        SetButtonsEnabled()
        lstDial.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
#End Region
    ''' <summary>
    ''' Returns the list row index of the first empty, non-deleted slot at or after the given row,
    ''' or -1 when the start is past the end or none is found. Deleted slots are passed over even
    ''' though they hold no entry.
    ''' </summary>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        Dim intRetItemIndex As Integer = -1
        Dim intItemIndex As Integer
        If intFirstListIndex <= (lstDial.Items.Count - 1) Then
            For intItemIndex = intFirstListIndex To lstDial.Items.Count - 1
                intObjectIndex = (GetObjectIndex(lstDial.Items(intItemIndex)))

                ' Moves the shared cursor on every row it checks.
                If (Not GetAbbr.IsExist) And (GetAbbr.EditFlag <> CEnumDefine.EEditFlag.EF_Deleted) Then
                    intRetItemIndex = intItemIndex
                    Exit For
                End If
            Next
        End If
        Return intRetItemIndex
    End Function

#End Region
#End Region

#End Region
#Region "コンテキストメニュー"
#Region "利用可能状態の制御"
#End Region
#End Region

#End Region
    ''' <summary>
    ''' Adds or removes the same three list handlers that myInit attaches. Calls must pair removal
    ''' with adding, or a handler would run twice or not at all.
    ''' </summary>
    Private Sub SetlstDialHandlerEnable(ByVal enable As Boolean)
        If enable Then
            AddHandler lstDial.MouseUp, AddressOf lstDial_MouseUp
            AddHandler lstDial.KeyUp, AddressOf lstDial_KeyUp
            AddHandler lstDial.DoubleClick, AddressOf lstDial_DoubleClick
        Else
            RemoveHandler lstDial.MouseUp, AddressOf lstDial_MouseUp
            RemoveHandler lstDial.KeyUp, AddressOf lstDial_KeyUp
            RemoveHandler lstDial.DoubleClick, AddressOf lstDial_DoubleClick
        End If
    End Sub
    ''' <summary>
    ''' Any click or key in the list may change the selection, so the button states are recomputed.
    ''' </summary>
    Private Sub lstDial_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        SetButtonsEnabled()
    End Sub
    Private Sub lstDial_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        SetButtonsEnabled()
    End Sub
    ''' <summary>
    ''' Double-click runs the Edit button, which opens the single or multiple editor through the
    ''' same path, then recomputes the states.
    ''' </summary>
    Private Sub lstDial_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Utility.CAbbr.DataCount is given myEntryCount and myEmptyCount to fill from the whole
    ''' collection, filtered or not. The third count it fills is not kept.
    ''' </summary>
    Private Sub GetDataCount()
        Dim intCreateEditCount As Integer = 0
        Utility.CAbbr.DataCount(m_DeviceInfo.DeviceData.Address.AbbrCollection, myEntryCount, myEmptyCount, intCreateEditCount)
        DispEntryCount(myEntryCount)
    End Sub
    ''' <summary>
    ''' Shows the entries against the collection size, for example "120 / 1000" followed by the
    ''' saved label suffix.
    ''' </summary>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer)
        lblDialItemCount.Text = intEntryCount.ToString + mySpltUnit + Convert.ToString(m_DeviceInfo.DeviceData.Address.AbbrCollection.Count) + myItemUnit
    End Sub
#Region "コンテキストメニュー"
    ''' <summary>
    ''' Each context menu item runs its toolbar button through PerformClick, so menu and button
    ''' share one handler.
    ''' </summary>
    Private Sub ctmCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnCopy_Acs.PerformClick()
    End Sub
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub
    Private Sub ctmPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnPaste_Acs.PerformClick()
    End Sub
    Private Sub ctmSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnFind_AcsD.PerformClick()
    End Sub
#End Region
    ''' <summary>
    ''' ItemCheck fires before the item's check state changes, so the filter records the new state
    ''' from the event arguments before the list is rebuilt.
    ''' </summary>
    Private Sub clbSendModeFilter_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        myFilter.SetFilterItem(e)
        DispListView()
    End Sub
    ''' <summary>
    ''' Returns the count from the last GetDataCount, not a fresh count.
    ''' </summary>
    Public Function GetAllEmptyCount() As Integer
        Return myEmptyCount
    End Function
    ''' <summary>
    ''' With no selection returns the cached empty count. Otherwise counts slots without an entry in
    ''' the collection from the first selected row's list position to the end.
    ''' </summary>
    Public Function GetLaterEmptyCount() As Integer
        Dim intIndex As Integer
        ' This local shadows the field, so the shared GetAbbr cursor is left untouched.
        Dim intObjectIndex As Integer
        Dim intEmptyRow As Integer

        If lstDial.SelectedItems.Count = 0 Then
            Return myEmptyCount
        Else
            intIndex = lstDial.SelectedIndices(0)
            intEmptyRow = 0
            For intRow As Integer = intIndex To m_DeviceInfo.DeviceData.Address.AbbrCollection.Count - 1
                intObjectIndex = intRow
                If Not m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intObjectIndex).IsEntry Then
                    intEmptyRow += 1
                End If
            Next

            Return intEmptyRow
        End If
    End Function
    ''' <summary>
    ''' Returns 0 when nothing is selected, while GetFocusRow returns -1 for the same case.
    ''' </summary>
    Public Function GetSelectRow() As Integer
        If lstDial.SelectedItems.Count = 0 Then
            Return 0
        Else
            Return lstDial.SelectedIndices(0)
        End If
    End Function
    Public Function GetFocusRow() As Integer
        If lstDial.SelectedItems.Count = 0 Then
            Return -1
        Else
            Return lstDial.SelectedIndices(0)
        End If
    End Function
    ''' <summary>
    ''' Selects the row at the given list index; an index outside the list throws from the ListView
    ''' collection.
    ''' </summary>
    Public Sub SetFocusRow(ByVal intTargetRow As Integer)
        lstDial.Items(intTargetRow).Selected = True
    End Sub
    ''' <summary>
    ''' Delete specified Abbr information as TSI destination
    ''' </summary>
    ''' <param name="sTargetNo">Target Abbr No.</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Creator
    ''' </remarks>
    Private Function RemoveTsiAbbr(ByVal sTargetNo As String) As Boolean

        ' Returns True unless an exception occurs while walking either TSI list.
        RemoveTsiAbbr = True

        Try
            ' Only rows whose destination is "Abbr" and whose number matches are reset:
            ' destination "None", the three numbers "1", and empty TSI info. Box-destination rows
            ' are left alone.
            For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(sTargetNo) AndAlso _
                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).TsiInfo = ""
                End If
            Next

            ' The second TSI list is reset by the same rule.
            For j As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).AbbrNo.Equals(sTargetNo) AndAlso _
                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).Destination = "None"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).AbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).BoxNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).GroupAbbrNo = "1"
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).TsiInfo = ""
                End If
            Next
        Catch
            RemoveTsiAbbr = False
        End Try

    End Function
    ''' <summary>
    ''' Moves the selected entry to a number chosen in FAbbrNoChange. The old slot is emptied or
    ''' marked Deleted, the target slot receives a copy marked Added with its previous number, then
    ''' links are moved to the new number and both rows are refreshed.
    ''' </summary>
    Private Sub btnChangeNo_Click(ByVal sender As Object, ByVal e As EventArgs)
        intObjectIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
        ' The dialog gets the whole collection and a copy of the entry, so nothing is stored
        ' unless OK is returned.
        Dim delChangeNo As FAbbrNoChange = New FAbbrNoChange(m_DeviceInfo.DeviceData.Address.AbbrCollection, GetAbbr.Copy, m_DeviceInfo, m_ParameterInfo, "data/PSDA_1deviceAbbrSetting.html#changeNo", False)
        Dim objAbbr As CAbbr = Nothing
        Dim objNewSlot As CAbbr = Nothing
        Dim intIndex As Integer
        Dim blnLinked As Boolean = False
        Try
            If delChangeNo.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim strOldAbbrNo As String = ""
                Dim strNewAbbrNo As String = delChangeNo.ChangeNo
                intIndex = Convert.ToInt32(lstDial.SelectedItems(0).Tag)
                intObjectIndex = intIndex
                objAbbr = GetAbbr.Copy

                ' OldAbbrNo keeps the first number across repeated moves. An entry moved from 2 to
                ' 5 and then to 9 keeps "2", not "5".
                If objAbbr.OldAbbrNo.Length = 0 Then
                    strOldAbbrNo = objAbbr.AbbrNo
                Else
                    strOldAbbrNo = objAbbr.OldAbbrNo
                End If

                ' An Added entry was never on the device, so its old slot is just reset to
                ' defaults. Any other entry stays in place as Deleted.
                If GetAbbr.EditFlag <> CEnumDefine.EEditFlag.EF_Added Then
                    GetAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Deleted
                ElseIf GetAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Added Then
                    GetAbbr.SetDefault(False)
                End If
                ' The target slot index comes from the new number, for example "9" gives index 8.
                ' The target's previous entry is kept in objNewSlot so the catch can put it back.
                intObjectIndex = Convert.ToInt32(strNewAbbrNo) - 1
                objNewSlot = GetAbbr
                GetAbbr = objAbbr.Copy
                GetAbbr.AbbrNo = strNewAbbrNo
                GetAbbr.EditFlag = CEnumDefine.EEditFlag.EF_Added
                GetAbbr.OldAbbrNo = strOldAbbrNo

                ' Links are moved using the entry's current number, not OldAbbrNo, because that is
                ' the number other settings refer to now.
                chengeAbbrLink(objAbbr.AbbrNo, strNewAbbrNo, objAbbr.IsSendModeTypeBox)
                blnLinked = True

                m_ParameterInfo.UpdateListViewByDeleteSpeedDial()
                Call GetDataCount()
                DispListViewItem(lstDial.SelectedItems(0))
                ' The moved entry's row is refreshed only if it is in the filtered list.
                For Each objLvI As ListViewItem In lstDial.Items
                    If GetObjectIndex(objLvI) = Convert.ToInt32(strNewAbbrNo) - 1 Then
                        DispListViewItem(objLvI)
                        Exit For
                    End If
                Next
                SetButtonsEnabled()
                lstDial.Focus()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
            Return
        Catch ex As Exception
            ' A failure before the links follow the entry puts the entry and the number picked back
            ' as they were. The failure is shown.
            If objAbbr IsNot Nothing AndAlso Not blnLinked Then
                ' intObjectIndex still points at the target slot here, so the target's previous
                ' entry goes back there first, and then the cursor returns to the source slot to
                ' restore its entry.
                If objNewSlot IsNot Nothing Then GetAbbr = objNewSlot
                intObjectIndex = intIndex
                GetAbbr = objAbbr
            End If
            myMessageBox.ShowSystemErrorMsg(ex.Message)
            Return
        Finally
            delChangeNo.Dispose()
            delChangeNo = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Moves every reference to tgtAbbrNo onto newAbbrNo: group entries, program keys, both TSI
    ''' lists and fax forwarding. The S/MIME address number on the moved entry follows too. It
    ''' finishes with intObjectIndex on the new slot.
    ''' </summary>
    Private Sub chengeAbbrLink(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String, ByVal isBox As Boolean)
        Dim blnData As Boolean = False
        Dim blnPrg As Boolean = False
        Dim blnTsi As Boolean = False
        Dim blnFwd As Boolean = False

        ' Each kind of link is detected first and changed afterwards.
        blnData = Utility.CGroupAbbr.IsFoundLinkAbbrData(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, tgtAbbrNo)
        blnPrg = Utility.CProgramKey.IsFoundLinkAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, tgtAbbrNo, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
        ' TSI links count only for entries that are not box type. The second list is checked only
        ' when the first has no match.
        For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
            If Not isBox AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(tgtAbbrNo) Then
                blnTsi = True
                Exit For
            End If
        Next
        If Not blnTsi Then
            For j As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If Not isBox AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).AbbrNo.Equals(tgtAbbrNo) Then
                    blnTsi = True
                    Exit For
                End If
            Next
        End If

        ' *****************************
        ' Check Fax Forwarding
        ' *****************************
        If Not String.IsNullOrEmpty(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition) AndAlso _
            Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("None") Then
            ' Forwarding is linked when a condition other than "None" is set, the kind is "Abbr",
            ' and the target equals the old number as text.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Kind.Equals("Abbr") AndAlso _
               m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo.Equals(tgtAbbrNo) Then

                blnFwd = True
            End If
        End If

        If blnData Then
            changeAbbrLink_Group(tgtAbbrNo, newAbbrNo)
        End If
        If blnPrg Then
            changeAbbrLink_Program(tgtAbbrNo, newAbbrNo)
        End If
        If blnTsi Then
            changeAbbrLink_Tsi(tgtAbbrNo, newAbbrNo)
        End If
        If blnFwd AndAlso tgtAbbrNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = newAbbrNo
        End If

        ' The S/MIME address number is updated only when SmimeData is "Exist".
        intObjectIndex = Convert.ToInt32(newAbbrNo) - 1
        If (GetAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist") Then
            GetAbbr.SendConfiguration.AddressInfo.SmimeSetting.AddressNo = newAbbrNo
        End If
    End Sub
    ''' <summary>
    ''' Replaces every occurrence of the old number in each group entry's number list. Each changed
    ''' group is marked Updated, along with the program keys that point at that group.
    ''' </summary>
    Private Sub changeAbbrLink_Group(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String)
        Dim blnData As Boolean = False
        For i As Integer = 0 To m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Count - 1
            blnData = False
            If m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).IsEntry Then
                For j As Integer = 0 To m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).AbbrNoList.Count - 1
                    If m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).AbbrNoList(j) = tgtAbbrNo Then
                        m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).AbbrNoList(j) = newAbbrNo
                        blnData = True
                    End If
                Next
                If blnData Then
                    m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).EditFlag = CEnumDefine.EEditFlag.EF_Updated
                    ' Program keys sending to this group number are only marked Updated; the group
                    ' number they hold does not change.
                    If Utility.CProgramKey.IsFoundLinkGroupAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).GroupAbbrNo) Then
                        changeAbbrLink_ProgramByGroup(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(i).GroupAbbrNo)
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rewrites program keys whose send mode is "Abbr" and whose number is the old one, and marks
    ''' each changed key Updated.
    ''' </summary>
    Private Sub changeAbbrLink_Program(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String)
        Dim blnDate As Boolean = False
        For i As Integer = 0 To m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Count - 1
            blnDate = False
            If m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).IsEntry Then
                If m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).SendConfiguration.AddressInfo.SendMode = "Abbr" Then
                    If m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).SendConfiguration.AddressInfo.AbbrNo = tgtAbbrNo Then
                        m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).SendConfiguration.AddressInfo.AbbrNo = newAbbrNo
                        blnDate = True
                    End If
                End If

                If blnDate Then
                    m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).EditFlag = CEnumDefine.EEditFlag.EF_Updated
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' The argument is a group number. Program keys whose send mode is "GroupAbbr" and whose group
    ''' number matches are marked Updated, with no data changed.
    ''' </summary>
    Private Sub changeAbbrLink_ProgramByGroup(ByVal tgtAbbrNo As String)
        Dim blnDate As Boolean = False
        For i As Integer = 0 To m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Count - 1
            blnDate = False
            If m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).IsEntry Then
                If m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).SendConfiguration.AddressInfo.SendMode = "GroupAbbr" Then
                    If m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).SendConfiguration.AddressInfo.GroupAbbrNo = tgtAbbrNo Then
                        blnDate = True
                    End If
                End If
                If blnDate Then
                    m_DeviceInfo.DeviceData.Address.ProgramKeyCollection.Item(i).EditFlag = CEnumDefine.EEditFlag.EF_Updated
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Replaces the old number with the new one in TSI rows whose destination is "Abbr", in both
    ''' lists. Returns False only if an exception occurs.
    ''' </summary>
    Private Function changeAbbrLink_Tsi(ByVal tgtAbbrNo As String, ByVal newAbbrNo As String) As Boolean

        changeAbbrLink_Tsi = True

        Try
            For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo.Equals(tgtAbbrNo) AndAlso _
                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(i).AbbrNo = newAbbrNo
                End If
            Next

            For j As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).AbbrNo.Equals(tgtAbbrNo) AndAlso _
                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).Destination.Equals("Abbr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(j).AbbrNo = newAbbrNo
                End If
            Next
        Catch
            changeAbbrLink_Tsi = False
        End Try

    End Function
    ''' <summary>
    ''' Counts empty slots through Utility.CAbbr.EmptyDataCount each time it is called, rather than
    ''' returning the cached myEmptyCount.
    ''' </summary>
    Public Function GetAllEmptyCount4Imports() As Integer
        Return Utility.CAbbr.EmptyDataCount(m_DeviceInfo.DeviceData.Address.AbbrCollection)
    End Function
    ''' <summary>
    ''' With no selection returns the cached empty count. Otherwise counts slots, from the first
    ''' selected row's list position to the end of the collection, whose EditFlag value comes after
    ''' EF_NoChanged in the enumeration.
    ''' </summary>
    Public Function GetLaterEmptyCount4Imports() As Integer
        Dim intIndex As Integer
        ' This local shadows the field, so GetAbbr's cursor is left untouched.
        Dim intObjectIndex As Integer
        Dim intEmptyRow As Integer
        Dim enmEditFlag As CEnumDefine.EEditFlag

        If lstDial.SelectedItems.Count = 0 Then
            Return myEmptyCount
        Else
            intIndex = lstDial.SelectedIndices(0)
            intEmptyRow = 0
            For intRow As Integer = intIndex To m_DeviceInfo.DeviceData.Address.AbbrCollection.Count - 1
                intObjectIndex = intRow
                enmEditFlag = m_DeviceInfo.DeviceData.Address.AbbrCollection.Item(intObjectIndex).EditFlag
                If enmEditFlag > CEnumDefine.EEditFlag.EF_NoChanged Then
                    intEmptyRow += 1
                End If
            Next

            Return intEmptyRow
        End If
    End Function

    ''' <summary>
    ''' Hides the Visual Basic IsNumeric inside this class. Double.TryParse with the current culture
    ''' gives True for "12" and False for "" or Nothing.
    ''' </summary>
    Private Function IsNumeric(ByVal sCheck As System.String) As Boolean
        Dim dbl As Double = 0.0
        Return Double.TryParse(sCheck, dbl)
    End Function
End Class
End Namespace
