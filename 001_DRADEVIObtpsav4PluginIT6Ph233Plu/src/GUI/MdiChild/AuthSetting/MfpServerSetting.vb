' Shows the device's authentication servers in a list view and lets the user edit or delete them,
' working on `DeviceData` and comparing against the matching entries of `DeviceDataB02` at the
' same list positions. Load fills the list, and each item's Tag holds the entry's zero-based list
' position. `intObjectIndex` is shared state: selection helpers and `DialogToObject` set it, and
' the `GetObject` property reads or replaces the entry at that position, so it must be set before
' `GetObject` is used. Editing copies the working and original entries into a dialog chosen by
' server type, then writes the result back with an edit flag derived from the original. Every edit
' or delete ends by refreshing the item and buttons, calling `RollbackOrijin` and refreshing the
' tree.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.ModuleLib
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AuthSetting
Partial Public Class MfpServerSetting
    Inherits AbstractMfpView

    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

    ''' <summary>
    ''' Created in myInit with the parameter info's title; shows the error and yes/no messages below
    ''' by resource key.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Position in AuthenticationServerInfoList that GetObject reads and writes; SelectedObject,
    ''' SelectedObjectIndex, btnEdit_AcsD_Click and DialogToObject overwrite it, so any of those
    ''' calls changes which entry GetObject means.
    ''' </summary>
    Private intObjectIndex As Integer
    Private myDefineItem As CDefineItem = New CDefineItem


    ''' <summary>
    ''' The base constructor runs first so m_ParameterInfo and m_DeviceInfo exist, and
    ''' InitializeComponent runs before myInit because myInit configures the designer's controls.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV751.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        Me.myInit()
    End Sub

#Region " Form Events "

    ''' <summary>
    ''' The message box, control styles and list columns are set up before the list view handlers
    ''' are attached, so the handlers never run against an unconfigured list.
    ''' </summary>
    Private Sub myInit()
        Me.myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        Call CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        Call CFormUtility.SetResourceContext(Me, Me.EditContextMenu)
        Me.InitControl()
        Me.InitCombo()
        Me.InitListView()
        AddHandler Me.lstTitle.MouseUp, AddressOf Me.lstTitle_MouseUp               'マウスボタン処理によるコンテキストメニュー表示
        AddHandler Me.lstTitle.KeyUp, AddressOf Me.lstTitle_KeyUp                   'キーボード処理によるコンテキストメニュー表示
        AddHandler Me.lstTitle.DoubleClick, AddressOf Me.lstTitle_DoubleClick       'ダブルクリック処理
    End Sub
    Private Sub InitControl()
    End Sub

    ''' <summary>
    ''' コンボボックスのアイテムを設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitCombo()
    End Sub

    ''' <summary>
    ''' リストビューを設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        'リストビュースタイル設定
        Call CFormUtility.SetListViewStyle(Me.lstTitle, Me.EditContextMenu, Me.ctlIconList.Items, True)
        ' The column definitions in DomainNameListColumn are the same ones DispListView and
        ' DispListViewItem walk to decide which sub-items exist and in which order.
        Call CAuthServerSetting.ResetListColumns(m_ParameterInfo.DomainNameListColumn, Me.lstTitle)
    End Sub

    ''' <summary>
    ''' アイテムデータを取り出す
    ''' </summary>
    ''' <param name="objAuthenticationServerInfo"></param>
    ''' <param name="intItemNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo, ByVal intItemNo As Integer) As String
        ' Maps a column's item number to display text: 0 is the edit status, 1 the zero-padded
        ' index, 2 the server name, 3 the server type name, and any other number gives an empty
        ' string.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objAuthenticationServerInfo.EditFlag)
            Case 1
                ' Pads the index to at least two digits and appends one space, so an Index of "3"
                ' shows as "03 ".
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
    ''' 設定値を表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispCheckList()
        'チェックボックスのEnabledを設定
        Me.pnlEnableSetting.Visible = m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting)

    End Sub

    Private Sub GetCheckList()
        Dim objFunctionLimit As CFunctionLimit
        objFunctionLimit = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit
    End Sub

    ''' <summary>
    ''' リストビュー設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()
        ' The wait cursor and BeginUpdate cover the rebuild; EndUpdate and the default cursor are
        ' restored only on the normal path below.
        Me.Cursor = Cursors.WaitCursor
        Me.lstTitle.BeginUpdate()
        Me.lstTitle.Items.Clear()
        ' Clears any custom comparer so the items stay in the order of
        ' AuthenticationServerInfoList while they are added.
        Me.lstTitle.ListViewItemSorter = Nothing
        Dim objListViewItem As ListViewItem
        Dim intColIndex As Integer
        For Each objAuthenticationServerInfo As CAuthenticationServerInfo In Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
            objListViewItem = Me.lstTitle.Items.Add(Me.GetItemData(objAuthenticationServerInfo, 0), GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objAuthenticationServerInfo))
            ' Column 0 is the item's own text, so sub-items start at column 1, and hidden columns
            ' get no sub-item at all; sub-item positions therefore count only visible columns.
            For intColIndex = 1 To Me.m_ParameterInfo.DomainNameListColumn.Count - 1
                If Me.m_ParameterInfo.DomainNameListColumn(intColIndex).ColumnVisible Then
                    objListViewItem.SubItems.Add(Me.GetItemData(objAuthenticationServerInfo, m_ParameterInfo.DomainNameListColumn(intColIndex).ItemNo))
                End If
            Next

            ' Stores the zero-based list position, so an Index of "3" gives Tag 2; GetObjectIndex
            ' reads it back and GetOriginalInfo uses the same position in `DeviceDataB02`.
            objListViewItem.Tag = Convert.ToInt32(objAuthenticationServerInfo.Index) - 1
        Next

        Me.lstTitle.EndUpdate()
        ' After Clear the selection is empty, so this selects the first item whenever the list is
        ' non-empty.
        If Me.lstTitle.Items.Count > 0 AndAlso Me.lstTitle.SelectedItems.Count = 0 Then
            Me.lstTitle.Items(0).Selected = True
        End If
        ' The selection made above is what SetButtonsEnabled inspects.
        Call Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' リストビューアイテムを表示する
    ''' </summary>
    ''' <param name="objListViewItem"></param>
    ''' <remarks></remarks>
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        'リストビューアイテムの設定内容を取得する
        intObjectIndex = Me.GetObjectIndex(objListViewItem)
        ' Reads the entry at the position just taken from the item's Tag.
        Dim objAuthenticationServerInfo As CAuthenticationServerInfo = Me.GetObject
        'アイコン設定
        objListViewItem.ImageIndex = GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objAuthenticationServerInfo)

        Dim intColIndex As Integer
        Dim intColCount As Integer = 0
        ' Sub-item 0 is the item text; intColCount then advances only for visible columns,
        ' matching how DispListView added the sub-items, so the indexes line up only while the
        ' column visibility is unchanged since the list was built.
        objListViewItem.SubItems(intColCount).Text = Me.GetItemData(objAuthenticationServerInfo, 0)
        For intColIndex = 1 To Me.m_ParameterInfo.DomainNameListColumn.Count - 1
            If Me.m_ParameterInfo.DomainNameListColumn(intColIndex).ColumnVisible Then
                intColCount += 1
                objListViewItem.SubItems(intColCount).Text = Me.GetItemData(objAuthenticationServerInfo, Me.m_ParameterInfo.DomainNameListColumn(intColIndex).ItemNo)
            End If
        Next
    End Sub

#End Region 'Form Events

#Region " Object Related "

    ''' <summary>
    ''' Reads or replaces the working entry at intObjectIndex; the setter swaps the whole object in
    ''' the list, so callers must set intObjectIndex first.
    ''' </summary>
    Private Property GetObject() As CAuthenticationServerInfo
        Get
            Return Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(Me.intObjectIndex)
        End Get
        Set(ByVal Value As CAuthenticationServerInfo)
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(Me.intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' オブジェクトの番号を取得します。
    ''' </summary>
    ''' <param name="intListViewItem">対象のリストビューアイテム</param>
    ''' <returns></returns>
    ''' <remarks>オブジェクトの番号を取得します。(リストビューアイテムのTAGのみで処理する)</remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' The Tag is the only link from a list row back to the data; the row's position in the
        ' list view is not used.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Besides returning the entry, this leaves intObjectIndex pointing at it; it returns Nothing
    ''' only when nothing is selected.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CAuthenticationServerInfo
        Me.intObjectIndex = Me.SelectedObjectIndex(intSelectedIndex) 'リストの最初の選択のインデックスを取得し、その選択のインデックスからオブジェクトのインデックスに変換する
        If Me.intObjectIndex < 0 Then Return Nothing
        Return Me.GetObject
    End Function

    ''' <summary>
    ''' intSelectedIndex is a position within SelectedItems, not within the data list; with no
    ''' selection the result is -1.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If Me.lstTitle.SelectedItems.Count = 0 Then Return -1
        Return Me.GetObjectIndex(Me.lstTitle.SelectedItems(intSelectedIndex))
    End Function

#End Region 'Object Related

#Region " View Related "

    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

    End Sub

    ''' <summary>
    ''' The list is filled before the panel visibility is set from the authentication setting.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DispListView() '一覧表示
        '//項目の設定
        DispCheckList()

    End Sub

    ''' <summary>
    ''' ボタンの設定をする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        ' With one selected row, Edit is enabled and Delete follows IsExist; with several rows,
        ' Edit is disabled and Delete is enabled unless GetSelectedRowStatus reports bolDeleted.
        Select Case Me.lstTitle.SelectedItems.Count
            Case 0
                Call Me.SetEnabledEditButton(False)
                Call Me.SetEnabledDeleteButton(False)
            Case 1
                ' This call also moves intObjectIndex to the selected entry.
                Dim objAuthenticationServerInfo As CAuthenticationServerInfo = SelectedObject(0)
                Me.SetEnabledEditButton(True)                       '編集ボタンはつねに表示
                If objAuthenticationServerInfo.IsExist Then
                    Me.SetEnabledDeleteButton(True)
                Else
                    Me.SetEnabledDeleteButton(False)
                End If
            Case Else
                Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
                Dim bolAllEdited As Boolean
                Dim bolDeleted As Boolean
                ' Only bolDeleted from this call decides a button state here.
                Call Me.GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                Me.SetEnabledDeleteButton(Not bolDeleted)
                Me.SetEnabledEditButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Counts the selected entries that are entered, that exist and that are deleted; each
    ''' SelectedObject call moves intObjectIndex, leaving it at the last selected entry.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        Dim intSelectedIndex As Integer
        Dim intEditedCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intDeleteCount As Integer = 0
        For intSelectedIndex = 0 To Me.lstTitle.SelectedItems.Count - 1
            Dim objAuthenticationServerInfo As CAuthenticationServerInfo = SelectedObject(intSelectedIndex)
            If objAuthenticationServerInfo.IsEntry Then
                intEditedCount += 1
            End If

            If objAuthenticationServerInfo.IsExist Then
                intExistCount += 1
            End If

            If objAuthenticationServerInfo.IsDeleted Then
                intDeleteCount += 1
            End If
        Next
        ' objDataExist is ExistEntryData when at least one selected entry exists.
        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If
        ' bolAllEdited is True only when every selected entry reports IsEntry.
        If intEditedCount = Me.lstTitle.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If
        ' bolDeleted is True when no selected entry exists or any is deleted; for example, with 3
        ' rows selected, 2 existing and 1 deleted, it is True and Delete is disabled.
        If intExistCount > 0 Then
            If intDeleteCount > 0 Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If

    End Sub
    ''' <summary>
    ''' The button, the context menu item and the main view's Modify menu item are always switched
    ''' together.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' The button, the context menu item and the main view's Remove menu item are always switched
    ''' together.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub
#End Region 'View Related

#Region "Controls Envent"
    ''' <summary>
    ''' Double-click routes through the Edit button, whose Click does not run while the button is
    ''' disabled, so the button state gates this shortcut; the buttons are re-evaluated afterwards.
    ''' </summary>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Key and mouse releases can change the selection, so the button states are recomputed after
    ''' each.
    ''' </summary>
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call Me.SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Call Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' The context menu items only forward to the buttons, keeping one code path per action.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        Me.btnDelete_Acs.PerformClick()
    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        Dim intSelectedIndex As Integer
        ' Checks every selected entry before anything changes: if any entered server group names
        ' one of them as its first or second server, an error is shown and nothing is deleted.
        For intSelectedIndex = 0 To Me.lstTitle.SelectedItems.Count - 1
            Call SelectedObject(intSelectedIndex)
            For Each objServerGroupInfo As DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList
                If objServerGroupInfo.IsEntryInfo Then
                    ' Both sides are compared as strings, so the check matches when the group's
                    ' server selection and the entry's Index have the same text form.
                    If objServerGroupInfo.ServerSelect1.ToString = SelectedObject(intSelectedIndex).Index.ToString Then
                        Me.myMessageBox.ShowErrorMsg("Message_AlreadyRegInServerGroup", "")
                        Exit Sub
                    ElseIf objServerGroupInfo.ServerSelect2.ToString = SelectedObject(intSelectedIndex).Index.ToString Then
                        Me.myMessageBox.ShowErrorMsg("Message_AlreadyRegInServerGroup", "")
                        Exit Sub
                    End If
                End If
            Next
        Next

        ' Deletion happens only after a Yes to the confirmation.
        If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            For intSelectedIndex = 0 To Me.lstTitle.SelectedItems.Count - 1
                Dim objAuthenticationServerInfo As CAuthenticationServerInfo = SelectedObject(intSelectedIndex)
                ' An entry with flag Add or NoEntry goes to NoEdit, while Edit, Overwrite and
                ' Replace go to Delete; any other flag is left as it is.
                Select Case objAuthenticationServerInfo.EditFlag
                    Case CEnumDefine.EEditFlag.Add, CEnumDefine.EEditFlag.NoEntry
                        objAuthenticationServerInfo.EditFlag = CEnumDefine.EEditFlag.NoEdit
                    Case CEnumDefine.EEditFlag.Edit
                        objAuthenticationServerInfo.EditFlag = CEnumDefine.EEditFlag.Delete
                    Case CEnumDefine.EEditFlag.Overwrite, CEnumDefine.EEditFlag.Replace
                        objAuthenticationServerInfo.EditFlag = CEnumDefine.EEditFlag.Delete
                End Select
                ' The entry's settings are reset after its flag is set.
                objAuthenticationServerInfo.SetDefault()

                ' When the deleted entry is the synchronized server of the data search or print
                ' authentication settings, those views are updated.
                If objAuthenticationServerInfo.Index = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SynchronizedServer Then
                    m_ParameterInfo.UpDateAuthLdapServerSettingTree()
                End If
                If objAuthenticationServerInfo.Index = m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SynchronizedServer Then
                    m_ParameterInfo.UpDatePrintEasyAuthentication()
                End If

                ' The row is redrawn from the changed entry, updating its status text, icon and
                ' columns.
                Call Me.DispListViewItem(Me.lstTitle.SelectedItems(intSelectedIndex))
            Next

            Me.SetButtonsEnabled()
            ' Recomputes the enabled state of the related tree settings after the
            ' synchronized-server updates above.
            m_ParameterInfo.SetEnabledAuthLdapServerSettingTree()
            m_ParameterInfo.SetEnabledPrintEasyAuthentication()

            ' Its return value is not used here; only its restoring effect matters.
            Me.RollbackOrijin()
            Me.lstTitle.Focus()
            ' Called after every delete and every edit, so the tree reflects the changed data.
            Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' オリジナル情報オブジェクトを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CAuthenticationServerInfo
        ' Relies on the original list holding the matching entry at the same position as the
        ' working list.
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intIndex)
    End Function

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
#Region "対象を絞る"
        ' Edit works on the first selected row only, whatever else is selected.
        Me.intObjectIndex = Me.SelectedObjectIndex(0)   'リストの最初の選択のインデックスを取得し、その選択のインデックスからオブジェクトのインデックスに変換する
#End Region 'Target Narrow Down

        Dim frmSelectMode As New GUI.Setting.Authentication.AuthServer.FSelectMode(m_ParameterInfo, m_DeviceInfo)
        Dim frm As Object
        ' An entry that is NoEdit, NoEntry or Delete first needs a server type; the type dialog
        ' starts at ActiveDirectory, and Cancel disposes it and leaves without changing anything.
        Select Case GetObject().EditFlag
            Case CEnumDefine.EEditFlag.NoEdit, CEnumDefine.EEditFlag.NoEntry, CEnumDefine.EEditFlag.Delete
                frmSelectMode.AuthServerType = "ActiveDirectory"
                If frmSelectMode.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    GetObject().ServerType = frmSelectMode.AuthServerType
                Else
                    frmSelectMode.Dispose()
                    Exit Sub
                End If
        End Select


        ' The dialog class is chosen from the server type, which may have just been set above.
        frm = CreateForm(GetObject.ServerType)
        Dim targetForm As Form = DirectCast(frm, Form)
        ' The dialog receives copies, so cancelling leaves both the working and the original lists
        ' unchanged.
        SetData(GetObject.ServerType, frm, intObjectIndex)
        ' Only OK writes the dialog's copy back and redraws the first selected row.
        If targetForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GetData(GetObject.ServerType, frm, intObjectIndex)
            Call Me.DispListViewItem(Me.lstTitle.SelectedItems(0))
        End If
        Me.SetButtonsEnabled()

        ' Both dialogs are disposed on this path; on the cancel path above only the type dialog
        ' exists.
        DirectCast(frm, Form).Dispose()
        frm = Nothing
        frmSelectMode.Dispose()
        frmSelectMode = Nothing

        Me.RollbackOrijin()
        Me.lstTitle.Focus()
        Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' フォーム作成
    ''' </summary>
    ''' <param name="strServerType">サーバータイプ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateForm(ByVal strServerType As String) As Object
        ' Matches the type string exactly: ActiveDirectory, Ntlm, Ntlmv2 or Ldap; any other string
        ' returns Nothing.
        Dim returnForm As Object = Nothing
        Select Case strServerType
            Case "ActiveDirectory"
                returnForm = New GUI.Setting.Authentication.AuthServer.FEditActiveDirectory(m_ParameterInfo, m_DeviceInfo)
            Case "Ntlm"
                returnForm = New GUI.Setting.Authentication.AuthServer.FEditNTLMv1(m_ParameterInfo, m_DeviceInfo)
            Case "Ntlmv2"
                returnForm = New GUI.Setting.Authentication.AuthServer.FEditNTLMv2(m_ParameterInfo, m_DeviceInfo)
            Case "Ldap"
                returnForm = New GUI.Setting.Authentication.AuthServer.FEditLDAP(m_ParameterInfo, m_DeviceInfo)
        End Select
        Return returnForm
    End Function

    ''' <summary>
    ''' For each known type, gives the dialog a copy of the working entry and a copy of the original
    ''' entry at the same position; the parameter hides the field of the same name.
    ''' </summary>
    Private Sub SetData(ByVal strServerType As String, ByVal frm As Object, ByVal intObjectIndex As Integer)
        Select Case strServerType
            Case "ActiveDirectory"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditActiveDirectory = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditActiveDirectory)
                targetForm.EditAuthenticationServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                targetForm.OriginalAuthenticationServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
            Case "Ntlm"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditNTLMv1 = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditNTLMv1)
                targetForm.EditAuthenticationServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                targetForm.OriginalAuthenticationServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
            Case "Ntlmv2"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditNTLMv2 = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditNTLMv2)
                targetForm.EditAuthenticationServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                targetForm.OriginalAuthenticationServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
            Case "Ldap"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditLDAP = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditLDAP)
                targetForm.EditAuthenticationServerInfo = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
                targetForm.OriginalAuthenticationServerInfo = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(intObjectIndex).Copy
        End Select
    End Sub
    ''' <summary>
    ''' Takes the dialog's edited copy for a known server type and hands it to DialogToObject; an
    ''' unknown type changes nothing.
    ''' </summary>
    Private Sub GetData(ByVal strServerType As String, ByVal frm As Object, ByVal intObjectIndex As Integer)
        Dim objAuthenticationServerInfo As CAuthenticationServerInfo
        Select Case strServerType
            Case "ActiveDirectory"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditActiveDirectory = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditActiveDirectory)
                objAuthenticationServerInfo = targetForm.EditAuthenticationServerInfo
                Me.DialogToObject(objAuthenticationServerInfo, intObjectIndex)

            Case "Ntlm"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditNTLMv1 = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditNTLMv1)
                objAuthenticationServerInfo = targetForm.EditAuthenticationServerInfo
                Me.DialogToObject(objAuthenticationServerInfo, intObjectIndex)
            Case "Ntlmv2"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditNTLMv2 = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditNTLMv2)
                objAuthenticationServerInfo = targetForm.EditAuthenticationServerInfo
                Me.DialogToObject(objAuthenticationServerInfo, intObjectIndex)
            Case "Ldap"
                Dim targetForm As GUI.Setting.Authentication.AuthServer.FEditLDAP = DirectCast(frm, GUI.Setting.Authentication.AuthServer.FEditLDAP)
                objAuthenticationServerInfo = targetForm.EditAuthenticationServerInfo
                Me.DialogToObject(objAuthenticationServerInfo, intObjectIndex)
        End Select
    End Sub
    ''' <summary>
    ''' Sets the edit flag from the original entry, then stores the entry in the working list at the
    ''' given position.
    ''' </summary>
    Private Sub DialogToObject(ByRef objAuthenticationServerInfo As CAuthenticationServerInfo, ByVal intObjectIndex1 As Integer)
        Dim enuOrgEditFlag As CEnumDefine.EEditFlag = Me.GetOriginalInfo(intObjectIndex1).EditFlag
        ' If the edited entry equals the original, it takes back the original flag; for example,
        ' an entry changed and then changed back ends with the flag it had at first.
        If objAuthenticationServerInfo.Equals(Me.GetOriginalInfo(intObjectIndex1)) Then
            objAuthenticationServerInfo.EditFlag = enuOrgEditFlag
        Else
            ' A changed entry whose original was NoEntry becomes Add, one whose original was
            ' Delete becomes Edit, and both are marked entered; for other original flags the
            ' dialog's flag is kept.
            Select Case enuOrgEditFlag
                Case CEnumDefine.EEditFlag.NoEntry
                    objAuthenticationServerInfo.EditFlag = CEnumDefine.EEditFlag.Add
                    objAuthenticationServerInfo.IsEntryInfo = True
                Case CEnumDefine.EEditFlag.Delete
                    objAuthenticationServerInfo.EditFlag = CEnumDefine.EEditFlag.Edit
                    objAuthenticationServerInfo.IsEntryInfo = True
            End Select
        End If
        ' intObjectIndex must be set before assigning GetObject, because the setter writes at that
        ' position.
        Me.intObjectIndex = intObjectIndex1
        Me.GetObject = objAuthenticationServerInfo

    End Sub

    ''' <summary>
    ''' 作業別にオリジンに戻す
    ''' </summary>
    ''' <remarks></remarks>
    Private Function RollbackOrijin() As Boolean
        'オリジナル情報を反映
        If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit) Then
            ' Returns True without restoring anything when the function-limit settings differ from
            ' the original.
            Return True
        End If
        ' Likewise returns True, leaving everything as it is, when the directory ticket setting
        ' differs.
        If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket) Then
            Return True
        End If
        If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList) Then
            ' If any entry's edit flag or entered state differs from its original, returns True
            ' and restores nothing.
            For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
                If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).EditFlag.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).EditFlag) Then
                    Return True
                ElseIf Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).IsEntry().Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).IsEntry()) Then
                    Return True
                End If
            Next i
            ' Reached only when all flags and entered states match, so an entry that still differs
            ' in its content is replaced by a copy of its original.
            For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count - 1
                If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i)) Then
                    'オリジナルに戻す必要がある
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i) = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(i).Copy
                End If
            Next
        End If

        ' False means no difference in flags, entered states or the two settings above remains
        ' after any restoring.
        Return False

    End Function
#End Region '画面部品のイベント 
End Class


End Namespace
