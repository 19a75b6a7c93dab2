' Maintains the VLAN group abbreviation list of a device: fills a ListView from the VLAN
' GroupAbbrCollection, lets the user edit, delete, copy, paste and search groups, and keeps
' buttons and menus in step with the selection. Each row's Tag holds its group's collection
' position, and the shared intObjectIndex field carries that position into the GetObject property,
' so the call that sets it must come just before the read or write it serves. Edits are compared
' with the same position in DeviceDataB02VLAN to choose EditFlag values. After changes,
' GetDataCount refreshes the counts that SetButtonsEnabled reads.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.Group
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AddressSettingVLAN
''' <summary>
''' Keeps the counts from the last GetDataCount call in myEntryCount and myEmptyCount, a private
''' buffer of copied groups for paste, and intObjectIndex, a collection position that many methods
''' overwrite; GetObject always reads or writes the group at whichever position was stored last.
''' </summary>
Public Class MfpGroupSettingVLAN
#Region " Class member definitions "

    ''' <summary> Count of empty data. </summary>
    Private myEmptyCount As Integer
    ''' <summary> Count of Entry data. </summary>
    Private myEntryCount As Integer

    ''' <summary> Copy group abbreviation. </summary>
    Private myGroupAbbrCopyCollection As CGroupAbbrCollection

    ''' <summary> Message box. </summary>
    Private myMessageBox As CMessageBox

    ''' <summary> Item Unit. </summary>
    Private myItemUnit As String
    ''' <summary> Split unit. </summary>
    Private mySpltUnit As String

    ''' <summary> Index of objects. </summary>
    Private intObjectIndex As Integer

    ''' <summary>
    ''' Form constructor.
    ''' </summary>
    ''' <param name="_DeviceManagementInfo">The information of device.</param>
    ''' <param name="_DeviceInfo">CDevice info.</param>
    ''' <param name="_ParameterInfo">CParameterInfo.</param>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs before InitializeComponent and myInit, and myInit already
        ' reads m_ParameterInfo, so this order must be kept.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

#End Region

#Region " Constructor "

    ''' <summary>
    ''' Init.
    ''' </summary>
    Private Sub myInit()
        '---Init message box---
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        '---Init the copy combo---
        myGroupAbbrCopyCollection = New CGroupAbbrCollection()

        '---Apply the style---
        CFormUtility.SetControlStyle(Me, ToolTip1)

        '---Merge language resource to Edit Menu of List---
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        '---Init ListView---
        InitListView()

        '---Init unit string---
        myItemUnit = New String(" "c, 1) + lblGroupItemCount.Text
        ' myItemUnit above is taken from the label's designer text before GetDataCount first
        ' overwrites it; with mySpltUnit equal to " / ", DispEntryCount shows 12 entries out of
        ' 100 groups as "12 / 100" followed by a space and that unit text.
        mySpltUnit = New String(" "c, 1) + "/" + New String(" "c, 1)

        ' These handlers are attached here rather than with Handles; mouse and key releases re-run
        ' SetButtonsEnabled so the buttons follow the current selection, and a double click is
        ' routed to the Edit button.
        AddHandler lstGroup.MouseUp, AddressOf lstGroup_MouseUp
        AddHandler lstGroup.KeyUp, AddressOf lstGroup_KeyUp
        AddHandler lstGroup.DoubleClick, AddressOf lstGroup_DoubleClick
    End Sub

    ''' <summary>
    ''' Init ListView.
    ''' </summary>
    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstGroup, EditContextMenu, ctlIconList.Items, True)
        ' DispListView and DispListViewItem build their cells from this same GroupAbbrListColumn
        ' list, so the columns and the cells must come from one column definition.
        Utility.CGroupAbbr.ResetListColumns(m_ParameterInfo.GroupAbbrListColumn, lstGroup)
    End Sub

#End Region

#Region " Display ListView "

    ''' <summary>
    ''' Whether display item in ListView.
    ''' </summary>
    ''' <param name="objGroupAbbr">Abbreviations(1:999:1) object.</param>
    ''' <returns>True: Display; False: Not display.</returns>
    ''' <remarks></remarks>
    Private Function IsView(ByVal objGroupAbbr As CGroupAbbr) As Boolean
        ' Every group passes this filter, so DispListView lists each group in the collection, and
        ' the row order follows the collection order.
        Return True
    End Function

    ''' <summary>
    ''' Get the value of item text from object.
    ''' </summary>
    ''' <param name="objGroupAbbr">Abbreviations(1:999:1) object.</param>
    ''' <param name="intItemNo">Item No.</param>
    ''' <returns>Value.</returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objGroupAbbr As CGroupAbbr, ByVal intItemNo As Integer) As String

        ' Maps a column's ItemNo to display text; any ItemNo not listed here gives an empty cell
        ' rather than an error.
        Select Case intItemNo
            Case Utility.CGroupAbbr.SUBITEM_EDIT_MODE
                Return m_ParameterInfo.GetStatusMessage(objGroupAbbr.EditFlag)
            Case Utility.CGroupAbbr.SUBITEM_NUMBER
                Return objGroupAbbr.DispGroupAbbrNo
            Case Utility.CGroupAbbr.SUBITEM_NAME
                Return objGroupAbbr.Name
            Case Utility.CGroupAbbr.SUBITEM_ADDRESS
                ' Add process for member 
                Dim aCount As Integer
                Dim strAbbrList As String = ""
                ' Member numbers are joined with ", " and each is left-padded with zeros to four
                ' characters, so members "5" and "120" show as "0005, 0120"; a group with no
                ' members gives an empty cell.
                If objGroupAbbr.AbbrNoList.Count > 0 Then
                    For aCount = 0 To objGroupAbbr.AbbrNoList.Count - 1
                        If strAbbrList <> "" Then
                            strAbbrList += ", "
                        End If
                        strAbbrList += objGroupAbbr.AbbrNoList(aCount).PadLeft(4, "0"c)
                    Next
                End If
                Return strAbbrList
            Case Utility.CGroupAbbr.SUBITEM_WELL_USE
                Return m_ParameterInfo.GetWellUse(objGroupAbbr.IsWellUse)
            Case Utility.CGroupAbbr.SUBITEM_SEARCH_KEY
                ' The search key is shown only for groups that exist, so empty slots show a blank
                ' cell.
                If objGroupAbbr.IsExist Then
                    Return m_ParameterInfo.GetSearchKey(objGroupAbbr.SearchKey)
                Else
                    Return ""
                End If

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Display listview.
    ''' </summary>
    Public Sub DispListView()
        Dim intItemCount As Integer
        Dim objListViewItem As ListViewItem

        Me.Cursor = Cursors.WaitCursor

        ' BeginUpdate suspends redrawing while all rows are rebuilt, and clearing the sorter keeps
        ' rows in the order they are added, which is the collection order.
        lstGroup.BeginUpdate()
        lstGroup.Items.Clear()
        lstGroup.ListViewItemSorter() = Nothing

        For Each objGroupAbbr As CGroupAbbr In m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection
            If (IsView(objGroupAbbr)) Then
                With lstGroup.Items
                    ' The first column always holds the edit status and the group's icon; further
                    ' subitems are added only for visible columns from column 1 on, so subitem n
                    ' is the n-th visible column, the layout that DispListViewItem relies on when
                    ' it rewrites cells in place.
                    objListViewItem = .Add(GetItemData(objGroupAbbr, Utility.CGroupAbbr.SUBITEM_EDIT_MODE), UCtlIconListAddress.GetImageIndex(objGroupAbbr))

                    For intItemCount = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
                        If m_ParameterInfo.GroupAbbrListColumn(intItemCount).ColumnVisible Then
                            objListViewItem.SubItems.Add(GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(intItemCount).ItemNo))
                        End If
                    Next
                    ' Stores the collection position as the row's tag: group number 105 gives 105
                    ' - 101 = 4, and GetObjectIndex later returns 4 so that GetObject reads
                    ' GroupAbbrCollection(4). The right group is found only while collection
                    ' position equals group number minus 101.
                    objListViewItem.Tag = Convert.ToInt32(objGroupAbbr.GroupAbbrNo) - 101

                End With 'lvwDataList
            End If
        Next

        lstGroup.EndUpdate()

        '---It will call this procedure when  the list contain data.---
        GetDataCount()
        SetButtonsEnabled()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Display the ListViewItem after change data.
    ''' </summary>
    ''' <param name="objListViewItem">The object of ListViewItem.</param>
    Public Sub DispAbbrListViewItem(ByVal objListViewItem As ListViewItem)
        ' Performs the same in-place refresh as DispListViewItem: the row's tag selects the group,
        ' then the icon, the status cell and each visible column's cell are rewritten in the
        ' subitem order DispListView created.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objGroupAbbr As CGroupAbbr = GetObject
        Dim intItemNumber As Integer
        Dim intSubItemIndex As Integer

        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objGroupAbbr)

        intSubItemIndex = Utility.CGroupAbbr.SUBITEM_EDIT_MODE

        objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objGroupAbbr, Utility.CGroupAbbr.SUBITEM_EDIT_MODE)

        For intItemNumber = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If m_ParameterInfo.GroupAbbrListColumn(intItemNumber).ColumnVisible Then
                intSubItemIndex += 1
                objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(intItemNumber).ItemNo)
            End If
        Next
    End Sub

#End Region

#Region " Get object from ListView "

    ''' <summary> Information of group abbreviation(1:999:1). </summary>
    Private Property GetObject() As CGroupAbbr
        Get
            ' Reads the group at intObjectIndex, so callers must set that field first; the setter
            ' replaces the whole entry at that position.
            Return m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(intObjectIndex)
        End Get
        Set(ByVal Value As CGroupAbbr)
            m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' Get index of object.
    ''' </summary>
    ''' <param name="intListViewItem">Index of ListView.</param>
    ''' <returns>Index of object in collection.</returns>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' The tag holds the collection position that DispListView stored, not the row's place in
        ' the list.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Get selected object.
    ''' </summary>
    ''' <returns>Information of group abbreviation.</returns>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CGroupAbbr
        ' Also leaves intObjectIndex pointing at the selected row's group, which later GetObject
        ' calls in the caller reuse.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)

        ' Nothing is returned when no row is selected, because SelectedObjectIndex gives -1 in
        ' that case.
        If (intObjectIndex < 0) Then
            Return Nothing
        End If

        Return GetObject
    End Function

    ''' <summary>
    ''' Get index of object in CGroupAbbrationCollection.
    ''' </summary>
    ''' <returns>Index of selected object.</returns>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If (lstGroup.SelectedItems.Count = 0) Then
            Return -1
        End If

        ' intSelectedIndex counts within the selected rows, not the whole list; 1 means the second
        ' selected row.
        Return GetObjectIndex(lstGroup.SelectedItems(intSelectedIndex))
    End Function

#End Region

#Region "Form_SizeChanged"

    Private Sub MfpAbbrSetting_SizeChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

#Region "Form_Load"

    ''' <summary>
    ''' Form_Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MfpGroupSettingVLAN_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        '復位コピー用コレクション
        myGroupAbbrCopyCollection = New CGroupAbbrCollection()
        ' The copy buffer is reset each time the form loads, so copied groups do not carry over;
        ' counts are computed before the list is filled.
        GetDataCount()
        DispListView()
    End Sub

#End Region

#Region "btnFind_AcsD"



    ''' <summary>
    ''' Click Find button.
    ''' </summary>
    ''' <param name="sender">Sender.</param>
    ''' <param name="e">Arguments.</param>
    Private Sub btnFind_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind_AcsD.Click
        ' The search dialog works on lstGroup directly and searches the edit status column and the
        ' name column, as located by GetFindColumn in the current column set.
        Dim objFindForm As New FFindKeyWord(m_ParameterInfo.MessageBoxTitle, m_ParameterInfo.HelpFolderPath, _
                                       lstGroup, m_ParameterInfo.GetFindColumn(Utility.CGroupAbbr.SUBITEM_EDIT_MODE, _
                                                            m_ParameterInfo.GroupAbbrListColumn), _
                                       m_ParameterInfo.GetFindColumn(Utility.CGroupAbbr.SUBITEM_NAME, _
                                                            m_ParameterInfo.GroupAbbrListColumn), _
                                                            "")
        ' The keyword is kept in m_ParameterInfo, so the previous search word is offered again,
        ' and the word typed here is saved after the dialog closes.
        objFindForm.FindWord = m_ParameterInfo.FindKeyWord

        objFindForm.ShowDialog()
        m_ParameterInfo.FindKeyWord = objFindForm.FindWord
        objFindForm.Dispose()
        objFindForm = Nothing
        SetButtonsEnabled()
    End Sub

#End Region

#Region "btnEdit_AcsD"

    ''' <summary>
    ''' Get Original Information
    ''' </summary>
    ''' <param name="intIndex">the index of original information.</param>
    ''' <returns>the class of original information.</returns>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CGroupAbbr
        ' Reads the group at the same position from DeviceDataB02VLAN, which both edit paths use
        ' as the baseline when choosing a group's EditFlag.
        Return m_DeviceInfo.DeviceDataB02VLAN.Address.GroupAbbrCollection(intIndex)
    End Function

    ''' <summary>
    ''' Click Edit button.
    ''' </summary>
    ''' <param name="sender">Sender.</param>
    ''' <param name="e">Arguments.</param>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit_AcsD.Click
        ' With no selection this stores -1; the single-row branch below runs only when exactly one
        ' row is selected.
        intObjectIndex = SelectedObjectIndex(0)

        Dim eOriginalFlag As EEditFlag

        ' One selected row opens the full editor; two or more open only the shared Refer settings
        ' dialog, whose result is applied to every selected group.
        If (lstGroup.SelectedItems.Count = 1) Then
            Dim g_objEditForm As New FSingleEdit(m_ParameterInfo, m_DeviceInfo, True)

            ' The editor is given the results of Copy on the abbreviation list, the group and its
            ' baseline, and only on OK is its EditGroupAbbr written back through GetObject.
            g_objEditForm.AbbrCollection = m_DeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Copy()
            g_objEditForm.EditGroupAbbr = GetObject.Copy
            g_objEditForm.OriginalGroupAbbr = GetOriginalInfo(intObjectIndex).Copy
            If (g_objEditForm.ShowDialog() = DialogResult.OK) Then
                eOriginalFlag = GetOriginalInfo(intObjectIndex).EditFlag

                ' If the edited group equals the baseline, the baseline's flag is restored.
                ' Otherwise a baseline of Deleted becomes None and NeedDeleted becomes Updated,
                ' and any other baseline flag leaves the flag the editor set; editing a group
                ' whose baseline is NeedDeleted, for example, marks it Updated.
                If (g_objEditForm.EditGroupAbbr.Equals(GetOriginalInfo(intObjectIndex))) Then
                    g_objEditForm.EditGroupAbbr.EditFlag = eOriginalFlag
                Else
                    Select Case eOriginalFlag
                        Case EEditFlag.Deleted
                            g_objEditForm.EditGroupAbbr.EditFlag = EEditFlag.None
                        Case EEditFlag.NeedDeleted
                            g_objEditForm.EditGroupAbbr.EditFlag = EEditFlag.Updated
                    End Select
                End If

                GetObject = g_objEditForm.EditGroupAbbr
                GetDataCount()
                ' Only the edited row is redrawn, not the whole list.
                DispListViewItem(lstGroup.SelectedItems(0))
            Else
                ' On cancel, a group that does not exist is reset with SetDefault(False).
                If (Not GetObject.IsExist) Then
                    GetObject.SetDefault(False)
                End If
            End If

            SetButtonsEnabled()
            g_objEditForm.Dispose()
            g_objEditForm = Nothing
        Else
            '//[ユーザー名] -"Refer"
            Dim strRefer As String
            Dim intSelectCnt() As Integer
            Dim strReferPossibleLevel As String
            Dim intIndex1 As Integer
            ' GetRefer and GetReferPossibleLevel return the settings shared by all selected
            ' groups, or an empty string where they differ, to preset the dialog.
            strRefer = GetRefer()

            ReDim intSelectCnt(0 To lstGroup.SelectedItems.Count - 1)

            strReferPossibleLevel = GetReferPossibleLevel(strRefer)

            Dim m_FSelectReferMulti As FSelectReferMulti = Nothing

            '//新しいForm
            m_FSelectReferMulti = New FSelectReferMulti(m_DeviceInfo, strRefer, strReferPossibleLevel, m_ParameterInfo)
            m_FSelectReferMulti.IsGroupEdit = True
            Dim objCategoryTmp As CGroupAbbr


            If m_FSelectReferMulti.ShowDialog() = DialogResult.OK Then
                Dim intListViewIndex As Integer
                ' Each selected group gets the dialog's UseReferLicence value; the level is copied
                ' only for "Level" and the group number only for "Group", so the other field keeps
                ' its old value.
                For intIndex1 = 0 To lstGroup.SelectedItems.Count - 1
                    objCategoryTmp = SelectedObject(intIndex1)
                    ' SelectedObject has already set intObjectIndex; this call returns the same
                    ' collection position, which is used both for the baseline lookup and for the
                    ' write-back below.
                    intListViewIndex = SelectedObjectIndex(intIndex1)

                    '//Delete or Create new or changed data
                    Dim objPreCategoryTmp As CGroupAbbr
                    objPreCategoryTmp = GetOriginalInfo(intListViewIndex).Copy()


                    objCategoryTmp.ReferLicence.UseReferLicence = m_FSelectReferMulti.UseReferLicence
                    If objCategoryTmp.ReferLicence.UseReferLicence = "Level" Then
                        objCategoryTmp.ReferLicence.ReferPossibleLevel = m_FSelectReferMulti.ReferPossibleLevel
                    ElseIf objCategoryTmp.ReferLicence.UseReferLicence = "Group" Then
                        objCategoryTmp.ReferLicence.ReferGroupNo = m_FSelectReferMulti.ReferGroupNo
                    End If


                    ' Same flag rules as the single edit: unchanged against the baseline restores
                    ' the baseline flag, otherwise Deleted becomes None and NeedDeleted becomes
                    ' Updated.
                    eOriginalFlag = objPreCategoryTmp.EditFlag

                    If (objCategoryTmp.Equals(objPreCategoryTmp)) Then
                        objCategoryTmp.EditFlag = eOriginalFlag
                    Else
                        Select Case eOriginalFlag
                            Case EEditFlag.Deleted
                                objCategoryTmp.EditFlag = EEditFlag.None
                            Case EEditFlag.NeedDeleted
                                objCategoryTmp.EditFlag = EEditFlag.Updated
                        End Select
                    End If


                    ' intObjectIndex is set again before the write because GetObject uses it as
                    ' the target position.
                    intObjectIndex = intListViewIndex
                    GetObject = objCategoryTmp

                    DispListViewItem(lstGroup.SelectedItems(intIndex1))
                Next
                ' Counts are refreshed once, after all selected groups are written.
                GetDataCount()
            End If
            SetButtonsEnabled()
            m_FSelectReferMulti.Dispose()
            m_FSelectReferMulti = Nothing
        End If

        lstGroup.Focus()
        ' Runs after both branches, including cancel, so the device tree reflects the current
        ' data.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

#End Region

#Region "Set Button Enabled and Disabled"

    ''' <summary>
    ''' Set buttons enabled.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        ' Defaults used when no status is computed: not over the limit and no existing data.
        Dim eSelectedEmptyDataAll As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim eSelectedEmptyDataUnder As CParameterInfo.DataEmptyStatus = CParameterInfo.DataEmptyStatus.Normal
        Dim eSelectedDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False

        ' Button rules by selection size: no selection disables edit, delete, copy and paste; one
        ' row depends on whether that group exists; several rows allow edit only when every
        ' selected group is an entry.
        Select Case lstGroup.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledCopyButton(False)
                SetEnabledPasteButton(False)
            Case 1
                GetSelectedRowStatus(eSelectedEmptyDataAll, eSelectedEmptyDataUnder, _
                                     eSelectedDataExist, bolAllEdited)

                ' An existing group can be edited and deleted, and it can be copied when the
                ' selected data fits into the empty slots; paste onto an existing group is not
                ' offered.
                If SelectedObject(0).IsExist() = True Then

                    SetEnabledEditButton(True)
                    SetEnabledDeleteButton(True)
                    SetEnabledCopyButton(IsExistRegistedData(eSelectedDataExist) And _
                                         IsEmptyPastedData(eSelectedEmptyDataAll))
                    SetEnabledPasteButton(False)
                Else

                    ' An empty slot flagged Virtual allows neither edit nor paste; any other empty
                    ' slot can be edited, and pasted into if the copy buffer fits into the empty
                    ' rows from it downward.
                    If SelectedObject(0).EditFlag = EEditFlag.Virtual Then
                        SetEnabledEditButton(False)
                    Else
                        SetEnabledEditButton(True)
                    End If
                    SetEnabledDeleteButton(False)
                    SetEnabledCopyButton(False)
                    If SelectedObject(0).EditFlag = EEditFlag.Virtual Then
                        SetEnabledPasteButton(False)
                    Else
                        SetEnabledPasteButton(IsExistCopyData(eSelectedEmptyDataUnder))
                    End If
                End If

            Case Else
                GetSelectedRowStatus(eSelectedEmptyDataAll, eSelectedEmptyDataUnder, _
                     eSelectedDataExist, bolAllEdited)

                ' For several rows, delete is allowed when at least one selected group exists,
                ' copy also needs the existing groups to fit within myEmptyCount, and paste is
                ' never offered.
                SetEnabledEditButton(bolAllEdited)
                SetEnabledDeleteButton(IsExistRegistedData(eSelectedDataExist))
                SetEnabledCopyButton(IsExistRegistedData(eSelectedDataExist) And _
                                     IsEmptyPastedData(eSelectedEmptyDataAll))
                SetEnabledPasteButton(False)
        End Select

        ' Find depends only on the entry count from the last GetDataCount, not on the selection.
        If (myEntryCount = 0) Then
            SetEnabledFindButton(False)
        Else
            SetEnabledFindButton(True)
        End If
    End Sub

    ''' <summary>
    ''' Get values of empty data of selected items.
    ''' </summary>
    ''' <param name="objDataEmptyAll">Empty status.</param>
    ''' <param name="objDataEmptyUnder">Empty status of under objects.</param>
    ''' <param name="objDataExist">Exist data status.</param>
    ''' <param name="bolAllEdited">Whether all row edited</param>
    Private Sub GetSelectedRowStatus(ByRef objDataEmptyAll As CParameterInfo.DataEmptyStatus, _
                                     ByRef objDataEmptyUnder As CParameterInfo.DataEmptyStatus, _
                                     ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                     ByRef bolAllEdited As Boolean)

        Dim intListIndex As Integer
        Dim intEditCount As Integer = 0
        Dim intDataCount As Integer = 0
        Dim objGroupAbbr As CGroupAbbr

        ' Counts selected groups that are entries, for bolAllEdited, and selected groups that
        ' exist, for the copy and delete rules.
        For intListIndex = 0 To lstGroup.SelectedItems.Count - 1 Step 1
            objGroupAbbr = SelectedObject(intListIndex)
            If (objGroupAbbr.IsEntry) Then
                intEditCount += 1
            End If

            If (objGroupAbbr.IsExist) Then
                intDataCount += 1
            End If
        Next
        ' Copy is over the limit when more selected groups exist than there are empty slots: 3
        ' existing groups selected with 2 empty slots gives LimitOver and disables copy.
        If (intDataCount > myEmptyCount) Then
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyAll = CParameterInfo.DataEmptyStatus.Normal
        End If

        If (intDataCount = 0) Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' bolAllEdited is True only when every selected group is an entry, e.g. 3 selected rows
        ' with 3 entries.
        If intEditCount = lstGroup.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        Dim intDataCountAll As Integer = 0
        ' Counts groups that do not exist from the first selected row to the end of the list; this
        ' reads SelectedIndices(0), so the method needs at least one selected row, and it leaves
        ' intObjectIndex on the last row.
        For intListIndex = lstGroup.SelectedIndices(0) To lstGroup.Items.Count - 1 Step 1
            intObjectIndex = GetObjectIndex(lstGroup.Items(intListIndex))
            objGroupAbbr = GetObject
            If (Not objGroupAbbr.IsExist) Then
                intDataCountAll += 1
            End If
        Next
        ' Paste is over the limit when the copy buffer holds more groups than those empty rows: a
        ' buffer of 3 with 2 empty rows below gives LimitOver and disables paste.
        If (myGroupAbbrCopyCollection.Count > intDataCountAll) Then
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.LimitOver
        Else
            objDataEmptyUnder = CParameterInfo.DataEmptyStatus.Normal
        End If

    End Sub

    ''' <summary>
    ''' Exist registed data.
    ''' </summary>
    ''' <param name="objDataExist"></param>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        ' True only for ExistEntryData; NoEntryData gives False.
        If (objDataExist <> CParameterInfo.DataExistStatus.ExistEntryData) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Is empty pasted data.
    ''' </summary>
    ''' <param name="objDataEmpty"></param>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' True only for Normal; LimitOver gives False.
        If (objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copy the group member.
    ''' </summary>
    ''' <param name="objDataEmpty"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' Paste needs a non-empty copy buffer and a Normal fit status from GetSelectedRowStatus.
        If (myGroupAbbrCopyCollection.Count = 0) Then
            Return False
        End If

        If (objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Click Edit button.
    ''' </summary>
    ''' <param name="blnEnabled">True: Enabled; False: Disabled.</param>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Each SetEnabled method switches the form button, the list's context menu item and the
        ' matching FDeviceView menu item together, so all three entry points stay in step.
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Set Delete button enabled.
    ''' </summary>
    ''' <param name="bEnabled">Enabled or disabled.</param>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmRemove.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' Set copy button enabled.
    ''' </summary>
    ''' <param name="bEnabled">Enabled or disabled.</param>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        btnCopy_Acs.Enabled = bEnabled
        ctmCopy.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled

    End Sub

    ''' <summary>
    ''' Set paste button enabled.
    ''' </summary>
    ''' <param name="bEnabled">Enabled or disabled.</param>
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        btnPaste_Acs.Enabled = bEnabled
        ctmPaste.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled

    End Sub

    ''' <summary>
    ''' Set search button enabled.
    ''' </summary>
    ''' <param name="bEnabled">Enabled or disabled.</param>
    Private Sub SetEnabledFindButton(ByVal bEnabled As Boolean)
        btnFind_AcsD.Enabled = bEnabled
        ctmSearch.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSearch.Enabled = bEnabled
    End Sub
#End Region

#Region "btnDelete_Acs"
    ''' <summary>
    ''' Click delete button.
    ''' </summary>
    ''' <param name="sender">Sender.</param>
    ''' <param name="e">Arguments.</param>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete_Acs.Click
        ' Deletion needs a first Yes; a second confirmation follows only if a selected group is
        ' linked to TSI, fax forwarding or a program key.
        If (myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes) Then
            Return
        End If

        Dim intSelectedCount As Integer
        Dim objGroupAbbr As CGroupAbbr
        Dim strMessage As String
        Dim bIsFoundLinkProgramKey As Boolean


        ' strMessage starts with the linked-data notice and gains one line for each kind of link
        ' found.
        strMessage = CResource.GetResource("Message_LinkedAbbr", "", "") + System.Environment.NewLine

        Dim bIsFoundLinkTsiForComImage200 As Boolean = False
        Dim bIsFoundLinkGroupAbbrTsiForBizHub As Boolean = False
        Dim bIsFoundLinkFaxForwardingGroupAbbr As Boolean = False

        ' TSI counts as active when Tsi.Enable is "TRUE" or TsiConfiguration2.Enable is "ON",
        ' compared after ToUpper so case does not matter. Links to active TSI add a message line;
        ' otherwise a link is only remembered, which still triggers the TSI cleanup below but not
        ' the second confirmation.
        If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE")) _
             OrElse (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON")) Then
            '//Find TsiAbbrゼロ？
            For intSelectedCount = 0 To lstGroup.SelectedItems.Count - 1
                If (Utility.CGroupAbbr.IsLinkToTsi(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, SelectedObject(intSelectedCount), False)) Then
                    strMessage = strMessage + System.Environment.NewLine + CResource.GetResource("LinkAbbrTsi", "", "")
                    bIsFoundLinkTsiForComImage200 = True
                End If
                ' The search stops at the first linked group, since one message line per kind of
                ' link is enough.
                If bIsFoundLinkTsiForComImage200 Then
                    Exit For
                End If
            Next
        Else
            '//Find TsiAbbrゼロ？
            For intSelectedCount = 0 To lstGroup.SelectedItems.Count - 1
                If (Utility.CGroupAbbr.IsLinkToTsi(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi, SelectedObject(intSelectedCount), False)) Then
                    bIsFoundLinkGroupAbbrTsiForBizHub = True
                End If
                If bIsFoundLinkGroupAbbrTsiForBizHub Then
                    Exit For
                End If
            Next
        End If

        '//Find Fax forwarding？
        For intSelectedCount = 0 To lstGroup.SelectedItems.Count - 1
            ' Fax forwarding is checked whatever the TSI state; the first linked group adds the
            ' forwarding line and ends the loop.
            If (Utility.CGroupAbbr.IsLinkToFaxForwarding(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding, SelectedObject(intSelectedCount), False)) Then
                strMessage = strMessage + System.Environment.NewLine + CResource.GetResource("LinkAbbrForwarding", "", "")
                bIsFoundLinkFaxForwardingGroupAbbr = True
            End If
            If bIsFoundLinkFaxForwardingGroupAbbr Then
                Exit For
            End If
        Next

        '//Find Program key？
        bIsFoundLinkProgramKey = False
        For intSelectedCount = 0 To lstGroup.SelectedItems.Count - 1
            objGroupAbbr = SelectedObject(intSelectedCount)

            ' Program keys in DeviceDataVLAN are checked by group number; the first match adds the
            ' program key line.
            bIsFoundLinkProgramKey = Utility.CProgramKey.IsFoundLinkGroupAbbrData(m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, _
                                                                          objGroupAbbr.GroupAbbrNo)

            If bIsFoundLinkProgramKey Then
                strMessage = strMessage + System.Environment.NewLine + CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                Exit For
            End If
        Next
        '//Message Send
        If (bIsFoundLinkProgramKey Or bIsFoundLinkTsiForComImage200 Or bIsFoundLinkFaxForwardingGroupAbbr) Then

            ' Only the three message-producing kinds of link reach this question; answering No
            ' cancels the whole deletion before any group is changed.
            strMessage = strMessage + System.Environment.NewLine + CResource.GetResource("Message_DoDeleteGroup", "", "")

            If myMessageBox.ShowYesNoMsgNatural(strMessage) = DialogResult.No Then
                Return
            End If
        End If


        '//Delete Group
        For intSelectedCount = 0 To lstGroup.SelectedItems.Count - 1
            objGroupAbbr = SelectedObject(intSelectedCount)

            ' Flag transitions: None and Deleted become Virtual; Updated, NewCreated and
            ' NewUpdated become NeedDeleted; any other flag, such as Virtual or NeedDeleted, stays
            ' as it is.
            Select Case objGroupAbbr.EditFlag
                Case EEditFlag.None, EEditFlag.Deleted
                    objGroupAbbr.EditFlag = EEditFlag.Virtual
                Case EEditFlag.Updated
                    objGroupAbbr.EditFlag = EEditFlag.NeedDeleted
                Case EEditFlag.NewCreated, EEditFlag.NewUpdated
                    objGroupAbbr.EditFlag = EEditFlag.NeedDeleted

            End Select

            ' The group is then reset with SetDefault(False) and removed from every program key
            ' that references its number.
            objGroupAbbr.SetDefault(False)
            Utility.CProgramKey.RemoveGroupAbbrData(m_DeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, objGroupAbbr.GroupAbbrNo)

            'Fax転送設定を初期化
            If bIsFoundLinkFaxForwardingGroupAbbr AndAlso objGroupAbbr.GroupAbbrNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo Then
                ' Forwarding is cleared only when a link was found and this group's number is the
                ' forwarding target, setting the target to empty and the condition to "None".
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo = ""
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition = "None"
            End If

            If (bIsFoundLinkTsiForComImage200 Or _
                bIsFoundLinkGroupAbbrTsiForBizHub) Then
                ' When any TSI link was found, each deleted group's number is cleared from both
                ' TSI lists.
                RemoveTsiGroupAbbr(objGroupAbbr.GroupAbbrNo)
            End If

        Next

        ' Rows are redrawn after all flags change, then counts and buttons are refreshed, then
        ' other views through UpdateListViewByDeleteGroupAbbrVLAN and the tree.
        For intSelectedCount = 0 To lstGroup.SelectedItems.Count - 1
            DispListViewItem(lstGroup.SelectedItems(intSelectedCount))
        Next

        GetDataCount()
        SetButtonsEnabled()

        m_ParameterInfo.UpdateListViewByDeleteGroupAbbrVLAN()
        lstGroup.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub
#End Region

#Region " Event "

    ''' <summary>
    ''' Double Click ListView Item
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lstGroup_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        ' PerformClick raises Click only while the Edit button is enabled, so a double click on a
        ' row that may not be edited does nothing.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Click Copy button.
    ''' </summary>
    ''' <param name="sender">Sender.</param>
    ''' <param name="e">Arguments.</param>
    Private Sub btnCopy_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopy_Acs.Click
        ' Each copy replaces the whole buffer.
        myGroupAbbrCopyCollection = New CGroupAbbrCollection

        Dim intCount As Integer
        Dim objTSI As CGroupAbbr

        For intCount = 0 To lstGroup.SelectedItems.Count - 1
            ' A Refer group number of "0" is stored as "1" in the copy, and only groups that are
            ' entries are buffered; selecting 3 rows that include 1 empty slot buffers 2 groups.
            objTSI = SelectedObject(intCount).Copy
            If (objTSI.ReferLicence.ReferGroupNo = "0") Then
                objTSI.ReferLicence.ReferGroupNo = "1"
            End If
            If (objTSI.IsEntry) Then
                myGroupAbbrCopyCollection.Add(objTSI)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Click paste button.
    ''' </summary>
    ''' <param name="sender">Sender.</param>
    ''' <param name="e">Arguments.</param>
    Private Sub btnPaste_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPaste_Acs.Click
        ' An empty buffer shows an error and pastes nothing.
        If (myGroupAbbrCopyCollection.Count = 0) Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Return
        End If

        ' Pasting starts at the first selected row, so a row must be selected.
        Dim intListIndex As Integer = lstGroup.SelectedIndices(0)
        Dim intCopyIndex As Integer
        Dim intPasteObjectListIndex As Integer
        Dim intPasteObjectIndex As Integer
        Dim strGroupAbbrNo As String

        For intCopyIndex = 0 To myGroupAbbrCopyCollection.Count - 1
            ' Each buffered group goes into the next row, at or after intListIndex, whose group is
            ' not an entry. With the selection at row 5, rows 5 and 6 holding entries and row 7
            ' free, the first group lands in row 7 and the search for the next one restarts at row
            ' 8. When no free row remains, the loop stops and the rest of the buffer is skipped.
            intPasteObjectListIndex = SearchPasteItemByList(intListIndex)

            If (intPasteObjectListIndex < 0) Then
                Exit For
            End If

            intPasteObjectIndex = GetObjectIndex(lstGroup.Items(intPasteObjectListIndex))
            ' The target's group number is saved, the buffered group is copied in and marked
            ' Updated, and the number is written back, so the pasted content keeps the slot's own
            ' number.
            strGroupAbbrNo = m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(intPasteObjectIndex).GroupAbbrNo
            m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(intPasteObjectIndex) = myGroupAbbrCopyCollection(intCopyIndex).Copy
            m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(intPasteObjectIndex).EditFlag = EEditFlag.Updated
            m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection(intPasteObjectIndex).GroupAbbrNo = strGroupAbbrNo

            DispListViewItem(lstGroup.Items(intPasteObjectListIndex))

            intListIndex = intPasteObjectListIndex + 1
        Next

        GetDataCount()
        SetButtonsEnabled()
        lstGroup.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Display item of ListView.
    ''' </summary>
    ''' <param name="objListViewItem">The object of ListViewItem.</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' The row's tag selects the group at that position in the collection, and intObjectIndex
        ' changes as a side effect.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objGroupAbbr As CGroupAbbr = GetObject
        Dim intItemNumber As Integer
        Dim intSubItemIndex As Integer

        objListViewItem.ImageIndex = UCtlIconListAddress.GetImageIndex(objGroupAbbr)

        intSubItemIndex = Utility.CGroupAbbr.SUBITEM_EDIT_MODE

        objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objGroupAbbr, Utility.CGroupAbbr.SUBITEM_EDIT_MODE)

        For intItemNumber = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If m_ParameterInfo.GroupAbbrListColumn(intItemNumber).ColumnVisible Then
                ' The subitem index advances only for visible columns, as in DispListView: with
                ' columns 1 and 3 visible and 2 hidden, column 1 goes to subitem 1 and column 3 to
                ' subitem 2.
                intSubItemIndex += 1
                objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(intItemNumber).ItemNo)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Display items of ListView.
    ''' </summary>
    Public Sub ReDispListView()
        Dim intListIndex As Integer

        ' Rewrites the cells of every row in place without rebuilding the list, so the row order
        ' and the selected items are kept.
        If (lstGroup.Items.Count > 0) Then
            For intListIndex = 0 To lstGroup.Items.Count - 1 Step 1
                DispListViewItem(CType(lstGroup.Items(intListIndex), ListViewItem))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Search the AbbrList Control paste object.
    ''' </summary>
    ''' <param name="intFirstListIndex">Start item index of paste.</param>
    ''' <returns> the list index of paste data.</returns>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        Dim intListIndex As Integer
        Dim intRetListIndex As Integer = -1

        ' Returns -1 when the start lies past the last row or when no row from there on holds a
        ' non-entry group; it also leaves intObjectIndex on the last row checked.
        If (intFirstListIndex <= (lstGroup.Items.Count - 1)) Then
            For intListIndex = intFirstListIndex To lstGroup.Items.Count - 1
                intObjectIndex = GetObjectIndex(lstGroup.Items(intListIndex))

                If (Not GetObject.IsEntry) Then
                    intRetListIndex = intListIndex
                    Exit For
                End If
            Next
        End If

        Return intRetListIndex
    End Function
    ''' <summary>
    ''' set button Enable when mouse up
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstGroup_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' set button Enable when key up
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstGroup_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Get the count of Data
    ''' </summary>
    Public Sub GetDataCount()
        Dim Noeditdatacount As Integer = 0
        ' DataCount fills myEntryCount and myEmptyCount by reference; the third count is not kept.
        Utility.CGroupAbbr.DataCount(m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, myEntryCount, myEmptyCount, _
                                Noeditdatacount)
        DispEntryCount(myEntryCount)
    End Sub

    ''' <summary>
    ''' Display Dataの數set
    ''' </summary>
    ''' <param name="intEntryCount">the count of Data to display.</param>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer)
        ' Shows entries over the total number of slots in the collection, so empty slots count
        ' toward the total.
        lblGroupItemCount.Text = intEntryCount.ToString() & mySpltUnit _
            & Convert.ToString(m_DeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Count) & myItemUnit
    End Sub

    ''' <summary>
    ''' Click copy in right menu of group list
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmCopy.Click
        ' Context menu items forward to the form buttons so each action has one implementation;
        ' PerformClick does nothing while the button is disabled.
        btnCopy_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' Click Remove in right menu of group list
    ''' </summary> 
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub
    ''' <summary>
    ''' Click edit in right menu of group list
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub
    ''' <summary>
    ''' paste in right menu of group list
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmPaste.Click
        btnPaste_Acs.PerformClick()
    End Sub
    ''' <summary>
    ''' find in right menu of group list
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmSearch.Click
        btnFind_AcsD.PerformClick()
    End Sub

#End Region

#Region "Select Multi Group Common Function"
    ''' <summary>
    ''' 選択された全データをチェック、共通したRefer設定を返す。
    ''' </summary>
    ''' <returns>共通したRefer設定</returns>
    Private Function GetRefer() As String
        Dim strRetreivelInformation As String
        Dim intIndex As Integer
        strRetreivelInformation = ""

        intIndex = 0
        ' Starts from the first selected group; an empty UseReferLicence there returns empty at
        ' once.
        Dim objCategory As CGroupAbbr = SelectedObject(intIndex)

        strRetreivelInformation = objCategory.ReferLicence.UseReferLicence
        If strRetreivelInformation = "" Then Return strRetreivelInformation

        ' Any selected group with a different setting makes the result empty, so "Level", "Level",
        ' "Group" gives "".
        For intIndex = 1 To lstGroup.SelectedItems.Count - 1
            objCategory = SelectedObject(intIndex)
            If strRetreivelInformation <> objCategory.ReferLicence.UseReferLicence Then
                strRetreivelInformation = ""
                Exit For
            End If
        Next

        Return strRetreivelInformation
    End Function

    ''' <summary>
    ''' 選択された全データをチェック、共通したReferレベルを返す。
    ''' </summary>
    ''' <param name="strTargetRefer">Refer設定</param>
    '''<remarks></remarks>
    Private Function GetReferPossibleLevel(ByVal strTargetRefer As String) As String
        Dim strRetreivelInformation As String
        Dim intIndex As Integer
        strRetreivelInformation = ""
        ' With no shared Refer setting there is nothing to compare, so the result is empty.
        If strTargetRefer = "" Then Return strRetreivelInformation

        intIndex = 0
        Dim objCategory As CGroupAbbr = SelectedObject(intIndex)

        ' Compares ReferPossibleLevel when the shared setting is "Level" and ReferGroupNo for any
        ' other setting; a single differing group empties the result.
        If strTargetRefer = "Level" Then
            strRetreivelInformation = objCategory.ReferLicence.ReferPossibleLevel
        Else
            strRetreivelInformation = objCategory.ReferLicence.ReferGroupNo
        End If


        For intIndex = 1 To lstGroup.SelectedItems.Count - 1
            objCategory = SelectedObject(intIndex)
            If strTargetRefer = "Level" Then
                If (strRetreivelInformation <> objCategory.ReferLicence.ReferPossibleLevel) Then
                    strRetreivelInformation = ""
                    Exit For
                End If
            Else
                If (strRetreivelInformation <> objCategory.ReferLicence.ReferGroupNo) Then
                    strRetreivelInformation = ""
                    Exit For
                End If
            End If
        Next

        Return strRetreivelInformation

    End Function
#End Region

#Region "Delete Group TsiArrData for GroupABBR common"
    ''' <summary>
    ''' Resets the TSI entries that send to this group, in both the main TSI list and the
    ''' TsiConfiguration2 list.
    ''' </summary>
    Private Function RemoveTsiGroupAbbr(ByVal sTargetNo As String) As Boolean
        Dim bResult As Boolean = True

        Try
            Dim intTsiCount As Integer
            Dim intTsiCount2 As Integer
            For intTsiCount = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).GroupAbbrNo.Equals(sTargetNo) _
                   ) Then
                    ' Only entries whose destination is "GroupAbbr" are reset: destination "None",
                    ' abbreviation, box and group numbers "1", and TsiInfo empty; entries with
                    ' another destination keep their data even if their GroupAbbrNo matches.
                    If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).Destination.Equals("GroupAbbr")) Then
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).Destination = "None"
                        '//Abbr No
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).AbbrNo = "1"
                        '//Box No
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).BoxNo = "1"
                        '//Group Abbr No
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).GroupAbbrNo = "1"
                        '//Multi TSI Information
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Item(intTsiCount).TsiInfo = ""
                    End If
                End If
            Next

            For intTsiCount2 = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).GroupAbbrNo.Equals(sTargetNo) _
                   ) Then
                    If (m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).Destination.Equals("GroupAbbr")) Then
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).Destination = "None"
                        '//Abbr No
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).AbbrNo = "1"
                        '//Box No
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).BoxNo = "1"
                        '//Group Abbr No
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).GroupAbbrNo = "1"
                        '//Multi TSI Information
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Item(intTsiCount2).TsiInfo = ""
                    End If
                End If
            Next

        Catch ex As Exception
            ' Any exception during the reset makes the result False; entries already changed stay
            ' changed.
            bResult = False
        End Try

        Return bResult

    End Function

#End Region

End Class
End Namespace
