' Shows the device's e-mail subject list in a list view and lets the user edit a title, mark
' subjects for deletion or choose the default subject. Each change is recorded as an edit flag on
' the working settings in DeviceData, and the values in DeviceDataB02 serve as the originals to
' compare against. DispListView builds one row per setting and stores the setting's zero-based
' list index in the row's Tag. GetObjectIndex, SelectedObject and GetObject then reach the
' underlying setting through the shared field intObjectIndex, so that field must be set before
' GetObject is read. After a change, SetButtonsEnabled refreshes the buttons and menus, and
' UpdateTree is called.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Option
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.SubjectContext
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Util
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater

Namespace GUI.MdiChild.AddressSetting

Public Class MfpTitleSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Icon indices that GetImageIndex returns for each row: a registered entry, an item marked for
    ''' deletion, and no entry.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Current default subject number, re-read from the device data on every DispListView call and
    ''' compared by IsDefault and setListViewItemStatus.
    ''' </summary>
    Private myDefaultSubjectNo As String

    ''' <summary>
    ''' Default subject number captured once at load, used as the baseline to tell whether the
    ''' default has moved since then.
    ''' </summary>
    Private myOriginalDefaultSubjectNo As String

    ''' <summary>
    ''' Shared cursor into SubjectSettingList for GetObject; SelectedObject, DispListViewItem,
    ''' isEnableDeleteButton, setListViewItemStatus and the edit handler all overwrite it as a side
    ''' effect.
    ''' </summary>
    Private intObjectIndex As Integer

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

    ''' <summary>
    ''' Runs after InitializeComponent because it styles and wires designer-created controls; the
    ''' list's mouse, key and double-click handlers are attached here rather than declaratively.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'set the style
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        InitListView()

        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)
        ' SubjectListColumn also decides which sub-items DispListView and DispListViewItem fill,
        ' so the columns and the cell positions stay aligned.
        CSubjectContent.ResetListColumns(m_ParameterInfo.SubjectListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' Maps item number 0 to status text, 1 to the subject number and 2 to the title; any other
    ''' number yields an empty cell. Example: SubjectNo "3" becomes "03 " normally and "03*" when it
    ''' is the default, so the cell is always three characters wide.
    ''' </summary>
    Private Function GetItemData(ByVal objSubjectSetting As CSubjectSetting, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objSubjectSetting.EditFlag)
            Case 1
                Dim strSubjectNo As String = objSubjectSetting.SubjectNo.PadLeft(2, "0"c)
                If Not objSubjectSetting.IsDefault(myDefaultSubjectNo) Then
                    strSubjectNo += New String(" "c, 1)
                Else
                    strSubjectNo += "*"
                End If
                Return strSubjectNo
            Case 2
                Return CStr(objSubjectSetting.SubjectTitle)

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' An UnDo item shows the no-entry icon even if IsEntry is set; apart from Delete and UnDo, the
    ''' icon depends only on IsEntry.
    ''' </summary>
    Private Function GetImageIndex(ByVal objSubjectSetting As CSubjectSetting) As Integer
        Dim intImgIdx As Integer = IMAGE_INDEX_NO_ENTRY
        Select Case objSubjectSetting.EditFlag
            Case CEnumDefine.EEditFlag.Delete
                intImgIdx = IMAGE_INDEX_DELETE
            Case CEnumDefine.EEditFlag.UnDo
                intImgIdx = IMAGE_INDEX_NO_ENTRY
            Case Else
                If objSubjectSetting.IsEntry Then
                    intImgIdx = IMAGE_INDEX_REGISTED
                Else
                    intImgIdx = IMAGE_INDEX_NO_ENTRY
                End If
        End Select
        Return intImgIdx
    End Function

    ''' <summary>
    ''' Rebuilds every row from the working subject list and refreshes the cached default number
    ''' first, so that the "*" marker follows the current default.
    ''' </summary>
    Public Sub DispListView()
        Me.Cursor = Cursors.WaitCursor

        myDefaultSubjectNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo

        'Begin update(Load and Sort)
        lstTitle.BeginUpdate()
        lstTitle.Items.Clear()
        ' Removing the sorter keeps rows in the order they are added, which is the order of
        ' SubjectSettingList.
        lstTitle.ListViewItemSorter = Nothing
        Dim item As System.Windows.Forms.ListViewItem

        For Each objSubjectSetting As CSubjectSetting In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList
            'must have this object
            item = lstTitle.Items.Add(GetItemData(objSubjectSetting, 0), GetImageIndex(objSubjectSetting))
            'other item
            For i As Integer = 1 To m_ParameterInfo.SubjectListColumn.Count - 1
                If m_ParameterInfo.SubjectListColumn.Item(i).ColumnVisible Then
                    item.SubItems.Add(GetItemData(objSubjectSetting, m_ParameterInfo.SubjectListColumn.Item(i).ItemNo))
                End If
            Next
            ' The Tag holds the subject number minus one, e.g. SubjectNo "05" gives index 4, and
            ' later lookups use it as the index into SubjectSettingList.
            item.Tag = CType(Convert.ToInt32(objSubjectSetting.SubjectNo) - 1, Object)
        Next

        lstTitle.EndUpdate()

        ' The items were just cleared, so nothing is selected at this point, and a non-empty list
        ' always ends with its first row selected.
        If lstTitle.Items.Count > 0 AndAlso lstTitle.SelectedItems.Count = 0 Then
            lstTitle.Items(0).Selected = True
        End If

        SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refreshes one existing row in place; intColOrder advances only for visible columns so it
    ''' lands on the same sub-item positions DispListView created.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        intObjectIndex = GetObjectIndex(objListViewItem)
        Dim objSubjectSetting As CSubjectSetting = GetObject

        objListViewItem.ImageIndex = GetImageIndex(objSubjectSetting)

        Dim intColIndex As Integer
        Dim intColOrder As Integer = 0
        objListViewItem.SubItems(intColOrder).Text = GetItemData(objSubjectSetting, 0)
        For intColIndex = 1 To m_ParameterInfo.SubjectListColumn.Count - 1
            If m_ParameterInfo.SubjectListColumn.Item(intColIndex).ColumnVisible Then
                intColOrder += 1
                objListViewItem.SubItems(intColOrder).Text = GetItemData(objSubjectSetting, m_ParameterInfo.SubjectListColumn.Item(intColIndex).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads or replaces the working setting at intObjectIndex, so callers must set that field
    ''' first.
    ''' </summary>
    Private Property GetObject() As CSubjectSetting
        Get
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(intObjectIndex)
        End Get
        Set(ByVal value As CSubjectSetting)
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(intObjectIndex) = value
        End Set
    End Property

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Resolves the nth selected row to its setting and also leaves intObjectIndex pointing at it;
    ''' it returns Nothing when nothing is selected.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CSubjectSetting
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        Else
            Return GetObject
        End If
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        Else
            Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
        End If
    End Function


    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The list is shown before the baseline is taken, and both read the same device value, so the
    ''' baseline starts equal to myDefaultSubjectNo.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DispListView()

        myOriginalDefaultSubjectNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo
    End Sub
    '----------------------------------------
    ' set status of buttons
    '----------------------------------------
    Public Sub SetButtonsEnabled()
        ' One selection allows edit; it allows set-default only for a non-default item, and allows
        ' delete and set-default only if IsExist holds. Several selections allow only delete, and
        ' only when at least one selected item has an entry.
        Select Case lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultSettingButton(False)
            Case 1
                SetEnabledEditButton(True)
                SetEnabledDefaultSettingButton(Not SelectedObject(0).IsDefault(myDefaultSubjectNo))
                If SelectedObject(0).IsExist() Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                    SetEnabledDefaultSettingButton(False)
                End If
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDefaultSettingButton(False)
                SetEnabledDeleteButton(isEnableDeleteButton())
        End Select

    End Sub

    ''' <summary>
    ''' Each enable helper keeps the form button, the context menu item and the main view's menu
    ''' item in step.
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

    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        btnDefaultSetting_Acs.Enabled = bEnabled
        ctmDefaultSetting.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' Edit button
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Double-click goes through the edit button's click path, then the button state is
        ' refreshed.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''  Edit/Delete button
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDefaultSetting_Acs.PerformClick()
    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Selected items that already exist on the device move from NoEdit or Modify to Delete,
        ' while pending additions, including imported ones, become UnDo. Other flags are left as
        ' they are, and every selected item loses default status.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
                Select Case SelectedObject(i).EditFlag
                    Case CEnumDefine.EEditFlag.NoEdit, CEnumDefine.EEditFlag.Modify
                        SelectedObject(i).EditFlag = CEnumDefine.EEditFlag.Delete
                    Case CEnumDefine.EEditFlag.Add
                        SelectedObject(i).EditFlag = CEnumDefine.EEditFlag.UnDo
                    Case CEnumDefine.EEditFlag.ImportedAdd, CEnumDefine.EEditFlag.ImportedModify
                        SelectedObject(i).EditFlag = CEnumDefine.EEditFlag.UnDo
                End Select
                SelectedObject(i).SetDefault(False)
                ' SelectedObject(i) has just set intObjectIndex for row i, which DispListViewItem
                ' recomputes from the same row's Tag.
                DispListViewItem(lstTitle.SelectedItems(i))
            Next

            SetButtonsEnabled()
            lstTitle.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

        End If
    End Sub

    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The row position is saved now because DispListView clears the list and then selects only
        ' the first row.
        Dim index As Integer = lstTitle.SelectedIndices(0)
        ' Parses the number cell, e.g. "03 " becomes 3 and is stored as "3" without padding; the
        ' button is enabled only for a non-default row, so the cell ends in a space rather than
        ' "*".
        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo = Convert.ToInt32(lstTitle.SelectedItems(0).SubItems(1).Text).ToString()
        DispListView()

        lstTitle.SelectedItems.Clear()
        lstTitle.Items(index).Selected = True

        ' Changing the default can affect the flags of both the old and the new default item, so
        ' every row's flag is recomputed and every row redrawn.
        Call setListViewItemStatus()
        For Each objItem As ListViewItem In lstTitle.Items
            DispListViewItem(objItem)
        Next

        SetButtonsEnabled()
        lstTitle.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Pairs each working setting with the original at the same position and derives its flag. If
    ''' it matches the original and the default is unchanged, the original flag returns. If it is
    ''' the old or new default, Modify and UnDo become NoEdit. If it still matches the original, the
    ''' original flag returns. Otherwise the flag is Add, Delete or NoEdit.
    ''' </summary>
    Private Sub setListViewItemStatus()
        Dim indexCount As Integer = 0

        indexCount = 0
        While indexCount < lstTitle.Items.Count
            intObjectIndex = indexCount
            Dim tempOriginalFlag = GetOriginalInfo(indexCount).EditFlag

            ' An item that was UnDo originally and is now Add keeps its flag; later items are
            ' still recomputed.
            If tempOriginalFlag = CEnumDefine.EEditFlag.UnDo AndAlso GetObject.EditFlag = CEnumDefine.EEditFlag.Add Then
                indexCount += 1
                Continue While
            End If

            Dim originalFlag As CEnumDefine.EEditFlag = GetOriginalInfo(indexCount).EditFlag
            If (GetObject.Equals(GetOriginalInfo(indexCount)) AndAlso myOriginalDefaultSubjectNo.Equals(myDefaultSubjectNo)) Then
                GetObject.EditFlag = originalFlag

            ElseIf myOriginalDefaultSubjectNo.Equals(GetObject.SubjectNo) OrElse myDefaultSubjectNo.Equals(GetObject.SubjectNo) Then
                If GetObject.EditFlag = CEnumDefine.EEditFlag.Modify OrElse GetObject.EditFlag = CEnumDefine.EEditFlag.UnDo Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.NoEdit
                End If

            ElseIf GetObject.Equals(GetOriginalInfo(indexCount)) Then
                GetObject.EditFlag = originalFlag

            Else
                ' A differing item that was originally UnDo counts as a new addition; a differing
                ' item with no entry counts as a deletion.
                If originalFlag = CEnumDefine.EEditFlag.UnDo Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.Add
                ElseIf GetObject.IsEntry = False Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.Delete
                Else
                    GetObject.EditFlag = CEnumDefine.EEditFlag.NoEdit
                End If
            End If

            indexCount += 1
        End While
    End Sub

    ''' <summary>
    ''' DeviceDataB02 holds the settings as they were originally, indexed in step with the working
    ''' list.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CSubjectSetting
        Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(intIndex)
    End Function

    ''' <summary>
    ''' The dialog works on copies of the working and original scan settings, so Cancel leaves the
    ''' working data untouched; only on OK is the edited title copied back.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objSubjectEditForm As New FSubjectEdit(m_ParameterInfo, m_DeviceInfo, DefDevicePermanentSetting_Scan.SubjectInfoList.SubjectInfo.SubjectTitle)

        intObjectIndex = SelectedObjectIndex(0)
        objSubjectEditForm.EditIndex = intObjectIndex    'Set 0 as the default value, only one item is selected 
        objSubjectEditForm.EditScan = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy()
        objSubjectEditForm.OriginalScan = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy()

        If objSubjectEditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim origianlFlag As CEnumDefine.EEditFlag = GetOriginalInfo(intObjectIndex).EditFlag
            ' A title equal to the original restores the original flag; otherwise Modify becomes
            ' NoEdit, UnDo becomes Add and other flags are left unchanged.
            If objSubjectEditForm.EditScan.SubjectSettingList(intObjectIndex).SubjectTitle.Equals(GetOriginalInfo(intObjectIndex).SubjectTitle) Then
                GetObject.EditFlag = origianlFlag
            Else
                Select Case origianlFlag
                    Case CEnumDefine.EEditFlag.Modify
                        GetObject.EditFlag = CEnumDefine.EEditFlag.NoEdit
                    Case CEnumDefine.EEditFlag.UnDo
                        GetObject.EditFlag = CEnumDefine.EEditFlag.Add
                End Select
            End If
            GetObject.SubjectTitle = objSubjectEditForm.EditScan.SubjectSettingList(intObjectIndex).SubjectTitle
            ' Saving a title always marks the item as an entry, so it shows the registered icon
            ' unless its flag is Delete or UnDo.
            GetObject.IsEntry = True

            DispListViewItem(lstTitle.SelectedItems(0))

        End If

        SetButtonsEnabled()

        ' The form was shown modally with ShowDialog, so it is disposed explicitly once its data
        ' has been read.
        objSubjectEditForm.Dispose()
        objSubjectEditForm = Nothing
        lstTitle.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Uses row position rather than Tag as the list index and returns True as soon as any selected
    ''' item has an entry.
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
            intObjectIndex = lstTitle.SelectedItems.Item(i).Index
            If GetObject.IsEntry Then
                Return True
            End If
        Next
        Return False
    End Function
End Class
End Namespace
