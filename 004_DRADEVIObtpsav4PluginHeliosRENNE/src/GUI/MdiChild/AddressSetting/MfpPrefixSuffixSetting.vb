' Shows a device's scan prefix/suffix setting pairs in a list view, lets the user edit, delete and
' mark one pair as the default, and tracks an edit flag for each row. Current values are read and
' written in DeviceData, and the Original* properties read the same positions in DeviceDataB02 for
' comparison. The field intIndex is a shared row cursor: every helper sets it before reading or
' writing EditFlagData, PrefixData or SuffixData, so those properties always act on the row last
' chosen. On load the default number is captured and the list is built. Each button handler then
' changes the data, recomputes flags, redraws rows, refreshes button state and calls UpdateTree.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AddressSetting
Partial Public Class MfpPrefixSuffixSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The base constructor runs first so m_ParameterInfo and m_DeviceInfo exist, and
    ''' InitializeComponent must come before myInit because myInit styles the designer controls and
    ''' attaches handlers to lstData.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()
        myInit()
    End Sub

#End Region

#Region "Const"

    ''' <summary>
    ''' Image positions in imgState; GetImageIndex returns the literal values 0, 1 and 2, which
    ''' equal these constants.
    ''' </summary>
    Const IMAGE_INDEX_REGISTED As Integer = 0
    Const IMAGE_INDEX_DELETE As Integer = 1
    Const IMAGE_INDEX_NO_ENTRY As Integer = 2

#End Region

#Region "Field"

    '既定に設定されているPrefixSuffix番号
    Private myDefaultPrefixSuffixDefaultNo As String
    '元の既定に設定されているPrefixSuffix番号
    Private myOriginalDefaultPrefixSuffixDefaultNo As String

    ''' <summary>
    ''' Built in myInit with the title from the parameter info and used for the delete confirmation.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Shared row cursor read by every row property below. DispListView and DispListViewItem
    ''' declare locals with the same name that shadow it; the field is set by the helpers they call.
    ''' </summary>
    Private intIndex As Integer

#End Region

#Region "外部公開関数"

    ''' <summary>
    ''' Creates the message box, applies control styles and resources, prepares the list, then hooks
    ''' mouse, key and double-click events that all end by refreshing button state.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)
        InitListView()

        AddHandler lstData.MouseUp, AddressOf lstData_MouseUp
        AddHandler lstData.KeyUp, AddressOf lstData_KeyUp
        AddHandler lstData.DoubleClick, AddressOf lstData_DoubleClick
    End Sub

    Private Sub InitListView()
        ' Applies the list style with the context menu and state image list, then builds columns
        ' from the configured prefix/suffix column definitions.
        CFormUtility.SetListViewStyle(lstData, EditContextMenu, imgState, True)
        CPrefixSuffix.ResetListColumns(m_ParameterInfo.PrefixSuffixListColumn, lstData)
    End Sub

    '0から始まる
    Public ReadOnly Property DataCount() As Integer
        Get
            ' Returns the last valid index, not the count, so "0 To DataCount" covers every row;
            ' an empty list gives -1 and such loops do not run. Only the prefix list's count is
            ' used.
            Return MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
        End Get
    End Property

    ''' <summary>
    ''' The getter merges both flags: both ENTRY gives ENTRY, HASDATA with ENTRY in either order
    ''' gives HASDATA, and any other mix returns the prefix flag (prefix MODIFY, suffix ENTRY gives
    ''' MODIFY). The setter writes the same value to both lists, keeping the pair in step.
    ''' </summary>
    Private Property EditFlagData() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Get
            Dim ePrefixEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            Dim eSuffixEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag

            ePrefixEditFlag = MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex).EditFlag
            eSuffixEditFlag = MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex).EditFlag

            If ePrefixEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY And eSuffixEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY Then
                Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
            ElseIf ePrefixEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA And eSuffixEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY Then
                Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA
            ElseIf ePrefixEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY And eSuffixEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA Then
                Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA
            Else
                Return ePrefixEditFlag
            End If
        End Get
        Set(ByVal Value As DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
            MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex).EditFlag = Value
            MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex).EditFlag = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads the DeviceDataB02 pair at intIndex: ENTRY only when both flags are ENTRY, and every
    ''' other combination collapses to HASDATA.
    ''' </summary>
    Private ReadOnly Property OriginalEditFlagData() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Get
            If MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY And _
                MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY Then
                Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
            Else
                Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA
            End If
        End Get
    End Property

    ''' <summary>
    ''' Current prefix text at intIndex; the setter writes straight into DeviceData.
    ''' </summary>
    Private Property PrefixData() As String
        Get
            Return MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex).Prefix
        End Get
        Set(ByVal Value As String)
            MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex).Prefix = Value
        End Set
    End Property

    Private Property SuffixData() As String
        Get
            Return MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex).Suffix
        End Get
        Set(ByVal Value As String)
            MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex).Suffix = Value
        End Set
    End Property

    ''' <summary>
    ''' The DeviceDataB02 prefix and suffix at intIndex, read-only, used to detect whether a row's
    ''' text differs from that copy.
    ''' </summary>
    Private ReadOnly Property OriginalPrefixData() As String
        Get
            Return MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex).Prefix
        End Get
    End Property

    Private ReadOnly Property OriginalSuffixData() As String
        Get
            Return MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex).Suffix
        End Get
    End Property

    ''' <summary>
    ''' Sets the shared cursor, then needs both the suffix and the prefix to match with
    ''' case-sensitive ordinal Equals; calling Equals on a current value that is Nothing throws.
    ''' </summary>
    Private Function OriginalDataEqualsCurretnData(ByVal intIndex1 As Integer) As Boolean
        intIndex = intIndex1
        If SuffixData.Equals(OriginalSuffixData) AndAlso PrefixData.Equals(OriginalPrefixData) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Sets the shared cursor and returns False only when both prefix and suffix are empty; the
    ''' String.Empty and "" tests are the same check.
    ''' </summary>
    Private Function haveData(ByVal intIndex1 As Integer) As Boolean
        intIndex = intIndex1
        If (Me.SuffixData.Equals(String.Empty) Or Me.SuffixData.Equals("")) AndAlso (Me.PrefixData.Equals(String.Empty) Or Me.PrefixData.Equals("")) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Item numbers come from the column definitions: 0 gives the status text for the merged flag,
    ''' 1 the row number, 2 the prefix, 3 the suffix, and anything else an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal intIndex1 As Integer, ByVal intItemNo As Integer) As String
        intIndex = intIndex1
        Select Case intItemNo
            Case 0
                Return MyBase.m_ParameterInfo.GetStatusMessage(EditFlagData)
            Case 1
                Dim strIndexNo As String
                ' Data index 2 becomes "03"; indexes 9 and above give two digits without padding.
                strIndexNo = CStr(intIndex1 + 1).PadLeft(2, "0"c)
                ' A star marks the default row only when its merged flag is HASDATA, MODIFY or
                ' NON. For example, default "No3" with row 2 at HASDATA shows "03*", while an
                ' ENTRY default row shows "03 ".
                If ConvertPrefSufSettNoToInt() = intIndex1 Then
                    If (EditFlagData.Equals(DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA) Or EditFlagData.Equals(DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MODIFY) Or EditFlagData.Equals(DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NON)) Then
                        Return strIndexNo & "*"
                    Else
                        Return strIndexNo & StrDup(1, " ")
                    End If
                End If
                Return strIndexNo & StrDup(1, " ")
            Case 2
                Return PrefixData
            Case 3
                Return SuffixData
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Maps the merged flag to an icon: ENTRY and ENTRY_MODIFY give 2, REMOVE gives 1, and every
    ''' other flag gives 0.
    ''' </summary>
    Private Function GetImageIndex(ByVal intIndex1 As Integer) As Integer
        Dim intImageIndex As Integer = 2
        intIndex = intIndex1
        Select Case EditFlagData
            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
                intImageIndex = 2
            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.REMOVE
                intImageIndex = 1
            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY_MODIFY
                intImageIndex = 2
            Case Else
                intImageIndex = 0
        End Select
        Return intImageIndex
    End Function

    ''' <summary>
    ''' Rebuilds every row from the data. The sorter is cleared so list positions equal data
    ''' indexes, which SetButtonsEnabled, isEnableDeleteButton and the default buttons rely on.
    ''' </summary>
    Public Sub DispListView()
        Dim objListItem As ListViewItem
        Dim intIndex As Integer
        Dim intItemNo As Integer
        Me.Cursor = Cursors.WaitCursor
        lstData.BeginUpdate()
        lstData.Items.Clear()
        lstData.ListViewItemSorter = Nothing
        For intIndex = 0 To Me.DataCount
            ' The main text is always the status (item 0). Subitems follow the column definitions
            ' from index 1 on, and each definition's ItemNo selects what GetItemData returns.
            objListItem = lstData.Items.Add(GetItemData(intIndex, 0), GetImageIndex(intIndex))
            For intItemNo = 1 To m_ParameterInfo.PrefixSuffixListColumn.Count - 1
                '非表示の場合は処理しない
                If Not m_ParameterInfo.PrefixSuffixListColumn(intItemNo).ColumnVisible Then
                    Continue For
                End If
                objListItem.SubItems.Add(GetItemData(intIndex, m_ParameterInfo.PrefixSuffixListColumn(intItemNo).ItemNo))
            Next
            ' The data index kept in Tag is how later handlers find the row's data from a selected
            ' item.
            objListItem.Tag = intIndex
        Next
        lstData.EndUpdate()
        ' Selects the first row when nothing is selected so the button state has a row to reflect.
        If lstData.Items.Count > 0 AndAlso lstData.SelectedItems.Count = 0 Then
            lstData.Items(0).Selected = True
        End If
        SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refreshes one existing row in place. The subitem index advances only for visible columns,
    ''' matching the layout DispListView built, so both loops must skip the same columns.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim intIndex As Integer
        Dim intItemNo As Integer
        Dim intSubItemIndex As Integer

        intIndex = System.Convert.ToInt32(objListViewItem.Tag)

        objListViewItem.ImageIndex = GetImageIndex(intIndex)
        intSubItemIndex = 0
        objListViewItem.SubItems.Item(intSubItemIndex).Text = GetItemData(intIndex, 0)
        For intItemNo = 1 To m_ParameterInfo.PrefixSuffixListColumn.Count - 1
            '非表示の場合は処理しない
            If Not m_ParameterInfo.PrefixSuffixListColumn(intItemNo).ColumnVisible Then
                Continue For
            End If
            intSubItemIndex += 1
            objListViewItem.SubItems.Item(intSubItemIndex).Text = GetItemData(intIndex, m_ParameterInfo.PrefixSuffixListColumn(intItemNo).ItemNo)
        Next
    End Sub

    ''' <summary>
    ''' Empty handler; nothing happens on resize.
    ''' </summary>
    Private Sub MfpTitleSetting_SizeChanged( _
                ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The default number must be captured before DispListView because GetItemData reads it for the
    ''' star. Both fields get the same value here, and setListViewItemStatus compares them to tell
    ''' whether the user changed the default.
    ''' </summary>
    Private Sub MfpTitleSetting_Load( _
                ByVal sender As Object, ByVal e As System.EventArgs)
        myDefaultPrefixSuffixDefaultNo = MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo
        DispListView()
        myOriginalDefaultPrefixSuffixDefaultNo = MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo
    End Sub

    ''' <summary>
    ''' With no selection everything is off. With one row, edit is on; delete and the default
    ''' buttons stay off for REMOVE or ENTRY rows, and otherwise either set-default or
    ''' remove-default is enabled. With several rows, only delete can be on, decided by
    ''' isEnableDeleteButton.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim ValueIndex As Integer
        ValueIndex = lstData.SelectedItems.Count
        Select Case ValueIndex
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultButton(False)
                SetEnabledRemoveDefaultButton(False)
            Case 1
                SetEnabledEditButton(True)
                Dim intIndexTemp As Integer
                intIndexTemp = System.Convert.ToInt32(lstData.SelectedItems(0).Tag)
                ' Points the shared cursor at the selected row so EditFlagData reads that row's
                ' flags.
                intIndex = intIndexTemp
                Select Case EditFlagData
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.REMOVE, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
                        SetEnabledDeleteButton(False)
                        SetEnabledDefaultButton(False)
                        SetEnabledRemoveDefaultButton(False)
                    Case Else
                        SetEnabledDeleteButton(True)

                        ' Compares the list position with the default's index; -1 ("None") never
                        ' matches, so set-default is offered.
                        If lstData.SelectedIndices(0) = ConvertPrefSufSettNoToInt() Then
                            SetEnabledRemoveDefaultButton(True)
                            SetEnabledDefaultButton(False)
                        Else
                            SetEnabledRemoveDefaultButton(False)
                            SetEnabledDefaultButton(True)
                        End If
                End Select
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(isEnableDeleteButton())
                SetEnabledDefaultButton(False)
                SetEnabledRemoveDefaultButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Each enable helper keeps the button, its context menu item and, for edit and delete, the
    ''' main window menu item in the same state.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDefaultButton(ByVal blnEnabled As Boolean)
        btnDefaultSetting_Acs.Enabled = blnEnabled
        ctmDefaultSetting.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledRemoveDefaultButton(ByVal blnEnabled As Boolean)
        btnRemoveDefaultSetting_Acs.Enabled = blnEnabled
        ctmRemoveDefaultSetting.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' Runs the edit button's logic, then refreshes the buttons for the current selection.
    ''' </summary>
    Private Sub lstData_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstData_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstData_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Context menu items only click their buttons, so each action's logic lives in one button
    ''' handler.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmRemoveDefaultSetting_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnRemoveDefaultSetting_Acs.PerformClick()
    End Sub

    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnDefaultSetting_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' After confirmation, each selected row moves NON or HASDATA to REMOVE, and MODIFY,
    ''' ENTRY_MODIFY or ENTRY_REMOVE to ENTRY; other flags are left as they are.
    ''' </summary>
    Private Sub btnDelete_Acs_Click( _
               ByVal sender As Object, ByVal e As System.EventArgs)
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            Dim intItemIndex As Integer
            For intItemIndex = 0 To lstData.SelectedItems.Count - 1
                Dim intIndexTemp As Integer
                intIndexTemp = System.Convert.ToInt32(lstData.SelectedItems(intItemIndex).Tag)
                intIndex = intIndexTemp

                Select Case EditFlagData
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NON, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.REMOVE
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MODIFY
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY_MODIFY
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY_REMOVE
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
                End Select

                ' Empties both strings through the shared cursor, which still points at this row.
                PrefixData = ""
                SuffixData = ""

                ' Clears the default number for each deleted row, whether or not that row was the
                ' default.
                MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
                myDefaultPrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)

                ' Redraws the row so its icon, status and text reflect the new flag and empty
                ' strings.
                DispListViewItem(lstData.SelectedItems(intItemIndex))


            Next
            ' After the loop, refreshes the buttons, returns focus to the list and updates the
            ' tree for the device.
            SetButtonsEnabled()
            lstData.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' The dialog edits copies of the Scan data, so a cancel leaves DeviceData untouched. Only the
    ''' first selected row is edited, through its Tag.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs)

        Dim fSingleEdit As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.PrefixSuffix.FSingleEdit(m_ParameterInfo, m_DeviceInfo)

        Dim intIndexTemp As Integer
        intIndexTemp = System.Convert.ToInt32(lstData.SelectedItems(0).Tag)
        intIndex = intIndexTemp
        fSingleEdit.EditIndex = intIndex
        fSingleEdit.EditScan = MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy()
        fSingleEdit.OriginalScan = MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy()
        If fSingleEdit.ShowDialog = DialogResult.OK Then
            '変更する前のeditflag
            Dim eEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' The row's flag from DeviceDataB02 is the baseline for deciding the new flag.
            eEditFlag = OriginalEditFlagData()

            ' If the edited pair equals the DeviceDataB02 pair, the row goes back to that baseline
            ' flag. Otherwise a HASDATA baseline becomes NON and an ENTRY baseline becomes MODIFY.
            If fSingleEdit.EditScan.PrefixSettingList(intIndex).Equals(MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(intIndex)) And _
               fSingleEdit.EditScan.SuffixSettingList(intIndex).Equals(MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Item(intIndex)) Then
                Me.EditFlagData = eEditFlag
            Else
                Select Case eEditFlag
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NON
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MODIFY
                End Select
            End If
            ' Only the prefix and suffix strings are copied back from the dialog's copy, not its
            ' other fields.
            PrefixData = fSingleEdit.EditScan.PrefixSettingList.Item(intIndex).Prefix
            SuffixData = fSingleEdit.EditScan.SuffixSettingList.Item(intIndex).Suffix

            DispListViewItem((lstData.SelectedItems(0)))
        End If
        SetButtonsEnabled()
        ' Runs whether or not the dialog returned OK, so the dialog is always disposed.
        fSingleEdit.Dispose()
        fSingleEdit = Nothing
        lstData.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Uses each selected item's list position as the data index, which holds because DispListView
    ''' adds rows in data order with no sorter. Only the prefix flag is checked.
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        Dim intItemIndex As Integer
        Dim IntIndexTemp As Integer
        For intItemIndex = 0 To lstData.SelectedItems.Count - 1
            IntIndexTemp = lstData.SelectedItems.Item(intItemIndex).Index
            If MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(IntIndexTemp).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NON Or _
                MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(IntIndexTemp).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY_MODIFY Or _
                MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(IntIndexTemp).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA Or _
                MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Item(IntIndexTemp).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MODIFY Then
                Return True
            End If
        Next
        Return False
    End Function

    '他のListViewItemのステータスを設定する
    Private Sub setListViewItemStatus()
        ' Recomputes every row's flag after the default changed. A row whose original flag is
        ' ENTRY and current flag is MODIFY is skipped and keeps its flag.
        For index As Integer = 0 To lstData.Items.Count - 1
            intIndex = index
            If OriginalEditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY AndAlso EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MODIFY Then
                Continue For
            Else
                ' The DeviceDataB02 baseline flag is taken before the branches, since later steps
                ' overwrite the current flag.
                Dim eEditFlagTmp As DataObjectV719.Device.Common.CEnumDefine.EEditFlag = OriginalEditFlagData
                ' When this row was the default at load and the default is unchanged, it gets its
                ' baseline flag back. When it is either the old or the new default, HASDATA or
                ' ENTRY becomes NON. For example, going from "No2" to "No4" turns HASDATA on rows
                ' 1 and 3 into NON.
                If myOriginalDefaultPrefixSuffixDefaultNo.Equals(ConvertIntToPrefSufSettNo(index)) AndAlso myDefaultPrefixSuffixDefaultNo.Equals(myOriginalDefaultPrefixSuffixDefaultNo) Then
                    'ユーザがデフォルトを設定していない場合
                    Me.EditFlagData = eEditFlagTmp
                ElseIf myOriginalDefaultPrefixSuffixDefaultNo.Equals(ConvertIntToPrefSufSettNo(index)) OrElse myDefaultPrefixSuffixDefaultNo.Equals(ConvertIntToPrefSufSettNo(index)) Then
                    If EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.HASDATA OrElse EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ENTRY Then
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NON
                    End If
                ElseIf OriginalDataEqualsCurretnData(index) Then
                    Me.EditFlagData = eEditFlagTmp
                Else
                    ' The row at index 4 with changed text always becomes MODIFY, regardless of
                    ' content.
                    If index = 4 Then
                        Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MODIFY
                    Else
                        ' For other changed rows, an empty pair becomes REMOVE and any text
                        ' becomes NON.
                        If Not haveData(index) Then
                            Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.REMOVE
                        Else
                            Me.EditFlagData = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NON
                        End If
                    End If
                End If
                ' Redraws the row after its flag was recomputed.
                DispListViewItem(lstData.Items(index))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The selected position is saved first because DispListView clears the list and reselects row
    ''' 0. Setting the default to "None" before DispListView removes the star from the rebuilt rows.
    ''' </summary>
    Private Sub btnRemoveDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intSelectedIndex As Integer = lstData.SelectedIndices(0)

        '既定を解除
        MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
        myDefaultPrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
        Me.DispListView()

        ' Flags are recomputed after the rebuild and each row is redrawn in place.
        setListViewItemStatus()

        'ListViewのカーソル状態を最初の設定に戻す
        lstData.SelectedItems.Clear()
        ' Restores the saved selection, which is valid because the rebuild keeps the same number
        ' of rows.
        lstData.Items(intSelectedIndex).Selected = True

        lstData.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Same sequence as removing the default, but stores "No" plus the selected position plus one,
    ''' so position 3 gives "No4".
    ''' </summary>
    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intSelectedIndex As Integer = lstData.SelectedIndices(0)

        MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(lstData.SelectedIndices(0))
        myDefaultPrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(lstData.SelectedIndices(0))
        Me.DispListView()

        setListViewItemStatus()

        'ListViewのカーソル状態を最初の設定に戻す
        lstData.SelectedItems.Clear()
        lstData.Items(intSelectedIndex).Selected = True

        lstData.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Reads the cached field, not the device data: "No1" to "No8" give 0 to 7, and "None" or any
    ''' other string gives -1.
    ''' </summary>
    Private Function ConvertPrefSufSettNoToInt() As Integer
        If myDefaultPrefixSuffixDefaultNo = "None" Then
            Return -1
        ElseIf myDefaultPrefixSuffixDefaultNo = "No1" Then
            Return 0
        ElseIf myDefaultPrefixSuffixDefaultNo = "No2" Then
            Return 1
        ElseIf myDefaultPrefixSuffixDefaultNo = "No3" Then
            Return 2
        ElseIf myDefaultPrefixSuffixDefaultNo = "No4" Then
            Return 3
        ElseIf myDefaultPrefixSuffixDefaultNo = "No5" Then
            Return 4
        ElseIf myDefaultPrefixSuffixDefaultNo = "No6" Then
            Return 5
        ElseIf myDefaultPrefixSuffixDefaultNo = "No7" Then
            Return 6
        ElseIf myDefaultPrefixSuffixDefaultNo = "No8" Then
            Return 7
        End If

        Return -1
    End Function

    ''' <summary>
    ''' Inverse of ConvertPrefSufSettNoToInt: 0 to 7 give "No1" to "No8", and any other value, such
    ''' as -1 used to clear the default, gives "None".
    ''' </summary>
    Private Function ConvertIntToPrefSufSettNo(ByVal intIndex As Integer) As String
        Select Case intIndex
            Case 0
                Return "No1"
            Case 1
                Return "No2"
            Case 2
                Return "No3"
            Case 3
                Return "No4"
            Case 4
                Return "No5"
            Case 5
                Return "No6"
            Case 6
                Return "No7"
            Case 7
                Return "No8"
        End Select
        Return "None"
    End Function

#End Region

End Class
End Namespace
