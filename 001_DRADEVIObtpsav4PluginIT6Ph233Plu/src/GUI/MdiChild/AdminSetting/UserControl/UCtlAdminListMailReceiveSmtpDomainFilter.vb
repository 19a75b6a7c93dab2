' Shows and edits one list of SMTP receive domain filter entries, either the admission list or the
' rejection list, picked by the mode given to InitControl. InitControl must run first: it sets the
' mode and builds the columns that SetData and DispListView rely on. SetData takes the matching
' domain object from the mail settings and keeps a snapshot of it. The list view is then filled
' from that object's DomainInfoList. Edits and deletes change the live object in place through
' GetObject, which reads the shared intObjectIndex. GetData and GetValue later hand back either
' the edited object or the snapshot, depending on whether the control is enabled.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting

Namespace GUI.MdiChild.AdminSetting.UserControl
'''-----------------------------------------------------------------------------
''' <summary>
''' リストボックス制御用クラス
''' </summary>
''' <remarks>
''' </remarks>
'''-----------------------------------------------------------------------------
Partial Class UCtlAdminListMailReceiveSmtpDomainFilter
    Inherits System.Windows.Forms.UserControl

#Region "定数定義"
    ''' <summary>
    ''' Item numbers that GetItemData switches on; CreateListColumns passes them to the columns, so
    ''' the display order follows the column collection, not these values.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Int32 = 0
    Private Const SUBITEM_DOMAIN As Int32 = 1
#End Region

#Region "変数定義"
    Private myParameterInfo As CParameterInfo
    Private myDataCount As Int32
    ''' <summary>
    ''' Whether GetText may leave the value blank on the spread when the control is disabled;
    ''' defaults to Yes in InitControl.
    ''' </summary>
    Private myDispSpread As CConst.DoDispValueOnSpread
    Private myMailReceiveSmtpDomain As CMailReceiveSmtpDomain
    ''' <summary>
    ''' Snapshot taken in SetData; GetData and GetValue fall back to it while the control is
    ''' disabled.
    ''' </summary>
    Private myOriginalMailReceiveSmtpDomain As CMailReceiveSmtpDomain
    Private myListColumnCollection As CListColumnCollection
    Private myMessageBox As CMessageBox
    Private myDomainModeType As DomainModeType
    Private myDispCounterResource As String
    ''' <summary>
    ''' Shared cursor into DomainInfoList, read and written by GetObject; each caller must set it
    ''' just before using GetObject.
    ''' </summary>
    Private intObjectIndex As Integer
#End Region

#Region "列挙体:ドメインチェック設定種別"
    ''' <summary>
    ''' Chooses whether SetData and GetData work on DomainFilter.AdmissionDomain or RejectionDomain.
    ''' It also picks the resource prefix in GetNameSpace.
    ''' </summary>
    Public Enum DomainModeType
        Admission
        Rejection
    End Enum
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Public Event Handlers "
    ''' <summary>
    ''' Raised after a confirmed delete, a confirmed edit, or a change to the enable checkbox, so
    ''' the host can mark the page as changed.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region " Public Properties "
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Needs InitControl first; if the mode matches neither case, myMailReceiveSmtpDomain stays as
    ''' it was, and on a first call that means Nothing.
    ''' </summary>
    Public Sub SetData(ByVal _MailReceiveSmtp As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailReceiveSmtp)

        Select Case myDomainModeType
            Case DomainModeType.Admission
                myMailReceiveSmtpDomain = _MailReceiveSmtp.DomainFilter.AdmissionDomain
            Case DomainModeType.Rejection
                myMailReceiveSmtpDomain = _MailReceiveSmtp.DomainFilter.RejectionDomain
        End Select

        ' Taken before any editing, so a disabled control can still return the values as loaded.
        myOriginalMailReceiveSmtpDomain = myMailReceiveSmtpDomain.Copy

        Me.chkEnable_Acs.Checked = myMailReceiveSmtpDomain.IsEnable

        Call DispListView()
    End Sub


    ''' <summary>
    ''' Rebuilds every row from DomainInfoList, then refreshes button states and the count. Delete
    ''' calls it after renumbering, and SetData calls it after loading.
    ''' </summary>
    Public Sub DispListView()
        Dim j As Int32
        Dim objListViewItem As ListViewItem
        Dim intCounter As Int32 = 0        ' ListViewに表示するデータの実行カウンタ

        Me.Cursor = Cursors.WaitCursor

        Me.lstSetting.BeginUpdate()
        Me.lstSetting.Items.Clear()
        ' Sorting is switched off so rows keep list order; the Tag index set below then matches
        ' the row position.
        Me.lstSetting.ListViewItemSorter = Nothing


        If myMailReceiveSmtpDomain.DomainInfoList IsNot Nothing Then
            ' リストの項目を追加
            For Each objDomainInfo As CMailReceiveSmtpDomainInfo In myMailReceiveSmtpDomain.DomainInfoList
                ' カラムの最初の項目を追加
                If IsView(objDomainInfo) Then
                    ' The first column's text becomes the item itself; each remaining column is
                    ' added as a subitem, in the order of myListColumnCollection.
                    objListViewItem = Me.lstSetting.Items.Add(GetItemData(objDomainInfo, myListColumnCollection.Item(0).ItemNo))
                    ' カラムの2番目以降の項目（列の値）を追加
                    For j = 1 To myListColumnCollection.Count - 1
                        objListViewItem.SubItems.Add(GetItemData(objDomainInfo, myListColumnCollection.Item(j).ItemNo))
                    Next j
                    ' ソート用にListViewItemにtagデータを設定
                    objListViewItem.Tag = intCounter
                    ' Tag holds the position in DomainInfoList. Since IsView always returns True,
                    ' the tag equals the row index; GetObjectIndex relies on this.
                    intCounter += 1
                End If
            Next objDomainInfo
        End If

        Me.lstSetting.EndUpdate()

        ' Items were just cleared, so nothing is selected; the first row is selected whenever the
        ' list is not empty.
        If (Me.lstSetting.Items.Count > 0) Then
            If Me.lstSetting.SelectedItems.Count = 0 Then
                Me.lstSetting.Items(0).Selected = True
            End If
        End If
        'ボタンの状態の設定を呼び出す
        Call SetButtonsEnabled()

        ' Spread表示のためオブジェクト数を取得し保持する。
        Call GetDataCount()
        '   件数表示
        Call DispCounter()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' 件数表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispCounter()
        ' Formats the counter resource with the entry count and the fixed limit 50. The label is
        ' hidden by InitControl, but the text is still kept up to date.
        Me.lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, 50.ToString)
    End Sub
    ''' <summary>
    ''' アドレス数をカウントする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataCount()
        ' Counts every entry in DomainInfoList, including ones whose IsEntry is False.
        If myMailReceiveSmtpDomain.DomainInfoList Is Nothing Then
            myDataCount = 0
        Else
            myDataCount = myMailReceiveSmtpDomain.DomainInfoList.Count
        End If
    End Sub

    ''' <summary>
    ''' Add follows the 50-row limit in every case. Edit is enabled only for exactly one selected
    ''' row. Delete is enabled when at least one selected entry has IsEntry set.
    ''' </summary>
    Public Sub SetButtonsEnabled()

        Select Case Me.lstSetting.SelectedItems.Count

            Case 0
                ' 選択されていない場合
                Me.SetEnabledAddButton(Not Me.IsFull())
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)

            Case 1
                ' ひとつだけ選択されている場合
                Me.SetEnabledAddButton(Not Me.IsFull())
                Me.SetEnabledEditButton(True)
                ' Uses the row index directly as the list index, which holds because rows are
                ' never filtered or sorted.
                intObjectIndex = Me.lstSetting.SelectedItems(0).Index
                If GetObject.IsEntry Then
                    Me.SetEnabledDeleteButton(True)
                Else
                    Me.SetEnabledDeleteButton(False)
                End If

            Case Else
                ' 複数選択されている場合
                Me.SetEnabledAddButton(Not Me.IsFull())
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)

                ' Stops at the first selected entry with IsEntry set; with three selected rows
                ' where only the second is set, Delete becomes enabled on the second pass.
                For Each intIndex As Integer In Me.lstSetting.SelectedIndices
                    intObjectIndex = intIndex
                    If GetObject.IsEntry Then
                        Me.SetEnabledDeleteButton(True)
                        Exit For
                    End If
                Next intIndex

        End Select

    End Sub

    ''' <summary>
    ''' Full at 50 rows or more. Add is disabled then, though InitControl hides the Add button
    ''' anyway.
    ''' </summary>
    Private Function IsFull() As Boolean

        If Me.lstSetting.Items.Count < 50 Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)

        Me.btnAdd_AcsD.Enabled = blnEnable

    End Sub

    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

        Me.btnEdit_AcsD.Enabled = blnEnable
        Me.ctmEdit_AcsD.Enabled = blnEnable

    End Sub

    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

        Me.btnDelete_Acs.Enabled = blnEnable
        Me.ctmRemove.Enabled = blnEnable

    End Sub

    ''' <summary>
    ''' Maps a column's item number to text: 0 gives the entry's Index (renumbered from 1 by
    ''' SetNumber), 1 gives the domain, and anything else gives an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo, ByVal intItemNo As Int32) As String

        Select Case intItemNo
            Case SUBITEM_NUMBER        ' 番号
                Return objMailReceiveSmtpDomainInfo.Index
            Case SUBITEM_DOMAIN
                Return objMailReceiveSmtpDomainInfo.Domain
            Case Else
                Return ""
        End Select

    End Function


    ''' <summary>
    ''' Row filter used by DispListView; every entry passes, so rows and list entries match one to
    ''' one.
    ''' </summary>
    Private Function IsView(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo) As Boolean

        Return True

    End Function

    Private Sub UpDateListView()
        Dim objListViewItem As ListViewItem
        For Each objListViewItem In Me.lstSetting.Items
            Call DispListViewItem(objListViewItem)
        Next objListViewItem
    End Sub

    ''' <summary>
    ''' Refreshes the text of an existing row in place, so the row needs as many subitems as there
    ''' are columns, as DispListView creates them.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim j As Integer
        Dim intIndex As Integer
        Dim objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo

        ' リストのインデックスから保持オブジェクト（ collection ）の indexを得る
        intObjectIndex = Me.GetObjectIndex(objListViewItem)
        objMailReceiveSmtpDomainInfo = Me.GetObject()

        intIndex = 0
        objListViewItem.SubItems(intIndex).Text = GetItemData(objMailReceiveSmtpDomainInfo, myListColumnCollection.Item(0).ItemNo)
        ' 2番目以降は格納するカラムの数分、用意されているので、繰り返しで設定
        For j = 1 To myListColumnCollection.Count - 1
            intIndex += 1
            objListViewItem.SubItems(intIndex).Text = GetItemData(objMailReceiveSmtpDomainInfo, myListColumnCollection.Item(j).ItemNo)
        Next j

    End Sub

    ''' <summary>
    ''' Reads back the list position that DispListView stored in Tag.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Int32
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Reads or replaces the entry at intObjectIndex in the live DomainInfoList; replacing an entry
    ''' changes what GetData and GetValue later return.
    ''' </summary>
    Private Property GetObject() As CMailReceiveSmtpDomainInfo
        Get
            Return myMailReceiveSmtpDomain.DomainInfoList(intObjectIndex)
        End Get
        Set(ByVal Value As CMailReceiveSmtpDomainInfo)
            myMailReceiveSmtpDomain.DomainInfoList(intObjectIndex) = Value
        End Set
    End Property


    ''' <summary>
    ''' Writes the result into the matching slot of the given settings. While enabled, the checkbox
    ''' state is stored first and the edited object is written; while disabled, the snapshot from
    ''' SetData is written and edits are discarded.
    ''' </summary>
    Public Sub GetData(ByVal _MailReceiveSmtp As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.CMailReceiveSmtp)

        If Me.Enabled = True Then
            myMailReceiveSmtpDomain.IsEnable = Me.chkEnable_Acs.Checked
            Select Case myDomainModeType
                Case DomainModeType.Admission
                    _MailReceiveSmtp.DomainFilter.AdmissionDomain = myMailReceiveSmtpDomain
                Case DomainModeType.Rejection
                    _MailReceiveSmtp.DomainFilter.RejectionDomain = myMailReceiveSmtpDomain
            End Select
        Else
            Select Case myDomainModeType
                Case DomainModeType.Admission
                    _MailReceiveSmtp.DomainFilter.AdmissionDomain = myOriginalMailReceiveSmtpDomain
                Case DomainModeType.Rejection
                    _MailReceiveSmtp.DomainFilter.RejectionDomain = myOriginalMailReceiveSmtpDomain
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Empty text when enabled or when the spread may show the value; otherwise the parameter's
    ''' "not set" message.
    ''' </summary>
    Public Function GetText() As String

        If Me.Enabled OrElse GetDoDispValueOnSpread(myDispSpread) Then
            Return ""
        Else
            Return myParameterInfo.GetNoSettingMessage()
        End If

    End Function

    ''' <summary>
    ''' Builds a comparison string: the count, then IsEntry and Domain for each entry, then
    ''' IsEnable. For example, two entries a.example (set) and b.example (not set) with the filter
    ''' off give "2,,True,a.example,False,b.example,False,". A Nothing argument gives "0,".
    ''' </summary>
    Public Function CreateValueList(ByVal _MailReceiveSmtpDomain As CMailReceiveSmtpDomain) As String
        Dim strHashSeed As String = ""
        Dim buf As String = ""

        If _MailReceiveSmtpDomain Is Nothing Then
            strHashSeed = "0"
        Else
            ' When the argument is not Nothing, DomainInfoList must not be Nothing, because its
            ' Count is read here.
            strHashSeed = _MailReceiveSmtpDomain.DomainInfoList.Count.ToString
            For Each objSmtpDomainNameInfo As CMailReceiveSmtpDomainInfo In _MailReceiveSmtpDomain.DomainInfoList
                'バリューリスト更新
                buf = buf & objSmtpDomainNameInfo.IsEntry.ToString & ","
                buf = buf & objSmtpDomainNameInfo.Domain & ","
            Next
            buf = buf & _MailReceiveSmtpDomain.IsEnable.ToString & ","
        End If


        Return strHashSeed & "," & buf
    End Function

    ''' <summary>
    ''' Uses the same enabled rule as GetData, so the string matches what GetData would write.
    ''' </summary>
    Public Function GetValue() As String

        If Me.Enabled Then
            Return CreateValueList(myMailReceiveSmtpDomain)
        Else
            Return CreateValueList(myOriginalMailReceiveSmtpDomain)
        End If
    End Function

    ''' <summary>
    ''' Must run before SetData. It stores the mode and options, then builds the columns before the
    ''' list view, because ResetListColumns iterates myListColumnCollection.
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, _
                            ByVal objParameterInfo As CParameterInfo, ByVal enmDomainMode As DomainModeType, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread
        myDomainModeType = enmDomainMode
        Call CreateListColumns()
        Call InitListView()

        myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")

        ' The Add button and the counter are hidden, so entries can only be edited or cleared, not
        ' added.
        btnAdd_AcsD.Visible = False
        lblCount.Visible = False
        ' The menu captions come from resource keys prefixed per mode, so each mode can show its
        ' own wording.
        ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace(myDomainModeType) & "ctmEdit_AcsD", "", "")
        ctmRemove.Text = CResource.GetResource(GetNameSpace(myDomainModeType) & "ctmRemove", "", "")

    End Sub


    ''' <summary>
    ''' Returns the resource key prefix for the mode; an unknown mode gives an empty prefix.
    ''' </summary>
    Private Function GetNameSpace(ByVal enmDomainMode As DomainModeType) As String
        Select Case enmDomainMode
            Case DomainModeType.Admission
                Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpDomainFilterAdmission."
            Case DomainModeType.Rejection
                Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpDomainFilterRejection."
            Case Else
                Return ""
        End Select
    End Function

    Private Sub InitListView()

        ' ListViewのセットアップ
        CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, True)
        Call ResetListColumns()


    End Sub

    Private Sub ResetListColumns()
        Dim objListColumn As CListColumn

        ' カラムリストをクリアし、再度設定
        Me.lstSetting.Clear()
        ' ListView.Clear above removes both items and columns; the columns are then added again
        ' from the collection in order.
        Dim objColumns As System.Windows.Forms.ListView.ColumnHeaderCollection = Me.lstSetting.Columns
        For Each objListColumn In Me.myListColumnCollection
            objListColumn.AddColumn(objColumns)
        Next

    End Sub

    ''' <summary>
    ''' Defines the number column (width 30) and the domain column (width 250), with captions taken
    ''' from resources.
    ''' </summary>
    Private Sub CreateListColumns()

        myListColumnCollection = New CListColumnCollection()
        myListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_DOMAIN, CResource.GetResource("ColumnName_LdapDomainName", "", ""), 250, HorizontalAlignment.Left, True))

    End Sub


    ''' <summary>
    ''' After confirmation, each selected entry is replaced by a new empty entry instead of being
    ''' removed. The list keeps its length, and the slots stay in place for later editing.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' アドレスを1個削除
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            For Each intIndex As Integer In Me.lstSetting.SelectedIndices
                intObjectIndex = intIndex
                GetObject = New CMailReceiveSmtpDomainInfo()
            Next intIndex
            ' Renumbers Index from 1 before redisplay, so the number column shows the new values.
            Call SetNumber()
            Call DispListView()
            ' The redisplay selects the first row again; that selection is cleared here, so Add
            ' follows the limit and Edit and Delete are disabled.
            Me.lstSetting.SelectedItems.Clear()
            Call SetButtonsEnabled()
            RaiseEvent DataChanged(Me, e)
        End If

    End Sub

    ''' <summary>
    ''' Sets each entry's Index to its 1-based position in DomainInfoList; for three entries the
    ''' values are "1", "2" and "3".
    ''' </summary>
    Private Sub SetNumber()
        Dim num As Integer = 1
        For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In myMailReceiveSmtpDomain.DomainInfoList
            With objMailReceiveSmtpDomainInfo
                .Index = num.ToString
            End With
            num = num + 1
        Next

    End Sub

    ''' <summary>
    ''' Reached only when exactly one row is selected, because it reads SelectedIndices(0), and
    ''' context menu and double-click clicks go through this button.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        Dim objMailReceiveSmtpDomainInfoOri As CMailReceiveSmtpDomainInfo
        Dim objFMailReceiveSmtpSetting As FSmtpDomainFilterSetting

        Dim intSelectedIndex As Integer = Me.lstSetting.SelectedIndices(0)

        intObjectIndex = GetObjectIndex(Me.lstSetting.Items(intSelectedIndex))
        ' A copy of the entry is kept so a cancel can put it back. The dialog gets another copy to
        ' edit, so the list entry is not changed while the dialog is open.
        objMailReceiveSmtpDomainInfoOri = Me.GetObject.Copy()

        objFMailReceiveSmtpSetting = New FSmtpDomainFilterSetting(myParameterInfo, myDomainModeType, objMailReceiveSmtpDomainInfoOri)
        objFMailReceiveSmtpSetting.EditMailReceiveSmtpDomainInfo = Me.GetObject.Copy()

        ' On OK, a copy of the dialog's result replaces the entry and only that row is refreshed.
        ' On Cancel, the saved copy is written back and DataChanged is not raised.
        If objFMailReceiveSmtpSetting.ShowDialog() = DialogResult.OK Then
            Me.GetObject = objFMailReceiveSmtpSetting.EditMailReceiveSmtpDomainInfo.Copy()

            '追加したデータが表示されるようにする
            Call Me.SetNumber()

            ' ListViewItem変更対象行の更新
            Call Me.DispListViewItem(Me.lstSetting.Items(intSelectedIndex))

            ' ListViewにフォーカスを設定
            Me.lstSetting.Focus()
            ' ボタンの状態制御用メソッドを呼び出す
            Me.SetButtonsEnabled()

            RaiseEvent DataChanged(Me, e)
        Else
            ' Cancelが選ばれた場合、元の情報をインスタンスに格納する
            Me.GetObject = objMailReceiveSmtpDomainInfoOri
        End If

        ' The dialog is disposed on both the OK and the Cancel path.
        objFMailReceiveSmtpSetting.Dispose()
        objFMailReceiveSmtpSetting = Nothing

    End Sub

    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        Me.SetButtonsEnabled()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens the editor through the Edit button, so whether the button is enabled also decides
    ''' whether a double-click opens it.
    ''' </summary>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        Me.btnDelete_Acs.PerformClick()
    End Sub

#End Region

#Region "イベント処理"

    ' チェックON/OFFの変更
    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnable_Acs.CheckedChanged
        ' Only raises the event; the checkbox value is copied into the domain object later, in
        ' GetData.
        RaiseEvent DataChanged(Me, e)
    End Sub


#End Region
End Class
End Namespace
