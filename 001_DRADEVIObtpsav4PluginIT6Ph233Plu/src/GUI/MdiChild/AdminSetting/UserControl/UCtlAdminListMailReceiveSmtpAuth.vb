' Shows and edits, in a list view, the SMTP authentication entries of a mail-receive SMTP settings
' object, and treats 10 rows as full. InitControl must run first, because it builds the columns
' and stores the parameter info that row texts and dialogs use. SetData then keeps the caller's
' object, takes a copy of it and fills the list. Add, edit and delete change that object's entry
' list in place, renumber the entries, redraw the list and raise DataChanged. GetData, GetValue
' and GetText return either the edited data or the copy, depending on whether the control is
' enabled.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListMailReceiveSmtpAuth
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised after an add, an edit or a confirmed delete has changed the entry list, passing on
    ''' the button click's event args.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Item numbers for the three columns. CreateListColumns gives each column one of these values,
    ''' and GetItemData maps a column's item number back to an entry field.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_NAME As Integer = 1
    Private Const SUBITEM_PASSWORD As Integer = 2

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Number of entries in the whole list, not only the shown rows; GetDataCount sets it and
    ''' DispCounter shows it.
    ''' </summary>
    Private myDataCount As Integer

    Private myDispSpread As CConst.DoDispValueOnSpread

    Private myMailReceiveSmtp As CMailReceiveSmtp
    ''' <summary>
    ''' Copy taken in SetData. The getters use it while the control is disabled, so edits made
    ''' through myMailReceiveSmtp are ignored then.
    ''' </summary>
    Private myOriginalMailReceiveSmtp As CMailReceiveSmtp

    Private myListColumnCollection As CListView.CListColumnCollection
    Private myMessageBox As CMessageBox
    Private myDispCounterResource As String
    ''' <summary>
    ''' List position that GetObject reads and writes; each caller sets it just before using
    ''' GetObject.
    ''' </summary>
    Private intObjectIndex As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    Public Sub SetData(ByVal _MailReceiveSmtp As CMailReceiveSmtp)
        ' The caller's object is kept by reference, so add, edit and delete change the caller's
        ' entry list directly.
        myMailReceiveSmtp = _MailReceiveSmtp
        myOriginalMailReceiveSmtp = _MailReceiveSmtp.Copy
        DispListView()
    End Sub

    ''' <summary>
    ''' Rebuilds every row from the entry list. Each row's Tag holds its position among the shown
    ''' entries. IsView returns True for every entry, so that position equals the entry's place in
    ''' the list, which GetObject relies on.
    ''' </summary>
    Public Sub DispListView()
        Dim intDataCount As Integer = 0
        Dim intSetCount As Integer
        Cursor = Cursors.WaitCursor
        lstSetting.BeginUpdate()

        ' Clearing the items also clears the selection, so the first row ends up selected whenever
        ' the list has entries.
        lstSetting.Items.Clear()
        lstSetting.ListViewItemSorter = Nothing

        If myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing = False Then
            For Each MailReceiveSmtpAuth As CMailReceiveSmtpAuthSetting In myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList

                If IsView(MailReceiveSmtpAuth) = True Then
                    ' The first column's value becomes the item text, and the other columns become
                    ' subitems in column-collection order.
                    With lstSetting.Items.Add(GetItemData(MailReceiveSmtpAuth, myListColumnCollection(0).ItemNo))
                        For intSetCount = 1 To myListColumnCollection.Count - 1
                            .SubItems.Add(GetItemData(MailReceiveSmtpAuth, myListColumnCollection(intSetCount).ItemNo))
                        Next
                        .Tag = intDataCount
                    End With

                    intDataCount += 1
                End If

            Next
        End If

        lstSetting.EndUpdate()
        If lstSetting.Items.Count > 0 Then
            If lstSetting.SelectedItems.Count = 0 Then
                lstSetting.Items(0).Selected = True
            End If
        End If

        ' Buttons are updated after the selection step so that their state matches the selected
        ' row.
        SetButtonsEnabled()

        GetDataCount()

        'カウンタ表示
        DispCounter()

        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' カウンタを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispCounter()
        ' The resource text receives the entry count and the fixed limit of 10, the same limit
        ' that IsFull checks.
        lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString(), (10).ToString())
    End Sub

    ''' <summary>
    ''' 表示アドレスの件数を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataCount()
        ' A missing list counts as zero entries.
        If myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
            myDataCount = 0
        Else
            myDataCount = myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count
        End If

    End Sub

    ''' <summary>
    ''' Add stays enabled while there are fewer than 10 rows, and Edit needs exactly one selected
    ''' row. Delete is enabled when at least one selected entry has IsEntry set; with several rows
    ''' selected, the loop stops at the first such entry. The single and multiple selection branches
    ''' leave intObjectIndex at the last entry they checked.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Select Case lstSetting.SelectedItems.Count
            Case 0
                SetEnabledAddButton(Not IsFull())
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                SetEnabledAddButton(Not IsFull())
                SetEnabledEditButton(True)
                ' The row index is used directly as the list position, which relies on rows and
                ' entries sharing the same order.
                intObjectIndex = lstSetting.SelectedItems.Item(0).Index
                If GetObject.IsEntry = True Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                End If
            Case Else
                SetEnabledAddButton(Not IsFull())
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                For Each intListViewItem As Integer In lstSetting.SelectedIndices
                    intObjectIndex = intListViewItem
                    If GetObject.IsEntry = True Then
                        SetEnabledDeleteButton(True)
                        Exit For
                    End If
                Next
        End Select
    End Sub

    Private Function IsFull() As Boolean
        ' With 9 rows this returns False; at 10 or more it returns True.
        If lstSetting.Items.Count < 10 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Each setter switches a button and its context-menu item together, so both ways of reaching
    ''' an action agree.
    ''' </summary>
    Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)
        btnAdd_AcsD.Enabled = blnEnable
        ctmAppend_AcsD.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        btnEdit_AcsD.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        btnDelete_Acs.Enabled = blnEnable
        ctmRemove.Enabled = blnEnable
    End Sub

    Private Function GetItemData(ByVal objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting, _
                                 ByVal intItemNo As Integer) As String

        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objMailReceiveSmtpAuthSetting.Index
            Case SUBITEM_NAME
                Return objMailReceiveSmtpAuthSetting.User
            Case SUBITEM_PASSWORD
                ' Only whether a password is set is shown, as one of two parameter-info messages;
                ' the password text never appears in the list.
                If objMailReceiveSmtpAuthSetting.IsPasswordEnable = True Then
                    Return myParameterInfo.MsgFuncSetting
                Else
                    Return myParameterInfo.MsgFuncNoSetting
                End If
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Every entry is shown, so row positions match list positions.
    ''' </summary>
    Private Function IsView(ByVal objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting) As Boolean
        'フィルタを全表示にしたため常にTrueを返す
        Return True


    End Function

    Private Sub UpDateListView()
        For Each objListViewItem As ListViewItem In lstSetting.Items
            DispListViewItem(objListViewItem)
        Next
    End Sub

    ''' <summary>
    ''' Rewrites the texts of an existing row in place. The row must already have one subitem per
    ''' column, as DispListView creates them, and its Tag decides which entry is read.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim intSetCount As Integer
        intObjectIndex = GetObjectIndex(objListViewItem)
        Dim objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting
        objMailReceiveSmtpAuthSetting = GetObject()

        With objListViewItem

            Dim intSubItemIndex As Integer = 0

            ' SUBITEM_NUMBER (0) serves here as the position of the first column, which matches
            ' the first column added in CreateListColumns.
            .SubItems(intSubItemIndex).Text = GetItemData(objMailReceiveSmtpAuthSetting, myListColumnCollection(SUBITEM_NUMBER).ItemNo)
            For intSetCount = 1 To myListColumnCollection.Count - 1
                intSubItemIndex += 1
                .SubItems(intSubItemIndex).Text = GetItemData(objMailReceiveSmtpAuthSetting, myListColumnCollection(intSetCount).ItemNo)
            Next
        End With
    End Sub

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Reads or replaces the entry at intObjectIndex; the setter swaps the whole element in the
    ''' list.
    ''' </summary>
    Private Property GetObject() As CMailReceiveSmtpAuthSetting
        Get
            Return myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Item(intObjectIndex)

        End Get

        Set(ByVal value As CMailReceiveSmtpAuthSetting)
            myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Item(intObjectIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Only the MailReceiveSmtpAuthentication property of the passed object is replaced. While the
    ''' control is enabled it receives the edited data; otherwise it receives the copy taken in
    ''' SetData.
    ''' </summary>
    Public Sub GetData(ByRef _MailReceiveSmtp As CMailReceiveSmtp)
        If Me.Enabled = True Then
            _MailReceiveSmtp.MailReceiveSmtpAuthentication = myMailReceiveSmtp.MailReceiveSmtpAuthentication
        Else
            _MailReceiveSmtp.MailReceiveSmtpAuthentication = myOriginalMailReceiveSmtp.MailReceiveSmtpAuthentication
        End If
    End Sub

    ''' <summary>
    ''' An enabled control gives an empty text. A disabled one gives an empty text when values are
    ''' displayed on a spread, and otherwise the parameter info's no-setting message.
    ''' </summary>
    Public Function GetText() As String
        If Me.Enabled = True Then
            Return ""
        Else
            If CConst.GetDoDispValueOnSpread(myDispSpread) = True Then
                'スプレッドで表示する場合
                Return ""
            Else
                Return myParameterInfo.GetNoSettingMessage
            End If
        End If
    End Function

    ''' <summary>
    ''' Produces the entry count followed by one comma-separated group per entry: IsEntry, User,
    ''' IsPasswordEnable and, only when that flag is True, Password. A missing list gives "0,". For
    ''' one entry with IsEntry True, User "a" and no password, the result is "1,True,a,False,",
    ''' ending in a comma.
    ''' </summary>
    Public Function CreateValueList(ByVal _MailReceiveSmtpAuthentication As CMailReceiveSmtpAuthentication) As String

        Dim strTemp1 As String = ""
        Dim strTemp2 As String = ""

        If _MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
            strTemp1 = "0"

        Else
            strTemp1 = _MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count.ToString()
            For Each MailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting In _MailReceiveSmtpAuthentication.SmtpAuthSettingList
                strTemp2 += MailReceiveSmtpAuthSetting.IsEntry.ToString() + ","
                strTemp2 += MailReceiveSmtpAuthSetting.User + ","
                strTemp2 += MailReceiveSmtpAuthSetting.IsPasswordEnable.ToString + ","
                If MailReceiveSmtpAuthSetting.IsPasswordEnable = True Then
                    strTemp2 += MailReceiveSmtpAuthSetting.Password + ","
                End If
            Next
        End If
        ' The comma after the count is always added, even when there are no entry groups.
        Return strTemp1 + "," + strTemp2
    End Function

    Public Function GetValue() As String
        If Me.Enabled = True Then
            Return CreateValueList(myMailReceiveSmtp.MailReceiveSmtpAuthentication)
        Else
            Return CreateValueList(myOriginalMailReceiveSmtp.MailReceiveSmtpAuthentication)
        End If
    End Function

    ''' <summary>
    ''' Must run before SetData, because DispListView needs the column collection and GetItemData
    ''' needs myParameterInfo. The add button, its menu item and the counter label are hidden here,
    ''' although SetButtonsEnabled still sets their enabled state.
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        CreateListColumns()
        InitListView()

        myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle) 'Add 10.71Line

        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")
        btnAdd_AcsD.Visible = False
        ctmAppend_AcsD.Visible = False
        lblCount.Visible = False
        ' The menu texts are looked up under the fixed key prefix from GetNameSpace followed by
        ' the control name.
        ctmAppend_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmAppend_AcsD", "", "")
        ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ctmRemove.Text = CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")
    End Sub

    Private Function GetNameSpace() As String
        Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpAuthSetting."

    End Function

    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)

        ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
        ' Clear removes both the items and the columns, so the columns are rebuilt from
        ' myListColumnCollection without duplicates.
        Me.lstSetting.Clear()

        Dim objListViewColumns As ListView.ColumnHeaderCollection
        objListViewColumns = Me.lstSetting.Columns


        For Each objColumn As CListView.CListColumn In myListColumnCollection
            objColumn.AddColumn(objListViewColumns)
        Next
    End Sub

    Private Sub CreateListColumns()
        myListColumnCollection = New CListView.CListColumnCollection
        ' Widths are 30, 120 and 90 for number, user name and password state, and each column's
        ' item number ties it to a field in GetItemData.
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_UserName", "", ""), 120, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_PASSWORD, CResource.GetResource("ColumnName_PasswordAgreement", "", ""), 90, HorizontalAlignment.Left, True))

    End Sub

    ''' <summary>
    ''' After a Yes, each selected entry is replaced by a new CMailReceiveSmtpAuthSetting at the
    ''' same position rather than removed, so the entry count does not change. The entries are then
    ''' renumbered and the rows rebuilt, and the selection made by DispListView is cleared before
    ''' the buttons are updated.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            For Each intListViewItem As Integer In lstSetting.SelectedIndices
                ' Selected row indexes are used as list positions, which holds because the rows
                ' follow list order.
                intObjectIndex = intListViewItem
                GetObject = New CMailReceiveSmtpAuthSetting

            Next
            SetNumber()
            DispListView()
            lstSetting.SelectedItems.Clear()
            SetButtonsEnabled()
            RaiseEvent DataChanged(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Sets each entry's Index to its 1-based position as text, so the third entry gets "3" and the
    ''' numbers stay consecutive after any change.
    ''' </summary>
    Private Sub SetNumber()
        Dim i As Integer = 1
        For Each objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting In myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList
            objMailReceiveSmtpAuthSetting.Index = i.ToString
            i = i + 1
        Next
    End Sub

    ''' <summary>
    ''' The dialog edits a copy, so cancelling leaves the entry untouched. On OK, a copy of the
    ''' result replaces the entry, SetNumber resets its Index to its position and only that row is
    ''' redrawn.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        Dim objFrm As FSmtpAuthSetting = New FSmtpAuthSetting(myParameterInfo)
        ' Only the first selected row is edited, and its Tag gives its list position.
        Dim intListIndex As Integer = lstSetting.SelectedIndices(0)
        intObjectIndex = GetObjectIndex(lstSetting.Items(intListIndex))
        objFrm.EditMailReceiveSmtpAuthSetting = GetObject.Copy
        If objFrm.ShowDialog() = DialogResult.OK Then
            GetObject = objFrm.EditMailReceiveSmtpAuthSetting.Copy
            SetNumber()
            DispListViewItem(lstSetting.Items(intListIndex))
            lstSetting.Focus()
            SetButtonsEnabled()
            RaiseEvent DataChanged(Me, e)
        End If
        objFrm.Dispose()
        objFrm = Nothing

    End Sub

    ''' <summary>
    ''' The new entry is prefilled with the next number, for example "4" when 3 rows exist. On OK, a
    ''' copy is appended, the list is rebuilt and the new last row is selected.
    ''' </summary>
    Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
        Dim objFrm As FSmtpAuthSetting = New FSmtpAuthSetting(myParameterInfo)
        objFrm.EditMailReceiveSmtpAuthSetting = New CMailReceiveSmtpAuthSetting
        objFrm.EditMailReceiveSmtpAuthSetting.Index = (lstSetting.Items.Count + 1).ToString 'カウンタ表示対応 ADD 2013/05/09
        If objFrm.ShowDialog() = DialogResult.OK Then
            myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Add(objFrm.EditMailReceiveSmtpAuthSetting.Copy)
            SetNumber()
            DispListView()
            lstSetting.SelectedItems.Clear()
            lstSetting.Items(lstSetting.Items.Count - 1).Selected = True
            SetButtonsEnabled()
            RaiseEvent DataChanged(Me, e)
        End If
        objFrm.Dispose()
    End Sub

    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' The context menu and double-click reuse the button handlers through PerformClick.
    ''' </summary>
    Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmAppend_AcsD.Click
        btnAdd_AcsD.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        btnEdit_AcsD.PerformClick()
    End Sub
End Class
End Namespace
