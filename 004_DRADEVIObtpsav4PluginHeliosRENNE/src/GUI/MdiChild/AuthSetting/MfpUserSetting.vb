' Implements the user-list screen of the device authentication settings. Every user in the working
' collection m_DeviceInfo.DeviceData.Authentication.UserCollection is shown as a ListView row, and
' the operator can add users, edit one or several at once, delete, copy, paste, clear counters,
' set counter limits and read card IDs. Each row's Tag holds the user's collection index. The
' field intObjectIndex works as a cursor that the GetObject property reads and writes, so almost
' every operation first points intObjectIndex at a user and then goes through GetObject. Changes
' are recorded as EditFlag values judged against the baseline collection under DeviceDataB02.
' After a change, rows are revalidated, the count label and button states are refreshed, and
' m_ParameterInfo.UpdateTree is called.
Imports DRADEVIO.bt.Library.UserAuth.GUI
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.User
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' ユーザ一覧画面のユーザコントロール
''' </summary>
Partial Public Class MfpUserSetting
    Inherits AbstractMfpView

#Region "宣言"
    ''' <summary>定数：メッセージボックス制御</summary>
    Private myMessageBox As CMessageBox
    ''' <summary>変数：リストのデータの単位</summary>
    Private myItemUnit, mySpltUnit As String
    ''' <summary>使用されていない領域のカウント</summary>
    Private myEmptyCount As Integer
    ''' <summary>登録されているエントリーのカウント</summary>
    Private myEntryCount As Integer

    ''' <summary>カウンタ情報</summary>
    Private myResultCounterLimitSetting As CResultCounterLimitSetting
#End Region

    ''' <summary>
    ''' Shared cursor into the working user collection: GetObject reads and replaces the user at
    ''' this index, so callers set it first. Many helpers overwrite it as a side effect, among them
    ''' SelectedObject, GetList, SetList, isSelectedErrorData, GetCountType, SearchPasteItemByList
    ''' and DispListViewItem. Code that reads GetObject after calling one of them must set the index
    ''' again, or it will act on whichever user that helper visited last.
    ''' </summary>
    Private intObjectIndex As Integer

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New( _
             ByVal _DeviceManagementInfo As CDeviceManagementInfo _
             , ByVal _DeviceInfo As DataObjectV719.CDevice _
             , ByVal _ParameterInfo As CParameterInfo _
            )
        ' The base class receives the management, device and parameter objects, which this class
        ' later reads as m_DeviceManagementInfo, m_DeviceInfo and m_ParameterInfo. myInit must run
        ' after InitializeComponent because it touches designer-created controls such as lstUser,
        ' lblUserItemCount and btnICCard.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

#Region "データ項目取得"

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        ' Message boxes take their title from the parameter info. The counter settings object
        ' created next lives as long as the control and is shared by ClearCounterProcess and
        ' CounterLimitSettingProcess, each of which overwrites its target and counts before
        ' opening its dialog.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myResultCounterLimitSetting = New CResultCounterLimitSetting()
        ' The monochrome flag is copied once here, at construction, from the device; later changes
        ' to the device object are not picked up by this settings object.
        myResultCounterLimitSetting.IsMonochrom = m_DeviceInfo.IsMonoMachine
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenuUser)
        ' The columns must exist before any row is added, so the list view is configured here,
        ' before the Load handler first calls DispListView.
        InitListView()

        '単位の設定（ユーザ一覧：件数）
        myItemUnit = New String(" "c, 1) & lblUserItemCount.Text
        ' myItemUnit, set just above from the label's designer text, and this separator build the
        ' count label. The unit must be captured here, before DispEntryCount first overwrites
        ' lblUserItemCount.Text; otherwise the unit would contain an earlier count. New String("
        ' "c, 1) is a single space, so the separator is " / ".
        mySpltUnit = New String(" "c, 1) & "/" & New String(" "c, 1)
        ' The list handlers are attached in code. Mouse-up and key-up recompute the button states
        ' after the selection changes, and double-click is routed through the Edit button so it
        ' obeys that button's enabled state.
        AddHandler Me.lstUser.MouseUp, AddressOf lstUser_MouseUp
        AddHandler Me.lstUser.KeyUp, AddressOf lstUser_KeyUp
        AddHandler Me.lstUser.DoubleClick, AddressOf lstUser_DoubleClick
        ' The caption is assigned in code, so it replaces whatever text the designer gave the
        ' button.
        btnICCard.Text = "ICカード情報連続読込み"
    End Sub
    Private Sub InitListView()
        ' Applies the shared list style, with the edit context menu and the icon list, and then
        ' builds the columns from m_ParameterInfo.UserListColumn. When that column set changes,
        ' btnListColumnSetting_Click rebuilds the columns the same way and then recreates the
        ' rows.
        CFormUtility.SetListViewStyle(lstUser, EditContextMenuUser, ctlIconList.Items, True)
        CUser.ResetListColumns(m_ParameterInfo.UserListColumn, lstUser)
    End Sub
    ''' <summary>
    ''' データの表示確認
    ''' </summary>
    ''' <param name="objUserInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsView(ByVal objUserInfo As CUserInfo) As Boolean
        ' Every user passes this filter. As a result DispListView creates one row per collection
        ' entry, and the running counter it stores in each Tag equals the collection index.
        ' GetObject lookups, UpDateListView and the loops that use a row position as a collection
        ' index all rely on that equality; a filter that skipped users would break it.
        Return True
    End Function
    ''' <summary>
    ''' ユーザーのリスト表示アイテムの項目文字列を返す
    ''' </summary>
    ''' <param name="objUserInfo">表示するユーザー情報</param>
    ''' <param name="intItemNo">項目番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objUserInfo As CUserInfo, ByVal intItemNo As Integer) As String

        ' Maps a column item number to the text of one cell. Numbers 0 to 23 are handled; 13
        ' appears last, but Select Case matches by value, not by position. Any other number gives
        ' an empty cell. Most cases format a flag, counter or limit through m_ParameterInfo
        ' helpers, so the displayed wording is decided there rather than here.
        Select Case intItemNo

            Case 0                                                          '状態
                Return m_ParameterInfo.GetStatusMessage(objUserInfo.EditFlag)

            Case 1                                                          'ユーザー名 / サーバー名
                ' IsAuthTypeDevice(False) evaluates Not IsAuthTypeServer(m_DeviceInfo, True). When
                ' it is false and the user has a server name, the cell reads for example "user1 -
                ' server1". With an empty server name, or under device authentication, only the
                ' user name is shown.
                If IsAuthTypeDevice(False) Then
                    Return objUserInfo.AuthUserSetting.UserName
                Else
                    If objUserInfo.AuthUserSetting.ServerName <> "" Then
                        Return (objUserInfo.AuthUserSetting.UserName & " - " & objUserInfo.AuthUserSetting.ServerName)
                    Else
                        Return objUserInfo.AuthUserSetting.UserName
                    End If
                End If

            Case 2                                                          'メールアドレス
                Return objUserInfo.AuthUserSetting.Address

            Case 3
                ' This column depends on the device as well as the user. The user's settings are
                ' passed together with whether an HDD option is installed, whether fax is
                ' supported and one further device flag, so the same user can show different text
                ' on different devices.
                Return m_ParameterInfo.GetUserPrintEnabled(objUserInfo.AuthUserSetting, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax, _
                m_DeviceInfo.IsSparrow_2_AIO_Device)

            Case 4                                                          'コピー許可（内部保存等）
                ' Copy, scan, fax send, print and print send (cases 4, 5, 6, 8 and 9) go through
                ' the three-way formatter on their "2" properties. The box, scan-to-USB and other
                ' single permissions use the two-way GetFunctionEnabled on boolean properties.
                Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2)

            Case 5
                Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2)

            Case 6
                Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2)

            Case 7
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox)

            Case 8
                Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2)

            Case 9
                Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)
            Case 10                                                         '総印刷物枚数
                ' Each counter column passes the limit switch, the limit value and the current
                ' counter reading. The total counter is read with the device's monochrome flag.
                ' The color and black-and-white counters in cases 11 and 12 are read with the
                ' UserAndTrack setting of the working authentication data.
                Return m_ParameterInfo.GetCounterLimit(objUserInfo.AuthUserSetting.TotalPrint.IsLimitOn, _
                                                        objUserInfo.AuthUserSetting.TotalPrint.Limit, _
                                                        objUserInfo.AuthCounter.TotalCounter(m_DeviceInfo.IsMonoMachine))
            Case 11                                                         'カラー媒体
                Return m_ParameterInfo.GetCounterLimit(objUserInfo.AuthUserSetting.ColorPrint.IsLimitOn, _
                                                        objUserInfo.AuthUserSetting.ColorPrint.Limit, _
                                                        objUserInfo.AuthCounter.ColorCounter(m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack))
            Case 12                                                         '白黒媒体
                Return m_ParameterInfo.GetCounterLimit(objUserInfo.AuthUserSetting.BwPrint.IsLimitOn, _
                                                        objUserInfo.AuthUserSetting.BwPrint.Limit, _
                                                        objUserInfo.AuthCounter.BwCounter(m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack))

            Case 14                                                         'BOX数
                Return m_ParameterInfo.GetBoxLimit(objUserInfo.AuthUserSetting.BoxNumberLimit.IsLimitOn, _
                                            objUserInfo.AuthUserSetting.BoxNumberLimit.Limit)

            Case 15
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb)

            Case 16
                Return m_ParameterInfo.GetAddressManualInputFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput)

            Case 17
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice)

            Case 18
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint)

            Case 19
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser)

            Case 20
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFileUpload)

            Case 21
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFileDownload)

            Case 22
                Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead)

            Case 23
                ' Only an AccountStop value equal to "On" shows the stopped text; any other value,
                ' including an empty string, shows the not-stopped text.
                If objUserInfo.AuthUserSetting.AccountStop = "On" Then
                    Return m_ParameterInfo.AccountStop
                Else
                    Return m_ParameterInfo.AccountNonStop
                End If

            ' Counts the boxes owned by the user's name, together with its server name when server
            ' authentication applies, in the box list under DeviceDataB02. This is not the
            ' DeviceData box list that UpdataBoxStatus4DeleteUser edits. The count is converted to
            ' text for the cell.
            Case 13
                '*ユーザー所有 BOXをカウント
                Return CUser.GetUserBoxCount( _
                    objUserInfo.AuthUserSetting.UserName, _
                    objUserInfo.AuthUserSetting.ServerName, _
                    m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, _
                    m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False) _
                    ).ToString()

            ' Item numbers outside the handled set, for example a negative number or 24, give an
            ' empty cell instead of an error.
            Case Else
                Return ""

        End Select


    End Function

    ''' <summary>
    ''' ユーザー一覧の表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        ' Rebuilds every row from scratch. The selection and items are cleared and the sorter is
        ' removed so rows are created in collection order. Each row starts with the status text
        ' and the icon from UCtlIconListAuth, then gets one sub-item per visible column, in
        ' UserListColumn order, with the text for that column's ItemNo. Entry 0 of UserListColumn
        ' is the status column and is always present.
        Dim intItemNo As Integer                                        '項目番号
        Dim intIndex As Integer = 0
        Dim objListItem As ListViewItem
        Dim objUserInfo As CUserInfo

        ' The wait cursor and the BeginUpdate/EndUpdate pair span the whole rebuild, so the
        ' control repaints once instead of once per added row.
        Me.Cursor = Cursors.WaitCursor
        lstUser.BeginUpdate()

        lstUser.SelectedIndices.Clear()
        lstUser.Items.Clear()
        ' With no sorter, a row's position matches its insertion order. That keeps each Tag equal
        ' to the row index, which the row-position loops elsewhere in this class assume.
        lstUser.ListViewItemSorter = Nothing

        For Each objUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection

            If IsView(objUserInfo) = True Then

                '先頭の行
                objListItem = lstUser.Items.Add(GetItemData(objUserInfo, 0), GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objUserInfo))

                '残りの行
                For intItemNo = 1 To m_ParameterInfo.UserListColumn.Count - 1

                    ' Example: UserListColumn holds status, name (visible, ItemNo 1), mail
                    ' (hidden, ItemNo 2) and print (visible, ItemNo 3). Each row then gets the
                    ' status text plus sub-items for name and print only. Hidden columns get no
                    ' sub-item at all, so sub-item positions depend on the visibility pattern at
                    ' build time.
                    If m_ParameterInfo.UserListColumn.Item(intItemNo).ColumnVisible = True Then
                        objListItem.SubItems.Add(GetItemData(objUserInfo, m_ParameterInfo.UserListColumn.Item(intItemNo).ItemNo))
                    End If

                Next

                ' Stores the collection index in the row. Because IsView accepts every user,
                ' intIndex advances for each user and matches that user's position in
                ' UserCollection.
                objListItem.Tag = intIndex
                intIndex += 1

            End If

        Next

        lstUser.EndUpdate()

        ' Items.Clear above leaves nothing selected, so a non-empty list always ends the rebuild
        ' with its first row selected.
        If lstUser.Items.Count > 0 AndAlso lstUser.SelectedItems.Count = 0 Then
            lstUser.Items(0).Selected = True
        End If

        ' SetButtonsEnabled runs before GetDataCount here, so it sees the empty-slot count from
        ' the previous GetDataCount. Callers that change the number of users therefore call
        ' GetDataCount before DispListView, as the Load handler and btnAdd_AcsD_Click do, so the
        ' Add and Paste states are current.
        SetButtonsEnabled()

        GetDataCount()
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' リストのアイテムを更新する。（行の削除と作成を行わない）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpDateListView()
        ' Refreshes the cell texts and icons of the existing rows in place, keeping rows, Tags and
        ' selection. This is only correct while the row count still equals the collection size and
        ' the visible-column pattern is the one used when the rows were built.
        Dim objListViewItem As ListViewItem
        For Each objListViewItem In lstUser.Items
            DispListViewItem(objListViewItem)
        Next
    End Sub
    ''' <summary>
    ''' ListViewItemの項目を設定する。
    ''' </summary>
    ''' <param name="objListViewItem">更新対象のアイテム</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim intItemNo As Integer                                            '項目番号
        Dim intIndex As Integer = 0
        Dim objUserInfo As CUserInfo

        'リストのインデックスからユーザーデータのインデックスに変換
        intObjectIndex = GetObjectIndex(objListViewItem)
        objUserInfo = GetObject

        '最初のサブアイテム
        objListViewItem.ImageIndex = GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objUserInfo)
        ' intIndex starts at 0 for the status cell, since SubItems(0) is the item text, and rises
        ' by one per visible column, mirroring how DispListView added sub-items. If the
        ' visible-column pattern changed after the row was built, these indexes would address the
        ' wrong cells or run past the end. That is why column changes go through DispListView.
        objListViewItem.SubItems(intIndex).Text = GetItemData(objUserInfo, 0)

        '残りのサブアイテム
        For intItemNo = 1 To m_ParameterInfo.UserListColumn.Count - 1
            If m_ParameterInfo.UserListColumn.Item(intItemNo).ColumnVisible = True Then
                intIndex += 1
                objListViewItem.SubItems(intIndex).Text = GetItemData(objUserInfo, m_ParameterInfo.UserListColumn.Item(intItemNo).ItemNo)
            End If
        Next

    End Sub


#End Region


    Private Sub MfpUserSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


#Region "EventHandlers"
    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpUserSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' GetDataCount runs first so myEmptyCount is current when DispListView evaluates the
        ' buttons. DispListView recounts again at its end.
        GetDataCount()
        DispListView()
    End Sub
#Region "Interface"
    ''' <summary>
    ''' 表示項目設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog edits the column collection. On OK the returned collection replaces
        ' m_ParameterInfo.UserListColumn, the ListView columns and widths are rebuilt, and
        ' DispListView recreates the rows so sub-item positions match the new visibility pattern.
        ' Cancel leaves columns and rows as they were.
        Dim frmListColumnSetting As New FListColumnSetting(m_ParameterInfo.UserListColumn, m_ParameterInfo.HelpFolderPath)

        Try
            If frmListColumnSetting.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                m_ParameterInfo.UserListColumn = frmListColumnSetting.ListColumnCollection

                '選択されている項目にコントロールを設定する。
                CUser.ResetListColumns(m_ParameterInfo.UserListColumn, lstUser)
                CParameterInfo.ChangeListViewSize(m_ParameterInfo.UserListColumn, lstUser)

                DispListView()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

            End If
        Catch

        Finally

            ' Any exception raised by the dialog or by the refresh is caught without further
            ' action, and the Finally block disposes the dialog whether the dialog was confirmed,
            ' cancelled or failed.
            frmListColumnSetting.Dispose()
            frmListColumnSetting = Nothing

        End Try

    End Sub
#Region "オブジェクト追加処理"
    ''' <summary>
    ''' Creates one user from a template. When auto-apply is on, the template at DefaultIndex of the
    ''' user template list is used; otherwise the operator picks one in a dialog. ConvertItem turns
    ''' the chosen template into a CUserInfo for this device, given the application options and the
    ''' monochrome flag. If the picker is cancelled, newAuth stays Nothing and the method only
    ''' returns focus to the list.
    ''' </summary>
    Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '共通テンプレートの取得
        Dim mytemplate As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate = m_ParameterInfo.FDeviceView.GetTemplate()
        Dim newAuth As CUserInfo = Nothing
        Dim IsMono As Boolean = m_DeviceInfo.IsMonoMachine
        Dim objAppOption As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption = CParameterInfo.GetAppOption()
        If mytemplate.UserTemplateAutoApply Then
            '自動適用のテンプレートがあればそれで処理
            newAuth = DataConvertV719.UnityToUnity.V50toV719.UserAuth.CUser.ConvertItem(mytemplate.UserTemplateListV50(mytemplate.UserTemplateListV50.DefaultIndex()).Template, newAuth, objAppOption, IsMono)
        Else
            '自動適用テンプレートがなかったときにユーザーからテンプレートを選択する
            Dim fTemplate As New GUI.Setting.Authentication.User.Template.FList(m_ParameterInfo, m_DeviceInfo, True)
            ' The template picker is disposed right after it closes, whether or not a template was
            ' chosen; only the converted user is kept.
            If fTemplate.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                '選択したテンプレートからユーザー情報を作成する
                newAuth = DataConvertV719.UnityToUnity.V50toV719.UserAuth.CUser.ConvertItem(fTemplate.SelectedTemplateV50.Template, newAuth, objAppOption, IsMono)
            End If
            fTemplate.Dispose()
            fTemplate = Nothing
        End If
        ' A Nothing result, from a cancelled picker, skips the editor entirely, so no user is
        ' added.
        If newAuth Is Nothing Then
        Else
            ' On a monochrome device the black-and-white and color print settings of the new user
            ' are reset to their defaults before the editor shows them, whatever the template
            ' held.
            If IsMono Then
                newAuth.AuthUserSetting.BwPrint.SetDefault()
                newAuth.AuthUserSetting.ColorPrint.SetDefault()
            End If
            ' Prepares the new user's reference group list before the editor opens, so the editor
            ' starts from a user whose groups are already initialised.
            CUser.InitReferGroupList(newAuth)

            Dim frmEdit As New FEdit(m_ParameterInfo, m_DeviceInfo, True)
            ' IsDisplayValue is False while the new user is in the editor and is set to True only
            ' once the operator confirms.
            newAuth.IsDisplayValue = False

            ' ListIndex is the current row count, which is the position the new user takes once
            ' appended. The editor receives two separate copies, one to edit and one as the
            ' original, so cancelling leaves newAuth untouched and nothing is added.
            frmEdit.ListIndex = lstUser.Items.Count
            frmEdit.TrackInfoCollection = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Copy()
            frmEdit.EditUserInfo = newAuth.Copy
            frmEdit.OriginalUserInfo = newAuth.Copy
            frmEdit.UserBoxCount = 0          'デフォルト指定の場合BOXは所有していないはず

            If frmEdit.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                ' A confirmed new user is flagged Add. This is the same flag SetList and
                ' SingleEdit assign to any user whose index lies past the end of the baseline
                ' collection.
                frmEdit.EditUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add
                frmEdit.EditUserInfo.IsDisplayValue = True

                Dim objUserInfo As CUserInfo = frmEdit.EditUserInfo
                ' Add appends the user at the end of the working collection, so its collection
                ' index equals the old row count given to the editor as ListIndex.
                m_DeviceInfo.DeviceData.Authentication.UserCollection.Add(objUserInfo)

                ' The new user was appended last, so after the rebuild it has the last row.
                GetDataCount()
                DispListView()
                ' After the rebuild, Items.Count is one past the new row, hence the minus one.
                ' ClearSelectedRow first removes the first-row selection that DispListView
                ' applied, so only the new row ends up selected.
                Dim intNewListIndex As Integer = lstUser.Items.Count
                ClearSelectedRow()
                lstUser.Items(intNewListIndex - 1).Selected = True

                SetButtonsEnabled()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

            End If

            frmEdit.Dispose()
            frmEdit = Nothing
        End If
        ' Focus returns to the list in every case, including a cancelled template choice or a
        ' cancelled editor.
        lstUser.Focus()
    End Sub
    ''' <summary>
    ''' 選択状態を解除する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSelectedRow()
        ' Deselects every selected row in turn. It is used right before selecting a single row, so
        ' no earlier multi-selection stays active.
        Dim Obj As Object
        For Each Obj In lstUser.SelectedItems
            DirectCast(Obj, ListViewItem).Selected = False
        Next
    End Sub
#End Region

#Region "オブジェクト編集処理"
    ''' <summary>
    ''' The selection count decides the mode. With none, an error message is shown and no dialog
    ''' opens; one row opens the single editor; two or more open the bulk editor.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '選択された数に応じて一括編集に切り分ける。
        Select Case lstUser.SelectedItems.Count
            Case 0
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Case 1
                SingleEdit()
            Case Else
                MultiEdit()
        End Select
    End Sub
    ''' <summary>
    ''' 一括編集処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MultiEdit()
        ' Bulk edit of two or more users. GetList builds the values the dialog starts from and
        ' passes every selected user's fields through objEditState's Compare methods. The original
        ' given to the dialog is a fresh default user, not any of the selected users, and
        ' ListIndex is -1 because no single row is being edited.
        Dim objEditState As New CUserEditState
        Dim objEditInfo As CUserInfo = GetList(objEditState)

        'オリジナル情報の作成
        Dim objOriginalInfo As CUserInfo = New CUserInfo()
        objOriginalInfo.SetDefault()

        Dim frmEdit As FEdit = New FEdit(m_ParameterInfo, m_DeviceInfo, False)

        frmEdit.TrackInfoCollection = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Copy()
        frmEdit.ListIndex = -1
        frmEdit.EditState = objEditState
        frmEdit.EditUserInfo = objEditInfo                            '一括編集用に初期化した情報
        frmEdit.OriginalUserInfo = objOriginalInfo 'オリジナルデータ
        frmEdit.UserBoxCount = 0

        ' On OK, SetList applies the result to every selected user and UpDateListView redraws the
        ' cells without rebuilding, so the selection survives. On cancel, SetList does not run.
        If frmEdit.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            '一括編集情報をリストに保存する
            SetList(frmEdit.EditUserInfo, objEditState)
            UpDateListView()
            lstUser.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
        frmEdit.Dispose()
        frmEdit = Nothing

    End Sub
    ''' <summary>
    ''' 一括編集情報をリストに反映
    ''' </summary>
    ''' <param name="objEdit">一括編集情報</param>
    ''' <param name="objEditState">一括編集状態</param>
    ''' <remarks></remarks>
    Private Sub SetList(ByVal objEdit As DataObjectV719.Device.UserAuth.CUserInfo, ByVal objEditState As CUserEditState)
        ' Applies a bulk-edit result to each selected user, in selection order. For each field,
        ' the edited value and the user's own value are handed to the matching member of
        ' objEditState through Move. Boolean fields travel through pairs of locals that are
        ' written back to both objects afterwards. Each user is then validated and its EditFlag
        ' recomputed against the baseline.
        Dim objUserInfo As CUserInfo
        Dim intSelectedIndex As Integer
        Dim intSelectedObjectIndex As Integer
        Dim strError As String = ""

        ' One less than the selection count, so the loop below visits every selected row once. The
        ' selection must not change while this method runs.
        Dim intMaxSelectedIndex As Integer = lstUser.SelectedItems.Count - 1

        '一覧の編集状態と選択状態を一致させる。
        Dim bolColorEnabledCheck As Boolean = False                             '許可チェック
        ' Each boolean field gets a pair of locals. The plain name holds the bulk-edit value and
        ' the _Orig name holds the current user's value. Both are reloaded from objEdit and from
        ' the user at the top of every pass.
        Dim bolColorEnabledCheck_Orig As Boolean = False                        '許可チェック（オリジナル）
        Dim bolBwEnabledCheck As Boolean = False                                '白黒印刷のチェック
        Dim bolBwEnabledCheck_Orig As Boolean = False                           '白黒印刷のチェック（オリジナル）
        Dim bolCopyEnabledCheck As Boolean = False                              '許可チェック
        Dim bolCopyEnabledCheck_Orig As Boolean = False                         '許可チェック（オリジナル）
        Dim bolScanEnabledCheck As Boolean = False                              '許可チェック
        Dim bolScanEnabledCheck_Orig As Boolean = False                         '許可チェック（オリジナル）
        Dim bolFaxEnabledCheck As Boolean = False                               '許可チェック
        Dim bolFaxEnabledCheck_Orig As Boolean = False                          '許可チェック（オリジナル）
        Dim bolBoxEnabledCheck As Boolean = False                               '許可チェック
        Dim bolBoxEnabledCheck_Orig As Boolean = False                          '許可チェック（オリジナル）
        Dim bolPrintEnabledCheck As Boolean = False                             '許可チェック
        Dim bolPrintEnabledCheck_Orig As Boolean = False                        '許可チェック（オリジナル）
        Dim bolPrintSendEnabledCheck As Boolean = False                         '許可チェック
        Dim bolPrintSendEnabledCheck_Orig As Boolean = False                    '許可チェック（オリジナル）
        Dim bolColorSendEnabledCheck As Boolean = False                         'チェック
        Dim bolColorSendEnabledCheck_Orig As Boolean = False                    'チェック（オリジナル）
        Dim bolScanToUSBEnabledCheck As Boolean = False                         '許可チェック
        Dim bolScanToUSBEnabledCheck_Orig As Boolean = False                    '許可チェック（オリジナル）
        Dim bolClearCounter As Boolean = False                                  'カウンタークリアのチェック
        Dim bolClearCounter_Orig As Boolean = False                             'カウンタークリアのチェック(オリジナル)
        Dim bolDoAccountStop As Boolean = False                                     ''アカウント停止チェック
        Dim bolDoAccountStop_Orig As Boolean = False                                ''アカウント停止チェック(オリジナル)
        Dim bolIsAdmin As Boolean = False                                           ''管理者チェック
        Dim bolIsAdmin_Orig As Boolean = False                                      ''管理者チェック(オリジナル)
        Dim bolIsEditAdminType As Boolean = False                                           ''管理者タイプ 中間表示チェック
        Dim bolIsEditAdminType_Orig As Boolean = False                                      ''管理者タイプ 中間表示チェック(オリジナル)
        Dim bolIsBoxAdmin As Boolean = False                                        ''BOX管理者チェック
        Dim bolIsBoxAdmin_Orig As Boolean = False                                   ''BOX管理者チェック(オリジナル)
        Dim bolIsSecurity As Boolean = False                                        ''セキュリティー権限管理者チェック
        Dim bolIsSecurity_Orig As Boolean = False                                   ''セキュリティー権限管理者チェック(オリジナル)
        Dim bolIsNetwork As Boolean = False                                         ''ネットワーク設定権限管理者チェック
        Dim bolIsNetwork_Orig As Boolean = False                                    ''ネットワーク設定権限管理者チェック(オリジナル)
        Dim bolIsAuthentication As Boolean = False                                  ''認証デバイス設定権限管理者チェック
        Dim bolIsAuthentication_Orig As Boolean = False                             ''認証デバイス設定権限管理者チェック(オリジナル)
        Dim bolCopyCustomPatternEnable As Boolean = False                                   '任意コピー機能制限リスト使用可否チェック
        Dim bolCopyCustomPatternEnable_Orig As Boolean = False                              '任意コピー機能制限リスト使用可否チェック(オリジナル)
        Dim bolScanCustomPatternEnable As Boolean = False                                   '任意スキャン･Fax機能制限リスト使用可否チェック
        Dim bolScanCustomPatternEnable_Orig As Boolean = False                              '任意スキャン･Fax機能制限リスト使用可否チェック(オリジナル)
        Dim bolEnableAuthDevice As Boolean = False                                      '機器認証 印刷の許可チェック
        Dim bolEnableAuthDevice_Orig As Boolean = False                                 '機器認証 印刷の許可チェック(オリジナル)
        Dim bolEnableMobilePrint As Boolean = False                                     'モバイル印刷の許可チェック
        Dim bolEnableMobilePrint_Orig As Boolean = False                                'モバイル印刷の許可チェック(オリジナル)
        Dim bolEnableUsbRead As Boolean = False                                     'USBからの読込の許可チェック
        Dim bolEnableUsbRead_Orig As Boolean = False                                'USBからの読込の許可チェック(オリジナル)
        Dim bolEnableWebBrowser As Boolean = False                                      'Webブラウザの許可チェック
        Dim bolEnableWebBrowser_Orig As Boolean = False                                 'Webブラウザの許可チェック(オリジナル)
        Dim bolIsSynchronizedTrack As Boolean = False                                   '認証デバイスのトラッキングをトラック情報と同期する
        Dim bolIsSynchronizedTrack_Orig As Boolean = False                  '認証デバイスのトラッキングをトラック情報と同期する(オリジナル)
        For intSelectedIndex = 0 To intMaxSelectedIndex

            ' SelectedObjectIndex maps the selection position to the collection index through the
            ' row Tag. The index is kept because the validator and the Add/Normal/Edit decision
            ' below both need it.
            intSelectedObjectIndex = SelectedObjectIndex(intSelectedIndex)
            intObjectIndex = intSelectedObjectIndex
            objUserInfo = GetObject

            ' Boolean values are read into locals first so they can be handed to Move and then
            ' written back to both objects in one place after all Move calls.
            bolColorEnabledCheck = objEdit.AuthUserSetting.ColorPrint.IsPrint                           'カラーの許可チェック
            bolColorEnabledCheck_Orig = objUserInfo.AuthUserSetting.ColorPrint.IsPrint                  'カラーの許可チェック(オリジナル)
            bolBwEnabledCheck = objEdit.AuthUserSetting.BwPrint.IsPrint                                 '白黒印刷のチェック
            bolBwEnabledCheck_Orig = objUserInfo.AuthUserSetting.BwPrint.IsPrint                        '白黒印刷のチェック(オリジナル)
            bolCopyEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnableCopy                    'コピーの許可チェック
            bolCopyEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy           'コピーの許可チェック(オリジナル)
            bolScanEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnableScan                    'スキャンの許可チェック
            bolScanEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan           'スキャンの許可チェック(オリジナル)
            bolFaxEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnableFaxSend                  'FAX送信の許可チェック
            bolFaxEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend         'FAX送信の許可チェック(オリジナル)
            bolBoxEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnableBox                      'ボックスの許可チェック
            bolBoxEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox             'ボックスの許可チェック(オリジナル)
            bolPrintEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnablePrint                  'PC印刷の許可チェック
            bolPrintEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint         'PC印刷の許可チェック(オリジナル)
            bolPrintSendEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnablePrintSend          'プリント送信の許可チェック
            bolPrintSendEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend 'プリント送信の許可チェック(オリジナル)
            bolColorSendEnabledCheck = objEdit.AuthUserSetting.ColorSend.IsSend                         'カラー送信のチェック
            bolColorSendEnabledCheck_Orig = objUserInfo.AuthUserSetting.ColorSend.IsSend                'カラー送信のチェック(オリジナル)
            bolScanToUSBEnabledCheck = objEdit.AuthUserSetting.FunctionLimit.IsEnableScanToUsb          'Scan to USBの許可チェック
            bolScanToUSBEnabledCheck_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb 'Scan to USBの許可チェック(オリジナル)
            bolClearCounter = objEdit.IsExecuteCounterClear                                             'カウンタークリアのチェック
            bolClearCounter_Orig = objUserInfo.IsExecuteCounterClear                                    'カウンタークリアのチェック(オリジナル)
            bolDoAccountStop = objEdit.AuthUserSetting.IsAccountStop                                    'アカウント停止
            bolDoAccountStop_Orig = objUserInfo.AuthUserSetting.IsAccountStop                           'アカウント停止(オリジナル)
            bolIsAdmin = objEdit.AuthUserSetting.EmpowermentAuthority.IsAdmin                           '管理者権限
            bolIsAdmin_Orig = objUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin                  '管理者権限(オリジナル)
            bolIsEditAdminType = objEdit.AuthUserSetting.EmpowermentAuthority.IsEditAdminType           '管理者タイプ 中間表示
            bolIsEditAdminType_Orig = objUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType  '管理者タイプ 中間表示(オリジナル)
            bolIsBoxAdmin = objEdit.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin                     'Box管理者権限
            bolIsBoxAdmin_Orig = objUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin            'Box管理者権限(オリジナル)
            bolIsSecurity = objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity                      'セキュリティー権限管理者権限
            bolIsSecurity_Orig = objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity             'セキュリティー権限管理者権限(オリジナル)
            bolIsNetwork = objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork                        'ネットワーク設定権限管理者権限
            bolIsNetwork_Orig = objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork               'ネットワーク設定権限管理者権限(オリジナル)
            bolIsAuthentication = objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication          '認証デバイス設定権限管理者権限
            bolIsAuthentication_Orig = objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication '認証デバイス設定権限管理者権限(オリジナル)
            bolCopyCustomPatternEnable = objEdit.AuthUserSetting.CopyCustomPattern.IsEnable                     '任意コピー機能制限リスト使用可否
            bolCopyCustomPatternEnable_Orig = objUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable            '任意コピー機能制限リスト使用可否(オリジナル)
            bolScanCustomPatternEnable = objEdit.AuthUserSetting.ScanCustomPattern.IsEnable                     '任意スキャン･Fax機能制限リスト使用可否
            bolScanCustomPatternEnable_Orig = objUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable            '任意スキャン･Fax機能制限リスト使用可否(オリジナル)
            bolEnableAuthDevice = objEdit.AuthUserSetting.FunctionLimit.IsEnableAuthDevice                      '機器認証 印刷の許可チェック
            bolEnableAuthDevice_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice             '機器認証 印刷の許可チェック(オリジナル)
            bolEnableMobilePrint = objEdit.AuthUserSetting.FunctionLimit.IsEnableMobilePrint                    'モバイル印刷の許可チェック
            bolEnableMobilePrint_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint           'モバイル印刷の許可チェック(オリジナル)
            bolEnableUsbRead = objEdit.AuthUserSetting.FunctionLimit.IsEnableUsbRead                            'USBからの読込の許可チェック
            bolEnableUsbRead_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead                   'USBからの読込の許可チェック(オリジナル)
            bolEnableWebBrowser = objEdit.AuthUserSetting.FunctionLimit.IsEnableWebBrowser                      'Webブラウザの許可チェック
            bolEnableWebBrowser_Orig = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser             'Webブラウザの許可チェック(オリジナル)
            bolIsSynchronizedTrack = objEdit.AuthUserSetting.IsSynchronizedTrack                                '認証デバイスのトラッキングをトラック情報と同期する
            bolIsSynchronizedTrack_Orig = objUserInfo.AuthUserSetting.IsSynchronizedTrack                       '認証デバイスのトラッキングをトラック情報と同期する(オリジナル)

            'パスワード
            objEditState.PasswordText.Move(objEdit.AuthUserSetting.Password, objUserInfo.AuthUserSetting.Password)

            'メールアドレス
            objEditState.MailAddressText.Move(objEdit.AuthUserSetting.Address, objUserInfo.AuthUserSetting.Address)

            'PINコード
            objEditState.PINCode.Move(objEdit.AuthUserSetting.PINCode, objUserInfo.AuthUserSetting.PINCode)

            'トラッキングID
            objEditState.TrackCombo.Move(objEdit.AuthUserSetting.TrackName, objUserInfo.AuthUserSetting.TrackName)

            '許可 カラー
            objEditState.ColorEnabledCheck.Move(bolColorEnabledCheck, bolColorEnabledCheck_Orig)
            '許可 白黒
            objEditState.BwEnabledCheck.Move(bolBwEnabledCheck, bolBwEnabledCheck_Orig)
            '許可 コピー
            objEditState.CopyEnabledCheck.Move(bolCopyEnabledCheck, bolCopyEnabledCheck_Orig)
            '許可 スキャン
            objEditState.ScanEnabledCheck.Move(bolScanEnabledCheck, bolScanEnabledCheck_Orig)
            '許可 FAX送信
            objEditState.FaxEnabledCheck.Move(bolFaxEnabledCheck, bolFaxEnabledCheck_Orig)
            '許可 ボックス
            objEditState.BoxEnabledCheck.Move(bolBoxEnabledCheck, bolBoxEnabledCheck_Orig)
            '許可 プリント
            objEditState.PrintEnabledCheck.Move(bolPrintEnabledCheck, bolPrintEnabledCheck_Orig)
            '許可 プリント送信
            objEditState.PrintSendEnabledCheck.Move(bolPrintSendEnabledCheck, bolPrintSendEnabledCheck_Orig)
            '許可 カラー送信
            objEditState.ColorSendEnabledCheck.Move(bolColorSendEnabledCheck, bolColorSendEnabledCheck_Orig)
            '許可 USB保存
            objEditState.ScanToUSBEnabledCheck.Move(bolScanToUSBEnabledCheck, bolScanToUSBEnabledCheck_Orig)
            'アドレス手入力の許可
            objEditState.AddressManualInputEnabled.Move(objEdit.AuthUserSetting.FunctionLimit.EnableAddressManualInput, objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput)
            'カンタン利用設定
            objEditState.LimitSetting.Move(objEdit.AuthUserSetting, objUserInfo.AuthUserSetting, bolClearCounter, bolClearCounter_Orig)
            'BOX数
            objEditState.BoxLimitSetting.Move(objEdit.AuthUserSetting, objUserInfo.AuthUserSetting)
            '参照グループ
            objEditState.ReferSetting.Move(objEdit.AuthUserSetting.ReferLicence, objUserInfo.AuthUserSetting.ReferLicence)
            'アカウント停止
            objEditState.AccountStopSetting.Move(bolDoAccountStop, bolDoAccountStop_Orig)
            '管理者権限(管理者)
            objEditState.EmpowermentAuthorityAdminSetting.Move(bolIsAdmin, bolIsAdmin_Orig)
            'Box管理者
            objEditState.EmpowermentAuthorityBoxAdminSetting.Move(bolIsBoxAdmin, bolIsBoxAdmin_Orig)
            'セキュリティー権限管理者
            objEditState.EmpowermentAuthoritySecuritySetting.Move(bolIsSecurity, bolIsSecurity_Orig)
            'ネットワーク設定権限管理者
            objEditState.EmpowermentAuthorityNetworkSetting.Move(bolIsNetwork, bolIsNetwork_Orig)
            '認証デバイス設定権限管理者
            objEditState.EmpowermentAuthorityAuthenticationSetting.Move(bolIsAuthentication, bolIsAuthentication_Orig)
            '管理者タイプ 中間表示
            objEditState.EmpowermentAuthorityEditAdminTypeSetting.Move(bolIsEditAdminType, bolIsEditAdminType_Orig)

            ' The admin type pair goes to Move and then, with the same two values read again, to
            ' Compare on the same member. Both calls run for every selected user, in this order.
            objEditState.EmpowermentAuthorityAdminTypeSetting.Move( _
                objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType, _
                objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType)

            objEditState.EmpowermentAuthorityAdminTypeSetting.Compare( _
                objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType, _
                objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType)


            '任意コピー機能制限リスト使用可否
            objEditState.CopyCustomPatternEnable.Move(bolCopyCustomPatternEnable, bolCopyCustomPatternEnable_Orig)
            '任意スキャン･Fax機能制限リスト使用可否
            objEditState.ScanCustomPatternEnable.Move(bolScanCustomPatternEnable, bolScanCustomPatternEnable_Orig)
            '任意コピー機能制限リスト
            objEditState.CopyCustomPattern.Move( _
                objEdit.AuthUserSetting.CopyCustomPattern.CustomPattern, _
                objUserInfo.AuthUserSetting.CopyCustomPattern.CustomPattern)
            '任意スキャン･Fax機能制限リスト
            objEditState.ScanCustomPattern.Move( _
                objEdit.AuthUserSetting.ScanCustomPattern.CustomPattern, _
                objUserInfo.AuthUserSetting.ScanCustomPattern.CustomPattern)

            '機器認証 印刷の許可チェック
            objEditState.EnableAuthDevice.Move(bolEnableAuthDevice, bolEnableAuthDevice_Orig)
            'モバイル印刷の許可チェック
            objEditState.EnableMobilePrint.Move(bolEnableMobilePrint, bolEnableMobilePrint_Orig)
            'USBからの読込の許可チェック
            objEditState.EnableUsbRead.Move(bolEnableUsbRead, bolEnableUsbRead_Orig)
            'Webブラウザの許可チェック
            objEditState.EnableWebBrowser.Move(bolEnableWebBrowser, bolEnableWebBrowser_Orig)
            '機器認証 ファイルアップロードの許可
            objEditState.EnableFileUpload.Move(objEdit.AuthUserSetting.FunctionLimit.EnableFileUpload, objUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload)
            '機器認証 ファイルダウンロードの許可
            objEditState.EnableFileDownload.Move(objEdit.AuthUserSetting.FunctionLimit.EnableFileDownload, objUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload)
            'コピー許可（内部保存等）
            objEditState.CopyEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnableCopy2, objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2)
            'スキャン許可（外部送信等）
            objEditState.ScanEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnableScan2, objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2)
            'FAX許可（外部送信等）
            objEditState.FaxEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnableFaxSend2, objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2)
            '印刷許可（プリント等）
            objEditState.PrintEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnablePrint2, objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2)
            'プリント送信許可（外部送信等）
            objEditState.PrintSendEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnablePrintSend2, objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)
            '認証デバイスのトラッキングをトラック情報と同期する
            objEditState.SynchronizedTrackEnable.Move(bolIsSynchronizedTrack, bolIsSynchronizedTrack_Orig)

            '編集前に戻す処理
            objEdit.AuthUserSetting.ColorPrint.IsPrint = bolColorEnabledCheck
            ' Whatever values the locals hold after the Move calls are stored back into both
            ' objEdit and the selected user. objEdit is rewritten here and re-read at the top of
            ' the next pass, so later users see the edit-side values earlier passes left behind,
            ' which are not necessarily the values the dialog returned.
            objUserInfo.AuthUserSetting.ColorPrint.IsPrint = bolColorEnabledCheck_Orig
            objEdit.AuthUserSetting.BwPrint.IsPrint = bolBwEnabledCheck
            objUserInfo.AuthUserSetting.BwPrint.IsPrint = bolBwEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableCopy = bolCopyEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy = bolCopyEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableScan = bolScanEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan = bolScanEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableFaxSend = bolFaxEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend = bolFaxEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableBox = bolBoxEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox = bolBoxEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnablePrint = bolPrintEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint = bolPrintEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnablePrintSend = bolPrintSendEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend = bolPrintSendEnabledCheck_Orig
            objEdit.AuthUserSetting.ColorSend.IsSend = bolColorSendEnabledCheck
            objUserInfo.AuthUserSetting.ColorSend.IsSend = bolColorSendEnabledCheck_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableScanToUsb = bolScanToUSBEnabledCheck
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb = bolScanToUSBEnabledCheck_Orig
            objEdit.IsExecuteCounterClear = bolClearCounter
            objUserInfo.IsExecuteCounterClear = bolClearCounter_Orig
            objEdit.AuthUserSetting.IsAccountStop = bolDoAccountStop
            objUserInfo.AuthUserSetting.IsAccountStop = bolDoAccountStop_Orig
            objEdit.AuthUserSetting.EmpowermentAuthority.IsAdmin = bolIsAdmin
            objUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin = bolIsAdmin_Orig
            objEdit.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin = bolIsBoxAdmin
            objUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin = bolIsBoxAdmin_Orig
            objEdit.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = bolIsEditAdminType
            objUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = bolIsEditAdminType_Orig
            objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity = bolIsSecurity
            objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity = bolIsSecurity_Orig
            objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork = bolIsNetwork
            objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork = bolIsNetwork_Orig
            objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication = bolIsAuthentication
            objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication = bolIsAuthentication_Orig
            objEdit.AuthUserSetting.CopyCustomPattern.IsEnable = bolCopyCustomPatternEnable
            objUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable = bolCopyCustomPatternEnable_Orig
            objEdit.AuthUserSetting.ScanCustomPattern.IsEnable = bolScanCustomPatternEnable
            objUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable = bolScanCustomPatternEnable_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableAuthDevice = bolEnableAuthDevice
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice = bolEnableAuthDevice_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableMobilePrint = bolEnableMobilePrint
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint = bolEnableMobilePrint_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableUsbRead = bolEnableUsbRead
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead = bolEnableUsbRead_Orig
            objEdit.AuthUserSetting.FunctionLimit.IsEnableWebBrowser = bolEnableWebBrowser
            objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser = bolEnableWebBrowser_Orig
            objEdit.AuthUserSetting.IsSynchronizedTrack = bolIsSynchronizedTrack
            objUserInfo.AuthUserSetting.IsSynchronizedTrack = bolIsSynchronizedTrack_Orig

            ' GetList empties IconID when the selected users had different icons. An empty value
            ' here therefore leaves each user's own icon, and a non-empty value is copied to every
            ' selected user.
            If objEdit.AuthUserSetting.IconID.Length > 0 Then
                objUserInfo.AuthUserSetting.IconID = objEdit.AuthUserSetting.IconID
            End If

            ' Validation receives the user together with its collection index, the whole working
            ' collection, the track collection and the device security and auth-device settings,
            ' so checks involving other users can run. On failure the user is flagged ErrorObject
            ' and the Add/Normal/Edit decision is skipped.
            If CUser.Validator _
                    (objUserInfo _
                    , m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security _
                    , m_DeviceInfo.DeviceData.Authentication.AuthSetting _
                    , intSelectedObjectIndex _
                    , m_DeviceInfo.DeviceData.Authentication.UserCollection _
                    , m_DeviceInfo.DeviceData.Authentication.TrackCollection _
                    , CUser.IsVisibleTrackSetting(m_DeviceInfo) _
                    , strError _
                    , m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting _
                    ) = False Then

                objUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ErrorObject
            Else

                ' An index at or beyond the baseline count belongs to a user added in this
                ' session, so it stays Add; with 10 baseline users, index 10 gives 10 + 1 > 10.
                ' Otherwise the user is compared with the baseline entry at the same index: equal
                ' gives Normal, meaning the edits cancelled out, and different gives Edit.
                If intSelectedObjectIndex + 1 > GetOriginalCollection.Count Then
                    objUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add
                ElseIf objUserInfo.Equals(GetOriginalInfo(intSelectedObjectIndex)) Then
                    objUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Normal
                Else
                    objUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit
                End If

            End If

        Next

    End Sub
    ''' <summary>
    ''' リストから一括編集情報を取得
    ''' </summary>
    ''' <param name="objEditState">一括編集状態</param>
    ''' <returns>一括編集情報</returns>
    ''' <remarks></remarks>
    Private Function GetList(ByVal objEditState As CUserEditState) As CUserInfo
        ' Builds the starting values for a bulk edit. The first selected user is copied and used
        ' as the reference; that copy, with its user name set to "U", is what this function
        ' returns. Every further selected user is compared field by field with the reference
        ' through objEditState's Compare methods. At least one row must be selected, and MultiEdit
        ' calls this only with two or more.
        intObjectIndex = SelectedObjectIndex(0)
        Dim objDefaultUserInfo As CUserInfo                                     'リストの最初の情報
        Dim objUserInfo As CUserInfo                                            '一括編集する情報
        Dim intSelectedIndex As Integer
        Dim strCommonIconID As String                                           '共通のアイコンID
        Dim intMaxSelectedIndex As Integer = lstUser.SelectedItems.Count - 1  '選択されたアイテムの数

        ' The three flags start True and are cleared by the admin types found. AdminAll clears
        ' NotAllAuthAdmin and NotAllAuthAdminAdmin. AdminIndividual clears
        ' NotAllAuthAdminIndividual and NotAllAuthAdminAdmin. NoAdmin clears NotAllAuthAdmin and
        ' NotAllAuthAdminIndividual. Only when all three end False is the intermediate admin-type
        ' default set.
        Dim bolIsNotAllAuthAdmin As Boolean = True
        Dim bolIsNotAllAuthAdminIndividual As Boolean = True
        Dim bolIsNotAllAuthAdminAdmin As Boolean = True
        Dim bolAdminType As Boolean

        ' The first user's icon is the candidate common icon. Any later user with a different icon
        ' empties it; for icons A, A, B the result is empty after the third user.
        strCommonIconID = GetObject.AuthUserSetting.IconID
        objDefaultUserInfo = GetObject.Copy
        objDefaultUserInfo.AuthUserSetting.UserName = "U"

        bolAdminType = False
        ' Starts at selection position 1 because position 0 is the reference itself. Each pass
        ' moves intObjectIndex to the user being compared.
        For intSelectedIndex = 1 To intMaxSelectedIndex
            intObjectIndex = SelectedObjectIndex(intSelectedIndex)
            objUserInfo = GetObject
            If strCommonIconID <> objUserInfo.AuthUserSetting.IconID Then strCommonIconID = ""

            'ユーザー名（編集不可）

            'パスワード
            objEditState.PasswordText.Compare(objDefaultUserInfo.AuthUserSetting.Password, objUserInfo.AuthUserSetting.Password)

            'メールアドレス
            objEditState.MailAddressText.Compare(objDefaultUserInfo.AuthUserSetting.Address, objUserInfo.AuthUserSetting.Address)

            'PINコード
            objEditState.PINCode.Compare(objDefaultUserInfo.AuthUserSetting.PINCode, objUserInfo.AuthUserSetting.PINCode)

            'トラッキングID
            objEditState.TrackCombo.Compare(objDefaultUserInfo.AuthUserSetting.TrackName, objUserInfo.AuthUserSetting.TrackName)

            objEditState.ColorEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.ColorPrint.IsPrint, _
                objUserInfo.AuthUserSetting.ColorPrint.IsPrint _
                )

            objEditState.BwEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.BwPrint.IsPrint, _
                objUserInfo.AuthUserSetting.BwPrint.IsPrint _
                )

            objEditState.CopyEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy _
                )

            objEditState.ScanEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan _
                )

            objEditState.FaxEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend _
                )

            objEditState.BoxEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox _
                )

            objEditState.PrintEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint _
                )

            objEditState.PrintSendEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend _
                )

            objEditState.ColorSendEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.ColorSend.IsSend, _
                objUserInfo.AuthUserSetting.ColorSend.IsSend _
                )

            objEditState.ScanToUSBEnabledCheck.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb, _
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb _
                )

            'カンタン利用設定
            objEditState.LimitSetting.Compare(objDefaultUserInfo.AuthUserSetting, objUserInfo.AuthUserSetting, _
                                              objDefaultUserInfo.IsExecuteCounterClear, objUserInfo.IsExecuteCounterClear)

            'BOX数
            objEditState.BoxLimitSetting.Compare(objDefaultUserInfo.AuthUserSetting, objUserInfo.AuthUserSetting)
            '参照グループ
            objEditState.ReferSetting.Compare(objDefaultUserInfo.AuthUserSetting.ReferLicence, objUserInfo.AuthUserSetting.ReferLicence)

            objEditState.AddressManualInputEnabled.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput _
                )

            '機器認証ログイン許可
            objEditState.EnableAuthDevice.Compare(objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice)
            'モバイル印刷許可
            objEditState.EnableMobilePrint.Compare(objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint)
            'USBからの読み込み許可
            objEditState.EnableUsbRead.Compare(objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead)
            'Webブラウザの許可
            objEditState.EnableWebBrowser.Compare(objDefaultUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser)

            'ファイルアップロードの許可
            objEditState.EnableFileUpload.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload)
            'ファイルダウンロードの許可
            objEditState.EnableFileDownload.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload)

            'アカウント停止
            objEditState.AccountStopSetting.Compare(objDefaultUserInfo.AuthUserSetting.IsAccountStop, objUserInfo.AuthUserSetting.IsAccountStop)

            '管理者権限（管理側 管理者）
            objEditState.EmpowermentAuthorityAdminSetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin, objUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin)
            'Box管理者
            objEditState.EmpowermentAuthorityBoxAdminSetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin, objUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin)
            'セキュリティー管理者
            objEditState.EmpowermentAuthoritySecuritySetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity)
            'ネットワーク管理者
            objEditState.EmpowermentAuthorityNetworkSetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
            '認証デバイス設定
            objEditState.EmpowermentAuthorityAuthenticationSetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication)
            '管理者タイプ
            objEditState.EmpowermentAuthorityAdminTypeSetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType)
            '管理者タイプ 中間表示
            objEditState.EmpowermentAuthorityEditAdminTypeSetting.Compare(objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType, objUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)

            '任意コピー機能制限リストの使用可否
            objEditState.CopyCustomPatternEnable.Compare(objDefaultUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable, objUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable)
            '任意スキャン･Fax機能制限リストの使用可否
            objEditState.ScanCustomPatternEnable.Compare(objDefaultUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable, objUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable)
            '任意コピー機能制限リスト
            objEditState.CopyCustomPattern.Compare( _
                objDefaultUserInfo.AuthUserSetting.CopyCustomPattern.CustomPattern, _
                objUserInfo.AuthUserSetting.CopyCustomPattern.CustomPattern _
                )
            '任意スキャン･Fax機能制限リスト
            objEditState.ScanCustomPattern.Compare( _
                objDefaultUserInfo.AuthUserSetting.ScanCustomPattern.CustomPattern, _
                objUserInfo.AuthUserSetting.ScanCustomPattern.CustomPattern _
                )
            objEditState.CopyEnabledCheck2.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2)
            objEditState.ScanEnabledCheck2.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnableScan2, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2)
            objEditState.FaxEnabledCheck2.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2)
            objEditState.PrintEnabledCheck2.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2)
            objEditState.PrintSendEnabledCheck2.Compare( _
                objDefaultUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2, _
                objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)
            objEditState.SynchronizedTrackEnable.Compare(objDefaultUserInfo.AuthUserSetting.IsSynchronizedTrack, objUserInfo.AuthUserSetting.IsSynchronizedTrack)


            ' Each ElseIf chain tests the current user or the reference copy and applies only the
            ' first matching branch. Example: the first user is NoAdmin and the second is
            ' AdminAll. The second user hits the AdminAll branch. The extra check below, for the
            ' first user, finds NoAdmin and clears NotAll and Individual, so all three flags are
            ' False and bolAdminType becomes True.
            If objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll OrElse objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll Then
                bolIsNotAllAuthAdmin = False
                bolIsNotAllAuthAdminAdmin = False
            ElseIf objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual OrElse objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual Then
                bolIsNotAllAuthAdminIndividual = False
                bolIsNotAllAuthAdminAdmin = False
            ElseIf objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin OrElse objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
                bolIsNotAllAuthAdmin = False
                bolIsNotAllAuthAdminIndividual = False
            End If

            ' The loop never visits the first selected user, so on the first pass its admin type
            ' is checked once here. This also points intObjectIndex back at the first selection.
            If intSelectedIndex = 1 Then
                Dim objWkUserInfo As CUserInfo
                intObjectIndex = SelectedObjectIndex(0)
                objWkUserInfo = GetObject

                If objWkUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll OrElse objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll Then
                    bolIsNotAllAuthAdmin = False
                    bolIsNotAllAuthAdminAdmin = False
                ElseIf objWkUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual OrElse objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual Then
                    bolIsNotAllAuthAdminIndividual = False
                    bolIsNotAllAuthAdminAdmin = False
                ElseIf objWkUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin OrElse objDefaultUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
                    bolIsNotAllAuthAdmin = False
                    bolIsNotAllAuthAdminIndividual = False
                End If

            End If

        Next

        ' The intermediate default applies only when all three flags were cleared, that is when
        ' the mix of admin types found covers every branch above.
        If bolIsNotAllAuthAdmin = False AndAlso bolIsNotAllAuthAdminIndividual = False AndAlso bolIsNotAllAuthAdminAdmin = False Then
            bolAdminType = True
        End If

        ' The result is stored in the edit state, where the bulk editor can read it alongside the
        ' per-field comparison results.
        objEditState.EmpowermentAuthorityAdminType_IntermediateDefault = bolAdminType
        'チェックしたIDをマージする。
        '共通のアイコンID
        objDefaultUserInfo.AuthUserSetting.IconID = strCommonIconID

        Return objDefaultUserInfo

    End Function

    ''' <summary>
    ''' The user collection under DeviceDataB02 is the baseline that the working DeviceData
    ''' collection is compared with. Positions are treated as matching, so baseline entry i is the
    ''' original of working entry i; users appended to the working list have no baseline entry.
    ''' </summary>
    Private Function GetOriginalCollection() As DataObjectV719.Device.UserAuth.CUserInfoCollection
        Return Me.m_DeviceInfo.DeviceDataB02.Authentication.UserCollection
    End Function

    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV719.Device.UserAuth.CUserInfo
        ' Indexes past the baseline end belong to users added in this session and return Nothing.
        ' SingleEdit, btnDelete_Acs_Click and CardIdSerialRead each treat Nothing as "no
        ' original".
        If intIndex > GetOriginalCollection.Count - 1 Then
            Return Nothing
        Else
            Return GetOriginalCollection.Item(intIndex)
        End If
    End Function

    ''' <summary>
    ''' 単一編集処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SingleEdit()
        ' Edits the one selected user. The dialog works on a copy, so cancel leaves the collection
        ' untouched. On OK the edited copy replaces the collection entry through the GetObject
        ' setter, after its EditFlag has been set by the same rule SetList uses.
        Dim frmEdit As FEdit = New FEdit(m_ParameterInfo, m_DeviceInfo, True)
        intObjectIndex = SelectedObjectIndex(0)

        frmEdit.TrackInfoCollection = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Copy()
        frmEdit.ListIndex = intObjectIndex
        frmEdit.EditUserInfo = GetObject.Copy
        Dim objOldUserInfo As CUserInfo
        ' A user in error or flagged Add is given a fresh default user as its original; any other
        ' user gets a copy of its baseline entry at the same index. The Add branch also avoids
        ' calling Copy on the Nothing that GetOriginalInfo returns for appended users.
        If GetObject.IsError = True Then
            objOldUserInfo = New CUserInfo()
            objOldUserInfo.SetDefault()

        ElseIf (GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add) Then
            objOldUserInfo = New CUserInfo()
            objOldUserInfo.SetDefault()

        Else
            objOldUserInfo = GetOriginalInfo(intObjectIndex).Copy
        End If
        frmEdit.OriginalUserInfo = objOldUserInfo

        ' The box count is looked up in the baseline box list under the original's user and server
        ' name, so a user renamed in this session still shows the boxes owned under the name it
        ' was loaded with.
        frmEdit.UserBoxCount = CUser.GetUserBoxCount(objOldUserInfo.AuthUserSetting.UserName,
                 objOldUserInfo.AuthUserSetting.ServerName,
                 m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList,
                 m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False) _
                 )

        If frmEdit.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Same decision as in SetList. With 8 baseline users, index 8 is Add. A lower index is
            ' Normal when the edited copy equals its baseline entry and Edit otherwise.
            If intObjectIndex + 1 > GetOriginalCollection.Count Then
                frmEdit.EditUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add
            ElseIf frmEdit.EditUserInfo.Equals(GetOriginalInfo(intObjectIndex)) Then
                frmEdit.EditUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Normal
            Else
                frmEdit.EditUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit
            End If
            ' Assigning to GetObject replaces the working entry at intObjectIndex, which was set
            ' from the selection before the dialog opened.
            GetObject = frmEdit.EditUserInfo


            '全てのデータに対してバリデーションチェックを行う。
            CUser.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                m_DeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, _
                m_DeviceInfo.IsMonoMachine)

            ' All users are revalidated with both the working and the baseline collections, so
            ' checks that involve other users are re-run after this one changed. Then the count
            ' label is refreshed and cells are redrawn in place; the row set is not rebuilt.
            GetDataCount()
            UpDateListView()

        End If

        ' The button states, disposal, focus and tree update run whether the dialog was confirmed
        ' or cancelled.
        SetButtonsEnabled()
        frmEdit.Dispose()
        frmEdit = Nothing
        lstUser.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)


    End Sub
#End Region

    ''' <summary>
    ''' Gets the registration limit, the entry count and the empty-slot count of the working
    ''' authentication data through CUser.DataCount. The last two are kept in fields; myEmptyCount
    ''' drives IsDataFull and through it the Add and Paste buttons. The entry count and limit are
    ''' shown in the label, and the entry count is returned.
    ''' </summary>
    Private Function GetDataCount() As Integer

        Dim intMaxNumber As Integer = 0             '登録上限数
        Dim intDiscriminationNumber As Integer = 0  '識別最大数

        '使用されていない場所の数を取得

        CUser.DataCount(m_DeviceInfo.DeviceData.Authentication, _
                        intMaxNumber, _
                        myEntryCount, _
                        myEmptyCount, _
                        intDiscriminationNumber)

        DispEntryCount(myEntryCount, intMaxNumber)
        Return myEntryCount
    End Function
    ''' <summary>
    ''' エントリーの件数を表示する。
    ''' </summary>
    ''' <param name="intEntryCount">ユーザーの数</param>
    ''' <param name="intMaxCount">適用可能な最大ユーザー数</param>
    ''' <remarks></remarks>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer, ByVal intMaxCount As Integer)
        ' With 12 entries, a limit of 100 and a captured unit text of "users", the label reads "12
        ' / 100 users".
        lblUserItemCount.Text = intEntryCount.ToString() & mySpltUnit & intMaxCount.ToString() & myItemUnit
    End Sub

    ''' <summary>
    ''' ユーザーが削除された時のBOX状態を更新
    ''' </summary>
    Private Function UpdataBoxStatus4DeleteUser(objUser As CUserInfo, ByVal BoxOption As String) As Boolean
        ' Applies a deleted user's box choice to the working box list. Each box whose attribute is
        ' "Private" and whose creator name exactly equals the user's name, case included, is
        ' changed. "Delete" flags it Delete. "Public" flags it Edit, sets the attribute to
        ' "Public" and clears the creator name. Group boxes never match and any other option
        ' changes nothing. Returns True when at least one box changed.
        Dim blnResult As Boolean = False
        '内部データの更新
        '* ユーザー削除でプライベート BOXも public化やBOX削除 on 状態を設定
        For intIndex As Integer = 0 To m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Count - 1
            If m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).ComInf.BoxAttribute.Attribute <> "Group" AndAlso _
                m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).CreateInf.UserName.Equals(objUser.AuthUserSetting.UserName) AndAlso _
                m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).ComInf.BoxAttribute.Attribute = "Private" Then
                If BoxOption = "Delete" Then
                    m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete
                    blnResult = True
                ElseIf BoxOption = "Public" Then
                    m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit
                    m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).ComInf.BoxAttribute.Attribute = "Public"
                    m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex).CreateInf.UserName = ""
                    blnResult = True
                End If
            End If
        Next
        Return blnResult
    End Function

    ''' <summary>
    ''' 選択されたデータの削除イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Deletes the selected users in two passes. The first pass only checks whether any
        ' selected user owns boxes; if so, the box dialog decides between deleting and keeping the
        ' boxes, and cancel aborts. Otherwise a yes/no confirmation is shown. The second pass
        ' removes users added in this session outright and marks baseline users Delete, so their
        ' rows remain in the list.
        Dim intSelectedIndex As Integer
        ' This local hides the field of the same name, so the row lookups below do not move the
        ' GetObject cursor. SelectedObject still moves the field.
        Dim intObjectIndex As Integer
        Dim frmDialogBoxDelete As FDialogBoxDelete
        Dim bolIsExistUserBox As Boolean
        Dim objListViewItem As ListViewItem
        Dim objUserInfo As CUserInfo
        Dim strOldAuthNo As String                '旧認証番号
        'ユーザー名が重複している場合のメッセージアイテム
        Dim objUserNameList As New Hashtable
        ' Set only when the box dialog chose box deletion. It decides whether deleted baseline
        ' users get BoxOperation "Delete" or "Public".
        Dim bolFlag As Boolean = False
        Dim bolDeleted As Boolean = False
        'ユーザーBOXに登録されているユーザーかのチェック
        For intSelectedIndex = lstUser.SelectedItems.Count - 1 To 0 Step -1
            objUserInfo = SelectedObject(intSelectedIndex)
            ' Stops at the first selected user that owns at least one box; one owner is enough to
            ' require the box dialog.
            If CountOwnerBox(objUserInfo.AuthUserSetting.UserName) > 0 Then
                bolDeleted = True
                Exit For
            End If
        Next

        If bolDeleted = True Then
            frmDialogBoxDelete = New FDialogBoxDelete(m_ParameterInfo, "")
            frmDialogBoxDelete.HelpKeyWord = "/data/PSDA_1deviceAuthSetting.html#user"
            frmDialogBoxDelete.ParentType = "user"

            If frmDialogBoxDelete.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If frmDialogBoxDelete.BOXDeleteOption Then
                    ' The box deletion choice is also recorded on the parameter info, outside this
                    ' control.
                    m_ParameterInfo.UserTrackBoxDeleteON = True
                    bolFlag = True
                Else
                End If
            Else
                Return
            End If

        Else
            ' Without box owners a plain yes/no confirmation is enough; any answer other than Yes
            ' leaves everything unchanged.
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then

                Return

            End If
        End If


        ' Walking from the last selection to the first means a removed row never shifts the
        ' positions of selections still to be visited, so SelectedIndices(intSelectedIndex) stays
        ' valid for the rest of the loop.
        For intSelectedIndex = lstUser.SelectedItems.Count - 1 To 0 Step -1
            ' A user is skipped, and only listed for a warning, when it has a non-empty AuthNo
            ' other than "0" and owns more than 150 boxes. The list is a Hashtable keyed by
            ' AuthNo, so two users sharing an AuthNo produce one warning entry.
            objUserInfo = SelectedObject(intSelectedIndex)

            'エラー件数を表示するため、遅延削除型
            If objUserInfo.AuthUserSetting.AuthNo IsNot Nothing _
                      AndAlso objUserInfo.AuthUserSetting.AuthNo.Length > 0 _
                      AndAlso Not (objUserInfo.AuthUserSetting.AuthNo.Equals("0")) _
                      AndAlso CountOwnerBox(objUserInfo.AuthUserSetting.UserName) > 150 Then
                '警告文対象ユーザー名リスト
                objUserNameList.Item(objUserInfo.AuthUserSetting.AuthNo) = objUserInfo.AuthUserSetting.UserName

            Else

                ' Nothing from GetOriginalInfo means the user is past the baseline, that is added
                ' in this session, so it is removed from the collection and its row deleted.
                ' Otherwise it is flagged Delete, given BoxOperation "Delete" or "Public" from the
                ' dialog choice, and its private boxes are updated to match.
                Dim objOldUsetInfo As CUserInfo = GetOriginalInfo(SelectedObjectIndex(intSelectedIndex))

                strOldAuthNo = objUserInfo.AuthUserSetting.AuthNo

                If objOldUsetInfo Is Nothing Then
                    m_DeviceInfo.DeviceData.Authentication.UserCollection.Remove(objUserInfo)
                    intObjectIndex = lstUser.SelectedIndices.Item(intSelectedIndex)
                    objListViewItem = lstUser.Items.Item(intObjectIndex)
                    objListViewItem.Selected = False
                    objListViewItem.Remove()

                Else
                    objUserInfo.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete

                    objUserInfo.AuthUserSetting.AuthNo = strOldAuthNo
                    If bolFlag = False Then
                        objUserInfo.AuthUserSetting.BoxOperation = "Public"
                    Else
                        objUserInfo.AuthUserSetting.BoxOperation = "Delete"
                    End If
                    bolIsExistUserBox = bolIsExistUserBox Or UpdataBoxStatus4DeleteUser(objUserInfo, objUserInfo.AuthUserSetting.BoxOperation)

                End If

            End If

        Next

        ' When two or more users were skipped, each name becomes one formatted line and a closing
        ' message formatted with 151 is appended. With exactly one, the single-user message is
        ' formatted with that name and 151. Nothing is shown when no user was skipped.
        If objUserNameList.Count > 0 Then
            Dim strError As String = ""

            If objUserNameList.Count > 1 Then
                For Each strName As String In objUserNameList.Values
                    strError = strError + String.Format(CResource.GetResource("Message_Error_Users", "", ""), Convert.ToString(strName)) + System.Environment.NewLine
                Next
                myMessageBox.ShowErrorMsgJapanese(strError + String.Format(CResource.GetResource("Message_Error_TooMachUserslist", "", ""), 151), "")
            Else

                For Each strName As String In objUserNameList.Values
                    strError = Convert.ToString(strName)
                Next
                myMessageBox.ShowErrorMsgJapanese(String.Format(CResource.GetResource("Message_Error_TooMachUserBox", "", ""), strError, 151), "")
            End If
        End If

        ' Removing added users shifts later users down in both the collection and the list, so
        ' every row's Tag is rewritten to its position. If new user 3 of users 0 to 4 is removed,
        ' the row tagged 4 becomes 3. The Tags are strings here, which GetObjectIndex accepts
        ' because it converts with Convert.ToInt32.
        If m_DeviceInfo.DeviceData.Authentication.UserCollection.Count > 0 Then
            For intSelectedIndex = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                lstUser.Items(intSelectedIndex).Tag = intSelectedIndex.ToString
            Next
        End If

        '全てのデータに対してバリデーションチェックを行う。
        CUser.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                    m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                    CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                    m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                    m_DeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, _
                    m_DeviceInfo.IsMonoMachine)

        ' Counts, cells and buttons are refreshed after the full revalidation. Unlike the other
        ' operations here, UpdateTree receives True as its last argument.
        GetDataCount()
        UpDateListView()
        SetButtonsEnabled()
        lstUser.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, True)

    End Sub

#End Region

#End Region

#Region "アイテムの操作"

    ''' <summary>
    ''' ユーザーのリストビューのインデックスとオブジェクトのインデックスは異なる
    ''' リストビューのタグにオブジェクトのインデックスを設定する。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' ソート機能を有効とするかは未定。
    ''' </remarks>
    Private Property GetObject() As CUserInfo
        Get
            ' Reads or replaces the working user at intObjectIndex; despite the name, assigning to
            ' this property replaces the collection entry. intObjectIndex must be set first.
            Return m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intObjectIndex)
        End Get
        Set(ByVal Value As CUserInfo)
            m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intObjectIndex) = Value
        End Set
    End Property
    ''' <summary>
    ''' 選択されたリストのアイテムのオブジェクトインデックスを返す。
    ''' </summary>
    ''' <param name="intListViewItem">取得するインデックスを持つListViewItem</param>
    ''' <returns>オブジェクトのインデックス</returns>
    ''' <remarks></remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Returns the collection index stored in the row's Tag. DispListView stores Integers and
        ' the delete handler stores strings; Convert.ToInt32 accepts both.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function
    ''' <summary>
    ''' 選択されているリストのアイテムのオブジェクトを返す。
    ''' </summary>
    ''' <param name="intSelectedIndex">リストの選択Index</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CUserInfo
        ' Moves the shared cursor to the selected user and returns it, or Nothing when
        ' SelectedObjectIndex reports -1.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        Else
            Return GetObject
        End If
    End Function
    ''' <summary>
    ''' 選択されているリストのアイテムのオブジェクトインデックスを返す。
    ''' </summary>
    ''' <param name="intSelectedIndex">リストの選択Index</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' Returns -1 when the list is empty or nothing is selected. Otherwise it returns the Tag
        ' of the intSelectedIndex-th selected row, counted in ascending row order.
        If lstUser.Items.Count = 0 Then
            Return -1
        End If

        If lstUser.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstUser.SelectedItems.Item(intSelectedIndex))
    End Function

#End Region

#Region "ボタンの状態更新"

    ''' <summary>
    ''' ボタンの使用可能、不可能を設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        ' Recomputes the Edit, Delete, Add, Copy, Paste and column-setting states from the current
        ' selection. Each state is mirrored onto the toolbar button where there is one, the
        ' context menu and the parent menu. In every selection case, Add needs non-server
        ' authentication and at least one free slot.
        Dim objDataEmpty As CParameterInfo.DataEmptyStatus                                         '未入力データの有無
        Dim objDataExist As CParameterInfo.DataExistStatus                                         '入力済みのデータの存在
        Dim bolAllEdited As Boolean                                        '全てのユーザーが編集されている
        Dim bolDeleted As Boolean                                          '削除された項目が存在している。
        Dim intSelectedItemCount As Integer                                       '選択された項目数

        '未入力データの有無の取得
        objDataEmpty = GetEmptyUnder()
        objDataExist = CParameterInfo.DataExistStatus.NoEntryData 'Existの判定
        bolAllEdited = False
        bolDeleted = False
        intSelectedItemCount = lstUser.SelectedItems.Count

        Select Case intSelectedItemCount
            ' With no selection, Edit, Delete and Copy are off.
            Case 0
                '変更ボタン（削除ボタン）の設定
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                '追加ボタンの設定
                SetEnabledAddButton((IsAuthTypeDevice(True) And IsDataFull()))
                SetEnabledCopyButton(False)

            ' With one selected user, Nothing from SelectedObject turns everything but Add off. If
            ' the user exists (IsExist), Edit, Delete and Copy are on unless it is flagged
            ' deleted. If it does not exist, those three are off.
            Case 1
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                If SelectedObject(0) Is Nothing Then
                    'Editも可能ですが、このタイミングは存在しません。
                    '変更ボタン（削除ボタン）の設定
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    '追加ボタンの設定
                    SetEnabledAddButton((IsAuthTypeDevice(True) And IsDataFull()))
                    SetEnabledCopyButton(False)
                Else
                    Select Case SelectedObject(0).IsExist()
                        Case True
                            'エラー件数を表示するため、遅延削除型
                            SetEnabledEditButton(Not bolDeleted)
                            SetEnabledDeleteButton(Not bolDeleted)
                            SetEnabledAddButton((IsAuthTypeDevice(True) And IsDataFull()))
                            SetEnabledCopyButton(Not bolDeleted)
                        Case False
                            SetEnabledEditButton(False)
                            SetEnabledDeleteButton(False)
                            SetEnabledAddButton((IsAuthTypeDevice(True) And IsDataFull()))
                            SetEnabledCopyButton(False)
                    End Select
                End If
            ' With several selected users, Edit needs every one of them to be an entry and none
            ' deleted, while Delete and Copy only need none deleted. Example: three selected, all
            ' entries, one deleted gives Edit, Delete and Copy all off.
            Case Else
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                SetEnabledEditButton(bolAllEdited And Not bolDeleted)
                'エラー件数を表示するため、遅延削除型
                SetEnabledDeleteButton(Not bolDeleted)
                '追加ボタンの設定
                SetEnabledAddButton((IsAuthTypeDevice(True) And IsDataFull()))
                SetEnabledCopyButton(Not bolDeleted)
        End Select
        ' Paste needs non-server authentication, at least one user on the parent's clipboard and
        ' free slots; GetEmptyUnder reports the last of these.
        SetEnabledPasteButton((IsAuthTypeDevice(True) And IsExistCopyData(objDataEmpty)))
        SetEnabledSetDispItemButton(True)

        ' A selected user in error turns Copy off regardless of the decision above, so error rows
        ' never reach the clipboard.
        If isSelectedErrorData() Then
            SetEnabledCopyButton(False)
        End If

    End Sub

    ''' <summary>
    ''' 未入力データの状態を返す。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEmptyUnder() As CParameterInfo.DataEmptyStatus
        ' LimitOver when no slot is empty, otherwise Normal. The result only reflects myEmptyCount
        ' as of the last GetDataCount.
        If IsDataFull() = False Then
            Return CParameterInfo.DataEmptyStatus.LimitOver
        End If

        Return CParameterInfo.DataEmptyStatus.Normal    'データクリアをしない。

    End Function

    ''' <summary>
    ''' Returns True as soon as one selected user is flagged ErrorObject or Error_Illegal_CarType.
    ''' The loop leaves intObjectIndex on the last user it checked.
    ''' </summary>
    Private Function isSelectedErrorData() As Boolean
        Dim itm As ListViewItem
        For Each itm In lstUser.SelectedItems
            intObjectIndex = GetObjectIndex(itm)
            Select Case GetObject.EditFlag
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ErrorObject
                    Return True
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Error_Illegal_CarType
                    Return True
            End Select
        Next
        Return False
    End Function
    ''' <summary>
    ''' クリップボードにコピーされたデータが存在するかを返す。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        ' Paste is possible only when the parent view holds at least one copied user and the
        ' status is Normal. A clipboard of three users with no empty slots gives LimitOver and
        ' therefore False.
        If m_ParameterInfo.FDeviceView.ClipBoardCountUser = 0 Then
            Return False
        End If

        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' ペーストされたデータの中に、未入力のデータが存在するかを返す。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean

        ' True only for the Normal status; every other status gives False.
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' リスト内に一つでも入力されているデータが存在するかを返す。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean

        ' True only when the status is NoEntryData; every other status gives False.
        If objDataExist <> CParameterInfo.DataExistStatus.NoEntryData Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' データが満杯かどうか ( 未入力データ数 = 0 )
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsDataFull() As Boolean

        ' Returns True while at least one slot is unused, so callers use it as the room-to-add
        ' test. myEmptyCount is refreshed only by GetDataCount.
        If myEmptyCount = 0 Then
            Return False
        End If

        Return True

    End Function

    '''<summary>
    ''' 選択されているリストの編集状態を返す。
    ''' </summary>
    ''' <param name="objDataExist">入力済みのデータの存在</param>
    ''' <param name="bolAllEdited">全てのユーザーが編集されている</param>
    ''' <param name="bolDeleted">削除された項目が存在している。</param>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        Dim intSelectedIndex As Integer                     '選択されているインデックス
        Dim intEntryCount As Integer = 0                                         '入力された項目数
        Dim intExistCount As Integer = 0                                         '有効項目数
        Dim intDeleteCount As Integer = 0                                        '削除予定項目数


        ' Counts, over the selection, the users that are entries, that exist and that are deleted.
        ' Any Nothing in the selection resets all three outputs to their negative values and
        ' returns at once.
        For intSelectedIndex = 0 To lstUser.SelectedItems.Count - 1  'Nothingではない

            If SelectedObject(intSelectedIndex) Is Nothing Then
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
                bolAllEdited = False
                bolDeleted = False
                Exit Sub                '全て反応してはいけないため
            Else

                With SelectedObject(intSelectedIndex)
                    If .IsEntry() = True Then
                        intEntryCount += 1
                    End If
                    If .IsExist = True Then intExistCount += 1      '選択され削除されているが元々いなくてnothingデータの場合、入力データ0件の扱いとする。
                    If .IsDeleted() = True Then
                        intDeleteCount += 1
                    End If
                End With

            End If

        Next

        '未入力データのみの選択か、編集された内容が存在しない場合
        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData         '"選択されているすべての項目が未入力(削除扱い)なら、「コピー」,"編集","追加"ボタン以外を使用可能とする
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' All selected users must be entries; for example, with four selected and three entries,
        ' bolAllEdited is False and bulk Edit is off.
        If intEntryCount = lstUser.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        '選択されている項目内に削除された項目が存在する。
        If intDeleteCount > 0 Then
            bolDeleted = True
        Else
            bolDeleted = False
        End If

    End Sub

    ''' <summary>
    ''' 編集ボタンの使用可能、不可能を設定するボタン
    ''' </summary>
    ''' <param name="blnEnabled">True Or False</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' The toolbar button, the context menu item and the parent's Modify menu are always
        ' switched together.
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        ' 親の編集ボタンを制御
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' 削除ボタンの使用可能、不可能を設定するボタン
    ''' </summary>
    ''' <param name="blnEnabled">使用可能の場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
        ' The toolbar button, the context menu item and the parent's Remove menu are always
        ' switched together.
        btnDelete_Acs.Enabled = blnEnabled
        ctmRemove.Enabled = blnEnabled
        ' 親の削除ボタンを制御
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' 追加ボタンの使用可能、不可能を設定するボタン
    ''' </summary>
    ''' <param name="blnEnabled">使用可能の場合True</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledAddButton(ByVal blnEnabled As Boolean)
        ' The toolbar button, the context menu item and the parent's Add menu are always switched
        ' together.
        btnAdd_AcsD.Enabled = blnEnabled
        ctmAppend.Enabled = blnEnabled
        ' 親の追加ボタンを制御
        m_ParameterInfo.FDeviceView.mnuEditAdd.Enabled = blnEnabled

    End Sub

    Private Sub SetEnabledSetDispItemButton(ByVal blnEnabled As Boolean)
        ' SetButtonsEnabled always passes True, so column customisation stays available whatever
        ' is selected.
        btnListColumnSetting_AcsD.Enabled = blnEnabled
        ctmListColumnSetting.Enabled = blnEnabled
        ' 親のカスタマイズボタンを制御
        m_ParameterInfo.FDeviceView.mnuListColumnSetting.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' "コピー"リストの使用可能または使用不可能の状態にする
    ''' </summary>
    ''' <param name="bEnabled">使用可能な場合 True</param>
    ''' <remarks>ボタンとリストの状態を連動させるため、一旦ここで受けてからボタンを制御する</remarks>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        ' Copy has no toolbar button here; only the context menu item and the parent's Copy menu
        ' are switched.
        ctmCopy.Enabled = bEnabled
        ' 親の"コピー"ボタンに反映
        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' "貼付"リストの使用可能または使用不可能を設定
    ''' </summary>
    ''' <param name="bEnabled">使用可能の場合 True</param>
    ''' <remarks>一旦ここで受けてから親のボタンを制御</remarks>
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        ' Paste has no toolbar button here; only the context menu item and the parent's Paste menu
        ' are switched.
        ctmPaste.Enabled = bEnabled
        ' 親の"貼付"ボタンを制御
        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub

#Region "Listイベント"

    ''' <summary>
    ''' キーアップイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstUser_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' A selection changed from the keyboard must update the button states as well.
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' マウスアップイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstUser_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A selection changed by mouse click must update the button states as well.
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' ダブルクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstUser_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        'シングルオブジェクトの場合
        Me.btnEdit_AcsD.PerformClick()

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' カウンタークリア処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearCounterProcess()
        ' Clears counters for the selected users, or for all users when nothing is selected. The
        ' limit-on counts of the target are stored in the shared settings object before the dialog
        ' opens. On OK each target user is updated and its row redrawn, and all users are then
        ' revalidated.
        Dim intDataIndex As Integer

        ' With no users there is nothing to clear, so an error is shown and no dialog opens.
        If m_DeviceInfo.DeviceData.Authentication.UserCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoData", "")
            Exit Sub
        End If

        ' Any selection limits the target to the selected users; otherwise every user is targeted.
        myResultCounterLimitSetting.SelectedItemCount = lstUser.SelectedItems.Count
        If myResultCounterLimitSetting.SelectedItemCount > 0 Then
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
        Else
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
        End If

        Dim intTotalSettingItemCount As Integer = myResultCounterLimitSetting.TotalSettingItemCount
        Dim intColorSettingItemCount As Integer = myResultCounterLimitSetting.ColorSettingItemCount
        Dim intBwSettingItemCount As Integer = myResultCounterLimitSetting.BwSettingItemCount
        Dim intDataCount As Integer = myResultCounterLimitSetting.DataCount

        ' GetCountType resets the three limit counts and sets the data count for the chosen
        ' target, and they are stored back into the settings object before the dialog reads them.
        GetCountType(myResultCounterLimitSetting.Target, intTotalSettingItemCount, intColorSettingItemCount, intBwSettingItemCount, intDataCount)

        With myResultCounterLimitSetting
            .TotalSettingItemCount = intTotalSettingItemCount
            .ColorSettingItemCount = intColorSettingItemCount
            .BwSettingItemCount = intBwSettingItemCount
            .DataCount = intDataCount
        End With
        Dim frmCounterClear As FCounterClear = New FCounterClear(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

        ' On OK each target user is updated and its row redrawn in place; cancel changes no user.
        If frmCounterClear.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Select Case myResultCounterLimitSetting.Target
                Case CResultCounterLimitSetting.TargetType.SelectedItem
                    For intDataIndex = 0 To lstUser.SelectedItems.Count - 1
                        myResultCounterLimitSetting.UpdateCounterClearSettingUser(SelectedObject(intDataIndex))
                        DispListViewItem(lstUser.SelectedItems(intDataIndex))
                    Next
                Case CResultCounterLimitSetting.TargetType.AllItem
                    ' Uses the row position as the collection index, which holds because every
                    ' row's Tag equals its position.
                    For intDataIndex = 0 To lstUser.Items.Count - 1
                        intObjectIndex = intDataIndex
                        myResultCounterLimitSetting.UpdateCounterClearSettingUser(GetObject)
                        DispListViewItem(lstUser.Items(intDataIndex))
                    Next
                Case Else

            End Select

        End If

        ' The rows the dialog changed are flagged against the loaded data, as after Add/Edit/Remove.
        CUser.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                    m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                    CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                    m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                    m_DeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, _
                    m_DeviceInfo.IsMonoMachine)

        ' The button states, disposal, focus and tree update run whether the dialog was confirmed
        ' or not.
        SetButtonsEnabled()
        frmCounterClear.Dispose()
        frmCounterClear = Nothing
        lstUser.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' カウンタリミット値設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CounterLimitSettingProcess()
        ' Same flow as ClearCounterProcess, but the dialog sets counter limits and each user
        ' update also receives the UserAndTrack setting of the working authentication data.
        Dim intDataIndex As Integer

        If m_DeviceInfo.DeviceData.Authentication.UserCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoData", "")
            Exit Sub
        End If

        myResultCounterLimitSetting.SelectedItemCount = lstUser.SelectedItems.Count
        If myResultCounterLimitSetting.SelectedItemCount > 0 Then
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
        Else
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
        End If

        Dim intTotalSettingItemCount As Integer = myResultCounterLimitSetting.TotalSettingItemCount
        Dim intColorSettingItemCount As Integer = myResultCounterLimitSetting.ColorSettingItemCount
        Dim intBwSettingItemCount As Integer = myResultCounterLimitSetting.BwSettingItemCount
        Dim intDataCount As Integer = myResultCounterLimitSetting.DataCount

        GetCountType(myResultCounterLimitSetting.Target, intTotalSettingItemCount, intColorSettingItemCount, intBwSettingItemCount, intDataCount)

        With myResultCounterLimitSetting
            .TotalSettingItemCount = intTotalSettingItemCount
            .ColorSettingItemCount = intColorSettingItemCount
            .BwSettingItemCount = intBwSettingItemCount
            .DataCount = intDataCount
        End With

        Dim frmCounterLimit As FCounterLimit = New FCounterLimit(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

        If frmCounterLimit.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Select Case myResultCounterLimitSetting.Target
                Case CResultCounterLimitSetting.TargetType.SelectedItem
                    For intDataIndex = 0 To lstUser.SelectedItems.Count - 1
                        ' Each selected user is updated through SelectedObject, and its row is
                        ' redrawn with DispListViewItem.
                        myResultCounterLimitSetting.UpdateLimitSettingUser(SelectedObject(intDataIndex), m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                        DispListViewItem(lstUser.SelectedItems(intDataIndex))
                    Next
                Case CResultCounterLimitSetting.TargetType.AllItem
                    For intDataIndex = 0 To lstUser.Items.Count - 1
                        intObjectIndex = intDataIndex
                        ' Row position is used as the collection index, as in ClearCounterProcess.
                        myResultCounterLimitSetting.UpdateLimitSettingUser(GetObject, m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                        DispListViewItem(lstUser.Items(intDataIndex))
                    Next
                Case Else

            End Select

        End If

        ' The rows the dialog changed are flagged against the loaded data, as after Add/Edit/Remove.
        CUser.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                    m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                    CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                    m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                    m_DeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, _
                    m_DeviceInfo.IsMonoMachine)

        SetButtonsEnabled()
        frmCounterLimit.Dispose()
        frmCounterLimit = Nothing
        lstUser.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
    ''' <summary>
    ''' ターゲットからカウント数を取得（カウンタークリア用 / カウンターリミット値設定用）
    ''' </summary>
    ''' <param name="objTargetType"></param>
    ''' <param name="intTotalLimitOnCount"></param>
    ''' <param name="intColorLimitOnCount"></param>
    ''' <param name="intBwLimitOnCount"></param>
    ''' <param name="intDataCount"></param>
    ''' <remarks></remarks>
    Private Sub GetCountType(ByVal objTargetType As CResultCounterLimitSetting.TargetType, ByRef intTotalLimitOnCount As Integer, ByRef intColorLimitOnCount As Integer, ByRef intBwLimitOnCount As Integer, ByRef intDataCount As Integer)
        ' Counts how many target users have the total, color and black-and-white limits switched
        ' on. Example: three selected users, two with a total limit and one with a color limit,
        ' give 2, 1 and 0, with a data count of 3.
        Dim intLoop As Integer
        intTotalLimitOnCount = 0
        intColorLimitOnCount = 0
        intBwLimitOnCount = 0

        Select Case objTargetType
            Case CResultCounterLimitSetting.TargetType.SelectedItem
                ' For selected users the data count is the selection size, and each user is
                ' reached through SelectedObject, which moves intObjectIndex.
                intDataCount = lstUser.SelectedItems.Count

                For intLoop = 0 To lstUser.SelectedItems.Count - 1
                    With SelectedObject(intLoop).AuthUserSetting
                        If .TotalPrint.IsLimitOn Then
                            intTotalLimitOnCount += 1
                        End If
                        If .ColorPrint.IsLimitOn Then
                            intColorLimitOnCount += 1
                        End If
                        If .BwPrint.IsLimitOn Then
                            intBwLimitOnCount += 1
                        End If
                    End With
                Next
            Case CResultCounterLimitSetting.TargetType.AllItem
                ' For all users the data count is the row count, and the row position serves as
                ' the collection index.
                intDataCount = lstUser.Items.Count

                For intLoop = 0 To lstUser.Items.Count - 1
                    intObjectIndex = intLoop
                    With GetObject.AuthUserSetting
                        If .TotalPrint.IsLimitOn Then
                            intTotalLimitOnCount += 1
                        End If
                        If .ColorPrint.IsLimitOn Then
                            intColorLimitOnCount += 1
                        End If
                        If .BwPrint.IsLimitOn Then
                            intBwLimitOnCount += 1
                        End If
                    End With
                Next
        End Select
    End Sub

    ''' <summary>
    ''' 編集
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so a disabled Edit
        ' button also blocks the menu item.
        btnEdit_AcsD.PerformClick()
    End Sub
    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Routed through the Delete button, so the menu item follows the same enabled state and
        ' confirmation flow.
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' 表示項目設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Routed through the column-setting button, which SetButtonsEnabled always keeps enabled.
        btnListColumnSetting_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' リストに追加
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Routed through the Add button, so the template and editor flow is identical for both
        ' entry points.
        btnAdd_AcsD.PerformClick()
    End Sub
    ''' <summary>
    ''' 貼付処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PasteProcess()
        ' Pastes the clipboard users. CUser.GetPasteEnableData filters them against the source and
        ' target device information. Each user overwrites the next row, at or after the start
        ' position, whose user does not exist; when no such row remains it is appended while the
        ' limit allows. Each pasted user is validated, and the list is rebuilt with the earlier
        ' selection restored.
        Dim objPasteData As CUserInfoCollection = CUser.GetPasteEnableData(m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo, m_ParameterInfo.FDeviceView.ClipBoardPasteUser, m_DeviceInfo, Me.m_DeviceManagementInfo)
        Dim intListIndex As Integer
        Dim intObjectIndex As Integer
        Dim intObjectID As Integer
        Dim objWorkUserInfo As CUserInfo
        Dim strAuthNo As String
        Dim objEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Dim strError As String = ""
        Dim intDataCount As Integer = 0
        Dim intEntryCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim intMaxCount As Integer = 0

        'ペースト可能データとクリップボードの件数が異なった場合には、処理を行わない。
        If objPasteData.Count <> m_ParameterInfo.FDeviceView.ClipBoardCountUser Then

            ' A pasteable count that differs from the clipboard count means some copied users
            ' cannot be pasted; No cancels the whole paste, Yes continues with the rest.
            If myMessageBox.ShowYesNoMsg("Error_NothingCopyData") _
                    = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        ' Nothing pasteable means nothing to do, even after the operator agreed to continue.
        If objPasteData.Count = 0 Then
            Exit Sub
        End If

        ' The search starts at the first selected row, or past the last row when nothing is
        ' selected, so an empty selection always appends.
        If lstUser.SelectedItems.Count = 0 Then
            intListIndex = lstUser.Items.Count
        Else
            intListIndex = lstUser.SelectedIndices(0)
        End If


        ' The array has one more slot than there are selections, and slot 0 is never filled. If
        ' rows 2 and 5 are selected, it holds 0, 2, 5, and after the rebuild rows 2 and 5 are
        ' selected again.
        Dim intSelectObjectIDs(lstUser.SelectedItems.Count) As Integer
        Dim intLoop As Integer
        If lstUser.SelectedItems.Count > 0 Then
            For intLoop = 0 To lstUser.SelectedItems.Count - 1
                intSelectObjectIDs(intLoop + 1) = lstUser.SelectedIndices.Item(intLoop)
            Next
        End If

        '追加可能データのカウント
        CUser.DataCount(m_DeviceInfo.DeviceData.Authentication, intMaxCount, intEntryCount, intEmptyCount, intDataCount)

        ' Pastes clipboard users in clipboard order, each at most once.
        For intObjectIndex = 0 To objPasteData.Count - 1

            ' Returns -1 when no row from intListIndex onward holds a non-existent user; otherwise
            ' the row position, used below as a collection index.
            intObjectID = SearchPasteItemByList(intListIndex)


            If intObjectID < 0 Then
                '空欄が存在しない場合、追加は行わない。
                If intEntryCount >= intMaxCount Then

                    ' Appending stops, for this and all remaining clipboard users, once the entry
                    ' count reaches the limit; overwrites earlier in the loop are kept.
                    Exit For

                End If
                ' Appended users get the new collection size as AuthNo. With 5 users and a limit
                ' of 10, the copy becomes index 5 with AuthNo "6" and the entry count rises to 6.
                m_DeviceInfo.DeviceData.Authentication.UserCollection.Add(objPasteData.Item(intObjectIndex).Copy)
                intEntryCount += 1
                intListIndex = m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                strAuthNo = m_DeviceInfo.DeviceData.Authentication.UserCollection.Count.ToString()
                objEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add

            Else
                ' An overwritten row keeps the AuthNo of the user it replaces and is flagged Edit,
                ' whatever the pasted copy carried.
                intListIndex = intObjectID
                strAuthNo = m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex).AuthUserSetting.AuthNo
                objEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit

                m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex) = objPasteData.Item(intObjectIndex).Copy

            End If

            ' Both the appended and the overwritten paths end here: the chosen AuthNo and flag are
            ' stored and counter clearing is reset to False.
            m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex).AuthUserSetting.AuthNo = strAuthNo
            m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex).EditFlag = objEditFlag
            m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex).IsExecuteCounterClear = False

            ' A pasted user that fails validation is flagged ErrorObject; it is still kept in the
            ' collection.
            objWorkUserInfo = m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex)
            '貼り付けたデータのバリデーション
            If CUser.Validator(objWorkUserInfo, _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                       m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                       intListIndex, _
                        m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                        m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                        CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                        strError, _
                        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) = False Then

                m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(intListIndex).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ErrorObject

            End If

            ' The next search resumes just after the row filled. After an append intObjectID is
            ' -1, so the next search starts from row 0.
            intListIndex = intObjectID + 1

        Next

        ' DispListView selects the first row, so the selection is cleared and the saved row
        ' positions are selected again.
        DispListView()
        lstUser.SelectedItems.Clear()
        If intSelectObjectIDs.GetUpperBound(0) > 0 Then
            For intObjectIndex = 1 To intSelectObjectIDs.GetUpperBound(0)
                lstUser.Items(intSelectObjectIDs(intObjectIndex)).Selected = True
            Next
        End If
        ' Counting follows the rebuild; SetButtonsEnabled then sees the updated empty-slot count.
        GetDataCount()
        SetButtonsEnabled()
        lstUser.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub
    ''' <summary>
    ''' 貼り付けを行うアイテムを見つける。
    ''' </summary>
    ''' <param name="intFirstListIndex">先頭リストインデックス</param>
    ''' <returns>発見できた場合は、オブジェクトのインデックス、できなかった場合は-1</returns>
    ''' <remarks></remarks>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        ' Scans the rows from the given position to the end and returns the position of the first
        ' row whose user does not exist (IsExist False). Returns -1 when the start is past the
        ' last row or no such row follows. The loop moves intObjectIndex.
        Dim intLoop As Integer
        Dim intItem As Integer = -1

        If intFirstListIndex <= lstUser.Items.Count - 1 Then

            For intLoop = intFirstListIndex To lstUser.Items.Count - 1

                intObjectIndex = GetObjectIndex(lstUser.Items(intLoop))

                If GetObject.IsExist() = False Then
                    intItem = intLoop
                    Exit For
                End If
            Next

        End If

        Return intItem

    End Function

    ''' <summary>
    ''' コピー処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CopyProcess()
        ' Copies the selected users to the parent view's clipboard. Only entries are copied, and
        ' each copy is detached from the collection, so later edits do not reach the clipboard.
        ' The clipboard is replaced even when no selected user qualified.
        Dim intSelectedIndex As Integer
        Dim objCopyData As New CUserInfoCollection
        Dim objCopySelectedObject As CUserInfo
        For intSelectedIndex = 0 To lstUser.SelectedItems.Count - 1

            objCopySelectedObject = SelectedObject(intSelectedIndex).Copy

            If objCopySelectedObject.IsEntry = True Then
                ' Track情報を管理する場合
                If CUser.IsVisibleTrackSetting(m_DeviceInfo) = False Then
                    objCopySelectedObject.AuthUserSetting.TrackID = ""
                    objCopySelectedObject.AuthUserSetting.TrackName = ""
                ElseIf String.IsNullOrEmpty(objCopySelectedObject.AuthUserSetting.TrackID) = False _
                    OrElse String.IsNullOrEmpty(objCopySelectedObject.AuthUserSetting.TrackName) = False Then
                    objCopySelectedObject.AuthUserSetting.IsSynchronizedTrack = True
                End If
                objCopyData.Add(objCopySelectedObject)
                ' Called on the whole clipboard collection after each add, with the device's
                ' reference licence setting.
                CUser.updateForReffer(objCopyData, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting)
            End If
        Next

        ' Button states are recomputed afterwards because Paste depends on the clipboard count.
        m_ParameterInfo.FDeviceView.ClipBoardCopyUser(objCopyData)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' コピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The context menu's Copy item runs the same routine the parent's Copy command can call.
        CopyProcess()
    End Sub

    ''' <summary>
    ''' 貼付
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The context menu's Paste item runs the same routine the parent's Paste command can call.
        PasteProcess()
    End Sub

    ''' <summary>
    ''' True means not server authentication. The optional argument selects which form of the server
    ''' test is negated: True passes False to IsAuthTypeServer and False passes True. The button
    ''' logic uses the default form, while the name column uses the other.
    ''' </summary>
    Private Function IsAuthTypeDevice(Optional ByVal blnIncludeDeviceAndServer As Boolean = True) As Boolean
        If blnIncludeDeviceAndServer Then
            Return Not m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False)
        Else
            Return Not m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, True)
        End If
    End Function

    ''' <summary>
    ''' カード情報の連読み込み
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnICCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The button only forwards to the public routine, which can also be called from outside
        ' this control.
        Me.CardIdSerialRead()
    End Sub


    ''' <summary>
    ''' カード情報の直列読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CardIdSerialRead()

        'カード認証の設定がなければ表示しない
        If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = False Then
            ' Nothing happens unless card authentication is set in the baseline device settings.
            Return
        End If
        ' The reader dialog is created before the installation check because that check is a
        ' property of the dialog.
        Dim frmICCardSerialRead As New FICCardSerialRead()
        frmICCardSerialRead.SetHelpProvider(Me.m_ParameterInfo.HelpFolderPath)

        '登録が無ければ実行しない
        If frmICCardSerialRead.IsInstalled = False Then
            ' If the reader is not installed, the dialog is disposed and no list is built.
            frmICCardSerialRead.Dispose()
            Return
        End If
        ' Four parallel lists are filled in row order, so position i in each list describes row i.
        ' The dialog reads and edits them by that position.
        Dim listAuthNo As New System.Collections.Specialized.StringCollection
        Dim listUserName As New System.Collections.Specialized.StringCollection
        Dim listCardId As New System.Collections.Specialized.StringCollection
        Dim listCardType As New System.Collections.Specialized.StringCollection
        Dim objUserInfoNow As CUserInfo
        Dim objUserInfoBfore As CUserInfo
        Dim strIDNow As String
        Dim strTypeNow As String

        For Each lvItem As ListViewItem In Me.lstUser.Items
            intObjectIndex = GetObjectIndex(lvItem)
            objUserInfoNow = GetObject

            listAuthNo.Add(objUserInfoNow.AuthUserSetting.AuthNo)
            listUserName.Add(objUserInfoNow.AuthUserSetting.UserName)
            listCardId.Add(objUserInfoNow.UserAuthData.AuthData)
            ' The card type starts empty for every row; any value the dialog leaves here is copied
            ' to changed users.
            listCardType.Add("")
        Next
        frmICCardSerialRead.AuthNoList = listAuthNo
        frmICCardSerialRead.UserNameList = listUserName
        frmICCardSerialRead.CardTypeList = listCardType
        frmICCardSerialRead.CardIDList = listCardId
        'プライベートカードの場合に必要
        frmICCardSerialRead.PrivateCardSetting = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate.LoadableDriverData
        ' The dialog is shown modal with this control as its owner.
        Dim dlgrslt As DialogResult = frmICCardSerialRead.ShowDialog(Me)

        If dlgrslt = System.Windows.Forms.DialogResult.OK Then
            For Each lvItem As ListViewItem In Me.lstUser.Items
                intObjectIndex = GetObjectIndex(lvItem)
                objUserInfoNow = GetObject
                objUserInfoBfore = GetOriginalInfo(GetObjectIndex(lvItem))
                ' Lookup is by row position, matching the row order the lists were built in.
                strIDNow = listCardId.Item(lvItem.Index)
                strTypeNow = listCardType.Item(lvItem.Index)
                ' A user is updated when it has no baseline entry or its card ID differs from the
                ' baseline's. Users whose ID matches the loaded value keep their data and flag.
                If objUserInfoBfore Is Nothing OrElse strIDNow.Equals(objUserInfoBfore.UserAuthData.AuthData) = False Then
                    'ユーザー認証データの再設定
                    objUserInfoNow.UserAuthData.AuthData = strIDNow
                    objUserInfoNow.UserAuthData.CardType = strTypeNow
                    objUserInfoNow.UserAuthData.DeviceAuthMethod = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                    ' オリジナルと異なった場合にeditflagを書き換える
                    If objUserInfoBfore Is Nothing OrElse GetOriginalInfo(GetObjectIndex(lvItem)).Equals(objUserInfoNow) = True Then
                    Else
                        ' Edit is set only when a baseline exists and now differs. A user without
                        ' a baseline keeps its existing flag, such as Add.
                        objUserInfoNow.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Edit
                    End If
                    intObjectIndex = GetObjectIndex(lvItem)
                    ' intObjectIndex is pointed at this row again before objUserInfoNow is written
                    ' back to the working collection.
                    GetObject = objUserInfoNow

                End If
            Next


            ' Cells are redrawn in place; rows and Tags are not rebuilt, so the selection
            ' survives.
            UpDateListView()

            SetButtonsEnabled()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
        ' The dialog is disposed whether it was confirmed or cancelled.
        frmICCardSerialRead.Dispose()
        frmICCardSerialRead = Nothing

    End Sub

    ''' <summary>
    ''' ユーザー所有BOX数を返す
    ''' </summary>
    Private Function CountOwnerBox(ByVal sUserName As String) As Integer
        ' A Nothing or empty name owns no boxes; otherwise the working box list is asked for the
        ' boxes owned by that name, and a Nothing result also counts as 0.
        If sUserName Is Nothing OrElse sUserName.Length = 0 Then
            Return 0
        End If
        Dim objBoxList As CUserBoxList = Nothing

        objBoxList = m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.ItemByOwner(sUserName)
        If objBoxList Is Nothing Then
            Return 0
        End If
        Return objBoxList.Count
    End Function

End Class
End Namespace
