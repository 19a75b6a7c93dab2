' A modal dialog copies the columns and rows of a caller's ListView into its own single-select
' list, highlights the row whose ID column matches SelectedID, and hands back the ID of the row
' the user confirms. The constructor stores the parameters, styles and sizes the form, copies the
' column headers and fills the title placeholders. Load then copies the rows and applies the
' preselection, so SelectedID must be set before the dialog is shown. OK and double-click write
' the chosen ID and close with OK, while Cancel and Alt+F4 close with No.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.Setting.Address.UserControl
Public Class FSelectHeaderFooter

#Region "メンバー変数定義"

    ''' <summary>
    ''' Column 0 of each copied row receives the selection mark text, and column 1 holds the ID that
    ''' is compared with SelectedID.
    ''' </summary>
    Private Const ITEM_SELECTED As Integer = 0
    Private Const ITEM_ID As Integer = 1

    'パラメータ情報
    Private myParameterInfo As CParameterInfo

    'デバイス情報
    Private myDeviceInfo As CDevice

    '一覧を表示しているListViewコントロール
    Private myListView As ListView

    ''' <summary>
    ''' Created in myInit with the parameter's title and used for the no-selection error.
    ''' </summary>
    Private myMessageBox As CMessageBox

    'UserControlに返却する値（選択されているID）
    Private mySelectedID As String

    ''' <summary>
    ''' Resolved resource text that is inserted into the {0} placeholders of the caption and the
    ''' labels.
    ''' </summary>
    Private myTitle As String

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_Parent">親フォーム</param>
    ''' <param name="_ParameterInfo">パラメータ情報</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <param name="_ListView">一覧を表示しているListViewコントロール</param>
    ''' <param name="_TitleResource"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _Parent As Form, _
         ByVal _ParameterInfo As CParameterInfo, _
         ByVal _DeviceInfo As CDevice, _
         ByVal _ListView As ListView, _
         ByVal _TitleResource As String)

        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_Parent, _ParameterInfo, _DeviceInfo, _ListView, _TitleResource)

    End Sub
#End Region

#Region "初期化"
    ''' <summary>
    ''' パラメータ設定
    ''' </summary>
    ''' <param name="_Parent"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ListView"></param>
    ''' <param name="_TitleResource"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _Parent As Form, _
        ByVal _ParameterInfo As CParameterInfo, _
        ByVal _DeviceInfo As CDevice, _
        ByVal _ListView As ListView, _
        ByVal _TitleResource As String)

        Me.myParameterInfo = _ParameterInfo
        Me.myDeviceInfo = _DeviceInfo
        ' Must come after myParameterInfo is assigned, because the message box title is read from
        ' it.
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

        HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_paperSetting.html#HeaderFooter")

        'スタイル設定
        CFormUtility.SetFormStyle _
                     (Me, CFormUtility.FormSizeType.Size_480_360, _
                      btnOK, _
                      btnCancel, _
                      Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        ' The minimum size equals the initial size, so the form cannot shrink below the layout the
        ' fixed button positions assume.
        MinimumSize = New Size(480, 360)

        ' サイズの設定
        Me.Size = New Size(480, 360)
        ' Fixed offsets for a 480-wide form place Cancel 114 pixels to the right of OK.
        btnCancel.Left = 354
        btnOK.Left = 240

        '自フォーム中央に配置
        CFormUtility.SetFormPosition(_Parent, Me)

        '設定
        myListView = _ListView

        'リストビューの、列名、ビュー、行選択可/不可の設定
        lstRecord.View = View.Details
        ' Single selection lets OK read SelectedItems(0) without ambiguity.
        lstRecord.MultiSelect = False
        lstRecord.GridLines = True
        lstRecord.CheckBoxes = False
        ' Keeps the preselected row highlighted while focus is elsewhere.
        lstRecord.HideSelection = False
        lstRecord.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstRecord.FullRowSelect = True
        lstRecord.HoverSelection = False
        '呼び出し元リストビューから列生成
        For cnt1 As Integer = 0 To myListView.Columns.Count - 1
            ' Copies each column's header text, width and alignment, so this list has the same
            ' column count that DispListView relies on when copying subitems.
            lstRecord.Columns.Add( _
                                 myListView.Columns(cnt1).Text, _
                                 myListView.Columns(cnt1).Width, _
                                 myListView.Columns(cnt1).TextAlign)
        Next

        ' For example, a caption of "Select {0}" becomes "Select " followed by this text, while a
        ' text without {0} stays unchanged.
        myTitle = CResource.GetResource(_TitleResource, "", "")
        Me.Text = String.Format(Me.Text, myTitle)
        lblMessage.Text = String.Format(lblMessage.Text, myTitle)
        lblData.Text = String.Format(lblData.Text, myTitle)

    End Sub
#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' Rows must be copied before FoundSelectRow searches them.
    ''' </summary>
    Private Sub FSelectHeaderFooter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'リストビュー初期表示
        Call DispListView()
        '選択項目チェック
        Call FoundSelectRow()

        lblCount.Text = Convert.ToString(myListView.Items.Count)
    End Sub

#End Region

#Region " UserControlへの返却値 "

    ''' <summary>
    ''' The caller sets this before showing the dialog to choose the preselected row. It is
    ''' overwritten only when OK succeeds.
    ''' </summary>
    Public Property SelectedID() As String
        Get
            Return Me.mySelectedID
        End Get
        Set(ByVal Value As String)
            mySelectedID = Value
        End Set
    End Property

#End Region

#Region "ヘルプ処理"
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub
#End Region

#Region "リストビュー初期表示"
    Private Sub DispListView()

        lstRecord.Items.Clear()

        If myListView.Items.Count > 0 Then
            For i As Integer = 0 To myListView.Items.Count - 1
                ' Only the text is copied, so marking rows here leaves the caller's list
                ' unchanged.
                Dim item As ListViewItem = lstRecord.Items.Add(myListView.Items(i).SubItems(0).Text)
                ' Each source row needs a subitem for every source column, because j runs up to
                ' Columns.Count - 1.
                For j As Integer = 1 To myListView.Columns.Count - 1
                    item.SubItems.Add(myListView.Items(i).SubItems(j).Text)
                Next
            Next
        End If

    End Sub
#End Region

#Region "選択項目チェック"
    Private Sub FoundSelectRow()

        '選択状態を一旦クリア
        lstRecord.SelectedItems.Clear()

        If lstRecord.Items.Count > 0 Then
            For i As Integer = 0 To lstRecord.Items.Count - 1
                ' Every row with a matching ID gets the mark. Because the list is single-select,
                ' only the last match stays selected.
                If lstRecord.Items(i).SubItems(ITEM_ID).Text = mySelectedID Then
                    lstRecord.Items(i).SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                    lstRecord.Items(i).Selected = True
                    lstRecord.Items(i).Focused = True
                End If
            Next
        End If

        lstRecord.Focus()

    End Sub
#End Region

#Region "キャンセルボタン"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes with No rather than Cancel, so the caller should test for OK.
        DialogResult = DialogResult.No
    End Sub
#End Region

#Region "OKボタン"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Without a selection, the error is shown, the dialog stays open and the stored ID is
        ' unchanged.
        If lstRecord.SelectedIndices.Count < 1 Then
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        Else
            mySelectedID = lstRecord.SelectedItems(0).SubItems(ITEM_ID).Text
        End If

        DialogResult = DialogResult.OK
        Return
    End Sub
#End Region

#Region "リストビューダブルクリック"
    ''' <summary>
    ''' Double-clicking goes through the same selection check as OK.
    ''' </summary>
    Private Sub lstRecord_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRecord.DoubleClick
        'ダブルクリック＝OKボタンクリックと認識
        btnOK.PerformClick()
    End Sub
#End Region

#Region "キー操作"
    Private Sub FSelectHeaderFooter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'ALT+F4でキャンセル
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 is routed through Cancel so that the result is No.
            btnCancel.PerformClick()
        End If
    End Sub
#End Region


End Class
End Namespace
