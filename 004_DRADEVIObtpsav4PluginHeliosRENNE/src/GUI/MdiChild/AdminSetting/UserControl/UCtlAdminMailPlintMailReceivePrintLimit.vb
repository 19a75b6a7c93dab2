' Shows a checkbox plus a fixed ten-row address list for e-mail receive print, with edit and clear
' actions. InitControl must run first: it stores the enable/disable messages and parameter info
' and builds the list columns. SetData then rebuilds the caller's list into ten numbered slots,
' keeps a copy of the caller's list as the original, and redraws. Edit and clear change the
' working list in place and raise DataChanged. GetData and GetValue return the working list while
' enabled and the original copy while disabled.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.CommonParameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' E-Mail受信プリント（チェック＋ドメイン最大１０件）
''' </summary>
Public Class UCtlAdminMailPlintMailReceivePrintLimit

#Region "Interface"

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Used both as column item numbers and as sub-item positions for reading cells back. This
    ''' works only because CreateListColumns adds the columns in this same order.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_ADDRESS As Integer = 1

    ''' <summary>
    ''' E-Mail受信プリントテキスト　GET/SET
    ''' </summary>
    Public Property CheckText() As String
        Get
            Return ""
        End Get
        Set(ByVal value As String)
            chkMailReceivePrintLimit_Ace.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 説明テキスト　GET/SET
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' リスト、チェック設定
    ''' </summary>
    Public Sub SetData(ByVal _Checked As Boolean, _
                       ByVal _PrintLimitList As CPrintLimitList)

        chkMailReceivePrintLimit_Ace.Checked = _Checked
        myInitCheck = _Checked

        SetPrintLimitList(_PrintLimitList)
        ' _PrintLimitList must not be Nothing, because SetPrintLimitList loops over it and Copy is
        ' called on it. The original copy keeps the caller's entries as given, not the normalised
        ' ten slots.
        myOriginalPrintLimitList = _PrintLimitList.Copy()

        '   一覧再表示
        DispListView()

    End Sub

    ''' <summary>
    ''' リスト、チェック取得
    ''' </summary>
    Public Sub GetData(ByRef _Checked As Boolean, _
                       ByRef _PrintLimitList As CPrintLimitList)

        If Me.Enabled Then
            _Checked = chkMailReceivePrintLimit_Ace.Checked
            ' Returns the control's own working list, a reference type, so later edits in the
            ' control are visible through what the caller received.
            _PrintLimitList = myPrintLimitList
        Else
            _Checked = myInitCheck
            _PrintLimitList = myOriginalPrintLimitList
        End If

    End Sub

    ''' <summary>
    ''' 画面設定/Device設定 GetText
    ''' </summary>
    Public Function GetText() As String

        ' Ignores Enabled and uses the messages stored by InitControl.
        Return GetDispMessage(chkMailReceivePrintLimit_Ace.Checked)

    End Function

    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String

        If blnEnable Then
            Return myEnableMessage
        End If

        Return myDisableMessage

    End Function

    ''' <summary>
    ''' Change履歴用 GetValue
    ''' </summary>
    Public Function GetValue() As String

        If Me.Enabled Then
            Return CreateValueList(chkMailReceivePrintLimit_Ace.Checked, myPrintLimitList)
        Else
            Return CreateValueList(myInitCheck, myOriginalPrintLimitList)
        End If

    End Function

    ''' <summary>
    ''' Builds "checked,count,address,...". Each address is followed by a comma, e.g. True with
    ''' addresses a and b gives "True,2,a,b,"; a Nothing list gives "True,0,". The working list
    ''' always has ten slots, so blank slots still add a comma each.
    ''' </summary>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _PrintLimitList As CPrintLimitList) As String

        Dim strCount As String = ""
        Dim strMailDomian As String = ""

        If _PrintLimitList Is Nothing Then
            strCount = "0"
        Else
            strCount = _PrintLimitList.Count.ToString
            For Each objPrintLimit As CPrintLimit In _PrintLimitList
                strMailDomian += objPrintLimit.Address.ToString & ","
            Next
        End If

        Return _Checked.ToString & "," & strCount & "," & strMailDomian

    End Function

#End Region

#Region " Field Declaration "

    Private myParameterInfo As CParameterInfo
    Private myEnableMessage As String
    Private myDisableMessage As String
    Private myInitCheck As Boolean

    Dim myListColumnCollection As MainControl.CListView.CListColumnCollection
    ''' <summary>
    ''' Always exactly ten slots after SetData, and row N of the list view shows element N of this
    ''' list.
    ''' </summary>
    Dim myPrintLimitList As CPrintLimitList
    Dim myOriginalPrintLimitList As CPrintLimitList

#End Region

#Region "Methods"

    Private Sub SetButtonsEnabled()


    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Public Sub InitControl(ByVal strEnableMessage As String, ByVal strDesableMessage As String, _
    ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo)


        myEnableMessage = strEnableMessage
        myDisableMessage = strDesableMessage
        myParameterInfo = objParameterInfo

        ' Columns must exist before InitListView, because ResetListColumns adds them from this
        ' collection.
        CreateListColumns()

        InitListView()

        ctmLine1.Visible = False
        ' The context menu items reuse the button captions, so both entry points show the same
        ' text.
        ctmEdit_AcsD.Text = btnEdit_AcsD.Text
        ctmClear_AcsD.Text = btnClear_Acs.Text

    End Sub

    Private Sub CreateListColumns()

        myListColumnCollection = New MainControl.CListView.CListColumnCollection()
        myListColumnCollection.Add(New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 60, System.Windows.Forms.HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ColumnName_IPAddress", "", ""), 200, System.Windows.Forms.HorizontalAlignment.Left, True))

    End Sub

    Private Sub InitListView()

        CFormUtility.SetListViewStyle(lstPermissionAddress, EditContextMenu, Nothing, True)

        ResetListColumns()

    End Sub

    Private Sub ResetListColumns()

        ' ListView.Clear removes the columns as well as the items, which is why the columns are
        ' re-added right after.
        lstPermissionAddress.Clear()

        Dim oColumns As System.Windows.Forms.ListView.ColumnHeaderCollection
        oColumns = lstPermissionAddress.Columns

        Dim col As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView.CListColumn
        For Each col In myListColumnCollection
            col.AddColumn(oColumns)
        Next

    End Sub


    Public Sub DispListView()

        Dim intScanDataIndex As Integer = 0
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        lstPermissionAddress.BeginUpdate()
        lstPermissionAddress.Items.Clear()
        ' With no sorter, rows stay in list order. Edit relies on this, because it uses the
        ' selected row position as the list index.
        lstPermissionAddress.ListViewItemSorter = Nothing      'ListViewがコレクション

        If Not myPrintLimitList Is Nothing Then
            For Each objPrintLimit As CPrintLimit In myPrintLimitList
                Dim li As ListViewItem
                ' The first column becomes the item text and the rest become sub-items. Each
                ' cell's value comes from GetItemData, using that column's item number.
                li = lstPermissionAddress.Items.Add(GetItemData(objPrintLimit, myListColumnCollection(0).ItemNo))
                Dim i As Integer
                For i = 1 To myListColumnCollection.Count - 1
                    li.SubItems.Add(GetItemData(objPrintLimit, myListColumnCollection(i).ItemNo))
                Next
                ' The tag records the row's position in myPrintLimitList.
                li.Tag = intScanDataIndex   '       'List順序
                intScanDataIndex += 1

            Next
        End If
        lstPermissionAddress.EndUpdate()

        '   選択設定
        If lstPermissionAddress.Items.Count > 0 AndAlso lstPermissionAddress.SelectedItems.Count = 0 Then
            lstPermissionAddress.Items.Item(0).Selected = True
        End If

        '   ボタン状態一括設定
        SetButtonsEnabled()

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Item number 0 gives the slot number, 1 gives the address, and any other number gives an
    ''' empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objPrintLimit As CPrintLimit, ByVal intItemNo As Integer) As String

        Select Case intItemNo
            Case 0
                Return objPrintLimit.Index
            Case 1
                Return objPrintLimit.Address
        End Select

        Return ""

    End Function


    '   Function Detail : E-Mail受信プリント チェックボックス Changed
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub


    '   Function Detail : 編集ボタンクリック処理
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim objfrmPermissionAddressEdit As New FPermissionAddressEdit(myParameterInfo)

        Try

            If lstPermissionAddress.SelectedItems.Count > 0 Then

                ' Only the first selected row is used. ButtonEnable enables Edit only when exactly
                ' one row is selected.
                Dim Index As Integer = lstPermissionAddress.SelectedIndices(0)

                objfrmPermissionAddressEdit.lblNo.Text = myPrintLimitList(Index).Index
                objfrmPermissionAddressEdit.txtAddress.Text = myPrintLimitList(Index).Address

                ' Only OK writes the edited address back and raises DataChanged. Cancel leaves the
                ' list untouched, and the Finally block disposes the dialog either way.
                If objfrmPermissionAddressEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    myPrintLimitList(Index).Address = objfrmPermissionAddressEdit.txtAddress.Text

                    DispListView()

                    RaiseEvent DataChanged(Me, e)

                End If

            End If

        Finally

            objfrmPermissionAddressEdit.Dispose()
            objfrmPermissionAddressEdit = Nothing

        End Try

    End Sub

    '   Function Detail : クリアボタンクリック処理
    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Index As Integer

        If lstPermissionAddress.SelectedItems.Count > 0 Then

            '  選択状態を反映
            For i As Integer = 0 To lstPermissionAddress.SelectedItems.Count - 1
                ' Reads the 1-based slot number from the first column and resets that slot, e.g.
                ' row "3" replaces element 2. The slot keeps its number but gets a new, empty
                ' CPrintLimit.
                Index = Convert.ToInt32(lstPermissionAddress.SelectedItems(i).SubItems(SUBITEM_NUMBER).Text)

                myPrintLimitList(Index - 1) = New CPrintLimit()
                myPrintLimitList(Index - 1).Index = Index.ToString
            Next


            DispListView()

        End If

        ' Raised even when no row was selected and nothing changed.
        RaiseEvent DataChanged(Me, e)

    End Sub

    Private Sub SetPrintLimitList(ByVal _PrintLimitList As CPrintLimitList)

        Dim objPrintLimit As New CPrintLimit

        myPrintLimitList = New CPrintLimitList()

        ' Always builds slots "1" to "10". Each slot takes the address of the incoming entry with
        ' the same Index; if several match, the last one wins. Incoming entries whose Index falls
        ' outside 1 to 10 are dropped.
        For intCount As Integer = 0 To 9

            objPrintLimit = New CPrintLimit
            objPrintLimit.Index = (intCount + 1).ToString

            For Each objWork As CPrintLimit In _PrintLimitList
                If objWork.Index = objPrintLimit.Index Then
                    objPrintLimit.Address = objWork.Address
                End If
            Next

            ' A fresh object is made for each slot, and a copy is added each time to keep the
            ' entries separate.
            myPrintLimitList.Add(objPrintLimit.Copy())

        Next

    End Sub

    Private Sub ButtonEnable()

        ' Edit needs exactly one selected row. Clear needs at least one selected row with a
        ' non-blank address, so clearing already-empty slots is not offered.
        If lstPermissionAddress.SelectedItems.Count > 0 Then
            If lstPermissionAddress.SelectedItems.Count = 1 Then
                btnEdit_AcsD.Enabled = True
            Else
                btnEdit_AcsD.Enabled = False
            End If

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

    '   Function Detail : リストインデックス変更の場合
    Private Sub lstPermissionAddress_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ButtonEnable()

    End Sub

    ''' <summary>
    ''' Stops at the first selected row whose trimmed address is non-empty. Rows with "" and "  "
    ''' together give False.
    ''' </summary>
    Private Function IsPermissionAddress() As Boolean

        Dim Length As Integer

        For i As Integer = 0 To lstPermissionAddress.SelectedItems.Count - 1
            Length = lstPermissionAddress.SelectedItems(i).SubItems(SUBITEM_ADDRESS).Text.Trim.Length
            If Length > 0 Then
                Return True
            End If

        Next

        Return False

    End Function

#End Region

End Class
End Namespace
