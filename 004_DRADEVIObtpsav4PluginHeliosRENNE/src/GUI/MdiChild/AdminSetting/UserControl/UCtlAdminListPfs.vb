' Shows the PFS entries of the IPsec correspondence-part address list held in a TCP/IP settings
' object in a ListView. The user can edit one entry through a dialog or reset it to a fresh empty
' entry. InitControl must run before SetData, because it builds the column collection and message
' box that DispListView and the clear handler use. SetData keeps the caller's object as the live
' data and keeps a copy as the original; GetData and GetValue return one or the other depending on
' whether the control is enabled. Edit and clear stay disabled while an active IPsec policy refers
' to the selected entry through its 1-based address number. DataChanged is raised after each
' change.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.Ipsec
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl

Namespace GUI.MdiChild.AdminSetting.UserControl
    Public Class UCtlAdminListPfs
#Region "Define variable"
        ''' <summary>
        ''' These item numbers act both as column identifiers in the column collection and as the
        ''' cases in GetItemData; SUBITEM_NUMBER is also the collection position of the first
        ''' column.
        ''' </summary>
        Private Const SUBITEM_NUMBER As Integer = 0
        Private Const SUBITEM_NAME As Integer = 1
        Private Const SUBITEM_ADDRESS As Integer = 2

        ' Input parameter information
        Private myParameterInfo As CParameterInfo
        ' Number of data
        Private myDataCount As Integer
        ' Flag for display all API return value
        Private myDispSpread As CConst.DoDispValueOnSpread

        '   Copy of current data
        Private myTcpipGeneral As CTcpipGeneral

        '   Original data
        Private myOriginalTcpipGeneral As CTcpipGeneral

        ' Management of ListView control's column
        Private myListColumnCollection As CListView.CListColumnCollection
        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Position in PfsInfoList that DispListViewItem sets before it reads through the GetObject
        ''' property, which uses this field as its index.
        ''' </summary>
        Private intObjectIndex As Integer
#End Region

#Region "Define event"

        ''' <summary>
        ''' Raised after an entry is cleared or after an edit is confirmed with OK, so the host can
        ''' react to the changed data.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Constructor"

        Public Sub New()
            MyBase.New()

            '   This call is required by the Windows Form Designer.
            InitializeComponent()

        End Sub

#End Region

#Region "Attribute"

        ''' <summary>
        ''' Reads and writes the text of the detail label directly.
        ''' </summary>
        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region "Method"
        '   Summary: Set data to display on control
        '
        '   Parameters:
        '       _TcpipGeneral:Data to display
        '            
        '   Return value: None
        Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
            '   Set value to data
            myTcpipGeneral = _TcpipGeneral
            ' myTcpipGeneral keeps the caller's reference, so edits change the caller's object.
            ' The copy is kept for GetData and GetValue to fall back on while the control is
            ' disabled.
            myOriginalTcpipGeneral = _TcpipGeneral.Copy()

            '   Display data:Setting value at detail area
            DispListView()
        End Sub

        ''' <summary>
        ''' Rebuilds every row from PfsInfoList and then refreshes the selection, the button states
        ''' and the data count; the column collection from InitControl must already exist.
        ''' </summary>
        Public Sub DispListView()
            Dim subIndex As Integer
            Dim lvwItem As ListViewItem
            Dim ViewIndex As Integer

            ViewIndex = 0

            Me.Cursor = Cursors.WaitCursor
            lstSetting.BeginUpdate()

            '   Initialize ListView data
            lstSetting.Items.Clear()

            '   Disable sort function
            lstSetting.ListViewItemSorter = Nothing

            ' If the list is null, no rows are added, but the buttons and the count are still
            ' updated below.
            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList IsNot Nothing Then
                For Each objPfsInfo As CPfsInfo In myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
                    ' Apply apropriate view
                    If IsView(objPfsInfo) Then
                        ' Add and set data to listview item
                        lvwItem = lstSetting.Items.Add(GetItemData(objPfsInfo, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo))
                        For subIndex = (SUBITEM_NUMBER + 1) To myListColumnCollection.Count - 1
                            ' Set data to sub item
                            lvwItem.SubItems.Add(GetItemData(objPfsInfo, myListColumnCollection.Item(subIndex).ItemNo))
                        Next
                        ' Set data array index to tag of listview
                        lvwItem.Tag = ViewIndex
                        ViewIndex = ViewIndex + 1
                    End If
                Next
            End If

            lstSetting.EndUpdate()

            '   Set focus to first item on ListView
            If lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedItems.Count = 0 Then
                lstSetting.Items(0).Selected = True
            End If

            '   Set enable buttons
            SetButtonsEnabled()

            '   Get Data count
            GetDataCount()

            Me.Cursor = Cursors.Default
        End Sub
        ''' <summary>
        ''' A null list counts as zero entries.
        ''' </summary>
        Private Sub GetDataCount()
            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
                myDataCount = 0
            Else
                myDataCount = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count
            End If
        End Sub
        '   Set enable buttons
        Public Sub SetButtonsEnabled()
            ' With exactly one selected row, both edit and clear may be enabled. With several
            ' selected rows, only clear may be enabled. Each setter can still turn its button off.
            Select Case lstSetting.SelectedItems.Count
                Case 0
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)

                Case 1
                    SetEnabledEditButton(True)
                    SetEnabledDeleteButton(True)

                Case Else
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(True)
            End Select
        End Sub

        ''' <summary>
        ''' Returns True once the list holds 10 or more rows.
        ''' </summary>
        Private Function IsFull() As Boolean
            If lstSetting.Items.Count < 10 Then
                Return False
            End If
            Return True
        End Function

        ' Set enable/disable for edit button and menu
        Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
            ' Even when blnEnable is True, edit is turned off if an active policy points at the
            ' selected row. For example, CorrespondencePartAddressNo "3" becomes 2 after the
            ' subtraction and blocks row index 2.
            If lstSetting.SelectedItems.Count > 0 Then
                btnEdit_AcsD.Enabled = blnEnable
                ctmEdit_AcsD.Enabled = blnEnable
                ' Policies are checked only when IPsec is enabled; otherwise edit follows
                ' blnEnable alone.
                If (myTcpipGeneral IsNot Nothing) AndAlso myTcpipGeneral.Ipsec.IsEnable Then
                    Dim objPolicy As CIpsecPolicyInfo
                    For Each objPolicy In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                        If objPolicy.IsEntry Then
                            If (Convert.ToInt32(objPolicy.CorrespondencePartAddressNo) - 1) = lstSetting.SelectedItems(0).Index Then
                                btnEdit_AcsD.Enabled = False
                                ctmEdit_AcsD.Enabled = False
                            End If
                        End If
                    Next
                End If
            Else
                btnEdit_AcsD.Enabled = False
                ctmEdit_AcsD.Enabled = False
            End If
        End Sub


        '   Set enable/disable for delete button and menu
        Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

            ' Indexes PfsInfoList by the row index, which relies on rows matching list order. Only
            ' entries with IsEntry set can be cleared. Unlike the edit check, the policy check
            ' here runs whether or not IPsec is enabled.
            If lstSetting.SelectedItems.Count > 0 Then
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(lstSetting.SelectedItems(0).Index).IsEntry Then
                    btnClear_AcsD.Enabled = blnEnable
                    ctmClear_AcsD.Enabled = blnEnable
                    Dim objPolicy As CIpsecPolicyInfo
                    For Each objPolicy In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                        If objPolicy.IsEntry Then
                            If (Convert.ToInt32(objPolicy.CorrespondencePartAddressNo) - 1) = lstSetting.SelectedItems(0).Index Then
                                btnClear_AcsD.Enabled = False
                                ctmClear_AcsD.Enabled = False
                            End If
                        End If
                    Next
                Else
                    btnClear_AcsD.Enabled = False
                    ctmClear_AcsD.Enabled = False
                    Return
                End If
            Else
                '   Disable buttons
                btnClear_AcsD.Enabled = False
                ctmClear_AcsD.Enabled = False
            End If

        End Sub
        '   Summary: Get sub-item values
        '
        '   Parameters:
        '       objPfsInfo:Data to display
        '       intItemNo:Sub-item number
        '
        '   Return value: Text of the sub-item
        Private Function GetItemData(ByVal objPfsInfo As CPfsInfo, ByVal intItemNo As Integer) As String
            Select Case intItemNo
                Case SUBITEM_NUMBER
                    Return objPfsInfo.Index

                Case SUBITEM_NAME
                    Return objPfsInfo.Name

                Case SUBITEM_ADDRESS
                    Select Case objPfsInfo.IpsecAddrType
                        Case "Unicast"
                            Return objPfsInfo.IpAddress
                        Case "Range"
                            If objPfsInfo.IpAddress.Length > 0 OrElse objPfsInfo.IpAddressRange.Length > 0 Then
                                Return objPfsInfo.IpAddress + "-" + objPfsInfo.IpAddressRange
                            Else
                                Return ""
                            End If
                        Case "Subnet"
                            If objPfsInfo.IpAddress.Length > 0 OrElse objPfsInfo.IpAddressRange.Length > 0 Then
                                Return objPfsInfo.IpAddress + "/" + objPfsInfo.IpAddressRange
                            Else
                                Return ""
                            End If
                        Case Else
                            Return ""
                    End Select
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Filter hook for the rows DispListView adds; it accepts every entry.
        ''' </summary>
        Private Function IsView(ByVal objPfsInfo As CPfsInfo) As Boolean
            '   Returns TRUE if not restricted
            Return True
        End Function

        '   Summary: Display all lines in list view.
        Private Sub UpDateListView()
            ' Refreshes the text of the existing rows in place, without adding or removing any.
            Dim objLvwItem As ListViewItem
            For Each objLvwItem In lstSetting.Items
                DispListViewItem(objLvwItem)
            Next
        End Sub
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

            '   Get object index from ListViewItem
            intObjectIndex = GetObjectIndex(objListViewItem)
            Dim objPfsInfo As CPfsInfo = Me.GetObject
            Dim intViewIndex As Integer = Convert.ToInt32(objListViewItem.Tag)
            Dim i As Integer
            Dim j As Integer = 0
            ' j follows the subitem position while i walks the column collection, so cell 0 gets
            ' the first column and each next cell gets the next column.
            objListViewItem.SubItems(j).Text = GetItemData(objPfsInfo, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo)
            For i = (SUBITEM_NUMBER + 1) To (myListColumnCollection.Count - 1)
                j = j + 1
                objListViewItem.SubItems(j).Text = GetItemData(objPfsInfo, myListColumnCollection.Item(i).ItemNo)
            Next
            SetButtonsEnabled()
        End Sub

        '   Summary: Get Object index from ListViewItem.
        '
        '   Parameters:
        '       intListViewItem:Item of listview
        '
        '   Return value:Object index           
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

        Private Property GetObject() As CPfsInfo
            Get
                ' Reads and writes PfsInfoList at intObjectIndex, so callers set that field before
                ' using this property.
                Return myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(intObjectIndex)
            End Get
            Set(ByVal Value As CPfsInfo)
                myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(intObjectIndex) = Value
            End Set
        End Property
        '   Summary: Get the data that is set in this control
        '
        '   Parameters:
        '       _TcpipGeneral:Returns data
        '
        '   Return value: None
        Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)

            ' While the control is enabled, the live list is passed back. While it is disabled,
            ' the list from the copy taken in SetData is passed back, and edits made here are left
            ' out.
            If Me.Enabled Then
                _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
            Else
                _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList = myOriginalTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
            End If
        End Sub


        '   Summary: Gets text to set to the spread when "do not display on spread" is set
        '
        '   Parameters: None
        '
        '   Return value: Text 
        Public Function GetText() As String
            ' Fixed code Start
            Dim index As Integer
            ' Returns the "setting" text as soon as any entry has IsEntry set; a null list or a
            ' list with no active entries gives the "no setting" text.
            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
            For index = 0 To myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count - 1
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(index).IsEntry Then
                    Return CResource.GetResource("Ipsec_Item_Setting", "", "")
                End If
            Next
            Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
            ' Fixed code End
        End Function

        '   Summary: Created acquisition values
        '
        '   Parameters:
        '       _TcpipGeneral:Data to be acquired values
        '
        '   Return value: Values
        Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
            Dim val1 As String = ""
            Dim val2 As String = ""
            If _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
                val1 = "0"
            Else
                val1 = _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count.ToString
                Dim objPfsInfo As CPfsInfo
                For Each objPfsInfo In _TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
                    If objPfsInfo.IsEntry Then
                        val2 = val2 + objPfsInfo.IsEntry.ToString + ","
                        val2 = val2 + objPfsInfo.Name + ","
                        val2 = val2 + objPfsInfo.IpsecAddrType + ","
                        val2 = val2 + objPfsInfo.IpAddress + ","
                        val2 = val2 + objPfsInfo.IpAddressRange + ","
                        ' When a pre-shared key is used, the key type is written and then either
                        ' the ASCII key or the hex key, chosen by that type. Otherwise two empty
                        ' fields keep the field count the same.
                        If objPfsInfo.IsPreSharedKeyEnable Then
                            val2 = val2 + objPfsInfo.PreSharedKeyString + ","
                            If objPfsInfo.PreSharedKeyString.Equals("Ascii") Then
                                val2 = val2 + objPfsInfo.PreSharedKey + ","
                            Else
                                val2 = val2 + objPfsInfo.PreSharedKeyHex + ","
                            End If
                        Else
                            val2 = val2 + "" + ","
                            val2 = val2 + "" + ","
                        End If
                        val2 = val2 + objPfsInfo.KeyId + ","
                    Else
                        val2 = val2 + objPfsInfo.IsEntry.ToString + ","
                    End If
                Next
            End If
            Return val1 + "," + val2
        End Function

        '   Summary: Gets the value corresponding to the value that can be set in 
        '            the plug-in parameter (values are formatted).
        '
        '   Return value: Values
        Public Function GetValue() As String
            ' Uses the same enabled/disabled choice as GetData, so the formatted value matches the
            ' data that would be handed back.
            If Me.Enabled Then
                Return CreateValueList(myTcpipGeneral)
            Else
                Return CreateValueList(myOriginalTcpipGeneral)
            End If
        End Function

        ''' <summary>
        ''' Must be called before SetData. It stores the parameter info and display setting, builds
        ''' the columns and ListView style, and creates the message box used when clearing.
        ''' </summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            '   Set object to private variables
            myParameterInfo = objParameterInfo

            '   Set setting about enum 
            myDispSpread = enmDispSpread

            'Fixed code Start
            '   Create column template
            CreateListColumns()

            '   Initialization listview
            InitListView()

            '   Create an instance of CMessageBox class
            myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

            '   Set visible for line 1
            ctmLine1.Visible = False

            '   Set Text to Menu
            ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() + "ctmEdit_AcsD", "", "")
            ' Menu texts are looked up by a resource key made of the fixed prefix from
            ' GetNameSpace plus the item name.
            ctmClear_AcsD.Text = CResource.GetResource(GetNameSpace() + "ctmClear_Acs", "", "")

            'Fixed code End

            '   Set visible for count text
            lblCount.Visible = False
        End Sub

        '   Summary: Get name space to display
        '
        '   Parameters: None
        '
        '   Return value: Namespace to display
        Private Function GetNameSpace() As String
            Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecPfs."
        End Function

        Private Sub InitListView()
            '   Set style
            CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, False)
            '   Reset columns
            ResetListColumns()
        End Sub

        ' Reset all items of listview
        Private Sub ResetListColumns()
            ' ListView.Clear removes both items and columns. The columns are then re-added from
            ' the collection in order, so their order decides the cell order used by DispListView.
            lstSetting.Clear()
            Dim colCopy As ListView.ColumnHeaderCollection = lstSetting.Columns
            Dim objItem As Object
            For Each objItem In myListColumnCollection
                Dim objListColumnItem As CListView.CListColumn = CType(objItem, CListView.CListColumn)
                objListColumnItem.AddColumn(colCopy)
            Next
        End Sub

        Private Sub CreateListColumns()
            myListColumnCollection = New CListView.CListColumnCollection()
            ' Each column gets its item number, resource caption, width in pixels and left
            ' alignment.
            myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ColumnName_GroupName", "", ""), 120, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ColumnName_IPAddress", "", ""), 120, HorizontalAlignment.Left, True))
        End Sub

#End Region

#Region "Event Handler"
        ' Clear selected item
        Private Sub btnClear_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear_AcsD.Click
            ' Yes or No.
            If myMessageBox.ShowYesNoMsg("Message_ClearItem") = DialogResult.Yes Then
                If lstSetting.SelectedItems.Count > 0 Then
                    myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(lstSetting.SelectedItems(0).Index) = New CPfsInfo
                    myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(lstSetting.SelectedItems(0).Index).Index = (lstSetting.SelectedItems(0).Index + 1).ToString
                    DispListView()
                    RaiseEvent DataChanged(Me, e)
                End If
            End If
        End Sub

        ' Edit selected item
        Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit_AcsD.Click
            '   Show dialog
            Dim fsSetting As FPfsSetting = New FPfsSetting(myParameterInfo)
            ' Reads the first selected index; the edit button is enabled only when exactly one row
            ' is selected.
            Dim Index As Integer = lstSetting.SelectedIndices(0) ' Fixed code
            Try
                ' The dialog works on copies, so Cancel leaves the data untouched. On OK the
                ' edited object replaces the list entry, and only that row is redrawn.
                fsSetting.EditIpsecPfsInfo = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Index).Copy ' Fixed code
                fsSetting.TcpipGeneral = myTcpipGeneral.Copy()
                If fsSetting.ShowDialog() = DialogResult.OK Then
                    myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(Index) = fsSetting.EditIpsecPfsInfo ' Fixed code
                    DispListViewItem(lstSetting.Items.Item(Index))
                    lstSetting.Focus()

                    RaiseEvent DataChanged(Me, e)
                End If
            Finally
                ' The dialog is disposed in Finally, so it is released even if something in the
                ' try block throws.
                fsSetting.Dispose()
                fsSetting = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' Context menu items route through the buttons. PerformClick raises Click only when the
        ''' button can be selected, so a disabled button also blocks the menu action.
        ''' </summary>
        Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ctmEdit_AcsD.Click
            btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ctmClear_AcsD.Click
            btnClear_AcsD.PerformClick()
        End Sub

        ''' <summary>
        ''' A double-click opens the edit dialog for the selected row, and then the button states
        ''' are refreshed.
        ''' </summary>
        Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstSetting.DoubleClick
            btnEdit_AcsD.PerformClick()
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' Key and mouse actions can change the selection, so the button states are recomputed
        ''' after each one.
        ''' </summary>
        Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lstSetting.KeyUp
            SetButtonsEnabled()
        End Sub

        Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lstSetting.MouseUp
            SetButtonsEnabled()
        End Sub
#End Region

    End Class
End Namespace
