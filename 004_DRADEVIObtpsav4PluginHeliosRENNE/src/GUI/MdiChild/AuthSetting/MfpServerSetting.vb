' Shows the device's authentication server entries in a list view and lets the user edit or delete
' them. Changes go to DeviceData, while DeviceDataB02 holds the baseline that edits are compared
' against. Each row's Tag holds its zero-based position in AuthenticationServerInfoList, and most
' methods reach an entry through GetObject, which reads the shared intObjectIndex field, so
' SelectedObject, SelectedObjectIndex or DispListViewItem must set it first. Editing opens a
' server-type-specific dialog on copies and writes the result back with a recomputed edit flag.
' Deleting changes edit flags only after a server-group check. After either action, RollbackOrijin
' reconciles entries with the baseline and the device tree is refreshed.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.AuthServer
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' Child view of the authentication settings that lists authentication servers; the data objects,
''' parameter info and device view menus come from the base class members m_DeviceInfo and
''' m_ParameterInfo.
''' </summary>
Public Class MfpServerSetting
    Inherits AbstractMfpView

    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Zero-based position in AuthenticationServerInfoList used by the GetObject property; several
    ''' methods overwrite it as a side effect, so its value is only meaningful right after the call
    ''' that set it.
    ''' </summary>
    Private intObjectIndex As Integer
    Private myDefineItem As New CDefineItem

    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Runs after InitializeComponent because it styles and fills controls that the designer
        ' code creates.
        myInit()
    End Sub

    Private Sub myInit()

        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        '項目の初期化
        Call InitControl()

        '項目の初期化
        Call InitCombo()

        '項目の初期化
        Call InitListView()

        'イベントの追加
        AddHandler Me.lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        ' KeyUp and MouseUp re-evaluate the button states because keyboard or mouse actions can
        ' change the selection; a double click starts an edit.
        AddHandler Me.lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler Me.lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick

    End Sub

    '--------------------------------------------------------------------
    '   Name    : InitControl
    '   Content : 項目の初期化
    '   Notes   : 
    '--------------------------------------------------------------------
    Private Sub InitControl()
    End Sub

    '--------------------------------------------------------------------
    '   Name    : InitCombo
    '   Content : 一覧の初期化
    '   Notes   : 
    '--------------------------------------------------------------------
    Private Sub InitCombo()
    End Sub

    '--------------------------------------------------------------------
    '   Name    : InitListView
    '   Content : 一覧の初期化
    '   Notes   : 
    '--------------------------------------------------------------------
    Private Sub InitListView()

        '一覧の初期化
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, ctlIconList.Items, True)

        ' The same DomainNameListColumn collection later drives which subitems are added, so the
        ' header layout and the subitem order stay matched.
        CAuthServerSetting.ResetListColumns(m_ParameterInfo.DomainNameListColumn, lstTitle)

    End Sub


    ''' <summary>
    ''' Maps a column item number to the text shown for one server entry; unknown numbers give an
    ''' empty string so a misconfigured column shows blank instead of failing.
    ''' </summary>
    Private Function GetItemData(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objAuthenticationServerInfo.EditFlag)
            Case 1
                ' Pads the index to two digits and appends one space, so an Index of "3" displays
                ' as "03 ".
                Return objAuthenticationServerInfo.Index.PadLeft(2, "0"c) & New String(" "c, 1)
            Case 2
                Return m_ParameterInfo.GetServerName(objAuthenticationServerInfo)
            Case 3
                Return m_ParameterInfo.GetServerTypeName(objAuthenticationServerInfo)
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Shows the enable-setting panel only when the parameter info reports that user settings apply
    ''' to the current authentication settings.
    ''' </summary>
    Private Sub DispCheckList()
        pnlEnableSetting.Visible = m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting)
    End Sub

    Private Sub GetCheckList()
        Dim objFunctionLimit = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit
    End Sub

    '----------------------------------------------------------------------
    ' Name    : DispListView
    ' Content : 
    ' Notes   : 
    '----------------------------------------------------------------------
    Private Sub DispListView()

        ' BeginUpdate suppresses repainting while every row is rebuilt; EndUpdate below must
        ' always be reached to redraw the list.
        Cursor = Cursors.WaitCursor
        lstTitle.BeginUpdate()
        lstTitle.Items.Clear()

        ' Clearing the sorter keeps rows in list order so that row positions match the data list
        ' while they are added.
        lstTitle.ListViewItemSorter = Nothing

        Dim intItemNo As Integer
        Dim objListViewItem As ListViewItem

        For Each objAuthenticationServerInfo As CAuthenticationServerInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList

            ' Column 0 is the item's own text (the status message) and its icon, so the subitem
            ' loop below starts at column 1.
            objListViewItem = lstTitle.Items.Add(GetItemData(objAuthenticationServerInfo, 0), UCtlIconListAuth.GetImageIndex(objAuthenticationServerInfo))

            ' Only visible columns get a subitem, so subitem positions follow the visible columns
            ' in order, not the column item numbers.
            For intItemNo = 1 To m_ParameterInfo.DomainNameListColumn.Count - 1
                If (m_ParameterInfo.DomainNameListColumn.Item(intItemNo).ColumnVisible = True) Then
                    objListViewItem.SubItems.Add(GetItemData(objAuthenticationServerInfo, m_ParameterInfo.DomainNameListColumn.Item(intItemNo).ItemNo))
                End If
            Next
            ' Converts the one-based Index string to a zero-based list position, e.g. Index "03"
            ' gives Tag 2; GetObjectIndex reads it back.
            objListViewItem.Tag = Convert.ToInt32(objAuthenticationServerInfo.Index) - 1
        Next

        lstTitle.EndUpdate()

        ' The items were just cleared, so nothing is selected and the first row is always selected
        ' whenever the list has rows.
        If (lstTitle.Items.Count > 0) Then
            If (lstTitle.SelectedItems.Count = 0) Then
                lstTitle.Items.Item(0).Selected = True
            End If
        End If

        ' Refreshes the buttons for the new selection before the cursor is restored.
        SetButtonsEnabled()

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Re-renders one existing row in place from its data entry, using the row's Tag to find the
    ''' entry; used after an edit or delete changes the entry.
    ''' </summary>
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Sets the shared index so that each GetObject call below reads the entry behind this row.
        intObjectIndex = GetObjectIndex(objListViewItem)
        With GetObject()
            objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(GetObject)
            Dim intItemNo As Integer
            Dim intSubLineNo As Integer = 0

            ' Subitem 0 is the item text; the counter then moves up only for visible columns,
            ' repeating the layout DispListView built.
            objListViewItem.SubItems(intSubLineNo).Text = GetItemData(GetObject, 0)
            For intItemNo = 1 To m_ParameterInfo.DomainNameListColumn.Count - 1
                If (m_ParameterInfo.DomainNameListColumn.Item(intItemNo).ColumnVisible = True) Then
                    intSubLineNo += 1
                    objListViewItem.SubItems(intSubLineNo).Text = GetItemData(GetObject, m_ParameterInfo.DomainNameListColumn.Item(intItemNo).ItemNo)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Reads or replaces the list entry at intObjectIndex; callers must set that field first or
    ''' they act on whichever entry was last touched.
    ''' </summary>
    Private Property GetObject() As CAuthenticationServerInfo
        Get
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex)
        End Get
        Set(ByVal Value As CAuthenticationServerInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the zero-based list position stored in the row's Tag by DispListView.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Resolves a selected row to its data entry, returning Nothing when no row is selected; it
    ''' also leaves intObjectIndex pointing at that entry.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CAuthenticationServerInfo
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If (intObjectIndex < 0) Then
            Return Nothing
        End If
        Return GetObject()
    End Function

    ''' <summary>
    ''' intSelectedIndex is a position within SelectedItems, not within the whole list; -1 signals
    ''' an empty selection.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If (lstTitle.SelectedItems.Count = 0) Then
            Return -1
        End If
        Return GetObjectIndex(lstTitle.SelectedItems.Item(intSelectedIndex))
    End Function

    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

    End Sub

    ''' <summary>
    ''' Fills the list and then sets the panel's visibility when the view loads.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DispListView()
        DispCheckList()
    End Sub

    '----------------------------------------------------------------------
    ' Name    : SetButtonsEnabled
    ' Content : 一覧内容によりボタンの有効無効を設定する
    ' Note    : 
    '----------------------------------------------------------------------
    Public Sub SetButtonsEnabled()

        ' These are initialised so that the ByRef call in the multi-select case always receives
        ' defined values.
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        Select Case lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                ' With exactly one row selected, editing is always allowed, while deleting is
                ' allowed only when the entry exists.
                With SelectedObject(0)
                    SetEnabledEditButton(True)
                    If (.IsExist) Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If
                End With
            Case Else
                ' For several selected rows, editing is disabled because the edit handler works on
                ' one entry, and deleting depends on the aggregated deleted status.
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledEditButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Counts entry, existence and deletion states over every selected row and condenses them into
    ''' three results returned through ByRef parameters.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        Dim intItemNo As Integer
        Dim intEntryCount As Integer = 0
        Dim intEntryExistCount As Integer = 0
        Dim intDeletedCount As Integer = 0

        For intItemNo = 0 To lstTitle.SelectedItems.Count - 1
            With SelectedObject(intItemNo)
                If (.IsEntry) Then
                    intEntryCount += 1
                End If
                If (.IsExist) Then
                    intEntryExistCount += 1
                End If
                If (.IsDeleted) Then
                    intDeletedCount += 1
                End If
            End With
        Next

        ' Reports existing data as soon as at least one selected entry exists.
        If (intEntryExistCount = 0) Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' True only when every selected entry is an entry, e.g. 3 of 3 selected.
        If (intEntryCount = lstTitle.SelectedItems.Count) Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If
        ' bolDeleted is True when no selected entry exists, or when at least one exists and at
        ' least one is deleted; e.g. 3 selected, 2 existing, 1 deleted gives True, which disables
        ' deleting.
        If (intEntryExistCount > 0) Then
            If (intDeletedCount > 0) Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If

    End Sub

    ''' <summary>
    ''' Keeps the three edit entry points in step: the button, the context menu item and the device
    ''' view's modify menu.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Keeps the three delete entry points in step: the button, the context menu item and the
    ''' device view's remove menu.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub


    ''' <summary>
    ''' A double click acts as the edit button and then re-evaluates the buttons for the resulting
    ''' selection.
    ''' </summary>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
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
    ''' Context menu items route through the buttons so that they share one implementation.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' Deletes the selected entries in two passes: first a check that no registered server group
    ''' uses any of them, then flag changes on every selected entry.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

        Dim i As Integer
        Dim r As System.Windows.Forms.DialogResult

        For i = 0 To lstTitle.SelectedItems.Count - 1
            SelectedObject(i)
            For Each objServerGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                If objServerGroupInfo.IsEntryInfo = True Then
                    ' An entry is blocked when a registered group names its Index as either
                    ' selected server, compared as strings; the first match aborts the whole
                    ' delete before any entry is changed.
                    If objServerGroupInfo.ServerSelect1.ToString() = SelectedObject(i).Index.ToString() Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInServerGroup", "")
                        Exit Sub
                    End If
                    If objServerGroupInfo.ServerSelect2.ToString() = SelectedObject(i).Index.ToString() Then
                        myMessageBox.ShowErrorMsg("Message_AlreadyRegInServerGroup", "")
                        Exit Sub
                    End If
                End If
            Next
        Next
        ' The confirmation is asked once for the whole selection and only after the group check
        ' has passed.
        r = myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem")
        If (r <> DialogResult.Yes) Then
            Exit Sub
        End If

        Dim intItemNo As Integer

        For intItemNo = 0 To lstTitle.SelectedItems.Count - 1

            With SelectedObject(intItemNo)

                ' Maps each edit flag to its deleted form: R and C become D, E becomes X; flags
                ' not listed are left unchanged.
                Select Case .EditFlag
                    Case EEditFlag.R, EEditFlag.C
                        .EditFlag = EEditFlag.D
                    Case EEditFlag.E
                        .EditFlag = EEditFlag.X
                    ' The numeric flag values 5 and 6 are treated like E and also become X.
                    Case CType(5, EEditFlag), CType(6, EEditFlag)
                        .EditFlag = EEditFlag.X
                End Select

                ' Resets the entry's settings; the flag change above is made first.
                .SetDefault()
                ' When the deleted entry is the synchronized server for LDAP data search or for
                ' print easy authentication, the matching settings are refreshed.
                If (.Index = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SynchronizedServer) Then
                    m_ParameterInfo.UpDateAuthLdapServerSettingTree()
                End If
                If (.Index = m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SynchronizedServer) Then
                    m_ParameterInfo.UpDatePrintEasyAuthentication()
                End If
                ' The row at the same selection position is re-rendered, which also leaves
                ' intObjectIndex on this entry.
                DispListViewItem(lstTitle.SelectedItems(intItemNo))
            End With

        Next
        SetButtonsEnabled()
        m_ParameterInfo.SetEnabledAuthLdapServerSettingTree()
        m_ParameterInfo.SetEnabledPrintEasyAuthentication()
        ' Reconciles the data list with the baseline once all entries have been changed; the
        ' return value is not used here.
        RollbackOrijin()

        lstTitle.Focus()
        ' Refreshes the device tree after the list has been redrawn.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' Returns the baseline entry from DeviceDataB02 at the given list position.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CAuthenticationServerInfo
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intIndex)
    End Function

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        ' Edits only the first selected row; the buttons are enabled for edit only with a single
        ' selection.
        intObjectIndex = SelectedObjectIndex(0)
        Dim FTempSelectMode As New FSelectMode(m_ParameterInfo, m_DeviceInfo)
        Dim blnComfirm As Object

        ' Entries flagged D or X first need a server type chosen, preset to ActiveDirectory;
        ' cancelling disposes the chooser and leaves the entry untouched.
        Select Case GetObject.EditFlag
            Case EEditFlag.D, EEditFlag.X
                FTempSelectMode.AuthServerType = "ActiveDirectory"
                If FTempSelectMode.ShowDialog = DialogResult.OK Then
                    GetObject.ServerType = FTempSelectMode.AuthServerType
                Else
                    FTempSelectMode.Dispose()
                    Return
                End If
        End Select

        ' Only the four type strings below produce a dialog; CreateForm returns Nothing for any
        ' other ServerType.
        blnComfirm = CreateForm(GetObject.ServerType)

        Dim frmComfirm As Form = DirectCast(blnComfirm, Form)

        ' The dialog receives copies, so if it is cancelled the list is left as it was.
        SetData(GetObject.ServerType, blnComfirm, intObjectIndex)

        ' Only on OK is the edited copy written back and the row redrawn.
        If frmComfirm.ShowDialog() = DialogResult.OK Then
            GetData(GetObject.ServerType, blnComfirm, intObjectIndex)
            DispListViewItem(lstTitle.SelectedItems.Item(0))
        End If
        SetButtonsEnabled()

        ' Both dialogs are disposed on both paths, and then the list is reconciled and the tree
        ' refreshed as after a delete.
        DirectCast(blnComfirm, Form).Dispose()
        blnComfirm = Nothing

        FTempSelectMode.Dispose()
        FTempSelectMode = Nothing
        RollbackOrijin()

        lstTitle.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Builds an edit dialog chosen by exact, case-sensitive match on the server type string,
    ''' returned as Object so that one variable can hold any of the four types.
    ''' </summary>
    Private Function CreateForm(ByVal strServerType As String) As Object
        Dim FEditServerSetting As Object = Nothing
        Select Case strServerType
            Case "ActiveDirectory"
                FEditServerSetting = New FEditActiveDirectory(m_ParameterInfo, m_DeviceInfo)
            Case "Ntlm"
                FEditServerSetting = New FEditNTLMv1(m_ParameterInfo, m_DeviceInfo)
            Case "Ntlmv2"
                FEditServerSetting = New FEditNTLMv2(m_ParameterInfo, m_DeviceInfo)
            Case "Ldap"
                FEditServerSetting = New FEditLDAP(m_ParameterInfo, m_DeviceInfo)
        End Select

        Return FEditServerSetting
    End Function

    ''' <summary>
    ''' Gives the chosen dialog copies of both the current entry and its baseline, so that the
    ''' dialog can compare them without changing either list.
    ''' </summary>
    Private Sub SetData(ByVal strServerType As String, ByVal frm As Object, ByVal intObjectIndex As Integer)
        'オブジェクトを設定する
        '変更内容
        Select Case strServerType
            Case "ActiveDirectory"
                Dim objFrm As FEditActiveDirectory = DirectCast(frm, FEditActiveDirectory)

                ' The current copy comes from DeviceData and the baseline copy from DeviceDataB02
                ' at the same index; the other three cases repeat this for their dialog type.
                objFrm.EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                objFrm.OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy

            Case "Ntlm"
                Dim objFrm As FEditNTLMv1 = DirectCast(frm, FEditNTLMv1)

                objFrm.EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                objFrm.OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy

            Case "Ntlmv2"
                Dim objFrm As FEditNTLMv2 = DirectCast(frm, FEditNTLMv2)

                objFrm.EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                objFrm.OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy

            Case "Ldap"
                Dim objFrm As FEditLDAP = DirectCast(frm, FEditLDAP)

                objFrm.EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                objFrm.OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy

        End Select
    End Sub

    ''' <summary>
    ''' Casts the dialog back to its type by the same server type string used in SetData and passes
    ''' its edited entry to DialogToObject.
    ''' </summary>
    Private Sub GetData(ByVal strServerType As String, ByVal frm As Object, ByVal intObjectIndex As Integer)
        '変更内容
        Select Case strServerType
            Case "ActiveDirectory"
                Dim objFrm As FEditActiveDirectory = DirectCast(frm, FEditActiveDirectory)

                DialogToObject(objFrm.EditAuthenticationServerInfo, intObjectIndex)

            Case "Ntlm"
                Dim objFrm As FEditNTLMv1 = DirectCast(frm, FEditNTLMv1)

                DialogToObject(objFrm.EditAuthenticationServerInfo, intObjectIndex)

            Case "Ntlmv2"
                Dim objFrm As FEditNTLMv2 = DirectCast(frm, FEditNTLMv2)

                DialogToObject(objFrm.EditAuthenticationServerInfo, intObjectIndex)

            Case "Ldap"
                Dim objFrm As FEditLDAP = DirectCast(frm, FEditLDAP)

                DialogToObject(objFrm.EditAuthenticationServerInfo, intObjectIndex)

        End Select
    End Sub


    ''' <summary>
    ''' Decides the edit flag of an edited entry by comparing it with the baseline and then stores
    ''' it in the data list.
    ''' </summary>
    Private Sub DialogToObject(ByRef objAuthenticationServerInfo As CAuthenticationServerInfo, _
                               ByVal intObjectIndex1 As Integer)
        Dim objFlag1 As EEditFlag = GetOriginalInfo(intObjectIndex1).EditFlag
        ' When the edit is equal to the baseline, the baseline's flag is restored, so an edit that
        ' changes nothing leaves the entry's flag as it was.
        If objAuthenticationServerInfo.Equals(GetOriginalInfo(intObjectIndex1)) Then
            objAuthenticationServerInfo.EditFlag = objFlag1
        Else
            ' When it differs, a baseline flag of C becomes R and X becomes E, both marked as
            ' entry info; other baseline flags keep whatever flag the dialog set.
            Select Case objFlag1
                Case EEditFlag.C
                    objAuthenticationServerInfo.EditFlag = EEditFlag.R
                    objAuthenticationServerInfo.IsEntryInfo = True
                Case EEditFlag.X
                    objAuthenticationServerInfo.EditFlag = EEditFlag.E
                    objAuthenticationServerInfo.IsEntryInfo = True
                Case Else
            End Select
        End If
        ' The GetObject setter writes at intObjectIndex, so that field is set from the parameter
        ' before the entry is stored.
        intObjectIndex = intObjectIndex1
        GetObject = objAuthenticationServerInfo
    End Sub

    ''' <summary>
    ''' Compares DeviceData with the baseline and may restore entries from it; it returns True at
    ''' the first difference it finds in the function limit, the Active Directory ticket, or an
    ''' entry's flag or entry state.
    ''' </summary>
    Private Function RollbackOrijin() As Boolean

        ' A differing function limit or ticket returns True at once, leaving the server list as it
        ' is.
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.Equals _
                (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit) Then
            Return True
        End If

        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.Equals _
                (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket) Then
            Return True
        End If

        ' The per-entry passes run only when the two server lists do not compare equal.
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Equals _
                (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList) Then
            ' Any entry whose edit flag or entry state differs from its baseline returns True, and
            ' no entry is restored.
            For intCounter1 As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1).EditFlag.Equals _
                        (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1).EditFlag) Then
                    Return True
                End If
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1).IsEntry.Equals _
                        (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1).IsEntry) Then
                    Return True
                End If
            Next
            ' Reached only when every flag and entry state matches the baseline; each remaining
            ' differing entry is replaced by a copy of its baseline entry.
            For intCounter1 As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
                If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1).Equals _
                        (m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1)) Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intCounter1).Copy
                End If
            Next
        End If

        ' False means no early difference was found, whether or not entries were restored.
        Return False
    End Function


End Class
End Namespace
