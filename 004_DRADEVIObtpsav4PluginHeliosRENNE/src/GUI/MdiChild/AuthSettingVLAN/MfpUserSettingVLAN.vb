' Hosts the list of VLAN authentication users for one device. From it the operator can add users,
' edit one or many, delete, copy and paste them, set counter limits, clear counters and read IC
' card IDs. Each user's edit flag is kept in step with a separate original collection. Every row's
' Tag holds the index of its user in the working collection, and the shared field intObjectIndex
' together with the GetObject property turns such an index into a user, so nearly every method
' sets intObjectIndex before reading or writing GetObject. Edits run through modal dialogs. On OK
' the result is written back and flagged Add, Change, None, Delete or ErrorAdd by comparing it
' with the original collection and running the validators. Then the rows, the entry-count label,
' the button states and the main view's tree are refreshed.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine ' add 20190618
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.User
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.UserControl ' add 20190618
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.Library
Imports DRADEVIO.bt.Library.UserAuth.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
Imports V50toV719 = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V50toV719


Namespace GUI.MdiChild.AuthSettingVLAN
    ''' <summary>
    ''' Derives from AbstractMfpView, whose m_DeviceInfo, m_ParameterInfo and m_DeviceManagementInfo
    ''' fields supply the device data, the shared parameter object and the main view that the
    ''' methods below read and update.
    ''' </summary>
    Public Class MfpUserSettingVLAN
        Inherits AbstractMfpView

#Region "フィールド"
        ''' <summary>
        ''' Shows error and yes/no messages under the title taken from m_ParameterInfo; it is
        ''' created in myInit, so it is available to every handler after construction.
        ''' </summary>
        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Unit suffix for the entry-count label: a space plus the label's designer text, captured
        ''' once in myInit before DispEntryCount first overwrites that text.
        ''' </summary>
        Private myItemUnit As String
        ''' <summary>
        ''' Separator placed between the entered count and the maximum in the entry-count label,
        ''' built in myInit as a slash with one space on each side.
        ''' </summary>
        Private mySpltUnit As String
        ''' <summary>
        ''' Free user slots as last reported by CUser.DataCount in GetDataCount; IsDataFull, and
        ''' through it the Add and Paste buttons, read this value, so it must be refreshed after any
        ''' change to the collection.
        ''' </summary>
        Private myEmptyCount As Integer
        ''' <summary>
        ''' Entered user count from the last GetDataCount call, which also returns it to callers
        ''' such as the Add handler.
        ''' </summary>
        Private myEntryCount As Integer
        ' <add 20151202 input limit
        Private myResultCounterLimitSetting As CResultCounterLimitSetting
        ' add>
        Private intObjectIndex As Integer

#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' Passes the three context objects to the base constructor first, because myInit reads
        ''' m_ParameterInfo and m_DeviceInfo; InitializeComponent must also run before myInit, which
        ''' reads the label text and wires the designer controls.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                        ByVal _DeviceInfo As DataObjectV719.CDevice, _
                        ByVal _ParameterInfo As CParameterInfo)

            ' The base constructor stores the device management info, the device data and the
            ' parameter info that every later method reaches through the m_ fields.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

#End Region

#Region "フィールドクラスの作成"
        ''' <summary>
        ''' Builds the helper objects, styles the form and list, captures the label unit strings and
        ''' wires list events; it runs once from the constructor, before Load fills the list.
        ''' </summary>
        Private Sub myInit()
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' <add 20151202 input limit
            myResultCounterLimitSetting = New CResultCounterLimitSetting
            ' The counter-limit settings object learns once whether the machine is monochrome;
            ' this single instance is then passed to every counter-clear and counter-limit dialog
            ' opened from this view.
            myResultCounterLimitSetting.IsMonochrom = m_DeviceInfo.IsMonoMachine
            ' add>
            Call CFormUtility.SetControlStyle(Me, ToolTip1)
            Call CFormUtility.SetResourceContext(Me, EditContextMenuUser)
            ' Sets up list style and columns now, so that DispListView at Load only has to add
            ' rows into an existing column layout.
            Call InitListView()

            ' Read from the label before DispEntryCount overwrites it; if the designer text were
            ' "items", the suffix would be " items" and a label with 3 of 100 used would read "3 /
            ' 100 items".
            myItemUnit = New String(Chr(32), 1) + lblUserItemCount.Text
            ' Two single spaces around the slash give " / ", which DispEntryCount places between
            ' the entered count and the maximum.
            mySpltUnit = New String(Chr(32), 1) + "/" + New String(Chr(32), 1)

            ' These list events are attached here instead of through Handles clauses; MouseUp and
            ' KeyUp refresh the buttons after the selection changes, and DoubleClick starts an
            ' edit.
            AddHandler lstUser.MouseUp, AddressOf lstUser_MouseUp
            AddHandler lstUser.KeyUp, AddressOf lstUser_KeyUp
            AddHandler lstUser.DoubleClick, AddressOf lstUser_DoubleClick

            ' <add 20200727
            btnICCard.Text = "ICカード情報連続読込み"
            ' add>
        End Sub

#End Region

#Region "ListViewの初期化あるいはリセット"
        ''' <summary>
        ''' Applies the list style with the icon images and context menu, then rebuilds the column
        ''' headers from the saved UserVLANListColumn layout; rows are filled separately by
        ''' DispListView.
        ''' </summary>
        Private Sub InitListView()
            Call CFormUtility.SetListViewStyle(Me.lstUser, Me.EditContextMenuUser, ctlIconList.Items, True)   ' <upd 20190618 
            Call CUser.ResetListColumns(m_ParameterInfo.UserVLANListColumn, Me.lstUser)
        End Sub
#End Region

#Region "表示対象かどうか"
        ''' <summary>
        ''' Filter used by DispListView; it accepts every user, so each user gets a row and each
        ''' row's position matches its user's index in the working collection.
        ''' </summary>
        Private Function IsView(ByVal objUserInfo As CUserInfo) As Boolean
            Return True
        End Function
#End Region

#Region "各項目の文字列を取得"
        ''' <summary>
        ''' Returns the display text for one cell. intItemNo is a column's ItemNo from the layout,
        ''' not its position in the list. Numbers without a case fall through to an empty string.
        ''' Case 22 sits among the others out of numeric order, which has no effect on how Select
        ''' Case matches.
        ''' </summary>
        Private Function GetItemData(ByVal objUserInfo As CUserInfo, ByVal intItemNo As Integer) As String

            Select Case intItemNo

                Case 0
                    '入力済みフラグ
                    Return m_ParameterInfo.GetStatusMessage(objUserInfo.EditFlag)

                Case 1
                    'ユーザ名
                    If IsAuthTypeDevice(False) Then
                        Return objUserInfo.AuthUserSetting.UserName
                    Else
                        ' Only when IsAuthTypeDevice(False) is false is a non-empty server name
                        ' appended after " - ": user "abc" with server "srv" shows "abc - srv",
                        ' and with an empty server name just "abc".
                        If objUserInfo.AuthUserSetting.ServerName <> "" Then
                            Return objUserInfo.AuthUserSetting.UserName + " - " + objUserInfo.AuthUserSetting.ServerName ' upd 20170309 remove ( ) 
                        End If
                        Return objUserInfo.AuthUserSetting.UserName
                    End If

                Case 2
                    'メールアドレス
                    Return objUserInfo.AuthUserSetting.Address

                ' The print column depends on the device as well as the user: whether an HDD is
                ' installed, whether fax is supported and whether the device is a Sparrow_2 AIO
                ' device are all passed to GetUserPrintEnabled.
                Case 3
                    'プリント機能
                    '20200220 chg
                    Dim Loadinghdd As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
                    Dim Supportfax As Boolean = m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax
                    Dim IsSparrow_2_AIO_Device As Boolean = m_DeviceInfo.IsSparrow_2_AIO_Device()
                    Return m_ParameterInfo.GetUserPrintEnabled(objUserInfo.AuthUserSetting, Loadinghdd, Supportfax, IsSparrow_2_AIO_Device)

                ' Copy, scan, fax, print and folder send use the three-way *2 fields with
                ' GetFunctionEnabled3way, while box, scan to USB, auth device, mobile print, USB
                ' read, web browser and file upload/download use GetFunctionEnabled.
                Case 4
                    'コピー機能
                    Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2)

                Case 5
                    'スキャン機能
                    Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2)

                Case 6
                    'ファクス機能
                    Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2)

                Case 7
                    'ボックス操作機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox)

                Case 8
                    'プリント送信機能
                    Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2)

                Case 9
                    'フォルダ送信機能
                    Return m_ParameterInfo.GetFunctionEnabled3way(objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)

                ' Counter-limit columns pass the on flag, the limit and the user's current
                ' counter; the total counter is selected by the monochrome flag, while the color
                ' and black-and-white counters below are selected by the UserAndTrack setting.
                Case 10
                    '総印刷枚数上限
                    Return m_ParameterInfo.GetCounterLimit(objUserInfo.AuthUserSetting.TotalPrint.IsLimitOn, _
                                                           objUserInfo.AuthUserSetting.TotalPrint.Limit, _
                                                           objUserInfo.AuthCounter.TotalCounter(m_DeviceInfo.IsMonoMachine))

                Case 11
                    'カラー印刷上限
                    Return m_ParameterInfo.GetCounterLimit(objUserInfo.AuthUserSetting.ColorPrint.IsLimitOn, _
                                                           objUserInfo.AuthUserSetting.ColorPrint.Limit, _
                                                           objUserInfo.AuthCounter.ColorCounter(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.UserAndTrack))

                Case 12
                    'モノクロ印刷上限
                    Return m_ParameterInfo.GetCounterLimit(objUserInfo.AuthUserSetting.BwPrint.IsLimitOn, _
                                                           objUserInfo.AuthUserSetting.BwPrint.Limit, _
                                                           objUserInfo.AuthCounter.BwCounter(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.UserAndTrack))

                ' The box count is computed live from the user box list of DeviceDataB02, by user
                ' name and server name plus the server-type flag, rather than read from the user.
                Case 13
                    'BOX数
                    ' upd 20210127 BOXのオーナー表示をユーザー名のみに統一　AUTH_USER_SETTING_USER_NAME
                    Return CUser.GetUserBoxCount(objUserInfo.AuthUserSetting.UserName, objUserInfo.AuthUserSetting.ServerName, m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServerVLAN(m_DeviceInfo, False)).ToString

                Case 14
                    'BOX数上限
                    Return m_ParameterInfo.GetBoxLimit(objUserInfo.AuthUserSetting.BoxNumberLimit.IsLimitOn, objUserInfo.AuthUserSetting.BoxNumberLimit.Limit)

                Case 15
                    'スキャンUSB保存機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb)
                Case 16
                    '直接入力機能
                    Return m_ParameterInfo.GetAddressManualInputFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput)
                ' < add 20190618
                Case 17
                    '認証装置機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice)
                Case 18
                    'モバイルプリント機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint)
                Case 22
                    'USB READ機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead)
                Case 19
                    'WEB BROWSER機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser)
                Case 20
                    'FILE UPLOAD機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFileUpload)
                Case 21
                    'FILE DOWNLOAD機能
                    Return m_ParameterInfo.GetFunctionEnabled(objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFileDownload)
                ' AccountStop is compared with the exact string "On"; any other value, including
                ' an empty string, shows the non-stopped text.
                Case 23
                    'アカウント停止
                    If objUserInfo.AuthUserSetting.AccountStop = "On" Then
                        Return m_ParameterInfo.AccountStop
                    Else
                        Return m_ParameterInfo.AccountNonStop
                    End If
                ' add>
            End Select

            ' Reached only for item numbers without a case above, leaving that cell blank.
            Return ""
        End Function
#End Region

#Region "表示リストを再表示する"
        ''' <summary>
        ''' Rebuilds all rows from the working collection; it is public so other classes can force a
        ''' rebuild. Each row's Tag is a running counter, which equals the user's collection index
        ''' because IsView accepts every user, and GetObject later relies on that mapping.
        ''' </summary>
        Public Sub DispListView()
            Dim intCount As Integer = 0

            ' MyoParameterinfoなど他クラスからこのメソッドを呼んだ時に
            ' DeviceViewで選択した機種のListViewがMfpUserSettingVLANに
            ' 再構成されない問題への対応
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' BeginUpdate and EndUpdate suppress redrawing while every row is recreated.
            Me.lstUser.BeginUpdate()

            ' Selection is cleared before the items, so no stale selected index survives the
            ' rebuild.
            Me.lstUser.SelectedIndices.Clear()
            Me.lstUser.Items.Clear()

            ' With no sorter, rows stay in the order they are added, which is collection order;
            ' the Tag-to-index mapping and the loops that use a row position as a collection index
            ' depend on this.
            Me.lstUser.ListViewItemSorter = Nothing

            For Each objUserInfo As CUserInfo In m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection
                If Me.IsView(objUserInfo) Then
                    ' Column 0 always shows the status text for item 0, together with the icon
                    ' chosen for the user.
                    Dim objListViewItem As ListViewItem = Me.lstUser.Items.Add(Me.GetItemData(objUserInfo, 0), UCtlIconListAuth.GetImageIndex(objUserInfo))

                    ' The loop starts at 1 because layout entry 0 is the status column already
                    ' filled above. Only visible columns get a subitem, so subitem positions count
                    ' visible columns, not layout entries.
                    For intItemCount As Integer = 1 To Me.m_ParameterInfo.UserVLANListColumn.Count - 1
                        If Me.m_ParameterInfo.UserVLANListColumn.Item(intItemCount).ColumnVisible Then
                            objListViewItem.SubItems.Add(Me.GetItemData(objUserInfo, Me.m_ParameterInfo.UserVLANListColumn.Item(intItemCount).ItemNo))
                        End If
                    Next

                    ' The Tag is an Integer here but becomes a String after a delete renumbers the
                    ' rows; GetObjectIndex converts either form.
                    objListViewItem.Tag = intCount
                    intCount += 1
                End If
            Next
            Me.lstUser.EndUpdate()
            With Me.lstUser
                ' After a rebuild nothing is selected, so the first row is selected whenever the
                ' list has one.
                If .Items.Count > 0 AndAlso .SelectedItems.Count = 0 Then
                    .Items(0).Selected = True
                End If
            End With
            ' SetButtonsEnabled runs before GetDataCount here, so Add and Paste use the empty
            ' count left by the previous GetDataCount; Load and the Add handler call GetDataCount
            ' before calling this method.
            SetButtonsEnabled()
            GetDataCount()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Sub
#End Region


#Region "指定行にデータ(データ内容)を反映する"
        ''' <summary>
        ''' Refreshes every existing row in place without adding or removing rows; it is used after
        ''' edits that keep the set of rows unchanged, while adds and pastes rebuild through
        ''' DispListView.
        ''' </summary>
        Private Sub UpDateListView()
            Dim objListViewItem As ListViewItem

            For Each objListViewItem In lstUser.Items
                DispListViewItem(objListViewItem)
            Next

        End Sub

        ''' <summary>
        ''' Rewrites one row's icon and cell texts from its user, found through the row's Tag, and
        ''' moves intObjectIndex to that user. Cells are filled in the same visible-column order
        ''' DispListView used: for a layout of status, name visible, mail hidden and print visible,
        ''' subitems 0, 1 and 2 get status, name and print.
        ''' </summary>
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
            Dim intItemCount As Integer
            intObjectIndex = GetObjectIndex(objListViewItem)
            Dim objUserInfo As CUserInfo = GetObject
            objListViewItem.ImageIndex = UCtlIconListAuth.GetImageIndex(objUserInfo) ' add 20190618

            ' intColumnIndex advances only for visible columns, so it addresses the subitem that
            ' DispListView created for that column.
            Dim intColumnIndex As Integer = 0
            objListViewItem.SubItems(intColumnIndex).Text = Me.GetItemData(objUserInfo, 0)
            For intItemCount = 1 To Me.m_ParameterInfo.UserVLANListColumn.Count - 1
                If Me.m_ParameterInfo.UserVLANListColumn.Item(intItemCount).ColumnVisible Then
                    intColumnIndex += 1
                    objListViewItem.SubItems(intColumnIndex).Text = Me.GetItemData(objUserInfo, Me.m_ParameterInfo.UserVLANListColumn.Item(intItemCount).ItemNo)
                End If
            Next
        End Sub

#End Region


#Region "その他のイベント"

        Private Sub MfpUserSettingVLAN_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        End Sub


        ''' <summary>
        ''' GetDataCount runs first so that myEmptyCount is set before DispListView reaches
        ''' SetButtonsEnabled.
        ''' </summary>
        Private Sub MfpUserSettingVLAN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

            GetDataCount()
            DispListView()

        End Sub

        ''' <summary>
        ''' Opens the column layout dialog on the current layout. On OK it stores the new layout,
        ''' rebuilds headers and widths, and refills the rows, because subitem positions depend on
        ''' which columns are visible; then it refreshes the tree.
        ''' </summary>
        Private Sub btnListColumnSetting_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnListColumnSetting_AcsD.Click

            Dim objFormListColumnSetting As FListColumnSetting = New FListColumnSetting(Me.m_ParameterInfo.UserVLANListColumn, Me.m_ParameterInfo.HelpFolderPath)

            Try
                If objFormListColumnSetting.ShowDialog() = DialogResult.OK Then
                    m_ParameterInfo.UserVLANListColumn = objFormListColumnSetting.ListColumnCollection
                    Call CUser.ResetListColumns(m_ParameterInfo.UserVLANListColumn, lstUser)
                    Call CParameterInfo.ChangeListViewSize(m_ParameterInfo.UserVLANListColumn, lstUser)    ' add 20141120
                    DispListView()

                    Call m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)


                End If

            Catch ex As Exception
            Finally
                ' The dialog is disposed whether it returned OK, was cancelled or threw; any
                ' exception from it or from the refresh is caught with no further action.
                objFormListColumnSetting.Dispose()
                objFormListColumnSetting = Nothing
            End Try

        End Sub
        ''' <summary>
        ''' Creates a new user from a user template: the default template when auto-apply is on,
        ''' otherwise one picked in a template dialog. Cancelling that dialog leaves objUserInfo as
        ''' Nothing and nothing is added. The converted user is then edited in FEditVLAN and, on OK,
        ''' appended to the working collection flagged Add.
        ''' </summary>
        Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnAdd_AcsD.Click
            Dim objTemplateList As v2.Plugin.InterfaceDefine.Template.CTemplate
            objTemplateList = m_ParameterInfo.FDeviceView.GetTemplate

            Dim objUserInfo As CUserInfo = Nothing
            Dim blnIsMonoMachine As Boolean = m_DeviceInfo.IsMonoMachine
            Dim objAppOption As v2.Plugin.InterfaceDefine.AppOption.CAppOption = CParameterInfo.GetAppOption()

            If objTemplateList.UserTemplateAutoApply = True Then

                ' ConvertItem builds the user from the V50 template; objUserInfo is still Nothing
                ' at this point and is passed as the target argument, with the app options and the
                ' monochrome flag.
                objUserInfo = V50toV719.UserAuth.CUser.ConvertItem(objTemplateList.UserTemplateListV50(objTemplateList.UserTemplateListV50.DefaultIndex).Template, _
                                                                   objUserInfo, objAppOption, blnIsMonoMachine) '20210326 Add

            Else
                Dim objTemplateDlg As Template.FList = New Template.FList(m_ParameterInfo, m_DeviceInfo, True)       ' upd 20181003
                If objTemplateDlg.ShowDialog() = DialogResult.OK Then

                    objUserInfo = V50toV719.UserAuth.CUser.ConvertItem(objTemplateDlg.SelectedTemplateV50.Template, objUserInfo, objAppOption, blnIsMonoMachine)

                End If
                objTemplateDlg.Dispose()
                objTemplateDlg = Nothing
            End If

            If objUserInfo IsNot Nothing Then
                If blnIsMonoMachine Then
                    'デフォルト設定の「許可/制限」の情報が一部登録されないので設定
                    objUserInfo.AuthUserSetting.BwPrint.SetDefault()
                    objUserInfo.AuthUserSetting.ColorPrint.SetDefault()
                End If
                ' upd 20160517
                CUser.InitReferGroupList(objUserInfo)
                '●ここからリファーライセンス反映対応 'add 20170511

                Dim addUserDlg As FEditVLAN = New FEditVLAN(m_ParameterInfo, m_DeviceInfo, True)  'add 20180228


                ' < add 20140407
                objUserInfo.IsDisplayValue = False
                ' add>

                addUserDlg.ListIndex = lstUser.Items.Count
                ' The dialog receives the result of TrackCollection.Copy rather than the
                ' collection object itself.
                addUserDlg.TrackInfoCollection = m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection.Copy

                ' <add 20151008 input limit
                addUserDlg.EditUserInfo = objUserInfo.Copy
                ' EditUserInfo and OriginalUserInfo get two separate Copy results of the converted
                ' user, so the dialog starts from the template values and measures changes against
                ' those same values.
                addUserDlg.OriginalUserInfo = objUserInfo.Copy()
                ' add>

                addUserDlg.UserBoxCount = 0 ' add 20160708

                ' Only on OK is the user flagged Add, marked for value display and appended; on
                ' cancel the converted user is simply dropped.
                If addUserDlg.ShowDialog() = DialogResult.OK Then
                    Dim intListCount As Integer
                    '入力フラグ設定
                    addUserDlg.EditUserInfo.EditFlag = EEditFlag.Add
                    ' add 20150410
                    addUserDlg.EditUserInfo.IsDisplayValue = True
                    ' add>
                    m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Add(addUserDlg.EditUserInfo)
                    ' GetDataCount refreshes the counts and the label and returns the entry count.
                    ' The new row is selected at entry count minus one, which is the appended row
                    ' when every user in the collection counts as an entry: 4 entries before the
                    ' add give 5 and select row 4.
                    intListCount = GetDataCount()
                    DispListView()
                    ' DispListView has just selected row 0; clearing first leaves only the new row
                    ' selected.
                    ClearSelectedRow()
                    lstUser.Items(intListCount - 1).Selected = True 'add 20140425
                    SetButtonsEnabled()

                    m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

                End If

                addUserDlg.Dispose()
                addUserDlg = Nothing

            End If

            ' Focus returns to the list whether the user was added or the dialogs were cancelled.
            lstUser.Focus()
        End Sub

#End Region

#Region "クリックボタンイベント"
        ''' <summary>
        ''' Deselects every selected row one by one; the Add handler uses it so that only the new
        ''' row ends up selected.
        ''' </summary>
        Private Sub ClearSelectedRow()
            For Each lvw As ListViewItem In lstUser.SelectedItems
                lvw.Selected = False
            Next
        End Sub

#End Region

#Region "クリックボタンイベント（編集）"
        ''' <summary>
        ''' Dispatches on the selection size: with none it shows an error and stops, one row opens
        ''' the single-user editor on that user, and two or more open the multi-user editor on an
        ''' aggregate of the selection.
        ''' </summary>
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) _
                         Handles btnEdit_AcsD.Click

            Select Case lstUser.SelectedItems.Count
                Case 0                                      ' 未選択なら
                    myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
                    Exit Sub
                Case 1                                      ' １件選択なら
                    SingleEdit()
                Case Else                                   ' 複数選択なら
                    MultiEdit()
            End Select

        End Sub

        ''' <summary>
        ''' Edits several selected users in one dialog. GetList merges them into one user plus an
        ''' edit state recording which fields differ. The dialog compares against a default user
        ''' rather than any real original and gets ListIndex -1. On OK, SetList applies the result
        ''' to each selected user before the rows are refreshed in place.
        ''' </summary>
        Private Sub MultiEdit()
            Dim objUserInfo As CUserInfo
            Dim objUserInfoClear As CUserInfo

            Dim objEditState As CUserEditState = New CUserEditState

            ' リストの選択されているレコードの集約データを作成する
            objUserInfo = GetList(objEditState)
            ' A default-valued user serves as the dialog's original, since the selected users have
            ' no single shared original.
            objUserInfoClear = New CUserInfo
            objUserInfoClear.SetDefault()

            Dim MultiEditUserDlg As FEditVLAN = New FEditVLAN(m_ParameterInfo, m_DeviceInfo, False)

            ' <add 20151008 input limit
            MultiEditUserDlg.TrackInfoCollection = m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection.Copy
            ' A ListIndex of -1 gives the dialog no single list position, because several users
            ' are being edited at once.
            MultiEditUserDlg.ListIndex = -1
            MultiEditUserDlg.EditState = objEditState
            MultiEditUserDlg.EditUserInfo = objUserInfo
            MultiEditUserDlg.OriginalUserInfo = objUserInfoClear
            ' add>

            MultiEditUserDlg.UserBoxCount = 0 ' add 20160708

            ' Rows, focus and tree are updated only on OK; the dialog is disposed in both cases.
            If MultiEditUserDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                '◇リストを更新
                SetList(MultiEditUserDlg.EditUserInfo, objEditState)
                UpDateListView()

                lstUser.Focus()

                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
            MultiEditUserDlg.Dispose()
            MultiEditUserDlg = Nothing

        End Sub

        ''' <summary>
        ''' Writes the multi-edit result back to each selected user in selection order, then reflags
        ''' that user. For every field it calls the edit state's Move with the edited value and the
        ''' user's value; objEditState was filled by GetList, so it knows which fields were mixed
        ''' across the selection. Boolean fields are routed through local variables and written back
        ''' to both objEdit and the user after all Move calls.
        ''' </summary>
        Private Sub SetList(ByVal objEdit As CUserInfo, _
                            ByVal objEditState As CUserEditState)
            Dim objUserInfo As CUserInfo
            Dim i As Integer
            Dim x As Integer
            Dim strErrorMsg As String = ""
            ' iMax is the last selected position; with no selection it is -1 and the loop does not
            ' run.
            Dim iMax As Integer = lstUser.SelectedItems.Count - 1
            'On
            Dim BwPrint_IsPrint As Boolean = objEdit.AuthUserSetting.BwPrint.IsPrint
            Dim ColorPrint_IsPrint As Boolean = objEdit.AuthUserSetting.ColorPrint.IsPrint
            Dim ColorSend_IsSend As Boolean = objEdit.AuthUserSetting.ColorSend.IsSend
            Dim CopyCustomPattern_IsEnable As Boolean = objEdit.AuthUserSetting.CopyCustomPattern.IsEnable
            Dim EmpowermentAuthority_IsAdmin As Boolean = objEdit.AuthUserSetting.EmpowermentAuthority.IsAdmin
            Dim EmpowermentAuthority_IsBoxAdmin As Boolean = objEdit.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin
            Dim FunctionLimit_IsEnableAuthDevice As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableAuthDevice
            Dim FunctionLimit_IsEnableBox As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableBox
            Dim FunctionLimit_IsEnableCopy As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableCopy
            Dim FunctionLimit_IsEnableFaxSend As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableFaxSend
            Dim FunctionLimit_IsEnableMobilePrint As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableMobilePrint
            Dim FunctionLimit_IsEnablePrint As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnablePrint
            Dim FunctionLimit_IsEnablePrintSend As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnablePrintSend
            Dim FunctionLimit_IsEnableScan As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableScan
            Dim FunctionLimit_IsEnableScanToUsb As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableScanToUsb
            Dim FunctionLimit_IsEnableUsbRead As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableUsbRead
            Dim FunctionLimit_IsEnableWebBrowser As Boolean = objEdit.AuthUserSetting.FunctionLimit.IsEnableWebBrowser
            Dim IsAccountStop As Boolean = objEdit.AuthUserSetting.IsAccountStop
            Dim IsSynchronizedTrack As Boolean = objEdit.AuthUserSetting.IsSynchronizedTrack
            Dim ScanCustomPattern_IsEnable As Boolean = objEdit.AuthUserSetting.ScanCustomPattern.IsEnable
            Dim IsExecuteCounterClear As Boolean = objEdit.IsExecuteCounterClear

            'Off
            Dim BwPrint_IsPrint_buf As Boolean = False
            ' Per-user values start False and are overwritten from each user at the top of the
            ' loop before any Move call uses them.
            Dim ColorPrint_IsPrint_buf As Boolean = False
            Dim ColorSend_IsSend_buf As Boolean = False
            Dim CopyCustomPattern_IsEnable_buf As Boolean = False
            Dim EmpowermentAuthority_IsAdmin_buf As Boolean = False
            Dim EmpowermentAuthority_IsBoxAdmin_buf As Boolean = False
            ' The admin detail and edit-type pairs have no edited counterpart read before the
            ' loop; both halves of each pair are read fresh inside the loop for every user.
            Dim EmpowermentAuthority_AdminExDetailMode_IsSecurity As Boolean = False
            Dim EmpowermentAuthority_AdminExDetailMode_IsSecurity_buf As Boolean = False
            Dim EmpowermentAuthority_AdminExDetailMode_IsNetwork As Boolean = False
            Dim EmpowermentAuthority_AdminExDetailMode_IsNetwork_buf As Boolean = False
            Dim EmpowermentAuthority_AdminExDetailMode_IsAuthentication As Boolean = False
            Dim EmpowermentAuthority_AdminExDetailMode_IsAuthentication_buf As Boolean = False
            Dim EmpowermentAuthority_IsEditAdminType_buf As Boolean = False
            Dim EmpowermentAuthority_IsEditAdminType As Boolean = False
            Dim FunctionLimit_IsEnableAuthDevice_buf As Boolean = False
            Dim FunctionLimit_IsEnableBox_buf As Boolean = False
            Dim FunctionLimit_IsEnableCopy_buf As Boolean = False
            Dim FunctionLimit_IsEnableFaxSend_buf As Boolean = False
            Dim FunctionLimit_IsEnableMobilePrint_buf As Boolean = False
            Dim FunctionLimit_IsEnablePrint_buf As Boolean = False
            Dim FunctionLimit_IsEnablePrintSend_buf As Boolean = False
            Dim FunctionLimit_IsEnableScan_buf As Boolean = False
            Dim FunctionLimit_IsEnableScanToUsb_buf As Boolean = False
            Dim FunctionLimit_IsEnableUsbRead_buf As Boolean = False
            Dim FunctionLimit_IsEnableWebBrowser_buf As Boolean = False
            Dim IsAccountStop_buf As Boolean = False
            Dim IsSynchronizedTrack_buf As Boolean = False
            Dim ScanCustomPattern_IsEnable_buf As Boolean = False
            Dim IsExecuteCounterClear_buf As Boolean = False

            For i = 0 To iMax
                ' x is the collection index from the selected row's Tag; it is also the position
                ' given to the validator and the index into the original collection below.
                x = SelectedObjectIndex(i)
                intObjectIndex = x
                objUserInfo = GetObject

                'ADD OBJECT
                BwPrint_IsPrint_buf = objUserInfo.AuthUserSetting.BwPrint.IsPrint
                ColorPrint_IsPrint_buf = objUserInfo.AuthUserSetting.ColorPrint.IsPrint
                ColorSend_IsSend_buf = objUserInfo.AuthUserSetting.ColorSend.IsSend
                CopyCustomPattern_IsEnable_buf = objUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable
                EmpowermentAuthority_IsAdmin_buf = objUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin
                EmpowermentAuthority_IsBoxAdmin_buf = objUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin
                '<-- 2019/02/20
                EmpowermentAuthority_IsEditAdminType = objEdit.AuthUserSetting.EmpowermentAuthority.IsEditAdminType
                EmpowermentAuthority_IsEditAdminType_buf = objUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType

                ' Unlike the flags captured before the loop, these admin detail values are reread
                ' from objEdit for every user.
                EmpowermentAuthority_AdminExDetailMode_IsSecurity = objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity
                EmpowermentAuthority_AdminExDetailMode_IsSecurity_buf = objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity
                EmpowermentAuthority_AdminExDetailMode_IsNetwork = objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork
                EmpowermentAuthority_AdminExDetailMode_IsNetwork_buf = objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork
                EmpowermentAuthority_AdminExDetailMode_IsAuthentication = objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication
                EmpowermentAuthority_AdminExDetailMode_IsAuthentication_buf = objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication
                '-->

                FunctionLimit_IsEnableAuthDevice_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice
                FunctionLimit_IsEnableBox_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox
                FunctionLimit_IsEnableCopy_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy
                FunctionLimit_IsEnableFaxSend_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend
                FunctionLimit_IsEnableMobilePrint_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint
                FunctionLimit_IsEnablePrint_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint
                FunctionLimit_IsEnablePrintSend_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend
                FunctionLimit_IsEnableScan_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan
                FunctionLimit_IsEnableScanToUsb_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb
                FunctionLimit_IsEnableUsbRead_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead
                FunctionLimit_IsEnableWebBrowser_buf = objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser
                IsAccountStop_buf = objUserInfo.AuthUserSetting.IsAccountStop
                IsSynchronizedTrack_buf = objUserInfo.AuthUserSetting.IsSynchronizedTrack
                ScanCustomPattern_IsEnable_buf = objUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable
                IsExecuteCounterClear_buf = objUserInfo.IsExecuteCounterClear

                ' String, enum and object fields are passed straight from the two users'
                ' properties, while Boolean fields go through the locals captured above.
                objEditState.PasswordText.Move(objEdit.AuthUserSetting.Password, objUserInfo.AuthUserSetting.Password)
                objEditState.MailAddressText.Move(objEdit.AuthUserSetting.Address, objUserInfo.AuthUserSetting.Address)
                objEditState.PINCode.Move(objEdit.AuthUserSetting.PINCode, objUserInfo.AuthUserSetting.PINCode)
                objEditState.TrackCombo.Move(objEdit.AuthUserSetting.TrackName, objUserInfo.AuthUserSetting.TrackName)
                objEditState.ColorEnabledCheck.Move(ColorPrint_IsPrint, ColorPrint_IsPrint_buf)
                objEditState.BwEnabledCheck.Move(BwPrint_IsPrint, BwPrint_IsPrint_buf)
                objEditState.CopyEnabledCheck.Move(FunctionLimit_IsEnableCopy, FunctionLimit_IsEnableCopy_buf)
                objEditState.ScanEnabledCheck.Move(FunctionLimit_IsEnableScan, FunctionLimit_IsEnableScan_buf)
                objEditState.FaxEnabledCheck.Move(FunctionLimit_IsEnableFaxSend, FunctionLimit_IsEnableFaxSend_buf)
                objEditState.BoxEnabledCheck.Move(FunctionLimit_IsEnableBox, FunctionLimit_IsEnableBox_buf)

                objEditState.PrintEnabledCheck.Move(FunctionLimit_IsEnablePrint, FunctionLimit_IsEnablePrint_buf)
                objEditState.PrintSendEnabledCheck.Move(FunctionLimit_IsEnablePrintSend, FunctionLimit_IsEnablePrintSend_buf)
                objEditState.ColorSendEnabledCheck.Move(ColorSend_IsSend, ColorSend_IsSend_buf)
                objEditState.ScanToUSBEnabledCheck.Move(FunctionLimit_IsEnableScanToUsb, FunctionLimit_IsEnableScanToUsb_buf)
                objEditState.AddressManualInputEnabled.Move(objEdit.AuthUserSetting.FunctionLimit.EnableAddressManualInput, objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput)
                ' The limit and box-limit settings receive the whole AuthUserSetting of both
                ' sides, and the limit setting also receives the two counter-clear flags.
                objEditState.LimitSetting.Move(objEdit.AuthUserSetting, objUserInfo.AuthUserSetting, IsExecuteCounterClear, IsExecuteCounterClear_buf) ' upd 20160414
                objEditState.BoxLimitSetting.Move(objEdit.AuthUserSetting, objUserInfo.AuthUserSetting) ' upd 20160414
                objEditState.ReferSetting.Move(objEdit.AuthUserSetting.ReferLicence, objUserInfo.AuthUserSetting.ReferLicence) ' upd 20160414

                objEditState.AccountStopSetting.Move(IsAccountStop, IsAccountStop_buf)
                objEditState.EmpowermentAuthorityAdminSetting.Move(EmpowermentAuthority_IsAdmin, EmpowermentAuthority_IsAdmin_buf)
                objEditState.EmpowermentAuthorityBoxAdminSetting.Move(EmpowermentAuthority_IsBoxAdmin, EmpowermentAuthority_IsBoxAdmin_buf)

                objEditState.EmpowermentAuthoritySecuritySetting.Move(EmpowermentAuthority_AdminExDetailMode_IsSecurity, EmpowermentAuthority_AdminExDetailMode_IsSecurity_buf)
                objEditState.EmpowermentAuthorityNetworkSetting.Move(EmpowermentAuthority_AdminExDetailMode_IsNetwork, EmpowermentAuthority_AdminExDetailMode_IsNetwork_buf)
                objEditState.EmpowermentAuthorityAuthenticationSetting.Move(EmpowermentAuthority_AdminExDetailMode_IsAuthentication, EmpowermentAuthority_AdminExDetailMode_IsAuthentication_buf)
                objEditState.EmpowermentAuthorityEditAdminTypeSetting.Move(EmpowermentAuthority_IsEditAdminType, EmpowermentAuthority_IsEditAdminType_buf)

                ' AdminType gets both a Move and then a Compare with the same pair of values.
                objEditState.EmpowermentAuthorityAdminTypeSetting.Move(objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType)
                objEditState.EmpowermentAuthorityAdminTypeSetting.Compare(objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType)

                objEditState.CopyCustomPatternEnable.Move(CopyCustomPattern_IsEnable, CopyCustomPattern_IsEnable_buf)
                objEditState.ScanCustomPatternEnable.Move(ScanCustomPattern_IsEnable, ScanCustomPattern_IsEnable_buf)
                objEditState.CopyCustomPattern.Move(objEdit.AuthUserSetting.CopyCustomPattern.CustomPattern, objUserInfo.AuthUserSetting.CopyCustomPattern.CustomPattern)
                objEditState.ScanCustomPattern.Move(objEdit.AuthUserSetting.ScanCustomPattern.CustomPattern, objUserInfo.AuthUserSetting.ScanCustomPattern.CustomPattern)

                ' <add 20190618
                objEditState.EnableAuthDevice.Move(FunctionLimit_IsEnableAuthDevice, FunctionLimit_IsEnableAuthDevice_buf)
                objEditState.EnableMobilePrint.Move(FunctionLimit_IsEnableMobilePrint, FunctionLimit_IsEnableMobilePrint_buf)
                objEditState.EnableUsbRead.Move(FunctionLimit_IsEnableUsbRead, FunctionLimit_IsEnableUsbRead_buf)
                objEditState.EnableWebBrowser.Move(FunctionLimit_IsEnableWebBrowser, FunctionLimit_IsEnableWebBrowser_buf)
                objEditState.EnableFileUpload.Move(objEdit.AuthUserSetting.FunctionLimit.EnableFileUpload, objUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload)
                objEditState.EnableFileDownload.Move(objEdit.AuthUserSetting.FunctionLimit.EnableFileDownload, objUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload)
                objEditState.CopyEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnableCopy2, objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2)
                objEditState.ScanEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnableScan2, objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2)
                objEditState.FaxEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnableFaxSend2, objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2)
                objEditState.PrintEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnablePrint2, objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2)
                objEditState.PrintSendEnabledCheck2.Move(objEdit.AuthUserSetting.FunctionLimit.EnablePrintSend2, objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)
                objEditState.SynchronizedTrackEnable.Move(IsSynchronizedTrack, IsSynchronizedTrack_buf)
                ' add>


                ' upd 20160422
                'On
                objEdit.AuthUserSetting.ColorPrint.IsPrint = ColorPrint_IsPrint
                ' Each local pair is written back, the edited-side local to objEdit and the
                ' per-user local to the user; this is how values left in the locals after Move
                ' reach the objects.
                objUserInfo.AuthUserSetting.ColorPrint.IsPrint = ColorPrint_IsPrint_buf

                objEdit.AuthUserSetting.BwPrint.IsPrint = BwPrint_IsPrint
                objUserInfo.AuthUserSetting.BwPrint.IsPrint = BwPrint_IsPrint_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnableCopy = FunctionLimit_IsEnableCopy
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy = FunctionLimit_IsEnableCopy_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnableScan = FunctionLimit_IsEnableScan
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan = FunctionLimit_IsEnableScan_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnableFaxSend = FunctionLimit_IsEnableFaxSend
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend = FunctionLimit_IsEnableFaxSend_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnableBox = FunctionLimit_IsEnableBox
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox = FunctionLimit_IsEnableBox_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnablePrint = FunctionLimit_IsEnablePrint
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint = FunctionLimit_IsEnablePrint_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnablePrintSend = FunctionLimit_IsEnablePrintSend
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend = FunctionLimit_IsEnablePrintSend_buf

                objEdit.AuthUserSetting.ColorSend.IsSend = ColorSend_IsSend
                objUserInfo.AuthUserSetting.ColorSend.IsSend = ColorSend_IsSend_buf

                objEdit.AuthUserSetting.FunctionLimit.IsEnableScanToUsb = FunctionLimit_IsEnableScanToUsb
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb = FunctionLimit_IsEnableScanToUsb_buf

                'Add　ONOFF
                objEdit.IsExecuteCounterClear = IsExecuteCounterClear
                objUserInfo.IsExecuteCounterClear = IsExecuteCounterClear_buf

                objEdit.AuthUserSetting.IsAccountStop = IsAccountStop
                objUserInfo.AuthUserSetting.IsAccountStop = IsAccountStop_buf

                objEdit.AuthUserSetting.EmpowermentAuthority.IsAdmin = EmpowermentAuthority_IsAdmin
                objUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin = EmpowermentAuthority_IsAdmin_buf

                objEdit.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin = EmpowermentAuthority_IsBoxAdmin
                objUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin = EmpowermentAuthority_IsBoxAdmin_buf

                ' < 2019/02/20
                objEdit.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = EmpowermentAuthority_IsEditAdminType
                objUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType = EmpowermentAuthority_IsEditAdminType_buf

                objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity = EmpowermentAuthority_AdminExDetailMode_IsSecurity
                objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity = EmpowermentAuthority_AdminExDetailMode_IsSecurity_buf

                objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork = EmpowermentAuthority_AdminExDetailMode_IsNetwork
                objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork = EmpowermentAuthority_AdminExDetailMode_IsNetwork_buf

                objEdit.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication = EmpowermentAuthority_AdminExDetailMode_IsAuthentication
                objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication = EmpowermentAuthority_AdminExDetailMode_IsAuthentication_buf
                ' -->
                objEdit.AuthUserSetting.CopyCustomPattern.IsEnable = CopyCustomPattern_IsEnable
                objUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable = CopyCustomPattern_IsEnable_buf

                objEdit.AuthUserSetting.ScanCustomPattern.IsEnable = ScanCustomPattern_IsEnable
                objUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable = ScanCustomPattern_IsEnable_buf

                ' < add 20190702
                objEdit.AuthUserSetting.FunctionLimit.IsEnableAuthDevice = FunctionLimit_IsEnableAuthDevice
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice = FunctionLimit_IsEnableAuthDevice_buf
                ' add>
                'add 20210127
                objEdit.AuthUserSetting.FunctionLimit.IsEnableMobilePrint = FunctionLimit_IsEnableMobilePrint
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint = FunctionLimit_IsEnableMobilePrint_buf
                '<11/21/2023 update Start
                objEdit.AuthUserSetting.FunctionLimit.IsEnableUsbRead = FunctionLimit_IsEnableUsbRead
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead = FunctionLimit_IsEnableUsbRead_buf
                '11/21/2023 update End >
                objEdit.AuthUserSetting.FunctionLimit.IsEnableWebBrowser = FunctionLimit_IsEnableWebBrowser
                objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser = FunctionLimit_IsEnableWebBrowser_buf

                objEdit.AuthUserSetting.IsSynchronizedTrack = IsSynchronizedTrack
                objUserInfo.AuthUserSetting.IsSynchronizedTrack = IsSynchronizedTrack_buf
                '<11/21/2023 update Start
                If objEdit.AuthUserSetting.IconID.Length > 0 Then
                    ' IconID is copied only when the edited icon is non-empty; GetList blanks it
                    ' when the selected users had different icons, so a mixed selection keeps each
                    ' user's own icon unless a new one was chosen.
                    objUserInfo.AuthUserSetting.IconID = objEdit.AuthUserSetting.IconID
                End If
                '11/21/2023 update End >

                If Not CUser.Validator(objUserInfo, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, x, m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection, m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, False, strErrorMsg, m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
                    ' A validation failure overrides every other flag; the validator checks this
                    ' user at index x against the whole collection, the tracks, the security
                    ' settings and the auth-device settings.
                    objUserInfo.EditFlag = EEditFlag.ErrorAdd

                ElseIf x + 1 > GetOriginalCollection.Count Then
                    ' An index past the end of the original collection means the user was added in
                    ' this session, so it stays Add even if unchanged: with 10 originals, index 12
                    ' gives 13 > 10.
                    objUserInfo.EditFlag = EEditFlag.Add

                Else
                    ' Otherwise the user is compared with its original at the same index: equal
                    ' gives None, and any difference gives Change.
                    If objUserInfo.Equals(GetOriginalInfo(x)) Then
                        objUserInfo.EditFlag = EEditFlag.None
                    Else
                        objUserInfo.EditFlag = EEditFlag.Change
                    End If

                End If

            Next i

        End Sub

        '------------------------------------------------------------------------------------------
        '   メソッド名  : GetList
        '              : 
        '   機能概略    : リストから内容を取得する関数
        '   戻り値      : 取得した内容
        '   備考        : なし
        '------------------------------------------------------------------------------------------
        Private Function GetList(ByVal objEditState As CUserEditState) As CUserInfo
            ' Builds the aggregate user for MultiEdit: a copy of the first selected user with
            ' UserName set to "U". Each other selected user is compared field by field through
            ' objEditState's Compare calls, so the state can record which fields differ. The
            ' method also settles the icon to show and whether the admin-type details fall back to
            ' the intermediate default. Its caller ensures at least two rows are selected.
            Dim objUserInfo As CUserInfo
            Dim objAddUserInfo As CUserInfo

            Dim i As Integer
            Dim x As Integer
            'add 20141127
            Dim iconID As String
            ' Selected position 0 is the first selected row in list order; its icon is the
            ' starting candidate.
            intObjectIndex = SelectedObjectIndex(0)
            iconID = GetObject.AuthUserSetting.IconID
            'add>
            objAddUserInfo = GetObject.Copy
            objAddUserInfo.AuthUserSetting.UserName = "U"
            Dim iMax As Integer = lstUser.SelectedItems.Count - 1
            ' Each detail flag starts True and is cleared by the admin-type checks below; if all
            ' three end False, the edit state is told to use the intermediate default.
            Dim bIsSecurity As Boolean = True ' セキュリティ管理者
            Dim bIsNetwork As Boolean = True ' ネットワーク管理者
            Dim bIsAuthentication As Boolean = True ' 認証管理者
            Dim bIsAdminType_AdminIntermediateDefault As Boolean = False
            '       upd 20150625

            For i = 1 To iMax
                ' The loop starts at 1 because the first selected user is already the base of the
                ' aggregate.
                x = SelectedObjectIndex(i)
                intObjectIndex = x
                objUserInfo = GetObject

                'upd on 20140127  'add 20141127
                If iconID <> objUserInfo.AuthUserSetting.IconID Then
                    ' Any icon mismatch empties the candidate for good, because a later match
                    ' compares against the empty string and cannot restore it.
                    iconID = ""
                End If

                'COMPARATOR
                '       upd 20150625 <  'add 20141127
                objEditState.PasswordText.Compare(objAddUserInfo.AuthUserSetting.Password, objUserInfo.AuthUserSetting.Password)
                objEditState.MailAddressText.Compare(objAddUserInfo.AuthUserSetting.Address, objUserInfo.AuthUserSetting.Address)
                objEditState.PINCode.Compare(objAddUserInfo.AuthUserSetting.PINCode, objUserInfo.AuthUserSetting.PINCode)
                objEditState.TrackCombo.Compare(objAddUserInfo.AuthUserSetting.TrackName, objUserInfo.AuthUserSetting.TrackName)
                objEditState.ColorEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.ColorPrint.IsPrint, objUserInfo.AuthUserSetting.ColorPrint.IsPrint)
                objEditState.BwEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.BwPrint.IsPrint, objUserInfo.AuthUserSetting.BwPrint.IsPrint)
                objEditState.CopyEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableCopy)
                objEditState.ScanEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScan)
                objEditState.FaxEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableFaxSend)
                objEditState.BoxEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableBox)
                objEditState.PrintEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint, objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrint)
                objEditState.PrintSendEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend, objUserInfo.AuthUserSetting.FunctionLimit.IsEnablePrintSend)
                objEditState.ColorSendEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.ColorSend.IsSend, objUserInfo.AuthUserSetting.ColorSend.IsSend)
                objEditState.ScanToUSBEnabledCheck.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableScanToUsb)
                ' upd 20160414
                objEditState.LimitSetting.Compare(objAddUserInfo.AuthUserSetting, objUserInfo.AuthUserSetting, objAddUserInfo.IsExecuteCounterClear, objUserInfo.IsExecuteCounterClear)
                objEditState.BoxLimitSetting.Compare(objAddUserInfo.AuthUserSetting, objUserInfo.AuthUserSetting)
                objEditState.ReferSetting.Compare(objAddUserInfo.AuthUserSetting.ReferLicence, objUserInfo.AuthUserSetting.ReferLicence)
                ' upd> 20160414 ' add 20150625

                ' upd> 20161006 SMB ファイルタグ印刷 Start
                '  upd 20161018
                objEditState.AddressManualInputEnabled.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput, objUserInfo.AuthUserSetting.FunctionLimit.EnableAddressManualInput)
                ' upd> 20161006 SMB ファイルタグ印刷 End
                ' <add 20191001
                objEditState.EnableAuthDevice.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableAuthDevice)
                objEditState.EnableMobilePrint.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableMobilePrint)
                objEditState.EnableUsbRead.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableUsbRead)
                objEditState.EnableWebBrowser.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser, objUserInfo.AuthUserSetting.FunctionLimit.IsEnableWebBrowser)

                objEditState.EnableFileUpload.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload, objUserInfo.AuthUserSetting.FunctionLimit.EnableFileUpload)
                objEditState.EnableFileDownload.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload, objUserInfo.AuthUserSetting.FunctionLimit.EnableFileDownload)
                ' add>

                objEditState.AccountStopSetting.Compare(objAddUserInfo.AuthUserSetting.IsAccountStop, objUserInfo.AuthUserSetting.IsAccountStop)
                objEditState.EmpowermentAuthorityAdminSetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin, objUserInfo.AuthUserSetting.EmpowermentAuthority.IsAdmin)
                objEditState.EmpowermentAuthorityBoxAdminSetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin, objUserInfo.AuthUserSetting.EmpowermentAuthority.IsBoxAdmin)
                objEditState.EmpowermentAuthoritySecuritySetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity)
                objEditState.EmpowermentAuthorityNetworkSetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                objEditState.EmpowermentAuthorityAuthenticationSetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication)
                objEditState.EmpowermentAuthorityAdminTypeSetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType, objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType)
                ' <add 2019/02/20
                objEditState.EmpowermentAuthorityEditAdminTypeSetting.Compare(objAddUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType, objUserInfo.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                ' 2019/02/20 add>

                objEditState.CopyCustomPatternEnable.Compare(objAddUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable, objUserInfo.AuthUserSetting.CopyCustomPattern.IsEnable)
                objEditState.ScanCustomPatternEnable.Compare(objAddUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable, objUserInfo.AuthUserSetting.ScanCustomPattern.IsEnable)
                objEditState.CopyCustomPattern.Compare(objAddUserInfo.AuthUserSetting.CopyCustomPattern.CustomPattern, objUserInfo.AuthUserSetting.CopyCustomPattern.CustomPattern)
                objEditState.ScanCustomPattern.Compare(objAddUserInfo.AuthUserSetting.ScanCustomPattern.CustomPattern, objUserInfo.AuthUserSetting.ScanCustomPattern.CustomPattern)
                objEditState.CopyEnabledCheck2.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2, objUserInfo.AuthUserSetting.FunctionLimit.EnableCopy2)
                objEditState.ScanEnabledCheck2.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnableScan2, objUserInfo.AuthUserSetting.FunctionLimit.EnableScan2)
                objEditState.FaxEnabledCheck2.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2, objUserInfo.AuthUserSetting.FunctionLimit.EnableFaxSend2)
                objEditState.PrintEnabledCheck2.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2, objUserInfo.AuthUserSetting.FunctionLimit.EnablePrint2)
                objEditState.PrintSendEnabledCheck2.Compare(objAddUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2, objUserInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)
                objEditState.SynchronizedTrackEnable.Compare(objAddUserInfo.AuthUserSetting.IsSynchronizedTrack, objUserInfo.AuthUserSetting.IsSynchronizedTrack)
                ' add>

                ' 管理者の種別が選択レコード間で異なる場合、対応する詳細設定を無効にする
                If objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll _
                    OrElse objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll Then
                    ' Branch order gives AdminAll precedence over AdminIndividual and
                    ' AdminIndividual over NoAdmin, checking either the current user or the
                    ' aggregate. Example: if the first user is AdminIndividual and the second
                    ' AdminAll, this pair clears network and authentication. The first-pass
                    ' recheck then clears security and authentication, so all three end False and
                    ' the intermediate default is used.
                    bIsNetwork = False
                    bIsAuthentication = False
                ElseIf objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual _
                    OrElse objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual Then
                    bIsSecurity = False
                    bIsAuthentication = False
                ElseIf objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin _
                    OrElse objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
                    bIsSecurity = False
                    bIsNetwork = False
                End If

                ' チェック比較が 初回ならば 比較対象を比較先にする
                If i = 1 Then
                    ' On the first pass the first selected user is checked too, against the
                    ' aggregate, which is its own copy; this lets its admin type count as well.
                    intObjectIndex = SelectedObjectIndex(0)
                    objUserInfo = GetObject
                    If objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll _
                        OrElse objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminAll Then
                        bIsNetwork = False
                        bIsAuthentication = False
                    ElseIf objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual _
                        OrElse objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_AdminIndividual Then
                        bIsSecurity = False
                        bIsAuthentication = False
                    ElseIf objUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin _
                        OrElse objAddUserInfo.AuthUserSetting.EmpowermentAuthority.AdminEx.IsAdminType_NoAdmin Then
                        bIsSecurity = False
                        bIsNetwork = False
                    End If
                End If

            Next i

            ' If every check hits the same branch, one flag survives; if the selection hits any
            ' two different branches, all three are cleared; a user of none of the three types
            ' clears nothing.
            If Not (bIsAuthentication Or bIsNetwork Or bIsSecurity) Then
                bIsAdminType_AdminIntermediateDefault = True
            End If
            objEditState.EmpowermentAuthorityAdminType_IntermediateDefault = bIsAdminType_AdminIntermediateDefault

            'add 20141127
            objAddUserInfo.AuthUserSetting.IconID = iconID
            Return objAddUserInfo
        End Function

#End Region

        'add 20150625
#Region "オリジナルコレクションの取得"
        ''' <summary>
        ''' The original collection is the one under DeviceDataB02VLAN; its entries line up by index
        ''' with the working collection under DeviceDataVLAN, and every Add, None or Change decision
        ''' compares against it.
        ''' </summary>
        Private Function GetOriginalCollection() As CUserInfoCollection
            Return m_DeviceInfo.DeviceDataB02VLAN.Authentication.UserCollection
        End Function

#End Region

#Region "オリジナルのオブジェクトの取得"
        ''' <summary>
        ''' Returns Nothing for indexes past the end of the original collection, which callers treat
        ''' as a user added in this session; with 10 originals, index 10 gives Nothing.
        ''' </summary>
        Private Function GetOriginalInfo(ByVal intIndex As Integer) As CUserInfo
            If intIndex > GetOriginalCollection().Count - 1 Then
                Return Nothing
            End If
            Return GetOriginalCollection.Item(intIndex)
        End Function
#End Region
        'add 20150625 end

#Region "単一のレコードに対する編集"
        ''' <summary>
        ''' Opens FEditVLAN for the one selected user. The dialog edits a copy, and its original is
        ''' a default user when the row is an error row or was added in this session; otherwise it
        ''' is a copy of the original at the same index. On OK the result replaces the user in the
        ''' collection with a fresh flag, and the whole collection is revalidated.
        ''' </summary>
        Private Sub SingleEdit()
            Dim editUserDlg As FEditVLAN = New FEditVLAN(m_ParameterInfo, m_DeviceInfo, True)
            ' intObjectIndex must stay on this user until the GetObject setter writes the dialog's
            ' result back.
            intObjectIndex = SelectedObjectIndex(0)

            ' <add 20151002 input limit
            editUserDlg.TrackInfoCollection = m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection.Copy
            editUserDlg.ListIndex = intObjectIndex
            editUserDlg.EditUserInfo = GetObject.Copy
            Dim objOriginal As CUserInfo
            If GetObject.IsError = True Then 'errの場合は空を出す 表で見た表示にしないと判定が出来ない 20150624
                objOriginal = New CUserInfo
                objOriginal.SetDefault()
            ElseIf GetObject.EditFlag = EEditFlag.Add Then
                objOriginal = New CUserInfo
                objOriginal.SetDefault()
            Else
                objOriginal = GetOriginalInfo(intObjectIndex).Copy ' 対象データ(追加の場合は空データ）
            End If

            editUserDlg.OriginalUserInfo = objOriginal
            ' add>

            ' < add 20160708
            editUserDlg.UserBoxCount = CUser.GetUserBoxCount(objOriginal.AuthUserSetting.UserName, _
                                                             objOriginal.AuthUserSetting.ServerName, _
                                                             m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, _
                                                             m_ParameterInfo.IsAuthTypeServerVLAN(m_DeviceInfo, False))
            ' add>

            If editUserDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Applies the same three-way flag rule as SetList, except that validation runs
                ' afterwards through AllValidator instead of per user.
                If intObjectIndex + 1 > GetOriginalCollection.Count Then    'add 20150621
                    'もし選択されたObjectのindexが、オリジナルのカウントを超えていれば（追加の場合）追加を立てる 
                    editUserDlg.EditUserInfo.EditFlag = EEditFlag.Add
                ElseIf editUserDlg.EditUserInfo.Equals(GetOriginalInfo(intObjectIndex)) Then
                    editUserDlg.EditUserInfo.EditFlag = EEditFlag.None
                Else
                    editUserDlg.EditUserInfo.EditFlag = EEditFlag.Change
                End If
                ' The setter stores the dialog's user object at intObjectIndex, replacing the
                ' previous entry in the working collection.
                GetObject = editUserDlg.EditUserInfo

                '  upd 20180220　バリデーターでのエラー項目の抽出を行う 
                Call CUser.AllValidator(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, False, m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection, m_DeviceInfo.DeviceDataB02VLAN.Authentication.UserCollection, m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, m_DeviceInfo.IsMonoMachine)

                ' AllValidator has just checked every user against the working and original
                ' collections, not only the edited one; counts and rows are refreshed after it so
                ' they show its result.
                GetDataCount()
                UpDateListView()
            End If
            ' Buttons, focus and tree are refreshed even when the dialog was cancelled.
            SetButtonsEnabled()
            editUserDlg.Dispose()
            editUserDlg = Nothing

            lstUser.Focus()

            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End Sub
#End Region


#Region "ユーザーデータ数(取得データ量の取得と表示のリアルタイム更新)"
        ''' <summary>
        ''' Asks CUser.DataCount for the total, entered and empty slot counts of the VLAN
        ''' authentication data. It keeps the entered and empty counts in fields, updates the label
        ''' and returns the entered count; the from-index that DataCount also fills is not used
        ''' here.
        ''' </summary>
        Private Function GetDataCount() As Integer
            Dim intFromIndex As Integer
            Dim intTotalCount As Integer
            Call CUser.DataCount(m_DeviceInfo.DeviceDataVLAN.Authentication, intTotalCount, myEntryCount, myEmptyCount, intFromIndex)
            DispEntryCount(myEntryCount, intTotalCount)

            Return myEntryCount

        End Function

        ''' <summary>
        ''' The label reads count, separator, maximum, unit: 3 entered of 100 gives "3 / 100"
        ''' followed by the unit suffix captured in myInit.
        ''' </summary>
        Private Sub DispEntryCount(ByVal intEntryCount As Integer, ByVal intMaxCount As Integer)
            lblUserItemCount.Text = intEntryCount.ToString + mySpltUnit + intMaxCount.ToString + myItemUnit
        End Sub

#End Region

        '------------------------------------------------------------------------------------------
        '   メソッド名  : UpdataBoxStatus4DeleteUser
        '              : 
        '   機能概略    : ユーザーを削除する場合、BOXの扱い状況を促し、選択により処理を実施
        '   戻り値      : Boolean => True:更新する、false=なにもなし
        '   備考        : 
        '------------------------------------------------------------------------------------------
        Private Function UpdataBoxStatus4DeleteUser(ByVal objUser As CUserInfo, ByVal BoxOption As String) As Boolean
            ' Applies the delete option to every private box in the working box list whose creator
            ' name is the deleted user's name. "Delete" flags the box Delete; "Public" flags it
            ' Change, makes it public and clears its owner name; any other option string changes
            ' nothing. It returns True if at least one box was touched.
            Dim myRet As Boolean = False
            '「１」
            For idxbox As Integer = 0 To m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Count - 1
                ' Names are matched with String.Equals, which is exact and case-sensitive.
                If (m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).ComInf.BoxAttribute.Attribute <> "Group") AndAlso _
                    (m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).CreateInf.UserName.Equals(objUser.AuthUserSetting.UserName)) AndAlso _
                    (m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).ComInf.BoxAttribute.Attribute = "Private") Then

                    If BoxOption = "Delete" Then
                        '「２」'Delete
                        m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).EditFlag = EEditFlag.Delete
                        myRet = True 'Box更新あり
                    ElseIf BoxOption = "Public" Then
                        '「３」'Publicにする
                        m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).EditFlag = EEditFlag.Change
                        m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).ComInf.BoxAttribute.Attribute = "Public" 'Change attribute to Public box
                        m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(idxbox).CreateInf.UserName = "" 'Update Owner name to null
                        myRet = True 'Box更新あり
                    End If
                End If
            Next

            Return myRet
        End Function

#Region "クリックボタンイベント（削除）"

        ''' <summary>
        ''' Deletes the selected users in two backward passes: the first decides how their boxes are
        ''' handled and asks for confirmation, and the second removes users added in this session
        ''' and flags existing ones Delete. Going from the last selected row down means a removed
        ''' row never shifts the selected positions still to be visited. Because rows follow
        ''' collection order, removing a higher collection index leaves lower Tags valid.
        ''' </summary>
        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btnDelete_Acs.Click
            Dim i As Integer
            Dim objUserInfo As CUserInfo

            ' Users held back for owning too many boxes, keyed by AuthNo so each number is
            ' reported once.
            Dim selAddressHash As Hashtable = New Hashtable
            Dim bool360UserBoxDeleteFLG As Boolean = False
            Dim bool360UserressDeleteFLG As Boolean = False
            Dim myTrackBoxOption As String = String.Empty

            'チェク前処理
            For i = lstUser.SelectedItems.Count - 1 To 0 Step -1
                objUserInfo = SelectedObject(i)

                'BOX存在するか
                If CountOwnerBox(objUserInfo.AuthUserSetting.UserName) > 0 Then
                    bool360UserBoxDeleteFLG = True
                    ' One box owner in the selection is enough to switch to the box-handling
                    ' dialog.
                    Exit For
                End If
            Next

            ' With boxes, OK picks Delete or Public for them and Cancel aborts the whole delete.
            ' Without boxes, a plain yes/no confirmation is shown and anything but Yes aborts.
            If bool360UserBoxDeleteFLG Then
                Dim dlgboxdelete As FDialogBoxDelete = New FDialogBoxDelete(Me.m_ParameterInfo, "")
                dlgboxdelete.HelpKeyWord = "/data/PSDA_1deviceAuthSetting.html#user"
                dlgboxdelete.ParentType = "user"
                If dlgboxdelete.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If dlgboxdelete.BOXDeleteOption = True Then
                        myTrackBoxOption = ("Delete")
                        '付属のBOXとアドレス帳のユーザBOX許可ON等になったら警告を表示 
                        m_ParameterInfo.UserTrackBoxDeleteON = True
                    Else
                        myTrackBoxOption = ("Public")
                    End If
                Else
                    Return
                End If
            Else
                If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> Windows.Forms.DialogResult.Yes Then
                    Return
                End If
            End If

            '実際の削除
            For i = lstUser.SelectedItems.Count - 1 To 0 Step -1
                objUserInfo = SelectedObject(i)

                ' A user with a non-empty AuthNo other than "0" that owns more than 150 boxes is
                ' left undeleted and listed for the warning; a user with no AuthNo or AuthNo "0"
                ' is deleted whatever its box count.
                If Not objUserInfo.AuthUserSetting.AuthNo Is Nothing AndAlso objUserInfo.AuthUserSetting.AuthNo.Length > 0 AndAlso Not objUserInfo.AuthUserSetting.AuthNo.Equals("0") Then
                    '20190107　USER無し（番号未記入）（番号0）のものがある場合　正常実行へ
                    If CountOwnerBox(objUserInfo.AuthUserSetting.UserName) > 150 Then
                        selAddressHash.Item(objUserInfo.AuthUserSetting.AuthNo) = objUserInfo.AuthUserSetting.UserName
                        Continue For
                    End If
                End If

                ' No original at this collection index means the user was added in this session
                ' and has no counterpart in the original collection.
                Dim objUserOriginalInfo As CUserInfo = GetOriginalInfo(SelectedObjectIndex(i))
                Dim strAuthNoTmp As String = objUserInfo.AuthUserSetting.AuthNo
                '追加されたデータを削除する場合、もともと存在するデータではない
                If objUserOriginalInfo Is Nothing Then

                    ' Removed from the collection and the list together; the row is deselected
                    ' first, and since lower selected positions come before it, SelectedIndices(i)
                    ' still holds for the positions still to visit.
                    m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Remove(objUserInfo)
                    Dim intListIndex As Integer = lstUser.SelectedIndices(i)
                    lstUser.Items(intListIndex).Selected = False
                    lstUser.Items(intListIndex).Remove()
                Else
                    ' Existing users stay in the collection and the list, flagged Delete; without
                    ' the box dialog the box handling defaults to "Public".
                    objUserInfo.EditFlag = EEditFlag.Delete
                    objUserInfo.AuthUserSetting.AuthNo = strAuthNoTmp
                    If myTrackBoxOption = String.Empty Then
                        myTrackBoxOption = "Public"
                    End If
                    ' BoxOperation records the option on the user, and the user's boxes in the box
                    ' list are updated to match; Or, unlike OrElse, still calls
                    ' UpdataBoxStatus4DeleteUser once the flag is already True.
                    objUserInfo.AuthUserSetting.BoxOperation = myTrackBoxOption 'add 20151016

                    'BOXの扱い状況を設定   'add 20170308
                    bool360UserressDeleteFLG = bool360UserressDeleteFLG Or UpdataBoxStatus4DeleteUser(objUserInfo, myTrackBoxOption)

                End If
            Next i

            'ユーザーレコードにボックス存在警告の表示
            If selAddressHash.Count > 0 Then
                Dim message As String = ""
                ' Several held-back users get one line each plus a closing message; a single one
                ' gets a message naming it. In both cases 151 is passed as a format argument.
                If selAddressHash.Count > 1 Then
                    For Each obj As String In selAddressHash.Values
                        message += String.Format(CResource.GetResource("Message_Error_Users", "", ""), Convert.ToString(obj)) + Environment.NewLine
                    Next
                    myMessageBox.ShowErrorMsgJapanese(message + String.Format(CResource.GetResource("Message_Error_TooMachUserslist", "", ""), 151), "")
                Else
                    For Each obj As Object In selAddressHash.Values
                        message = Convert.ToString(CStr(obj))
                    Next
                    myMessageBox.ShowErrorMsgJapanese(String.Format(CResource.GetResource("Message_Error_TooMachUserBox", "", ""), message, 151), "")
                End If
            End If

            'Tag値を整理する
            If m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count > 0 Then
                ' Tags are renumbered 0 to n-1 because removing added users shifted later
                ' collection indexes; this needs exactly one row per collection entry, which holds
                ' because both lost the same users. The Tags become strings here and are read back
                ' through Convert.ToInt32.
                For i = 0 To m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count - 1
                    lstUser.Items(i).Tag = i.ToString
                Next
            End If

            ' Revalidates all remaining users against the working and original collections after
            ' the deletions, before counts and rows are refreshed.
            Call CUser.AllValidator(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, _
                                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                    m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, _
                                    False, _
                                    m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection, _
                                    m_DeviceInfo.DeviceDataB02VLAN.Authentication.UserCollection, _
                                    m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, m_DeviceInfo.IsMonoMachine)

            GetDataCount()

            UpDateListView()
            SetButtonsEnabled()

            lstUser.Focus()

            ' Unlike the other tree refreshes in this class, this one passes True as its last
            ' argument.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, True)

        End Sub

#End Region

#Region "選択されている行に対応する情報への参照"
        ''' <summary>
        ''' Gives read and write access to the working-collection user at intObjectIndex. That field
        ''' is a shared cursor which SelectedObject, DispListViewItem, isSelectedErrorData,
        ''' SearchPasteItemByList and GetCountType all overwrite. Code must therefore set it just
        ''' before using this property and not rely on it across calls to those methods.
        ''' </summary>
        Private Property GetObject() As CUserInfo
            Get

                Return m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intObjectIndex)
            End Get

            Set(ByVal Value As CUserInfo)
                ' Replaces the collection entry at intObjectIndex with the object given.
                m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intObjectIndex) = Value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Turns a row's Tag into a collection index; Convert.ToInt32 accepts both the Integer Tags
        ''' set by DispListView and the String Tags set by the delete renumbering.
        ''' </summary>
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            Return Convert.ToInt32(intListViewItem.Tag)  '四則演算が行われても問題ないように(0330)
        End Function

#Region "選択されている行に対応する情報への参照"
        ''' <summary>
        ''' Returns the user of the nth selected row, or Nothing when the list or the selection is
        ''' empty; it leaves intObjectIndex pointing at that user.
        ''' </summary>
        Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CUserInfo
            intObjectIndex = SelectedObjectIndex(intSelectedIndex)
            If intObjectIndex < 0 Then
                Return Nothing
            End If

            Return GetObject

        End Function

        ''' <summary>
        ''' intSelectedIndex is a position within the selection, not a list row: with rows 2 and 5
        ''' selected, position 1 gives row 5's Tag. A result of -1 signals an empty list or
        ''' selection.
        ''' </summary>
        Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
            If lstUser.Items.Count = 0 Then
                Return -1
            End If
            If lstUser.SelectedItems.Count = 0 Then
                Return -1
            End If
            Return GetObjectIndex(lstUser.SelectedItems.Item(intSelectedIndex))
        End Function

#End Region

#Region "ボタンの使用可・不可設定"

        ''' <summary>
        ''' Recomputes which edit, delete, add, copy, paste and column-setting commands are enabled.
        ''' Add needs IsAuthTypeDevice(True) and a free slot whatever is selected. Edit and delete
        ''' need existing, non-deleted users, and with two or more rows selected, edit also needs
        ''' every selected user to be an entry. Paste needs the same authentication check, a
        ''' non-empty user clipboard and a free slot; copy is turned off whenever a selected row
        ''' carries an error flag.
        ''' </summary>
        Public Sub SetButtonsEnabled()
            Dim objDataEmptyStatus As CParameterInfo.DataEmptyStatus
            Dim objDataExistStatus As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
            Dim bolAllEdited As Boolean = False
            Dim bolDeleted As Boolean = False
            Dim intSelectedCount As Integer

            ' GetEmptyUnder turns myEmptyCount into Normal or LimitOver, so the result is only as
            ' current as the last GetDataCount call.
            objDataEmptyStatus = GetEmptyUnder()
            intSelectedCount = lstUser.SelectedItems.Count

            Select Case intSelectedCount

                Case 0
                    '未選択なら
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    ' IsDataFull is True while empty slots remain, so Add is enabled only when
                    ' IsAuthTypeDevice(True) holds and there is room for another user.
                    SetEnabledAddButton(IsAuthTypeDevice(True) And IsDataFull()) 'Mod 2017/05/20 AddReferの時の後ろコマンド使用不可
                    SetEnabledCopyButton(False)

                Case 1
                    '1件だけ選択なら、追加可能なデータが１件未満であっても
                    '存在するデータを一件でも選択していれば そのデータの編集は行えるはず
                    GetSelectedRowStatus(objDataExistStatus, bolAllEdited, bolDeleted)
                    Dim obj As CUserInfo = SelectedObject(0)
                    ' A single selected row enables edit, delete and copy only if its user exists
                    ' and is not deleted; a row whose user does not exist disables all three.
                    If SelectedObject(0) IsNot Nothing AndAlso obj.IsExist() Then
                        SetEnabledEditButton(Not bolDeleted)
                        SetEnabledDeleteButton(Not bolDeleted)
                        SetEnabledAddButton(IsAuthTypeDevice(True) And IsDataFull())
                        SetEnabledCopyButton(Not bolDeleted)
                    Else
                        SetEnabledEditButton(False)
                        SetEnabledDeleteButton(False)
                        SetEnabledAddButton(IsAuthTypeDevice(True) And IsDataFull())
                        SetEnabledCopyButton(False)
                    End If

                Case Else
                    '複数選択 item count >= 2  の場合
                    GetSelectedRowStatus(objDataExistStatus, bolAllEdited, bolDeleted)

                    ' Multi-edit requires every selected user to be an entry and none to be
                    ' deleted; delete and copy only require that none is deleted.
                    SetEnabledEditButton(bolAllEdited And Not bolDeleted)
                    SetEnabledDeleteButton(Not bolDeleted)
                    SetEnabledAddButton(IsAuthTypeDevice(True) And IsDataFull()) 'Mod 2017/05/20
                    SetEnabledCopyButton(Not bolDeleted)
            End Select

            SetEnabledPasteButton(IsAuthTypeDevice(True) And IsExistCopyData(objDataEmptyStatus)) 'upd 20170209 removed( - Ext )
            SetEnabledSetDispItemButton(True)
            ' Runs last, so an error row overrides any copy enablement set above.
            If (isSelectedErrorData()) Then
                SetEnabledCopyButton(False)
            End If
        End Sub

#Region "未入力行が存在しているかを取得する - Count"
        ''' <summary>
        ''' Maps the free-slot state: no empty slots gives LimitOver, and any free slot gives
        ''' Normal.
        ''' </summary>
        Private Function GetEmptyUnder() As CParameterInfo.DataEmptyStatus
            If Not IsDataFull() Then
                Return CParameterInfo.DataEmptyStatus.LimitOver
            End If

            Return CParameterInfo.DataEmptyStatus.Normal

        End Function
#End Region

        ''' <summary>
        ''' Walks the selection and returns True at the first user flagged ErrorAdd or ErrorReplace;
        ''' as a side effect it moves intObjectIndex.
        ''' </summary>
        Private Function isSelectedErrorData() As Boolean
            For Each objListViewItem As ListViewItem In lstUser.SelectedItems
                intObjectIndex = GetObjectIndex(objListViewItem)
                Select Case GetObject.EditFlag
                    Case EEditFlag.ErrorAdd
                        Return True
                    Case EEditFlag.ErrorReplace
                        Return True
                End Select
            Next
            Return False
        End Function

#Region "複写データが存在するか"
        ''' <summary>
        ''' Paste check: the main view's user clipboard must be non-empty and the slot state must be
        ''' Normal.
        ''' </summary>
        Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
            If m_ParameterInfo.FDeviceView.ClipBoardCountUser() = 0 Then
                Return False
            End If
            If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
                Return False
            End If
            Return True
        End Function
#End Region

#Region "登録可能行が存在するか"
        ''' <summary>
        ''' True only for the Normal slot state; any other state gives False.
        ''' </summary>
        Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
            If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
                Return False
            End If

            Return True
        End Function
#End Region

#Region "既存のデータが存在するか"
        ''' <summary>
        ''' True only when the exist status is NoEntryData; any other status gives False.
        ''' </summary>
        Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
            If objDataExist <> CParameterInfo.DataExistStatus.NoEntryData Then
                Return False
            End If

            Return True
        End Function
#End Region

#Region "データがFullか"
        ''' <summary>
        ''' Returns True while myEmptyCount is non-zero, that is while at least one free slot
        ''' remains, and False when the count is zero.
        ''' </summary>
        Private Function IsDataFull() As Boolean
            If Me.myEmptyCount = 0 Then
                Return False
            End If
            Return True
        End Function

#End Region

#Region "選択された行のデータ情報の取得"
        ''' <summary>
        ''' Summarises the selection for SetButtonsEnabled. The exist status is set when any
        ''' selected user IsExist, bolAllEdited when every selected user IsEntry, and bolDeleted
        ''' when any is deleted. If a selected row yields Nothing, the outputs become NoEntryData,
        ''' False and False and counting stops. Example: three selected, two entries, one deleted
        ''' gives bolAllEdited False and bolDeleted True.
        ''' </summary>
        Private Sub GetSelectedRowStatus(ByRef objDataExistStatus As CParameterInfo.DataExistStatus, _
                                         ByRef bolAllEdited As Boolean, _
                                         ByRef bolDeleted As Boolean)
            Dim i As Integer
            Dim intEntryCount As Integer = 0
            Dim intExistCount As Integer = 0
            Dim intDeletedCount As Integer = 0

            With Me.lstUser

                For i = 0 To .SelectedItems.Count - 1
                    If SelectedObject(i) Is Nothing Then
                        objDataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
                        bolAllEdited = False
                        bolDeleted = False
                        Exit Sub
                    End If
                    Dim objUserInfo As CUserInfo = SelectedObject(i)
                    If objUserInfo.IsEntry Then
                        intEntryCount += 1
                    End If
                    If objUserInfo.IsExist Then
                        intExistCount += 1
                    End If
                    If objUserInfo.IsDeleted Then
                        intDeletedCount += 1
                    End If
                Next i
            End With

            If intExistCount = 0 Then
                objDataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
            Else
                objDataExistStatus = CParameterInfo.DataExistStatus.ExistEntryData
            End If

            If intEntryCount = lstUser.SelectedItems.Count Then
                bolAllEdited = True
            Else
                bolAllEdited = False
            End If

            If intDeletedCount > 0 Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        End Sub

#End Region

#Region "各ボタンの使用可・不可設定"
        ''' <summary>
        ''' Each SetEnabled helper switches the toolbar button, the context-menu item and the main
        ''' view's menu item together, so the three ways into a command agree.
        ''' </summary>
        Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
            btnEdit_AcsD.Enabled = blnEnabled
            ctmEdit.Enabled = blnEnabled
            m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
        End Sub

        Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
            btnDelete_Acs.Enabled = blnEnabled
            ctmRemove.Enabled = blnEnabled
            m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled    '追加(20140130)
        End Sub

        Private Sub SetEnabledAddButton(ByVal blnEnabled As Boolean)
            btnAdd_AcsD.Enabled = blnEnabled
            ctmAppend.Enabled = blnEnabled
            m_ParameterInfo.FDeviceView.mnuEditAdd.Enabled = blnEnabled
        End Sub

        Private Sub SetEnabledSetDispItemButton(ByVal blnEnabled As Boolean)
            btnListColumnSetting_AcsD.Enabled = blnEnabled
            ctmListColumnSetting.Enabled = blnEnabled
            m_ParameterInfo.FDeviceView.mnuListColumnSetting.Enabled = blnEnabled
        End Sub

        ''' <summary>
        ''' Copy and paste have only the context-menu item and the main view's menu item here, with
        ''' no toolbar button.
        ''' </summary>
        Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
            ctmCopy.Enabled = bEnabled
            m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
        End Sub

        Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
            ctmPaste.Enabled = bEnabled
            m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
        End Sub
#End Region

#End Region

#Region "行が選択されたときのイベント（キー)"
        ''' <summary>
        ''' The selection can change from the keyboard, so the buttons are refreshed on key release.
        ''' </summary>
        Private Sub lstUser_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            SetButtonsEnabled()
        End Sub

#End Region

#Region "行が選択されたときのイベント(マウス)"
        ''' <summary>
        ''' The same refresh runs after a mouse release, which covers clicks and drag selections.
        ''' </summary>
        Private Sub lstUser_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
            SetButtonsEnabled()
        End Sub

#End Region

#Region "クリックしたときのイベント"
        ''' <summary>
        ''' Goes through the Edit button so the same dispatch by selection size runs;
        ''' Button.PerformClick does nothing while that button is disabled.
        ''' </summary>
        Private Sub lstUser_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
            btnEdit_AcsD.PerformClick()
        End Sub

#End Region


#Region "カウントクリア(処理とダイアログの作成<このFormに入れない方がいいかも)"
        ''' <summary>
        ''' Runs the counter-clear flow. It refuses an empty user collection and targets the
        ''' selected users, or all users when nothing is selected. It counts how many targets have
        ''' each print limit on for the dialog, and on OK applies the clear setting to each target
        ''' and redraws its row.
        ''' </summary>
        Public Sub ClearCounterProcess()
            If m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count = 0 Then
                myMessageBox.ShowErrorMsg("Error_NoData", "")
                Exit Sub
            End If
            myResultCounterLimitSetting.SelectedItemCount = lstUser.SelectedItems.Count
            If myResultCounterLimitSetting.SelectedItemCount > 0 Then
                myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
            Else
                myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
            End If

            ' These initial reads are overwritten by GetCountType, which resets the three limit
            ' counts and sets the data count for either target type.
            Dim totalLimitCount As Integer = myResultCounterLimitSetting.TotalSettingItemCount
            Dim colorLimitCount As Integer = myResultCounterLimitSetting.ColorSettingItemCount
            Dim bwLimitCount As Integer = myResultCounterLimitSetting.BwSettingItemCount
            Dim listCount As Integer = myResultCounterLimitSetting.DataCount

            GetCountType(myResultCounterLimitSetting.Target, totalLimitCount, colorLimitCount, bwLimitCount, listCount)

            myResultCounterLimitSetting.TotalSettingItemCount = totalLimitCount
            myResultCounterLimitSetting.ColorSettingItemCount = colorLimitCount
            myResultCounterLimitSetting.BwSettingItemCount = bwLimitCount
            myResultCounterLimitSetting.DataCount = listCount

            Dim objCounterClear As FCounterClear = New FCounterClear(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

            ' <add 20151008 input limit
            If objCounterClear.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim x As Integer
                Select Case myResultCounterLimitSetting.Target
                    Case CResultCounterLimitSetting.TargetType.SelectedItem
                        For x = 0 To lstUser.SelectedItems.Count - 1
                            myResultCounterLimitSetting.UpdateCounterClearSettingUser(SelectedObject(x))
                            ' upd 20160517
                            DispListViewItem(lstUser.SelectedItems(x))
                        Next
                    ' x serves as both the collection index and the list row, which depends on
                    ' rows being in collection order.
                    Case CResultCounterLimitSetting.TargetType.AllItem
                        For x = 0 To lstUser.Items.Count - 1
                            intObjectIndex = x
                            myResultCounterLimitSetting.UpdateCounterClearSettingUser(GetObject)
                            ' upd 20160517
                            DispListViewItem(lstUser.Items(x))
                        Next
                End Select
            End If
            ' Buttons, focus and tree are refreshed even when the dialog is cancelled.
            SetButtonsEnabled()
            objCounterClear.Dispose()
            objCounterClear = Nothing

            lstUser.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

        End Sub
#End Region

#Region "リミット"
        ''' <summary>
        ''' Follows the same flow as ClearCounterProcess, but the dialog sets print limits and each
        ''' target is updated together with the UserAndTrack setting.
        ''' </summary>
        Public Sub CounterLimitSettingProcess()
            If m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count = 0 Then
                myMessageBox.ShowErrorMsg("Error_NoData", "")
                Exit Sub
            End If

            myResultCounterLimitSetting.SelectedItemCount = lstUser.SelectedItems.Count
            If myResultCounterLimitSetting.SelectedItemCount > 0 Then
                myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
            Else
                myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
            End If

            Dim totalLimitCount As Integer = myResultCounterLimitSetting.TotalSettingItemCount
            Dim colorLimitCount As Integer = myResultCounterLimitSetting.ColorSettingItemCount
            Dim bwLimitCount As Integer = myResultCounterLimitSetting.BwSettingItemCount
            Dim listCount As Integer = myResultCounterLimitSetting.DataCount

            GetCountType(myResultCounterLimitSetting.Target, totalLimitCount, colorLimitCount, bwLimitCount, listCount)

            myResultCounterLimitSetting.TotalSettingItemCount = totalLimitCount
            myResultCounterLimitSetting.ColorSettingItemCount = colorLimitCount
            myResultCounterLimitSetting.BwSettingItemCount = bwLimitCount
            myResultCounterLimitSetting.DataCount = listCount

            Dim objCounterLimit As FCounterLimit = New FCounterLimit(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

            If objCounterLimit.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim x As Integer
                Select Case myResultCounterLimitSetting.Target
                    Case CResultCounterLimitSetting.TargetType.SelectedItem
                        For x = 0 To lstUser.SelectedItems.Count - 1
                            ' SelectedObject(x) moves intObjectIndex to the user, and
                            ' DispListViewItem then moves it again to the same user through the
                            ' row's Tag.
                            myResultCounterLimitSetting.UpdateLimitSettingUser(SelectedObject(x), m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.UserAndTrack)
                            DispListViewItem(lstUser.SelectedItems(x))
                        Next
                    Case CResultCounterLimitSetting.TargetType.AllItem
                        For x = 0 To lstUser.Items.Count - 1
                            intObjectIndex = x
                            myResultCounterLimitSetting.UpdateLimitSettingUser(GetObject, m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.UserAndTrack)
                            DispListViewItem(lstUser.Items(x))
                        Next
                End Select
            End If
            SetButtonsEnabled()
            objCounterLimit.Dispose()
            objCounterLimit = Nothing

            lstUser.Focus()

            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

        End Sub
#End Region

#Region "カウントクリアとリミット設定時のプロパティの設定"
        ''' <summary>
        ''' Counts how many target users have the total, color and black-and-white limits on, and
        ''' how many targets there are. Example: three selected users, two with the total limit on
        ''' and one with the color limit on, give 2, 1, 0 and 3. A target type other than the two
        ''' handled leaves the data count as it was passed in.
        ''' </summary>
        Private Sub GetCountType(ByVal objTargetType As CResultCounterLimitSetting.TargetType, _
                                 ByRef intTotalLimitOnCount As Integer, _
                                 ByRef intColorLimitOnCount As Integer, _
                                 ByRef intBwLimitOnCount As Integer, _
                                 ByRef intDataCount As Integer)
            intTotalLimitOnCount = 0
            intColorLimitOnCount = 0
            intBwLimitOnCount = 0

            Select Case objTargetType
                Case CResultCounterLimitSetting.TargetType.SelectedItem
                    intDataCount = lstUser.SelectedItems.Count
                    Dim i As Integer
                    For i = 0 To lstUser.SelectedItems.Count - 1
                        Dim objAuthUserSetting As CAuthUserSetting
                        objAuthUserSetting = SelectedObject(i).AuthUserSetting
                        If objAuthUserSetting.TotalPrint.IsLimitOn Then intTotalLimitOnCount += 1
                        If objAuthUserSetting.ColorPrint.IsLimitOn Then intColorLimitOnCount += 1
                        If objAuthUserSetting.BwPrint.IsLimitOn Then intBwLimitOnCount += 1
                    Next

                Case CResultCounterLimitSetting.TargetType.AllItem
                    intDataCount = lstUser.Items.Count
                    Dim i As Integer
                    For i = 0 To lstUser.Items.Count - 1
                        intObjectIndex = i
                        If GetObject.AuthUserSetting.TotalPrint.IsLimitOn Then intTotalLimitOnCount += 1
                        If GetObject.AuthUserSetting.ColorPrint.IsLimitOn Then intColorLimitOnCount += 1
                        If GetObject.AuthUserSetting.BwPrint.IsLimitOn Then intBwLimitOnCount += 1
                    Next

            End Select
        End Sub
#End Region

        ''' <summary>
        ''' Context-menu items forward to the matching toolbar button's PerformClick, so they share
        ''' its handler and do nothing while that button is disabled.
        ''' </summary>
        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
            btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
            btnDelete_Acs.PerformClick()
        End Sub

        Private Sub ctmListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmListColumnSetting.Click
            btnListColumnSetting_AcsD.PerformClick()
        End Sub

        Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmAppend.Click
            btnAdd_AcsD.PerformClick()
        End Sub

        ''' <summary>
        ''' Pastes users from the main view's clipboard. Each pasted user fills the first
        ''' non-existing user at or after the first selected row, or goes to the end when nothing is
        ''' selected; a filled slot keeps its AuthNo and is flagged Change. With no such slot, the
        ''' user is appended with AuthNo set to the new collection count and flagged Add, until the
        ''' entry count reaches the total. Every pasted user is validated and marked ErrorAdd on
        ''' failure, then the list is rebuilt and the old selection restored.
        ''' </summary>
        Public Sub PasteProcess()
            Dim copyUser As CUserInfoCollection = CUser.GetPasteEnableDataVLAN(m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo, m_ParameterInfo.FDeviceView.ClipBoardPasteUser, m_DeviceInfo, m_DeviceManagementInfo) 'add 20170329
            ' GetPasteEnableDataVLAN may drop clipboard users; if fewer remain, the operator
            ' decides whether to paste the rest or stop.
            If copyUser.Count <> m_ParameterInfo.FDeviceView.ClipBoardCountUser Then
                If myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

            If copyUser.Count = 0 Then Exit Sub

            Dim intFirstSelectedListIndex As Integer
            ' Start of the slot search: the first selected row, or one past the last row, which
            ' makes the search return -1 so that pasting appends.
            If lstUser.SelectedItems.Count = 0 Then
                intFirstSelectedListIndex = lstUser.Items.Count
            Else
                intFirstSelectedListIndex = lstUser.SelectedIndices(0)
            End If
            Dim intFirstListIndex As Integer
            Dim intFirstSearchIndex As Integer
            Dim strErrorMsg As String = ""
            Dim strAuthNo As String

            Dim intPasteCount As Integer
            Dim intEditFlag As EEditFlag

            Dim intTotalCount As Integer = 0
            Dim intEntryCount As Integer = 0
            Dim intEmptyCount As Integer = 0
            Dim intFromIndex As Integer = 0
            ' Sized one larger than the selection, with slot 0 unused and rows stored from index
            ' 1: rows 3 and 7 selected give {0, 3, 7}.
            Dim intSelectedIndices() As Integer = New Integer(lstUser.SelectedItems.Count) {}
            Dim i As Integer
            If lstUser.SelectedItems.Count > 0 Then
                For i = 0 To lstUser.SelectedItems.Count - 1
                    intSelectedIndices(i + 1) = lstUser.SelectedIndices(i)
                Next i
            End If

            ' Counts are read once, and only intEntryCount is advanced per append, so the stop
            ' check against the total needs no further DataCount call.
            Call CUser.DataCount(m_DeviceInfo.DeviceDataVLAN.Authentication, intTotalCount, intEntryCount, intEmptyCount, intFromIndex)

            For intPasteCount = 0 To copyUser.Count - 1


                intFirstSearchIndex = SearchPasteItemByList(intFirstSelectedListIndex)

                If intFirstSearchIndex < 0 Then
                    ' Appending stops once entered users reach the total; the remaining clipboard
                    ' users are not pasted and no message is shown.
                    If intEntryCount >= intTotalCount Then Exit For

                    m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Add(copyUser.Item(intPasteCount).Copy)

                    intEntryCount += 1
                    intFirstListIndex = m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count - 1

                    ' An appended user's AuthNo is the collection count after the add: 7 users
                    ' before the add give "8".
                    strAuthNo = m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count.ToString
                    intEditFlag = EEditFlag.Add
                Else
                    intFirstListIndex = intFirstSearchIndex
                    strAuthNo = m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex).AuthUserSetting.AuthNo
                    intEditFlag = EEditFlag.Change
                    ' A replaced slot keeps its AuthNo, which is read before the slot is
                    ' overwritten and written back below.
                    m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex) = copyUser.Item(intPasteCount).Copy
                End If

                m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex).AuthUserSetting.AuthNo = strAuthNo
                m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex).EditFlag = intEditFlag
                ' Pasted users never carry a pending counter clear.
                m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex).IsExecuteCounterClear = False 'add 20160126
                Dim userInfo As CUserInfo = m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex)
                If Not (CUser.Validator(userInfo, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, intFirstListIndex, m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection, m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection, False, strErrorMsg, m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)) Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Item(intFirstListIndex).EditFlag = EEditFlag.ErrorAdd
                End If
                ' The next search resumes after the slot just filled; after an append the search
                ' index was -1, so the next search starts at row 0.
                intFirstSelectedListIndex = intFirstSearchIndex + 1
            Next intPasteCount
            ' DispListView selects row 0, so the selection is cleared and the saved rows are
            ' reselected; those indexes still name the same rows, since pasting only replaces rows
            ' in place or appends.
            DispListView()
            lstUser.SelectedItems.Clear()
            ' An upper bound of 0 means nothing was selected before the paste, so there is nothing
            ' to restore.
            If intSelectedIndices.GetUpperBound(0) > 0 Then
                For intPasteCount = 1 To intSelectedIndices.GetUpperBound(0)
                    lstUser.Items(intSelectedIndices(intPasteCount)).Selected = True
                Next intPasteCount
            End If
            GetDataCount()
            SetButtonsEnabled()

            lstUser.Focus()

            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End Sub

#Region "指定の位置検索をする"
        ''' <summary>
        ''' Returns the list row index of the first row at or after intFirstListIndex whose user
        ''' does not exist, or -1 when the start is past the last row or no such row follows.
        ''' Example: rows 0 to 4 with row 3 non-existing and start 1 give 3. The method moves
        ''' intObjectIndex.
        ''' </summary>
        Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
            Dim blnByFirstSelectedListIndex As Integer = -1
            Dim intIndex As Integer

            If intFirstListIndex <= lstUser.Items.Count - 1 Then
                '選択されているとき
                For intIndex = intFirstListIndex To lstUser.Items.Count - 1
                    intObjectIndex = GetObjectIndex(lstUser.Items.Item(intIndex))
                    If Not (GetObject.IsExist()) Then
                        blnByFirstSelectedListIndex = intIndex
                        Exit For
                    End If
                Next
            End If

            Return blnByFirstSelectedListIndex

        End Function

#End Region

        ''' <summary>
        ''' Copies the selected users that are entries to the main view's clipboard and skips
        ''' non-entry rows. Each copy has its track ID and track name cleared. updateForReffer is
        ''' applied, with the device's refer-licence setting, to the whole copy list after each
        ''' addition.
        ''' </summary>
        Public Sub CopyProcess()
            Dim intCopyCount As Integer
            Dim copyUser As CUserInfoCollection = New CUserInfoCollection()
            Dim objTemUserInfo As CUserInfo
            '選択されている編集可能データを追加する
            For intCopyCount = 0 To lstUser.SelectedItems.Count - 1
                objTemUserInfo = SelectedObject(intCopyCount).Copy
                If objTemUserInfo.IsEntry Then
                    objTemUserInfo.AuthUserSetting.TrackID = ""
                    objTemUserInfo.AuthUserSetting.TrackName = ""
                    copyUser.Add(objTemUserInfo)
                    ' add 20150803　Mod to Add updateForReffer methode
                    Call CUser.updateForReffer(copyUser, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting)
                    ' add 20150803
                End If
            Next

            ' Hands the collection to the main view's clipboard, then refreshes the buttons so
            ' Paste reflects the new clipboard count.
            m_ParameterInfo.FDeviceView.ClipBoardCopyUser(copyUser)

            '選択ボタンの使用可
            SetButtonsEnabled()

        End Sub

        Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmCopy.Click
            CopyProcess()
        End Sub

        Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmPaste.Click
            PasteProcess()
        End Sub

        ''' <summary>
        ''' Negates IsAuthTypeServerVLAN with the flag inverted: the default True queries it with
        ''' False, and False queries it with True. The buttons use the default, while the user-name
        ''' column uses False.
        ''' </summary>
        Private Function IsAuthTypeDevice(Optional ByVal blnIncludeDeviceAndServer As Boolean = True) As Boolean
            If blnIncludeDeviceAndServer Then
                Return Not m_ParameterInfo.IsAuthTypeServerVLAN(m_DeviceInfo, False)
            End If

            Return Not m_ParameterInfo.IsAuthTypeServerVLAN(m_DeviceInfo, True)
        End Function

        Private Sub btnICCard_Click(sender As System.Object, e As System.EventArgs) Handles btnICCard.Click

            CardIdSerialRead()

        End Sub

        ''' <summary>
        ''' Reads IC card IDs for all listed users in one session; nothing happens unless the device
        ''' uses card authentication and the reader form reports IsInstalled. It passes four
        ''' parallel lists in row order: each row's AuthNo, user name and card ID, plus an empty
        ''' card type. After OK it reads the IDs and types back from the same list objects to update
        ''' the users.
        ''' </summary>
        Public Sub CardIdSerialRead()

            If m_DeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth() = False Then
                Exit Sub
            End If
            Dim objFormICCardSerialRead As FICCardSerialRead = New FICCardSerialRead
            objFormICCardSerialRead.SetHelpProvider(m_ParameterInfo.HelpFolderPath)
            ' The form is disposed here because the dispose at the end of the method is not
            ' reached on this path.
            If objFormICCardSerialRead.IsInstalled = False Then
                objFormICCardSerialRead.Dispose()
                Exit Sub
            End If
            Dim authNoList As Specialized.StringCollection = New Specialized.StringCollection

            Dim userNameList As Specialized.StringCollection = New Specialized.StringCollection
            Dim cardIDList As Specialized.StringCollection = New Specialized.StringCollection
            Dim cardTypeList As Specialized.StringCollection = New Specialized.StringCollection
            Dim objUserInfo As CUserInfo
            Dim oldUserInfo As CUserInfo
            Dim AuthData As String ' 文字列　「009000123456790」でＯＫ
            Dim cardType As String
            ' Rows are walked in list order, the same order in which the results are matched back
            ' by row index after the dialog.
            For Each objListViewItem As ListViewItem In Me.lstUser.Items
                intObjectIndex = GetObjectIndex(objListViewItem)
                objUserInfo = GetObject
                authNoList.Add(objUserInfo.AuthUserSetting.AuthNo)

                userNameList.Add(objUserInfo.AuthUserSetting.UserName)
                cardIDList.Add(objUserInfo.UserAuthData.AuthData)
                cardTypeList.Add("")
            Next
            objFormICCardSerialRead.AuthNoList = authNoList

            objFormICCardSerialRead.UserNameList = userNameList
            objFormICCardSerialRead.CardTypeList = cardTypeList
            objFormICCardSerialRead.CardIDList = cardIDList

            ' The reader form receives the FelicaPrivate loadable driver data from the device's
            ' card attribute settings.
            objFormICCardSerialRead.PrivateCardSetting = _
                m_DeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate.LoadableDriverData


            ' Shown modally with this view as owner; cancelling leaves every user untouched.
            If objFormICCardSerialRead.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                For Each objListViewItem As ListViewItem In Me.lstUser.Items
                    intObjectIndex = GetObjectIndex(objListViewItem)
                    objUserInfo = GetObject
                    oldUserInfo = GetOriginalInfo(GetObjectIndex(objListViewItem))
                    If oldUserInfo Is Nothing Then oldUserInfo = objUserInfo
                    ' Results are found by row position, matching the row order the lists were
                    ' built in.
                    AuthData = cardIDList(objListViewItem.Index)
                    cardType = cardTypeList(objListViewItem.Index)
                    ' Only a card ID that differs from the original user's (for a user added in
                    ' this session, its current one) is written, along with
                    ' the card type and the device's auth method.
                    If AuthData.Equals(oldUserInfo.UserAuthData.AuthData) = False Then
                        objUserInfo.UserAuthData.AuthData = AuthData
                        objUserInfo.UserAuthData.CardType = cardType
                        objUserInfo.UserAuthData.DeviceAuthMethod = m_DeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                        ' A changed card ID marks the user Change only if the whole user now
                        ' differs from its original; for a user added in this session, oldUserInfo
                        ' is that same object, so its flag is left as it was.
                        If oldUserInfo.Equals(objUserInfo) = False Then
                            objUserInfo.EditFlag = (EEditFlag.Change)
                        End If
                        ' Writes the same object back through the setter at the row's collection
                        ' index.
                        GetObject = objUserInfo


                    End If
                Next
                ' The list, buttons and tree are refreshed only after OK, while the form is
                ' disposed in both cases.
                UpDateListView()
                SetButtonsEnabled()
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
            objFormICCardSerialRead.Dispose()
            objFormICCardSerialRead = Nothing


        End Sub

        ''' <summary>
        ''' Number of boxes that ItemByOwner finds for the user name in the working box list; it
        ''' returns 0 for a Nothing or empty name and when no list comes back. The delete handler
        ''' uses it to open the box dialog when any box exists and to hold back users with more than
        ''' 150 boxes.
        ''' </summary>
        Private Function CountOwnerBox(ByVal sUserName As String) As Integer

            If sUserName Is Nothing OrElse sUserName.Length = 0 Then
                Return 0
            End If

            Dim objUserBoxList As CUserBoxList = Nothing
            objUserBoxList = m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.ItemByOwner(sUserName)

            If objUserBoxList Is Nothing Then
                Return 0
            Else
                Return objUserBoxList.Count
            End If
        End Function
    End Class


End Namespace
