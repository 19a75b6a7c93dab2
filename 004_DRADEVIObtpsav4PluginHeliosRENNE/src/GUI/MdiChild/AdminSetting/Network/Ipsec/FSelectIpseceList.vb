' Counterpart of plugin 001's FSelectIpseceList (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
''' <summary>
''' IPセキュリティー選択画面
''' </summary>
''' <remarks></remarks>
Public Class FSelectIpseceList
    Inherits System.Windows.Forms.Form

    ' Public メンバ変数 *******************************************************
    Public Sub New( _
        ByVal _Parent As Form, _
        ByVal _ParameterInfo As CParameterInfo, _
        ByVal _TitleResource As String _
    )
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' myInit reads and formats the designer-created controls (labels, buttons, lstRecord), so
        ' it has to run after InitializeComponent has built them.
        myInit(_Parent, _ParameterInfo, _TitleResource)
    End Sub

    ' Private メンバ変数 *******************************************************
    '親情報
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Holds the column definitions built in CreateListColumns; ResetListColumns and DispListView
    ''' both walk this collection, so its order fixes the order of header columns and row sub-items.
    ''' </summary>
    Private myListColumnCollection As MainControl.CListView.CListColumnCollection
    Private myMessageBox As CMessageBox

    'IPアドレスリスト
    Private myEditIpsecPolicyInfo As CIpsecPolicyInfo
    ''' <summary>
    ''' These lists come from the caller through the public properties and are only read here; the
    ''' matching Is flags decide which of them appear in the list view.
    ''' </summary>
    Private myPfsInfoList As CPfsInfoList
    Private myProtocolAssignList As CProtocolAssignList
    Private myIpsecSaInfoList As CIpsecSaInfoList

    ''' <summary>
    ''' The caller sets these before the form loads. DispListView appends rows for every flag that
    ''' is True. btnOK_Click writes back for the first True flag only, checking Pfs, then
    ''' ProtocolAssign, then IpsecSa.
    ''' </summary>
    Private myIsPfsInfoList As Boolean
    Private myIsProtocolAssignList As Boolean
    Private myIsIpsecSaInfoList As Boolean

    ''' <summary>
    ''' Each value is both a column position in myListColumnCollection and the item number that the
    ''' GetItemData overloads switch on: column 0 shows Index and column 1 shows Name.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_NAME As Integer = 1

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="_Parent"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_TitleResource"></param>
    ''' <remarks></remarks>
    Private Sub myInit( _
        ByVal _Parent As Form, _
        ByVal _ParameterInfo As CParameterInfo, _
        ByVal _TitleResource As String _
    )
        myParameterInfo = _ParameterInfo
        ' The message title here and the help folder path below are read from the parameter info,
        ' so _ParameterInfo must not be Nothing.
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォーム スタイルの設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        '画面タイトル, ラベル用タイトル作成
        Text = String.Format(Text, _TitleResource)
        ' The designer texts of the form, lblMessage and lblData are used as format strings, and
        ' any {0} placeholder takes the title resource, so one dialog can be labelled for each
        ' kind of list.
        lblMessage.Text = String.Format(lblMessage.Text, _TitleResource)
        lblData.Text = String.Format(lblData.Text, _TitleResource)
        'カラム作成
        CreateListColumns()
        ' Order matters: CreateListColumns must fill myListColumnCollection first, because
        ' InitListView goes on to ResetListColumns, which adds a header for each entry.
        InitListView()
    End Sub

    ''' <summary>
    ''' リストビュー初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstRecord, Nothing, Nothing, True)
        ' Columns are added after the list view style has been applied.
        ResetListColumns()
    End Sub

    ''' <summary>
    ''' カラム作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateListColumns()
        ' Each call builds a new collection, so a second call replaces the definitions instead of
        ' appending to them.
        myListColumnCollection = New MainControl.CListView.CListColumnCollection()

        ' Column 0 takes the number header and column 1 the group-name header; both are
        ' left-aligned and keyed by the SUBITEM constants.
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ColumnName_GroupName", "", ""), 500, HorizontalAlignment.Left, True))
    End Sub

    ''' <summary>
    ''' カラムのリセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetListColumns()
        Dim objColumns As ListView.ColumnHeaderCollection

        'コラムのクリア
        lstRecord.Clear()
        ' lstRecord.Clear above removes column headers as well as items, so every header is
        ' re-added from the collection here.
        objColumns = lstRecord.Columns
        For Each Column As MainControl.CListView.CListColumn In myListColumnCollection
            Column.AddColumn(objColumns)
        Next
    End Sub

    ''' <summary>
    ''' リストビューへデータ表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        Dim lvItem As ListViewItem
        Dim intLoopCnt1 As Integer
        ' One running counter covers all three lists, so Tag values keep counting across them. For
        ' example, two PFS rows get 0 and 1, and the first protocol row after them gets 2.
        Dim indexKey As Integer = 0

        ' The wait cursor covers the refill. BeginUpdate/EndUpdate hold off redrawing until all
        ' rows are in.
        Me.Cursor = Cursors.WaitCursor

        'リストビューのクリア
        lstRecord.BeginUpdate()
        lstRecord.Items.Clear()
        ' Removing the sorter keeps the rows in the order of the source lists.
        lstRecord.ListViewItemSorter = Nothing
        'リストビューへデータ設定

        If myIsPfsInfoList Then
            For Each objPfsInfo As CPfsInfo In myPfsInfoList
                ' The first column goes in through Items.Add and the others as sub-items from
                ' column 1 on, so with the two defined columns each row reads Index, then Name.
                lvItem = lstRecord.Items.Add(GetItemData(myListColumnCollection(SUBITEM_NUMBER).ItemNo, objPfsInfo))

                For intLoopCnt1 = 1 To (myListColumnCollection.Count - 1)
                    lvItem.SubItems.Add(GetItemData(myListColumnCollection(intLoopCnt1).ItemNo, objPfsInfo))
                Next
                lvItem.Tag = indexKey
                indexKey += 1
            Next
        End If

        If myIsProtocolAssignList Then
            ' Same row building as for PFS, using the CProtocolAssignInfo overload of GetItemData.
            For Each objProtocolAssignInfoInfo As CProtocolAssignInfo In myProtocolAssignList
                lvItem = lstRecord.Items.Add(GetItemData(myListColumnCollection(SUBITEM_NUMBER).ItemNo, objProtocolAssignInfoInfo))

                For intLoopCnt1 = 1 To (myListColumnCollection.Count - 1)
                    lvItem.SubItems.Add(GetItemData(myListColumnCollection(intLoopCnt1).ItemNo, objProtocolAssignInfoInfo))
                Next
                lvItem.Tag = indexKey
                indexKey += 1
            Next
        End If

        If myIsIpsecSaInfoList Then
            ' Same row building again, using the CIpsecSaInfo overload.
            For Each objIpsecSaInfo As CIpsecSaInfo In myIpsecSaInfoList
                lvItem = lstRecord.Items.Add(GetItemData(myListColumnCollection(SUBITEM_NUMBER).ItemNo, objIpsecSaInfo))

                For intLoopCnt1 = 1 To (myListColumnCollection.Count - 1)
                    lvItem.SubItems.Add(GetItemData(myListColumnCollection(intLoopCnt1).ItemNo, objIpsecSaInfo))
                Next
                lvItem.Tag = indexKey
                indexKey += 1
            Next
        End If
        'リストビュー表示
        lstRecord.EndUpdate()

        ' On a fresh list the first row is selected automatically, which raises
        ' lstRecord_SelectedIndexChanged and enables OK. An empty list selects nothing and leaves
        ' OK's state as it was.
        If lstRecord.Items.Count > 0 AndAlso lstRecord.SelectedItems.Count = 0 Then
            lstRecord.Items(0).Selected = True
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' データ取得（優先度1）
    ''' </summary>
    ''' <param name="intItemNo"></param>
    ''' <param name="objPfsInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData( _
        ByVal intItemNo As Integer, _
        ByVal objPfsInfo As CPfsInfo _
    ) As String
        ' Called once per column for each row. Index is converted to String on return, and any
        ' item number other than the two constants gives an empty cell.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objPfsInfo.Index
            Case SUBITEM_NAME
                Return objPfsInfo.Name
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' データ取得（優先度1）
    ''' </summary>
    ''' <param name="intItemNo"></param>
    ''' <param name="objProtocolAssignInfoInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData( _
        ByVal intItemNo As Integer, _
        ByVal objProtocolAssignInfoInfo As CProtocolAssignInfo _
    ) As String
        ' The static type of the loop variable in DispListView picks this overload; the mapping is
        ' the same as for CPfsInfo.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objProtocolAssignInfoInfo.Index
            Case SUBITEM_NAME
                Return objProtocolAssignInfoInfo.Name
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' データ取得（優先度1）
    ''' </summary>
    ''' <param name="intItemNo"></param>
    ''' <param name="objIpsecSaInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData( _
        ByVal intItemNo As Integer, _
        ByVal objIpsecSaInfo As CIpsecSaInfo _
    ) As String
        ' Same mapping for IPsec SA entries: number column gives Index and name column gives Name.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objIpsecSaInfo.Index
            Case SUBITEM_NAME
                Return objIpsecSaInfo.Name
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' フォームロード時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FSelectIpseceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'リストビューへデータ表示
        DispListView()
    End Sub

    ''' <summary>
    ''' IPセキュリティーリスト選択変更時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstRecord_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRecord.SelectedIndexChanged
        ' OK can be pressed only while a row is selected, which matches the early return in
        ' btnOK_Click.
        If lstRecord.SelectedItems.Count > 0 Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The policy being edited. The caller has to assign it before OK is pressed, because
    ''' btnOK_Click writes the chosen number into it; after OK, the caller reads the result back
    ''' here.
    ''' </summary>
    Public Property EditIpsecPolicyInfo() As CIpsecPolicyInfo
        Get
            Return myEditIpsecPolicyInfo
        End Get
        Set(ByVal value As CIpsecPolicyInfo)
            myEditIpsecPolicyInfo = value
        End Set
    End Property

    Public Property PfsInfoList() As CPfsInfoList
        Get
            Return myPfsInfoList
        End Get
        Set(ByVal value As CPfsInfoList)
            myPfsInfoList = value
        End Set
    End Property

    Public Property ProtocolAssignList() As CProtocolAssignList
        Get
            Return myProtocolAssignList
        End Get
        Set(ByVal value As CProtocolAssignList)
            myProtocolAssignList = value
        End Set
    End Property

    Public Property IpsecSaInfoList() As CIpsecSaInfoList
        Get
            Return myIpsecSaInfoList
        End Get
        Set(ByVal value As CIpsecSaInfoList)
            myIpsecSaInfoList = value
        End Set
    End Property

    Public Property IsPfsInfoList() As Boolean
        Get
            Return myIsPfsInfoList
        End Get
        Set(ByVal value As Boolean)
            myIsPfsInfoList = value
        End Set
    End Property

    Public Property IsProtocolAssignList() As Boolean
        Get
            Return myIsProtocolAssignList
        End Get
        Set(ByVal value As Boolean)
            myIsProtocolAssignList = value
        End Set
    End Property

    Public Property IsIpsecSaInfoList() As Boolean
        Get
            Return myIsIpsecSaInfoList
        End Get
        Set(ByVal value As Boolean)
            myIsIpsecSaInfoList = value
        End Set
    End Property

    ''' <summary>
    ''' キャンセルボタン押下時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the dialog and leaves EditIpsecPolicyInfo untouched.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' OKボタン押下時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Guards against a click when no row is selected, for example if the button is triggered
        ' while the list is empty.
        If lstRecord.SelectedItems.Count = 0 Then
            Return
        End If
        If (myIsPfsInfoList) Then
            ' The text of the selected row's first column (its Index) becomes the chosen number.
            ' Because of ElseIf, only one policy field is written even when several lists are
            ' shown.
            EditIpsecPolicyInfo.CorrespondencePartAddressNo = lstRecord.SelectedItems.Item(0).SubItems(0).Text
        ElseIf (myIsProtocolAssignList) Then
            EditIpsecPolicyInfo.ProtocolAssignNo = lstRecord.SelectedItems.Item(0).SubItems(0).Text
        ElseIf (myIsIpsecSaInfoList) Then
            EditIpsecPolicyInfo.IpsecSaNo = lstRecord.SelectedItems.Item(0).SubItems(0).Text
        End If
        ' Setting DialogResult closes the modal dialog and reports OK to the code that showed it.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Helpリンククリック時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Shows help through HelpProvider1, which SetFormStyle set up with the help folder path.
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
