' Shows the IPsec PFS entries of a TCP/IP settings object in a list view, and lets the user edit a
' selected entry through a dialog or reset it to an empty entry. SetData keeps the caller's object
' for editing plus a Copy of it; DispListView then builds one row per PfsInfoList entry. The Edit
' and Clear buttons and their menu items are enabled from the current selection, from each entry's
' IsEntry flag and from the IPsec policies that refer to an entry. InitControl must run before
' SetData, because row building reads the column collection it creates. GetData and GetValue hand
' back the edited list, or the copied one while the control is disabled, and each edit raises
' DataChanged.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListPfs
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Raised after a Clear is confirmed or an edit dialog returns OK, once the data and the list
    ''' view have been updated.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region "定数"
    ''' <summary>
    ''' These are the ItemNo values of the three columns, and GetItemData's outer Select Case maps
    ''' them to index, name and address text.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_NAME As Integer = 1
    Private Const SUBITEM_ADDRESS As Integer = 2
#End Region

#Region "メンバー変数 "
    '属性を受け取る変数
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Set by GetDataCount to the number of PfsInfoList entries, registered or not, or 0 when the
    ''' list is Nothing.
    ''' </summary>
    Private myDataCount As Integer

    ''' <summary>外部連携設定</summary>
    ''' <remarks></remarks>
    Private myDispSpread As AdminSetting.Common.CConst.DoDispValueOnSpread

    Private myTcpipGeneral As CTcpipGeneral
    ''' <summary>
    ''' Built by Copy in SetData; GetData and GetValue read it instead of myTcpipGeneral while the
    ''' control is disabled.
    ''' </summary>
    Private myOriginalTcpipGeneral As CTcpipGeneral

    Private myListColumnCollection As CListView.CListColumnCollection
    Private myMessageBox As CMessageBox

    'リストビュー
    Private intObjectIndex As Integer

    'スパロー「P」対応
    Private myIsSparrowDevice As Boolean
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' スパロー「P」対応
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IsSparrowDevice() As Boolean
        Get
            Return myIsSparrowDevice
        End Get
        Set(ByVal value As Boolean)
            ' Passed to the FPfsSetting dialog when editing.
            myIsSparrowDevice = value
        End Set
    End Property

    ' コントロール上のIpsec PFS詳細ヘルプテキスト
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' コントロール上のList Viewを更新させるためセットする
    ''' </summary>
    ''' <param name="_TcpipGeneral">ルート情報</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
        ' The reference is kept, not copied, so the edit and clear handlers change the caller's
        ' PfsInfoList in place.
        myTcpipGeneral = _TcpipGeneral
        myOriginalTcpipGeneral = _TcpipGeneral.Copy
        DispListView()
    End Sub

    Public Sub DispListView()

        Dim intRowIndex As Integer = 0

        Me.Cursor = Cursors.WaitCursor

        '++++++++++++++++++++
        'リストビューでレイアウト再描画が生じるため再描画を一時停止する(SP-1393)
        '++++++++++++++++++++
        lstSetting.BeginUpdate()

        'Listをクリアする
        lstSetting.Items.Clear()
        ' The sorter is removed so rows stay in list order, which lets the code index PfsInfoList
        ' by a row's Index.
        lstSetting.ListViewItemSorter = Nothing

        '++++++++++++++++++++
        'サブアイテムはカスタムコントロール上で生成
        '++++++++++++++++++++
        If Not myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
            ' IsView always returns True, so every entry gets a row and each row's Index and Tag
            ' equal its position in PfsInfoList.
            For Each objPfs As CPfsInfo In myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList

                If IsView(objPfs) Then
                    Dim objLvi As System.Windows.Forms.ListViewItem
                    Dim intColumn As Integer

                    'リストビューアイテムの作成
                    objLvi = lstSetting.Items.Add(GetItemData(objPfs, myListColumnCollection.Item(0).ItemNo))

                    ' Column 0 became the item text above, so only columns 1 onward are added as
                    ' sub-items, in collection order.
                    For intColumn = 1 To myListColumnCollection.Count - 1
                        'サブアイテムの追加
                        objLvi.SubItems.Add(GetItemData(objPfs, myListColumnCollection.Item(intColumn).ItemNo))
                    Next intColumn

                    'オブジェクトインデックスを保存する
                    objLvi.Tag = intRowIndex

                    ' Counts shown rows only, so Tag is the position among the rows added.
                    intRowIndex += 1
                End If
            Next
        End If

        '++++++++++++++++++++
        '再描画再開
        '++++++++++++++++++++
        lstSetting.EndUpdate()
        ' After a rebuild the first row is selected, so Edit and Clear can act on something at
        ' once; an empty list leaves no selection.
        If lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedItems.Count = 0 Then
            lstSetting.Items.Item(0).Selected = True
        End If
        ' Buttons are refreshed only after EndUpdate and the default selection, so they reflect
        ' the rebuilt rows.
        Me.SetButtonsEnabled()
        GetDataCount()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' リストのデータの件数を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataCount()
        ' A Nothing list counts as zero rather than raising an error.
        If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
            myDataCount = 0
        Else
            myDataCount = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count
        End If
    End Sub

    ''' <summary>
    ''' ボタンの活性・非活性を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        ' +++++++++++++++++++++
        ' チェック状態を「_TcpipGeneral」から参照するのではなく、ListViewのものから参照する
        ' +++++++++++++++++++++

        Select Case lstSetting.SelectedItems.Count
            ' With no selection both actions stay disabled.
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            ' With a single selected row both may be enabled, subject to the entry and policy
            ' checks in the two setters.
            Case 1
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(True)
            ' With several rows selected, Edit is off, while Clear still follows the checks run on
            ' the first selected row.
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(True)
        End Select
    End Sub

    ''' <summary>
    ''' リストが満杯かチェックする
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsFull() As Boolean
        ' The list counts as full at 10 or more rows, so 9 rows gives False and 10 gives True.
        If lstSetting.Items.Count < 10 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' 編集ボタンの活性・非活性を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        ' Both the button and its context menu item follow the same state.
        If lstSetting.SelectedItems.Count > 0 Then
            btnEdit_AcsD.Enabled = blnEnable
            ctmEdit_AcsD.Enabled = blnEnable
            If Not myTcpipGeneral Is Nothing Then

                '追加 IPsec 2009/05/13
                If myTcpipGeneral.Ipsec.IsEnable Then
                    ' Common Keyとなってる場合、活性・非活性を切り替える
                    For Each objIpsecPolicy As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                        ' CorrespondencePartAddressNo is 1-based, so a registered policy with
                        ' number "3" locks the row at Index 2; editing is blocked while a
                        ' registered policy refers to the entry.
                        If objIpsecPolicy.IsEntry AndAlso Convert.ToInt32(objIpsecPolicy.CorrespondencePartAddressNo) - 1 = lstSetting.SelectedItems.Item(0).Index Then
                            btnEdit_AcsD.Enabled = False
                            ctmEdit_AcsD.Enabled = False
                        End If
                    Next
                End If


            End If
        Else
            ' With nothing selected, editing is always off, whatever blnEnable says.
            btnEdit_AcsD.Enabled = False
            ctmEdit_AcsD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 選択されたリストに本体登録されたデータがない場合、
    '''削除は不可とする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

        If lstSetting.SelectedItems.Count > 0 Then

            ' Looks up the entry by the first selected row's Index, which relies on rows and
            ' PfsInfoList positions matching; unregistered entries can never be cleared.
            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(lstSetting.SelectedItems.Item(0).Index).IsEntry Then
                btnClear_AcsD.Enabled = blnEnable
                ctmClear_AcsD.Enabled = blnEnable

                '追加 IPsec 2009/05/13
                ' Common Keyとなってる場合、活性・非活性を切り替える
                For Each objIpsecPolicy As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                    ' Same 1-based policy match as in SetEnabledEditButton: an entry referred to
                    ' by a registered policy cannot be cleared.
                    If objIpsecPolicy.IsEntry AndAlso Convert.ToInt32(objIpsecPolicy.CorrespondencePartAddressNo) - 1 = lstSetting.SelectedItems.Item(0).Index Then
                        btnClear_AcsD.Enabled = False
                        ctmClear_AcsD.Enabled = False
                    End If
                Next
            Else
                btnClear_AcsD.Enabled = False
                ctmClear_AcsD.Enabled = False
            End If
        Else
            btnClear_AcsD.Enabled = False
            ctmClear_AcsD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 項目IDに該当するデータを項目IPアドレスより取得する
    ''' </summary>
    ''' <param name="objPfsInfo">オブジェクト</param>
    ''' <param name="intItemNo">項目ID</param>
    ''' <returns>項目ID</returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objPfsInfo As CPfsInfo, ByVal intItemNo As Integer) As String

        ' Columns other than 0, 1 and 2 produce empty text.
        Select Case intItemNo
            Case 0
                Return objPfsInfo.Index
            Case 1
                Return objPfsInfo.Name
            Case 2
                Select Case objPfsInfo.IpsecAddrType
                    ' The address text depends on IpsecAddrType: Unicast shows IpAddress alone,
                    ' Range and Subnet join two fields, and any other type shows nothing.
                    Case "Unicast"
                        Return objPfsInfo.IpAddress
                    Case "Range"
                        If objPfsInfo.IpAddress.Length > 0 OrElse objPfsInfo.IpAddressRange.Length > 0 Then
                            Return objPfsInfo.IpAddress & "-" & objPfsInfo.IpAddressRange
                        End If
                        Return ""
                    Case "Subnet"
                        If objPfsInfo.IpAddress.Length > 0 OrElse objPfsInfo.IpAddressRange.Length > 0 Then
                            Return objPfsInfo.IpAddress & "/" & objPfsInfo.IpAddressRange
                        End If
                        Return ""
                    Case Else
                        Return ""
                End Select
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' 指定エントリーの参照を行うかどうか
    ''' </summary>
    ''' <param name="objPfsInfo"></param>
    ''' <returns>truefalse</returns>
    ''' <remarks></remarks>
    Private Function IsView(ByVal objPfsInfo As CPfsInfo) As Boolean

        ' Every entry is accepted, which is why DispListView's row counter stays equal to the list
        ' position.
        Return True

    End Function

    ''' <summary>
    ''' リストビューアイテムのデータを更新する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpDateListView()

        ' Rewrites the text of the rows that exist; no rows are added or removed.
        For Each objLvi As ListViewItem In lstSetting.Items
            DispListViewItem(objLvi)
        Next

    End Sub


    ''' <summary>
    ''' リストビューアイテムのデータを設定する
    ''' </summary>
    ''' <param name="objListViewItem">リストビューアイテム</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim intRowIndex As Integer
        Dim intColumn As Integer
        Dim intSubItem As Integer = 0

        ' Must run before any GetObject call, since GetObject reads intObjectIndex.
        intObjectIndex = Me.GetObjectIndex(objListViewItem)

        With Me.GetObject()

            ' This Tag value is read but not used in the text rewrite below.
            intRowIndex = Convert.ToInt32(objListViewItem.Tag)

            'メインアイテムの設定
            objListViewItem.SubItems.Item(intSubItem).Text = GetItemData(Me.GetObject(), myListColumnCollection(0).ItemNo)

            'サブアイテムの設定
            For intColumn = 1 To myListColumnCollection.Count - 1
                intSubItem += 1
                ' Sub-items are set by position, so the row must already hold one sub-item per
                ' column, as DispListView creates them.
                objListViewItem.SubItems.Item(intSubItem).Text = GetItemData(Me.GetObject(), myListColumnCollection(intColumn).ItemNo)
            Next intColumn
        End With

        '編集ボタンの状態を設定する
        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' リストビューアイテムのインデックス（データのインデックス）を取得する
    ''' </summary>
    ''' <param name="intListViewItem">リストビューアイテム</param>
    ''' <returns>リストビューアイテムのインデックス（データのインデックス）</returns>
    ''' <remarks></remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' The Tag was set as an Integer in DispListView; Convert turns the Object back into a list
        ' position.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' インデックスに該当するオブジェクットのアクセサ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property GetObject() As CPfsInfo
        Get
            ' Indexes PfsInfoList with the shared intObjectIndex, so the result depends on which
            ' row DispListViewItem set last.
            Return myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(intObjectIndex)
        End Get
        Set(ByVal value As CPfsInfo)
            myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(intObjectIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' コントロールから詳細設定情報を取得する
    ''' </summary>
    ''' <param name="_TcpipGeneral">ルート情報</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)

        ' While enabled, the caller receives the edited list; while disabled, it gets the list
        ' from the copy taken in SetData.
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
        Else
            _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList = myOriginalTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
        End If

    End Sub

    ''' <summary>表示テキスト</summary>
    ''' <returns>パラメータの値を表す文字列</returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        Dim i As Integer

        If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
            ' A Nothing list shows the same "not set" text as a list with no registered entry.
            Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
        End If

        For i = 0 To myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count - 1
            ' Returns the "set" text at the first registered entry it meets; only when none is
            ' registered does it fall through.
            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(i).IsEntry Then
                Return CResource.GetResource("Ipsec_Item_Setting", "", "")
            End If
        Next

        Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")

    End Function

    ''' <summary>
    ''' 値のリストを作成する
    ''' </summary>
    ''' <param name="_TcpipGeneral">ルート情報</param>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
        ' Builds a comma-separated string for change comparison: the total entry count, then each
        ' entry's fields, where unregistered entries add only "False,".
        Dim strReturn As String = ""
        Dim strList As String = ""

        If _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
            ' A Nothing list yields "0,", because the final join still appends the comma.
            strReturn = "0"
        Else
            strReturn = _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count.ToString

            For Each objPfsInfo As CPfsInfo In _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
                If (objPfsInfo.IsEntry) Then
                    strList &= objPfsInfo.IsEntry.ToString & ","
                    strList &= objPfsInfo.Name & ","
                    strList &= objPfsInfo.IpsecAddrType & ","
                    strList &= objPfsInfo.IpAddress & ","
                    strList &= objPfsInfo.IpAddressRange & ","
                    If (objPfsInfo.IsPreSharedKeyEnable) Then
                        ' Pre-Shared KeyはEnable時のみを入れる
                        strList &= objPfsInfo.PreSharedKeyString & ","
                        ' The key text is taken from PreSharedKey when the type string equals
                        ' "Ascii" and from PreSharedKeyHex otherwise.
                        If objPfsInfo.PreSharedKeyString.Equals("Ascii") Then
                            strList &= objPfsInfo.PreSharedKey & ","
                        Else
                            strList &= objPfsInfo.PreSharedKeyHex & ","
                        End If
                    Else
                        strList &= ","
                        strList &= ","
                    End If
                    strList &= objPfsInfo.KeyId & ","
                Else
                    strList &= objPfsInfo.IsEntry.ToString & ","
                End If
            Next
        End If

        ' The count comes first, so adding or removing entries changes the result even when no
        ' entry is registered.
        Return strReturn & "," & strList

    End Function

    ''' <summary>
    ''' 変更が行われたか比較する値を取得する
    ''' </summary>
    ''' <returns>値のリスト</returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String

        ' Uses the same enabled/disabled choice as GetData, so the compared value matches what
        ' GetData would hand over.
        If Me.Enabled Then
            Return CreateValueList(myTcpipGeneral)
        Else
            Return CreateValueList(myOriginalTcpipGeneral)
        End If

    End Function

    ''' <summary>
    ''' コントロールを初期化する
    ''' </summary>
    ''' <param name="objToolTip">Tooltip</param>
    ''' <param name="objParameterInfo">属性情報</param>
    ''' <param name="enmDispSpread">外部連携設定</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByRef objToolTip As ToolTip, _
                            ByVal objParameterInfo As CParameterInfo, _
                            Optional ByVal enmDispSpread As AdminSetting.Common.CConst.DoDispValueOnSpread = AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)

        ' The parameter info is needed later by the edit dialog and, just below, by the message
        ' box title.
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        ' リストビューの列情報を作成
        CreateListColumns()

        '初期化処理
        InitListView()

        ' The Clear handler uses this message box, so Clear needs InitControl to have run first.
        myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

        '区切のメニュー項目を非表示にする。以後の追加に対応
        ctmLine1.Visible = False

        ' Menu texts are looked up under the prefix from GetNameSpace plus the control name; the
        ' clear item uses the key "ctmClear_Acs".
        ctmEdit_AcsD.Text = CResource.GetResource(Me.GetNameSpace & "ctmEdit_AcsD", "", "")

        ctmClear_AcsD.Text = CResource.GetResource(Me.GetNameSpace & "ctmClear_Acs", "", "")

        'グループ数表示
        lblCount.Visible = False

    End Sub

    ''' <summary>
    ''' ネームスペースを取得する
    ''' </summary>
    ''' <returns>ネームスペース</returns>
    ''' <remarks></remarks>
    Private Function GetNameSpace() As String
        ' A fixed prefix for resource keys, not the namespace of this class.
        Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecPfs."
    End Function

    ''' <summary>
    ''' リストビューを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        'リストビューのスタイルを設定する
        CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, False)

        'ListViewの列の生成
        Me.ResetListColumns()

    End Sub

    ''' <summary>
    ''' リストビューの列情報をカラムコレクションから再設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetListColumns()

        Dim objListColumn As CListView.CListColumn

        'ListViewの列を全て削除
        lstSetting.Clear()

        Dim objColumns As ListView.ColumnHeaderCollection

        objColumns = Me.lstSetting.Columns

        ' Columns are added in collection order, which is the order GetItemData fills them.
        For Each objListColumn In myListColumnCollection
            objListColumn.AddColumn(objColumns)
        Next

    End Sub

    ''' <summary>
    ''' リストビューの列情報を作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateListColumns()

        ' A new collection on each call, so calling InitControl again does not duplicate columns.
        myListColumnCollection = New CListView.CListColumnCollection()

        'No.
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        'グループ名
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ColumnName_GroupName", "", ""), 120, HorizontalAlignment.Left, True))
        '　IPアドレス
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ColumnName_IPAddress", "", ""), 120, HorizontalAlignment.Left, True))

    End Sub

    ''' <summary>
    ''' クリアボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_AcsD.Click

        ' The confirmation comes first; the selection is checked only after the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_ClearItem") = DialogResult.Yes AndAlso lstSetting.SelectedItems.Count > 0 Then

            'SP-1029 Spread陳腐化、リソース削除　2012/2/11 Add Start **************************************************************************
            myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(lstSetting.SelectedItems.Item(0).Index) = New CPfsInfo
            ' The fresh entry gets its Index back as the 1-based row number, so clearing row 0
            ' still shows "1" in the No. column.
            myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(lstSetting.SelectedItems.Item(0).Index).Index = (lstSetting.SelectedItems.Item(0).Index + 1).ToString()
            'SP-1029 Spread陳腐化、リソース削除　2012/2/11 End ****************************************************************************

            DispListView()

            ' Raised only after DispListView has rebuilt the rows and reset the buttons for the
            ' cleared entry.
            RaiseEvent DataChanged(Me, e)
        End If

    End Sub

    ''' <summary>
    ''' リスト編集ボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        Dim frmButton As New Network.Ipsec.FPfsSetting(myParameterInfo, IsSparrowDevice)
        ' The selected position is also the PfsInfoList position, since rows mirror the list one
        ' to one.
        Dim intIndex As Integer = lstSetting.SelectedIndices.Item(0)

        Try

            '項目を設定する。
            frmButton.EditIpsecPfsInfo = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(intIndex).Copy()
            frmButton.TcpipGeneral = myTcpipGeneral.Copy()

            If frmButton.ShowDialog() = DialogResult.OK Then
                myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(intIndex) = frmButton.EditIpsecPfsInfo
                'リストビューの表示も更新する
                DispListViewItem(lstSetting.Items.Item(intIndex))
                lstSetting.Focus()
                RaiseEvent DataChanged(Me, e)
            End If

        Finally
            ' Runs on both OK and Cancel, and also if an error occurs while the dialog is shown.
            frmButton.Dispose()
            frmButton = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 編集されましたメニュークリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        ' Routed through the button, so the menu item runs the same code and PerformClick does
        ' nothing while the button is disabled.
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 削除メニュークリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmClear_AcsD.Click
        ' Same routing as the edit menu item: clearing goes through the Clear button's handler.
        btnClear_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' PFS一覧ダブルクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        ' Double-click edits only when the Edit button is enabled, then refreshes the buttons for
        ' any changed selection.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
        ' Selection changes made with the keyboard or mouse update the button states when the key
        ' or button is released.
        SetButtonsEnabled()
    End Sub

    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
        SetButtonsEnabled()
    End Sub

End Class
End Namespace
