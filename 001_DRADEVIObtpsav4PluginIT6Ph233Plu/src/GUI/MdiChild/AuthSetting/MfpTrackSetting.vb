' Drives an MDI child view that lists the device's tracks in a list view and lets the user add,
' edit one or several, delete, copy, paste, clear counters and set counter limits on them. Track
' changes are written to m_DeviceInfo.DeviceData.Authentication.TrackCollection, while the
' matching collections in DeviceDataB02 are only read here, as the baseline each track is compared
' against to choose its EditFlag. List rows map to collection entries through the index stored in
' each row's Tag, and the shared field intObjectIndex must be set to that index before the
' GetObject property reads or replaces an entry. After a change the code recounts entries, redraws
' rows, refreshes button and menu enablement through SetButtonsEnabled, and asks m_ParameterInfo
' to update the tree.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' 部門設定
''' </summary>
''' <remarks></remarks>
Partial Public Class MfpTrackSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Shows every error and confirmation message of this view, titled from
    ''' m_ParameterInfo.MessageBoxTitle; it is created in myInit, so it is Nothing until the
    ''' constructor has run.
    ''' </summary>
    Dim myMessageBox As library.CMessageBox
    '件数編集用の配列
    Dim myItemUnit As String
    ''' <summary>
    ''' This separator and myItemUnit above are the text DispEntryCount places between and after the
    ''' entry and maximum counts; both are filled once in myInit.
    ''' </summary>
    Dim mySpltUnit As String
    ''' <summary>
    ''' Number of free track slots from the last GetDataCount; IsDataFull reads it, and through it
    ''' the add and paste enablement, so it is only as current as the last GetDataCount call.
    ''' </summary>
    Dim myEmptyCount As Integer
    ''' <summary>
    ''' Number of registered tracks from the last GetDataCount, shown in lblTrackItemCount and
    ''' returned by GetDataCount.
    ''' </summary>
    Dim myEntryCount As Integer

    '一括解除用インスタンス
    Dim myResultCounterLimitSetting As CResultCounterLimitSetting
    ''' <summary>
    ''' Cursor into TrackCollection for the GetObject property. SelectedObject, isSelectedErrorData,
    ''' GetCountType, SearchPasteItemByList, DispListViewItem and others overwrite it, so code must
    ''' set it again right before any GetObject use that follows such a call.
    ''' </summary>
    Dim intObjectIndex As Integer

    ''' <summary>
    ''' MyBase.New receives the three objects before anything else runs, and InitializeComponent
    ''' must come before myInit because myInit reads label text and wires list events on the
    ''' controls it creates.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()

        '初期処理
        myInit()
    End Sub

#Region "初期処理"
    ' 機能      : 初期処理
    ' 返り値    : void
    Private Sub myInit()

        ' One helper instance per view, so all messages share the same title.
        myMessageBox = New library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' A single instance reused by ClearCounterProcess and CounterLimitSettingProcess; the mono
        ' flag is set once here from the device, while those methods refresh its counts and target
        ' before each dialog opens.
        myResultCounterLimitSetting = New CResultCounterLimitSetting
        myResultCounterLimitSetting.IsMonochrom = m_DeviceInfo.IsMonoMachine

        '■実行時リソース設定
        library.CFormUtility.SetControlStyle(Me, ToolTip1)
        'コンテキストメニューの実行時リソース設定（ダイナミックメニュー用）
        library.CFormUtility.SetResourceContext(Me, Me.EditContextMenuTrack)

        'リストビューの初期設定
        InitListView()

        ' The label's designer text is taken as the count suffix before DispEntryCount first
        ' overwrites that label, so this must run before the first GetDataCount; afterwards 3
        ' entries of 20 appear as "3 / 20" followed by a space and this captured text.
        myItemUnit = Space(1) & lblTrackItemCount.Text
        mySpltUnit = Space(1) & "/" & Space(1)

        ' These handlers keep button enablement in step with selection changes by mouse or
        ' keyboard, and let a double-click start editing.
        AddHandler lstTrack.MouseUp, AddressOf lstTrack_MouseUp
        AddHandler lstTrack.KeyUp, AddressOf lstTrack_KeyUp
        AddHandler lstTrack.DoubleClick, AddressOf lstTrack_DoubleClick
    End Sub

    ' 機能      : リストビューの初期設定
    ' 返り値    : void
    ' 機能説明  : リストビューの初期設定
    ' 備考      :     
    Private Sub InitListView()

        'リストビューの初期設定
        Library.CFormUtility.SetListViewStyle(lstTrack, EditContextMenuTrack, ctlIconList.Items, True)


        'リストカラムの生成
        Utility.CTrack.ResetListColumns(m_ParameterInfo.TrackListColumn, lstTrack)

    End Sub
#End Region

#Region "データの表示処理"
    ' 機能      : リストに全てのデータを表示する処理
    ' 返り値    : void
    ' 機能説明  : 
    ' 備考      :  
    Private Function IsView(ByVal objTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo) As Boolean
        ' Every track is shown; DispListView advances its tag counter only for shown tracks, so
        ' tags equal collection indices only while this returns True for all of them.
        Return True
    End Function
    ''' <summary>
    ''' Maps a column's ItemNo to the text shown for one track; DispListView and DispListViewItem
    ''' call it with 0 for the first cell and with each visible column's ItemNo for the others, and
    ''' a number with no case yields an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0
                ' The first cell is always the status text derived from the track's EditFlag.
                Return m_ParameterInfo.GetStatusMessage(objTrackInfo.EditFlag)
            Case 1
                ' The name column shows TrackInfo instead of TrackName when the parameter info
                ' reports a password track type for this device.
                If m_ParameterInfo.IsTrackTypePassword(m_DeviceInfo) Then
                    Return objTrackInfo.TrackSetting.TrackInfo

                Else
                    Return objTrackInfo.TrackSetting.TrackName
                End If

            Case 2
                Return m_ParameterInfo.GetTrackPrintEnabled(objTrackInfo.TrackSetting)

            Case 3
                ' Columns 3 to 7 each format one of the FunctionLimit three-way settings (copy,
                ' scan, fax send, print, print send) through the same helper.
                Return m_ParameterInfo.GetFunctionEnabled3way(objTrackInfo.TrackSetting.FunctionLimit.EnableCopy2)

            Case 4
                Return m_ParameterInfo.GetFunctionEnabled3way(objTrackInfo.TrackSetting.FunctionLimit.EnableScan2)

            Case 5
                Return m_ParameterInfo.GetFunctionEnabled3way(objTrackInfo.TrackSetting.FunctionLimit.EnableFaxSend2)

            Case 6
                Return m_ParameterInfo.GetFunctionEnabled3way(objTrackInfo.TrackSetting.FunctionLimit.EnablePrint2)

            Case 7
                Return m_ParameterInfo.GetFunctionEnabled3way(objTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2)

            Case 8
                ' Columns 8 to 10 combine a limit switch, its limit value and the matching
                ' counter; the total counter is picked with the device's mono flag, while the
                ' color and black-and-white counters take the AuthSetting.UserAndTrack value.
                Return m_ParameterInfo.GetCounterLimit( _
                    objTrackInfo.TrackSetting.TotalPrint.IsLimitOn, _
                    objTrackInfo.TrackSetting.TotalPrint.Limit, _
                    objTrackInfo.TrackCounter.TotalCounter(m_DeviceInfo.IsMonoMachine))

            Case 9
                Return m_ParameterInfo.GetCounterLimit( _
                    objTrackInfo.TrackSetting.ColorPrint.IsLimitOn, _
                    objTrackInfo.TrackSetting.ColorPrint.Limit, _
                    objTrackInfo.TrackCounter.ColorCounter(m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack))

            Case 10
                Return m_ParameterInfo.GetCounterLimit( _
                    objTrackInfo.TrackSetting.BwPrint.IsLimitOn, _
                    objTrackInfo.TrackSetting.BwPrint.Limit, _
                    objTrackInfo.TrackCounter.BwCounter(m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack))

            Case 11 'パスワード
                Return objTrackInfo.TrackSetting.TrackPassword

            Case 13
                Return m_ParameterInfo.GetBoxLimit(objTrackInfo.TrackSetting.BoxNumberLimit.IsLimitOn, objTrackInfo.TrackSetting.BoxNumberLimit.Limit)
            Case 14 '帳票アカウント停止
                ' Only the exact string "On" counts as stopped; any other value, including an
                ' empty one, shows the non-stop text.
                If objTrackInfo.TrackSetting.AccountStop = "On" Then
                    Return m_ParameterInfo.AccountStop
                Else
                    Return m_ParameterInfo.AccountNonStop
                End If
            Case 12
                ' Counts boxes in the baseline DeviceDataB02 box list that belong to this TrackID,
                ' not boxes in the working device data.
                Return CStr(Utility.CTrack.GetTrackBoxCount(objTrackInfo.TrackSetting.TrackID, m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList))
            Case Else
                Return ""

        End Select
    End Function
    ''' <summary>
    ''' Rebuilds every row from TrackCollection. Index advances once per shown track, and since
    ''' every track is shown each row's Tag equals its collection position, e.g. the third track
    ''' gets Tag 2; DispListViewItem, the selection helpers and the all-items loops depend on that
    ''' match.
    ''' </summary>
    Public Sub DispListView()

        'Trackの行数が増える場合は↓option limit値の100行より増やすこと
        'ここから

        Dim Index As Integer '単純なAutoIncrement番号
        Dim myListViewItem As ListViewItem

        Index = 0

        Me.Cursor = Cursors.WaitCursor

        lstTrack.BeginUpdate()

        'リストビューに設定済みのデータ情報を追加します。
        'また、リストビューの余り行に未設定のデータ行を追加します。
        lstTrack.SelectedIndices.Clear()
        ' Clearing the rows and removing the sorter before adding keeps rows in collection order,
        ' which the tag mapping and the loops that use row index as collection index rely on.
        lstTrack.Items.Clear()
        lstTrack.ListViewItemSorter = Nothing

        'データ情報設定済み行表示ーーーーーーーーーーーー
        For Each TrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo In m_DeviceInfo.DeviceData.Authentication.TrackCollection


            If IsView(TrackInfo) Then


                ' The first cell always holds item 0, so TrackListColumn(0) is never checked for
                ' visibility; each later column adds a subitem only when visible, which fixes the
                ' cell layout DispListViewItem later rewrites.
                myListViewItem = lstTrack.Items.Add(GetItemData(TrackInfo, 0), GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(TrackInfo))

                Dim intColumnIndex As Integer
                For intColumnIndex = 1 To m_ParameterInfo.TrackListColumn.Count - 1
                    If m_ParameterInfo.TrackListColumn(intColumnIndex).ColumnVisible Then
                        myListViewItem.SubItems.Add(GetItemData(TrackInfo, m_ParameterInfo.TrackListColumn(intColumnIndex).ItemNo))
                    End If
                Next intColumnIndex

                'データオブジェクトのコレクションのインデックスと一致させます。
                'ListViewItemのタグにデータオブジェクトのコレクションのインデックスを設定します。
                myListViewItem.Tag = Index
                'データオブジェクトのコレクションのインデックスを更新します。
                Index += 1
            End If

        Next
        ' EndUpdate comes before the default selection, so the selection and the button refresh
        ' act on the finished list.
        lstTrack.EndUpdate()

        'データが1つでもある場合はデフォルトでアイテムを選択します。
        If lstTrack.Items.Count > 0 Then
            If lstTrack.SelectedItems.Count = 0 Then
                ' After the Clear above nothing is selected here, so a rebuild always leaves row 0
                ' selected when rows exist; callers wanting another row must clear and select
                ' again.
                lstTrack.Items(0).Selected = True
            End If
        End If

        ' Buttons are set before the counts; SetButtonsEnabled reads myEmptyCount as left by the
        ' previous GetDataCount, not by the one on the next line.
        SetButtonsEnabled()
        GetDataCount()

        Me.Cursor = Cursors.Default
        'ここまで
    End Sub

    ''' <summary>
    ''' Rewrites the icon and cells of an existing row in place from the track its Tag points at. It
    ''' assumes the row's subitems were built for the current visible columns, so after a column
    ''' change the rows must be rebuilt by DispListView instead; it leaves intObjectIndex at that
    ''' track.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        intObjectIndex = GetObjectIndex(objListViewItem)
        Dim ls As DataObjectV751.Device.UserAuth.CTrackInfo = GetObject
        objListViewItem.ImageIndex = GUI.Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(ls)

        Dim intColumnIndex, intColumnIndex2 As Integer
        intColumnIndex2 = 0
        objListViewItem.SubItems(intColumnIndex2).Text = GetItemData(ls, 0)
        For intColumnIndex = 1 To m_ParameterInfo.TrackListColumn.Count - 1
            If m_ParameterInfo.TrackListColumn(intColumnIndex).ColumnVisible Then
                intColumnIndex2 += 1
                objListViewItem.SubItems(intColumnIndex2).Text = _
                    GetItemData(ls, m_ParameterInfo.TrackListColumn(intColumnIndex).ItemNo)
            End If
        Next intColumnIndex
    End Sub
    ''' <summary>
    ''' Refreshes all rows without rebuilding them, so the current selection stays; a track added to
    ''' TrackCollection since the last rebuild gets no row from this.
    ''' </summary>
    Private Sub UpDateListView()
        For Each lsvi As ListViewItem In lstTrack.Items
            DispListViewItem(lsvi)
        Next
    End Sub
#End Region

#Region " イベントハンドラ "

    Private Sub MfpTrackSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Counts first so the label is filled, then builds the rows; DispListView counts again at its
    ''' end.
    ''' </summary>
    Private Sub MfpTrackSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetDataCount()
        DispListView()
    End Sub

    ''' <summary>
    ''' Lets the user choose and order columns. On OK the returned collection replaces the stored
    ''' one, the list view columns and widths are reset, and rows are rebuilt through DispListView,
    ''' because DispListViewItem cannot adapt existing rows to a new column layout.
    ''' </summary>
    Private Sub btnListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myFrmListColumnSetting As common.FListColumnSetting = New common.FListColumnSetting(m_ParameterInfo.TrackListColumn, m_ParameterInfo.HelpFolderPath)
        Try
            If myFrmListColumnSetting.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' リストビューのカラムのInsert、Remove、移動が行われている可能性があるのでコピーする
                m_ParameterInfo.TrackListColumn = myFrmListColumnSetting.ListColumnCollection
                'カラム再設定
                Utility.CTrack.ResetListColumns(m_ParameterInfo.TrackListColumn, lstTrack)
                CParameterInfo.ChangeListViewSize(m_ParameterInfo.TrackListColumn, lstTrack)

                '表示
                DispListView()
                'ツリー更新
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        Catch

        Finally
            ' The Finally disposes the dialog whether OK or cancel was chosen and whether or not
            ' the refresh threw; the empty Catch ends any such exception here without a message.
            myFrmListColumnSetting.Dispose()
            myFrmListColumnSetting = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Adds one track. Its starting data comes from the template list's default entry when
    ''' TrackTemplateAutoApply is set, otherwise from the template picked in a dialog; cancelling
    ''' that dialog leaves editTrackInfo Nothing, and the method then only refocuses the list.
    ''' </summary>
    Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '部門テンプレート一覧からの新規追加
        Dim Template As CTemplate = m_ParameterInfo.FDeviceView.GetTemplate()

        Dim editTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo = Nothing
        Dim isMono As Boolean = m_DeviceInfo.IsMonoMachine
        If Template.TrackTemplateAutoApply Then
            ' ConvertItem receives Nothing as its target and its result becomes the working track;
            ' the template used is the V50 entry at TrackTemplateList.DefaultIndex.
            editTrackInfo = DataConvertV751.UnityToUnity.V50toV751.UserAuth.CTrack.ConvertItem(Template.TrackTemplateListV50(Template.TrackTemplateList.DefaultIndex).Template, editTrackInfo, isMono)

        Else
            Dim frmTemplateList As New Track.Template.FList(m_ParameterInfo, m_DeviceInfo, True)

            If frmTemplateList.ShowDialog() = Windows.Forms.DialogResult.OK Then
                editTrackInfo = DataConvertV751.UnityToUnity.V50toV751.UserAuth.CTrack.ConvertItem(frmTemplateList.SelectedTemplateV50.Template, editTrackInfo, isMono)
            End If

            frmTemplateList.Dispose()
            frmTemplateList = Nothing
        End If

        If Not editTrackInfo Is Nothing Then

            'No.132_WB4設定をベースとしているので、追加・編集時にモノクロ機の場合, 間引く
            If isMono Then
                ' On a mono device the color and black-and-white print settings are reset to their
                ' defaults, so the dialog opens without the template's values for them.
                editTrackInfo.TrackSetting.BwPrint.SetDefault()
                editTrackInfo.TrackSetting.ColorPrint.SetDefault()
            End If

            Dim frmTrackEdit As New Track.FEdit(m_ParameterInfo, m_DeviceInfo, True)

            ' While the dialog is open the track is marked AddEntry with IsDisplayValue off; only
            ' on OK are these switched to Add and True and the track appended, so a cancelled add
            ' leaves nothing in TrackCollection.
            editTrackInfo.IsDisplayValue = False
            editTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.AddEntry

            ' The list position given is the current row count, the row the track takes once
            ' appended; EditTrackInfo and OriginalTrackInfo each receive their own Copy() result,
            ' and a new track starts with a box count of 0.
            frmTrackEdit.ListIndex = lstTrack.Items.Count
            frmTrackEdit.EditTrackInfo = editTrackInfo.Copy()
            frmTrackEdit.OriginalTrackInfo = editTrackInfo.Copy()
            frmTrackEdit.TrackBoxCount = 0

            If frmTrackEdit.ShowDialog() = DialogResult.OK Then
                frmTrackEdit.EditTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add
                frmTrackEdit.EditTrackInfo.IsDisplayValue = True
                ' Appending puts the new track last in TrackCollection, and after DispListView it
                ' is also the last row, which the selection below relies on.
                m_DeviceInfo.DeviceData.Authentication.TrackCollection.Add(frmTrackEdit.EditTrackInfo)

                'データ数取得
                GetDataCount()

                'データを表示する
                DispListView()
                ' DispListView selected row 0, so that selection is cleared first. The appended
                ' track has the last row, whatever rows are flagged deleted or in error.
                ClearSelectedRow()

                '新しく追加された行を選択する
                lstTrack.Items(lstTrack.Items.Count - 1).Selected = True


                'ボタン状態制御
                SetButtonsEnabled()

                'ツリー更新
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If

            frmTrackEdit.Dispose()
            frmTrackEdit = Nothing
        End If

        lstTrack.Focus()
    End Sub

    ''' <summary>
    ''' Used after DispListView, which selects row 0, so that only the row chosen afterwards ends up
    ''' selected.
    ''' </summary>
    Private Sub ClearSelectedRow()
        For Each lvTrack As ListViewItem In lstTrack.SelectedItems
            lvTrack.Selected = False
        Next
    End Sub
    ''' <summary>
    ''' Routes by selection size: none shows an error, one row opens the single-track dialog through
    ''' SingleEdit, and two or more go to MultiEdit.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 選択されている行数を取得する
        Select Case lstTrack.SelectedItems.Count
            Case 0
                'エラーメッセージ出力
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
                Exit Sub

            Case 1
                '選択されている行が１行の場合、単一レコード編集処理を行う
                SingleEdit()

            Case Else

                ' 複数レコード編集処理
                MultiEdit()
        End Select
    End Sub

    ''' <summary>
    ''' Edits several tracks at once. GetList builds one merged track from the selection, passing
    ''' each pair of values through objEditState's Compare calls; the dialog edits that merged track
    ''' against a default track, with ListIndex -1 and box count 0, and on OK SetList applies the
    ''' result to each selected track before the rows are redrawn.
    ''' </summary>
    Private Sub MultiEdit()

        '複数選択項目のプロパティを利用するためのインスタンス
        Dim editInfo As DataObjectV751.Device.UserAuth.CTrackInfo
        Dim objEditState As New Setting.Authentication.Parameter.CTrackEditState()
        editInfo = GetList(objEditState)

        ' 単一オブジェクト新規作成
        Dim intEditInfo As New DataObjectV751.Device.UserAuth.CTrackInfo()
        ' A fresh default track serves as the dialog's comparison original, as a multi-selection
        ' has no single baseline.
        intEditInfo.SetDefault()

        'データを設定します
        Dim formTrackEdit As New Track.FEdit(m_ParameterInfo, m_DeviceInfo, False)
        formTrackEdit.ListIndex = -1
        formTrackEdit.EditState = objEditState
        formTrackEdit.EditTrackInfo = editInfo
        formTrackEdit.OriginalTrackInfo = intEditInfo
        formTrackEdit.TrackBoxCount = 0

        ' 編集ダイアログの表示
        If (formTrackEdit.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' SetList works on the rows still selected, so the selection must be the same one
            ' GetList read.
            SetList(formTrackEdit.EditTrackInfo, objEditState)
            UpDateListView()
            lstTrack.Focus()
            'ツリー更新
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If

        formTrackEdit.Dispose()
        formTrackEdit = Nothing

    End Sub

    ''' <summary>
    ''' Applies the merged multi-edit result to each selected track. For every selection the live
    ''' track is objOriginalInfo; each field pair goes through the matching objEditState Move call
    ''' with the edited value first and the live value second, and then the track's EditFlag is
    ''' recomputed.
    ''' </summary>
    Private Sub SetList(ByVal objEdit As DataObjectV751.Device.UserAuth.CTrackInfo, ByVal objEditState As Setting.Authentication.Parameter.CTrackEditState)

        Dim objOriginalInfo As DataObjectV751.Device.UserAuth.CTrackInfo
        Dim intCount As Integer
        Dim intSelectedIndex As Integer
        Dim strMessage As String = ""

        For intCount = 0 To lstTrack.SelectedItems.Count - 1
            intSelectedIndex = SelectedObjectIndex(intCount)

            intObjectIndex = intSelectedIndex
            objOriginalInfo = GetObject()
            ' These seven flags are copied into locals, the locals rather than the properties go
            ' to the Move calls, and afterwards the locals are written back onto both objects.
            Dim bColorPrint As Boolean = objEdit.TrackSetting.ColorPrint.IsPrint
            Dim bBwPrint As Boolean = objEdit.TrackSetting.BwPrint.IsPrint
            Dim bColorSend As Boolean = objEdit.TrackSetting.ColorSend.IsSend
            Dim bCounterRelay As Boolean = objEdit.IsExecuteCounterClear
            Dim bIsAccountStop As Boolean = objEdit.TrackSetting.IsAccountStop
            Dim bIsEnable As Boolean = objEdit.TrackSetting.CopyCustomPattern.IsEnable
            Dim bIsEnableS As Boolean = objEdit.TrackSetting.ScanCustomPattern.IsEnable
            Dim bColorPrintO As Boolean = objOriginalInfo.TrackSetting.ColorPrint.IsPrint
            Dim bBwPrintO As Boolean = objOriginalInfo.TrackSetting.BwPrint.IsPrint
            Dim bColorSendO As Boolean = objOriginalInfo.TrackSetting.ColorSend.IsSend
            Dim bCounterRelayO As Boolean = objOriginalInfo.IsExecuteCounterClear
            Dim bIsAccountStopO As Boolean = objOriginalInfo.TrackSetting.IsAccountStop
            Dim bIsEnableO As Boolean = objOriginalInfo.TrackSetting.CopyCustomPattern.IsEnable
            Dim bIsEnableSO As Boolean = objOriginalInfo.TrackSetting.ScanCustomPattern.IsEnable

            objEditState.PasswordText.Move(objEdit.TrackSetting.TrackPassword, objOriginalInfo.TrackSetting.TrackPassword)

            objEditState.TrackInfoText.Move(objEdit.TrackSetting.TrackInfo, objOriginalInfo.TrackSetting.TrackInfo)

            objEditState.ColorEnabledCheck.Move(bColorPrint, bColorPrintO)
            objEditState.BwEnabledCheck.Move(bBwPrint, bBwPrintO)
            objEditState.ColorSendEnabledCheck.Move(bColorSend, bColorSendO)

            objEditState.LimitSetting.Move(objEdit.TrackSetting, objOriginalInfo.TrackSetting, bCounterRelay, bCounterRelayO)

            objEditState.BoxLimitSetting.Move(objEdit.TrackSetting, objOriginalInfo.TrackSetting)
            objEditState.AccountStopSetting.Move(bIsAccountStop, bIsAccountStopO)
            'New 2007/05/29
            objEditState.CopyCustomPatternEnable.Move(bIsEnable, bIsEnableO)
            objEditState.ScanCustomPatternEnable.Move(bIsEnableS, bIsEnableSO)
            objEditState.CopyCustomPattern.Move(objEdit.TrackSetting.CopyCustomPattern.CustomPattern, objOriginalInfo.TrackSetting.CopyCustomPattern.CustomPattern)
            objEditState.ScanCustomPattern.Move(objEdit.TrackSetting.ScanCustomPattern.CustomPattern, objOriginalInfo.TrackSetting.ScanCustomPattern.CustomPattern)


            'ジョブのチェックボックスの状態変更
            objEditState.CopyEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnableCopy2, objOriginalInfo.TrackSetting.FunctionLimit.EnableCopy2)
            objEditState.FaxEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnableFaxSend2, objOriginalInfo.TrackSetting.FunctionLimit.EnableFaxSend2)
            objEditState.PrintEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnablePrint2, objOriginalInfo.TrackSetting.FunctionLimit.EnablePrint2)
            objEditState.ScanEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnableScan2, objOriginalInfo.TrackSetting.FunctionLimit.EnableScan2)
            objEditState.PrintSendEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnablePrintSend2, objOriginalInfo.TrackSetting.FunctionLimit.EnablePrintSend2)

            objEdit.TrackSetting.ColorPrint.IsPrint = bColorPrint
            objEdit.TrackSetting.BwPrint.IsPrint = bBwPrint
            objEdit.TrackSetting.ColorSend.IsSend = bColorSend
            objEdit.IsExecuteCounterClear = bCounterRelay
            objEdit.TrackSetting.IsAccountStop = bIsAccountStop
            objEdit.TrackSetting.CopyCustomPattern.IsEnable = bIsEnable
            objEdit.TrackSetting.ScanCustomPattern.IsEnable = bIsEnableS
            objOriginalInfo.TrackSetting.ColorPrint.IsPrint = bColorPrintO
            objOriginalInfo.TrackSetting.BwPrint.IsPrint = bBwPrintO
            objOriginalInfo.TrackSetting.ColorSend.IsSend = bColorSendO
            objOriginalInfo.IsExecuteCounterClear = bCounterRelayO
            objOriginalInfo.TrackSetting.IsAccountStop = bIsAccountStopO
            objOriginalInfo.TrackSetting.CopyCustomPattern.IsEnable = bIsEnableO
            objOriginalInfo.TrackSetting.ScanCustomPattern.IsEnable = bIsEnableSO
            ' A track failing Validator becomes ErrorData; otherwise a selection index past the
            ' end of the baseline collection becomes Add (e.g. with 5 baseline tracks, index 5
            ' gives 6 > 5); otherwise the track is NoEdit when it Equals its baseline and Edit
            ' when it does not.
            If Not Utility.CTrack.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objOriginalInfo, intSelectedIndex, m_DeviceInfo.DeviceData.Authentication.TrackCollection, strMessage) Then

                objOriginalInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.ErrorData

            ElseIf intSelectedIndex + 1 > GetOriginalCollection().Count Then
                objOriginalInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add
            Else

                If objOriginalInfo.Equals(GetOriginalInfo(intSelectedIndex)) Then
                    objOriginalInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEdit
                Else
                    objOriginalInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Builds the merged track for MultiEdit from a Copy of the first selected track, then passes
    ''' the copy's values and each further selected track's values to the matching objEditState
    ''' Compare calls. The copy's TrackName is set to "T" first, leaving the stored first track
    ''' untouched; with one selection the loop does not run and the copy is returned as it is.
    ''' </summary>
    Private Function GetList(ByVal objEditState As Setting.Authentication.Parameter.CTrackEditState) As DataObjectV751.Device.UserAuth.CTrackInfo
        'データ取得
        intObjectIndex = SelectedObjectIndex(0)
        Dim objEditInfo As DataObjectV751.Device.UserAuth.CTrackInfo = GetObject.Copy()
        objEditInfo.TrackSetting.TrackName = "T"
        For intCount As Integer = 1 To lstTrack.SelectedItems.Count - 1
            Dim objInfo As DataObjectV751.Device.UserAuth.CTrackInfo
            intObjectIndex = SelectedObjectIndex(intCount)
            objInfo = GetObject()


            ' These seven flags are saved before the Compare calls and restored after them, so
            ' objEditInfo leaves each pass with the values it had at its start whatever the calls
            ' do to those properties.
            Dim bColorPrint As Boolean = objEditInfo.TrackSetting.ColorPrint.IsPrint
            Dim bBwPrint As Boolean = objEditInfo.TrackSetting.BwPrint.IsPrint
            Dim bColorSend As Boolean = objEditInfo.TrackSetting.ColorSend.IsSend
            Dim bIsExecuteCounterClear As Boolean = objEditInfo.IsExecuteCounterClear
            Dim bIsAccountStop As Boolean = objEditInfo.TrackSetting.IsAccountStop
            Dim iIsEnable As Boolean = objEditInfo.TrackSetting.CopyCustomPattern.IsEnable
            Dim iIsEnableS As Boolean = objEditInfo.TrackSetting.ScanCustomPattern.IsEnable

            objEditState.PasswordText.Compare(objEditInfo.TrackSetting.TrackPassword, objInfo.TrackSetting.TrackPassword)
            objEditState.TrackInfoText.Compare(objEditInfo.TrackSetting.TrackInfo, objInfo.TrackSetting.TrackInfo)
            objEditState.ColorEnabledCheck.Compare(objEditInfo.TrackSetting.ColorPrint.IsPrint, objInfo.TrackSetting.ColorPrint.IsPrint)
            objEditState.BwEnabledCheck.Compare(objEditInfo.TrackSetting.BwPrint.IsPrint, objInfo.TrackSetting.BwPrint.IsPrint)
            objEditState.ColorSendEnabledCheck.Compare(objEditInfo.TrackSetting.ColorSend.IsSend, objInfo.TrackSetting.ColorSend.IsSend)

            objEditState.LimitSetting.Compare(objEditInfo.TrackSetting, objInfo.TrackSetting, bIsExecuteCounterClear, objInfo.IsExecuteCounterClear)
            objEditState.BoxLimitSetting.Compare(objEditInfo.TrackSetting, objInfo.TrackSetting)
            objEditState.AccountStopSetting.Compare(objEditInfo.TrackSetting.IsAccountStop, objInfo.TrackSetting.IsAccountStop)
            'Copy Custom Pattern (New 2007/05/22)
            objEditState.CopyCustomPatternEnable.Compare(objEditInfo.TrackSetting.CopyCustomPattern.IsEnable, objInfo.TrackSetting.CopyCustomPattern.IsEnable)
            objEditState.ScanCustomPatternEnable.Compare(objEditInfo.TrackSetting.ScanCustomPattern.IsEnable, objInfo.TrackSetting.ScanCustomPattern.IsEnable)
            objEditState.CopyCustomPattern.Compare(objEditInfo.TrackSetting.CopyCustomPattern.CustomPattern, objInfo.TrackSetting.CopyCustomPattern.CustomPattern)
            objEditState.ScanCustomPattern.Compare(objEditInfo.TrackSetting.ScanCustomPattern.CustomPattern, objInfo.TrackSetting.ScanCustomPattern.CustomPattern)

            objEditState.CopyEnabledCheck.Compare(objEditInfo.TrackSetting.FunctionLimit.EnableCopy2, objInfo.TrackSetting.FunctionLimit.EnableCopy2)
            objEditState.ScanEnabledCheck.Compare(objEditInfo.TrackSetting.FunctionLimit.EnableScan2, objInfo.TrackSetting.FunctionLimit.EnableScan2)
            objEditState.FaxEnabledCheck.Compare(objEditInfo.TrackSetting.FunctionLimit.EnableFaxSend2, objInfo.TrackSetting.FunctionLimit.EnableFaxSend2)
            objEditState.PrintEnabledCheck.Compare(objEditInfo.TrackSetting.FunctionLimit.EnablePrint2, objInfo.TrackSetting.FunctionLimit.EnablePrint2)
            objEditState.PrintSendEnabledCheck.Compare(objEditInfo.TrackSetting.FunctionLimit.EnablePrintSend2, objInfo.TrackSetting.FunctionLimit.EnablePrintSend2)
            ' 明示的にネゲートされるため、一旦記憶した既存値を戻しておく
            objEditInfo.TrackSetting.ColorPrint.IsPrint = bColorPrint
            objEditInfo.TrackSetting.BwPrint.IsPrint = bBwPrint
            objEditInfo.TrackSetting.ColorSend.IsSend = bColorSend
            objEditInfo.IsExecuteCounterClear = bIsExecuteCounterClear
            objEditInfo.TrackSetting.IsAccountStop = bIsAccountStop
            'カスタムパターン
            objEditInfo.TrackSetting.CopyCustomPattern.IsEnable = iIsEnable
            objEditInfo.TrackSetting.ScanCustomPattern.IsEnable = iIsEnableS
        Next

        Return objEditInfo
    End Function
    ''' <summary>
    ''' The DeviceDataB02 track collection is the baseline used for EditFlag decisions and delete
    ''' handling; this class never writes to it.
    ''' </summary>
    Private Function GetOriginalCollection() As DataObjectV751.Device.UserAuth.CTrackInfoCollection
        Return m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection

    End Function
    ''' <summary>
    ''' Returns the baseline track at a collection index, or Nothing when the index lies past its
    ''' end, which marks a track with no baseline.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV751.Device.UserAuth.CTrackInfo
        If intIndex > GetOriginalCollection().Count - 1 Then
            Return Nothing
        Else
            Return GetOriginalCollection()(intIndex)

        End If

    End Function
    ''' <summary>
    ''' Edits the single selected track. The dialog gets a Copy of the live track and, for
    ''' comparison, a default track when the live one is in error or newly added, otherwise a Copy
    ''' of its baseline; the comparison track's TrackID decides the box count shown.
    ''' </summary>
    Private Sub SingleEdit()
        Dim formTrackEdit As New Track.FEdit(m_ParameterInfo, m_DeviceInfo, True)

        intObjectIndex = SelectedObjectIndex(0)
        '新規追加時にのみ、画面上の配列座標を設定

        formTrackEdit.ListIndex = intObjectIndex

        'データを設定します
        formTrackEdit.EditTrackInfo = GetObject.Copy()

        Dim objOriginalInfo As DataObjectV751.Device.UserAuth.CTrackInfo

        ' Error tracks and Add tracks are compared against defaults; the Else branch calls Copy on
        ' GetOriginalInfo's result, so it relies on a baseline existing at the same index.
        If GetObject.IsError Then
            objOriginalInfo = New DataObjectV751.Device.UserAuth.CTrackInfo
            objOriginalInfo.SetDefault()

        ElseIf GetObject.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add Then
            objOriginalInfo = New DataObjectV751.Device.UserAuth.CTrackInfo
            objOriginalInfo.SetDefault()
        Else
            objOriginalInfo = GetOriginalInfo(intObjectIndex).Copy()
        End If

        '比較用オリジナルデータを設定します
        formTrackEdit.OriginalTrackInfo = objOriginalInfo

        formTrackEdit.TrackBoxCount = Utility.CTrack.GetTrackBoxCount(objOriginalInfo.TrackSetting.TrackID, m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList)


        ' 明示的にステータスをセットする必要がある場合,プロパティから設定

        If (formTrackEdit.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            ' The flag is chosen by position and comparison, not from the old flag: past the end
            ' of the baseline means Add, equal to the baseline means NoEdit, otherwise Edit; the
            ' result then replaces the live entry at intObjectIndex, which must still hold the
            ' index set above.
            If intObjectIndex + 1 > GetOriginalCollection().Count Then
                formTrackEdit.EditTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add
            ElseIf formTrackEdit.EditTrackInfo.Equals(GetOriginalInfo(intObjectIndex)) Then
                formTrackEdit.EditTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEdit
            Else
                formTrackEdit.EditTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit
            End If
            GetObject = formTrackEdit.EditTrackInfo


            ' AllValidator rechecks the whole working collection together with the baseline, not
            ' only the edited track.
            Utility.CTrack.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection, m_DeviceInfo.IsMonoMachine)

            'データ数を取得する
            GetDataCount()

            'データを表示する
            UpDateListView()

        End If

        'ボタン状態制御
        SetButtonsEnabled()

        formTrackEdit.Dispose()
        formTrackEdit = Nothing

        lstTrack.Focus()
        'ツリー更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub
    ''' <summary>
    ''' Asks Utility.CTrack.DataCount for the maximum, entry, empty and total counter counts, keeps
    ''' the entry and empty counts in the fields other methods read, shows the entry and maximum
    ''' counts in the label and returns the entry count; the total counter count is discarded.
    ''' </summary>
    Private Function GetDataCount() As Integer
        Dim intTotalCounterCount As Integer = 0

        Dim intMaxCount As Integer = 0
        Utility.CTrack.DataCount(m_DeviceInfo.DeviceData.Authentication, intMaxCount, myEntryCount, myEmptyCount, intTotalCounterCount)
        'データ件数を表示する
        DispEntryCount(myEntryCount, intMaxCount)

        Return myEntryCount
    End Function
    Private Sub DispEntryCount(ByVal intEntryCount As Integer, ByVal intMaxCount As Integer)

        ' With 3 entries and a maximum of 20 this gives "3 / 20" followed by myItemUnit, which
        ' starts with a space.
        lblTrackItemCount.Text = intEntryCount.ToString() & mySpltUnit & intMaxCount.ToString() & myItemUnit

    End Sub
    ''' <summary>
    ''' Applies a deleted track's box option to its boxes in DeviceData: each box that is not
    ''' Private, belongs to the track's TrackID and is a Group box is marked Delete for "Delete", or
    ''' for "Public" is marked Edit, made Public and has its creator name cleared. Any other option
    ''' changes nothing; the result is True when at least one box changed.
    ''' </summary>
    Private Function UpdataBoxStatus4DeleteTrack(ByVal objTrack As DataObjectV751.Device.UserAuth.CTrackInfo, ByVal BoxOption As String) As Boolean

        Dim Changed As Boolean = False
        With m_DeviceInfo.DeviceData
            For iLoop As Integer = 0 To .DeviceBox.UserBoxList.Count - 1
                'Privateボックス以外
                If .DeviceBox.UserBoxList(iLoop).ComInf.BoxAttribute.Attribute <> "Private" Then
                    'Trackの違うボックスは操作対象としない
                    If .DeviceBox.UserBoxList(iLoop).TrackID.Equals(objTrack.TrackSetting.TrackID) Then
                        If .DeviceBox.UserBoxList(iLoop).ComInf.BoxAttribute.Attribute = "Group" Then

                            If BoxOption = "Delete" Then
                                .DeviceBox.UserBoxList(iLoop).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete
                                Changed = True
                            Else
                                If BoxOption = "Public" Then
                                    .DeviceBox.UserBoxList(iLoop).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit
                                    .DeviceBox.UserBoxList(iLoop).ComInf.BoxAttribute.Attribute = "Public"
                                    .DeviceBox.UserBoxList(iLoop).CreateInf.UserName = ""
                                    Changed = True
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        End With
        Return Changed
    End Function

    ''' <summary>
    ''' Deletes the selected tracks in three stages: a confirmation whose form depends on whether
    ''' any selected track owns boxes, a backward pass that removes or marks each track, and then
    ''' tag renumbering, revalidation and a full refresh.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ls As DataObjectV751.Device.UserAuth.CTrackInfo, Idx4ListView As Integer
        Dim TrackID As String
        Dim TrackDeleteError As System.Collections.Hashtable = New System.Collections.Hashtable
        Dim boxUpDate As Boolean = False
        Dim WarningAlert As Boolean = False                 '警告確認メッセージのフラグ
        Dim BoxOption As String = String.Empty

        '--->
        'ここで警告確認メッセージを出す
        'Me.TrackBoxCountと同じ
        For Idx4ListView = lstTrack.SelectedItems.Count - 1 To 0 Step -1
            ' The first selected track found owning boxes sets WarningAlert and ends the scan; the
            ' box-delete dialog then asks once for all selected tracks.
            ls = SelectedObject(Idx4ListView)
            If CountOwnerBox(ls.TrackSetting.TrackID) > 0 Then
                WarningAlert = True
                Exit For
            End If
        Next

        If WarningAlert = True Then
            Dim frmDeleteUserBoxAtDlt As common.FDialogBoxDelete = New common.FDialogBoxDelete(m_ParameterInfo, "")
            frmDeleteUserBoxAtDlt.HelpKeyWord = "/data/PSDA_1deviceAuthSetting.html#track"
            frmDeleteUserBoxAtDlt.ParentType = "track"
            If frmDeleteUserBoxAtDlt.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Choosing box deletion also sets UserTrackBoxDeleteON on the parameter info;
                ' otherwise the boxes are to be made public. Cancelling either prompt returns
                ' before anything changes.
                If frmDeleteUserBoxAtDlt.BOXDeleteOption Then
                    BoxOption = "Delete"
                    m_ParameterInfo.UserTrackBoxDeleteON = True '削除フラグは常にONにしておく
                Else
                    BoxOption = "Public"
                End If
            Else
                Exit Sub
            End If
        Else
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
                '何もせずに進む
            Else
                Exit Sub
            End If
        End If
        '<---

        For Idx4ListView = lstTrack.SelectedItems.Count - 1 To 0 Step -1
            ' Walking the selection from its end keeps lower selection positions valid while rows
            ' of tracks without a baseline are removed inside the loop.
            ls = SelectedObject(Idx4ListView)
            ' A track with an ID that is not Nothing, empty or "0" and that owns more than 150
            ' boxes is skipped and its name stored under its TrackID, so two selected tracks with
            ' the same ID give a single entry; every other selected track is deleted.
            If Not ls.TrackSetting.TrackID Is Nothing AndAlso ls.TrackSetting.TrackID.Length > 0 AndAlso
                Not ls.TrackSetting.TrackID.Equals("0") AndAlso CountOwnerBox(ls.TrackSetting.TrackID) > 150 Then
                TrackDeleteError.Item(ls.TrackSetting.TrackID) = ls.TrackSetting.TrackName
            Else
                Dim objOriginalInfo As DataObjectV751.Device.UserAuth.CTrackInfo
                ' No baseline at the track's index means there is nothing on the baseline side to
                ' delete, so the track is removed from TrackCollection and its row dropped; a
                ' track with a baseline stays in the collection marked Delete, with its box option
                ' recorded and applied to its boxes.
                objOriginalInfo = GetOriginalInfo(SelectedObjectIndex(Idx4ListView))

                TrackID = ls.TrackSetting.TrackID

                If objOriginalInfo Is Nothing Then

                    m_DeviceInfo.DeviceData.Authentication.TrackCollection.Remove(ls)

                    Dim tagIndex As Integer
                    tagIndex = lstTrack.SelectedIndices(Idx4ListView)
                    lstTrack.Items(tagIndex).Selected = False
                    lstTrack.Items(tagIndex).Remove()

                Else
                    ls.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete
                    ls.TrackSetting.TrackID = TrackID
                    ' BoxOption is still empty when the plain yes/no prompt was used, i.e. no
                    ' selected track owned boxes; "Public" is then recorded as the box operation.
                    If BoxOption = String.Empty Then BoxOption = "Public"
                    ls.TrackSetting.BoxOperation = BoxOption
                    ' The Or keeps boxUpDate True once any deleted track changed a box.
                    boxUpDate = boxUpDate Or Me.UpdataBoxStatus4DeleteTrack(ls, BoxOption)
                End If

                ' When the device shows track settings for users, users assigned to this track
                ' lose the assignment, for removed and marked tracks alike.
                If Utility.CUser.IsVisibleTrackSetting(m_DeviceInfo) Then
                    delUserTrack(TrackID)
                End If

            End If
        Next

        ' Tracks kept back for owning too many boxes are reported once after the loop: with
        ' several, each name becomes its own line ahead of a list message; a single name fills a
        ' message of its own. Both messages are formatted with 151.
        If TrackDeleteError.Count > 0 Then
            Dim trackdeleteErrorMessage As String = ""

            If (TrackDeleteError.Count > 1) Then
                For Each TrackName As String In TrackDeleteError.Values
                    trackdeleteErrorMessage = trackdeleteErrorMessage & String.Format(library.CResource.GetResource("Message_Error_Tracks", "", ""), System.Convert.ToString(TrackName)) + System.Environment.NewLine
                Next
                myMessageBox.ShowErrorMsgJapanese(trackdeleteErrorMessage + String.Format(library.CResource.GetResource("Message_Error_TooMachTrackslist", "", ""), 151), "")
            Else
                For Each TrackName As String In TrackDeleteError.Values
                    trackdeleteErrorMessage = System.Convert.ToString(TrackName)
                Next
                myMessageBox.ShowErrorMsgJapanese(String.Format(library.CResource.GetResource("Message_Error_TooMachTrackBox", "", ""), trackdeleteErrorMessage, 151), "")
            End If
        End If

        ' After rows were removed, tags are renumbered 0 to Count-1 as strings, which
        ' GetObjectIndex accepts because Convert.ToInt32 parses them; this pairs row i with
        ' collection entry i and so needs exactly as many rows as tracks.
        If m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count > 0 Then
            For Idx4ListView = 0 To m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count - 1
                lstTrack.Items(Idx4ListView).Tag = Idx4ListView.ToString()
            Next
        End If

        '残ったTrackの整合性チェック
        Utility.CTrack.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection, m_DeviceInfo.IsMonoMachine)

        'データ数取得
        GetDataCount()
        'リスト表示
        UpDateListView()
        'ボタン状態制御
        SetButtonsEnabled()
        lstTrack.Focus()

        ' Other views are told about deleted tracks before the tree update, which here passes True
        ' as its last argument, unlike the other UpdateTree calls in this class.
        m_ParameterInfo.UpdateListViewByDeleteTrackAuth()

        'ツリー更新用
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, True)

    End Sub


#End Region

#Region " クラス内共通処理 "
    ''' <summary>
    ''' Reads or replaces the working track at intObjectIndex; callers set intObjectIndex just
    ''' before, usually through GetObjectIndex or SelectedObjectIndex.
    ''' </summary>
    Private Property GetObject() As DataObjectV751.Device.UserAuth.CTrackInfo
        Get
            Return m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV751.Device.UserAuth.CTrackInfo)
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex) = Value
        End Set
    End Property
    ''' <summary>
    ''' Tag holds the collection index, as an Integer from DispListView or a String after a delete;
    ''' Convert.ToInt32 handles both.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        'ListViewItemのタグに設定されているデータオブジェクトのコレクションのインデックスを取得します。
        Return System.Convert.ToInt32(intListViewItem.Tag)
    End Function
    ''' <summary>
    ''' Returns the track behind the n-th selected row, or Nothing when the list is empty or nothing
    ''' is selected; as a side effect intObjectIndex points at that track.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV751.Device.UserAuth.CTrackInfo
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then
            Return Nothing
        End If
        Return GetObject()

    End Function
    ''' <summary>
    ''' Gives -1 for an empty list or an empty selection, otherwise the n-th selected row's tag
    ''' index; n must be below the selection count.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        'リストビューが空の場合、負の数を返します。
        If lstTrack.Items.Count = 0 Then
            Return -1
        End If

        'リストビューのアイテムが選択されていない場合、負の数を返します。
        If lstTrack.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstTrack.SelectedItems(intSelectedIndex))
    End Function
    ''' <summary>
    ''' Sets every action's enabled state from the selection. With nothing selected only add can be
    ''' on, depending on free slots; with one row, edit, delete and copy need an existing track that
    ''' is not deleted; with several rows, delete and copy need no deleted track and edit also needs
    ''' every track to be an entry. Paste needs clipboard tracks and free slots, column setup is
    ''' always on, and a selected error track finally turns copy off.
    ''' </summary>
    Public Sub SetButtonsEnabled()

        '追加ボタンは常にEnable（データ一杯の時を除く）
        '削除・編集・コピーボタンはデータが選択されているときにEnableとする。
        'コピー前に全データの空情報をチェックする
        Dim objDataEmptyStatus As CParameterInfo.DataEmptyStatus = GetEmptyUnder()

        '選択されているデータ情報の状態に応じて、ボタンの制御を行います。
        Dim objDataExistStatus As CParameterInfo.DataExistStatus
        Dim bolDataAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        '起動直後、選択項目が無いためここで初期化
        objDataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        bolDataAllEdited = False
        bolDeleted = False

        Select Case lstTrack.SelectedItems.Count
            Case 0
                ' 未選択
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                ' IsDataFull returns True while myEmptyCount is not zero, so add stays enabled as
                ' long as free slots remain.
                SetEnabledAddButton(Me.IsDataFull())
                SetEnabledCopyButton(False)

            Case 1
                ' 1項目選択
                GetSelectedRowStatus(objDataExistStatus, bolDataAllEdited, bolDeleted)

                Dim cImp As DataObjectV751.Device.UserAuth.CTrackInfo

                cImp = SelectedObject(0)

                ' A selected track that does not exist gets edit, delete and copy disabled, while
                ' add still follows the free slots.
                If SelectedObject(0) IsNot Nothing AndAlso cImp.IsExist() Then
                    'データ存在の場合
                    SetEnabledEditButton(Not bolDeleted) 'データ初期状態の場合 ' バグNo.658 ######
                    SetEnabledDeleteButton(Not bolDeleted) 'データ初期状態の場合 ' バグNo.658 ######
                    SetEnabledAddButton(Me.IsDataFull())
                    SetEnabledCopyButton(Not bolDeleted) 'データ初期状態の場合 ' バグNo.658 ######
                Else
                    '空の場合
                    SetEnabledEditButton(False) 'データ初期状態の場合 ' バグNo.658 ######
                    SetEnabledDeleteButton(False) 'データ初期状態の場合 ' バグNo.658 ######
                    SetEnabledAddButton(Me.IsDataFull())
                    SetEnabledCopyButton(False) 'データ初期状態の場合 ' バグNo.658 ######
                End If

            Case Else
                ' 複数項目選択
                GetSelectedRowStatus(objDataExistStatus, bolDataAllEdited, bolDeleted)

                SetEnabledEditButton(bolDataAllEdited And Not bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledAddButton(Me.IsDataFull())
                SetEnabledCopyButton(Not bolDeleted)

        End Select
        'データ情報コピーしているかによって、ペーストボタンを制御します。
        SetEnabledPasteButton(IsExistCopyData(objDataEmptyStatus))

        '表示項目設定ボタンは、常にEnable
        SetEnabledSetDispItemButton(True)

        ' This runs last, so an ErrorData or ErrorDataEditOK track anywhere in the selection
        ' disables copy whatever the cases above chose.
        If True = Me.isSelectedErrorData Then
            SetEnabledCopyButton(False)
        End If
    End Sub
    ''' <summary>
    ''' LimitOver when no slot is free, Normal otherwise; IsExistCopyData allows paste only for
    ''' Normal.
    ''' </summary>
    Private Function GetEmptyUnder() As CParameterInfo.DataEmptyStatus
        If Not Me.IsDataFull() Then
            Return CParameterInfo.DataEmptyStatus.LimitOver
        Else
            Return CParameterInfo.DataEmptyStatus.Normal
        End If
    End Function
    ''' <summary>
    ''' True as soon as one selected track is ErrorData or ErrorDataEditOK; leaves intObjectIndex at
    ''' the last track checked.
    ''' </summary>
    Private Function isSelectedErrorData() As Boolean
        For Each lvTrack As ListViewItem In lstTrack.SelectedItems
            intObjectIndex = GetObjectIndex(lvTrack)
            Select Case GetObject.EditFlag
                Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.ErrorData
                    Return True
                Case DataObjectV751.Device.Common.CEnumDefine.EEditFlag.ErrorDataEditOK
                    Return True
            End Select
        Next
        Return False
    End Function


    ''' <summary>
    ''' Paste is possible only when the main view's track clipboard holds something and free slots
    ''' remain.
    ''' </summary>
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If m_ParameterInfo.FDeviceView.ClipBoardCountTrack() = 0 Then
            Return False

        ElseIf objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then  'When empty of box data can not paste.
            Return False

        Else

            Return True

        End If
    End Function
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        If objDataEmpty <> CParameterInfo.DataEmptyStatus.Normal Then
            Return False
        Else
            Return True
        End If
    End Function
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        If objDataExist <> CParameterInfo.DataExistStatus.ExistEntryData Then
            Return False
        Else
            Return True
        End If
    End Function
    Private Function IsDataFull() As Boolean
        If myEmptyCount <> 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Counts entry, existing and deleted tracks over the selection and reports whether any exists,
    ''' whether all are entries and whether any is deleted. A selected row with no track resets the
    ''' outputs to no data, not all edited and not deleted and ends early. For example, three
    ''' selected tracks of which one is deleted give bolDeleted True, which disables edit, delete
    ''' and copy when several rows are selected.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, ByRef bolAllEdited As Boolean, ByRef bolDeleted As Boolean)
        Dim intListViewIndex As Integer

        Dim intEditedDataCount As Integer = 0
        Dim intExistCount As Integer = 0
        Dim intDeleteCount As Integer = 0
        For intListViewIndex = 0 To lstTrack.SelectedItems.Count - 1
            If SelectedObject(intListViewIndex) Is Nothing Then
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
                bolAllEdited = False
                bolDeleted = False
                Exit Sub
            End If
            Dim cImp As DataObjectV751.Device.UserAuth.CTrackInfo
            cImp = SelectedObject(intListViewIndex)

            If cImp.IsEntry Then
                intEditedDataCount += 1
            End If
            If cImp.IsExist Then
                intExistCount += 1
            End If
            If cImp.IsDeleted Then
                intDeleteCount += 1
            End If

        Next

        'いずれかの項目が存在しない場合
        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        'すべての項目が編集可能な場合
        If intEditedDataCount = lstTrack.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        'いずれかの項目が削除済みの場合
        If intDeleteCount > 0 Then
            bolDeleted = True
        Else
            bolDeleted = False
        End If

    End Sub
    ''' <summary>
    ''' Each of these setters switches the view's button, its context menu item and the main view's
    ''' menu item together so the three agree; copy and paste have only the two menu items.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
        Me.btnDelete_Acs.Enabled = blnEnabled
        Me.ctmRemove.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledAddButton(ByVal blnEnabled As Boolean)
        Me.btnAdd_AcsD.Enabled = blnEnabled
        Me.ctmAppend.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditAdd.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledSetDispItemButton(ByVal blnEnabled As Boolean)
        Me.btnListColumnSetting_AcsD.Enabled = blnEnabled
        Me.ctmListColumnSetting.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuListColumnSetting.Enabled = blnEnabled
    End Sub
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        Me.ctmCopy.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        Me.ctmPaste.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub
    Private Sub lstTrack_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Me.SetButtonsEnabled()

    End Sub

    Private Sub lstTrack_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.SetButtonsEnabled()

    End Sub
    ''' <summary>
    ''' Clears counters for the selected tracks, or for all tracks when nothing is selected. The
    ''' counts of switched-on limits are recomputed for that target and stored in
    ''' myResultCounterLimitSetting before FCounterClear opens; on OK each target track is updated
    ''' and its row redrawn in place.
    ''' </summary>
    Public Sub ClearCounterProcess()

        If m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoData", "")
            Exit Sub
        End If

        ' These values only seed the ByRef arguments; GetCountType zeroes the three limit counts
        ' and sets the data count for either target, so numbers from a previous run do not carry
        ' over.
        Dim intTotalSettingItemCount As Integer = myResultCounterLimitSetting.TotalSettingItemCount
        Dim intColorSettingItemCount As Integer = myResultCounterLimitSetting.ColorSettingItemCount
        Dim intBwSettingItemCount As Integer = myResultCounterLimitSetting.BwSettingItemCount
        Dim intListCount As Integer = myResultCounterLimitSetting.DataCount

        myResultCounterLimitSetting.SelectedItemCount = lstTrack.SelectedItems.Count
        If myResultCounterLimitSetting.SelectedItemCount > 0 Then
            myResultCounterLimitSetting.Target = Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem
        Else
            myResultCounterLimitSetting.Target = Setting.Authentication.CResultCounterLimitSetting.TargetType.AllItem
        End If

        ' 対象となる項目の判定
        GetCountType(myResultCounterLimitSetting.Target, intTotalSettingItemCount, intColorSettingItemCount, intBwSettingItemCount, intListCount)

        myResultCounterLimitSetting.TotalSettingItemCount = intTotalSettingItemCount
        myResultCounterLimitSetting.ColorSettingItemCount = intColorSettingItemCount
        myResultCounterLimitSetting.BwSettingItemCount = intBwSettingItemCount
        myResultCounterLimitSetting.DataCount = intListCount

        Dim CounterClearControl As Track.FCounterClear

        CounterClearControl = New Track.FCounterClear(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

        If CounterClearControl.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Select Case myResultCounterLimitSetting.Target
                Case Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem
                    ' 選択されている項目すべて
                    For intCount As Integer = 0 To lstTrack.SelectedItems.Count - 1
                        myResultCounterLimitSetting.UpdateCounterClearSettingTrack(SelectedObject(intCount))
                        DispListViewItem(lstTrack.SelectedItems(intCount))
                    Next
                Case Setting.Authentication.CResultCounterLimitSetting.TargetType.AllItem
                    ' 全項目
                    For tagIndex As Integer = 0 To lstTrack.Items.Count - 1
                        ' For all items the row index is used directly as the collection index,
                        ' which holds because DispListView builds rows in collection order and a
                        ' delete renumbers tags the same way.
                        intObjectIndex = tagIndex
                        myResultCounterLimitSetting.UpdateCounterClearSettingTrack(GetObject)
                        DispListViewItem(lstTrack.Items(tagIndex))
                    Next
                Case Else
            End Select
        End If

        SetButtonsEnabled()

        CounterClearControl.Dispose()
        CounterClearControl = Nothing

        lstTrack.Focus()
        'ツリー更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
    ''' <summary>
    ''' Same flow as ClearCounterProcess with FCounterLimit: on OK each target track receives the
    ''' new limit settings, passing the AuthSetting.UserAndTrack value, and its row is redrawn.
    ''' </summary>
    Public Sub CounterLimitSettingProcess()

        If m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoData", "")
            Exit Sub
        End If

        Dim intTotalSettingItemCount As Integer = myResultCounterLimitSetting.TotalSettingItemCount
        Dim intColorSettingItemCount As Integer = myResultCounterLimitSetting.ColorSettingItemCount
        Dim intBwSettingItemCount As Integer = myResultCounterLimitSetting.BwSettingItemCount
        Dim intListCount As Integer = myResultCounterLimitSetting.DataCount

        myResultCounterLimitSetting.SelectedItemCount = lstTrack.SelectedItems.Count
        If myResultCounterLimitSetting.SelectedItemCount > 0 Then
            myResultCounterLimitSetting.Target = Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem
        Else
            myResultCounterLimitSetting.Target = Setting.Authentication.CResultCounterLimitSetting.TargetType.AllItem
        End If

        ' 対象となる項目の判定
        GetCountType(myResultCounterLimitSetting.Target, intTotalSettingItemCount, intColorSettingItemCount, intBwSettingItemCount, intListCount)

        myResultCounterLimitSetting.TotalSettingItemCount = intTotalSettingItemCount
        myResultCounterLimitSetting.ColorSettingItemCount = intColorSettingItemCount
        myResultCounterLimitSetting.BwSettingItemCount = intBwSettingItemCount
        myResultCounterLimitSetting.DataCount = intListCount

        Dim LimitSettingControl As Track.FCounterLimit

        LimitSettingControl = New Track.FCounterLimit(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

        If LimitSettingControl.ShowDialog() = Windows.Forms.DialogResult.OK Then


            'すでに編集されている場合（前の画面に一度戻り、再度出力している場合)
            Select Case myResultCounterLimitSetting.Target
                Case Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem
                    ' 選択されている項目すべて
                    For intCount As Integer = 0 To lstTrack.SelectedItems.Count - 1
                        myResultCounterLimitSetting.UpdateLimitSettingTrack(SelectedObject(intCount), m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                        DispListViewItem(lstTrack.SelectedItems(intCount))
                    Next
                Case Setting.Authentication.CResultCounterLimitSetting.TargetType.AllItem
                    '全項目
                    For tagIndex As Integer = 0 To lstTrack.Items.Count - 1
                        intObjectIndex = tagIndex
                        myResultCounterLimitSetting.UpdateLimitSettingTrack(GetObject, m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                        DispListViewItem(lstTrack.Items(tagIndex))
                    Next
                Case Else
            End Select
        End If

        SetButtonsEnabled()

        LimitSettingControl.Dispose()
        LimitSettingControl = Nothing

        lstTrack.Focus()
        'ツリー更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Counts, over the selected rows or over all rows, how many tracks have the total, color and
    ''' black-and-white limits switched on, and sets intDataCount to the number of rows counted. For
    ''' example three selected tracks, two with a total limit and one with a color limit, give 2, 1,
    ''' 0 and 3; any other target leaves the limit counts at zero and intDataCount unchanged.
    ''' </summary>
    Private Sub GetCountType(ByVal objTargetType As GUI.Setting.Authentication.CResultCounterLimitSetting.TargetType, ByRef intTotalLimitOnCount As Integer, ByRef intColorLimitOnCount As Integer, ByRef intBwLimitOnCount As Integer, ByRef intDataCount As Integer)
        intTotalLimitOnCount = 0
        intColorLimitOnCount = 0
        intBwLimitOnCount = 0

        Select Case objTargetType
            Case Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem
                intDataCount = lstTrack.SelectedItems.Count
                For intCount As Integer = 0 To lstTrack.SelectedItems.Count - 1
                    Dim objTrackSetting As DataObjectV751.Device.UserAuth.Parameter.CTrackSetting = SelectedObject(intCount).TrackSetting
                    If objTrackSetting.TotalPrint.IsLimitOn Then
                        intTotalLimitOnCount += 1
                    End If
                    If objTrackSetting.ColorPrint.IsLimitOn Then
                        intColorLimitOnCount += 1
                    End If
                    If objTrackSetting.BwPrint.IsLimitOn Then
                        intBwLimitOnCount += 1
                    End If
                Next intCount

            Case Setting.Authentication.CResultCounterLimitSetting.TargetType.AllItem
                intDataCount = lstTrack.Items.Count
                For intCount As Integer = 0 To lstTrack.Items.Count - 1
                    intObjectIndex = intCount
                    If GetObject.TrackSetting.TotalPrint.IsLimitOn Then
                        intTotalLimitOnCount += 1
                    End If
                    If GetObject.TrackSetting.ColorPrint.IsLimitOn Then
                        intColorLimitOnCount += 1
                    End If
                    If GetObject.TrackSetting.BwPrint.IsLimitOn Then
                        intBwLimitOnCount += 1
                    End If
                Next intCount

            Case Else


        End Select
    End Sub

    ''' <summary>
    ''' Double-click and the context menu items below go through the buttons' PerformClick, so each
    ''' action has a single handler.
    ''' </summary>
    Private Sub lstTrack_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.btnEdit_AcsD.PerformClick()

    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnListColumnSetting_AcsD.PerformClick()
    End Sub

    Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnAdd_AcsD.PerformClick()
    End Sub
    ''' <summary>
    ''' Pastes clipboard tracks. GetPasteEnableData returns those usable on this device; from the
    ''' first selected row, or from the end when nothing is selected, each one overwrites the next
    ''' row whose track does not exist, or is appended while the entry count is below the maximum.
    ''' Each placed track is validated, then the list is rebuilt and the earlier selection restored.
    ''' </summary>
    Public Sub PasteProcess()
        Dim isMono As Boolean = False
        ' コピーデバイスと貼り付けデバイスの種類を判定する
        '  2つのデバイスがモノクロ機(フルカラー機)同士または複数機種をサポートする機器(フルカラー機のみ)の場合
        Dim objPasteEnableData As DataObjectV751.Device.UserAuth.CTrackInfoCollection
        isMono = m_DeviceInfo.IsMonoMachine
        objPasteEnableData = Utility.CTrack.GetPasteEnableData(m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo(), m_ParameterInfo.FDeviceView.ClipBoardPasteTrack(), m_DeviceInfo, m_DeviceManagementInfo)

        ' A count mismatch means some copied tracks cannot go to this device; No cancels, Yes
        ' continues with the rest, and nothing happens if none remain.
        If objPasteEnableData.Count <> m_ParameterInfo.FDeviceView.ClipBoardCountTrack() Then
            If myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = DialogResult.No Then
                Exit Sub
            End If
        End If

        If objPasteEnableData.Count = 0 Then
            Exit Sub
        End If

        '貼り付け先項目idx
        Dim intType As Integer

        'カーソルがある場所をトップとしてIDXを取得する
        If lstTrack.SelectedItems.Count = 0 Then
            ' With nothing selected the search starts past the last row and finds nothing, so
            ' every track is appended.
            intType = lstTrack.Items.Count
        Else
            intType = lstTrack.SelectedIndices(0)
        End If

        Dim intPasteItemIndex As Integer, intStart As Integer
        Dim strMessage As String = ""

        Dim intEntryCount As Integer = 0, intEmptyCount As Integer = 0, intTotalCounterCount As Integer = 0, intMaxCount As Integer = 0

        '2007/08/16 メッセージ表示無し
        'Object数のチェックは fDeviceView.vbの方でカウントNGの場合、paste禁止にすることになった

        Dim SelectedIndeces(lstTrack.SelectedItems.Count) As Integer

        ' SelectedIndeces was declared with upper bound equal to the selection count, so slot 0
        ' stays unused and selected rows go into slots 1 to n: rows 2 and 4 give 0, 2, 4, and with
        ' no selection the upper bound is 0 and no reselection happens.
        If lstTrack.SelectedItems.Count > 0 Then
            For intListViewIndex As Integer = 0 To lstTrack.SelectedItems.Count - 1
                SelectedIndeces(intListViewIndex + 1) = lstTrack.SelectedIndices(intListViewIndex) ' ListView上の選択中項目
            Next
        End If

        'データ数を取得する*****************************************
        Dim ItemName As String
        Dim ItemOp As DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Dim ItemIndeces As Integer                                 ' ListViewに設定するカレントインデックス

        ' Counts are taken once before the loop; intEntryCount is raised by hand on each append so
        ' the maximum check sees earlier appends, while overwrites leave it unchanged.
        Utility.CTrack.DataCount(m_DeviceInfo.DeviceData.Authentication, intMaxCount, intEntryCount, intEmptyCount, intTotalCounterCount)   'End of Add 2013/03/18

        For intPasteItemIndex = 0 To objPasteEnableData.Count - 1
            '貼り付けIDXを取得する()
            intStart = SearchPasteItemByList(intType)

            ' A negative result means no free row at or after intType; the track is then appended
            ' if the entry count allows, else the loop ends and the remaining tracks are dropped.
            ' With a maximum of 20 and 19 entries, one append succeeds and the next ends the loop.
            If intStart < 0 Then
                '代入先が存在してない場合、追加する
                If intEntryCount >= intMaxCount Then
                    Exit For
                End If
                '追加する
                m_DeviceInfo.DeviceData.Authentication.TrackCollection.Add(objPasteEnableData(intPasteItemIndex).Copy())
                intEntryCount += 1 ' Add 2013/03/18 Track件数のカウントアップ
                ItemIndeces = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count - 1    ' ListView上のカレントIndex
                ' An appended track takes the new collection count as its TrackID, e.g. the fifth
                ' track gets "5"; an overwritten slot keeps the TrackID of the empty track it
                ' replaces.
                ItemName = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count.ToString()
                ItemOp = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add      ' ListViewの状態
            Else
                '代入先を上書きする
                ItemIndeces = intStart
                ItemName = m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces).TrackSetting.TrackID
                ItemOp = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit  ' ListViewの状態

                m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces) = objPasteEnableData(intPasteItemIndex).Copy()
            End If
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces).EditFlag = ItemOp
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces).TrackSetting.TrackID = ItemName
            ' Every placed track gets the flag and ID chosen above with counter clear off;
            ' Validator may then turn the flag into ErrorData.
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces).IsExecuteCounterClear = False

            Dim track As DataObjectV751.Device.UserAuth.CTrackInfo = m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces)
            ' 整合性の取れていない項目だった場合は、エラーマークを設定します。
            If Not Utility.CTrack.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, track, ItemIndeces, m_DeviceInfo.DeviceData.Authentication.TrackCollection, strMessage) Then
                m_DeviceInfo.DeviceData.Authentication.TrackCollection(ItemIndeces).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.ErrorData
            End If
            ' The next search starts one row after the slot just filled; after an append intStart
            ' is -1, so it starts again at row 0. Rows are rebuilt only after the loop, so every
            ' search sees the rows as they were before the paste.
            intType = intStart + 1
        Next

        '表示します******************************************************
        DispListView()
        ' DispListView selected row 0; clearing that lets the loop below restore exactly the rows
        ' selected before the paste.
        lstTrack.SelectedItems.Clear()

        If SelectedIndeces.GetUpperBound(0) > 0 Then
            For intListViewIndex As Integer = 1 To SelectedIndeces.GetUpperBound(0)
                lstTrack.Items(SelectedIndeces(intListViewIndex)).Selected = True 'リストビューの選択を維持する
            Next
        End If

        ' 件数表示をする
        GetDataCount() 'データ数取得 データのセットによる表示  ' 追加 2008/08/29 ここに追加

        'データ情報設定済み行表示ーーーーーーーーーーーー
        SetButtonsEnabled()

        'アイテムを全選択した時のタグのデータがなぜか消えてするﾊﾞｸﾞに対策
        lstTrack.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        '****************************************************************

    End Sub
    ''' <summary>
    ''' Returns the first row at or after intFirstListIndex whose track does not exist, or -1 when
    ''' the start is past the last row or no such row follows; leaves intObjectIndex at the last
    ''' track checked.
    ''' </summary>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        Dim intListViewIndex As Integer
        Dim intFoundIndex As Integer = -1

        '指定されたインデックスがリストビューのインデックスの範囲外の場合、空データがないものとします。
        If intFirstListIndex <= lstTrack.Items.Count - 1 Then
            For intListViewIndex = intFirstListIndex To lstTrack.Items.Count - 1
                intObjectIndex = GetObjectIndex(lstTrack.Items(intListViewIndex))
                If Not GetObject.IsExist() Then
                    intFoundIndex = intListViewIndex
                    Exit For
                End If
            Next intListViewIndex
        End If

        Return intFoundIndex
    End Function
    ''' <summary>
    ''' Puts a Copy of each selected track that is an entry onto the main view's track clipboard,
    ''' skipping the others, then refreshes enablement so paste can turn on.
    ''' </summary>
    Public Sub CopyProcess()

        'データ情報設定済み行表示ーーーーーーーーーーーー
        '選択されているデータ情報をコピー配列へコピーする

        'ネットワークチェックに変更　2007/10/19 Start ↓
        Dim intCount As Integer
        Dim objSource As DataObjectV751.Device.UserAuth.CTrackInfo
        Dim objTargetCollection As New DataObjectV751.Device.UserAuth.CTrackInfoCollection

        For intCount = 0 To lstTrack.SelectedItems.Count - 1
            ' SelectedObject(intCount) を遅延初期化で実現する(チェックボックスの値を再現するため)
            objSource = SelectedObject(intCount).Copy()
            If objSource.IsEntry Then
                objTargetCollection.Add(objSource)
            End If
        Next intCount
        'ネットワークチェックに変更　2007/10/19 End ↑
        m_ParameterInfo.FDeviceView.ClipBoardCopyTrack(objTargetCollection)


        ' ボタンのEnable制御
        SetButtonsEnabled()
    End Sub

    Private Sub ctmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CopyProcess()
    End Sub

    Private Sub ctmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.PasteProcess()
    End Sub

    ''' <summary>
    ''' Removes the assignment to track strID from each user that is not deleted and has that
    ''' TrackID and a non-empty TrackName, then compares the user with its DeviceDataB02 baseline
    ''' found by AuthNo: a NoEdit user that now differs becomes Edit, an Edit user that now matches
    ''' becomes NoEdit, and other flags, or users with an empty AuthNo, keep their flag.
    ''' </summary>
    Private Sub delUserTrack(ByVal strID As String)

        Dim i As Integer
        With m_DeviceInfo.DeviceData.Authentication
            For i = 0 To .UserCollection.Count - 1
                If Not .UserCollection(i).IsDeleted AndAlso .UserCollection(i).AuthUserSetting.TrackID = strID AndAlso Not .UserCollection(i).AuthUserSetting.TrackName.Equals("") Then
                    .UserCollection(i).AuthUserSetting.TrackID = ""
                    .UserCollection(i).AuthUserSetting.TrackName = ""
                    Dim objUserInfo As DataObjectV751.Device.UserAuth.CUserInfo

                    Try
                        If Not .UserCollection(i).AuthUserSetting.AuthNo.Equals("") Then
                            ' AuthNo is parsed with Convert.ToInt32 and the Try has only a
                            ' Finally, so a parse failure leaves this method as an exception.
                            objUserInfo = m_DeviceInfo.DeviceDataB02.Authentication.UserCollection.ItemByAuthNo(System.Convert.ToInt32(.UserCollection(i).AuthUserSetting.AuthNo)).Copy()
                            If .UserCollection(i).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEdit Then
                                If Not objUserInfo Is Nothing AndAlso Not .UserCollection(i).Equals(objUserInfo) Then
                                    .UserCollection(i).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit
                                End If

                            Else
                                If .UserCollection(i).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Edit Then
                                    If Not objUserInfo Is Nothing AndAlso .UserCollection(i).Equals(objUserInfo) Then
                                        .UserCollection(i).EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.NoEdit
                                    End If
                                End If
                            End If
                        End If
                    Finally
                        objUserInfo = Nothing
                    End Try
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Number of entries in the list that DeviceData's UserBoxList.ItemByTrackID returns for this
    ''' ID; 0 for a Nothing or empty ID or when nothing is returned. Delete uses it both to decide
    ''' on the box prompt and to hold back tracks owning more than 150 boxes.
    ''' </summary>
    Private Function CountOwnerBox(ByVal sTrackID As String) As Integer
        If sTrackID Is Nothing OrElse sTrackID.Length = 0 Then Return 0

        Dim ubl As DataObjectV751.Device.Box.CUserBoxList = Nothing
        With m_DeviceInfo.DeviceData.DeviceBox
            ubl = .UserBoxList.ItemByTrackID(sTrackID)
            If ubl Is Nothing Then Return 0
            Return ubl.Count
        End With
    End Function

#End Region

End Class
End Namespace
