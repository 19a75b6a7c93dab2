' Shows a read-only copy of a caller's ListView and lets the user pick one row, returning that
' row's ID. The constructor copies the source columns and fills in the title text. On Load the
' rows are copied, and the row whose ID equals SelectedID gets the "EditMode_Select" marker and
' the selection. When IsAppKey is set, rows bound to panel application keys are marked
' "EditMode_Registered". So the caller must set SelectedID and IsAppKey before showing the form.
' OK stays disabled on a Registered row, and confirming writes the chosen row's ID back to
' SelectedID.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Address.UserControl
Public Class FSelectBoxList


    '情報を含むコンストラクタ
    '
    '@param _Parent             親フォーム
    '@param _ParameterInfo      パラメータ情報
    '@param _DeviceInfo         デバイス情報
    '@param _ListView           設定用リスト
    '@param _TitleResource      フォームタイトルリソース
    '@param _ParentType         呼出し元タイプ
    '
    Public Sub New(ByVal _Parent As Form, _
                            ByVal _ParameterInfo As CParameterInfo, _
                            ByVal _DeviceInfo As DataObjectV719.CDevice, _
                            ByVal _ListView As ListView, _
                            ByVal _TitleResource As String, _
                            ByVal _ParentType As DataType)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_Parent, _ParameterInfo, _DeviceInfo, _ListView, _TitleResource, _ParentType)

    End Sub

    Private myParameterInfo As CParameterInfo

    'デバイス情報
    Private myDeviceInfo As DataObjectV719.CDevice

    '選択部分を表すためのリストビュー
    Private myListView As ListView

    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' On entry this is the ID to preselect; after OK it holds the ID of the row the user
    ''' confirmed.
    ''' </summary>
    Private mySelectedID As String  '選択されたID(ダイヤルID or グループID)
    Private myTitle As String       'タイトル用文字列
    ''' <summary>
    ''' Chooses FoundSelectRow_Appkey over FoundSelectRow at Load, which adds the Registered
    ''' markers.
    ''' </summary>
    Private myIsAppKey As Boolean       'アプリケーションキー選択かどうか


    '◆ 追加する呼出し元
    Public Enum DataType
        SelectBoxFromDial       '短縮ダイヤルのメンバー選択から呼ばれる
        SelectBoxFromProgram    'プログラムのメンバー選択から呼ばれる
        SelectDial              'ワンタッチから呼ばれる
        SelectGroup             'ワンタッチから呼ばれる
        AuthModeServer     '認証Userのとき（ＬＤＡＰ）から呼ばれる
        SelectAppName    'ワンタッチから呼ばれる
    End Enum

    ''' <summary>
    ''' Column 0 holds the marker text (Select or Registered), and column 1 holds the ID compared
    ''' with mySelectedID.
    ''' </summary>
    Private Const ITEM_SELECTED As Integer = 0
    Private Const ITEM_ID As Integer = 1

    '描画前処理
    '
    '@param _Parent             親フォーム
    '@param _ParameterInfo      パラメータ情報
    '@param _DeviceInfo         デバイス情報
    '@param _ListView           設定用リスト
    '@param _TitleResource      フォームタイトルリソース
    '@param _ParentType         呼出し元タイプ
    '
    Private Sub myInit(ByVal _Parent As Form, _
                        ByVal _ParameterInfo As CParameterInfo, _
                        ByVal _DeviceInfo As DataObjectV719.CDevice, _
                        ByVal _ListView As ListView, _
                        ByVal _TitleResource As String, _
                        ByVal _ParentType As DataType)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetMailPOP.html#boxSelect")

        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, _
                                                     btnOK, _
                                                     btnCancel, Nothing, _
                                                     ToolTip1, _
                                                     HelpProvider1, _
                                                     myParameterInfo.HelpFolderPath, True, False, True)



        '本画面を親フォーム_Parentの中央に配置
        CFormUtility.SetFormPosition(_Parent, Me)

        ' Only the reference is kept; its rows are read later, at Load and for the count label.
        myListView = _ListView

        Me.lstRecord.View = View.Details
        Me.lstRecord.MultiSelect = False
        Me.lstRecord.GridLines = True
        Me.lstRecord.CheckBoxes = False
        Me.lstRecord.HideSelection = False
        Me.lstRecord.HeaderStyle = ColumnHeaderStyle.Nonclickable
        Me.lstRecord.FullRowSelect = True
        Me.lstRecord.HoverSelection = False

        ' リストビューにカラムをセットします
        Dim columnindex As Integer
        ' Each column keeps its source text, width and alignment, so DispListView can copy
        ' subitems by the same indices.
        For columnindex = 0 To myListView.Columns.Count - 1
            lstRecord.Columns.Add(myListView.Columns(columnindex).Text, myListView.Columns(columnindex).Width, myListView.Columns(columnindex).TextAlign)
        Next

        'タイトル部を作成
        myTitle = CResource.GetResource(_TitleResource, "", "")

        ' Any {0} in the designer text of the caption and the two labels is replaced by the
        ' resource title; text without a placeholder stays unchanged.
        Me.Text = String.Format(Me.Text, myTitle)
        lblMessage.Text = String.Format(lblMessage.Text, myTitle)
        lblData.Text = String.Format(lblData.Text, myTitle)

    End Sub

    '選択されていたIDの取得(get)、設定(set)
    Public Property SelectedID() As String
        Get
            Return mySelectedID
        End Get
        Set(ByVal strValue As String)
            mySelectedID = strValue
        End Set
    End Property

    Public Property IsAppKey() As Boolean
        Get
            Return myIsAppKey
        End Get
        Set(ByVal value As Boolean)
            myIsAppKey = value
        End Set
    End Property

    '初期処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub FSelectBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'リストビューのレコードセット
        DispListView()

        'リストビューのレコード選択
        If myIsAppKey = True Then
            ' Rows must already be filled by DispListView before the marking pass can find a
            ' matching ID.
            FoundSelectRow_Appkey()
        Else
            FoundSelectRow()
        End If

        ' The same rule as lstRecord_SelectedIndexChanged: OK is enabled only when some row is
        ' selected and its marker is not Registered.
        If lstRecord.SelectedItems.Count > 0 Then

            If lstRecord.SelectedItems(0).SubItems(ITEM_SELECTED).Text.Equals(CResource.GetResource("EditMode_Registered", "", "")) Then
                btnOK.Enabled = False
            Else
                btnOK.Enabled = True
            End If
        Else
            btnOK.Enabled = False
        End If

        ' The count comes from the source list, which equals the number of rows just copied.
        lblCount.Text = Convert.ToString(myListView.Items.Count)

    End Sub

    ''' <summary>
    ''' Rebuilds lstRecord from the source list. Each source row must have at least as many subitems
    ''' as there are columns, or the SubItems index would be out of range.
    ''' </summary>
    Private Sub DispListView()

        Me.lstRecord.Items.Clear()

        If myListView.Items.Count > 0 Then
            Dim lstRow As ListViewItem
            Dim columnindex As Integer
            Dim rowindex As Integer

            For rowindex = 0 To myListView.Items.Count - 1
                ' The first subitem becomes the item text; the loop below then appends columns 1
                ' onward as subitems.
                lstRow = lstRecord.Items.Add(myListView.Items(rowindex).SubItems(0).Text)

                For columnindex = 1 To myListView.Columns.Count - 1
                    lstRow.SubItems.Add(myListView.Items(rowindex).SubItems(columnindex).Text)
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Each row whose ID equals mySelectedID gets the Select marker and is selected, focused and
    ''' scrolled into view. With no match, nothing is selected and OK stays disabled.
    ''' </summary>
    Private Sub FoundSelectRow()

        Me.lstRecord.SelectedItems.Clear()

        ' 選択されていた内容を選択状態にする
        If lstRecord.Items.Count > 0 Then
            Dim rowindex As Integer
            For rowindex = 0 To lstRecord.Items.Count - 1

                If lstRecord.Items(rowindex).SubItems(ITEM_ID).Text = mySelectedID Then
                    lstRecord.Items(rowindex).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                    lstRecord.Items(rowindex).Selected = True
                    lstRecord.Items(rowindex).Focused = True
                    lstRecord.Items(rowindex).EnsureVisible()
                End If

            Next
        End If

        ' Focus goes to the list so the keyboard starts at the preselected row.
        lstRecord.Focus()

    End Sub

    ''' <summary>
    ''' For each row, four application-key slots are checked. A row whose ID equals ApplicationIdN
    ''' while KeyN is "OpenapiAppliAndIws" is marked Registered. The mySelectedID check runs last,
    ''' so a row that is both registered and currently selected ends with the Select marker and
    ''' stays choosable. For example, if slot 2 names "A" and SelectedID is "A", row "A" shows
    ''' Select, not Registered.
    ''' </summary>
    Private Sub FoundSelectRow_Appkey()

        Me.lstRecord.SelectedItems.Clear()

        ' 選択されていた内容を選択状態にする
        If lstRecord.Items.Count > 0 Then
            Dim rowindex As Integer
            For rowindex = 0 To lstRecord.Items.Count - 1

                If lstRecord.Items(rowindex).SubItems(ITEM_ID).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId1) And _
                    Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("OpenapiAppliAndIws") Then
                    lstRecord.Items(rowindex).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                If lstRecord.Items(rowindex).SubItems(ITEM_ID).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId2) And _
                    Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("OpenapiAppliAndIws") Then
                    lstRecord.Items(rowindex).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                If lstRecord.Items(rowindex).SubItems(ITEM_ID).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId3) And _
                    Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("OpenapiAppliAndIws") Then
                    lstRecord.Items(rowindex).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                If lstRecord.Items(rowindex).SubItems(ITEM_ID).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId4) And _
                    Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("OpenapiAppliAndIws") Then
                    lstRecord.Items(rowindex).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                ' Unlike FoundSelectRow, this branch does not call EnsureVisible, so a matching
                ' row may stay scrolled out of view.
                If lstRecord.Items(rowindex).SubItems(ITEM_ID).Text = mySelectedID Then
                    lstRecord.Items(rowindex).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                    lstRecord.Items(rowindex).Selected = True
                    lstRecord.Items(rowindex).Focused = True
                End If

            Next
        End If

        lstRecord.Focus()

    End Sub


    'キャンセルボタン押下時の処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes with DialogResult.No, not Cancel; only an OK result comes with a newly
        ' chosen SelectedID.
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    'OKボタン押下時の処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub btnOK_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Guard for when no row is selected; the dialog stays open after the error.
        If lstRecord.SelectedIndices.Count < 1 Then
            ' エラー
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        ' The ID is read from column 1 of the selected row, overwriting the preselected value.
        mySelectedID = lstRecord.SelectedItems(0).SubItems(ITEM_ID).Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    '各キー押下時処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub FSelectBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 goes through the cancel button, so this path also returns No.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    '項目ダブルクリック時の処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub lstRecord_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRecord.DoubleClick
        ' PerformClick does nothing while btnOK is disabled, so a double-click on a Registered row
        ' cannot confirm it either.
        btnOK.PerformClick()
    End Sub

    'ヘルプリンククリック時の処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    '項目選択処理
    '
    '@param sender      発生源からのデータ
    '@param e           イベントデータ
    '
    Private Sub lstRecord_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRecord.SelectedIndexChanged

        ' Re-applies the Load rule each time the selection changes, keeping OK disabled on an
        ' empty selection or a Registered row.
        If lstRecord.SelectedItems.Count > 0 Then
            If lstRecord.SelectedItems(0).SubItems(ITEM_SELECTED).Text.Equals(CResource.GetResource("EditMode_Registered", "", "")) Then
                btnOK.Enabled = False
            Else
                btnOK.Enabled = True
            End If
        Else
            btnOK.Enabled = False
        End If

    End Sub

End Class
End Namespace
