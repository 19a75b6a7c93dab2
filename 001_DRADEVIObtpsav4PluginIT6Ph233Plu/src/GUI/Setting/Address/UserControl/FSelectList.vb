' A modal selection dialog that copies the columns and rows of a caller's ListView into its own
' list, preselects the row whose ID matches SelectedID, and hands the chosen row's ID back through
' SelectedID. The constructor runs myInit, which picks a help keyword by parent type and copies
' the column layout; for the application-name and soft-key-name types it also appends a group
' column. Load then fills the rows through DispListView, which uses GetGroupText to look up the
' group cell in the device's panel settings, and then runs one of the row finders. Callers must
' set SelectedID, and IsAppKey or IsSoftKey, before the form loads, then read SelectedID after a
' DialogResult of OK. Rows marked as already registered disable OK.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter

Namespace GUI.Setting.Address.UserControl
Public Class FSelectList

    Inherits System.Windows.Forms.Form

#Region "Enum"
    ''' <summary>
    ''' 親画面区分
    ''' </summary>
    ''' <remarks></remarks>
    Enum DataType

        ''' <summary>ボックス画面（ダイヤル）から起動</summary>
        SelectBoxFromDial = 0
        ''' <summary>ボックス画面（プログラム）から起動</summary>
        SelectBoxFromProgram
        ''' <summary>ダイヤル選択画面から起動</summary>
        SelectDial
        ''' <summary>グループ選択画面から起動</summary>
        SelectGroup
        ''' <summary>外部サーバ認証画面から起動</summary>
        AuthModeServer
        ''' <summary>アプリケーション名選択から起動</summary>
        SelectAppName
        ''' <summary>ソフトキー名選択から起動</summary>
        SelectSoftName
    End Enum
#End Region

#Region "Private定数"

    ''' <summary>
    ''' アイテム選択状態（ListView）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ITEM_SELECTED As Integer = 0

    ''' <summary>
    ''' アイテムID（ListView）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ITEM_ID As Integer = 1

    ''' <summary>
    ''' アイテム名（ListView）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ITEM_NAME As Integer = 2

    ''' <summary>
    ''' アイテムグループ（ListView）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ITEM_GROUP As Integer = 3

    ''' <summary>
    ''' 名称カラム幅（ListView）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ITEM_NAME_WIDTH As Integer = 260

    ''' <summary>
    ''' グループカラム幅（ListView）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ITEM_GROUP_WIDTH As Integer = 120

#End Region


#Region "Private変数"
    'Formパラメータ情報
    Private myParameterInfo As CParameterInfo

    'ログインした装置の情報
    Private myDeviceInfo As CDevice

    'アドレス帳一覧表示コントロール
    Private myListView As ListView

    'メッセージボックス．
    Private myMessageBox As CMessageBox

    '選択しているID(宛先ID)
    Private mySelectedID As String

    '選択画面ウインドウタイトル
    Private myTitle As String
    ''' <summary>
    ''' These flags choose which row finder Load runs; set them through IsAppKey or IsSoftKey before
    ''' the form is shown.
    ''' </summary>
    Private myIsAppKey As Boolean
    Private myIsSoftKey As Boolean
#End Region

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit works on designer-created
    ''' controls such as HelpProvider1, lstRecord and the labels.
    ''' </summary>
    Public Sub New(ByVal _Parent As Form, _
           ByVal _ParameterInfo As CParameterInfo, _
           ByVal _DeviceInfo As CDevice, _
           ByVal _ListView As ListView, _
           ByVal _TitleResource As String, _
           ByVal _ParentType As DataType)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_Parent, _ParameterInfo, _DeviceInfo, _ListView, _TitleResource, _ParentType)
    End Sub

#Region "初期処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="_Parent">親画面</param>
    ''' <param name="_ParameterInfo">パラメータ情報</param>
    ''' <param name="_DeviceInfo">装置情報</param>
    ''' <param name="_ListView">呼出元親画面のListView</param>
    ''' <param name="_TitleResource">タイトルリソース</param>
    ''' <param name="_ParentType">親画面区分</param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _Parent As Form, _
                       ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As CDevice, _
                       ByVal _ListView As ListView, _
                       ByVal _TitleResource As String, _
                       ByVal _ParentType As DataType)
        ' パラメータ情報
        myParameterInfo = _ParameterInfo

        ' 操作対象装置情報
        myDeviceInfo = _DeviceInfo

        '該当画面専用のメッセージボックスを定義する．
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        ' ヘルプ設定
        Select Case _ParentType
            ' Every DataType value has a case here; SelectAppName and SelectSoftName share one
            ' help page.
            Case DataType.SelectDial
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#abbrSelect")
            Case DataType.SelectGroup
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#groupSelect")
            Case DataType.SelectBoxFromDial
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressEdit.html#boxSelect")
            Case DataType.SelectBoxFromProgram
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#boxSelect")

            Case DataType.AuthModeServer
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_ExternalServerLDAP-ICAuth.html#authServerSelect")
            Case DataType.SelectAppName
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminPanelSettingRegistKey.html")
            Case DataType.SelectSoftName
                Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminPanelSettingRegistKey.html")
        End Select

        ' フォーム画面の設定
        Call CFormUtility.SetFormStyle(Me, _
                                       CFormUtility.FormSizeType.Size_600_440, _
                                       btnOK, _
                                       btnCancel, _
                                       Nothing, _
                                       ToolTip1, _
                                       Me.HelpProvider1, _
                                       myParameterInfo.HelpFolderPath, _
                                       True, _
                                       False, _
                                       True)

        'FormをParentFormの中央に配置するために，位置情報を先に設定する．
        Call CFormUtility.SetFormPosition(_Parent, Me)

        '親画面のListViewを記憶
        Me.myListView = _ListView

        'リストビューにカラムを追加
        lstRecord.View = View.Details
        ' Single selection lets the OK handler and the SelectedIndexChanged handler read only
        ' SelectedItems(0).
        lstRecord.MultiSelect = False
        lstRecord.GridLines = True
        lstRecord.CheckBoxes = False
        ' Keeping HideSelection off leaves the preselected row highlighted even after focus moves
        ' to a button.
        lstRecord.HideSelection = False
        lstRecord.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstRecord.FullRowSelect = True
        lstRecord.HoverSelection = False

        ' Each parent column is copied in order with its text, width and alignment, so the ITEM_*
        ' indexes mean the same in both lists; the special cases below need the parent to have at
        ' least three columns, because ITEM_NAME is 2.
        For i = 0 To myListView.Columns.Count - 1
            lstRecord.Columns.Add(myListView.Columns(i).Text, myListView.Columns(i).Width, myListView.Columns(i).TextAlign)
        Next

        'アプリケーション名取り込み画面の特殊処理
        If _ParentType = DataType.SelectAppName Then
            'グループを追加
            lstRecord.Columns.Add(CResource.GetResource("ColumnName_Group", "", ""), ITEM_GROUP_WIDTH, myListView.Columns(ITEM_ID).TextAlign)
            '名称を長く
            lstRecord.Columns(ITEM_NAME).Width = ITEM_NAME_WIDTH
            ' The added group column lands at the index equal to the parent's column count, so for
            ' a three-column parent it becomes column 3, matching ITEM_GROUP; the ID header is
            ' then replaced with the ColumnName_Id resource text.
            lstRecord.Columns(ITEM_ID).Text = CResource.GetResource("ColumnName_Id", "", "")
        End If
        'Softキー名取り込み画面の特殊処理
        If _ParentType = DataType.SelectSoftName Then
            'グループを追加
            lstRecord.Columns.Add(CResource.GetResource("ColumnName_Group", "", ""), ITEM_GROUP_WIDTH, myListView.Columns(ITEM_ID).TextAlign)
            '名称を長く
            lstRecord.Columns(ITEM_NAME).Width = ITEM_NAME_WIDTH
            ' The soft-key case builds the same group column and headers as the application-name
            ' case.
            lstRecord.Columns(ITEM_ID).Text = CResource.GetResource("ColumnName_Id", "", "")
        End If

        ' 呼び出し元画面で指定されたタイトルの設定
        myTitle = CResource.GetResource(_TitleResource, "", "")

        '左ペインのタイトル設定
        Me.Text = String.Format(Me.Text, myTitle)

        'タイトル設定
        Me.lblMessage.Text = String.Format(Me.lblMessage.Text, myTitle)

        'データリスト部分のタイトル設定
        Me.lblData.Text = String.Format(Me.lblData.Text, myTitle)
    End Sub
#End Region

#Region "Publicプロパティ"
    ''' <summary>
    ''' 選択されたID（宛先ID）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SelectedID() As String
        Get
            ' Read by the row finders during Load to pick the initial row, and overwritten by the
            ' OK handler with the chosen row's ID.
            Return mySelectedID
        End Get
        Set(ByVal value As String)
            mySelectedID = value
        End Set
    End Property

    ''' <summary>
    ''' When both IsAppKey and IsSoftKey are set, Load uses the IsAppKey branch.
    ''' </summary>
    Public Property IsAppKey() As Boolean
        Get
            Return myIsAppKey
        End Get
        Set(ByVal value As Boolean)
            myIsAppKey = value
        End Set
    End Property

    Public Property IsSoftKey() As Boolean
        Get
            Return myIsSoftKey
        End Get
        Set(ByVal value As Boolean)
            myIsSoftKey = value
        End Set
    End Property
#End Region

#Region "Formイベント"
    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks>ListViewを生成
    ''' 最初読み込まれているデータの行を選択状態にする
    ''' </remarks>
    Private Sub FSelectBox_Load(ByVal sender As Object, _
                                ByVal e As System.EventArgs)

        'データ設定
        DispListView()
        ' Rows must exist before a row finder runs, so DispListView has to come first.
        If myIsAppKey Then
            FoundSelectRow_Appkey()
        ElseIf myIsSoftKey Then
            FoundSelectRow_SoftKey()
        Else
            FoundSelectRow()
        End If

        ' The count shows the parent's item count, which equals the number of rows copied, since
        ' DispListView copies every parent item.
        lblCount.Text = Convert.ToString(myListView.Items.Count)
    End Sub

    ''' <summary>
    ''' データイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()

        'データビュークリア
        lstRecord.Items.Clear()

        'データが無い場合は抜ける
        If myListView.Items.Count <= 0 Then
            ' With an empty parent list the dialog stays empty, and the row finder then exits at
            ' its own empty check.
            Exit Sub
        End If

        '呼出元よりListViewを取得
        For i = 0 To myListView.Items.Count - 1
            'ListViewに 1列目データを設定
            Dim lv As ListViewItem = lstRecord.Items.Add(myListView.Items(i).SubItems(ITEM_SELECTED).Text)
            ' The first cell came from Items.Add, so copying starts at ITEM_ID and stops at the
            ' parent's last column; each parent item therefore needs at least as many subitems as
            ' the parent has columns.
            For j = ITEM_ID To myListView.Columns.Count - 1
                '2列目移行のデータを設定
                lv.SubItems.Add(myListView.Items(i).SubItems(j).Text)
            Next
            '宛先登録選択画面の特殊処理
            'SubItem項目数が画面カラム数より少ない場合
            If lstRecord.Columns.Count > myListView.Items(i).SubItems.Count Then
                'グループ対象をコントロールからデータセットに取得し、ListViewに設定する
                lv.SubItems.Add(Me.GetGroupText(myListView.Items(i).SubItems(ITEM_ID).Text))
            End If
        Next

    End Sub

    ''' <summary>
    ''' 選択されている行を探す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FoundSelectRow()
        'リストビューのアイテム選択状態クリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count <= 0 Then '呼出元データがない
            Exit Sub
        End If

        ' 一覧選択状態を設定
        For i = 0 To lstRecord.Items.Count - 1
            ' IDs are compared as exact text, and a SelectedID that matches no row leaves nothing
            ' selected.
            If lstRecord.Items(i).SubItems(ITEM_ID).Text = mySelectedID Then
                '選択データに初期値を設定
                lstRecord.Items(i).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                lstRecord.Items(i).Selected = True
                lstRecord.Items(i).Focused = True
                lstRecord.Items(i).EnsureVisible()
            End If
        Next

        ' Focusing the list lets arrow keys and Enter act on the preselected row straight away.
        lstRecord.Focus()
    End Sub

    ''' <summary>
    ''' Uses the same matching and marking as FoundSelectRow, and runs when IsAppKey is set.
    ''' </summary>
    Private Sub FoundSelectRow_Appkey()
        'リストビューのアイテム選択状態クリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count <= 0 Then '呼出元データがない
            Exit Sub
        End If

        ' 一覧選択状態を設定
        For i = 0 To lstRecord.Items.Count - 1
            If lstRecord.Items(i).SubItems(ITEM_ID).Text = mySelectedID Then
                '選択データに初期値を設定
                lstRecord.Items(i).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                lstRecord.Items(i).Selected = True
                lstRecord.Items(i).Focused = True
                lstRecord.Items(i).EnsureVisible()
            End If
        Next

        lstRecord.Focus()
    End Sub
    ''' <summary>
    ''' Uses the same matching and marking as FoundSelectRow, and runs when IsSoftKey is set.
    ''' </summary>
    Private Sub FoundSelectRow_SoftKey()
        'リストビューのアイテム選択状態クリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count <= 0 Then '呼出元データがない
            Exit Sub
        End If

        ' 一覧選択状態を設定
        For i = 0 To lstRecord.Items.Count - 1
            If lstRecord.Items(i).SubItems(ITEM_ID).Text = mySelectedID Then
                '選択データに初期値を設定
                lstRecord.Items(i).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                lstRecord.Items(i).Selected = True
                lstRecord.Items(i).Focused = True
                lstRecord.Items(i).EnsureVisible()
            End If
        Next

        lstRecord.Focus()
    End Sub
#End Region

#Region "Private Method"
    ''' <summary>
    ''' APPIDよりGroup情報名称取得
    ''' </summary>
    ''' <param name="strAppId">アプリケーションID</param>
    ''' <remarks>選択されているAPPID名称を取得する</remarks>
    Private Function GetGroupText(ByVal strAppId As String) As String
        ' The result stays "-" when no entry has this AppId, its group index is Nothing or 0 or
        ' below, or no OpenAPI group has that index.
        Dim strRet As String = "-"
        ' オプションアプリのグループインデックスからアプリのグループインデックスをサーチ
        For Each setting As CGroupAffiliationApp In myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList
            ' The first entry with a matching AppId decides the result, because every branch
            ' inside returns.
            If setting.AppId.Equals(strAppId) Then
                If setting.AppGroupIndex Is Nothing Then
                    Return strRet
                ElseIf Convert.ToInt32(setting.AppGroupIndex) <= 0 Then
                    Return strRet
                Else
                    ' OpenAPIからグループインデックスをサーチしグループ名を取得
                    For Each AppGroup As COpenapiAppGroup In myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList
                        ' The index is matched with Equals, and a match such as index 2 with group
                        ' name Sales yields "2:Sales".
                        If setting.AppGroupIndex.Equals(AppGroup.Index) = True Then
                            strRet = AppGroup.Index & ":" & AppGroup.GroupName
                            Exit For
                        End If
                    Next
                    Return strRet
                End If
            End If
        Next
        Return strRet
    End Function
#End Region

#Region "Buttonイベント（OK、キャンセル）"
    ''' <summary>
    ''' キャンセルボタンイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs)

        ' Cancel reports DialogResult.No rather than Cancel, so callers should test only for OK;
        ' setting the result closes the modal form.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' OKボタンイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks>選択情報を保持してからFormを閉じる</remarks>
    Private Sub btnOK_Acs_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs)

        ' 未選択の場合はエラーメッセージ
        If lstRecord.SelectedIndices.Count < 1 Then
            ' With no row selected, the error is shown and the dialog stays open without changing
            ' SelectedID.
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If
        '選択データ(ID)をプロパティに退避
        mySelectedID = lstRecord.SelectedItems(0).SubItems(ITEM_ID).Text

        ' Setting OK closes the modal form, with SelectedID now holding the chosen row's ID.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
#End Region

#Region "その他イベント"
    ''' <summary>
    ''' キータイプイベント（Form）
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub FSelectBox_KeyDown( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Altキー＋F4キー
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 is routed through the Cancel button, so this close also reports No rather
            ' than the default Cancel.
            Me.btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' リストビューダブルクリック
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub lstRecord_DoubleClick( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)

        'リストビューのダブルクリック処理→OKと同様
        Me.btnOK.PerformClick()
    End Sub

    ''' <summary>
    ''' ヘルプボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens help at the keyword that myInit chose for this parent type.
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

    ''' <summary>
    ''' Keeps OK disabled while a registered row is selected. Double-click goes through
    ''' btnOK.PerformClick, which has no effect on a disabled button, so registered rows cannot be
    ''' chosen either way.
    ''' </summary>
    Private Sub lstRecord_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' When the selection is cleared, the button keeps the state it had for the last selected
        ' row.
        If lstRecord.SelectedItems.Count > 0 Then
            ' Column 0 is the ITEM_SELECTED marker; the preselected row has had its marker
            ' replaced with EditMode_Select, so it never counts as registered here.
            If lstRecord.SelectedItems(0).SubItems(0).Text.Equals(CResource.GetResource("EditMode_Registered", "", "")) Then
                btnOK.Enabled = False
            Else
                btnOK.Enabled = True
            End If
        End If
    End Sub

#End Region

End Class
End Namespace
