Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListFaxIdName

#Region "Define Item"

    ''' <summary>
    ''' Set No.
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SUBITEM_NUMBER As Integer = 0
    ''' <summary>
    ''' Fax Id  Name
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SUBITEM_FAXIDNAME As Integer = 1
    ''' <summary>
    ''' Fax line
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SUBITEM_FAXIDLINE As Integer = 2

#End Region

#Region "Define Parameter Setting"
    Private myParameterInfo As CParameterInfo
    Private myDispSpread As CConst.DoDispValueOnSpread
#End Region

#Region "Define Value"
    Private myFaxSender As Device.AdminSetting.Permanent.Parameter.CFaxSender
    Private myOriginalFaxSender As Device.AdminSetting.Permanent.Parameter.CFaxSender
    Private myListColumnCollection As CListView.CListColumnCollection
    Private myDefaultNumber As String
    Private myMessageBox As CMessageBox
    Private myDeviceInfo As CDevice
#End Region
    ''' <summary>
    ''' ObjectIndex
    ''' </summary>
    ''' <remarks></remarks>
    Private intObjectIndex As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Event"

    ''' <summary>
    ''' Notifies that the data has changed
    ''' </summary>
    ''' <param name="sender">Sender</param>
    ''' <param name="e">Event data</param>
    ''' <remarks></remarks>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "HelpText"

    ''' <summary>
    ''' Help text
    ''' <para>[ Value ]	lblDetail.Text</para>
    ''' </summary>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Set TextBox 
    ''' </summary>
    ''' <param name="_FaxSender">Fax ID</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _FaxSender As Device.AdminSetting.Permanent.Parameter.CFaxSender, ByVal _DeviceInfo As CDevice)
        ' This keeps a reference, not a copy, so edits made in this panel change the caller's
        ' object. The copy on the next line is what GetOriginalValue and a disabled panel report.
        Me.myFaxSender = _FaxSender
        Me.myOriginalFaxSender = _FaxSender.Copy
        myDeviceInfo = _DeviceInfo.Copy
        ' The first display reads line settings from the passed device, while later redraws read
        ' from the copy held in myDeviceInfo.
        DispListView(_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
    End Sub

    ''' <summary>
    ''' Rebuilds every row from myFaxSender. InitControl must run first, because the columns come
    ''' from myListColumnCollection.
    ''' </summary>
    Public Sub DispListView(ByVal oPermanentFax As Device.AdminSetting.Permanent.CPermanentFax)
        Dim i As Integer
        Dim intKey As Integer = 0
        Dim itemX As ListViewItem
        Me.Cursor = Cursors.WaitCursor
        Me.lstSetting.BeginUpdate()
        lstSetting.Items.Clear()

        ' Create ListViewItemSorter
        Me.lstSetting.ListViewItemSorter = Nothing

        ' If FaxSenderInfoList is nothing then not process
        If Not myFaxSender.FaxSenderInfoList Is Nothing Then

            For Each myFaxSenderInfo As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In myFaxSender.FaxSenderInfoList
                ' Because it doesn't process initial settings screen
                If Me.IsView(myFaxSenderInfo) Then
                    ' The first column goes into the item itself and later columns become
                    ' subitems, so the order matches the column collection.
                    itemX = Me.lstSetting.Items.Add(Me.GetItemData(myFaxSenderInfo, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo, oPermanentFax))
                    With myListColumnCollection
                        For i = 1 To .Count - 1
                            itemX.SubItems.Add(Me.GetItemData(myFaxSenderInfo, myListColumnCollection.Item(i).ItemNo, oPermanentFax))
                        Next
                    End With
                    ' The tag is the entry's position in FaxSenderInfoList. IsView always returns
                    ' True, so the tag also equals the row index, and edit and delete depend on
                    ' that.
                    itemX.Tag = intKey
                    intKey += 1
                End If
            Next myFaxSenderInfo
        End If
        Me.lstSetting.EndUpdate()

        ' Select first row of list
        If lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedItems.Count = 0 Then
            ' This runs after EndUpdate so the selection applies to the rebuilt rows. Rows are
            ' never left unselected while any exist.
            lstSetting.Items.Item(0).Selected = True
        End If

        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub SetButtonsEnabled()
        Select Case lstSetting.SelectedItems.Count
            Case 0
                ' Checked 0 record or all recode already deleted
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)
                Me.SetEnabledDefaultButton(False)
            Case 1
                ' Checked 1 record
                Me.SetEnabledEditButton(True)
                ' Delete is enabled only if at least one selected row has an entry. Edit accepts
                ' exactly one row.
                Me.SetEnabledDeleteButton(Me.IsExist_Entry)
            Case Else
                ' Checked multiple record
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(Me.IsExist_Entry)
                Me.SetEnabledDefaultButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Side effect: this leaves intObjectIndex pointing at the last row it checked, so GetObject
    ''' must be re-aimed before any later use.
    ''' </summary>
    Private Function IsExist_Entry() As Boolean
        For i As Integer = 0 To lstSetting.SelectedItems.Count - 1
            ' Check Entity Length data
            intObjectIndex = GetObjectIndex(lstSetting.SelectedItems.Item(i))
            If GetObject.IsEntry Then Return True
        Next
        Return False
    End Function

    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        btnEdit_AcsD.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        btnDelete_Acs.Enabled = blnEnable
        ctmRemove.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledDefaultButton(ByVal blnEnable As Boolean)
        ctmDefault_Acs.Enabled = blnEnable
    End Sub

    Private Function GetItemData(ByVal objFaxSenderInfo As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo, _
            ByVal intItemNo As Integer, ByVal oPermanentFax As Device.AdminSetting.Permanent.CPermanentFax) As String
        Dim strText As String = ""

        Select Case intItemNo
            Case 0  'Fix value in list 
                ' Shows the index with at least two digits, for example "3" becomes "03" and "12"
                ' stays "12".
                Return objFaxSenderInfo.Index.PadLeft(2, "0"c)
            Case 1
                Return objFaxSenderInfo.Name
            Case 2
                ' Lists the lines this entry is the default for, joined with "/". Example: with
                ' apportioning on, the third line supported and not ReceiveOnly, and an entry that
                ' equals both DefaultVal and Default3, the text is "1/3". An entry that is no
                ' line's default gets "".
                If objFaxSenderInfo.Index.Equals(myFaxSender.DefaultVal) Then
                    strText = "1"
                End If
                If oPermanentFax.EnableSenderInfoApportion Then
                    If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd _
                    And Not oPermanentFax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") _
                    AndAlso objFaxSenderInfo.Index.Equals(myFaxSender.Default2) Then
                        If strText.Length > 0 Then strText &= "/"
                        strText &= "2"
                    End If

                    If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd _
                    And Not oPermanentFax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") _
                    AndAlso objFaxSenderInfo.Index.Equals(myFaxSender.Default3) Then
                        If strText.Length > 0 Then strText &= "/"
                        strText &= "3"
                    End If

                    If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th _
                    And Not oPermanentFax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") _
                    AndAlso objFaxSenderInfo.Index.Equals(myFaxSender.Default4) Then
                        If strText.Length > 0 Then strText &= "/"
                        strText &= "4"
                    End If
                End If

                Return strText
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Set visible record on list view 
    ''' </summary>
    ''' <param name="objFaxSenderInfo">Fax information</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function IsView(ByVal objFaxSenderInfo As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Update list view when change data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpDateListView()
        For Each lvi As ListViewItem In lstSetting.Items
            DispListViewItem(lvi)
        Next
    End Sub

    ''' <summary>
    '''  Display information Item listview
    ''' </summary>
    ''' <param name="objListViewItem">List view item</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Points the shared intObjectIndex at this row's entry before GetObject reads it.
        intObjectIndex = GetObjectIndex(objListViewItem)
        Dim objFaxSenderInfo As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo = GetObject
        Dim i As Integer
        Dim intSubItemCount As Integer = 0

        'set first value
        objListViewItem.SubItems.Item(intSubItemCount).Text = GetItemData(objFaxSenderInfo, Me.myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
        ' set next value
        For i = 1 To Me.myListColumnCollection.Count - 1
            intSubItemCount += 1
            objListViewItem.SubItems.Item(intSubItemCount).Text = GetItemData(objFaxSenderInfo, Me.myListColumnCollection.Item(i).ItemNo, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
        Next
    End Sub

    ''' <summary>
    '''  Get index value object from seleted item
    ''' </summary>
    ''' <param name="intSelectedIndex">Seleced index</param>
    ''' <returns>Fax infomation</returns>
    ''' <remarks></remarks>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        ' Returns Nothing when no row is selected. Callers that go on to use the result need a
        ' selection.
        If intObjectIndex < 0 Then Return Nothing
        Return GetObject
    End Function

    ''' <summary>
    '''  Change from the selected item index to the object index in Listview
    ''' </summary>
    ''' <param name="intSelectedIndex">Seleced index</param>
    ''' <returns>Selected object index in ListView</returns>
    ''' <remarks></remarks>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstSetting.SelectedItems.Count = 0 Then
            Return -1
        Else
            Return GetObjectIndex(lstSetting.SelectedItems(intSelectedIndex))
        End If
    End Function

    ''' <summary>
    '''  Get index value from seleted item
    ''' </summary>
    ''' <param name="intListViewItem">Select item</param>
    ''' <returns>Index value</returns>
    ''' <remarks></remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Relies on the Tag set in DispListView. A row with no Tag converts to 0, the first entry.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    '''  Get object from index on Listview
    ''' </summary>
    ''' <returns>Fax infomation</returns>
    ''' <remarks></remarks>
    Private Property GetObject() As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
        Get
            ' Every read and write goes through intObjectIndex, which many methods overwrite. Set
            ' it immediately before each use.
            Return Me.myFaxSender.FaxSenderInfoList.Item(intObjectIndex)
        End Get
        Set(ByVal value As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
            Me.myFaxSender.FaxSenderInfoList.Item(intObjectIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Get data from listview
    ''' </summary>
    ''' <param name="_FaxSender">Data value</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _FaxSender As Device.AdminSetting.Permanent.Parameter.CFaxSender)
        If Me.Enabled Then
            ' A disabled panel always reports the original values, so edits made before disabling
            ' are dropped.
            _FaxSender = Me.myFaxSender
        Else
            _FaxSender = Me.myOriginalFaxSender
        End If
    End Sub

    ''' <summary>
    ''' Get text to show 
    ''' </summary>
    ''' <returns>string value</returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        Return "-"
    End Function

    ''' <summary>
    ''' Get value to show
    ''' </summary>
    ''' <returns>string value</returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        If Me.Enabled Then
            Return CreateValueList(myFaxSender)
        Else
            Return CreateValueList(myOriginalFaxSender)
        End If
    End Function

    ''' <summary>
    ''' Get original value
    ''' </summary>
    ''' <returns>string value</returns>
    ''' <remarks></remarks>
    Public Function GetOriginalValue() As String
        ' The host can compare this string with GetValue to find out whether anything changed.
        Return CreateValueList(myOriginalFaxSender)
    End Function

    ''' <summary>
    ''' Create information fax sender list
    ''' </summary>
    ''' <param name="_FaxSender">Information fax sender list</param>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _FaxSender As Device.AdminSetting.Permanent.Parameter.CFaxSender) As String
        Dim strText As String = ""
        Dim strData As String = ""
        'get count
        If _FaxSender.FaxSenderInfoList Is Nothing Then
            ' A missing list is written as count "0", and the result is "0,".
            strText = "0"
        Else
            strText = _FaxSender.FaxSenderInfoList.Count.ToString
            'get value in list
            For Each FaxSenderObject As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In _FaxSender.FaxSenderInfoList
                ' Format: count, then Index,IsEntry,Name for each entry, each followed by a comma.
                ' Example for two entries: "2,1,True,A,2,False,,".
                strData = strData & FaxSenderObject.Index.ToString & ","
                strData = strData & FaxSenderObject.IsEntry.ToString & ","
                strData = strData & FaxSenderObject.Name & ","
            Next
        End If
        Return strText & "," & strData
    End Function

    ''' <summary>
    '''  Init Control
    ''' </summary>
    ''' <param name="objToolTip">Tool tip</param>
    ''' <param name="objParameterInfo">Parameter Info</param>
    ''' <param name="enmDispSpread">Disp Spread</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByRef objToolTip As ToolTip, _
                ByVal objParameterInfo As CParameterInfo, _
                Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        '-----------------------------------------------------------
        ' Set ParameterInfo object
        '-----------------------------------------------------------
        Me.myParameterInfo = objParameterInfo

        ' The order below matters, because InitListView builds columns from the collection that
        ' CreateListColumns fills.
        Me.myDispSpread = enmDispSpread

        '-----------------------------------------------------------
        ' Create List of Columns
        '-----------------------------------------------------------
        Me.CreateListColumns()

        '-----------------------------------------------------------
        ' Initialize ListView
        '-----------------------------------------------------------
        Me.InitListView()

        '-----------------------------------------------------------
        ' Initialize MessageBox
        '-----------------------------------------------------------
        Me.myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

        ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ctmRemove.Text = CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")

    End Sub

    ''' <summary>
    ''' Get namespace of resource
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNameSpace() As String
        ' Prefix for resource keys. The menu texts are looked up under the fax setting panel's
        ' names, not under this control's names.
        Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.MfpFaxSetting.pnlDetail.grpSetting.ctlFaxIdName."
    End Function

    Private Sub InitListView()
        CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, True)
        Me.ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
        ' Clear removes both the items and the columns, so the columns are rebuilt from the
        ' collection right after.
        Me.lstSetting.Clear()
        Dim objColumns As ListView.ColumnHeaderCollection = Me.lstSetting.Columns
        For Each objColumn As CListView.CListColumn In Me.myListColumnCollection
            objColumn.AddColumn(objColumns)
        Next
    End Sub

    Private Sub CreateListColumns()
        'get resources
        myListColumnCollection = New CListView.CListColumnCollection
        ' The first argument is the item number that GetItemData switches on: 0 for the number, 1
        ' for the name, 2 for the lines.
        Me.myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_FAXIDNAME, CResource.GetResource("ColumnName_AdminFaxIdName", "", ""), 180, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_FAXIDLINE, CResource.GetResource("ColumnName_AdminFaxIdLine", "", ""), 180, HorizontalAlignment.Left, True))
    End Sub

    ''' <summary>
    '''  Process delete information when click delete button
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Message from Resource Definition File
        If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem_FaxSender") <> DialogResult.Yes Then Exit Sub

        ' Remembered before the rebuild so the same row position can be reselected afterwards.
        ' This needs at least one selected row, which the button's enabled state ensures.
        Dim intInitIndex As Integer = Me.lstSetting.SelectedIndices(0)
        '------------------------------------------------
        ' Update
        '------------------------------------------------
        'clear all information select
        For i As Integer = Me.lstSetting.SelectedItems.Count - 1 To 0 Step -1
            Dim object_ As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo = SelectedObject(i)
            ' Change default
            If object_.IsDefault(myDefaultNumber) Then
                object_.SetDefault()
                Me.ChangeDefault()
            Else
                object_.SetDefault()
            End If
        Next
        ' Set default
        Me.SetDefault()
        ' Update List view
        Me.DispListView(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
        ' Throw data change to MDI
        RaiseEvent DataChanged(Me, e)
        ' Set buttons enabled and Select next row
        Me.lstSetting.SelectedItems.Clear()
        Me.lstSetting.Items(intInitIndex).Selected = True
        Me.lstSetting.Items(intInitIndex).Focused = True
        Me.lstSetting.Focus()
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''  Set default
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeDefault()
        Dim index As Integer = 0
        ' The counter doubles as a row index, which holds only while every entry has a row in list
        ' order.
        For Each object_ As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In Me.myFaxSender.FaxSenderInfoList
            If object_.IsEntry Then
                Me.myFaxSender.DefaultVal = object_.Index
                myDefaultNumber = object_.Index
                Me.DispListViewItem(Me.lstSetting.Items(index))
                Return
            End If
            index += 1
        Next
        ' With no entry left, "0" stands for no default.
        myFaxSender.DefaultVal = "0"
        myDefaultNumber = "0"
    End Sub

    ''' <summary>
    '''  Process edit information when click edit button
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        '------------------------------------------------
        ' Create Edit Screen
        '------------------------------------------------
        Dim Win As GUI.MdiChild.AdminSetting.Fax.FFaxIdNameSetting = New GUI.MdiChild.AdminSetting.Fax.FFaxIdNameSetting(Me.myParameterInfo)

        Dim currentIndex As Integer = lstSetting.SelectedIndices(0)
        ' The row position is used directly as the list index. This matches the tag only while
        ' every entry is shown in order.
        GetObjectIndex(lstSetting.Items(currentIndex))

        '------------------------------------------------
        ' Set Value to Edit Screen
        '------------------------------------------------
        Try
            intObjectIndex = currentIndex
            ' The dialog edits a copy, so Cancel leaves the stored entry untouched.
            Win.EditFaxSenderInfo = Me.GetObject.Copy

            '------------------------------------------------
            ' Show Edit Screen as Modal-Dialog Box
            '------------------------------------------------
            If Win.ShowDialog() <> DialogResult.OK Then Exit Sub

            '------------------------------------------------
            ' Get Value from Edit Screen
            '------------------------------------------------
            Me.GetObject = Win.EditFaxSenderInfo

            '------------------------------------------------
            ' Update setting and List View
            '------------------------------------------------
            Me.SetDefault()
            ' The list is rebuilt after SetDefault so the lines column reflects any moved default.
            Me.DispListView(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
            Me.lstSetting.Focus()

            ' Throw data change to MDI
            RaiseEvent DataChanged(Me, e)

            ' Set buttons enabled
            Me.SetButtonsEnabled()
        Finally
            ' Runs on Cancel as well, because the early Exit Sub still passes through Finally.
            Win.Dispose()
            Win = Nothing
        End Try

    End Sub

    ''' <summary>
    '''  Process edit from context menu
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        ' The menu item reuses the button handler, so both share one enabled state and one code
        ' path.
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    '''  Process delete from context menu
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    '''  Process edit control when press double button mouse
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        btnEdit_AcsD.PerformClick()
        ' Refreshes the buttons in case the double click changed the selection.
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''  Set control when press key
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">KeyEventArgs</param>
    ''' <remarks></remarks>
    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''  Set control when release mouse
    ''' </summary>
    ''' <param name="sender">Object</param>
    ''' <param name="e">MouseEventArgs</param>
    ''' <remarks></remarks>
    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''  Set Default value
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDefault()
        ' Keeps DefaultVal pointing at an entry with data. DefaultVal is a 1-based position
        ' string, so "3" means FaxSenderInfoList.Item(2), and "0" means none.
        Dim blnHasEntry As Boolean = False
        Dim strIndexOfHasEntry As String = "0"
        ' Has Entity
        For Each object_ As Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In Me.myFaxSender.FaxSenderInfoList
            If object_.IsEntry Then
                blnHasEntry = True
                strIndexOfHasEntry = object_.Index
                Exit For
            End If
        Next
        ' Example: if entries 1 and 2 are empty, entry 3 has data and DefaultVal is "1", then
        ' DefaultVal becomes "3". If no entry has data, it becomes "0".
        If blnHasEntry Then
            ' No default yet, so the first entry with data becomes the default.
            If myFaxSender.DefaultVal = "0" Then
                ' Set first item to Default
                myFaxSender.DefaultVal = strIndexOfHasEntry
            ElseIf Not myFaxSender.FaxSenderInfoList.Item(Convert.ToInt32(myFaxSender.DefaultVal) - 1).IsEntry Then
                '  First Item not has Entity
                myFaxSender.DefaultVal = strIndexOfHasEntry
            End If
        Else
            ' First not Has Entity
            myFaxSender.DefaultVal = strIndexOfHasEntry
        End If
    End Sub
#End Region

End Class
End Namespace
