' Shows the device's simple server group entries in a list view and lets the user edit or delete
' them in place. The working data lives in m_DeviceInfo.DeviceData, and DeviceDataB02 holds the
' copy it is compared against. DispListView builds one row per entry and stores each entry's list
' position in the row's Tag; GetObjectIndex, SelectedObject and DispListViewItem read that
' position back to reach the entry through the GetObject property. That property works on the
' position held in the shared intObjectIndex field, so callers set that field first. Editing goes
' through a dialog on a copy, while deleting changes the edit flag in place; both then refresh the
' row, the button states, RollbackOrijin and the device tree, in that order.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AuthSetting
    Public Class MfpSimpleServerGroupInfo
        Inherits AbstractMfpView

        ''' <summary>
        ''' Confirmation dialog helper, created in myInit with the title taken from m_ParameterInfo
        ''' and used by the delete handler.
        ''' </summary>
        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Position in SimpleServerGroupInfoList that the GetObject property reads and writes;
        ''' DispListViewItem, SelectedObject and DialogToObject set it before each use, so its value
        ''' only holds for the entry they last pointed at.
        ''' </summary>
        Private intObjectIndex As Integer

#Region "初期化"

        Public Sub New(ByVal _DeviceManagementInfo As V2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                        ByVal _DeviceInfo As DataObjectV751.CDevice, _
                        ByVal _ParameterInfo As CParameterInfo)

            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しはデザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

        ''' <summary>
        ''' Runs after InitializeComponent, since every step here styles, fills or wires controls
        ''' such as lstTitle, ToolTip1 and EditContextMenu that must already exist.
        ''' </summary>
        Private Sub myInit()
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

            ' フォームの各コントロールに対してスタイル指定を適用
            CFormUtility.SetControlStyle(Me, Me.ToolTip1)

            ' コンテキストメニューに言語切り替えを適用
            CFormUtility.SetResourceContext(Me, Me.EditContextMenu)

            ' リストビュー項目設定（カラム名、カラムサイズ）
            InitListView()

            ' EventHandlerの追加
            AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
            ' Selection changes by mouse or keyboard both re-evaluate the edit and delete buttons,
            ' while a double-click opens the editor.
            AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
            AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
        End Sub

#End Region

#Region "ListView関連処理"

        ''' <summary>
        ''' リストビューの設定
        ''' </summary>
        Private Sub InitListView()
            ' フォームの各リストビューコントロールに対してスタイル指定を適用
            CFormUtility.SetListViewStyle(Me.lstTitle, Me.EditContextMenu, Me.ctlIconList.Items, True)
            ' リストビュー項目設定（カラム名、カラムサイズ）
            CAuthSimpleServerGroupInfo.ResetListColumns(m_ParameterInfo.SimpleServerGroupInfoListColumn, Me.lstTitle)
        End Sub

        ''' <summary>
        ''' 表示データ取得
        ''' </summary>
        ''' <param name="objSimpleServerGroupInfo">出力オブジェクト</param>
        ''' <param name="intItemNo">取得データNo</param>
        ''' <returns>取得データ</returns>
        ''' <remarks>パラメータ単位に処理を記述すると大規模な命令になるため、実用的な汎用性を前提に記述</remarks>
        Private Function GetItemData(ByVal objSimpleServerGroupInfo As CSimpleServerGroupInfo, _
                                   ByVal intItemNo As Integer) As String

            '表示文字列を取得する
            Select Case intItemNo
                ' Item 0 is the status text for the entry's edit flag; DispListView always puts it
                ' in the first column, whatever the column settings say.
                Case 0
                    Return m_ParameterInfo.GetStatusMessage(objSimpleServerGroupInfo.EditFlag)

                ' Index is zero-padded to two characters and followed by one space, e.g. "5"
                ' becomes "05 " while "12" stays "12 ".
                Case 1
                    'ITEM_INDEX:外部認証サーバー一覧表示番号
                    Return objSimpleServerGroupInfo.Index.PadLeft(2, "0"c) & New String(" "c, 1)

                Case 2
                    'EFI_GROUP_NAME:外部認証サーバーグループ名(16)
                    Return m_ParameterInfo.GetSimpleServerGroupName(objSimpleServerGroupInfo)

                Case 3
                    Return m_ParameterInfo.GetSimpleServerGroupConnectSetting(objSimpleServerGroupInfo)

                ' An item number that matches none of the cases produces an empty cell.
                Case Else
                    Return ""
            End Select

        End Function

        ''' <summary>
        ''' propSimpleServerGroupInfoの値をListViewに表示します．
        ''' </summary>
        Private Sub DispListView()
            Me.Cursor = Cursors.WaitCursor

            ' Repainting is suspended while the whole list is cleared and rebuilt, until
            ' EndUpdate.
            Me.lstTitle.BeginUpdate()
            Me.lstTitle.Items.Clear()
            ' Removing the sorter keeps the rows in the order they are added from
            ' SimpleServerGroupInfoList.
            Me.lstTitle.ListViewItemSorter = Nothing

            Dim intColumn As Integer
            Dim objSimpleServerGroupInfo As CSimpleServerGroupInfo
            Dim objListViewItem As ListViewItem

            For Each objSimpleServerGroupInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList
                ' Data項目表示
                objListViewItem = Me.lstTitle.Items.Add(GetItemData(objSimpleServerGroupInfo, 0), ctlIconList.GetImageIndex(objSimpleServerGroupInfo.EditFlag))
                ' Column 0 was already filled from item 0; the remaining columns are added as
                ' sub-items only when visible, each using its ItemNo, so hidden columns leave no
                ' gap in the sub-item positions.
                For intColumn = 1 To m_ParameterInfo.SimpleServerGroupInfoListColumn.Count - 1
                    If m_ParameterInfo.SimpleServerGroupInfoListColumn(intColumn).ColumnVisible = True Then
                        objListViewItem.SubItems.Add(GetItemData(objSimpleServerGroupInfo, m_ParameterInfo.SimpleServerGroupInfoListColumn(intColumn).ItemNo))
                    End If
                Next intColumn

                ' The Tag holds the entry's list position, taken as the 1-based Index minus one
                ' (Index "3" maps to element 2), and GetObjectIndex reads it back, so lookups do
                ' not depend on the row's position in the view.
                objListViewItem.Tag = Convert.ToInt32(objSimpleServerGroupInfo.Index) - 1
            Next objSimpleServerGroupInfo

            Me.lstTitle.EndUpdate()
            'ListView選択カーソルをセットする
            If Me.lstTitle.Items.Count > 0 AndAlso Me.lstTitle.SelectedItems.Count = 0 Then
                ' Clear emptied the selection, so whenever rows exist the first row ends up
                ' selected, which gives SetButtonsEnabled a single selection to evaluate.
                Me.lstTitle.Items(0).Selected = True
            End If

            SetButtonsEnabled()

            Me.Cursor = Cursors.Default
        End Sub

        ''' <summary>
        ''' PropertyのデータをListViewの指定された項目に表示します．
        ''' </summary>
        Public Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
            Dim intColumn As Integer
            Dim intSubItem As Integer
            Dim objSimpleServerGroupInfo As CSimpleServerGroupInfo

            ' Points intObjectIndex at this row's entry so that the GetObject read on the next
            ' line returns it.
            intObjectIndex = GetObjectIndex(objListViewItem)
            objSimpleServerGroupInfo = GetObject

            ' The icon is refreshed along with the text because delete and edit both change
            ' EditFlag.
            objListViewItem.ImageIndex = ctlIconList.GetImageIndex(objSimpleServerGroupInfo.EditFlag)

            ' intSubItem advances only for visible columns, matching the order DispListView used
            ' when adding sub-items, so the row must have been built with the same column
            ' visibility.
            intSubItem = 0

            ' Data項目表示
            objListViewItem.SubItems(intSubItem).Text = GetItemData(objSimpleServerGroupInfo, 0)
            For intColumn = 1 To m_ParameterInfo.SimpleServerGroupInfoListColumn.Count - 1
                If m_ParameterInfo.SimpleServerGroupInfoListColumn(intColumn).ColumnVisible = True Then
                    intSubItem += 1
                    objListViewItem.SubItems(intSubItem).Text = GetItemData(objSimpleServerGroupInfo, m_ParameterInfo.SimpleServerGroupInfoListColumn(intColumn).ItemNo)
                End If
            Next intColumn
        End Sub

        ''' <summary>
        ''' 選択データインデックスアクセスプロパティ
        ''' </summary>
        ''' <returns>選択データ</returns>
        Private Property GetObject() As CSimpleServerGroupInfo
            Get
                ' Reads the element at intObjectIndex; callers must set that field first, as
                ' nothing here checks it.
                Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intObjectIndex)
            End Get
            Set(ByVal Value As CSimpleServerGroupInfo)
                ' The setter replaces the whole element in the working list, which DialogToObject
                ' uses to store the edited copy.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intObjectIndex) = Value
            End Set
        End Property

        ''' <summary>
        ''' 選択されたデータの配列インデックスを返すプロパティ
        ''' </summary>
        ''' <param name="intListViewItem">選択インデックス</param>
        ''' <value>選択インデックス</value>
        ''' <returns>objListViewItemに設定されたTagプロパティは元の配列インデックスを保有しているので それをCIntegerに変換して取り出す</returns>
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            ' Returns the list position that DispListView stored in the row's Tag.
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

        ''' <summary>
        ''' 選択されたデータ要素を返します．
        ''' </summary>
        ''' <param name="intSelectedIndex">選択されたUIのインデックス</param>
        ''' <returns>インデックスに対応したデータ要素が返ります</returns>
        ''' <remarks>アクセスが多い場所なので 内部関数をそのまま呼び出し処理を行っている</remarks>
        Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CSimpleServerGroupInfo
            ' Also leaves intObjectIndex pointing at the selected entry, since the result comes
            ' through GetObject.
            intObjectIndex = SelectedObjectIndex(intSelectedIndex)
            ' Nothing is returned only when no row is selected, because SelectedObjectIndex gives
            ' -1 in that case.
            If intObjectIndex < 0 Then
                Return Nothing
            Else
                Return GetObject
            End If
        End Function

        ''' <summary>
        ''' 選択されたデータの配列インデックスを返すプロパティ
        ''' </summary>
        ''' <param name="intSelectedIndex">選択インデックス</param>
        ''' <value>選択インデックス</value>
        ''' <returns>選択されたインデックス位置にあるオブジェクトは元の配列インデックスを保有しているので それをCIntegerに変換して取り出す.選択がなければ-1を返す</returns>
        ''' <remarks>アクセスが多い場所なので 内部関数をそのまま呼び出し処理を行っている</remarks>
        Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
            ' The -1 result is reserved for an empty selection; otherwise intSelectedIndex must be
            ' below SelectedItems.Count.
            If Me.lstTitle.SelectedItems.Count = 0 Then
                Return -1
            Else
                Return GetObjectIndex(Me.lstTitle.SelectedItems(intSelectedIndex))
            End If
        End Function

#End Region

#Region "フォームイベント"

        Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

        End Sub

        ''' <summary>
        ''' The list is filled on Load rather than in the constructor, so the working data is read
        ''' when the view is shown.
        ''' </summary>
        Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' リストビュー表示
            DispListView()
        End Sub

#End Region

#Region "ボタンの有効無効設定"

        ''' <summary>
        ''' シゲートボタンの有効無効設定する
        ''' </summary>
        ''' <remarks>手動でリストビュー選択が替わった時に使用する</remarks>
        Public Sub SetButtonsEnabled()
            Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
            Dim bolAllEdited As Boolean = False ' ButtonDeleteステータス
            Dim bolDeleted As Boolean = False

            ' Button states depend only on how many rows are selected and on the flags of the
            ' selected entries.
            Select Case lstTitle.SelectedItems.Count
                Case 0
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    Exit Sub
                ' With exactly one row selected, editing is always allowed, and deletion only when
                ' the entry has registered data (IsExist).
                Case 1
                    ' 単体選択の場合
                    Dim objParam As CSimpleServerGroupInfo = SelectedObject(0)

                    ' 編集可
                    SetEnabledEditButton(True)

                    ' 登録データ有りの場合、消去可
                    If objParam.IsExist = True Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If
                ' With several rows, delete is enabled only when GetSelectedRowStatus reports
                ' bolDeleted False, meaning at least one selected entry has data and none is
                ' marked deleted; editing a batch is never offered.
                Case Else
                    ' マルチ選択の場合

                    ' 選択される行をチェックし，編集不可を設定する
                    GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)

                    ' 選択行が全て未登録もしくは全て編集済みならば消去ボタン有効
                    SetEnabledDeleteButton(Not bolDeleted)

                    ' 編集は複数選択の場合無効となる
                    SetEnabledEditButton(False)
            End Select
        End Sub

        ''' <summary>
        ''' 選択されているトレイの状態を取得する（登録データの有無，編集／未編集の有無）
        ''' </summary>
        ''' <param name="objDataExist">登録データの有無</param>
        ''' <param name="bolAllEdited">非表示データの有無</param>
        ''' <param name="bolDeleted">消去データの有無</param>
        Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                         ByRef bolAllEdited As Boolean, _
                                         ByRef bolDeleted As Boolean)
            Dim intLoop As Integer
            Dim intDataCount As Integer = 0 ' データ登録数
            Dim intEditedCount As Integer = 0 ' 編集データ数
            Dim intDeletedCount As Integer = 0 ' 消去データ数
            Dim objParam As CSimpleServerGroupInfo

            ' Counts, over the selected rows, the entries that are registered (IsEntry), have data
            ' (IsExist) and are marked deleted (IsDeleted).
            For intLoop = 0 To lstTitle.SelectedItems.Count - 1
                objParam = SelectedObject(intLoop)
                If objParam.IsEntry = True Then
                    intEditedCount += 1
                End If
                If objParam.IsExist = True Then
                    intDataCount += 1
                End If
                If objParam.IsDeleted = True Then
                    intDeletedCount += 1
                End If
            Next
            If intDataCount = 0 Then
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
            Else
                objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
            End If
            ' bolAllEdited is True only when every selected entry has IsEntry set.
            If intEditedCount = lstTitle.SelectedItems.Count Then
                bolAllEdited = True
            Else
                bolAllEdited = False
            End If
            ' bolDeleted is True when no selected entry has data or when at least one is deleted;
            ' e.g. three rows with two IsExist and none IsDeleted give False, so delete stays
            ' enabled.
            If intDataCount > 0 Then
                If intDeletedCount > 0 Then
                    bolDeleted = True
                Else
                    bolDeleted = False
                End If
            Else
                bolDeleted = True
            End If
        End Sub

        ''' <summary>
        ''' 編集ボタンの有効無効を設定する
        ''' </summary>
        Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
            ' Keeps the toolbar button, the context menu item and the main window's modify menu
            ' item in step.
            btnEdit_Acs.Enabled = blnEnabled
            ctmEdit.Enabled = blnEnabled
            m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
        End Sub
        ''' <summary>
        ''' 消去ボタンの有効無効を設定する
        ''' </summary>
        Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
            ' Keeps the delete button, its context menu item and the main window's remove menu
            ' item in step.
            btnDelete_Acs.Enabled = bEnabled
            ctmDelete.Enabled = bEnabled
            m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
        End Sub


#End Region

#Region "マウスイベント処理"
        ''' <summary>
        ''' Double-click reuses the edit button's click path, then recomputes the button states
        ''' because the selection may have changed.
        ''' </summary>
        Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
            Me.btnEdit_Acs.PerformClick()
            SetButtonsEnabled()
        End Sub

        Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            SetButtonsEnabled()
        End Sub

        Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Context menu items forward to the buttons, so each action has a single handler.
        ''' </summary>
        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
            btnEdit_Acs.PerformClick()
        End Sub

        Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
            btnDelete_Acs.PerformClick()
        End Sub

        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
            Dim intLoop As Integer
            Dim objSimpleServerGroupInfo As CSimpleServerGroupInfo

            '確認メッセージをだす。キャンセルの場合は何もしない。
            If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
                ' Each selected entry is reached through SelectedObject, and its flag and values
                ' are changed on the returned object before the row is redrawn.
                For intLoop = 0 To lstTitle.SelectedItems.Count - 1
                    objSimpleServerGroupInfo = SelectedObject(intLoop)

                    'EditFlag変更
                    Select Case objSimpleServerGroupInfo.EditFlag
                        ' Visible entries (flags 0 and 3) become MODIFY, entries with flags 1, 5
                        ' or 6 become RECOVER_DELETE, and any other flag is left as it is.
                        Case CEnumDefine.EEditFlag.SAME_VIEW, CEnumDefine.EEditFlag.RECOVER_VIEW '0,3
                            objSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.MODIFY '2

                        Case CEnumDefine.EEditFlag.NOT_VIEW '1
                            objSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.RECOVER_DELETE '4

                        Case CEnumDefine.EEditFlag.SAME_NOTVIEW, CEnumDefine.EEditFlag.MODIFY_NOTVIEW '5,6
                            objSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.RECOVER_DELETE '4
                    End Select

                    ' SetDefault runs after the flag change on the same object, and
                    ' DispListViewItem then shows both the reset values and the new icon.
                    objSimpleServerGroupInfo.SetDefault()

                    '一覧に反映
                    DispListViewItem(lstTitle.SelectedItems(intLoop))
                Next intLoop

                '選択カーソルのセット
                SetButtonsEnabled()

                '編集有りの場合，タイトルバーに'*'をつける．
                RollbackOrijin()
                ' Focus returns to the list so that keyboard selection keeps driving
                ' SetButtonsEnabled.
                lstTitle.Focus()

                ' The device tree is refreshed last, once the working data has its final state.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        End Sub

#End Region

#Region "ダイアログタブ処理"

#Region "Originリストアを実装する為の内部関数"
        ''' <summary>
        ''' インデックス番号の内容のオリジナル選択要素を返す
        ''' </summary>
        ''' <param name="intIndex">配列インデックス番号</param>
        ''' <returns>オリジナルオブジェクトの選択要素</returns>
        ''' <remarks>オリジナルデータアクセス用メソッド</remarks>
        Private Function GetOriginalInfo(ByVal intIndex As Integer) As CSimpleServerGroupInfo
            ' Reads the same position from DeviceDataB02, the copy that DialogToObject and
            ' RollbackOrijin compare the working data against.
            Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intIndex)
        End Function
#End Region

#End Region

        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_Acs.Click
            ' This local shadows the field of the same name; DialogToObject copies the value into
            ' the field before writing back.
            Dim intObjectIndex As Integer
            Dim objForm As Form
            Dim objSimpleServerGroupInfo As CSimpleServerGroupInfo

            ' Uses the first selected row; SetButtonsEnabled enables the edit button only for a
            ' single selection.
            intObjectIndex = SelectedObjectIndex(0)

            Dim objServerGroupInfo As New Setting.Authentication.AuthServer.FEditSimpleServerGroup(m_ParameterInfo, m_DeviceInfo)
            objForm = objServerGroupInfo
            ' The dialog works on a Copy of the entry, so cancelling leaves the working data
            ' untouched.
            objServerGroupInfo.EditSimpleServerGroupInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intObjectIndex).Copy()
            If objForm.ShowDialog() = DialogResult.OK Then
                objSimpleServerGroupInfo = objServerGroupInfo.EditSimpleServerGroupInfo
                ' On OK, the edited copy gets its edit flag settled and replaces the element at
                ' the same position.
                DialogToObject(objSimpleServerGroupInfo, intObjectIndex)
                DispListViewItem(lstTitle.SelectedItems(0))
            End If

            '選択カーソルのセット
            SetButtonsEnabled()

            ' The dialog is disposed whether or not it was accepted, and the refresh steps below
            ' also run after a cancel.
            objServerGroupInfo.Dispose()
            objServerGroupInfo = Nothing

            '編集有りの場合，タイトルバーに'*'をつける．
            RollbackOrijin()
            lstTitle.Focus()

            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End Sub

#Region "ダイアログからオブジェクトへの書き戻し処理"

        Private Sub DialogToObject(ByRef objSimpleServerGroupInfo As CSimpleServerGroupInfo, ByVal intObjectIndex1 As Integer)
            Dim objEditFlag As CEnumDefine.EEditFlag

            ' The flag of the original entry, not that of the edited one, decides the outcome.
            objEditFlag = GetOriginalInfo(intObjectIndex1).EditFlag
            ' If the edited entry equals the original again, the original flag is restored, so
            ' editing values back to the original shows no change.
            If objSimpleServerGroupInfo.Equals(GetOriginalInfo(intObjectIndex1)) Then
                objSimpleServerGroupInfo.EditFlag = objEditFlag
            Else
                Select Case objEditFlag
                    ' For a differing entry, RECOVER_VIEW becomes SAME_VIEW and RECOVER_DELETE
                    ' becomes NOT_VIEW, both marked IsEntryInfo; any other flag keeps whatever the
                    ' dialog left on the copy.
                    Case CEnumDefine.EEditFlag.RECOVER_VIEW
                        objSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.SAME_VIEW
                        objSimpleServerGroupInfo.IsEntryInfo = True

                    Case CEnumDefine.EEditFlag.RECOVER_DELETE
                        objSimpleServerGroupInfo.EditFlag = CEnumDefine.EEditFlag.NOT_VIEW
                        objSimpleServerGroupInfo.IsEntryInfo = True

                    Case Else
                        ' 編集フラグ 対象外
                End Select
            End If

            ' オブジェクトへ書き戻し処理
            intObjectIndex = intObjectIndex1
            ' The field must be set first, since the GetObject setter writes at intObjectIndex.
            Me.GetObject = objSimpleServerGroupInfo
        End Sub

#End Region

        ''' <summary>
        ''' Compares the working list with the DeviceDataB02 list. If the lists are equal, it only
        ''' returns False. Otherwise it returns True as soon as any position differs in EditFlag or
        ''' IsEntry, leaving the data as it is. If all flags and IsEntry values match, it replaces
        ''' each differing element with a Copy of its DeviceDataB02 counterpart and returns False.
        ''' </summary>
        Private Function RollbackOrijin() As Boolean
            Dim intLoop As Integer

            If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList) = False Then

                For intLoop = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Count - 1
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop).EditFlag.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop).EditFlag) = False Then
                        '一つでも違う場合
                        Return True
                    ElseIf m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop).IsEntry().Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop).IsEntry()) = False Then
                        '一つでも違う場合
                        Return True
                    End If
                Next

                For intLoop = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList.Count - 1
                    ' Reached only when flags and IsEntry agree at every position, so any
                    ' remaining difference is in field values alone, and that element is reset to
                    ' a fresh copy of the original.
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop).Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop)) = False Then
                        '比較違いの場合 元に戻す
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop) = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList(intLoop).Copy
                    End If
                Next

            End If

            Return False
        End Function

        Public Sub Refrash()
        End Sub

    End Class
End Namespace
