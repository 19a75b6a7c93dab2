' Lists the device's ICC server group entries in a ListView, lets the user edit one entry through
' a dialog or mark selected entries for deletion, and enables the edit and delete commands to
' match the selection. Each row's Tag holds the zero-based list position of its entry. The shared
' intIndex field, set from a Tag, picks which element the GetObject property reads or replaces.
' Edits are judged against a second copy of the list in DeviceDataB02: a dialog result equal to
' that copy gets its baseline edit flag back, and after each edit or delete RollbackOrijin may
' restore differing entries from it. After every change the view refreshes the affected rows and
' button states and asks the parameter info to update its tree.
Namespace GUI.MdiChild.AuthSetting
Public Class MfpICCServerGroupInfo
    Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AbstractMfpView
    ''' <summary>
    ''' Confirmation dialog helper, created in myInit with the title taken from the parameter info;
    ''' used before deleting.
    ''' </summary>
    Dim myMessageBox As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CMessageBox
    ''' <summary>
    ''' List position read and written by GetObject; SelectedObject, DispListViewItem and
    ''' DialogToObject set it first, so it must be assigned before every GetObject access.
    ''' </summary>
    Dim intIndex As Integer

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The base constructor stores the device management, device and parameter objects that myInit
    ''' and the list code later read through m_DeviceInfo and m_ParameterInfo.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
    ByVal _DeviceInfo As v4.DataObjectV719.CDevice, _
    ByVal _ParameterInfo As CParameterInfo)

        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

#End Region

#Region "Privateメソッド"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     初期処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub myInit()
        ' Must run after InitializeComponent because the styling and list setup below touch
        ' designer-created controls.
        myMessageBox = New Library.CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)

        ' Applies shared styling and the resource-based context menu to the form's controls before
        ' the list is configured.
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        Library.CFormUtility.SetResourceContext(Me, EditContextMenu)

        ' The columns are built here once, but rows are filled only when DispListView runs from
        ' the load handler.
        InitListView()
        ' Mouse, keyboard and double-click events all end in SetButtonsEnabled, so the button
        ' states follow every way the selection can change.
        AddHandler lstTitle.MouseUp, New System.Windows.Forms.MouseEventHandler(AddressOf Me.lstTitle_MouseUp)
        AddHandler lstTitle.KeyUp, New System.Windows.Forms.KeyEventHandler(AddressOf Me.lstTitle_KeyUp)
        AddHandler lstTitle.DoubleClick, New System.EventHandler(AddressOf Me.lstTitle_DoubleClick)

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     リストビュー設定
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub InitListView()
        ' Sets up the list view's look with the shared edit context menu and icon images.
        Library.CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, ctlIconList.Items, True)
        ' Builds the visible columns from the configured column list. DispListView and
        ' DispListViewItem walk the same list in the same order, so the subitems line up with
        ' these headers.
        Utility.CAuthICCServerGroupInfo.ResetListColumns(m_ParameterInfo.ICCServerGroupInfoListColumn, lstTitle)
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得
    ''' </summary>
    '''     <param name="objIccServerGroupInfo">
    ''' objIccServerGroupInfo オブジェクト
    '''     </param>
    ''' <param name="intItemNo">
    '''     項目No
    ''' </param>
    ''' <returns>リスト表示文字列</returns>
    ''' --------------------------------------------------------------------------------
    Private Function GetItemData(ByVal objIccServerGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo, _
                   ByVal intItemNo As Integer) As String
        ' Maps a configured column item number to display text. Any number outside 0 to 3 yields
        ' an empty cell instead of an error.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objIccServerGroupInfo.EditFlag)
            Case 1
                ' Pads the index to two digits and adds one trailing space: Index "3" shows as "03
                ' ", while "12" stays "12 ".
                Return objIccServerGroupInfo.Index.PadLeft(2, "0"c) & New String(" "c, 1)
            Case 2
                Return m_ParameterInfo.GetServerGroupName(objIccServerGroupInfo)
            Case 3
                Return m_ParameterInfo.GetServerGroupConnectSetting(objIccServerGroupInfo)
            Case Else
                Return ""
        End Select
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     リストビュー表示
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub DispListView()
        ' Shows a wait cursor while the list is rebuilt, and BeginUpdate stops the control
        ' redrawing until EndUpdate.
        Me.Cursor = Cursors.WaitCursor
        Me.lstTitle.BeginUpdate()
        Me.lstTitle.Items.Clear()
        ' Sorting is switched off so rows keep the order of the underlying list.
        Me.lstTitle.ListViewItemSorter = Nothing
        Dim objItem As ListViewItem

        ' Walks the working copy in DeviceData, not the DeviceDataB02 baseline, so the rows show
        ' unsaved edits and delete marks.
        For Each objIccServerGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList
            ' The item text is always column 0, the status message, and its icon comes from the
            ' edit flag, whatever column 0's visibility setting says.
            objItem = Me.lstTitle.Items.Add(GetItemData(objIccServerGroupInfo, 0), DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objIccServerGroupInfo.EditFlag))
            ' Columns from 1 onward add a subitem only when marked visible, so subitem positions
            ' count visible columns, not configured column numbers.
            For i As Integer = 1 To m_ParameterInfo.ICCServerGroupInfoListColumn.Count - 1
                If CBool(m_ParameterInfo.ICCServerGroupInfoListColumn(i).ColumnVisible) Then objItem.SubItems.Add(GetItemData(objIccServerGroupInfo, CInt(m_ParameterInfo.ICCServerGroupInfoListColumn(i).ItemNo)))
            Next
            ' Stores the zero-based list position taken from the 1-based Index text, for example
            ' Index "03" gives Tag 2. GetObjectIndex later reads it back to find the entry.
            objItem.Tag = Convert.ToInt32(objIccServerGroupInfo.Index) - 1
        Next

        Me.lstTitle.EndUpdate()

        ' After a rebuild with rows present, the first row is selected when nothing is selected,
        ' so the edit and delete commands have a target.
        If Me.lstTitle.Items.Count > 0 Then
            If Me.lstTitle.SelectedItems.Count = 0 Then
                Me.lstTitle.Items(0).Selected = True
            End If
        End If

        ' Runs after the selection is settled so the buttons match the rebuilt list.
        SetButtonsEnabled()

        Cursor = Cursors.Default
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     リストビュー項目の表示更新を行う
    ''' </summary>
    ''' <param name="objListViewItem">更新するListViewItemオブジェクト</param>
    ''' --------------------------------------------------------------------------------
    Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        ' Points intIndex at this row's entry so GetObject returns the matching element.
        intIndex = GetObjectIndex(objListViewItem)
        Dim obj As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo = GetObject
        objListViewItem.ImageIndex = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(obj.EditFlag)
        Dim intIdx As Integer = 0

        ' SubItems(0) is the item's own text; the visible columns then fill subitems 1, 2 and so
        ' on in the order DispListView added them.
        objListViewItem.SubItems(intIdx).Text = GetItemData(obj, 0)
        ' The row must already have one subitem per visible column. Changing column visibility
        ' without calling DispListView would put text in the wrong cells or go out of range.
        For i As Integer = 1 To m_ParameterInfo.ICCServerGroupInfoListColumn.Count - 1
            If CBool(m_ParameterInfo.ICCServerGroupInfoListColumn(i).ColumnVisible) Then
                intIdx += 1
                objListViewItem.SubItems(intIdx).Text = GetItemData(obj, CInt(m_ParameterInfo.ICCServerGroupInfoListColumn(i).ItemNo))
            End If
        Next
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     オブジェクトを取得する
    ''' </summary>
    ''' <value>オブジェクト</value>
    ''' <returns>オブジェクト</returns>
    ''' --------------------------------------------------------------------------------
    Private Property GetObject() As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
        Get
            ' Returns the element at intIndex from the DeviceData list; callers must set intIndex
            ' first.
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex)
        End Get
        Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            ' Replaces the whole element at intIndex, which is how DialogToObject stores the
            ' edited copy back into the list.
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex) = Value
        End Set
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     オブジェクトのIndexを取得する
    ''' </summary>
    ''' <param name="intListViewItem">ListViewのItemオブジェクト</param>
    ''' <returns>オブジェクトIndex</returns>
    ''' --------------------------------------------------------------------------------
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Converts the Tag that DispListView set, the zero-based list position, back to an
        ' integer.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択されたオブジェクトを取得する
    ''' </summary>
    ''' <value>選択されたオブジェクト</value>
    ''' <returns>選択されたオブジェクト</returns>
    ''' --------------------------------------------------------------------------------
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
        '選択された項目のデータのあるIndexを取得する
        intIndex = SelectedObjectIndex(intSelectedIndex)
        ' A negative result means nothing is selected, so Nothing is returned rather than reading
        ' the list at -1.
        If intIndex < 0 Then
            Return Nothing
        End If
        Return GetObject
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択されたオブジェクトのIndexを取得する
    ''' </summary>
    ''' <value>選択されたオブジェクトのIndex</value>
    ''' <returns>選択されたオブジェクトのIndex</returns>
    ''' --------------------------------------------------------------------------------
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        '選択されたListViewItemのTagにオブジェクト数が設定されているので、そこから取得する。
        If Me.lstTitle.SelectedItems.Count = 0 Then
            ' -1 is the marker SelectedObject checks for when no row is selected.
            Return -1
        End If
        ' intSelectedIndex counts within the selected rows, not within all rows, so 0 means the
        ' first selected row.
        Return GetObjectIndex(Me.lstTitle.SelectedItems(intSelectedIndex))
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ウィンドウサイズ変更処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

#End Region

#Region "Eventハンドラ"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ロード処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fills the list when the form loads; the list starts empty until then.
        DispListView()
    End Sub


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ボタンのEnabled設定
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Sub SetButtonsEnabled()
        ' Only bolDeleted is used when several rows are selected; the other two outputs of
        ' GetSelectedRowStatus are filled in but not read here.
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        ' Nothing selected: both commands are disabled and the method stops.
        Select Case Me.lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                Return
            ' One row: editing is always allowed, while deleting needs an entry whose IsExist is
            ' true.
            Case 1
                Dim objIccServerGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo = SelectedObject(0)
                SetEnabledEditButton(True)
                If objIccServerGroupInfo.IsExist() Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                End If
            ' Several rows: editing is turned off because the dialog handles one entry, and
            ' deleting is allowed unless GetSelectedRowStatus reports bolDeleted.
            Case Else
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledEditButton(False)
        End Select
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択されている行の情報を取得する
    ''' </summary>
    ''' <param name="objDataExist"></param>
    ''' <param name="bolAllEdited"></param>
    ''' <param name="bolDeleted"></param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        ' Counts how many selected entries are registered, exist and are marked deleted, then
        ' turns the counts into the three ByRef results.
        Dim intIdx As Integer
        Dim intEntryCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intDeleteCount As Integer = 0
        ' SelectedObject also moves intIndex to each selected row in turn, so intIndex ends at the
        ' last selected row.
        For intIdx = 0 To lstTitle.SelectedItems.Count - 1
            Dim objDataUserInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo = SelectedObject(intIdx)
            If objDataUserInfo.IsEntry() Then
                intEntryCount += 1
            End If
            If objDataUserInfo.IsExist() Then
                intExistCount += 1
            End If
            If objDataUserInfo.IsDeleted() Then
                intDeleteCount += 1
            End If
        Next

        ' ExistEntryData as soon as one selected entry exists. With Option Strict off, IIf's
        ' Object result is converted back to the enum.
        objDataExist = IIf((intExistCount = 0), CParameterInfo.DataExistStatus.NoEntryData, CParameterInfo.DataExistStatus.ExistEntryData)
        ' True only when every selected entry reports IsEntry, for example 3 of 3 selected rows.
        bolAllEdited = IIf((intEntryCount = lstTitle.SelectedItems.Count), True, False)
        ' bolDeleted is True when no selected entry exists or when at least one is marked deleted.
        ' For example 3 selected, 2 existing and 0 deleted gives False, which enables Delete; 0
        ' existing gives True.
        If (intExistCount > 0) Then
            If (intDeleteCount > 0) Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ボタンのEnabled設定
    ''' </summary>
    ''' <param name="blnEnabled"></param>
    ''' --------------------------------------------------------------------------------
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Keeps the form button, the context menu item and the main window's Modify menu item in
        ' step.
        btnEdit_Acs.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub
    ''' <summary>
    ''' Same pattern for Delete: the form button, the context menu item and the main window's Remove
    ''' menu item change together.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     リストビューのダブルクリック時の処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Double-click runs the same path as the Edit button, then rechecks the buttons for the
        ' selection after the dialog closes.
        btnEdit_Acs.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択項目変更時のEnableボタン切り替え処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Arrow keys can change the selection without a click, so the buttons are rechecked on key
        ' release.
        SetButtonsEnabled()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択項目変更時のEnableボタン切り替え処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     編集ボタン押下処理。編集ダイアログ表示及びリストビューへリフレッシュ。
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sends the context menu command through the button's Click so edit logic lives in one
        ' handler.
        btnEdit_Acs.PerformClick()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     消去ボタン押下処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     削除ボタン押下処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any answer other than Yes leaves the data and list unchanged.
        If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Dim intIdx As Integer
        For intIdx = 0 To lstTitle.SelectedItems.Count - 1
            Dim objIccServerGroupInfoData As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
            objIccServerGroupInfoData = SelectedObject(intIdx)

            ' Edit flag 0 or 3 becomes 2, and 1, 5 or 6 becomes 4. Any other flag is left as it is
            ' but still goes through SetDefault below.
            Select Case objIccServerGroupInfoData.EditFlag
                Case CType(0, DataObjectV719.Device.Common.CEnumDefine.EEditFlag), CType(3, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    objIccServerGroupInfoData.EditFlag = CType(2, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)

                Case CType(1, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    objIccServerGroupInfoData.EditFlag = CType(4, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)

                ' Flags 5 and 6 end in the same state as flag 1.
                Case CType(5, DataObjectV719.Device.Common.CEnumDefine.EEditFlag), CType(6, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    objIccServerGroupInfoData.EditFlag = CType(4, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)

            End Select

            ' Resets the entry's values after its flag is set, then redraws just that row instead
            ' of rebuilding the whole list.
            objIccServerGroupInfoData.SetDefault()
            DispListViewItem(lstTitle.SelectedItems(intIdx))
        Next

        ' Buttons are rechecked first, so a now-deleted selection can disable Delete, before the
        ' rollback check runs.
        SetButtonsEnabled()
        'ロールバック　
        Me.RollbackOrijin()

        lstTitle.Focus()
        ' Tells the surrounding tree view that this device's data changed; the three False
        ' arguments are passed unchanged to UpdateTree.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     DeviceDateB02から取得
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
        ' Reads from the DeviceDataB02 list, the baseline that edits are compared against, at the
        ' same position as the working entry.
        Return Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex)
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     編集ボタン画面表示処理
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' This local hides the intIndex field; it is the first selected row's list position, read
        ' from its Tag.
        Dim intIndex As Integer = SelectedObjectIndex(0)
        Dim objForm As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.AuthServer.FEditIccServerGroup = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.AuthServer.FEditIccServerGroup(m_ParameterInfo, m_DeviceInfo)

        ' The dialog gets a Copy, so Cancel leaves the list entry untouched; only OK writes the
        ' copy back through DialogToObject.
        objForm.EditIccServerGroupInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIndex).Copy()
        Dim objIccServerGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo = objForm.EditIccServerGroupInfo
        ' On OK, the edited copy is put back at the same position and only the first selected row
        ' is redrawn.
        If DirectCast(objForm, Form).ShowDialog() = Windows.Forms.DialogResult.OK Then
            '本体情報設定

            DialogToObject(objIccServerGroupInfo, intIndex)
            DispListViewItem(lstTitle.SelectedItems(0))

        End If
        ' Runs on both OK and Cancel, then the dialog is disposed.
        SetButtonsEnabled()
        objForm.Dispose()

        'ロールバック　
        Me.RollbackOrijin()
        lstTitle.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''   ダイアログからオブジェクトへの値設定処理
    ''' </summary>
    ''' <param name="objIccServerGroupInfo"></param>
    ''' <param name="intObjectIndex"></param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub DialogToObject(ByRef objIccServerGroupInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo, ByVal intObjectIndex As Integer)
        ' The baseline flag decides the new flag: an edit that matches the baseline keeps the
        ' baseline flag, and a real change moves it on.
        Dim objStatus As DataObjectV719.Device.Common.CEnumDefine.EEditFlag = Me.GetOriginalInfo(intObjectIndex).EditFlag
        ' Only an entry still equal to the baseline gets its flag reset here.
        If (objIccServerGroupInfo.Equals(Me.GetOriginalInfo(intObjectIndex))) Then ' b02と等しい
            objIccServerGroupInfo.EditFlag = objStatus
        Else
            ' A changed entry whose baseline flag is 3 becomes 0, and one with baseline 4 becomes
            ' 1, both registered through IsEntryInfo. Other baseline flags leave the copy's flag
            ' as the dialog returned it.
            Select Case objStatus
                Case CType(3, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    objIccServerGroupInfo.EditFlag = CType(0, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)   '新規

                    '9.9.7.2（仕様書20090126）
                    'イベントソースのプロパティで[登録済みフラグ]を設定する
                    objIccServerGroupInfo.IsEntryInfo = True

                Case CType(4, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)
                    objIccServerGroupInfo.EditFlag = CType(1, DataObjectV719.Device.Common.CEnumDefine.EEditFlag)   '新規＋編集

                    '9.9.7.2（仕様書20090126）
                    'イベントソースのプロパティで[登録済みフラグ]を設定する
                    objIccServerGroupInfo.IsEntryInfo = True

            End Select
        End If
        ' Sets the field, not the caller's shadowing local, so the GetObject setter replaces the
        ' entry at the edited position.
        Me.intIndex = intObjectIndex
        Me.GetObject = objIccServerGroupInfo 'セットをObjectに返す
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''   編集を廃棄する。削除・編集ボタンから呼ばれる
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Function RollbackOrijin() As Boolean
        ' Only acts when the working list differs from the baseline list in DeviceDataB02.
        If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList) Then
            ' If any entry's EditFlag or IsEntry differs from the baseline, the method returns
            ' True at once and restores nothing, so flag-level changes are kept.
            For intIdx As Integer = 0 To Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Count - 1
                If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx).EditFlag.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx).EditFlag) Then
                    Return True
                End If
                If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx).IsEntry.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx).IsEntry) Then
                    Return True
                End If
            Next
            ' Reached only when every flag and IsEntry matches. Each entry that still differs in
            ' other values is replaced by a Copy of its baseline, so the list does not share
            ' objects with DeviceDataB02.
            For intIdx As Integer = 0 To Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList.Count - 1
                If Not Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx).Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx)) Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx) = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(intIdx).Copy()
                End If
            Next
        End If
        ' False is returned both when the lists were equal and after entries were restored.
        Return False
    End Function

    ''' <summary>
    ''' Public entry point with an empty body; calling it changes nothing in the list.
    ''' </summary>
    Public Sub Refrash()
        'DO NOTHING
    End Sub


#End Region
End Class
End Namespace
