' Lists the device's simple-server-group server entries, keeps the edit and delete commands in
' step with the selection, and writes edits and deletions into the working device data. Each row's
' Tag holds a zero-based position into SimpleServerGroupServerInfoList, and GetObjectIndex,
' SelectedObject and GetObject use it to reach the entry in DeviceData. DeviceDataB02 holds the
' matching original entries, which are compared against after edits and used by RollbackOrijin.
' Load fills the list, list events re-run SetButtonsEnabled, and the edit and delete handlers
' change data, redraw rows, call RollbackOrijin and refresh the tree. GetObject reads whatever
' intObjectIndex was last set to, so callers set the index first.
#Region " Import Namespace "
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
#End Region

Namespace GUI.MdiChild.AuthSetting
Public Class MfpSimpleServerGroupServerInfo
#Region "Declare"
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' Zero-based position that GetObject reads and writes; SelectedObject, DispListViewItem and
    ''' DialogToObject each overwrite it, so it reflects the last of these calls.
    ''' </summary>
    Private intObjectIndex As Integer

    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        ' InitializeComponent must run before myInit, because myInit styles and wires controls
        ' that it creates.
        Me.InitializeComponent()
        myInit()
    End Sub
#End Region

#Region "Initialize Method"

    Private Sub myInit()
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        Library.CFormUtility.SetResourceContext(Me, EditContextMenu)

        InitListView()

        ' These handlers are attached here rather than with Handles; all three end by recomputing
        ' which buttons are enabled.
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    Private Sub InitListView()
        Library.CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, ctlIconList.Items, True)
        ' The same column collection decides which sub-items DispListView and DispListViewItem
        ' add, so header columns and row cells line up.
        CAuthSimpleServerGroupServerInfo.ResetListColumns(m_ParameterInfo.SimpleServerGroupServerInfoListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' Maps a column's item number to cell text: 0 status, 1 the index padded to two digits plus a
    ''' trailing space (Index 3 gives "03 "), 2 server kind, 3 server address, any other number an
    ''' empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objSimpleServerGroupServerInfo As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo, ByVal intItemNo As Integer) As String

        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objSimpleServerGroupServerInfo.EditFlag)
            Case 1
                ' PadLeft only pads, so an index of 100 stays "100 " with no truncation.
                Return CType(objSimpleServerGroupServerInfo.Index, String).PadLeft(2, CType("0", Char)) & New String(" "c, 1)

            Case 2
                Return m_ParameterInfo.GetServerKind(objSimpleServerGroupServerInfo)
            Case 3
                Return m_ParameterInfo.GetServerAddress(objSimpleServerGroupServerInfo)
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Rebuilds every row from the data list, then selects a row and updates the buttons.
    ''' </summary>
    Private Sub DispListView()
        Me.Cursor = Cursors.WaitCursor

        lstTitle.BeginUpdate()

        lstTitle.Items.Clear()
        ' With the sorter removed, rows stay in the data list's order, so row order matches list
        ' position.
        lstTitle.ListViewItemSorter = Nothing

        Dim objListViewItem As ListViewItem
        Dim intCol As Integer
        For Each objSimpleServerGroupServerInfoList As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo In Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList
            objListViewItem = lstTitle.Items.Add(Me.GetItemData(objSimpleServerGroupServerInfoList, 0), GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objSimpleServerGroupServerInfoList.EditFlag))
            ' Column 0 is the item's own text (status); from column 1 on, only visible columns add
            ' sub-items, and each uses its ItemNo, not its position, to pick the text.
            For intCol = 1 To m_ParameterInfo.SimpleServerGroupServerInfoListColumn.Count - 1
                If m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intCol).ColumnVisible Then
                    objListViewItem.SubItems.Add(Me.GetItemData(objSimpleServerGroupServerInfoList, m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intCol).ItemNo))
                End If
            Next
            ' Tag is Index minus one, e.g. Index 1 gives position 0; lookups through the Tag reach
            ' the right entry only when each Index equals its list position plus one.
            objListViewItem.Tag = Convert.ToInt32(objSimpleServerGroupServerInfoList.Index) - 1
        Next

        lstTitle.EndUpdate()

        ' Items.Clear emptied the selection, so whenever rows exist the first row ends up selected
        ' here and the buttons have a target.
        If lstTitle.Items.Count > 0 Then
            If lstTitle.SelectedItems.Count = 0 Then
                lstTitle.Items(0).Selected = True
            End If
        End If

        SetButtonsEnabled()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Refreshes one row in place, relying on it having one sub-item per visible column as
    ''' DispListView built it; it also moves intObjectIndex to that row's entry.
    ''' </summary>
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Me.intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objSimpleServerGroupServerInfo As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo = GetObject
        objListViewItem.ImageIndex = GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objSimpleServerGroupServerInfo.EditFlag)

        Dim intCol As Integer
        Dim intItem As Integer = 0

        objListViewItem.SubItems(intItem).Text = Me.GetItemData(objSimpleServerGroupServerInfo, 0)
        For intCol = 1 To m_ParameterInfo.SimpleServerGroupServerInfoListColumn.Count - 1
            If m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intCol).ColumnVisible Then
                intItem = intItem + 1
                objListViewItem.SubItems(intItem).Text = Me.GetItemData(objSimpleServerGroupServerInfo, m_ParameterInfo.SimpleServerGroupServerInfoListColumn(intCol).ItemNo)
            End If
        Next
    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' Both getter and setter go through intObjectIndex; DialogToObject uses the setter to replace
    ''' the list element.
    ''' </summary>
    Private Property GetObject() As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo
        Get
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intObjectIndex) = Value
        End Set
    End Property

#End Region

#Region "Control Methods"

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Returns Nothing when no row is selected, leaving intObjectIndex at -1.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo
        intObjectIndex = Me.SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        End If
        Return GetObject
    End Function

    ''' <summary>
    ''' intSelectedIndex counts within the selection, not the list: 0 is the first selected row,
    ''' whatever its list position.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstTitle.SelectedItems.Count = 0 Then Return -1
        Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
    End Function

    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
    End Sub

#End Region

    ''' <summary>
    ''' The list is first filled when the control loads, not in the constructor.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DispListView()
    End Sub

#Region "Control Methods"

    ''' <summary>
    ''' No selection disables both commands; one selected row enables edit, and enables delete only
    ''' when its entry IsExist; several rows disable edit and let GetSelectedRowStatus decide
    ''' delete.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim intExistCount As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False
        Select Case lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                Exit Sub
            Case 1
                Dim objSimpleServerGroupServerInfo As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo = SelectedObject(0)

                SetEnabledEditButton(True)

                If (objSimpleServerGroupServerInfo.IsExist()) Then
                    SetEnabledDeleteButton(True)
                    Exit Sub
                Else
                    SetEnabledDeleteButton(False)
                    Exit Sub
                End If
            Case Else
                ' Example: three rows selected, two existing and none deleted, gives bolDeleted
                ' False, so delete stays enabled.
                GetSelectedRowStatus(intExistCount, bolAllEdited, bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledEditButton(False)
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Counts IsEntry, IsExist and IsDeleted over the selected rows; bolDeleted becomes True when
    ''' no selected row exists or any selected row is deleted, e.g. two existing rows with one
    ''' deleted disables delete. Each SelectedObject call moves intObjectIndex.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        Dim i As Integer
        Dim EditedRowCount As Integer = 0
        Dim ExistRowCount As Integer = 0
        Dim DeletedRowCount As Integer = 0
        For i = 0 To lstTitle.SelectedItems.Count - 1
            With SelectedObject(i)
                If .IsEntry() Then EditedRowCount = EditedRowCount + 1
                If .IsExist() Then ExistRowCount = ExistRowCount + 1
                If .IsDeleted() Then DeletedRowCount = DeletedRowCount + 1
            End With
        Next i
        If ExistRowCount = 0 Then objDataExist = CParameterInfo.DataExistStatus.NoEntryData Else objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        If EditedRowCount = lstTitle.SelectedItems.Count Then bolAllEdited = True Else bolAllEdited = False
        If ExistRowCount > 0 Then
            If DeletedRowCount > 0 Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If
    End Sub

    ''' <summary>
    ''' Button, context-menu item and the device view's main Modify item are switched together so
    ''' every path to editing agrees.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_Acs.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Same pattern for removal: button, context-menu item and the device view's Remove item.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

#End Region

#Region "ListView Eevents"

    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Double-click goes through the edit button, so it behaves exactly as the Edit command.
        btnEdit_Acs.PerformClick()

        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

#End Region

#Region "Context Menu Events"

    ''' <summary>
    ''' Context-menu commands delegate to the buttons so the logic lives in one handler each.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_Acs.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

#End Region

#Region "Control Events"

    ''' <summary>
    ''' First pass: if any selected entry's Index matches ServerSelect1 or ServerSelect2 of a group
    ''' that IsEntryInfo, an error is shown and nothing is deleted, even for the other selected
    ''' rows. Values are compared as strings.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        Dim i As Integer
        For i = 0 To lstTitle.SelectedItems.Count - 1
            For Each objGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo In Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList
                If objGroupInfo.IsEntryInfo Then
                    If objGroupInfo.ServerSelect1.ToString() = SelectedObject(i).Index.ToString() Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInSimpleServerGroup", "")
                        Exit Sub
                    End If

                    If objGroupInfo.ServerSelect2.ToString() = SelectedObject(i).Index.ToString() Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInSimpleServerGroup", "")
                        Exit Sub
                    End If
                End If
            Next
        Next

        ' After confirmation, Entry or Delete becomes NoEntry, while Existing, Registered or Edit
        ' become Deleted; other flags are left as they are. SetDefault then resets the entry's
        ' contents.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            Dim objSimpleServerGroupServerInfo As UserAuth.Parameter.CSimpleServerGroupServerInfo

            For i = 0 To lstTitle.SelectedItems.Count - 1
                objSimpleServerGroupServerInfo = SelectedObject(i)

                Select Case objSimpleServerGroupServerInfo.EditFlag
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Entry, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete
                        objSimpleServerGroupServerInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Existing, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Registered
                        objSimpleServerGroupServerInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Deleted
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit
                        objSimpleServerGroupServerInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Deleted
                End Select

                objSimpleServerGroupServerInfo.SetDefault()

                ' Row i of the selection is redrawn with its new status and reset values.
                DispListViewItem(lstTitle.SelectedItems(i))
            Next

            SetButtonsEnabled()
            ' Its return value is ignored here; the call may restore entries whose only
            ' differences from the originals are in content.
            RollbackOrijin()

            lstTitle.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Reads the entry at the same position from DeviceDataB02, the comparison source for
    ''' DialogToObject.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As UserAuth.Parameter.CSimpleServerGroupServerInfo
        Return Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intIndex)
    End Function

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_Acs.Click

        ' Editing works on the first selected row only; the buttons keep Edit enabled only when
        ' exactly one row is selected.
        Dim intObjectIndex1 As Integer = SelectedObjectIndex(0)

        Dim myFEdit As AuthServer.FEditSimpleServerGroupServer = New AuthServer.FEditSimpleServerGroupServer(m_ParameterInfo, m_DeviceInfo)

        With myFEdit
            ' The dialog gets copies, so cancelling leaves DeviceData and DeviceDataB02 unchanged.
            .EditSimpleServerGroupServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intObjectIndex1).Copy()
            .OriginalSimpleServerGroupServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(intObjectIndex1).Copy()
        End With

        If CType(myFEdit, Form).ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim objSimpleServerGroupServerInfo As UserAuth.Parameter.CSimpleServerGroupServerInfo = myFEdit.EditSimpleServerGroupServerInfo
            ' Only an OK result writes the dialog's entry back, through DialogToObject.
            DialogToObject(objSimpleServerGroupServerInfo, intObjectIndex1)

            DispListViewItem(lstTitle.SelectedItems(0))
        End If

        SetButtonsEnabled()
        myFEdit.Dispose()
        myFEdit = Nothing

        RollbackOrijin()

        lstTitle.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' If the edited entry equals the original, the original flag is restored, undoing earlier edit
    ''' marks. Otherwise an original Delete becomes Entry and Deleted becomes Edit, both marked
    ''' IsEntryInfo; other original flags keep what the dialog set.
    ''' </summary>
    Private Sub DialogToObject(ByRef objSimpleServerGroupServerInfo As DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo, ByVal intObjectIndex1 As Integer)
        Dim EditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag = Me.GetOriginalInfo(intObjectIndex1).EditFlag
        If objSimpleServerGroupServerInfo.Equals(GetOriginalInfo(intObjectIndex1)) Then
            objSimpleServerGroupServerInfo.EditFlag = EditFlag
        Else
            Select Case EditFlag
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete
                    objSimpleServerGroupServerInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Entry
                    objSimpleServerGroupServerInfo.IsEntryInfo = True
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Deleted
                    objSimpleServerGroupServerInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit
                    objSimpleServerGroupServerInfo.IsEntryInfo = True
            End Select
        End If

        ' The index must be set before the GetObject setter runs, since the setter writes at
        ' intObjectIndex.
        Me.intObjectIndex = intObjectIndex1
        GetObject = objSimpleServerGroupServerInfo

    End Sub

    ''' <summary>
    ''' Returns False at once when the lists are equal. Otherwise, if any position differs from
    ''' DeviceDataB02 in EditFlag or IsEntry, it returns True and changes nothing. If none do, each
    ''' differing entry is replaced by a copy of its original and it returns False. Both lists are
    ''' walked by the same positions.
    ''' </summary>
    Private Function RollbackOrijin() As Boolean
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList) Then

            Dim i, j As Integer

            For i = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Count - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).EditFlag) Then
                    Return True
                End If

                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).IsEntry().Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(i).IsEntry()) Then
                    Return True
                End If
            Next

            For j = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.Count - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(j).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(j)) Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(j) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList(j).Copy()
                End If
            Next j
        End If
        Return False
    End Function
#End Region

    Public Sub Refrash()

    End Sub
End Class
End Namespace
