' Shows the department entries of m_DeviceInfo.DeviceData.Authentication.TrackCollection in
' lstTrack and lets the user add, edit, delete, copy, paste, clear counters and set counter limits
' on them. Each row's Tag holds its entry's index in that working collection, and the field
' intObjectIndex acts as a shared cursor: methods set it and then read or write the entry through
' GetObject. EditFlag values come from comparing entries with the loaded copy in DeviceDataB02.
' After a change, GetDataCount refreshes the counts, the rows are redrawn, SetButtonsEnabled
' resets the controls and UpdateTree refreshes the tree.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Track
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity

Namespace GUI.MdiChild.AuthSetting
Public Class MfpTrackSetting
    Inherits AbstractMfpView

#Region "メンバーフィールド定義"
    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As CMessageBox

    ''' <summary>カウント単位</summary>
    Private myItemUnit As String

    ''' <summary>カウントスプリッわ</summary>
    Private mySpltUnit As String

    ''' <summary>未使用カウント</summary>
    Private myEmptyCount As Integer

    ''' <summary>使用可能カウント</summary>
    Private myEntryCount As Integer

    ''' <summary>
    ''' One instance lives as long as the form and is handed to both the counter clear dialog and
    ''' the counter limit dialog, so its target scope and counts carry from one call to the next.
    ''' IsMonochrom is taken from the device once, in myInit, and is not refreshed afterwards.
    ''' </summary>
    Private myResultCounterLimitSetting As CResultCounterLimitSetting


    ''' <summary>
    ''' Shared cursor into the working track collection, used by the GetObject property for both get
    ''' and set. SelectedObject, DispListViewItem, GetCountType, isSelectedErrorData and
    ''' SearchPasteItemByList all overwrite it. Set it right before each GetObject use, and do not
    ''' expect it to keep its value across a call to another method of this class.
    ''' </summary>
    Private intObjectIndex As Integer

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ                                           <br/>
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        ' myInit reads the inherited m_DeviceInfo and m_ParameterInfo, as well as controls that
        ' InitializeComponent creates, such as lblTrackItemCount and lstTrack. Keep the order base
        ' constructor, then InitializeComponent, then myInit.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化
        myInit()
    End Sub

#End Region

#Region "Init関数"
    ''' <summary>
    ''' 初期処理を行います。                                                            <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub myInit()
        '-- メッセージボックス
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The counter settings object is created here rather than per dialog, so the counts and
        ' target stored in it persist between ClearCounterProcess and CounterLimitSettingProcess
        ' calls.
        myResultCounterLimitSetting = New CResultCounterLimitSetting()
        myResultCounterLimitSetting.IsMonochrom = m_DeviceInfo.IsMonoMachine

        'コントロール設定
        CFormUtility.SetControlStyle(Me, ToolTip1)
        ' The style helper gets the tooltip component and the resource helper gets the track
        ' context menu. Both run before InitListView, which also passes EditContextMenuTrack to
        ' the list view setup.
        CFormUtility.SetResourceContext(Me, EditContextMenuTrack)

        '表示項目情報の初期化
        InitListView()

        'カウント単位の初期化
        myItemUnit = New String(" "c, 1) & lblTrackItemCount.Text
        'カウントスプリッの初期化
        mySpltUnit = New String(" "c, 1) & "/" & New String(" "c, 1)
        ' MouseUp and KeyUp re-evaluate the button and menu states after the selection may have
        ' changed. DoubleClick routes to the edit button, so it follows the same 0, 1 or many
        ' selection branches as btnEdit_AcsD_Click.
        AddHandler lstTrack.MouseUp, AddressOf lstTrack_MouseUp
        AddHandler lstTrack.KeyUp, AddressOf lstTrack_KeyUp
        AddHandler lstTrack.DoubleClick, AddressOf lstTrack_DoubleClick
    End Sub

#End Region

#Region "プロパティ"

#End Region

#Region "メソッド"

#Region "InitListView関数"
    ''' <summary>
    ''' 部門一覧の初期化処理を行う。                                       <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub InitListView()
        ' Applies the list style, context menu and icon images to lstTrack. Then the columns are
        ' rebuilt from m_ParameterInfo.TrackListColumn, which DispListView and DispListViewItem
        ' use later to decide which sub-items exist.
        CFormUtility.SetListViewStyle(lstTrack, EditContextMenuTrack, ctlIconList.Items, True)
        ' Column layout comes from TrackListColumn. The row-building loops must use the same
        ' collection, because sub-item positions depend on which columns are visible.
        CTrack.ResetListColumns(m_ParameterInfo.TrackListColumn, lstTrack)
    End Sub
#End Region

#Region "DispTrackList関数"
    ''' <summary>
    ''' 部門一覧への登録可否判定<br/>
    ''' </summary>
    ''' <param name="objTrackInfo">表示チェックするユーザー情報(CTrackInfoクラス)</param>
    ''' <returns>判定結果(True:一覧に表示する  False:一覧に表示しな)</returns>
    ''' <remarks>
    ''' 一覧への表示判定を行う<br/>
    ''' </remarks>
    Private Function IsView(ByVal objTrackInfo As CTrackInfo) As Boolean
        'DO NOTHING
        Return True
    End Function

#End Region

#Region "GetItemData関数"
    ''' <summary>
    ''' 指定された部門情報とコントロールのプロパティにより表示文字列を取得する<br/>
    ''' </summary>
    ''' <param name="objTrackInfo">部門情報</param>
    ''' <param name="intItemNo">コントロールのプロパティ</param>
    ''' <returns>表示文字列</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetItemData(ByVal objTrackInfo As CTrackInfo, _
                                 ByVal intItemNo As Integer) As String
        ' intItemNo is the column's ItemNo from TrackListColumn, not its position on screen. 0
        ' gives the status text, 1 the title, 2 to 7 print and function permissions, 8 to 10
        ' counter limits, 11 the password, 12 the box count, 13 the box limit and 14 the account
        ' stop text. Any other number gives an empty string.
        Select Case intItemNo
            Case 0
                ' The status text is derived from EditFlag. This is the text that shows whether an
                ' entry is added, updated, deleted or in error.
                Return m_ParameterInfo.GetStatusMessage(objTrackInfo.EditFlag)
            Case 1
                '現在接続している機器のアドレスブック種類によって部門のタイトルが可変となる
                If m_ParameterInfo.IsTrackTypePassword(m_DeviceInfo) = True Then
                    ' When the parameter info reports a password-type track for this device, the
                    ' title column shows TrackInfo instead of TrackName. The same column number
                    ' therefore shows different fields on different devices.
                    Return objTrackInfo.TrackSetting.TrackInfo
                End If

                Return objTrackInfo.TrackSetting.TrackName
            Case 2
                Return m_ParameterInfo.GetTrackPrintEnabled(objTrackInfo.TrackSetting)
            Case 3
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
                ' The total counter is read with the device's mono flag. The colour and
                ' black-and-white counters below are instead read with the UserAndTrack setting
                ' from the authentication settings.
                Return m_ParameterInfo.GetCounterLimit(objTrackInfo.TrackSetting.TotalPrint.IsLimitOn, _
                                                       objTrackInfo.TrackSetting.TotalPrint.Limit, _
                                                       objTrackInfo.TrackCounter.TotalCounter(m_DeviceInfo.IsMonoMachine))
            Case 9
                Return m_ParameterInfo.GetCounterLimit(objTrackInfo.TrackSetting.ColorPrint.IsLimitOn, _
                                                       objTrackInfo.TrackSetting.ColorPrint.Limit, _
                                                       objTrackInfo.TrackCounter.ColorCounter(m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack))
            Case 10
                Return m_ParameterInfo.GetCounterLimit(objTrackInfo.TrackSetting.BwPrint.IsLimitOn, _
                                                       objTrackInfo.TrackSetting.BwPrint.Limit, _
                                                       objTrackInfo.TrackCounter.BwCounter(m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack))
            Case 11
                Return objTrackInfo.TrackSetting.TrackPassword
            ' Case 13 is placed before case 12 in the source. Select Case matches by value, not by
            ' order, so both cases are reached.
            Case 13
                Return m_ParameterInfo.GetBoxLimit(objTrackInfo.TrackSetting.BoxNumberLimit.IsLimitOn, _
                                                   objTrackInfo.TrackSetting.BoxNumberLimit.Limit)
            Case 14
                ' Only the exact string "On" counts as stopped. Any other value, including an
                ' empty string, shows the non-stop text.
                If objTrackInfo.TrackSetting.AccountStop = "On" Then
                    Return m_ParameterInfo.AccountStop
                Else
                    Return m_ParameterInfo.AccountNonStop
                End If
            Case 12
                ' The box count is taken from the loaded box list in DeviceDataB02, not the
                ' working one. Boxes added or removed in this session are therefore not reflected
                ' until the data is reloaded.
                Return CTrack.GetTrackBoxCount(objTrackInfo.TrackSetting.TrackID, m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList).ToString()
            Case Else
                Return ""
        End Select
    End Function
#End Region

#Region "ListView更新関数"
    ''' <summary>
    ''' 一覧を更新                                                                       <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub DispListView()
        Dim intColumn As Integer
        Dim intDataObjIndex As Integer = 0
        Dim objListViewItem As ListViewItem

        ' The wait cursor is reset at the end of this method. An exception thrown in the loop
        ' would leave it set, because there is no Finally.
        Me.Cursor = Cursors.WaitCursor
        lstTrack.BeginUpdate()
        lstTrack.SelectedIndices.Clear()
        lstTrack.Items.Clear()
        ' Removing the sorter keeps rows in collection order. This matters because Tags are
        ' numbered consecutively below, and GetCountType and ClearCounterProcess treat a row's
        ' list position as its collection index.
        lstTrack.ListViewItemSorter = Nothing

        ' IsView returns True for every entry, so every entry gets a row and each Tag equals the
        ' entry's position in the collection. For example, the fifth entry gets Tag 4.
        For Each objTrackInfo As CTrackInfo In m_DeviceInfo.DeviceData.Authentication.TrackCollection
            If (IsView(objTrackInfo) = True) Then
                ' The item text is the status column (ItemNo 0), and its icon comes from the
                ' authentication icon list for this entry.
                objListViewItem = lstTrack.Items.Add(GetItemData(objTrackInfo, 0), Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objTrackInfo))
                ' Column 0 is skipped because it is the item text itself. Hidden columns add no
                ' sub-item, so with columns 1 and 3 visible a row has sub-items 1 and 2 only.
                ' DispListViewItem relies on this packing.
                For intColumn = 1 To m_ParameterInfo.TrackListColumn.Count - 1
                    If (m_ParameterInfo.TrackListColumn.Item(intColumn).ColumnVisible = True) Then
                        objListViewItem.SubItems.Add(GetItemData(objTrackInfo, m_ParameterInfo.TrackListColumn.Item(intColumn).ItemNo))
                    End If
                Next intColumn
                ' The Tag holds an Integer here, while btnDelete_Acs_Click later stores String
                ' tags. GetObjectIndex converts either form.
                objListViewItem.Tag = intDataObjIndex
                intDataObjIndex += 1
            End If
        Next objTrackInfo

        lstTrack.EndUpdate()

        ' After the Clear calls above no row can be selected yet. So whenever the list is
        ' non-empty, the first row ends up selected.
        If lstTrack.Items.Count > 0 Then
            If lstTrack.SelectedItems.Count = 0 Then
                lstTrack.Items(0).Selected = True
            End If
        End If

        ' SetButtonsEnabled reads myEmptyCount from the previous GetDataCount call, so callers
        ' that change the collection run GetDataCount before this refresh, as the load handler and
        ' btnAdd_AcsD_Click do.
        SetButtonsEnabled()
        GetDataCount()
        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "DispListViewItem関数"
    ''' <summary>
    ''' 指定のリストアイテムを更新<br/>
    ''' </summary>
    ''' <param name="objListViewItem">更新するリストアイテム</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Updates one existing row in place, without rebuilding the list. The row must have been
        ' built with the same visible columns, or the sub-item index below can run past the row's
        ' sub-items.
        Dim objTrackInfo As CTrackInfo
        Dim intColumn As Integer
        Dim intSubitemIndex As Integer = 0

        ' Moves the shared cursor to this row's entry, so the GetObject read on the next line
        ' fetches the matching CTrackInfo.
        intObjectIndex = GetObjectIndex(objListViewItem) 'Tagからリスト内のオブジェクトのインデックスを取り出す
        objTrackInfo = GetObject 'オブジェクトをリストから取り出す
        objListViewItem.ImageIndex = Setting.Authentication.UserControl.UCtlIconListAuth.GetImageIndex(objTrackInfo)

        ' Sub-item 0 is the item's own text, so the status text is written there, directly to the
        ' item.
        objListViewItem.SubItems(intSubitemIndex).Text = GetItemData(objTrackInfo, 0) 'ステータス
        For intColumn = 1 To m_ParameterInfo.TrackListColumn.Count - 1 '部門名から
            If (m_ParameterInfo.TrackListColumn.Item(intColumn).ColumnVisible = True) Then
                ' The sub-item index advances only for visible columns. This mirrors the packing
                ' in DispListView, so the nth visible column writes to sub-item n.
                intSubitemIndex += 1
                objListViewItem.SubItems(intSubitemIndex).Text = GetItemData(objTrackInfo, _
                                                                             m_ParameterInfo.TrackListColumn.Item(intColumn).ItemNo)
            End If
        Next intColumn

    End Sub
#End Region

#Region "UpDateListView関数"
    Private Sub UpDateListView()
        ' Redraws every row from its Tag without re-reading the collection's length. Rows whose
        ' entries were appended since the last DispListView call stay missing until DispListView
        ' runs.
        For Each objListViewItem As ListViewItem In lstTrack.Items
            DispListViewItem(objListViewItem)
        Next objListViewItem
    End Sub
#End Region

#Region "リサイズ処理"
    ''' <summary>フォームのサイズが変わったとき発生する</summary>
    Private Sub MfpTrackSetting_SizeChanged(ByVal sender As Object, _
                                            ByVal e As System.EventArgs)
    End Sub

#End Region

#Region "ロード完了時処理"
    ''' <summary>
    ''' ロード完了時処理                            <br/>
    ''' </summary>
    ''' <param name="sender">MfpTrackSetting</param>
    ''' <param name="e">Enent</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub MfpTrackSetting_Load(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs)
        ' Counts are fetched before the list is built, so the SetButtonsEnabled call inside
        ' DispListView sees the current empty count on first display.
        GetDataCount()
        '一覧データの表示
        DispListView()
    End Sub

#End Region

#Region "ボタン制御処理"

#Region "表示項目設定ボタン押下処理"
    ''' <summary>
    ''' 表示項目設定ボタンクリック処理。                                               <br/>
    ''' </summary>
    ''' <param name="sender">btnListColumnSetting_Acs  btnListColumnSetting_AcsD</param>
    ''' <param name="e">Enent</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnListColumnSetting_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs)

        ' The dialog is given the current column collection and the help folder. On OK it supplies
        ' a replacement collection that replaces the stored one.
        Dim FormListSetting As New FListColumnSetting(m_ParameterInfo.TrackListColumn, m_ParameterInfo.HelpFolderPath)
        Try
            ' Any exception in this block is caught by the empty Catch and not reported. The
            ' Finally still disposes the dialog.
            If (FormListSetting.ShowDialog = DialogResult.OK) Then
                ' The new column set replaces the stored one before the columns are rebuilt and
                ' before DispListView runs. All three steps read m_ParameterInfo.TrackListColumn,
                ' so this order keeps the headers and sub-items aligned.
                m_ParameterInfo.TrackListColumn = FormListSetting.ListColumnCollection
                CTrack.ResetListColumns(m_ParameterInfo.TrackListColumn, lstTrack)

                ' Column widths are reapplied after the reset, then rows are rebuilt, because the
                ' visible-column packing may have changed.
                CParameterInfo.ChangeListViewSize(m_ParameterInfo.TrackListColumn, lstTrack)
                '一覧データの表示
                DispListView()
                ' The tree is refreshed with all three flags False. Only the delete path in this
                ' class passes True as the last argument.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        Catch
        Finally
            FormListSetting.Dispose()
            FormListSetting = Nothing
        End Try
    End Sub
#End Region

#Region "部門追加ボタン押下処理"
    ''' <summary>
    ''' 部門追加ボタンクリック処理。                                                   <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnAdd_AcsD_Click(ByVal sender As Object, _
                                  ByVal e As System.EventArgs)
        ' The template settings decide the source of the new entry: either the default template is
        ' applied automatically, or the user picks one in the template list dialog.
        Dim objTemplate = m_ParameterInfo.FDeviceView.GetTemplate
        Dim objTrackInfoNew As CTrackInfo = Nothing
        ' Read once and used both for the template conversion and for resetting the print limits
        ' below.
        Dim blnMonochrom As Boolean = m_DeviceInfo.IsMonoMachine

        '自動適用している場合
        If objTemplate.TrackTemplateAutoApply = True Then
            ' Converts the stored template into a new CTrackInfo. The list item is chosen using
            ' DefaultIndex from TrackTemplateList.
            objTrackInfoNew = V50toV719.UserAuth.CTrack.ConvertItem(objTemplate.TrackTemplateListV50.Item(objTemplate.TrackTemplateList.DefaultIndex).Template, objTrackInfoNew, blnMonochrom)
        Else
            '自動適用していない場合、「一括登録テンプレート適用選択」画面を表示
            Dim objTrackTemplateFList As New Template.FList(m_ParameterInfo, m_DeviceInfo, True)
            If objTrackTemplateFList.ShowDialog = DialogResult.OK Then
                ' When the template dialog is cancelled, objTrackInfoNew stays Nothing, and the
                ' whole edit step below is skipped.
                objTrackInfoNew = V50toV719.UserAuth.CTrack.ConvertItem(objTrackTemplateFList.SelectedTemplateV50.Template, objTrackInfoNew, blnMonochrom)
            End If
            objTrackTemplateFList.Dispose()
            objTrackTemplateFList = Nothing
        End If

        If (objTrackInfoNew Is Nothing = False) Then
            ' On a mono machine both the black-and-white and colour print settings are reset to
            ' their defaults, whatever the template held.
            If blnMonochrom Then
                objTrackInfoNew.TrackSetting.BwPrint.SetDefault()
                objTrackInfoNew.TrackSetting.ColorPrint.SetDefault()
            End If
            'EditFlagを1:新規登録にしてダイアログにデータを渡す
            '2009/03/10対応 ダイアログでのEditFlagの設定は、新規作成時は「1」のまま
            Dim dlgEdit As New FEdit(m_ParameterInfo, m_DeviceInfo, True)
            ' While the dialog is open the entry is flagged FromTemplate and IsDisplayValue is
            ' off. After OK they become AddData and True.
            objTrackInfoNew.IsDisplayValue = False
            objTrackInfoNew.EditFlag = CEnumDefine.EEditFlag.FromTemplate
            ' The list count is the index the new row will get once it is appended, so the dialog
            ' sees its future position.
            dlgEdit.ListIndex = lstTrack.Items.Count
            ' The dialog receives two separate copies, one to edit and one to compare against.
            ' objTrackInfoNew itself is left unchanged.
            dlgEdit.EditTrackInfo = objTrackInfoNew.Copy
            dlgEdit.OriginalTrackInfo = objTrackInfoNew.Copy
            ' A new department owns no boxes yet, so the box count is zero.
            dlgEdit.TrackBoxCount = 0
            If (dlgEdit.ShowDialog = DialogResult.OK) Then
                'EditFlagを3:未編集にしてデーターベースに追加、一覧に追加
                '2009/03/10対応 EditFlagを3:新規追加にしてデータベースに追加
                'この時点では既存のデータを使用している可能性があるので、強制的に
                '新規の場合は追加フラグを立てる。
                dlgEdit.EditTrackInfo.EditFlag = CEnumDefine.EEditFlag.AddData
                dlgEdit.EditTrackInfo.IsDisplayValue = True
                ' The edited entry is appended to the end of the working collection. That is why
                ' the last row is the one selected afterwards.
                m_DeviceInfo.DeviceData.Authentication.TrackCollection.Add(dlgEdit.EditTrackInfo)
                Dim intCount As Integer = GetDataCount()
                DispListView()
                ' Clears whatever DispListView selected, which is the first row, so that only the
                ' new last row remains selected.
                ClearSelectedRow()
                ' The new department was appended to the collection, so the last row is
                ' selected.
                lstTrack.Items(lstTrack.Items.Count - 1).Selected = True
                SetButtonsEnabled()

                ' Runs only when the entry was added; a cancelled edit leaves the tree as it was.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
            dlgEdit.Dispose()
            dlgEdit = Nothing
        End If
        'フォーカスをlstTrackに設定
        lstTrack.Focus()
    End Sub
#End Region

#Region "一覧上の全ての選択項目クリア"
    ''' <summary>
    ''' Deselects each selected row. In a ListView, changing Selected updates the selection
    ''' collection while it is being iterated.
    ''' </summary>
    Private Sub ClearSelectedRow()
        For Each item As Object In lstTrack.SelectedItems
            CType(item, ListViewItem).Selected = False
        Next
    End Sub
#End Region

#Region "部門編集ボタン押下処理"
    ''' <summary>
    ''' 部門編集ボタンクリック処理。                                                   <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, _
                                   ByVal e As System.EventArgs)

        ' No selection shows an error. One row opens the full editor through SingleEdit. Two or
        ' more rows go to MultiEdit, which edits only the fields that GetList finds shared.
        Select Case lstTrack.SelectedItems.Count
            Case 0
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Case 1
                SingleEdit()
            Case Else
                MultiEdit()
        End Select

    End Sub
#End Region

#Region "MultiEdit関数"
    ''' <summary>
    ''' 複数行選択の場合の編集処理をするメソッド  <br/>
    ''' </summary>
    Private Sub MultiEdit()
        ' GetList merges the selected entries into one object and records, in objEditState, which
        ' fields differ between them. The dialog then shows that merged object.
        Dim objList As CTrackInfo
        Dim objEditState As New CTrackEditState
        objList = GetList(objEditState)
        Dim objOriginal As New CTrackInfo
        ' The comparison base is a default entry, not a real one, because several entries are
        ' being edited at once.
        objOriginal.SetDefault()
        Dim dlgEdit As New FEdit(m_ParameterInfo, m_DeviceInfo, False)

        ' -1 tells the dialog that no single list position applies; the False constructor argument
        ' also differs from single edit.
        dlgEdit.ListIndex = -1
        dlgEdit.EditState = objEditState
        dlgEdit.EditTrackInfo = objList
        dlgEdit.OriginalTrackInfo = objOriginal
        dlgEdit.TrackBoxCount = 0
        If (dlgEdit.ShowDialog = DialogResult.OK) Then
            ' The dialog's result is spread back onto every selected entry according to the edit
            ' state. UpDateListView then redraws rows in place, since no rows are added or
            ' removed.
            SetList(dlgEdit.EditTrackInfo, objEditState)
            UpDateListView()
            lstTrack.Focus()
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
        dlgEdit.Dispose()
        dlgEdit = Nothing
    End Sub
#End Region

#Region "SetList関数"
    ''' <summary>
    ''' 選択されているすべてのオブジェクトに変更内容をコピーするメソッド  <br/>
    ''' 処理はCTrackEditStateの内容で決定                                  <br/>
    ''' </summary>
    ''' <param name="objEdit">編集内容が反映されたオブジェクト</param>
    ''' <param name="objEditState">編集ステートオブジェクト</param>
    Private Sub SetList(ByVal objEdit As CTrackInfo, _
                        ByVal objEditState As CTrackEditState)
        ' Copies the multi-edit result onto each selected entry field by field. Each field's state
        ' object decides through Move whether the edited value replaces the entry's value. After
        ' that, each entry is validated and given a new EditFlag.
        Dim objDataObj As CTrackInfo
        Dim intObjIndex As Integer
        Dim strErroeMessage As String = ""
        Dim intIndex As Integer

        ' The loop walks the selection in the order ListView reports it, and sets the shared
        ' cursor so that GetObject returns each selected entry in turn.
        For intIndex = 0 To lstTrack.SelectedItems.Count - 1
            intObjIndex = SelectedObjectIndex(intIndex)
            intObjectIndex = intObjIndex
            objDataObj = GetObject
            ' Boolean properties on both objects are copied into locals, passed to Move, and then
            ' written back from the locals in the later block. Whatever the locals hold after the
            ' Move calls is what the properties end up holding.
            Dim Temp_objEditTrackColorPrintIsPrint As Boolean = objEdit.TrackSetting.ColorPrint.IsPrint
            Dim Temp_objEditTrackBwPrintIsPrint As Boolean = objEdit.TrackSetting.BwPrint.IsPrint
            Dim Temp_objEditTrackColorSendIsSend As Boolean = objEdit.TrackSetting.ColorSend.IsSend
            Dim Temp_objEditTrackIsExecuteCounterClear As Boolean = objEdit.IsExecuteCounterClear
            Dim Temp_objEditTrackAccountStop As Boolean = objEdit.TrackSetting.IsAccountStop
            Dim Temp_objEditTrackCopyCustomPatternIsEnable As Boolean = objEdit.TrackSetting.CopyCustomPattern.IsEnable
            Dim Temp_objEditTrackScanCustomPatternIsEnable As Boolean = objEdit.TrackSetting.ScanCustomPattern.IsEnable

            Dim Temp_objDataObjTrackColorPrintIsPrint As Boolean = objDataObj.TrackSetting.ColorPrint.IsPrint
            Dim Temp_objDataObjTrackBwPrintIsPrint As Boolean = objDataObj.TrackSetting.BwPrint.IsPrint
            Dim Temp_objDataObjTrackColorSendIsSend As Boolean = objDataObj.TrackSetting.ColorSend.IsSend
            Dim Temp_objDataObjTrackIsExecuteCounterClear As Boolean = objDataObj.IsExecuteCounterClear
            Dim Temp_objDataObjTrackAccountStop As Boolean = objDataObj.TrackSetting.IsAccountStop
            Dim Temp_objDataObjTrackCopyCustomPatternIsEnable As Boolean = objDataObj.TrackSetting.CopyCustomPattern.IsEnable
            Dim Temp_objDataObjTrackScanCustomPatternIsEnable As Boolean = objDataObj.TrackSetting.ScanCustomPattern.IsEnable

            ' Each field is handled by its own state object, and LimitSetting and BoxLimitSetting
            ' receive the whole TrackSetting. The limit state also gets both counter-clear flags,
            ' so counter clearing follows the limit fields.
            objEditState.PasswordText.Move(objEdit.TrackSetting.TrackPassword, objDataObj.TrackSetting.TrackPassword)
            objEditState.TrackInfoText.Move(objEdit.TrackSetting.TrackInfo, objDataObj.TrackSetting.TrackInfo)
            objEditState.ColorEnabledCheck.Move(Temp_objEditTrackColorPrintIsPrint, Temp_objDataObjTrackColorPrintIsPrint)
            objEditState.BwEnabledCheck.Move(Temp_objEditTrackBwPrintIsPrint, Temp_objDataObjTrackBwPrintIsPrint)
            objEditState.ColorSendEnabledCheck.Move(Temp_objEditTrackColorSendIsSend, Temp_objDataObjTrackColorSendIsSend)
            objEditState.LimitSetting.Move(objEdit.TrackSetting, objDataObj.TrackSetting, Temp_objEditTrackIsExecuteCounterClear, Temp_objDataObjTrackIsExecuteCounterClear)
            objEditState.BoxLimitSetting.Move(objEdit.TrackSetting, objDataObj.TrackSetting)
            objEditState.AccountStopSetting.Move(Temp_objEditTrackAccountStop, Temp_objDataObjTrackAccountStop)
            objEditState.CopyCustomPatternEnable.Move(Temp_objEditTrackCopyCustomPatternIsEnable, Temp_objDataObjTrackCopyCustomPatternIsEnable)
            objEditState.ScanCustomPatternEnable.Move(Temp_objEditTrackScanCustomPatternIsEnable, Temp_objDataObjTrackScanCustomPatternIsEnable)
            objEditState.CopyCustomPattern.Move(objEdit.TrackSetting.CopyCustomPattern.CustomPattern, objDataObj.TrackSetting.CopyCustomPattern.CustomPattern)
            objEditState.ScanCustomPattern.Move(objEdit.TrackSetting.ScanCustomPattern.CustomPattern, objDataObj.TrackSetting.ScanCustomPattern.CustomPattern)
            objEditState.CopyEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnableCopy2, objDataObj.TrackSetting.FunctionLimit.EnableCopy2)
            objEditState.FaxEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnableFaxSend2, objDataObj.TrackSetting.FunctionLimit.EnableFaxSend2)
            objEditState.PrintEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnablePrint2, objDataObj.TrackSetting.FunctionLimit.EnablePrint2)
            objEditState.ScanEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnableScan2, objDataObj.TrackSetting.FunctionLimit.EnableScan2)
            objEditState.PrintSendEnabledCheck.Move(objEdit.TrackSetting.FunctionLimit.EnablePrintSend2, objDataObj.TrackSetting.FunctionLimit.EnablePrintSend2)
            ' The write-back covers both the edited object and the data object, so neither keeps
            ' its value from before Move when Move changed the local.
            objEdit.TrackSetting.ColorPrint.IsPrint = Temp_objEditTrackColorPrintIsPrint
            objEdit.TrackSetting.BwPrint.IsPrint = Temp_objEditTrackBwPrintIsPrint
            objEdit.TrackSetting.ColorSend.IsSend = Temp_objEditTrackColorSendIsSend
            objEdit.IsExecuteCounterClear = Temp_objEditTrackIsExecuteCounterClear
            objEdit.TrackSetting.IsAccountStop = Temp_objEditTrackAccountStop
            objEdit.TrackSetting.CopyCustomPattern.IsEnable = Temp_objEditTrackCopyCustomPatternIsEnable
            objEdit.TrackSetting.ScanCustomPattern.IsEnable = Temp_objEditTrackScanCustomPatternIsEnable
            objDataObj.TrackSetting.ColorPrint.IsPrint = Temp_objDataObjTrackColorPrintIsPrint
            objDataObj.TrackSetting.BwPrint.IsPrint = Temp_objDataObjTrackBwPrintIsPrint
            objDataObj.TrackSetting.ColorSend.IsSend = Temp_objDataObjTrackColorSendIsSend
            objDataObj.IsExecuteCounterClear = Temp_objDataObjTrackIsExecuteCounterClear
            objDataObj.TrackSetting.IsAccountStop = Temp_objDataObjTrackAccountStop
            objDataObj.TrackSetting.CopyCustomPattern.IsEnable = Temp_objDataObjTrackCopyCustomPatternIsEnable
            objDataObj.TrackSetting.ScanCustomPattern.IsEnable = Temp_objDataObjTrackScanCustomPatternIsEnable


            ' Validates the entry against the authentication and security settings and the whole
            ' collection, with its own index passed in. A failure marks the entry ErrorData and
            ' skips the add or update comparison.
            If (CTrack.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                      objDataObj, _
                                      intObjIndex, _
                                      m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                      strErroeMessage) = False) Then
                objDataObj.EditFlag = CEnumDefine.EEditFlag.ErrorData
            Else
                ' An index past the end of the loaded collection means the entry did not exist
                ' when the data was loaded. For example, with 10 loaded entries, index 10 gives 11
                ' > 10, so the entry is AddData.
                If (intObjIndex + 1 > GetOriginalCollection().Count) Then
                    objDataObj.EditFlag = CEnumDefine.EEditFlag.AddData
                Else
                    ' An entry that equals its loaded counterpart goes back to Undefined, so a
                    ' multi-edit that restores the old values clears the update mark.
                    If (objDataObj.Equals(GetOriginalInfo(intObjIndex))) Then
                        objDataObj.EditFlag = CEnumDefine.EEditFlag.Undefined
                    Else
                        objDataObj.EditFlag = CEnumDefine.EEditFlag.UpdateData
                    End If
                End If
            End If


        Next intIndex
    End Sub
#End Region

#Region "GetList関数"
    ''' <summary>
    ''' 選択されている一覧アイテムの差分状況を作成する<br/>
    ''' </summary>
    ''' <param name="objEditState">差分情報保持オブジェクト</param>
    ''' <returns>選択されている一覧のアイテムから作成したCTrackInfoオブジェクト</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetList(ByVal objEditState As CTrackEditState) As CTrackInfo
        ' Builds the merged object from the first selected entry and compares each further
        ' selected entry against it. objEditState records field by field whether the values agree;
        ' the state objects hold that result, not this method.
        Dim objRet, objTempObject As CTrackInfo
        Dim intIndex As Integer

        ' A copy is taken, so marking the name or the merged fields never alters the stored first
        ' entry.
        intObjectIndex = SelectedObjectIndex(0)
        objRet = CType(GetObject().Copy(), CTrackInfo)
        ' The name is replaced by the fixed text "T" in the merged copy. Names are not among the
        ' fields compared below.
        objRet.TrackSetting.TrackName = "T"

        ' Starts at 1 because the first selected entry is already the base. With only one selected
        ' row the loop does not run, and only the copy is returned.
        For intIndex = 1 To lstTrack.SelectedItems.Count - 1
            intObjectIndex = SelectedObjectIndex(intIndex)
            objTempObject = GetObject()

            ' These locals are written back after the Compare calls below, as in SetList, so the
            ' merged copy keeps whatever values the locals end with.
            Dim Temp_objRetTrackColorPrint As Boolean = objRet.TrackSetting.ColorPrint.IsPrint
            Dim Temp_objRetTrackBwPrint As Boolean = objRet.TrackSetting.BwPrint.IsPrint
            Dim Temp_objRetTrackColorSend As Boolean = objRet.TrackSetting.ColorSend.IsSend
            Dim Temp_objRetTrackIsExecuteCounterClear As Boolean = objRet.IsExecuteCounterClear
            Dim Temp_objRetTrackAccountStop As Boolean = objRet.TrackSetting.IsAccountStop
            Dim Temp_objRetTrackCopyCustomPatternIsEnable As Boolean = objRet.TrackSetting.CopyCustomPattern.IsEnable
            Dim Temp_objRetTrackScanCustomPatternIsEnable As Boolean = objRet.TrackSetting.ScanCustomPattern.IsEnable

            objEditState.PasswordText.Compare(objRet.TrackSetting.TrackPassword, objTempObject.TrackSetting.TrackPassword)
            objEditState.TrackInfoText.Compare(objRet.TrackSetting.TrackInfo, objTempObject.TrackSetting.TrackInfo)
            objEditState.ColorEnabledCheck.Compare(objRet.TrackSetting.ColorPrint.IsPrint, objTempObject.TrackSetting.ColorPrint.IsPrint)
            objEditState.BwEnabledCheck.Compare(objRet.TrackSetting.BwPrint.IsPrint, objTempObject.TrackSetting.BwPrint.IsPrint)
            objEditState.ColorSendEnabledCheck.Compare(objRet.TrackSetting.ColorSend.IsSend, objTempObject.TrackSetting.ColorSend.IsSend)
            ' The merged side's counter-clear flag goes through a local, while the other entry's
            ' flag is passed directly from its property.
            objEditState.LimitSetting.Compare(objRet.TrackSetting, objTempObject.TrackSetting, Temp_objRetTrackIsExecuteCounterClear, objTempObject.IsExecuteCounterClear)
            objEditState.BoxLimitSetting.Compare(objRet.TrackSetting, objTempObject.TrackSetting)
            objEditState.AccountStopSetting.Compare(objRet.TrackSetting.IsAccountStop, objTempObject.TrackSetting.IsAccountStop)
            objEditState.CopyCustomPatternEnable.Compare(objRet.TrackSetting.CopyCustomPattern.IsEnable, objTempObject.TrackSetting.CopyCustomPattern.IsEnable)
            objEditState.ScanCustomPatternEnable.Compare(objRet.TrackSetting.ScanCustomPattern.IsEnable, objTempObject.TrackSetting.ScanCustomPattern.IsEnable)
            objEditState.CopyCustomPattern.Compare(objRet.TrackSetting.CopyCustomPattern.CustomPattern, objTempObject.TrackSetting.CopyCustomPattern.CustomPattern)
            objEditState.ScanCustomPattern.Compare(objRet.TrackSetting.ScanCustomPattern.CustomPattern, objTempObject.TrackSetting.ScanCustomPattern.CustomPattern)
            objEditState.CopyEnabledCheck.Compare(objRet.TrackSetting.FunctionLimit.EnableCopy2, objTempObject.TrackSetting.FunctionLimit.EnableCopy2)
            objEditState.ScanEnabledCheck.Compare(objRet.TrackSetting.FunctionLimit.EnableScan2, objTempObject.TrackSetting.FunctionLimit.EnableScan2)
            objEditState.FaxEnabledCheck.Compare(objRet.TrackSetting.FunctionLimit.EnableFaxSend2, objTempObject.TrackSetting.FunctionLimit.EnableFaxSend2)
            objEditState.PrintEnabledCheck.Compare(objRet.TrackSetting.FunctionLimit.EnablePrint2, objTempObject.TrackSetting.FunctionLimit.EnablePrint2)
            objEditState.PrintSendEnabledCheck.Compare(objRet.TrackSetting.FunctionLimit.EnablePrintSend2, objTempObject.TrackSetting.FunctionLimit.EnablePrintSend2)
            objRet.TrackSetting.ColorPrint.IsPrint = Temp_objRetTrackColorPrint
            objRet.TrackSetting.BwPrint.IsPrint = Temp_objRetTrackBwPrint
            objRet.TrackSetting.ColorSend.IsSend = Temp_objRetTrackColorSend
            objRet.IsExecuteCounterClear = Temp_objRetTrackIsExecuteCounterClear
            objRet.TrackSetting.IsAccountStop = Temp_objRetTrackAccountStop
            objRet.TrackSetting.CopyCustomPattern.IsEnable = Temp_objRetTrackCopyCustomPatternIsEnable
            objRet.TrackSetting.ScanCustomPattern.IsEnable = Temp_objRetTrackScanCustomPatternIsEnable
        Next intIndex


        ' The returned object is the copy, which MultiEdit hands to the dialog as the value to
        ' edit.
        Return objRet

    End Function
#End Region

#Region "GetOriginalCollection関数"
    ''' <summary>
    ''' オリジナルオブジェクトコレクションを取得する<br/>
    ''' </summary>
    ''' <returns>オリジナルオブジェクトコレクション。（オリジナルが存在しない場合Nothing）</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetOriginalCollection() As CTrackInfoCollection
        ' The loaded data in DeviceDataB02 is the reference point. An index at or past its count
        ' marks an entry added in this session.
        Return m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection
    End Function

#End Region

#Region "GetOriginalInfo関数"
    ''' <summary>
    ''' オリジナルオブジェクトを取得する<br/>
    ''' </summary>
    ''' <returns>オリジナルオブジェクト。（オリジナルが存在しない場合Nothing）</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CTrackInfo
        ' Returns Nothing for any index past the end of the loaded collection. For example, with
        ' 10 loaded entries, index 10 gives Nothing.
        If (intIndex > GetOriginalCollection.Count - 1) Then
            Return Nothing
        Else
            Return GetOriginalCollection()(intIndex)
        End If
    End Function

#End Region

#Region "1つのアイテムをシングル編集する"
    ''' <summary>
    ''' Opens the editor for the one selected entry. On OK it replaces the entry in the working
    ''' collection with the edited copy, sets its EditFlag, and revalidates the whole collection.
    ''' </summary>
    Private Sub SingleEdit()
        ' True is passed here as in btnAdd_AcsD_Click, while MultiEdit passes False.
        Dim dlgEdit As New FEdit(m_ParameterInfo, m_DeviceInfo, True)

        intObjectIndex = SelectedObjectIndex(0)
        'リストのインデックス番号をフォームのインデックス番号に設定
        dlgEdit.ListIndex = intObjectIndex
        '部門情報初期値を設定 (=選択中のオブジェクト)
        dlgEdit.EditTrackInfo = GetObject.Copy()

        Dim objOriginal As CTrackInfo

        'オリジナルオブジェクトの設定
        '前提:
        '   エラーデータの場合（CTrackInfo.IsError()がTrue）、SetDefault()するので元オブジェクトは「一番初め」と同じになります。
        '       エラーデータとは新規件数が使い果たされた状況で新規部門を追加した場合を指します。
        '   新規データの場合、SetDefault()するので元オブジェクトは「一番初め」と同じになります
        If (GetObject.IsError = True) Then
            'エラーデータの場合
            '一旦エラーデータを削除し、SetDefaultしてオリジナルオブジェクトとする
            objOriginal = New CTrackInfo
            objOriginal.SetDefault()
        Else
            '影響を削除する編集が行われた場合で、オリジナル0件(新規)の場合
            If GetObject.EditFlag = CEnumDefine.EEditFlag.AddData Then
                objOriginal = New CTrackInfo
                objOriginal.SetDefault()
            Else
                'オリジナルオブジェクトを取得する（オリジナルが存在しない場合Nothing）
                objOriginal = GetOriginalInfo(intObjectIndex).Copy
            End If
        End If
        ' The comparison base is a default entry for ErrorData or AddData entries, and otherwise a
        ' copy of the loaded entry at the same index.
        dlgEdit.OriginalTrackInfo = objOriginal

        '部門属性設定
        dlgEdit.TrackBoxCount = CTrack.GetTrackBoxCount(objOriginal.TrackSetting.TrackID, _
                                             m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList)

        ' Edit flags are decided only after OK. For example, with 10 loaded entries and cursor 10,
        ' the entry is AddData. With cursor 3, it is Undefined if it equals loaded entry 3 and
        ' UpdateData otherwise.
        If (dlgEdit.ShowDialog = DialogResult.OK) Then
            'AddDataのEditFlag変更と上書き処理
            If (intObjectIndex + 1 > GetOriginalCollection.Count) Then '後ろにデータを追加する場合
                dlgEdit.EditTrackInfo.EditFlag = CEnumDefine.EEditFlag.AddData
            Else
                If (dlgEdit.EditTrackInfo.Equals(GetOriginalInfo(intObjectIndex))) Then '同じならば
                    dlgEdit.EditTrackInfo.EditFlag = CEnumDefine.EEditFlag.Undefined
                Else
                    dlgEdit.EditTrackInfo.EditFlag = CEnumDefine.EEditFlag.UpdateData
                End If
            End If
            '指定された位置にオブジェクトコレクションに追加する
            GetObject = dlgEdit.EditTrackInfo
            'エラーチェック
            CTrack.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection, m_DeviceInfo.IsMonoMachine)

            ' Counts are refreshed and rows redrawn only on OK. The button states, tree and focus
            ' below are reset whether or not the dialog was accepted.
            GetDataCount()
            UpDateListView()
        End If

        SetButtonsEnabled()
        dlgEdit.Dispose()
        dlgEdit = Nothing

        lstTrack.Focus()

        ' UpdateTree runs even when the dialog was cancelled, unlike in MultiEdit, where it runs
        ' only on OK.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub 'singleEdit

#End Region

#Region "マスタデータ数から画面に表示させる件数を求める"
    ''' <summary>
    ''' 表示件数を更新する<br/>
    ''' </summary>
    ''' <returns>表示件数</returns>
    ''' <remarks>
    ''' 表示件数を更新します
    ''' </remarks>
    Private Function GetDataCount() As Integer
        ' intEntryCount and intMaxCount are locals passed to CTrack.DataCount, while myEntryCount
        ' and myEmptyCount are fields. The label shows myEntryCount and the add and paste checks
        ' read myEmptyCount as they stand after this call.
        Dim intEntryCount As Integer = 0
        Dim intMaxCount As Integer = 0

        '件数を取得
        CTrack.DataCount(m_DeviceInfo.DeviceData.Authentication, intMaxCount, myEntryCount, myEmptyCount, intEntryCount)
        'カウントラベルの更新
        DispEntryCount(myEntryCount, intMaxCount)

        ' Returns the entry count that the label shows; btnAdd_AcsD_Click stores it but the list
        ' refresh does not depend on it.
        Return myEntryCount
    End Function

#End Region

#Region "カウントラベルの表示を更新する"
    ''' <summary>
    ''' カウントラベルの表示を更新する<br/>
    ''' </summary>
    ''' <param name="intEntryCount">現在の登録数</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub DispEntryCount(ByVal intEntryCount As Integer, _
                               ByVal intMaxCount As Integer)

        ' Builds the text as count, then " / ", then max, then a space and the label text captured
        ' in myInit before any update. For example, 5 and 100 give "5 / 100" followed by a space
        ' and that text.
        lblTrackItemCount.Text = intEntryCount.ToString + mySpltUnit + _
                                 intMaxCount.ToString + myItemUnit
    End Sub 'DispEntryCount

#End Region

#Region "ボックスの設定を更新する機能（部門削除時）"
    ''' <summary>
    ''' ボックスの設定を更新する                                                           <br/>
    ''' </summary>
    ''' <param name="objTrack">対象の部門オブジェクト</param>
    ''' <param name="BoxOption">削除により非表示にするか公開にするかを渡す引数</param>
    ''' <remarks>
    ''' 部門の共有ボックスを削除またはPublicに変更する<br/>
    ''' </remarks>
    Private Function UpdataBoxStatus4DeleteTrack(ByVal objTrack As CTrackInfo, ByVal BoxOption As String) As Boolean
        ' Handles the boxes of a deleted department. Only boxes with attribute "Group" and the
        ' department's TrackID change. "Delete" marks them DeleteData. "Public" marks them
        ' UpdateData, makes them "Public" and clears their creator name. Returns True if any box
        ' changed.
        Dim result As Boolean = False

        For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Count - 1
            ' Private boxes are skipped before the track match. The check below still requires
            ' "Group", so boxes with any other attribute are left alone too.
            If (m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).ComInf.BoxAttribute.Attribute = "Private") = False Then
                '個人ボックスではない
                If m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).TrackID.Equals(objTrack.TrackSetting.TrackID) Then
                    If m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).ComInf.BoxAttribute.Attribute = "Group" Then
                        If BoxOption = "Delete" Then
                            m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).EditFlag = CEnumDefine.EEditFlag.DeleteData
                            result = True
                        ElseIf BoxOption = "Public" Then
                            m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).EditFlag = CEnumDefine.EEditFlag.UpdateData
                            m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).ComInf.BoxAttribute.Attribute = "Public"
                            m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(i).CreateInf.UserName = ""
                            result = True
                        End If
                    End If
                End If
            End If
        Next
        ' The working box list is changed in place, so these flags travel with
        ' m_DeviceInfo.DeviceData when it is saved.
        Return result
    End Function

#End Region

    ''' <summary>
    ''' Deletes the selected departments. It first asks how to treat their boxes, or asks for a
    ''' plain confirmation. Entries that were not in the loaded data are removed outright; loaded
    ''' ones are marked DeleteData. Departments with too many owned boxes are skipped and reported.
    ''' Finally the Tags are renumbered and the whole collection revalidated.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, _
                                    ByVal e As System.EventArgs)
        Dim i As Integer
        Dim intLine As Integer
        Dim objTrackInfo As CTrackInfo
        Dim strPreTrackID As String
        Dim hash As New Hashtable
        Dim isExecutedDeleteTracks As Boolean = False
        Dim ExistTrackBox As Boolean = False
        Dim BoxOption As String = String.Empty


        ' This pass only checks whether any selected department owns at least one box. It stops at
        ' the first one found, which decides which dialog comes next.
        For i = lstTrack.SelectedItems.Count - 1 To 0 Step -1
            objTrackInfo = SelectedObject(i)
            If Me.CountOwnerBox(objTrackInfo.TrackSetting.TrackID) > 0 Then
                ExistTrackBox = True
                Exit For
            End If
        Next

        ' With boxes involved, the box dialog's option sets BoxOption to "Delete", and also sets
        ' UserTrackBoxDeleteON, or to "Public". Cancelling that dialog, or answering anything but
        ' Yes to the plain confirmation, leaves everything untouched.
        If ExistTrackBox = True Then
            Dim frm As New FDialogBoxDelete(m_ParameterInfo, "")
            frm.HelpKeyWord = "/data/PSDA_1deviceAuthSetting.html#track"
            frm.ParentType = "track"
            If frm.ShowDialog() = DialogResult.OK Then
                If frm.BOXDeleteOption = True Then
                    BoxOption = "Delete"
                    m_ParameterInfo.UserTrackBoxDeleteON = True
                Else
                    BoxOption = "Public"
                End If
            Else
                Return
            End If
        Else
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then
                Return
            End If
        End If

        '選択されているアイテム数分のループ処理
        For i = lstTrack.SelectedItems.Count - 1 To 0 Step -1
            ' Walks the selection from last to first, so removing a row does not shift the indices
            ' of rows still to be handled.
            objTrackInfo = SelectedObject(i)

            'オーナーボックスがある場合は警告メッセージを返し、処理を中断
            If Not objTrackInfo.TrackSetting.TrackID Is Nothing AndAlso _
               objTrackInfo.TrackSetting.TrackID.Length > 0 AndAlso _
               objTrackInfo.TrackSetting.TrackID.Equals("0") = False AndAlso _
               Me.CountOwnerBox(objTrackInfo.TrackSetting.TrackID) > 150 Then

                '警告メッセージ用にハッシュにデータをセット
                hash.Item(objTrackInfo.TrackSetting.TrackID) = objTrackInfo.TrackSetting.TrackName

            Else

                'オリジナルオブジェクトを取得する（オリジナルが存在しない場合Nothing）
                Dim objOriginal As CTrackInfo = GetOriginalInfo(SelectedObjectIndex(i))

                'IDを削除前に退避
                strPreTrackID = objTrackInfo.TrackSetting.TrackID

                ' A department with no loaded counterpart exists only in this session. It is
                ' removed from both the collection and the list, and is not kept as a deleted row.
                If objOriginal Is Nothing Then
                    '独自データを削除
                    m_DeviceInfo.DeviceData.Authentication.TrackCollection.Remove(objTrackInfo)

                    'オリジナル0件時
                    intLine = lstTrack.SelectedIndices(i)
                    ' Selection is cleared before Remove so the selected collection shrinks in
                    ' step with the loop, which counts down.
                    lstTrack.Items(intLine).Selected = False
                    lstTrack.Items(intLine).Remove()
                Else
                    'EditFlagを削除にする
                    objTrackInfo.EditFlag = CEnumDefine.EEditFlag.DeleteData
                    ' The TrackID saved just before is written back after the flag change, and
                    ' BoxOperation records the chosen box treatment for this department.
                    objTrackInfo.TrackSetting.TrackID = strPreTrackID
                    ' When no box dialog was shown, the option defaults to "Public" for
                    ' departments from the loaded data.
                    If BoxOption = String.Empty Then BoxOption = "Public"
                    objTrackInfo.TrackSetting.BoxOperation = BoxOption
                    ' Or evaluates both operands, so UpdataBoxStatus4DeleteTrack runs for every
                    ' deleted department even after an earlier one already returned True.
                    isExecutedDeleteTracks = isExecutedDeleteTracks Or UpdataBoxStatus4DeleteTrack(objTrackInfo, BoxOption)
                End If

                'ユーザーの部門IDと一致していれば削除する
                If CUser.IsVisibleTrackSetting(m_DeviceInfo) Then
                    ' Users pointing at the deleted department are detached when the device shows
                    ' track settings for users. This applies to removed and flagged departments
                    ' alike.
                    delUserTrack(strPreTrackID)
                End If
            End If
        Next
        'オーナーボックスがある一斉登録を削除している場合に警告メッセージを返す
        If hash.Count > 0 Then
            Dim strErroMSG As String = ""
            ' With several skipped departments, each name gets its own line, followed by a summary
            ' message. With one, a single message names it. Both messages are formatted with the
            ' figure 151.
            If hash.Count > 1 Then
                For Each str As String In hash.Values
                    strErroMSG &= String.Format(CResource.GetResource("Message_Error_Tracks", "", ""), Convert.ToString(str)) + Environment.NewLine
                Next
                myMessageBox.ShowErrorMsgJapanese(strErroMSG + String.Format(CResource.GetResource("Message_Error_TooMachTrackslist", "", ""), 151), "")
            Else
                For Each str As Object In hash.Values
                    strErroMSG = Convert.ToString(str)
                Next
                myMessageBox.ShowErrorMsgJapanese(String.Format(CResource.GetResource("Message_Error_TooMachTrackBox", "", ""), strErroMSG, 151), "")
            End If
        End If

        'キーの再設定（キーを採番し直す。）
        If m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count > 0 Then
            ' Tags are renumbered 0, 1, 2 and so on as strings, so they match collection positions
            ' again after removals. This relies on the list holding a row for every remaining
            ' entry, which holds because removals took both the entry and its row.
            For i = 0 To m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count - 1
                lstTrack.Items(i).Tag = i.ToString()
            Next i
        End If

        'まだこれを誰かが付け足すならば部門BOX設定から戻ったところにも付け足さなければいけない
        CTrack.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection, m_DeviceInfo.IsMonoMachine)

        ' Revalidation runs before the counts and rows are refreshed, so the redrawn status column
        ' shows any flags that AllValidator set.
        GetDataCount()
        UpDateListView()
        SetButtonsEnabled()
        lstTrack.Focus()

        ' Lets other views update after a track deletion. The UpdateTree call then passes True as
        ' its last argument, unlike the other operations here.
        m_ParameterInfo.UpdateListViewByDeleteTrackAuth()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, True)
    End Sub

#End Region

#Region "オブジェクトに関わる処理"

#Region "GetObjectプロパティ"
    ''' <summary>
    ''' 処理対象のオブジェクトを設定または取得する<br/>
    ''' </summary>
    ''' <value>処理対象のオブジェクト</value>
    ''' <returns>処理対象のオブジェクト</returns>
    ''' <remarks>
    ''' 表示しているコレクションからintObjectIndex番目のCTrackInfoオブジェクトを取得または設定する
    ''' </remarks>
    Private Property GetObject() As CTrackInfo
        Get
            ' Indexes the working collection with the shared cursor. A stale or -1 cursor makes
            ' the collection indexer fail or return the wrong entry.
            Return m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex)
        End Get

        Set(ByVal Value As CTrackInfo)
            ' The setter replaces the whole entry at the cursor. SingleEdit uses it to put the
            ' edited copy in place of the original object.
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex) = Value
        End Set
    End Property

#End Region

#Region "GetObjectIndex関数"
    ''' <summary>
    ''' 指定されたリストアイテムオブジェクトからオブジェクトのインデックス番号を得る<br/>
    ''' </summary>
    ''' <param name="intListViewItem">検索するリストアイテムオブジェクト</param>
    ''' <returns>得られたインデックス番号</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Convert.ToInt32 accepts both the Integer Tags set by DispListView and the String Tags
        ' set after a delete. A Tag of Nothing converts to 0.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

#End Region

#Region "SelectedObject関数"
    ''' <summary>
    ''' 処理対象のオブジェクトを取得する<br/>
    ''' </summary>
    ''' <param name="intSelectedIndex">選択されている中での順番</param>
    ''' <returns>処理対象のオブジェクト（存在しない場合Nothing）</returns>
    ''' <remarks>
    ''' SelectedObjectIndex(index)から得られるインデックス番号のCTrackInfoオブジェクトを得る<br/>
    ''' </remarks>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CTrackInfo
        ' Moves the shared cursor as a side effect. A caller that relied on an earlier cursor
        ' value must set it again after this call.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If (intObjectIndex < 0) Then
            Return Nothing
        Else
            Return GetObject
        End If
    End Function

#End Region

#Region "SelectedObjectIndex関数"
    ''' <summary>
    ''' 処理対象のオブジェクトのインデックス番号を取得する<br/>
    ''' </summary>
    ''' <param name="intSelectedIndex">選択されている中での順番</param>
    ''' <returns>得られたインデックス番号（取得できない場合 - 1）</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        ' Returns -1 when the list is empty or nothing is selected. Otherwise intSelectedIndex
        ' must be below SelectedItems.Count or the selection indexer fails.
        If (lstTrack.Items.Count = 0) Then
            Return -1
        End If

        If (lstTrack.SelectedItems.Count = 0) Then
            Return -1
        End If

        ' The position within the selection is turned into a collection index through the row's
        ' Tag, not through the row's list position.
        Return GetObjectIndex(lstTrack.SelectedItems(intSelectedIndex))
    End Function

#End Region

#Region "SetButtonsEnabled関数"
    ''' <summary>
    ''' ボタンの押下可否確認                                  <br/>
    ''' </summary>
    ''' <remarks>
    ''' 選択情報により各コントロールの表示状態を変更する<br/>
    ''' </remarks>
    Public Sub SetButtonsEnabled()

        ' Sets edit, delete, add and copy according to the selection and its entries' flags, then
        ' paste from the clipboard and the free count. Copy is turned off again if any selected
        ' entry is in error.
        Dim objDataEmpty As CParameterInfo.DataEmptyStatus
        Dim objDataExist As CParameterInfo.DataExistStatus = CParameterInfo.DataExistStatus.NoEntryData
        Dim bolAllEdited As Boolean = False
        Dim bolDeleted As Boolean = False

        'クリアボタンは常に有効
        '表示項目設定は常に有効

        objDataEmpty = GetEmptyUnder()

        ' With no selection only add may be enabled. With one selection edit, delete and copy need
        ' an existing, undeleted entry. With several, edit needs every entry to be IsEntry and
        ' none deleted.
        Select Case lstTrack.SelectedItems.Count
            Case 0
                '追加ボタン有効/無効切り替え処理
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                ' IsDataFull returns True while free slots remain, so add stays enabled until
                ' myEmptyCount reaches zero.
                SetEnabledAddButton(IsDataFull)
                SetEnabledCopyButton(False)
            Case 1
                Dim objTrackInfo As CTrackInfo

                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                objTrackInfo = SelectedObject(0)
                ' Both SelectedObject calls move the shared cursor to the first selected entry;
                ' the second call returns the same object again.
                If (SelectedObject(0) Is Nothing = False) AndAlso (objTrackInfo.IsExist = True) Then
                    SetEnabledEditButton(Not bolDeleted)
                    SetEnabledDeleteButton(Not bolDeleted)
                    SetEnabledAddButton(IsDataFull)
                    SetEnabledCopyButton(Not bolDeleted)
                Else
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    SetEnabledAddButton(IsDataFull)
                    SetEnabledCopyButton(False)
                End If
            Case Else
                '選択行数によって処理内容変更処理
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)

                ' Multi-edit is offered only when every selected entry is IsEntry and none is
                ' deleted. Delete and copy require only that none is deleted.
                SetEnabledEditButton(bolAllEdited And Not bolDeleted) '全行未編集のみ使用可能
                SetEnabledDeleteButton(Not bolDeleted) ' 削除行選択なし時のみ使用可能
                SetEnabledAddButton(IsDataFull)
                SetEnabledCopyButton(Not bolDeleted) ' 削除行選択なし時のみ使用可能

        End Select

        ' Paste needs clipboard tracks and a free-space status whose value is zero, as computed by
        ' GetEmptyUnder at the start of this method.
        SetEnabledPasteButton(IsExistCopyData(objDataEmpty))

        SetEnabledSetDispItemButton(True) 'ボタンは常に有効


        '「Box数が上限を超えた部門」が選択されているときは
        'コピー以外の操作が行えなくなるので、コピーを不可にする
        Dim isSelectedErrorData As Boolean = Me.isSelectedErrorData
        ' The local name shadows the function, so Me.isSelectedErrorData is needed to call the
        ' method. That call also moves the shared cursor.
        If isSelectedErrorData Then
            SetEnabledCopyButton(False)
        End If

    End Sub

#End Region

#Region "GetEmptyUnder関数"
    ''' <summary>
    ''' 数に関するステータスの取得                                            <br/>
    ''' </summary>
    ''' <returns>数に関するステータス</returns>
    ''' <remarks></remarks>
    Private Function GetEmptyUnder() As CParameterInfo.DataEmptyStatus
        ' Gives LimitOver when no empty slots remain, and Normal otherwise, based on myEmptyCount.
        If IsDataFull() = False Then
            Return CParameterInfo.DataEmptyStatus.LimitOver
        Else
            Return CParameterInfo.DataEmptyStatus.Normal
        End If
    End Function

#End Region

#Region "選択されているアイテムに削除済みもしくは、エラーデータがあるか否か"
    ''' <summary>
    ''' Returns True as soon as any selected entry is ErrorData or ErrorDataWithBoxOver. It moves
    ''' the shared cursor to each selected row it checks.
    ''' </summary>
    Private Function isSelectedErrorData() As Boolean
        For Each objListViewItem As ListViewItem In lstTrack.SelectedItems
            intObjectIndex = GetObjectIndex(objListViewItem)

            Select Case GetObject.EditFlag
                Case EEditFlag.ErrorData
                    Return True
                Case EEditFlag.ErrorDataWithBoxOver
                    Return True
            End Select
        Next
        Return False
    End Function
#End Region

#Region "コピーデータが存在するか"
    Private Function IsExistCopyData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' An empty clipboard disables paste before the free-space status is looked at.
        If m_ParameterInfo.FDeviceView.ClipBoardCountTrack() = 0 Then
            Return False
        End If
        ' The status is compared with the number zero, so paste is allowed only when GetEmptyUnder
        ' returned the member whose value is zero.
        If objDataEmpty = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region "貼り付け先に空きがあるか"
    Private Function IsEmptyPastedData(ByVal objDataEmpty As CParameterInfo.DataEmptyStatus) As Boolean
        ' Gives True only for a free-space status whose numeric value is zero.
        If objDataEmpty <> 0 Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "登録データが存在するか"
    Private Function IsExistRegistedData(ByVal objDataExist As CParameterInfo.DataExistStatus) As Boolean
        ' Gives True only for an existence status whose numeric value is zero.
        If objDataExist <> 0 Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "追加可能なデータ数が残っているか"
    Private Function IsDataFull() As Boolean
        ' myEmptyCount is the value left by the last GetDataCount call, so this check is only as
        ' current as that call.
        If myEmptyCount = 0 Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "選択数によって各種スレートを取得する"
    ''' <summary>
    ''' 選択数によってボタン等のイネーブル状態を取得する<br/>
    ''' </summary>
    ''' <param name="objDataExist">データが存在するか否か</param>
    ''' <param name="bolAllEdited">選択オブジェクトの全てが編集済みか</param>
    ''' <param name="bolDeleted">選択オブジェクトの中に削除されたオブジェクトがあるか</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus, _
                                     ByRef bolAllEdited As Boolean, _
                                     ByRef bolDeleted As Boolean)
        ' Counts, over the selected entries, how many are IsEntry, IsExist and IsDeleted, and
        ' turns the counts into the three ByRef results. A selected row that resolves to no entry
        ' ends the scan with NoEntryData and both flags False.
        Dim intIndex As Integer
        Dim objTrack As CTrackInfo
        Dim intEntry As Integer = 0
        Dim intExist As Integer = 0
        Dim intDelete As Integer = 0

        For intIndex = 0 To lstTrack.SelectedItems.Count - 1
            objTrack = SelectedObject(intIndex)
            ' SelectedObject gives Nothing only when the list is empty or nothing is selected, so
            ' this early exit mainly guards those cases.
            If (objTrack Is Nothing = True) Then
                '新規のアイテム（=範囲外）が選択されていたらすぐに抜ける
                objDataExist = CParameterInfo.DataExistStatus.NoEntryData
                bolAllEdited = False
                bolDeleted = False
                Exit Sub
            End If

            If (objTrack.IsEntry = True) Then
                intEntry = intEntry + 1
            End If

            If (objTrack.IsExist = True) Then
                intExist = intExist + 1
            End If

            If (objTrack.IsDeleted = True) Then
                intDelete = intDelete + 1
            End If
        Next
        If (intExist = 0) Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' Every selected entry must be IsEntry. For example, 3 selected with 2 IsEntry gives
        ' False, which disables multi-edit.
        If (intEntry = lstTrack.SelectedItems.Count) Then
            bolAllEdited = True

        Else
            bolAllEdited = False
        End If

        ' A single deleted entry in the selection is enough to set the flag, and that disables
        ' edit, delete and copy.
        If (intDelete > 0) Then
            bolDeleted = True
        Else
            bolDeleted = False
        End If

    End Sub

#End Region

#Region "各ボタンを使用不能にする"
    ''' <summary>
    ''' 編集ボタンを使用不能にする<br/>
    ''' </summary>
    ''' <param name="blnEnabled">True:編集したいアイテムが存在する</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Each of these setters drives the form button, the context menu item and the main
        ' window's menu item together, so the three stay in step.
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' 削除ボタンを使用不能にする<br/>
    ''' </summary>
    ''' <param name="blnEnabled">True:削除したいアイテムが存在する</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetEnabledDeleteButton(ByVal blnEnabled As Boolean)
        btnDelete_Acs.Enabled = blnEnabled
        ctmRemove.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' 追加ボタンを使用不能にする<br/>
    ''' </summary>
    ''' <param name="blnEnabled">True:より多くのアイテムの追加が可能</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetEnabledAddButton(ByVal blnEnabled As Boolean)
        btnAdd_AcsD.Enabled = blnEnabled
        ctmAppend.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditAdd.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' 表示項目設定ボタンを使用不能にする                               <br/>
    ''' </summary>
    ''' <param name="blnEnabled">ボタンを使用不能にする場合、False</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledSetDispItemButton(ByVal blnEnabled As Boolean)
        btnListColumnSetting_AcsD.Enabled = blnEnabled
        ctmListColumnSetting.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuListColumnSetting.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' コピーメニューを使用不能にする<br/>
    ''' </summary>
    ''' <param name="bEnabled">True:コピー可能</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledCopyButton(ByVal bEnabled As Boolean)
        ' Copy and paste have no button on this form, so only the context menu item and the main
        ' window's menu item are set.
        ctmCopy.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditCopy.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' 貼り付けメニューを使用不能にする<br/>
    ''' </summary>
    ''' <param name="bEnabled">True:貼り付け可能</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledPasteButton(ByVal bEnabled As Boolean)
        ctmPaste.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditPaste.Enabled = bEnabled
    End Sub

#End Region

#Region "イベント"

#Region "キーアップ時にボタンのイネーブルを設定する"
    ''' <summary>
    ''' Keyboard selection changes, such as arrow keys or Ctrl+A, reach the button states through
    ''' this handler.
    ''' </summary>
    Private Sub lstTrack_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub
#End Region

#Region "マウスアップ時にボタンのイネーブルを設定する"
    ''' <summary>
    ''' Mouse selection changes reach the button states through this handler, since selection can
    ''' change without a key press.
    ''' </summary>
    Private Sub lstTrack_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub
#End Region

#End Region

#Region "メニュー制御処理"
#Region "共通項目集"
#Region "マスタデータ数から画面に表示させる件数を求める"

#End Region

#End Region

#Region "カウントクリア処理/カウント制限の設定"
    ''' <summary>
    ''' カウントクリア処理                                                     <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub ClearCounterProcess()
        ' Applies the counter clear dialog to the selected entries, or to all entries when none is
        ' selected, then redraws the affected rows. Validation, button states, focus and tree
        ' refresh run whether or not the dialog was accepted.
        Dim intLoop As Integer
        Dim objListViewItem As ListViewItem
        Dim intTempTotalSettingItemCount As Integer
        Dim intTempColorSettingItemCount As Integer
        Dim intTempBwSettingItemCount As Integer
        Dim intTempDataCount As Integer

        ' With an empty collection the dialog is never shown and nothing else in this method runs.
        If m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoData", "")
            Exit Sub
        End If

        ' These starting values are overwritten, since GetCountType assigns all four of its ByRef
        ' arguments for both target types.
        intTempTotalSettingItemCount = myResultCounterLimitSetting.TotalSettingItemCount
        intTempColorSettingItemCount = myResultCounterLimitSetting.ColorSettingItemCount
        intTempBwSettingItemCount = myResultCounterLimitSetting.BwSettingItemCount
        intTempDataCount = myResultCounterLimitSetting.DataCount

        ' The scope is fixed before the dialog opens. With no rows selected, every row is the
        ' target.
        myResultCounterLimitSetting.SelectedItemCount = lstTrack.SelectedItems.Count
        If myResultCounterLimitSetting.SelectedItemCount > 0 Then
            '選択されている行がある場合
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
        Else
            '選択されている行がない場合
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
        End If

        ' Counts how many targeted entries have total, colour or black-and-white limits on. For
        ' example, 3 selected with 2 total limits gives 2 for total and 3 as the data count.
        Call GetCountType(myResultCounterLimitSetting.Target, _
                          intTempTotalSettingItemCount, _
                          intTempColorSettingItemCount, _
                          intTempBwSettingItemCount, _
                          intTempDataCount)

        myResultCounterLimitSetting.TotalSettingItemCount = intTempTotalSettingItemCount
        myResultCounterLimitSetting.ColorSettingItemCount = intTempColorSettingItemCount
        myResultCounterLimitSetting.BwSettingItemCount = intTempBwSettingItemCount
        myResultCounterLimitSetting.DataCount = intTempDataCount

        ' The dialog gets the shared settings object with the counts just stored, and the loops
        ' below read its Target after OK.
        Dim dlgCounterClear As New FCounterClear(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

        If (dlgCounterClear.ShowDialog = DialogResult.OK) Then
            Select Case myResultCounterLimitSetting.Target
                ' Each selected entry is updated, and its row is redrawn through the same position
                ' in the selection.
                Case CResultCounterLimitSetting.TargetType.SelectedItem
                    For intLoop = 0 To lstTrack.SelectedItems.Count - 1
                        myResultCounterLimitSetting.UpdateCounterClearSettingTrack(SelectedObject(intLoop))
                        objListViewItem = lstTrack.SelectedItems(intLoop)
                        DispListViewItem(objListViewItem)
                    Next intLoop
                Case CResultCounterLimitSetting.TargetType.AllItem
                    ' List position is used as the collection index here, which matches the Tags
                    ' as long as the rows are in collection order.
                    For intLoop = 0 To lstTrack.Items.Count - 1
                        intObjectIndex = intLoop
                        myResultCounterLimitSetting.UpdateCounterClearSettingTrack(GetObject)
                        objListViewItem = lstTrack.Items(intLoop)
                        DispListViewItem(objListViewItem)
                    Next intLoop
            End Select
        End If

        ' The rows the dialog changed are flagged against the loaded data, as after Add/Edit/Remove.
        CTrack.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection, m_DeviceInfo.IsMonoMachine)

        ' Runs after AllValidator, so flags it changed are reflected in the button states. The
        ' rows themselves were redrawn before validation.
        SetButtonsEnabled()

        ' The dialog is disposed even when cancelled, after the validation and button refresh
        ' above.
        dlgCounterClear.Dispose()
        dlgCounterClear = Nothing

        lstTrack.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
#End Region

#Region "カウント制限の設定"
    ''' <summary>
    ''' カウント制限の設定処理                                                     <br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub CounterLimitSettingProcess()
        ' Same flow as ClearCounterProcess, but with the counter limit dialog. Limits are applied
        ' with the UserAndTrack setting.
        Dim intLoop As Integer
        Dim objListViewItem As ListViewItem
        Dim intTempTotalSettingItemCount As Integer
        Dim intTempColorSettingItemCount As Integer
        Dim intTempBwSettingItemCount As Integer
        Dim intTempDataCount As Integer


        ' With an empty collection the dialog is never shown and nothing else in this method runs.
        If m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count = 0 Then
            myMessageBox.ShowErrorMsg("Error_NoData", "")
            Exit Sub
        End If

        intTempTotalSettingItemCount = myResultCounterLimitSetting.TotalSettingItemCount
        intTempColorSettingItemCount = myResultCounterLimitSetting.ColorSettingItemCount
        intTempBwSettingItemCount = myResultCounterLimitSetting.BwSettingItemCount
        intTempDataCount = myResultCounterLimitSetting.DataCount

        myResultCounterLimitSetting.SelectedItemCount = lstTrack.SelectedItems.Count
        If myResultCounterLimitSetting.SelectedItemCount > 0 Then
            '選択されている行がある場合
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.SelectedItem
        Else
            '選択されている行がない場合
            myResultCounterLimitSetting.Target = CResultCounterLimitSetting.TargetType.AllItem
        End If

        Call GetCountType(myResultCounterLimitSetting.Target, _
                          intTempTotalSettingItemCount, _
                          intTempColorSettingItemCount, _
                          intTempBwSettingItemCount, _
                          intTempDataCount)

        myResultCounterLimitSetting.TotalSettingItemCount = intTempTotalSettingItemCount
        myResultCounterLimitSetting.ColorSettingItemCount = intTempColorSettingItemCount
        myResultCounterLimitSetting.BwSettingItemCount = intTempBwSettingItemCount
        myResultCounterLimitSetting.DataCount = intTempDataCount

        Dim dlgCounterLimit As New FCounterLimit(m_ParameterInfo, m_DeviceInfo, myResultCounterLimitSetting)

        If (dlgCounterLimit.ShowDialog = DialogResult.OK) Then
            Select Case myResultCounterLimitSetting.Target
                Case CResultCounterLimitSetting.TargetType.SelectedItem
                    For intLoop = 0 To lstTrack.SelectedItems.Count - 1
                        ' Each selected entry gets the dialog's limit settings, together with the
                        ' device's UserAndTrack authentication setting.
                        myResultCounterLimitSetting.UpdateLimitSettingTrack(SelectedObject(intLoop), _
                                                                            m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                        objListViewItem = lstTrack.SelectedItems(intLoop)
                        DispListViewItem(objListViewItem)
                    Next intLoop
                Case CResultCounterLimitSetting.TargetType.AllItem
                    For intLoop = 0 To lstTrack.Items.Count - 1
                        ' The cursor is set from the list position, so rows must be in collection
                        ' order for the right entry to be updated.
                        intObjectIndex = intLoop
                        myResultCounterLimitSetting.UpdateLimitSettingTrack(GetObject, _
                                                                            m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                        objListViewItem = lstTrack.Items(intLoop)
                        DispListViewItem(objListViewItem)
                    Next intLoop
            End Select
        End If

        ' The rows the dialog changed are flagged against the loaded data, as after Add/Edit/Remove.
        CTrack.AllValidator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection, m_DeviceInfo.IsMonoMachine)

        SetButtonsEnabled()

        dlgCounterLimit.Dispose()
        dlgCounterLimit = Nothing

        lstTrack.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
#End Region

#Region "選択項目数を考慮して処理対象数を求める。"
    ''' <summary>
    ''' 選択項目数を考慮して処理対象数を求める。ただしグリッドが空の場合は何もせず終了。      <br/>
    ''' </summary>
    ''' <param name="objTargetType">処理目的種類</param>
    ''' <param name="intTotalLimitOnCount">総印刷枚数制限かけられている数</param>
    ''' <param name="intColorLimitOnCount">カラー印刷枚数制限かけられている数</param>
    ''' <param name="intBwLimitOnCount">モノクロ印刷枚数制限かけられている数</param>
    ''' <param name="intDataCount">選択数</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub GetCountType(ByVal objTargetType As CResultCounterLimitSetting.TargetType, _
                             ByRef intTotalLimitOnCount As Integer, _
                             ByRef intColorLimitOnCount As Integer, _
                             ByRef intBwLimitOnCount As Integer, _
                             ByRef intDataCount As Integer)
        ' Fills the three limit counts and the data count for the given target. Selected rows are
        ' reached through their Tags; all rows are reached by list position used as the collection
        ' index.
        Dim intCount As Integer
        Dim objTrack As CTrackSetting

        ' The limit counts start at zero for every call. intDataCount is set inside each branch
        ' instead, and any other target type leaves it as passed.
        intTotalLimitOnCount = 0
        intColorLimitOnCount = 0
        intBwLimitOnCount = 0

        Select Case objTargetType
            Case CResultCounterLimitSetting.TargetType.SelectedItem
                ' The data count is the number of selected rows, so each selected entry adds to at
                ' most three limit counts.
                intDataCount = lstTrack.SelectedItems.Count
                For intCount = 0 To lstTrack.SelectedItems.Count - 1
                    objTrack = SelectedObject(intCount).TrackSetting
                    If objTrack.TotalPrint.IsLimitOn Then
                        intTotalLimitOnCount = intTotalLimitOnCount + 1
                    End If
                    If objTrack.ColorPrint.IsLimitOn Then
                        intColorLimitOnCount = intColorLimitOnCount + 1
                    End If
                    If objTrack.BwPrint.IsLimitOn Then
                        intBwLimitOnCount = intBwLimitOnCount + 1
                    End If
                Next intCount
            Case CResultCounterLimitSetting.TargetType.AllItem
                ' Every row counts, and the cursor is set straight from the loop position, without
                ' reading Tags.
                intDataCount = lstTrack.Items.Count
                For intCount = 0 To lstTrack.Items.Count - 1
                    intObjectIndex = intCount
                    If GetObject.TrackSetting.TotalPrint.IsLimitOn Then
                        intTotalLimitOnCount = intTotalLimitOnCount + 1
                    End If
                    If GetObject.TrackSetting.ColorPrint.IsLimitOn Then
                        intColorLimitOnCount = intColorLimitOnCount + 1
                    End If
                    If GetObject.TrackSetting.BwPrint.IsLimitOn Then
                        intBwLimitOnCount = intBwLimitOnCount + 1
                    End If
                Next intCount
        End Select
    End Sub
#End Region

#Region "編集処理"

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so double-click and the menu
    ''' follow the button's enabled state.
    ''' </summary>
    Private Sub lstTrack_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
    End Sub
#End Region

#Region "部門の削除"
    ''' <summary>
    ''' Routes the context menu deletion through the delete button, so its enabled state and handler
    ''' apply.
    ''' </summary>
    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnDelete_Acs.PerformClick()
    End Sub
#End Region

#Region "表示項目設定"
    Private Sub ctmListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnListColumnSetting_AcsD.PerformClick()
    End Sub
#End Region

#Region "部門の追加"

    Private Sub ctmAppend_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnAdd_AcsD.PerformClick()
    End Sub
#End Region

#Region "貼付け処理"
    ''' <summary>
    ''' 貼付け処理<br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub PasteProcess()
        ' Pastes clipboard tracks starting at the first selected row, or after the last row when
        ' nothing is selected. Each track overwrites the next row whose entry does not exist, or
        ' is appended while the entry count is below the maximum. Each pasted entry is validated,
        ' then the list is rebuilt and the earlier selection restored.
        Dim blnMonochrom As Boolean = m_DeviceInfo.IsMonoMachine
        Dim objPasteEnableList As CTrackInfoCollection = CTrack.GetPasteEnableData(m_ParameterInfo.FDeviceView.ClipBoardDeviceManagementInfo, _
                                                                                   m_ParameterInfo.FDeviceView.ClipBoardPasteTrack, _
                                                                                   m_DeviceInfo, _
                                                                                   m_DeviceManagementInfo)

        ' When some clipboard tracks are not pasteable on this device, the user may go on with the
        ' rest or stop.
        If objPasteEnableList.Count <> m_ParameterInfo.FDeviceView.ClipBoardCountTrack Then
            If myMessageBox.ShowYesNoMsg("Error_NothingCopyData") = DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Even after the user agrees to continue, nothing is done when no pasteable track remains.
        If objPasteEnableList.Count = 0 Then
            Exit Sub
        End If

        '現在の行数を取得
        Dim intCurrentListIndex As Integer
        ' The start row is the first selected row's list index, or the list count when nothing is
        ' selected; at the list count no row matches and entries are appended.
        If lstTrack.SelectedItems.Count = 0 Then
            intCurrentListIndex = lstTrack.Items.Count
        Else
            intCurrentListIndex = lstTrack.SelectedIndices(0)
        End If

        Dim intIndex As Integer
        ' This local hides the intObjectIndex field, so the collection is indexed directly below.
        ' The field still changes inside SearchPasteItemByList.
        Dim intObjectIndex As Integer
        Dim intFoundListIndex As Integer
        Dim strErroeMessage As String = ""
        Dim intExistCount As Integer = 0
        Dim intEntryCount As Integer = 0
        Dim intEmptyCount As Integer = 0
        Dim intMaxCount As Integer = 0
        '選択された行を取得
        Dim intSelectList(lstTrack.SelectedItems.Count) As Integer
        Dim loopIndex As Integer
        Dim strNewID As String
        Dim objOverEditFlag As EEditFlag
        ' The array has one slot more than the selection count, and slot 0 is unused. For example,
        ' rows 3 and 7 selected give slot 1 = 3 and slot 2 = 7, which are reselected after the
        ' rebuild.
        If lstTrack.SelectedItems.Count > 0 Then
            For loopIndex = 0 To lstTrack.SelectedItems.Count - 1
                '一覧の選択行を配列に格納
                intSelectList(loopIndex + 1) = lstTrack.SelectedIndices(loopIndex)
            Next
        End If
        ' Entry and maximum counts are taken once. Appends raise intEntryCount locally, so the
        ' limit check sees earlier appends in this loop.
        CTrack.DataCount(m_DeviceInfo.DeviceData.Authentication, intMaxCount, intEntryCount, intEmptyCount, intExistCount)

        ' Each pasted track looks for a row starting at intCurrentListIndex, which is then set one
        ' past the row found. After an append the found index is -1, so the next search starts
        ' from row 0.
        For intIndex = 0 To objPasteEnableList.Count - 1

            '行とデータを比較してオーバーする場合は処理を抜ける
            intFoundListIndex = SearchPasteItemByList(intCurrentListIndex)
            ' No free row at or after the start index means an append. Once the entry count
            ' reaches the maximum, the remaining tracks are dropped.
            If intFoundListIndex < 0 Then
                '新規貼り付けの場合
                If intEntryCount < intMaxCount Then
                    'Dataを追加
                    m_DeviceInfo.DeviceData.Authentication.TrackCollection.Add(objPasteEnableList(intIndex).Copy())
                    'カウントアップ
                    intEntryCount += 1
                    'オブジェクトインデックス更新
                    intObjectIndex = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count - 1
                    ' The new ID is the collection count after the append. For example, an append
                    ' to 12 entries makes 13 entries and gives TrackID "13".
                    strNewID = m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count.ToString()
                    ' Appended tracks become AddData; overwritten rows become UpdateData and keep
                    ' the TrackID of the entry they replace.
                    objOverEditFlag = CEnumDefine.EEditFlag.AddData
                Else
                    '新規貼付数がMaxに達している場合、処理を抜ける
                    Exit For
                End If
            Else
                '上書きの場合
                'インデックス
                intObjectIndex = intFoundListIndex
                'ID
                strNewID = m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex).TrackSetting.TrackID
                'EditFlag
                objOverEditFlag = CEnumDefine.EEditFlag.UpdateData
                'DataをコピーBy上書き
                m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex) = objPasteEnableList(intIndex).Copy
            End If

            '共通処理（両パターン）
            'EditFlag
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex).EditFlag = objOverEditFlag
            'ID
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex).TrackSetting.TrackID = strNewID
            'カウンタークリア無効
            m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex).IsExecuteCounterClear = False
            'Validator
            Dim objTrackInfo As CTrackInfo = m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex)
            ' Validation runs against the collection with the track already in place. On failure
            ' the flag set above is replaced by ErrorData, and the loop goes on with the next
            ' track.
            If CTrack.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                objTrackInfo, _
                                intObjectIndex, _
                                m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                strErroeMessage) = False Then
                'NGであればエラーフラグ立てる
                m_DeviceInfo.DeviceData.Authentication.TrackCollection(intObjectIndex).EditFlag = CEnumDefine.EEditFlag.ErrorData
            End If

            '次行設定
            intCurrentListIndex = intFoundListIndex + 1
        Next

        '画面更新
        DispListView()
        ' DispListView selects the first row, so this clears it before the original selection is
        ' restored from intSelectList.
        lstTrack.SelectedItems.Clear()
        '選択された行を選択状態に設定
        If intSelectList.GetUpperBound(0) > 0 Then
            ' The saved indices are list positions from before the paste. Overwrites and appends
            ' do not remove rows, so the positions still exist.
            For loopIndex = 1 To intSelectList.GetUpperBound(0)
                lstTrack.Items(intSelectList(loopIndex)).Selected = True
            Next
        End If
        ' Counts are refreshed before the button states, so add and paste see the slots used by
        ' this paste.
        GetDataCount()
        SetButtonsEnabled()
        lstTrack.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub
#End Region

#Region "貼り付け処理用：貼り付け開始行のリストアイテムから、次の空行を検索する。見つかった場合戻り値として、リストのインデックスを返す。"
    ''' <summary>
    ''' 貼り付け開始行のリストアイテムから、次の空行を検索する。<br/>
    ''' </summary>
    ''' <param name="intFirstListIndex">貼り付け開始行のリストのインデックス</param>
    ''' <returns>見つかった場合、リストのインデックスを返す、見つからない場合 0 より小さい値を返す。</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function SearchPasteItemByList(ByVal intFirstListIndex As Integer) As Integer
        ' Finds the first row at or after the start index whose entry is not IsExist. For example,
        ' with rows 4 and 5 existing and row 6 empty, a start of 4 returns 6.
        Dim intSearchListIndex As Integer   'データ検索用リストインデックス
        Dim intReturnListIndex As Integer = -1  '戻り値用リストインデックス

        ' A start index at or past the last row returns -1 at once, which PasteProcess treats as
        ' an append.
        If intFirstListIndex <= lstTrack.Items.Count - 1 Then
            For intSearchListIndex = intFirstListIndex To lstTrack.Items.Count - 1
                intObjectIndex = GetObjectIndex(lstTrack.Items(intSearchListIndex))
                ' Moves the shared cursor to each row it checks, through the row's Tag.
                If GetObject().IsExist Then
                Else
                    '空行だったら検索終了
                    intReturnListIndex = intSearchListIndex
                    Exit For
                End If
            Next
        End If

        ' The result is a list position, which PasteProcess uses as a collection index. Both agree
        ' while rows are in collection order.
        Return intReturnListIndex
    End Function
#End Region

#Region "コピー処理"
    ''' <summary>
    ''' コピー処理<br/>
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub CopyProcess()
        ' Copies the selected entries to the shared clipboard in the main view. Only entries that
        ' report IsEntry are included, and each goes as a copy, so later edits here do not change
        ' the clipboard.
        Dim i As Integer
        Dim objTrackInfoCollection As New CTrackInfoCollection
        Dim objCopyItem As CTrackInfo

        For i = 0 To lstTrack.SelectedItems.Count - 1
            objCopyItem = SelectedObject(i).Copy()
            ' Entries that fail IsEntry are silently left out, so the clipboard can hold fewer
            ' tracks than rows were selected.
            If (objCopyItem.IsEntry = True) Then
                objTrackInfoCollection.Add(objCopyItem)
            End If 'エラー以外のデータのみをコレクションに追加
        Next i

        'クリップボードにコピー処理をコール
        m_ParameterInfo.FDeviceView.ClipBoardCopyTrack(objTrackInfoCollection)

        ' Refreshed after copying, so paste becomes available as soon as the clipboard holds
        ' tracks.
        SetButtonsEnabled()
    End Sub
#End Region

#Region "コピーイベント"
    Private Sub ctmCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CopyProcess()
    End Sub
#End Region

#Region "貼り付けイベント"
    Private Sub ctmPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        PasteProcess()
    End Sub
#End Region

#Region "部門削除に合わせたユーザーの設定削除"
    ''' <summary>
    ''' ユーザーに登録してある削除する部門で指定しているTrackIDを削除<br/>
    ''' </summary>
    ''' <param name="strID">削除する部門で指定しているTrackID</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub delUserTrack(ByVal strID As String)
        ' Detaches users from a deleted department. Each user that is not deleted, has a matching
        ' TrackID and a non-empty TrackName gets both fields cleared. Its EditFlag is then set
        ' again by comparing it with the loaded user that has the same AuthNo.
        Dim objUserInfo As CUserInfo

        For i As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1

            If Not m_DeviceInfo.DeviceData.Authentication.UserCollection(i).IsDeleted Then

                ' The comparison uses the TrackID saved before deletion, so an ID that was blanked
                ' on the department still matches its users.
                If m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.TrackID = strID Then
                    ' A user with a matching ID but an empty TrackName is left unchanged.
                    If m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.TrackName.Equals("") = False Then
                        m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.TrackID = ""
                        m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.TrackName = ""

                        '編集に合わせてeditFlagも調整する
                        Try
                            ' A user without an AuthNo keeps its flag, because there is no loaded
                            ' user to compare with.
                            If m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.AuthNo.Equals("") = False Then
                                ' AuthNo is converted to an integer to look up the loaded user,
                                ' and a copy of that user is compared below.
                                objUserInfo = m_DeviceInfo.DeviceDataB02.Authentication.UserCollection.ItemByAuthNo(Convert.ToInt32(m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.AuthNo)).Copy
                                ' An Undefined user becomes UpdateData unless the lookup gave
                                ' nothing or the user now equals the loaded one.
                                If m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).EditFlag = EEditFlag.Undefined Then
                                    If (objUserInfo Is Nothing = True OrElse _
                                       m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).Equals(objUserInfo) = True) Then
                                        '何もしない
                                    Else
                                        'UpdateDataに変更
                                        m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).EditFlag = EEditFlag.UpdateData
                                    End If
                                Else
                                    ' An UpdateData user whose values now equal the loaded user
                                    ' goes back to Undefined. Users with other flags keep them.
                                    If (m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).EditFlag = EEditFlag.UpdateData AndAlso _
                                        objUserInfo Is Nothing = False AndAlso _
                                        m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).Equals(objUserInfo) = True) Then
                                        '値が元に戻ったので、編集なしに変更
                                        m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(i).EditFlag = EEditFlag.Undefined
                                    End If
                                End If
                            End If
                        Finally
                            ' The variable is declared outside the loop and reset here, so a value
                            ' from one user cannot carry into the next.
                            If Not objUserInfo Is Nothing Then
                                objUserInfo = Nothing
                            End If
                        End Try
                    End If
                End If
            End If
        Next
    End Sub
#End Region

#End Region

#Region "登録されている指定のトラックIDを利用しているオーナーボックスの件数を取得するメソッド"
    ''' <summary>
    ''' 登録されている指定のトラックIDを利用しているオーナーボックスの件数を取得する<br/>
    ''' </summary>
    ''' <param name="sTrackID">指定のトラックID</param>
    ''' <returns>オーナーボックスの件数(int)</returns>
    ''' <remarks></remarks>
    Private Function CountOwnerBox(ByVal sTrackID As String) As Integer
        '指定のTrackIDが設定されているかのチェック
        If sTrackID Is Nothing OrElse sTrackID.Length = 0 Then
            ' A Nothing or empty TrackID counts as owning no boxes.
            Return 0
        End If

        'ボックスコレクションの取得
        Dim objUserBoxList As CUserBoxList = Nothing
        ' Looks up the boxes for this TrackID in the working box list, so boxes added or changed
        ' in this session count.
        objUserBoxList = m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.ItemByTrackID(sTrackID)
        If objUserBoxList Is Nothing Then
            Return 0
        End If

        ' The delete handler compares this count with 0 to choose the box dialog and with 150 to
        ' skip the department.
        Return objUserBoxList.Count
    End Function
#End Region

#End Region

#End Region

End Class
End Namespace
