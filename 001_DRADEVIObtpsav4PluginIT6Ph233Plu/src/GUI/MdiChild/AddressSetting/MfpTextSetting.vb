' Lets the user view a device's list of scan e-mail body texts, edit one entry, pick the default
' entry and mark entries for deletion. Each of these actions writes into m_DeviceInfo.DeviceData
' and is followed by a call to m_ParameterInfo.UpdateTree. DispListView builds one row per
' CContentSetting and stores each entry's list index (ContentNo minus one) in the row's Tag.
' SetButtonsEnabled then enables the buttons, context menu items and FDeviceView menu items to
' match the selection. Most lookups go through the shared intObjectIndex field: a method sets it
' from a row and then reads or writes GetObject. Edit flags are recomputed by comparing each
' working entry with the entry at the same index in DeviceDataB02, and the current default number
' with the one captured at load.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.SubjectContext
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Resources
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' The list view shows the status text and icon in column 0, then the visible columns from
''' m_ParameterInfo.ContentListColumn. The image list index constants above must match that image
''' list's order.
''' </summary>
Public Class MfpTextSetting
    Inherits AbstractMfpView

#Region "定数"
    ' ListView画像Index：登録済み
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    ' ListView画像Index：消去
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    ' ListView画像Index：未登録
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2
#End Region

#Region "内部変数(メンバー変数)"
    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Current default content number, refreshed from the scan default settings on every
    ''' DispListView; used to mark the default row with "*" and to disable the default button for
    ''' that row.
    ''' </summary>
    Private myDefaultContentNo As String
    ''' <summary>
    ''' Default content number as it was when the view loaded; setListViewItemStatus compares it
    ''' with myDefaultContentNo to decide which rows the default change touched.
    ''' </summary>
    Private myOriginalDefaultContentNo As String
    ''' <summary>
    ''' Shared cursor into ContentSettingList that GetObject reads and writes; DispListViewItem,
    ''' SelectedObject, setListViewItemStatus, isEnableDeleteButton and the edit handler all
    ''' overwrite it, so it is only valid right after it is set.
    ''' </summary>
    Private intObjectIndex As Integer
#End Region    ' 内部変数(メンバー変数)

#Region "コンストラクタ"
    ' ***********************************************************************************
    ' 機能：コンストラクタ
    ' 備考：
    ' ***********************************************************************************
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo _
                   , ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice _
                   , ByVal _ParameterInfo As CParameterInfo)

        ' The base constructor runs before InitializeComponent and myInit, which read
        ' m_ParameterInfo for the message box title and the list column definitions.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub
#End Region    ' コンストラクタ

#Region "内部メソッド"
    ' ***********************************************************************************
    '  Method    :  Set Initialize value
    ' ***********************************************************************************
    Private Sub myInit()
        ' MessageBox生成
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' コントロールスタイル設定
        CFormUtility.SetControlStyle(Me, ToolTip1)
        ' ContextMenuのリソース設定
        CFormUtility.SetResourceContext(Me, EditContextMenu)
        ' ListViewの初期化
        InitListView()
        ' EventHandled追加
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        ' Selection can change by mouse or keyboard, so both MouseUp and KeyUp re-run
        ' SetButtonsEnabled to keep the buttons and menus in step with it.
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        ' Double-clicking a row opens the body-text editor through the edit button's click.
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    ' ***********************************************************************************
    '  Method    :  ListViewの初期化
    ' ***********************************************************************************
    Private Sub InitListView()
        ' ListViewの初期化
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)
        ' ColumnHeaderの設定
        CSubjectContent.ResetListColumns(m_ParameterInfo.ContentListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' ListViewに追加する文字列を返す
    ''' </summary>
    Private Function GetItemData(ByVal objContentSetting As CContentSetting, ByVal intItemNo As Integer) As String

        ' ※インデックス番号の定数（0,1,2・・・）を使わないこと。0,1,2・・・は将来的に変更する可能性あり。
        Select Case intItemNo
            ' Column 0 shows the status text matching the entry's edit flag; DispListView passes
            ' this text as the item text, not as a subitem.
            Case EContentListColumn.EditFlagIcon
                ' 状態
                Return m_ParameterInfo.GetStatusMessage(objContentSetting.EditFlag)

            ' The number is zero-padded to two digits and followed by one marker character, so
            ' every row has the same width: ContentNo "3" gives "03*" for the default entry and
            ' "03 " otherwise.
            Case EContentListColumn.ContentNo
                ' No
                Dim strContentNo As String
                ' PadLeft only pads: "12" stays "12", and a three-digit number stays as it is.
                strContentNo = objContentSetting.ContentNo.PadLeft(2, "0"c)
                If objContentSetting.IsDefault(myDefaultContentNo) Then
                    Return strContentNo & "*"
                Else
                    ' A single space stands in for "*", so non-default rows line up with the
                    ' default row.
                    Return strContentNo & New String(CChar(" "), 1)
                End If
            Case EContentListColumn.Content
                ' 本文
                Return objContentSetting.Content

            ' Columns not handled above get an empty string, so an unknown ItemNo still produces a
            ' subitem and keeps the column positions aligned.
            Case Else
                ' 上記以外（必要があれば処理を記述）
                Return ""

        End Select

    End Function

    ''' <summary>
    ''' 状態に応じてImageIndexを返す
    ''' </summary>
    Private Function GetImageIndex(ByVal objContentSetting As CContentSetting) As Integer

        ' Starts from the "not registered" icon, which is kept for Delete-free, NoEntry and
        ' non-registered cases.
        Dim intImageIndex As Integer = IMAGE_INDEX_NO_ENTRY
        Dim objEditFlag As EEditFlag = objContentSetting.EditFlag

        Select Case objEditFlag
            ' Delete and NoEntry flags pick their icon whatever IsEntry says.
            Case EEditFlag.Delete    'acDelete
                ' 消去
                intImageIndex = IMAGE_INDEX_DELETE

            Case EEditFlag.NoEntry    'toolNoEntry
                ' 未登録
                intImageIndex = IMAGE_INDEX_NO_ENTRY

            ' For all other flags the icon depends only on IsEntry: registered gives 0, otherwise
            ' 2.
            Case Else
                ' 状態
                If objContentSetting.IsEntry Then
                    ' 登録済み
                    intImageIndex = IMAGE_INDEX_REGISTED
                Else
                    ' 未登録
                    intImageIndex = IMAGE_INDEX_NO_ENTRY
                End If
        End Select

        Return intImageIndex
    End Function

    ' ***********************************************************************************
    '  Method    :  コントロールに値を表示
    ' ***********************************************************************************
    Public Sub DispListView()
        Dim intIndex As Integer
        Dim objColumn As CListColumn
        Dim lvItem As ListViewItem

        ' WaitCursor
        Me.Cursor = Cursors.WaitCursor

        ' Read before the rows are built, because GetItemData uses it to place the "*" marker.
        myDefaultContentNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo
        ' ListView更新開始
        lstTitle.BeginUpdate()
        ' ListView表示のクリア
        lstTitle.Items.Clear()
        ' ソート条件を切る
        lstTitle.ListViewItemSorter = Nothing

        ' ListView表示
        For Each objInfo As CContentSetting In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList
            ' ListViewItemの追加
            lvItem = lstTitle.Items.Add(GetItemData(objInfo, EContentListColumn.EditFlagIcon), GetImageIndex(objInfo))
            ' 各列に対応する項目を作成
            For intIndex = 1 To m_ParameterInfo.ContentListColumn.Count - 1
                ' Column 0 is the item text, so the loop starts at 1; hidden columns get no
                ' subitem, which makes subitem positions follow only the visible columns.
                objColumn = m_ParameterInfo.ContentListColumn(intIndex)
                If objColumn.ColumnVisible Then
                    lvItem.SubItems.Add(GetItemData(objInfo, objColumn.ItemNo))
                End If
            Next
            ' ListViewItemに対応するIndexを保存
            lvItem.Tag = Convert.ToInt32(objInfo.ContentNo) - 1
        Next
        ' ListView更新終了
        lstTitle.EndUpdate()

        ' Default selected
        If lstTitle.Items.Count > 0 _
        AndAlso lstTitle.SelectedItems.Count = 0 Then
            ' The items were just cleared, so nothing is selected here and the first row is always
            ' selected when the list is not empty.
            lstTitle.Items(0).Selected = True
        End If

        ' Set enabled
        SetButtonsEnabled()

        ' Default Cursor
        Me.Cursor = Cursors.Default
    End Sub

    ' ***********************************************************************************
    ' 機能：ListViewの行オブジェクトと表示を更新する
    ' 備考：編集の反映は行わない
    ' ***********************************************************************************
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim intColumnIndex As Integer
        Dim intColumnNo As Integer
        Dim objColumn As CListColumn
        Dim objContentSetting As CContentSetting
        ' ListViewItemから対応するオブジェクトを取得
        intObjectIndex = GetObjectIndex(objListViewItem)
        ' オブジェクト取得
        objContentSetting = GetObject
        ' ListViewItemの画像Indexを設定
        objListViewItem.ImageIndex = GetImageIndex(objContentSetting)
        ' ListViewItemのSubItemを設定
        intColumnIndex = 0
        ' Subitem 0 is the item text; the counter below moves only for visible columns, giving the
        ' same layout DispListView created.
        objListViewItem.SubItems(intColumnIndex).Text = GetItemData(objContentSetting, EContentListColumn.EditFlagIcon)
        For intColumnNo = 1 To m_ParameterInfo.ContentListColumn.Count - 1
            objColumn = m_ParameterInfo.ContentListColumn(intColumnNo)
            If objColumn.ColumnVisible Then
                intColumnIndex += 1
                objListViewItem.SubItems(intColumnIndex).Text = GetItemData(objContentSetting, objColumn.ItemNo)
            End If
        Next
    End Sub

    ' ***********************************************************************************
    ' 機能：コンテンツのオブジェクトを取得・設定するプロパティ
    ' 備考：intObjectIndexで示されるコンテンツのオブジェクトにアクセスする
    ' ***********************************************************************************
    Private Property GetObject() As CContentSetting
        Get
            ' Throws if intObjectIndex is -1 or out of range, so callers must set it from a valid
            ' row first.
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intObjectIndex)
        End Get
        Set(ByVal Value As CContentSetting)
            ' Replaces the entry in the device's working list in place; no copy is made here.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intObjectIndex) = Value
        End Set
    End Property

    ' ***********************************************************************************
    ' 機能：ListViewの行に対応するコンテンツのインデックスを返す
    ' 備考：
    ' ***********************************************************************************
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Reads back the list index stored in the row's Tag by DispListView.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ' ***********************************************************************************
    ' 機能：選択された行のコンテンツオブジェクトを返す
    ' 備考：intObjectIndexも同時に設定する
    ' ***********************************************************************************
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CContentSetting

        ' Sets the shared cursor as a side effect, so a later GetObject call returns the same
        ' entry.
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        ' With no selection the index is -1, and Nothing is returned instead of reading the list.
        If intObjectIndex < 0 Then
            Return Nothing
        End If
        Return GetObject
    End Function

    ' ***********************************************************************************
    ' 機能：選択された行のコンテンツのインデックスを返す
    ' 備考：
    ' ***********************************************************************************
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        Else
            ' intSelectedIndex counts within the selected rows, not within all rows.
            Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
        End If
    End Function
#End Region     ' 内部メソッド

#Region "コントロールイベント"
    ' ***********************************************************************************
    '  EventHandle    : SizeChanged
    ' ***********************************************************************************
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ' ***********************************************************************************
    '  EventHandle    : Loadイベント Handles MyBase.Load
    ' ***********************************************************************************
    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                        Handles MyBase.Load

        'コントロールに値を表示
        DispListView()
        ' Captured after the first display, so it records the default as loaded and stays fixed
        ' for the rest of the view's life.
        myOriginalDefaultContentNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo
    End Sub

    ''' <summary>
    ''' ボタン状態の変更
    ''' </summary>
    Public Sub SetButtonsEnabled()

        ' Zero selected rows disables edit, delete and default. One row enables edit, and enables
        ' delete only if the entry exists. Several rows disable edit and default.
        Select Case lstTitle.SelectedItems.Count
            Case 0

                ' 「編集」ボタンのEnabledをFalseに設定する
                SetEnabledEditButton(False)
                '「消去」ボタンのEnabledをFalseに設定する
                SetEnabledDeleteButton(False)
                '「デフォルト設定」ボタンのEnabledをFalseに設定する
                SetEnabledDefaultSettingButton(False)

            ' 一件選択時
            Case 1
                ' 「編集」ボタンのEnabledをTrueに設定する
                SetEnabledEditButton(True)
                '「デフォルト設定」ボタンのEnabledを設定する
                SetEnabledDefaultSettingButton(Not (SelectedObject(0).IsDefault(myDefaultContentNo)))

                ' SelectedObject is called again here and resets intObjectIndex to the same
                ' selected entry.
                If SelectedObject(0).IsExist() Then
                    ' 設定されている場合
                    '「消去」ボタンのEnabledをTrueに設定する
                    SetEnabledDeleteButton(True)
                Else
                    ' 設定されていない場合
                    '「消去」ボタンのEnabledをFalseに設定する
                    SetEnabledDeleteButton(False)
                    '「デフォルト設定」ボタンのEnabledをFalseに設定する
                    SetEnabledDefaultSettingButton(False)
                End If

            ' 複数選択時
            Case Else
                ' 「編集」ボタンのEnabledをFalseに設定する
                SetEnabledEditButton(False)
                '「デフォルト設定」ボタンのEnabledをFalseに設定する
                SetEnabledDefaultSettingButton(False)
                ' 「消去」ボタンのEnabledを設定する
                SetEnabledDeleteButton(isEnableDeleteButton())

        End Select
    End Sub

    ''' <summary>
    ''' 「編集」ボタンのEnable設定
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' 「編集」ボタンのEnabledをblnEnabledに設定する
        btnEdit_AcsD.Enabled = blnEnabled
        ' [ctmEdit]メニューのEnabledをblnEnabledに設定する
        ctmEdit.Enabled = blnEnabled
        ' [FDeviceViewメニュー]編集 -> 変更のEnabledをblnEnabledに設定する
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' 「消去」ボタンのEnable設定
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        '「消去」ボタンのEnabledをbEnabledに設定する
        btnDelete_Acs.Enabled = bEnabled
        '[ctmDelete]メニューのEnabledをbEnabledに設定する
        ctmDelete.Enabled = bEnabled
        '[FDeviceViewメニュー]編集 -> 削除のEnabledをbEnabledに設定する
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' デフォルト設定ボタンのEnable設定
    ''' </summary>
    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        '「デフォルト設定」ボタンのEnabledをbEnabledに設定する
        btnDefaultSetting_Acs.Enabled = bEnabled
        '[ctmDefaultSetting]メニューのEnabledをbEnabledに設定する
        ctmDefaultSetting.Enabled = bEnabled
        '[FDeviceViewメニュー]編集 -> デフォルト設定のEnabledをbEnabledに設定する
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' [lstTitle]ダブルクリック
    ''' </summary>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Buttons are refreshed afterwards because the edit dialog can change the row's state.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' [lstTitle]キー入力
    ''' </summary>
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' [lstTitle]マウスクリック
    ''' </summary>
    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub
#End Region    ' コントロールイベント

#Region "[キーメニュー]イベントプロシージャ"
    ''' <summary>
    ''' [キーメニュー]本文編集
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                    Handles ctmEdit.Click
        ' Context menu items raise the button's Click, so each action has a single handler.
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' [キーメニュー]本文消去
    ''' </summary>
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                    Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' [キーメニュー]デフォルト設定
    ''' </summary>
    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                    Handles ctmDefaultSetting.Click
        btnDefaultSetting_Acs.PerformClick()
    End Sub

#End Region

#Region "コマンドボタンイベントプロシージャ"
    ''' <summary>
    ''' [コマンドボタン]本文消去
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                    Handles btnDelete_Acs.Click

        ' Nothing changes unless the user confirms.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            Dim iCount As Integer

            ' iCount indexes the selected rows, and each SelectedObject call moves intObjectIndex
            ' to that row's entry.
            For iCount = 0 To lstTitle.SelectedItems.Count - 1

                ' 状態別の処理
                Select Case SelectedObject(iCount).EditFlag
                    ' A registered entry, changed or not, becomes Delete.
                    Case EEditFlag.NoChange, EEditFlag.Modified    'acModify
                        '登録済みの場合は、'消去'にする
                        SelectedObject(iCount).EditFlag = EEditFlag.Delete    'acDelete
                    ' An entry added to an empty slot in this session goes back to NoEntry.
                    Case EEditFlag.ModifyFromNoEntry    'acAddNoEntry
                        '未登録から登録した場合は、'未登録'に戻す
                        SelectedObject(iCount).EditFlag = EEditFlag.NoEntry    'toolNoEntry
                    ' Held entries also become NoEntry; any other flag is left unchanged.
                    Case EEditFlag.ModHold, EEditFlag.AddHold
                        '保留中の場合は、'未登録'にする
                        SelectedObject(iCount).EditFlag = EEditFlag.NoEntry    'toolNoEntry
                End Select
                ' SetDefault(False) is called for every selected entry, whatever its flag.
                SelectedObject(iCount).SetDefault(False)
                ' 表示を更新
                DispListViewItem(lstTitle.SelectedItems(iCount))
            Next
            ' ボタン状態の変更
            SetButtonsEnabled()
            ' フォーカス
            lstTitle.Focus()

            ' 設定値の更新
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If

    End Sub

    ''' <summary>
    ''' [コマンドボタン]デフォルト設定
    ''' </summary>
    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles btnDefaultSetting_Acs.Click
        ' The row position is saved because DispListView rebuilds the list and moves the selection
        ' to row 0.
        Dim index As Integer = lstTitle.SelectedIndices(0)
        ' Parses the No column text back to a number, dropping the padding and marker: "03 "
        ' becomes 3 and is stored as "3". This relies on subitem 1 being the No column and on the
        ' row not being the default, since the button is disabled for the default row.
        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo = _
            Convert.ToInt32(lstTitle.SelectedItems(0).SubItems(1).Text).ToString

        ' The rebuild re-reads the new default, so the "*" marker moves to the chosen row.
        DispListView()
        lstTitle.SelectedItems.Clear()
        ' Restores the selection to the row the user picked.
        lstTitle.Items(index).Selected = True

        ' Flags are recomputed only after the rebuild, because setListViewItemStatus compares
        ' against the myDefaultContentNo value that DispListView just refreshed.
        setListViewItemStatus()
        ' ボタン状態の変更
        SetButtonsEnabled()
        ' フォーカス
        lstTitle.Focus()

        ' 設定値の更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    ''' <summary>
    ''' デフォルト設定により、表示の更新
    ''' </summary>
    Private Sub setListViewItemStatus()
        Dim intIndex As Integer = 0
        ' Row i is taken as entry i, which holds because DispListView adds rows in list order with
        ' the sorter cleared.
        For intIndex = 0 To lstTitle.Items.Count - 1
            intObjectIndex = intIndex
            ' Skips only this row, which keeps its flag. Later rows are still recomputed and
            ' redrawn.
            If GetOriginalInfo(intIndex).EditFlag = EEditFlag.NoEntry AndAlso GetObject.EditFlag = EEditFlag.ModifyFromNoEntry Then
                Continue For
            End If
            ' The flag the entry had when loaded, used as the value to restore when nothing has
            ' really changed.
            Dim edit As EEditFlag = GetOriginalInfo(intIndex).EditFlag

            '初期の情報の場合
            If GetObject.Equals(GetOriginalInfo(intIndex)) AndAlso myOriginalDefaultContentNo.Equals(myDefaultContentNo) Then
                GetObject.EditFlag = edit
            ElseIf myOriginalDefaultContentNo.Equals(GetObject.ContentNo) OrElse myDefaultContentNo.Equals(GetObject.ContentNo) Then
                If GetObject.EditFlag = EEditFlag.Modified OrElse GetObject.EditFlag = EEditFlag.NoEntry Then
                    GetObject.EditFlag = EEditFlag.NoChange
                End If
            ElseIf GetObject.Equals(GetOriginalInfo(intIndex)) Then
                GetObject.EditFlag = edit
            ElseIf edit = EEditFlag.NoEntry Then
                GetObject.EditFlag = EEditFlag.ModifyFromNoEntry
            ElseIf Not GetObject.IsEntry Then
                GetObject.EditFlag = EEditFlag.Delete
            Else
                GetObject.EditFlag = EEditFlag.NoChange
            End If

            ' Redraws the row from the updated flag; this also moves intObjectIndex to the row's
            ' Tag index.
            DispListViewItem(lstTitle.Items(intIndex))
        Next
    End Sub
    ''' <summary>
    ''' Returns the entry at the same index in DeviceDataB02, which this view compares against and
    ''' never writes.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CContentSetting

        Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intIndex)
    End Function

    ''' <summary>
    ''' [コマンドボタン]本文編集
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                    Handles btnEdit_AcsD.Click

        ' The third argument comes from the scan content definitions and is passed to the dialog
        ' as it stands.
        Dim FAddressEmailContentEdit As New FContentEdit(m_ParameterInfo _
                                            , m_DeviceInfo _
                                            , DefDevicePermanentSetting_Scan.ContentInfoList.ContentInfo.Content)

        ' 編集対象オブジェクトを選択
        intObjectIndex = SelectedObjectIndex(0)
        ' 編集対象Index
        FAddressEmailContentEdit.EditIndex = intObjectIndex
        ' 編集用スキャンオブジェクト
        FAddressEmailContentEdit.EditScan = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy
        ' 比較用スキャンオブジェクト
        FAddressEmailContentEdit.OriginalScan = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy

        ' 当画面を表示
        If FAddressEmailContentEdit.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The loaded flag is kept so the entry can return to it if the edited text equals the
            ' loaded text.
            Dim edit As EEditFlag = GetOriginalInfo(intObjectIndex).EditFlag
            ' Compares the edited text with the loaded text, not with the text before this edit,
            ' so undoing a change restores the loaded flag.
            If FAddressEmailContentEdit.EditScan.ContentSettingList(intObjectIndex).Content.Equals(GetOriginalInfo(intObjectIndex).Content) Then
                GetObject.EditFlag = edit
            Else
                ' Loaded Modified becomes NoChange and loaded NoEntry becomes ModifyFromNoEntry.
                ' Any other loaded flag leaves the current flag unchanged.
                Select Case edit
                    Case EEditFlag.Modified
                        GetObject.EditFlag = EEditFlag.NoChange
                    Case EEditFlag.NoEntry
                        GetObject.EditFlag = EEditFlag.ModifyFromNoEntry
                End Select
            End If
            ' オブジェクト更新
            GetObject.Content = FAddressEmailContentEdit.EditScan.ContentSettingList(intObjectIndex).Content
            ' 登録状態に設定
            GetObject.IsEntry = True
            ' 表示を更新
            DispListViewItem(lstTitle.SelectedItems(0))
        End If

        ' ボタン状態の変更
        SetButtonsEnabled()
        ' ダイアログの破棄
        FAddressEmailContentEdit.Dispose()
        ' The dialog is disposed whether or not OK was pressed, and UpdateTree below also runs
        ' after a cancel.
        FAddressEmailContentEdit = Nothing
        ' フォーカス
        lstTitle.Focus()

        ' 設定値の更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
#End Region

#Region "IsEntry Getter"
    ''' <summary>
    ''' 削除ボタン活性チェックメソッド
    ''' </summary>
    ''' <returns>押せる場合はTrue、そうでない場合はFalseを返す</returns>
    Private Function isEnableDeleteButton() As Boolean
        ' Uses the row's display position as the object index; returns at the first registered
        ' entry, so only all-unregistered selections keep delete disabled.
        For intCount As Integer = 0 To lstTitle.SelectedItems.Count - 1
            '選択された行によるオブジェクトIndexを取得
            intObjectIndex = lstTitle.SelectedItems(intCount).Index
            '選択されたオブジェクトが有効な状態か
            If GetObject.IsEntry Then
                Return True
            End If
        Next
        ' Also reached when nothing is selected, since the loop then has no iterations.
        Return False
    End Function
#End Region    ' IsEntry Getter

End Class
End Namespace
