' Shows a device's fax sender ID entries (number, name and assigned fax lines) in a list view and
' lets the user edit or remove them. InitControl must run first because it builds the column
' collection that DispListView and DispListViewItem read; SetData then stores the sender data and
' fills the list. Each row's Tag holds its position in FaxSenderInfoList, and intObjectIndex is a
' shared cursor that GetObject reads, so each lookup sets it first. After an edit or delete,
' SetDefault repairs the default sender indexes, the list is redrawn and DataChanged is raised,
' while GetData and GetValue return either the edited data or the untouched original depending on
' Enabled.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.CDevice
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Raises DataChanged after each confirmed edit or delete so the host can re-read the data
    ''' through GetData or GetValue.
    ''' </summary>
    Public Class UCtlAdminListFaxIdName

        Inherits System.Windows.Forms.UserControl


        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

#Region "変数"

        ''' <summary>
        ''' Positions within myListColumnCollection; they follow the order in which
        ''' CreateListColumns adds the columns.
        ''' </summary>
        Const SUBITEM_NUMBER As Integer = 0
        Const SUBITEM_FAXIDNAME As Integer = 1
        Const SUBITEM_FAXIDLINE As Integer = 2

        Private myParameterInfo As CParameterInfo

        ''' <summary>
        ''' Stored from InitControl; nothing in this class reads it.
        ''' </summary>
        Private myDispSpread As DoDispValueOnSpread

        ''' <summary>
        ''' myFaxSender is the object passed to SetData and receives every edit; myOriginalFaxSender
        ''' is a Copy taken at the same moment and is returned while the control is disabled.
        ''' </summary>
        Private myFaxSender As CFaxSender
        Private myOriginalFaxSender As CFaxSender
        Private myListColumnCollection As CListColumnCollection

        ''' <summary>
        ''' Index string that the delete handler compares against; ChangeDefault is the only method
        ''' here that assigns it.
        ''' </summary>
        Private myDefaultNumber As String

        Private myMessageBox As CMessageBox
        Private myDeviceInfo As DataObjectV751.CDevice
        ''' <summary>
        ''' Cursor into FaxSenderInfoList that GetObject reads and writes; each caller must set it
        ''' just before using GetObject, and IsExist_Entry, DispListViewItem and SelectedObject all
        ''' move it as a side effect.
        ''' </summary>
        Private intObjectIndex As Integer
        Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region "Propertyプロパティ"
        '****************************************************
        ' HelpTextプロパティ
        '****************************************************
        Public Property HelpText() As String
            Get
                ' HelpText is simply the text of the detail label.
                HelpText = lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region "Functionsメソッド"

        ''' <summary>
        ''' データをセットする
        ''' </summary>
        ''' <param name="_DeviceInfo"></param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal _FaxSender As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender, ByVal _DeviceInfo As DataObjectV751.CDevice)
            ' The sender must be stored before DispListView runs, because the list is built from
            ' myFaxSender rather than from the argument.
            myFaxSender = _FaxSender
            myOriginalFaxSender = _FaxSender.Copy
            ' The device copy is later used for feature checks, line settings and device-type
            ' tests in GetItemData and SetDefault.
            myDeviceInfo = _DeviceInfo.Copy
            DispListView(_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
        End Sub

#Region "一覧表示"

        ''' <summary>
        ''' 一覧を表示する
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub DispListView(ByVal oPermanentFax As DataObjectV751.Device.AdminSetting.Permanent.CPermanentFax)
            Dim intColLoop As Integer, intOrdinal As Integer = 0, lviTmp As ListViewItem

            ' Removing the sorter keeps rows in insertion order, so each row's Tag ordinal matches
            ' its position in FaxSenderInfoList.
            Me.Cursor = Cursors.WaitCursor

            Me.lstSetting.BeginUpdate()
            Me.lstSetting.Items.Clear()
            Me.lstSetting.ListViewItemSorter = Nothing

            ' A list of Nothing just leaves the list empty; the buttons are still updated below.
            If Not myFaxSender.FaxSenderInfoList Is Nothing Then
                For Each objFaxSenderInfo As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In myFaxSender.FaxSenderInfoList
                    If Me.IsView(objFaxSenderInfo) = True Then
                        ' The first column becomes the item text and the remaining columns become
                        ' subitems, in the order of myListColumnCollection.
                        lviTmp = Me.lstSetting.Items.Add(GetItemData(objFaxSenderInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo, oPermanentFax))
                        For intColLoop = 1 To myListColumnCollection.Count - 1 Step 1
                            lviTmp.SubItems.Add(GetItemData(objFaxSenderInfo, myListColumnCollection(intColLoop).ItemNo, oPermanentFax))
                        Next
                        ' IsView always returns True, so intOrdinal goes up for every entry and
                        ' equals the entry's index in FaxSenderInfoList; GetObjectIndex depends on
                        ' this.
                        lviTmp.Tag = intOrdinal
                        intOrdinal += 1
                    End If
                Next
            End If

            Me.lstSetting.EndUpdate()

            ' Selects the first row after a refill so that Edit has a target; an empty list leaves
            ' the buttons disabled.
            If Me.lstSetting.Items.Count > 0 AndAlso Me.lstSetting.SelectedItems.Count = 0 Then
                Me.lstSetting.Items(0).Selected = True
            End If
            SetButtonsEnabled()

            Me.Cursor = Cursors.Default
        End Sub

        ''' <summary>
        ''' Zero rows disables all actions; one row enables Edit and Default, and Delete only if
        ''' that row is a real entry; several rows allow only Delete, and only when at least one
        ''' selected row is an entry.
        ''' </summary>
        Public Sub SetButtonsEnabled()
            Select Case lstSetting.SelectedItems.Count
                Case 0
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    SetEnabledDefaultButton(False)
                Case 1
                    SetEnabledEditButton(True)
                    SetEnabledDefaultButton(True)
                    SetEnabledDeleteButton(IsExist_Entry())
                Case Else
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(IsExist_Entry())
                    SetEnabledDefaultButton(False)
            End Select
        End Sub

        ''' <summary>
        ''' Stops at the first selected row whose IsEntry is True and returns True; with no
        ''' selection it returns False. It leaves intObjectIndex on the last row checked.
        ''' </summary>
        Private Function IsExist_Entry() As Boolean
            For cnt As Integer = 0 To lstSetting.SelectedItems.Count - 1
                intObjectIndex = GetObjectIndex(lstSetting.SelectedItems(cnt))
                If GetObject.IsEntry = True Then
                    Return True
                End If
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

#Region "一覧の内容を取得する"

        ''' <summary>
        ''' 一覧に表示する内容を取得する
        ''' </summary>
        ''' <param name="intItemNo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetItemData(ByVal objFaxSenderInfo As CFaxSenderInfo, ByVal intItemNo As Integer, ByVal oPermanentFax As DataObjectV751.Device.AdminSetting.Permanent.CPermanentFax) As String

            ' Returns the cell text for one column of one sender entry, and an empty string for
            ' any item number not handled below.
            Dim strRet As String = ""

            Select Case intItemNo
                Case Enumerations.CommonItemNo.Number
                    ' Pads the index to two digits, so index "3" shows as "03" and "12" stays
                    ' "12".
                    Return objFaxSenderInfo.Index.PadLeft(2, "0"c)
                Case Enumerations.CommonItemNo.AdminFaxIdName
                    Return objFaxSenderInfo.Name
                    'EAPF (v4.0) UPD-S 4.0 パラメータ追加
                Case Enumerations.CommonItemNo.AdminFaxIdLine
                    'EAPF (v4.0) UPD-E 4.0 パラメータ追加
                    If objFaxSenderInfo.Index.Equals(myFaxSender.DefaultVal) Then
                        strRet = "1"
                    End If
                    If oPermanentFax.EnableSenderInfoApportion Then
                        If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd And _
                            Not oPermanentFax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") AndAlso objFaxSenderInfo.Index.Equals(myFaxSender.Default2) Then
                            ' Adds a slash before each line number after the first; for example,
                            ' index "3" with DefaultVal "3" and Default2 "3" on a supported line
                            ' gives "1/2".
                            If strRet.Length > 0 Then
                                strRet &= "/"
                            End If
                            strRet &= "2"
                        End If

                        If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd And _
                            Not oPermanentFax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") AndAlso objFaxSenderInfo.Index.Equals(myFaxSender.Default3) Then
                            If strRet.Length > 0 Then
                                strRet &= "/"
                            End If
                            strRet &= "3"
                        End If

                        If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th And _
                            Not oPermanentFax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") AndAlso objFaxSenderInfo.Index.Equals(myFaxSender.Default4) Then
                            If strRet.Length > 0 Then
                                strRet &= "/"
                            End If
                            strRet &= "4"
                        End If
                    End If
                    Return strRet

            End Select
            Return ""

        End Function

        ''' <summary>
        ''' Every entry is shown; the row ordinal in DispListView relies on this.
        ''' </summary>
        Private Function IsView(ByVal objFaxSenderInfo As CFaxSenderInfo) As Boolean
            Return True
        End Function

#End Region

#End Region

#Region "UpDateListView"

        ''' <summary>
        ''' Rewrites the cell text of every existing row in place and keeps selection and row order.
        ''' </summary>
        Private Sub UpDateListView()
            For Each objListViewItem As ListViewItem In Me.lstSetting.Items
                DispListViewItem(objListViewItem)
            Next
        End Sub

        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

            Dim objSelectedFaxSenderInfo As CFaxSenderInfo, intColLoop As Integer, intItemNo As Integer
            ' Points the shared cursor at the entry behind this row before GetObject reads it.
            intObjectIndex = GetObjectIndex(objListViewItem)
            objSelectedFaxSenderInfo = GetObject()

            intItemNo = 0

            ' Subitem 0 is the item text itself, so the first column is written here and the loop
            ' fills subitems 1 onward.
            objListViewItem.SubItems(intItemNo).Text = GetItemData(objSelectedFaxSenderInfo, _
                    myListColumnCollection(SUBITEM_NUMBER).ItemNo, _
                    myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
            For intColLoop = 1 To myListColumnCollection.Count - 1 Step 1
                intItemNo = intItemNo + 1
                objListViewItem.SubItems(intItemNo).Text = GetItemData(objSelectedFaxSenderInfo, _
                        myListColumnCollection(intColLoop).ItemNo, _
                        myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
            Next

        End Sub

#End Region

#Region "選択されたオブジェクトを返す"

        ''' <summary>
        ''' 選択されたオブジェクトを返す
        ''' </summary>
        ''' <param name="intSelectedIndex"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CFaxSenderInfo

            ' Returns Nothing when no row is selected; otherwise it also leaves intObjectIndex on
            ' the chosen entry.
            intObjectIndex = SelectedObjectIndex(intSelectedIndex)
            If intObjectIndex < 0 Then
                Return Nothing
            Else
                Return GetObject()
            End If

        End Function
#End Region

#Region "選択されたオブジェクトインデックスを返す"

        ''' <summary>
        ''' 選択されたオブジェクトインデックスを返す
        ''' </summary>
        ''' <param name="intSelectedIndex"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

            ' intSelectedIndex counts within the selected rows only, not within all rows.
            If Me.lstSetting.SelectedItems.Count = 0 Then
                Return -1
            Else
                Return GetObjectIndex(Me.lstSetting.SelectedItems(intSelectedIndex))
            End If

        End Function
#End Region

#Region "オブジェクトインデックスを返す"

        ''' <summary>
        ''' オブジェクトインデックスを返す
        ''' </summary>
        ''' <param name="intListViewItem"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            ' Reads the ordinal that DispListView stored in Tag, which is the entry's index in
            ' FaxSenderInfoList.
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

#End Region

#Region "オブジェクトを取得/設定するメソッド"

        ''' <summary>
        ''' オブジェクトを取得/設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Property GetObject() As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
            Get
                ' Both accessors use whatever intObjectIndex holds at the moment of the call.
                Return myFaxSender.FaxSenderInfoList(intObjectIndex)
            End Get
            Set(ByVal Value As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
                myFaxSender.FaxSenderInfoList(intObjectIndex) = Value
            End Set
        End Property
#End Region

#Region "データを返す"

        ''' <summary>
        ''' データを返す
        ''' </summary>
        ''' <param name="_FaxSender"></param>
        ''' <remarks></remarks>
        Public Sub GetData(ByRef _FaxSender As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender)
            ' A disabled control returns the copy taken in SetData, so edits made before it was
            ' disabled are not handed back.
            If Me.Enabled = True Then
                _FaxSender = myFaxSender
            Else
                _FaxSender = myOriginalFaxSender
            End If
        End Sub

#End Region

#Region "値を返す"

        ''' <summary>
        ''' 文字列を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetText() As String
            ' Always returns "-"; the list has no single-text form.
            Return "-"
        End Function

        ''' <summary>
        ''' 現在の値を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetValue() As String
            ' Follows the same Enabled rule as GetData, so comparing it with GetOriginalValue
            ' shows whether the returned data changed.
            If Me.Enabled = True Then
                Return CreateValueList(myFaxSender)
            Else
                Return CreateValueList(myOriginalFaxSender)
            End If
        End Function

        ''' <summary>
        ''' 初期表示した値を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetOriginalValue() As String
            ' Always built from the copy taken in SetData.
            Return CreateValueList(myOriginalFaxSender)
        End Function

#Region "値を文字列に変換し返す"

        ''' <summary>
        ''' 値を文字列に変換し返す
        ''' </summary>
        ''' <param name="_FaxSender"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CreateValueList(ByVal _FaxSender As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSender) As String

            Dim strValueList As String = ""
            Dim strSenderList As String = ""

            ' The string starts with the entry count and then has Index, IsEntry and Name for each
            ' entry, each followed by a comma; two entries give "2,1,True,A,2,False,B," and a
            ' missing list gives "0,".
            If _FaxSender.FaxSenderInfoList Is Nothing Then
                strValueList = "0"
            Else
                strValueList = _FaxSender.FaxSenderInfoList.Count.ToString
                For Each objSenderInfo As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In _FaxSender.FaxSenderInfoList
                    strSenderList = strSenderList & objSenderInfo.Index.ToString & ","
                    strSenderList = strSenderList & objSenderInfo.IsEntry.ToString & ","
                    strSenderList = strSenderList & objSenderInfo.Name & ","
                Next
            End If

            Return strValueList & "," & strSenderList
        End Function

#End Region

#End Region

#Region "コントロールを初期化する"

        ''' <summary>
        ''' コントロールを初期化する
        ''' </summary>
        ''' <param name="objToolTip">ツールチップ</param>
        ''' <param name="objParameterInfo">パラメータ情報</param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As DoDispValueOnSpread = DoDispValueOnSpread.Yes)

            ' Must run before SetData: this builds the columns and the message box that the list
            ' and the delete handler use.
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            Me.CreateListColumns()

            Me.InitListView()

            myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

            ' Menu captions come from resources under this control's key prefix.
            Me.ctmEdit_AcsD.Text = CResource.GetResource(Me.GetNameSpace + "ctmEdit_AcsD", "", "")
            Me.ctmRemove.Text = CResource.GetResource(Me.GetNameSpace + "ctmRemove", "", "")
        End Sub

#Region "名前空間を返す"

        ''' <summary>
        ''' Resource key prefix; the menu item name is appended to it.
        ''' </summary>
        Private Function GetNameSpace() As String
            Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting.pnlDetail.grpSetting.ctlFaxIdName."
        End Function

#End Region

#End Region

#Region "ListView"

        Private Sub InitListView()

            ' Attaches EditContextMenu to the list before the columns are built.
            CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, True)

            '一覧のカラムを初期化する
            Call Me.ResetListColumns()

        End Sub

#Region "一覧のカラムを初期化する"

        ''' <summary>
        ''' ListView.Clear removes columns as well as items, so the columns are added again from
        ''' myListColumnCollection.
        ''' </summary>
        Private Sub ResetListColumns()

            'リストのカラムをクリア
            Me.lstSetting.Clear()

            'カラムを追加する
            Dim objColumns As ListView.ColumnHeaderCollection = Me.lstSetting.Columns
            For Each objListColumn As CListColumn In myListColumnCollection
                objListColumn.AddColumn(objColumns)
            Next

        End Sub

#End Region

#Region "ListViewのカラムを作成する"

        ''' <summary>
        ''' ListViewのカラムを作成する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub CreateListColumns()

            ' Builds a new collection on each call; the order of the three Adds sets the column
            ' positions named by the SUBITEM constants.
            myListColumnCollection = New CListColumnCollection()
            With myListColumnCollection
                .Add(New CListColumn(Enumerations.CommonItemNo.Number, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
                .Add(New CListColumn(Enumerations.CommonItemNo.AdminFaxIdName, CResource.GetResource("ColumnName_AdminFaxIdName", "", ""), 180, HorizontalAlignment.Left, True))
                .Add(New CListColumn(Enumerations.CommonItemNo.AdminFaxIdLine, CResource.GetResource("ColumnName_AdminFaxIdLine", "", ""), 180, HorizontalAlignment.Left, True))
            End With

        End Sub

#End Region

#End Region

#Region "コントロールイベント"

#Region "Buttonイベント"

        '------------------------------------------------------------------------------
        '   btnDeleteClick削除ボタンクリックイベント
        '------------------------------------------------------------------------------
        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            Dim intSelectedListViewIndex As Integer

            ' Nothing changes unless the user answers Yes.
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem_FaxSender") = Windows.Forms.DialogResult.Yes Then
                ' Keeps the lowest selected row position so the same row can be selected again
                ' after the list is rebuilt; every entry is always listed, so the row count does
                ' not change.
                intSelectedListViewIndex = Me.lstSetting.SelectedIndices(0)
                ' Walks the selected rows from last to first and calls SetDefault on each entry;
                ' when an entry matches myDefaultNumber, ChangeDefault then picks a new main
                ' default.
                For No As Integer = Me.lstSetting.SelectedItems.Count - 1 To 0 Step -1
                    If SelectedObject(No).IsDefault(myDefaultNumber) Then
                        SelectedObject(No).SetDefault()
                        ChangeDefault()
                    Else
                        SelectedObject(No).SetDefault()
                    End If
                Next

                ' Repairs the main and per-line defaults before the redraw, so the line column
                ' reflects the new state.
                SetDefault()
                DispListView(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
                RaiseEvent DataChanged(Me, e)
                lstSetting.SelectedItems.Clear()
                lstSetting.Items(intSelectedListViewIndex).Selected = True
                lstSetting.Items(intSelectedListViewIndex).Focused = True
                lstSetting.Focus()
                SetButtonsEnabled()

            End If

        End Sub

        ''' <summary>
        ''' Makes the first entry with IsEntry True the main default and refreshes just that row;
        ''' the counter nm matches row positions because every entry is listed. With no entries left
        ''' the default becomes "0".
        ''' </summary>
        Private Sub ChangeDefault()
            Dim nm As Integer = 0
            For Each objSenderInfo As CFaxSenderInfo In myFaxSender.FaxSenderInfoList
                If objSenderInfo.IsEntry Then
                    myFaxSender.DefaultVal = objSenderInfo.Index
                    '#14434
                    myDefaultNumber = objSenderInfo.Index
                    'End Task #14434
                    Me.DispListViewItem(Me.lstSetting.Items(nm))
                    Return
                End If
                nm += 1
            Next
            myFaxSender.DefaultVal = "0"
            '#14434
            myDefaultNumber = "0"
            'End Task #14434
        End Sub

        ' <summary>
        ' 編集ボタンクリックイベント
        ' </summary>
        ' <remarks></remarks>
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The dialog is disposed in Finally whether or not the user confirms.
            Dim kFaxIdNameSetting As New Fax.FFaxIdNameSetting(myParameterInfo)
            Dim selectedIndex As Integer = Me.lstSetting.SelectedIndices(0)
            Dim objIndex As Integer = GetObjectIndex(Me.lstSetting.Items(selectedIndex))

            Try
                intObjectIndex = selectedIndex
                ' The dialog gets a Copy, so Cancel leaves the stored entry unchanged.
                kFaxIdNameSetting.EditFaxSenderInfo = GetObject().Copy

                If kFaxIdNameSetting.ShowDialog = Windows.Forms.DialogResult.OK Then
                    'OK押下時はデータを反映する
                    GetObject = kFaxIdNameSetting.EditFaxSenderInfo

                    ' Defaults are checked again because the edited entry's IsEntry state may have
                    ' changed.
                    SetDefault()
                    DispListView(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax)
                    Me.lstSetting.Focus()
                    RaiseEvent DataChanged(Me, e)
                    SetButtonsEnabled()
                End If
            Finally
                kFaxIdNameSetting.Dispose()
                kFaxIdNameSetting = Nothing
            End Try

        End Sub
#End Region

#Region "Context Menuイベント"

        Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The context menu item reuses the Edit button's handler through PerformClick.
            Me.btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The context menu item reuses the Delete button's handler through PerformClick.
            Me.btnDelete_Acs.PerformClick()
        End Sub

#End Region

#Region "ListViewイベント"

        Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
            ' A double-click acts like pressing Edit, and the buttons are then updated for the
            ' current selection.
            btnEdit_AcsD.PerformClick()

            SetButtonsEnabled()
        End Sub

        Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            ' Selection can change by keyboard or mouse, so both events update the buttons.
            SetButtonsEnabled()
        End Sub

        Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
            SetButtonsEnabled()
        End Sub

#End Region

#End Region

#Region "既定値"

        ''' <summary>
        ''' Keeps the default sender indexes pointing at real entries; "0" means no default, and any
        ''' other value is a 1-based position, so value "3" is checked at FaxSenderInfoList(2).
        ''' </summary>
        Private Sub SetDefault()

            Dim bolFound As Boolean = False
            Dim defValue As String = "0"

            ' defValue becomes the index of the first entry whose IsEntry is True, or stays "0"
            ' when there is none.
            For Each objFaxSenderInfo As CFaxSenderInfo In myFaxSender.FaxSenderInfoList
                If objFaxSenderInfo.IsEntry Then
                    bolFound = True
                    defValue = objFaxSenderInfo.Index
                    Exit For
                End If
            Next

            If bolFound Then
                ' An unset default takes the first entry; a default whose entry is not a real
                ' entry is moved to it. For example, with only entry 2 real and DefaultVal "3",
                ' DefaultVal becomes "2".
                If myFaxSender.DefaultVal = "0" Then
                    myFaxSender.DefaultVal = defValue
                Else
                    If Not myFaxSender.FaxSenderInfoList(Convert.ToInt32(myFaxSender.DefaultVal) - 1).IsEntry Then
                        myFaxSender.DefaultVal = defValue
                    End If
                End If
                If myDeviceInfo.IsDenebDevice() = False AndAlso myDeviceInfo.IsHeliosRENNEVO_Device() = False AndAlso myDeviceInfo.IsHeliosRENNEVO_Other_Device() = False AndAlso myDeviceInfo.IsHeliosRENNEVO_Chinese_Device() = False Then

                    If myFaxSender.Default2 = "0" Then
                        myFaxSender.Default2 = defValue
                    Else
                        If Not myFaxSender.FaxSenderInfoList(Convert.ToInt32(myFaxSender.Default2) - 1).IsEntry Then
                            myFaxSender.Default2 = defValue
                        End If
                    End If

                    If myFaxSender.Default3 = "0" Then
                        myFaxSender.Default3 = defValue
                    Else
                        If Not myFaxSender.FaxSenderInfoList(Convert.ToInt32(myFaxSender.Default3) - 1).IsEntry Then
                            myFaxSender.Default3 = defValue
                        End If
                    End If

                    If myFaxSender.Default4 = "0" Then
                        myFaxSender.Default4 = defValue
                    Else
                        If Not myFaxSender.FaxSenderInfoList(Convert.ToInt32(myFaxSender.Default4) - 1).IsEntry Then
                            myFaxSender.Default4 = defValue
                        End If
                    End If
                End If
            Else
                ' With no real entries, every maintained default is reset to "0".
                myFaxSender.DefaultVal = defValue
                If myDeviceInfo.IsDenebDevice() = False AndAlso myDeviceInfo.IsHeliosRENNEVO_Device() = False AndAlso myDeviceInfo.IsHeliosRENNEVO_Other_Device() = False AndAlso myDeviceInfo.IsHeliosRENNEVO_Chinese_Device() = False Then
                    myFaxSender.Default2 = defValue
                    myFaxSender.Default3 = defValue
                    myFaxSender.Default4 = defValue
                End If
            End If
        End Sub

#End Region

#End Region

    End Class
End Namespace
