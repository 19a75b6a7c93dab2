' A modal picker that copies the columns and rows of a caller-supplied ListView into its own list,
' marks the row whose ID equals SelectedID, and hands back the chosen row's ID through SelectedID
' when OK is pressed. The constructor runs myInit, which picks the help keyword by DataType,
' styles and positions the form, and copies the column headers, adding a group column for the
' app-name and soft-name types. On Load, DispListView copies the rows, filling that group cell
' from the device's panel settings, and one of the FoundSelectRow routines highlights the
' preselected row. SelectedID, IsAppKey and IsSoftKey are read on Load, so the caller has to set
' them before showing the form.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719


Namespace GUI.Setting.Address.UserControl
Public Class FSelectList

#Region " Windows フォーム デザイナで生成されたコード "

    '①ダイアログの生成
    'フォームの生成
    'フォームの初期処理（デザインタイムで行うとメモリ使用量が課題なため、ランタイムで構築のこと。）

    Public Enum DataType
        ''' <summary>
        ''' The value passed to the constructor chooses the help keyword in myInit; SelectAppName
        ''' and SelectSoftName also add a group column and widen the name column.
        ''' </summary>
        SelectBoxFromDial = 0
        SelectBoxFromProgram = 1
        SelectDial = 2
        SelectGroup = 3
        AuthModeServer = 4
        SelectAppName = 5
        SelectSoftName = 6
    End Enum

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice
    ''' <summary>
    ''' Source list whose columns and items are copied into lstRecord; lblCount shows its item
    ''' count.
    ''' </summary>
    Private myListView As ListView
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Used both ways: on Load it names the row to mark, and after OK it holds the ID of the chosen
    ''' row.
    ''' </summary>
    Private mySelectedID As String
    Private myTitle As String
    ''' <summary>
    ''' Chooses which row-marking routine Load calls; IsAppKey is tested before IsSoftKey, so it
    ''' wins when both are True.
    ''' </summary>
    Private myIsAppKey As Boolean
    Private myIsSoftKey As Boolean

    ''' <summary>
    ''' Subitem indexes within a row: the status text, the ID that selection is matched on, the
    ''' name, and the group cell, which exists only when myInit added the group column.
    ''' </summary>
    Private Const ITEM_SELECTED As Integer = 0
    Private Const ITEM_ID As Integer = 1
    Private Const ITEM_NAME As Integer = 2
    Private Const ITEM_GROUP As Integer = 3

    ''' <summary>ITEM_NAME項目の横幅</summary>
    Private Const ITEM_NAME_WIDTH As Integer = 260

    ''' <summary>ITEM_GROUP項目の横幅</summary>
    Private Const ITEM_GROUP_WIDTH As Integer = 120

    '起動時
    Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, _
                    ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ListView As ListView, _
                    ByVal _TitleResource As String, ByVal _ParentType As DataType)
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加してください。
        myInit(_Parent, _ParameterInfo, _DeviceInfo, _ListView, _TitleResource, _ParentType)
    End Sub

#End Region

#Region " 初期処理 "

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="_Parent">親フォーム</param>
    ''' <param name="_DeviceInfo">CDeviceクラス</param>
    ''' <param name="_TitleResource">リソースID</param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, _
                        ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ListView As ListView, _
                        ByVal _TitleResource As String, ByVal _ParentType As DataType)
        'パラメータ情報の保持
        myParameterInfo = _ParameterInfo
        ' Kept for GetGroupText, which reads the group settings from this device when rows are
        ' copied.
        myDeviceInfo = _DeviceInfo

        'MessageBoxの初期化
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'ヘルプキーワードの設定
        Select Case _ParentType
            Case DataType.SelectDial
                HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#abbrSelect")
            Case DataType.SelectGroup
                HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#groupSelect")
            Case DataType.SelectBoxFromDial
                HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressEdit.html#boxSelect")
            Case DataType.SelectBoxFromProgram
                HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#boxSelect")
            Case DataType.AuthModeServer
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_ExternalServerLDAP-ICAuth.html#authServerSelect") '#2856
            Case DataType.SelectAppName
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminPanelSettingRegistKey.html")
            Case DataType.SelectSoftName
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminPanelSettingRegistKey.html")
        End Select

        'フォームの見栄えを整える(サイズ)
        CFormUtility.SetFormStyle(Me, _
                        CFormUtility.FormSizeType.Size_600_440, _
                        btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        'フォーム表示位置の調整
        CFormUtility.SetFormPosition(_Parent, Me)


        myListView = _ListView
        lstRecord.View = View.Details
        ' Single selection keeps SelectedItems to at most one row, which the OK handler reads at
        ' index 0.
        lstRecord.MultiSelect = False
        lstRecord.GridLines = True
        lstRecord.CheckBoxes = False
        lstRecord.HideSelection = False
        lstRecord.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstRecord.FullRowSelect = True
        lstRecord.HoverSelection = False

        'ListViewColumn設定
        Dim columnCnt As Integer = 0
        ' Each column is copied with the same text, width and alignment, so the subitems copied by
        ' DispListView line up under the same headers.
        For columnCnt = 0 To myListView.Columns.Count - 1
            lstRecord.Columns.Add(myListView.Columns(columnCnt).Text, myListView.Columns(columnCnt).Width, myListView.Columns(columnCnt).TextAlign)
        Next

        If _ParentType = DataType.SelectAppName Then
            ' The group column is appended after the copied ones. DispListView fills it only
            ' because lstRecord then has more columns than a source row has subitems. Its
            ' alignment follows the ID column.
            lstRecord.Columns.Add(CResource.GetResource("ColumnName_Group", "", ""), ITEM_GROUP_WIDTH, myListView.Columns(ITEM_ID).TextAlign)
            ' The name column is widened to make room for the group column, and the ID header text
            ' is replaced by a resource string.
            lstRecord.Columns.Item(ITEM_NAME).Width = ITEM_NAME_WIDTH
            lstRecord.Columns.Item(ITEM_ID).Text = CResource.GetResource("ColumnName_Id", "", "")
        End If
        'ソフトキーで対象の場合
        If _ParentType = DataType.SelectSoftName Then
            ' Same column changes as for SelectAppName, applied to the soft-key list.
            lstRecord.Columns.Add(CResource.GetResource("ColumnName_Group", "", ""), ITEM_GROUP_WIDTH, myListView.Columns(ITEM_ID).TextAlign)
            lstRecord.Columns.Item(ITEM_NAME).Width = ITEM_NAME_WIDTH
            lstRecord.Columns.Item(ITEM_ID).Text = CResource.GetResource("ColumnName_Id", "", "")
        End If

        'タイトル、メッセージ、説明部分の整形
        myTitle = CResource.GetResource(_TitleResource, "", "")
        ' The form caption and both labels are used as format templates, and the resolved title
        ' fills their {0} placeholder; a template with stray braces would make String.Format
        ' throw.
        Me.Text = String.Format(Me.Text, myTitle)
        lblMessage.Text = String.Format(lblMessage.Text, myTitle)
        lblData.Text = String.Format(lblData.Text, myTitle)

    End Sub

#End Region


#Region " プロパティ "

    Public Property SelectedID() As String
        Get
            Return mySelectedID
        End Get
        Set(ByVal Value As String)
            mySelectedID = Value
        End Set
    End Property

    Public Property IsAppKey() As Boolean
        Get
            Return myIsAppKey
        End Get
        Set(ByVal Value As Boolean)
            myIsAppKey = Value
        End Set
    End Property

    Public Property IsSoftKey() As Boolean
        Get
            Return myIsSoftKey
        End Get
        Set(ByVal Value As Boolean)
            myIsSoftKey = Value
        End Set
    End Property

#End Region

#Region " 各種イベント "

    ''' <summary>
    ''' フォームの表示
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub FSelectBox_Load(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        'ListView
        DispListView()

        ' All three routines currently match the same way, comparing the ID column against
        ' mySelectedID.
        If myIsAppKey Then
            FoundSelectRow_Appkey()
        ElseIf myIsSoftKey Then
            FoundSelectRow_SoftKey()
        Else
            FoundSelectRow()
        End If

        ' Counts the source items, which equals the copied rows because DispListView adds one row
        ' for each source item.
        lblCount.Text = Convert.ToString(myListView.Items.Count)

    End Sub

    ''' <summary>
    ''' リストビューの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()
        Dim lvi As ListViewItem
        Dim columnCnt As Integer = 0
        Dim countIndex As Integer

        '初期化
        lstRecord.Items.Clear()

        'リスト項目の行数チェック
        If myListView.Items.Count > 0 Then
            For countIndex = 0 To myListView.Items.Count - 1
                ' Each source row must have at least as many subitems as the source has columns,
                ' since subitems 1 to Columns.Count-1 are read by index.
                lvi = lstRecord.Items.Add(myListView.Items(countIndex).SubItems(0).Text)
                For columnCnt = 1 To myListView.Columns.Count - 1
                    lvi.SubItems.Add(myListView.Items(countIndex).SubItems(columnCnt).Text)
                Next
                ' True only when the group column was added. For example, 3 source subitems
                ' against 4 columns appends one group cell looked up by the row's ID.
                If lstRecord.Columns.Count > myListView.Items(countIndex).SubItems.Count Then
                    lvi.SubItems.Add(GetGroupText(myListView.Items(countIndex).SubItems(ITEM_ID).Text))
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' 指定の行を検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FoundSelectRow()
        Dim rowCnt As Integer

        '選択行のクリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count > 0 Then
            For rowCnt = 0 To lstRecord.Items.Count - 1
                ' Every row whose ID matches is marked. With single selection, a later match takes
                ' the selection from an earlier one, but each keeps its status text.
                If lstRecord.Items(rowCnt).SubItems(ITEM_ID).Text = mySelectedID Then
                    ' The status text is written before Selected is set, so the
                    ' SelectedIndexChanged handler that selecting raises sees the new text instead
                    ' of a registered marker and leaves OK enabled.
                    lstRecord.Items(rowCnt).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                    lstRecord.Items(rowCnt).Selected = True
                    lstRecord.Items(rowCnt).Focused = True
                    lstRecord.Items(rowCnt).EnsureVisible()
                End If
            Next
        End If

        ' Gives the list keyboard focus so arrow keys move from the highlighted row.
        lstRecord.Focus()

    End Sub

    ''' <summary>
    ''' 指定の行を検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FoundSelectRow_Appkey()
        ' Same matching and highlighting as FoundSelectRow, called when IsAppKey is set.
        Dim rowCnt As Integer

        '選択行のクリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count > 0 Then
            For rowCnt = 0 To lstRecord.Items.Count - 1
                If lstRecord.Items(rowCnt).SubItems(ITEM_ID).Text = mySelectedID Then
                    lstRecord.Items(rowCnt).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                    lstRecord.Items(rowCnt).Selected = True
                    lstRecord.Items(rowCnt).Focused = True
                    lstRecord.Items(rowCnt).EnsureVisible()
                End If
            Next
        End If

        lstRecord.Focus()

    End Sub

    ''' <summary>
    ''' 指定の行を検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FoundSelectRow_SoftKey()
        ' Same matching and highlighting as FoundSelectRow, called when IsSoftKey is set.
        Dim rowCnt As Integer

        '選択行のクリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count > 0 Then
            For rowCnt = 0 To lstRecord.Items.Count - 1
                If lstRecord.Items(rowCnt).SubItems(ITEM_ID).Text = mySelectedID Then
                    lstRecord.Items(rowCnt).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                    lstRecord.Items(rowCnt).Selected = True
                    lstRecord.Items(rowCnt).Focused = True
                    lstRecord.Items(rowCnt).EnsureVisible()
                End If
            Next
        End If

        lstRecord.Focus()

    End Sub

    ''' <summary>
    ''' App名からグループ名称を設定する
    ''' </summary>
    ''' <param name="strAppId">App名</param>
    Private Function GetGroupText(ByVal strAppId As String) As String
        ' Stays "-" when no entry has this app ID, when its group index is missing or not above
        ' zero, or when no group carries that index. For example, app group index "2" and a group
        ' with Index "2" named Sales give "2:Sales".
        Dim strGroup As String = "-"

        For Each groupAffiliationApp As CGroupAffiliationApp In myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList
            If groupAffiliationApp.AppId.Equals(strAppId) Then
                ' OrElse keeps Convert.ToInt32 from seeing Nothing; a group index that is not
                ' numeric text would make it throw.
                If groupAffiliationApp.AppGroupIndex Is Nothing OrElse Convert.ToInt32(groupAffiliationApp.AppGroupIndex) <= 0 Then
                    Exit For
                Else
                    For Each appGroup As COpenapiAppGroup In myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList
                        If groupAffiliationApp.AppGroupIndex.Equals(appGroup.Index) Then
                            strGroup = appGroup.Index & ":" & appGroup.GroupName
                            Exit For
                        End If
                    Next
                    ' Only the first entry with a matching app ID is used, whether or not its
                    ' group was found.
                    Exit For
                End If
            End If
        Next
        Return strGroup

    End Function

    ''' <summary>
    ''' キャンセルボタンを押した場合
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel reports DialogResult.No, not Cancel, so callers should test for OK. Setting
        ' DialogResult closes the modal form.
        Me.DialogResult = DialogResult.No
    End Sub

    ''' <summary>
    ''' OKボタンを押した場合
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Acs_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles btnOK.Click

        ' With no row chosen, an error is shown and the dialog stays open.
        If lstRecord.SelectedIndices.Count < 1 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        ' Reads the ID column of the single selected row; this is what the caller reads back
        ' through SelectedID.
        mySelectedID = lstRecord.SelectedItems.Item(0).SubItems(ITEM_ID).Text

        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' キーが押された場合
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub FSelectBox_KeyDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'ALT + F4
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 goes through the Cancel button so the result is No, the same as pressing
            ' Cancel.
            btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' ダブルクリック
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub lstRecord_DoubleClick(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) Handles lstRecord.DoubleClick
        ' Reuses the OK path with its no-selection check. PerformClick does nothing while the
        ' button is disabled, so double-clicking a registered row does not confirm it.
        btnOK.PerformClick()

    End Sub

    ''' <summary>
    ''' ヘルプボタンクリック時
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        'ヘルプ表示処理
        CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub

#End Region

    ''' <summary>
    ''' 選択行が"登録済"だった場合に、OKボタンを押せなくする
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub lstRecord_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRecord.SelectedIndexChanged
        ' When the selection is cleared, OK keeps its last state; pressing it then reaches the
        ' no-selection error.
        If lstRecord.SelectedItems.Count > 0 Then
            ' A row whose status column shows the registered marker cannot be confirmed, so OK is
            ' disabled while it is selected.
            If lstRecord.SelectedItems.Item(0).SubItems(ITEM_SELECTED).Text.Equals(CResource.GetResource("EditMode_Registered", "", "")) Then
                btnOK.Enabled = False
            Else
                btnOK.Enabled = True
            End If
        End If
    End Sub
End Class
End Namespace
