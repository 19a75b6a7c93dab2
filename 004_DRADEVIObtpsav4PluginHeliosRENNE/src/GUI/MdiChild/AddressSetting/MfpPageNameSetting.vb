' Shows the program page names from the device's address data in a list view and lets the user
' rename one page or mark pages for deletion. DispListView builds one row per page name from
' GetItemData and GetImageIndex and stores each entry's zero-based list position in the row's Tag.
' The selection handlers call SetButtonsEnabled, which turns the edit and delete commands on or
' off. Most lookups go through the shared field intObjectIndex, which must be set before GetObject
' is read. Edits and deletes update the entry's EditFlag, redraw its row and refresh the parent
' tree through UpdateTree.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.SubjectContext
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AddressSetting
Public Class MfpPageNameSetting
    Inherits AbstractMfpView

#Region "Variable Define"

    ''' <summary>
    ''' Image indexes that GetImageIndex picks for a row's state icon from the imgState list.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

    ''' <summary>
    ''' Built in myInit with the title from the parameter info and used to confirm deletes.
    ''' </summary>
    Private myMessageBox As CMessageBox

#End Region

#Region "Init"
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)

        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()
        ' Runs after InitializeComponent because it uses lstTitle, EditContextMenu and ToolTip1,
        ' which that call creates.
        myInit()
    End Sub

    Private Sub myInit()
        '---Init message box
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        'Set resource for form and control
        CFormUtility.SetControlStyle(Me, ToolTip1)

        'Set resource for menu context
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        InitListView()

        'Events for the list view
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    Private Sub InitListView()

        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)
        ' Columns come from PageNameListColumn, and their order must match the visible-column
        ' loops in DispListView and DispListViewItem, which fill sub items by position.
        CSubjectContent.ResetListColumns(m_ParameterInfo.PageNameListColumn, lstTitle)
    End Sub

#End Region

#Region "GET Ternam Data"

    ''' <summary>
    ''' Item number 0 gives the status text for EditFlag, 1 the range of program keys the page
    ''' covers, 2 the page name, and any other number an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objPageNameSetting As CProgramPageName, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objPageNameSetting.EditFlag)
            Case 1
                Dim intPage As Integer
                Dim intNumberKeyPerPage As Integer
                Dim intBegin As Integer
                Dim intEnd As Integer
                intPage = Convert.ToInt32(objPageNameSetting.Index)
                intNumberKeyPerPage = Convert.ToInt32(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramKeyPerPage)
                ' For page 3 with 10 keys per page, begin is 21 and end is 30; if MaxValue is 25,
                ' end is clamped to 25.
                intBegin = (intPage - 1) * intNumberKeyPerPage + 1
                intEnd = intNumberKeyPerPage * intPage
                If intEnd > Convert.ToInt32(m_DeviceInfo.DeviceData.Address.ProgramKeyConfiguration.MaxValue) Then
                    intEnd = Convert.ToInt32(m_DeviceInfo.DeviceData.Address.ProgramKeyConfiguration.MaxValue)
                End If
                ' Both ends are zero-padded to three digits with one trailing space, so the
                ' example above gives "021 - 025 ".
                Return intBegin.ToString.PadLeft(3, "0"c) & " - " & intEnd.ToString.PadLeft(3, "0"c) & New String(Chr(32), 1)
            Case 2
                Return objPageNameSetting.Name
            Case Else
                Return ""
        End Select

    End Function

#End Region

#Region "Get Image"
    Private Function GetImageIndex(ByVal objPageNameSetting As CProgramPageName) As Integer
        Dim intImageIndex As Integer = IMAGE_INDEX_NO_ENTRY
        ' An ADD flag shows the IMAGE_INDEX_DELETE icon and a DELETE flag shows no-entry; any
        ' other flag shows registered or no-entry, depending on IsEntry.
        Select Case objPageNameSetting.EditFlag
            Case CEnumDefine.EEditFlag.ADD
                intImageIndex = IMAGE_INDEX_DELETE
            Case CEnumDefine.EEditFlag.DELETE
                intImageIndex = IMAGE_INDEX_NO_ENTRY
            Case Else
                If objPageNameSetting.IsEntry = True Then
                    intImageIndex = IMAGE_INDEX_REGISTED
                Else
                    intImageIndex = IMAGE_INDEX_NO_ENTRY
                End If
        End Select

        Return intImageIndex

    End Function
#End Region

#Region "LIST VIEW FUNCTION"

    '--Display list view base on data type and data in device data object
    Public Sub DispListView()

        '--Change cursor type
        Me.Cursor = Cursors.WaitCursor

        '--Clear all items before update data
        lstTitle.BeginUpdate()
        lstTitle.Items.Clear()
        ' The sorter is removed so that rows are added in list order.
        lstTitle.ListViewItemSorter = Nothing
        '--Init ListView item and insert wipe data list
        Dim objListViewItem As ListViewItem
        Dim intColumsCounter As Integer

        For Each objPageNameSetting As CProgramPageName In m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList
            objListViewItem = lstTitle.Items.Add(GetItemData(objPageNameSetting, 0), GetImageIndex(objPageNameSetting))
            With m_ParameterInfo.PageNameListColumn
                ' Column 0 is already filled by the item text, so the loop starts at 1; hidden
                ' columns get no sub item, so sub item positions count visible columns only.
                For intColumsCounter = 1 To m_ParameterInfo.PageNameListColumn.Count - 1
                    If m_ParameterInfo.PageNameListColumn(intColumsCounter).ColumnVisible Then
                        objListViewItem.SubItems.Add(GetItemData(objPageNameSetting, m_ParameterInfo.PageNameListColumn(intColumsCounter).ItemNo))
                    End If
                Next
                ' Index is taken as one-based, so Index 1 gives Tag 0; GetObjectIndex reads this
                ' back as the position in ProgramPageNameList.
                objListViewItem.Tag = Convert.ToInt32(objPageNameSetting.Index) - 1
            End With

        Next
        lstTitle.EndUpdate()

        ' Selects the first row when nothing is selected, so the buttons below have a target.
        If lstTitle.Items.Count > 0 AndAlso lstTitle.SelectedItems.Count = 0 Then
            lstTitle.Items(0).Selected = True
        End If

        SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Sets the shared index that GetObject on the next line reads.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objPageNameSetting As CProgramPageName = GetObject
        Dim intColumsCounter As Integer
        Dim intIndex As Integer = 0

        objListViewItem.ImageIndex = GetImageIndex(objPageNameSetting)

        objListViewItem.SubItems(intIndex).Text = GetItemData(objPageNameSetting, 0)
        With m_ParameterInfo.PageNameListColumn
            For intColumsCounter = 1 To m_ParameterInfo.PageNameListColumn.Count - 1
                If m_ParameterInfo.PageNameListColumn(intColumsCounter).ColumnVisible Then
                    ' Advances only for visible columns, mirroring how DispListView added the sub
                    ' items.
                    intIndex = intIndex + 1
                    objListViewItem.SubItems(intIndex).Text = GetItemData(objPageNameSetting, m_ParameterInfo.PageNameListColumn(intColumsCounter).ItemNo)
                End If
            Next

        End With
    End Sub

    '--Get object from list base on index
    Private Property GetObject() As CProgramPageName
        Get
            ' Reads the shared intObjectIndex, so every caller must set it first; the setter
            ' writes to the same position.
            Return m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(intObjectIndex)
        End Get

        Set(ByVal Value As CProgramPageName)
            m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(intObjectIndex) = Value
        End Set
    End Property

    '--Get index object of select list item
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32((intListViewItem.Tag))
    End Function

    ''' <summary>
    ''' Returns Nothing when nothing is selected; otherwise it also moves intObjectIndex to the
    ''' selected entry.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CProgramPageName
        Dim intIndex As Integer = SelectedObjectIndex(intSelectedIndex)
        If intIndex < 0 Then
            Return Nothing
        End If

        intObjectIndex = intIndex
        Return GetObject()
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        End If

        ' intSelectedIndex is a position within SelectedItems, not within the whole list.
        Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
    End Function
#End Region

    Private Sub MfpPageNameSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        '--Dispaly list view at form load
        DispListView()
    End Sub

    Public Sub SetButtonsEnabled()
        ' No selection disables both commands, one selection allows editing, and several
        ' selections allow only deleting, and only if any of them is an entry.
        Select Case lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)

            Case 1
                Dim objPageNameSetting As CProgramPageName = SelectedObject(0)
                SetEnabledEditButton(True)
                ' A single selection can be deleted only when the entry reports IsExist.
                If objPageNameSetting.IsExist Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                End If
            Case Else
                SetEnabledEditButton(False)
                ' isEnableDeleteButton also moves intObjectIndex to the last item it checked.
                SetEnabledDeleteButton(isEnableDeleteButton)
        End Select

    End Sub

    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        ' Also keeps the parent device view's Modify menu item in step with the buttons.
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A double-click runs the same path as the Edit button, then refreshes the buttons for the
        ' resulting selection.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' Shared cursor into ProgramPageNameList that GetObject reads; several methods overwrite it as
    ''' a side effect.
    ''' </summary>
    Private intObjectIndex As Integer

    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Nothing changes unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
            Dim objPageNameSetting As CProgramPageName = SelectedObject(i)

            ' NO_ACTION and DELETE_DOWNLOAD become ADD; MODIFY, EDIT and ADD_DOWNLOAD become
            ' DELETE; any other flag is left as it is.
            Select Case objPageNameSetting.EditFlag
                Case CEnumDefine.EEditFlag.NO_ACTION, CEnumDefine.EEditFlag.DELETE_DOWNLOAD
                    objPageNameSetting.EditFlag = CEnumDefine.EEditFlag.ADD
                Case CEnumDefine.EEditFlag.MODIFY
                    objPageNameSetting.EditFlag = CEnumDefine.EEditFlag.DELETE
                Case CEnumDefine.EEditFlag.EDIT, CEnumDefine.EEditFlag.ADD_DOWNLOAD
                    objPageNameSetting.EditFlag = CEnumDefine.EEditFlag.DELETE
            End Select

            objPageNameSetting.SetDefault(False)

            ' Redraws the row from its Tag, which also resets intObjectIndex to the same entry.
            DispListViewItem(lstTitle.SelectedItems(i))
        Next

        SetButtonsEnabled()
        lstTitle.Focus()

        ' Refreshes the parent tree so that it shows the changed flags.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' Recomputes each row's EditFlag by comparing the live entry with the entry at the same
    ''' position in DeviceDataB02, then redraws the row.
    ''' </summary>
    Private Sub setListViewItemStatus()
        Dim intCount As Integer
        For intCount = 0 To lstTitle.Items.Count - 2
            intObjectIndex = intCount
            ' Stops the whole pass at the first entry whose original flag is DELETE and whose
            ' current flag is MODIFY.
            If Me.GetOriginalInfo(intCount).EditFlag = CEnumDefine.EEditFlag.DELETE AndAlso Me.GetObject.EditFlag = CEnumDefine.EEditFlag.MODIFY Then
                Exit For
            End If
            'Keep Original EditFlag
            Dim intOrgEditflag As CEnumDefine.EEditFlag = Me.GetOriginalInfo(intCount).EditFlag

            ' An entry equal to its original gets the original flag back; otherwise an originally
            ' deleted entry becomes MODIFY, a non-entry becomes ADD, and any other entry becomes
            ' NO_ACTION.
            If GetObject.Equals(Me.GetOriginalInfo(intCount)) Then
                GetObject.EditFlag = intOrgEditflag
            ElseIf GetObject.Equals(Me.GetOriginalInfo(intCount)) Then
                GetObject.EditFlag = intOrgEditflag
            Else
                'is Delete
                If intOrgEditflag = CEnumDefine.EEditFlag.DELETE Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.MODIFY
                Else
                    'is not entry
                    If GetObject.IsEntry = False Then
                        GetObject.EditFlag = CEnumDefine.EEditFlag.ADD
                    Else
                        'entry data
                        GetObject.EditFlag = CEnumDefine.EEditFlag.NO_ACTION
                    End If
                End If
            End If

            Me.DispListViewItem(lstTitle.Items(intCount))
        Next
    End Sub

    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CProgramPageName
        ' Reads DeviceDataB02 at the same position as the live list, so both lists are taken to
        ' line up entry by entry.
        Return m_DeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(intIndex)
    End Function

    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        '---Display edit form to insert change data
        Dim fAdd_Edit As New FPageNameEdit(m_ParameterInfo, m_DeviceInfo, DefAddress_PageNameList.Name)

        '---Init value for edit form
        intObjectIndex = SelectedObjectIndex(0)
        ' The edit target is the first selected row; the form also gets the current list, the
        ' key-range text from GetItemData item 1 and the DeviceDataB02 list.
        fAdd_Edit.EditIndex = intObjectIndex
        fAdd_Edit.EditPageName = m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Copy()
        fAdd_Edit.PageLenge = Me.GetItemData(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(intObjectIndex), 1)
        fAdd_Edit.OriginalPageName = m_DeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Copy()

        If fAdd_Edit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim intOrgEditflag As CEnumDefine.EEditFlag = Me.GetOriginalInfo(intObjectIndex).EditFlag

            '---Update ProgramDestination data in original
            If fAdd_Edit.EditPageName.Item(intObjectIndex).Name.Equals(Me.GetOriginalInfo(intObjectIndex).Name) Then
                ' A name the dialog leaves equal to the original restores the original flag; a
                ' different name turns DELETE_DOWNLOAD into NO_ACTION and DELETE into MODIFY and
                ' leaves other flags as they are.
                GetObject.EditFlag = intOrgEditflag
            Else

                Select Case intOrgEditflag
                    Case CEnumDefine.EEditFlag.DELETE_DOWNLOAD
                        GetObject.EditFlag = CEnumDefine.EEditFlag.NO_ACTION
                    Case CEnumDefine.EEditFlag.DELETE
                        GetObject.EditFlag = CEnumDefine.EEditFlag.MODIFY
                End Select
            End If
            ' The name is written back only after the flag is decided, so that comparison used the
            ' dialog's name against the DeviceDataB02 name.
            GetObject.Name = fAdd_Edit.EditPageName.Item(intObjectIndex).Name
            GetObject.IsEntry = True
            DispListViewItem(lstTitle.SelectedItems(0))
        End If

        SetButtonsEnabled()
        ' The dialog is disposed whether or not it returned OK.
        fAdd_Edit.Dispose()
        fAdd_Edit = Nothing
        lstTitle.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    Private Function isEnableDeleteButton() As Boolean

        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
            ' Moves intObjectIndex as it scans; it returns True at the first selected entry whose
            ' IsEntry is set.
            intObjectIndex = GetObjectIndex(lstTitle.SelectedItems(i))
            If Me.GetObject.IsEntry Then
                Return True
            End If
        Next
        Return False
    End Function


End Class
End Namespace
