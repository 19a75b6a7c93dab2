' Edits an on/off setting together with a fixed table of ten numbered address slots, shown in a
' list view with a number column and an address column. InitControl must run first: it stores the
' two messages and the parameter info and builds the columns that DispListView reads. SetData pads
' the incoming list into ten working slots, keeps a copy of the incoming list as the original, and
' draws the rows; the Edit and Clear buttons then change the working slots and redraw. GetData and
' GetValue return the working state while the control is enabled and the loaded state while it is
' disabled.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminMailPlintMailReceivePrintLimit

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Each constant is both a column's ItemNo for GetItemData and the subitem index used to read a
    ''' row's cell text.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0         '項番
    Private Const SUBITEM_ADDRESS As Integer = 1        'アドレス
    Private myParameterInfo As CParameterInfo
    Private myEnableMessage As String
    Private myDisableMessage As String
    Private myInitCheck As Boolean
    Private myListColumnCollection As CListView.CListColumnCollection
    ''' <summary>
    ''' Working list of ten slots built by SetPrintLimitList; list rows map to it by position.
    ''' </summary>
    Private myPrintLimitList As CPrintLimitList
    ''' <summary>
    ''' Copy of the list passed to SetData, not padded to ten slots; returned while the control is
    ''' disabled.
    ''' </summary>
    Private myOriginalPrintLimitList As CPrintLimitList

    Public Property CheckText() As String
        Get
            Return ""
        End Get
        Set(ByVal Value As String)
            Me.chkMailReceivePrintLimit_Ace.Text = Value
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#Region "コントロール設定・取得"
    ''' <summary>
    ''' コントロールに表示するデータの設定
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <remarks></remarks>
    Public Overloads Sub SetData(ByVal _Checked As Boolean, ByVal _PrintLimitList As CPrintLimitList)

        ' _PrintLimitList must not be Nothing: SetPrintLimitList loops over it and Copy is called
        ' on it.
        Me.chkMailReceivePrintLimit_Ace.Checked = _Checked

        'OriginalChecked
        myInitCheck = _Checked

        '許可アドレス一覧
        SetPrintLimitList(_PrintLimitList)

        'OriginalPrintLimitList
        myOriginalPrintLimitList = _PrintLimitList.Copy()

        ' DispListView reads myListColumnCollection, so InitControl has to run before SetData.
        DispListView()

    End Sub

    ''' <summary>
    ''' コントロールに表示しているデータを取得する
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <remarks></remarks>
    Public Overloads Sub GetData(ByRef _Checked As Boolean, _
                                 ByRef _PrintLimitList As CPrintLimitList)

        ' The enabled branch hands back the working list held by the control, not a copy made
        ' here.
        If Me.Enabled Then
            _Checked = Me.chkMailReceivePrintLimit_Ace.Checked

            '許可アドレス一覧
            _PrintLimitList = myPrintLimitList

        Else
            _Checked = myInitCheck

            '許可アドレス一覧
            _PrintLimitList = myOriginalPrintLimitList
        End If

    End Sub
#End Region

#Region "Original取得"
    ''' <summary>
    ''' 画面の表示(login前の値)を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        ' Reads the box even when the control is disabled; GetDispMessage picks between the two
        ' messages given to InitControl.
        Return GetDispMessage(chkMailReceivePrintLimit_Ace.Checked)
    End Function

    ''' <summary>
    ''' 表示するメッセージを取得
    ''' </summary>
    ''' <param name="blnEnable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
        If blnEnable = True Then
            Return myEnableMessage
        Else
            Return myDisableMessage
        End If
    End Function


    ''' <summary>
    ''' 画面の表示(login前の値)を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String

        Dim strValue As String

        ' Same enabled/disabled rule as GetData, so GetValue and GetData describe the same state.
        If Me.Enabled = True Then
            strValue = CreateValueList( _
                Me.chkMailReceivePrintLimit_Ace.Checked, _
                myPrintLimitList _
            )
        Else
            strValue = CreateValueList( _
                myInitCheck, _
                myOriginalPrintLimitList _
            )
        End If

        Return strValue

    End Function

    ''' <summary>
    ''' Value作成
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_PrintLimitList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _Checked As Boolean, _
                                    ByVal _PrintLimitList As CPrintLimitList) As String

        Dim strCount As String = ""
        Dim strAddressList As String = ""

        If _PrintLimitList Is Nothing Then
            strCount = "0"
        Else
            ' The working list always holds ten slots, empty ones included, so while enabled the
            ' count part is 10.
            strCount = _PrintLimitList.Count().ToString()

            For Each objPrintLimit As CPrintLimit In _PrintLimitList
                strAddressList &= objPrintLimit.Address.ToString() & ","
            Next

        End If

        ' Example: True with two entries whose addresses are "a1" and "a2" gives "True,2,a1,a2,",
        ' with a comma after every address; a Nothing list gives "True,0,".
        Dim strValue As String = _Checked.ToString() & "," & strCount & "," & strAddressList
        Return strValue

    End Function
#End Region

    ''' <summary>
    ''' ボタンのEnableを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonsEnabled()

    End Sub

#Region "コントロール内容設定・取得"
    ''' <summary>
    ''' テキストが変更された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

#Region "初期化"
    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal strEnableMessage As String, _
                           ByVal strDesableMessage As String, _
                           ByRef objToolTip As System.Windows.Forms.ToolTip, _
                           ByVal objParameterInfo As CParameterInfo)

        ' These are the messages GetText returns for a ticked and an unticked box.
        ' CreateListColumns must run before InitListView, because ResetListColumns iterates
        ' myListColumnCollection.
        myEnableMessage = strEnableMessage
        myDisableMessage = strDesableMessage

        '初期化
        myParameterInfo = objParameterInfo

        '列の作成
        CreateListColumns()

        '許可アドレス一覧
        InitListView()

        'Context
        ctmLine1.Visible = False
        ' The context menu items reuse the button captions, so both show the same words.
        ctmEdit_AcsD.Text = btnEdit_AcsD.Text
        ctmClear_AcsD.Text = btnClear_Acs.Text
    End Sub

#Region "許可アドレス一覧処理"
    ''' <summary>
    ''' リストの列を作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateListColumns()

        ' Order in this collection is display order: entry 0 becomes the item text and the rest
        ' become subitems in DispListView.
        myListColumnCollection = New CListView.CListColumnCollection()
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 60, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ColumnName_IPAddress", "", ""), 200, HorizontalAlignment.Left, True))

    End Sub

    ''' <summary>
    ''' ListView初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        '設定
        CFormUtility.SetListViewStyle(lstPermissionAddress, EditContextMenu, Nothing, True)

        'カラム設定
        ResetListColumns()
    End Sub

    ''' <summary>
    ''' リストの列を作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetListColumns()
        ' ListView.Clear removes columns as well as items, so the columns are re-added from
        ' myListColumnCollection below.
        lstPermissionAddress.Clear()
        Dim objCol As ListView.ColumnHeaderCollection = lstPermissionAddress.Columns

        For Each objColumn As CListColumn In myListColumnCollection
            objColumn.AddColumn(objCol)
        Next
    End Sub

    ''' <summary>
    ''' ListView表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        Dim intI As Integer
        Dim objItem As ListViewItem
        Dim intIdx As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        lstPermissionAddress.BeginUpdate()
        lstPermissionAddress.Items.Clear()
        ' Sorting is switched off so that rows stay in working-list order; btnEdit relies on this
        ' when it uses the selected row index as the list index.
        lstPermissionAddress.ListViewItemSorter = Nothing
        ' A Nothing list leaves the view empty.
        If myPrintLimitList Is Nothing Then
        Else
            For Each objPrintLimit As CPrintLimit In myPrintLimitList
                ' The first column's text creates the item; the loop below adds the remaining
                ' columns as subitems in the same order.
                objItem = lstPermissionAddress.Items.Add(GetItemData(objPrintLimit, myListColumnCollection(0).ItemNo))
                For intI = 1 To myListColumnCollection.Count - 1
                    objItem.SubItems.Add(GetItemData(objPrintLimit, myListColumnCollection(intI).ItemNo))
                Next intI
                ' Tag records the row's 0-based position in myPrintLimitList.
                objItem.Tag = intIdx
                intIdx = intIdx + 1
            Next
        End If

        lstPermissionAddress.EndUpdate()
        ' Items.Clear above drops any selection, so when there are rows the first one ends up
        ' selected.
        If lstPermissionAddress.Items.Count > 0 AndAlso lstPermissionAddress.SelectedItems.Count = 0 Then
            lstPermissionAddress.Items(0).Selected = True
        End If
        'ボタン活性化チェック
        SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' データ表示
    ''' </summary>
    ''' <param name="objPrintLimit"></param>
    ''' <param name="intItemNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objPrintLimit As CPrintLimit, ByVal intItemNo As Integer) As String
        ' A column number not listed here shows as empty text.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objPrintLimit.Index
            Case SUBITEM_ADDRESS
                Return objPrintLimit.Address
            Case Else
                Return ""
        End Select
    End Function
#End Region

    ''' <summary>
    '''  チェックボックスの選択状態が変更されたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' edidボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objPermissionAddressEdit As New FPermissionAddressEdit(myParameterInfo)
        ' The Finally block disposes the dialog even if showing it or copying values throws.
        Try
            If lstPermissionAddress.SelectedItems.Count > 0 Then
                ' Only the first selected row is edited; its row index equals the list index
                ' because the rows are unsorted.
                Dim intSelect As Integer = lstPermissionAddress.SelectedIndices(0)

                objPermissionAddressEdit.lblNo.Text = myPrintLimitList(intSelect).Index
                objPermissionAddressEdit.txtAddress.Text = myPrintLimitList(intSelect).Address

                If objPermissionAddressEdit.ShowDialog() = DialogResult.OK Then
                    ' Only Address is written back; the slot keeps its Index.
                    myPrintLimitList(intSelect).Address = objPermissionAddressEdit.txtAddress.Text
                    DispListView()
                    RaiseEvent DataChanged(Me, e)

                End If
            End If
        Finally
            objPermissionAddressEdit.Dispose()
            objPermissionAddressEdit = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' クリアボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lstPermissionAddress.SelectedItems.Count > 0 Then
            Dim intIdx As Integer
            For intI As Integer = 0 To lstPermissionAddress.SelectedItems.Count - 1
                ' Uses the number column, not the row position: slot n sits at position n-1
                ' because SetPrintLimitList builds slots "1" to "10" in order. Example: clearing
                ' row "3" replaces myPrintLimitList(2) with a fresh CPrintLimit whose Index is set
                ' back to "3".
                intIdx = Convert.ToInt32(lstPermissionAddress.SelectedItems(intI).SubItems(SUBITEM_NUMBER).Text)
                myPrintLimitList(intIdx - 1) = New CPrintLimit()
                myPrintLimitList(intIdx - 1).Index = intIdx.ToString()
            Next

            DispListView()
        End If

        ' DataChanged is raised here whether or not any row was selected.
        RaiseEvent DataChanged(Me, e)
    End Sub

#Region "データ設定"
    ''' <summary>
    ''' PrintLimitListを設定
    ''' </summary>
    ''' <param name="_PrintLimitList"></param>
    ''' <remarks></remarks>
    Private Sub SetPrintLimitList(ByVal _PrintLimitList As CPrintLimitList)

        Dim objPrintLimit As New CPrintLimit()
        myPrintLimitList = New CPrintLimitList()

        ' Builds exactly ten slots numbered "1" to "10" and scans the whole incoming list for each
        ' one by Index string. An entry numbered outside that range is dropped, a missing number
        ' leaves an empty slot, and when two entries share a number the later one wins. Example:
        ' entries numbered "2" and "12" give ten slots in which only slot 2 has an address.
        For intI As Integer = 0 To 9
            objPrintLimit = New CPrintLimit()
            objPrintLimit.Index = (intI + 1).ToString()
            For Each _PrintLimit As CPrintLimit In _PrintLimitList
                If _PrintLimit.Index = objPrintLimit.Index Then
                    objPrintLimit.Address = _PrintLimit.Address
                End If
            Next
            myPrintLimitList.Add(objPrintLimit.Copy())
        Next

    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Edit is enabled only when exactly one row is selected. Clear is enabled when any selected
    ''' row has a non-blank address; with no selection both buttons are disabled.
    ''' </summary>
    Private Sub ButtonEnable()

        If Me.lstPermissionAddress.SelectedItems.Count > 0 Then
            '選択している台数が一つなら
            If Me.lstPermissionAddress.SelectedItems.Count = 1 Then
                btnEdit_AcsD.Enabled = True
            Else
                btnEdit_AcsD.Enabled = False
            End If

            'クリアは1つでも選択できていれば
            If IsPermissionAddress() Then
                btnClear_Acs.Enabled = True
            Else
                btnClear_Acs.Enabled = False
            End If
        Else
            btnEdit_AcsD.Enabled = False
            btnClear_Acs.Enabled = False
        End If

    End Sub

    Private Sub lstPermissionAddress_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ButtonEnable()
    End Sub
#Region "許可アドレスがあるか"
    ''' <summary>
    ''' 許可アドレスの存在チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPermissionAddress() As Boolean
        For intI As Integer = 0 To Me.lstPermissionAddress.SelectedItems.Count - 1
            ' The address is trimmed first, so a whitespace-only address counts as empty.
            If Me.lstPermissionAddress.SelectedItems(intI).SubItems(SUBITEM_ADDRESS).Text.Trim().Length > 0 Then
                Return True
            End If
        Next intI
        Return False
    End Function
#End Region

End Class
End Namespace
