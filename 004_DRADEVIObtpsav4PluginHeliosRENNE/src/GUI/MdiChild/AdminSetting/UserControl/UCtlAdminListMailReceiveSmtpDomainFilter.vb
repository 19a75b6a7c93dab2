' Shows and edits one domain list of an SMTP receive domain filter, either the admission list or
' the rejection list as chosen in InitControl, in a list view with an enable check box.
' InitControl builds the columns and the mode-dependent menu texts and has to run before SetData.
' SetData then picks the matching domain object from the given CMailReceiveSmtp, keeps a Copy of
' it as a snapshot and fills the list. Edit and delete change entries of the picked object in
' place through GetObject, which reads and writes the entry at the shared intObjectIndex, and both
' raise DataChanged. GetData and GetValue hand back the working object while the control is
' enabled and the snapshot while it is disabled.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
    Public Class UCtlAdminListMailReceiveSmtpDomainFilter
#Region "Field"
        ''' <summary>
        ''' Position of the number column in myListColumnCollection; DispListView puts this column
        ''' in the item text and every later column in a subitem.
        ''' </summary>
        Private Const SUBITEM_NUMBER As Integer = 0    '項目1のサブアイテムのインデックス
        Private Const SUBITEM_DOMAIN As Integer = 1    '項目2のサブアイテムのインデックス

        ''' <summary>
        ''' Set by InitControl; it gives the message box title and the no-setting text in GetText,
        ''' and it is passed to the edit dialog.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' Entry count shown by DispCounter, refreshed by GetDataCount at the end of each
        ''' DispListView.
        ''' </summary>
        Private myDataCount As Integer
        ''' <summary>
        ''' When GetDoDispValueOnSpread reports True for this value, GetText returns an empty string
        ''' even while the control is disabled.
        ''' </summary>
        Private myDispSpread As CConst.DoDispValueOnSpread
        ''' <summary>
        ''' Working domain object taken from the caller in SetData; the edit and delete handlers
        ''' change its entries directly.
        ''' </summary>
        Private myMailReceiveSmtpDomain As CMailReceiveSmtpDomain
        ''' <summary>
        ''' Result of Copy taken in SetData and not edited here; GetData and GetValue return it
        ''' while the control is disabled.
        ''' </summary>
        Private myOriginalMailReceiveSmtpDomain As CMailReceiveSmtpDomain
        ''' <summary>
        ''' Column definitions built by CreateListColumns; each column's ItemNo selects the field
        ''' that GetItemData shows in it.
        ''' </summary>
        Private myListColumnCollection As CListColumnCollection
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Fixed in InitControl; it decides which DomainFilter member SetData and GetData use and
        ''' which resource prefix the menu texts get.
        ''' </summary>
        Private myDomainModeType As DomainModeType
        ''' <summary>
        ''' Format string with two placeholders, filled by DispCounter.
        ''' </summary>
        Private myDispCounterResource As String

        '20120824 SMTP受信暗号化 ここから
        Private intObjectIndex As Integer
        '20120824 SMTP受信暗号化 ここまで

#End Region

#Region "Event"
        '----------------------------------------------------------------------------------------------
        '　機能：データ変更時に発行されるイベント
        '----------------------------------------------------------------------------------------------
        '引数　：object   :イベントが発生したオブジェクト
        '　　　　EventArgs ：イベント
        '----------------------------------------------------------------------------------------------
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Public Sub New()
            Me.InitializeComponent()
        End Sub

        '----------------------------------------------------------------------------------------------
        'ＨｅｌｐＴｅｘｔ
        '----------------------------------------------------------------------------------------------
        '機能：ＨｅｌｐＴｅｘｔＧｅｔ処理を行う
        '引数：なし
        '戻値：なし
        '---------------------------------------------------------------------------------------------- 
        Public Property HelpText() As String
            Get
                ' The help text is kept only as the detail label's text.
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' Calling SetData again replaces both the working object and the snapshot, so edits made
        ''' before that can no longer be reached through GetData.
        ''' </summary>
        Public Sub SetData(ByVal _MailReceiveSmtp As CMailReceiveSmtp)
            Select Case myDomainModeType
                Case DomainModeType.Admission
                    myMailReceiveSmtpDomain = _MailReceiveSmtp.DomainFilter.AdmissionDomain
                Case DomainModeType.Rejection
                    myMailReceiveSmtpDomain = _MailReceiveSmtp.DomainFilter.RejectionDomain
            End Select

            'ディープコピー
            myOriginalMailReceiveSmtpDomain = myMailReceiveSmtpDomain.Copy

            Me.chkEnable_Acs.Checked = myMailReceiveSmtpDomain.IsEnable


            Call DispListView()

        End Sub

        ''' <summary>
        ''' Rebuilds every row from DomainInfoList: the item text comes from the first column's
        ''' field, there is one subitem for each later column, and Tag holds a running count of the
        ''' rows added. Because IsView accepts every entry, that count equals both the row index and
        ''' the entry's position in DomainInfoList, which GetObjectIndex and SetButtonsEnabled rely
        ''' on.
        ''' </summary>
        Public Sub DispListView()
            '20120824 SMTP受信暗号化 ここから
            Dim intCount As Integer = 0
            Dim i As Integer
            Dim objListViewItem As ListViewItem
            '20120824 SMTP受信暗号化 ここまで

            '---一覧を作成
            Me.Cursor = Cursors.WaitCursor
            Me.lstSetting.BeginUpdate()
            Me.lstSetting.Items.Clear()
            ' Without a sorter the rows stay in DomainInfoList order, so row positions keep
            ' matching list positions.
            Me.lstSetting.ListViewItemSorter = Nothing

            '20120824 SMTP受信暗号化 ここから
            If Not myMailReceiveSmtpDomain.DomainInfoList Is Nothing Then
                For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In myMailReceiveSmtpDomain.DomainInfoList
                    If IsView(objMailReceiveSmtpDomainInfo) = True Then
                        objListViewItem = Me.lstSetting.Items.Add(GetItemData(objMailReceiveSmtpDomainInfo, Me.myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                        For i = SUBITEM_DOMAIN To Me.myListColumnCollection.Count - 1
                            objListViewItem.SubItems.Add(GetItemData(objMailReceiveSmtpDomainInfo, myListColumnCollection(i).ItemNo))
                        Next i

                        ' ### レコードの識別のためのIDとしてインデックスを設定する ###
                        objListViewItem.Tag = intCount
                        ' 処理した数（加算しないとインデックスの整合性が壊れます）
                        intCount = intCount + 1
                    End If
                Next objMailReceiveSmtpDomainInfo
            End If
            '20120824 SMTP受信暗号化 ここまで
            Me.lstSetting.EndUpdate()
            ' Items.Clear above drops any selection, so a non-empty list always ends up with its
            ' first row selected here, before the button states are worked out.
            If 0 < Me.lstSetting.Items.Count AndAlso 0 = Me.lstSetting.SelectedItems.Count Then
                Me.lstSetting.Items.Item(0).Selected = True
            End If

            '---ボタン制御
            Call SetButtonsEnabled()

            Call GetDataCount()
            Call DispCounter()

            Me.Cursor = Cursors.Default

        End Sub

        Private Sub DispCounter()
            ' The first placeholder gets the entry count and the second the fixed limit 50, the
            ' same limit IsFull checks against the row count.
            lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, (50).ToString)
        End Sub

        '----------------------------------------------------------------------------------------------
        '　機能：データ数を取得する
        '----------------------------------------------------------------------------------------------
        Private Sub GetDataCount()
            ' A missing list counts as zero; otherwise the count comes from DomainInfoList itself,
            ' not from the rows.
            If myMailReceiveSmtpDomain.DomainInfoList Is Nothing Then
                myDataCount = 0
            Else
                myDataCount = Me.myMailReceiveSmtpDomain.DomainInfoList.Count
            End If
        End Sub

        ''' <summary>
        ''' Add is enabled below 50 rows whatever is selected, and Edit needs exactly one selected
        ''' row. Delete needs at least one selected row whose entry has IsEntry True: for one row
        ''' that row is checked, and for several the loop stops at the first such row. As a side
        ''' effect intObjectIndex is left at the last entry checked.
        ''' </summary>
        Public Sub SetButtonsEnabled()
            Dim intCount As Integer
            intCount = Me.lstSetting.SelectedItems.Count
            Select Case intCount
                Case 0
                    SetEnabledAddButton(Not IsFull())
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                Case 1
                    SetEnabledAddButton(Not IsFull())
                    SetEnabledEditButton(True)
                    ' The row index is used as the list position, which matches Tag while every
                    ' entry is shown.
                    intObjectIndex = Me.lstSetting.SelectedItems(0).Index
                    If GetObject.IsEntry = True Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If
                Case Else
                    SetEnabledAddButton(Not IsFull())
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    For Each intIndex As Integer In Me.lstSetting.SelectedIndices
                        intObjectIndex = intIndex
                        If GetObject.IsEntry = True Then
                            SetEnabledDeleteButton(True)
                            Exit For
                        End If
                    Next
            End Select
        End Sub

        ''' <summary>
        ''' Full at 50 rows or more, so 49 rows still leave Add enabled.
        ''' </summary>
        Private Function IsFull() As Boolean
            If lstSetting.Items.Count < 50 Then
                Return False
            End If
            Return True
        End Function

        Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)
            Me.btnAdd_AcsD.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' The context menu item follows the button, so both ways into editing are blocked
        ''' together.
        ''' </summary>
        Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
            Me.btnEdit_AcsD.Enabled = blnEnable
            Me.ctmEdit_AcsD.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' The context menu item follows the button, so both ways into deleting are blocked
        ''' together.
        ''' </summary>
        Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
            Me.btnDelete_Acs.Enabled = blnEnable
            Me.ctmRemove.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' Maps a column's ItemNo to text: 0 gives the entry's Index, which SetNumber stores as a
        ''' string, 1 gives Domain, and any other number gives an empty string.
        ''' </summary>
        Private Function GetItemData(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo, ByVal intItemNo As Integer) As String
            Select Case intItemNo
                Case 0 '  番号
                    Return objMailReceiveSmtpDomainInfo.Index
                Case 1 'LDAPドメイン名
                    Return objMailReceiveSmtpDomainInfo.Domain
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Accepts every entry, so DispListView shows the whole list.
        ''' </summary>
        Private Function IsView(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo) As Boolean
            Return True
        End Function

        '----------------------------------------------------------------------------------------------
        '　機能：リストビューを更新する
        '----------------------------------------------------------------------------------------------
        Private Sub UpDateListView()
            ' Rewrites the text of the existing rows from their entries in place, without
            ' rebuilding rows or touching Tag or the selection.
            For Each objListViewItem As ListViewItem In lstSetting.Items
                DispListViewItem(objListViewItem)
            Next
        End Sub

        ''' <summary>
        ''' Expects a row built by DispListView, with one subitem for each column. It points
        ''' intObjectIndex at the row's Tag and writes each column's text again.
        ''' </summary>
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
            Dim objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo
            Dim iCol As Integer, iSub As Integer

            intObjectIndex = GetObjectIndex(objListViewItem)
            iSub = 0
            objMailReceiveSmtpDomainInfo = Me.GetObject
            objListViewItem.SubItems(iSub).Text = GetItemData(objMailReceiveSmtpDomainInfo, myListColumnCollection(0).ItemNo)

            For iCol = 1 To myListColumnCollection.Count - 1
                iSub += 1
                objListViewItem.SubItems(iSub).Text = GetItemData(objMailReceiveSmtpDomainInfo, myListColumnCollection(iCol).ItemNo)
            Next iCol

        End Sub

        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            ' Tag holds the Integer count set in DispListView; an item without a Tag converts to
            ' 0.
            Return Convert.ToInt32(intListViewItem.Tag)
        End Function

        ''' <summary>
        ''' Reads or replaces the entry at intObjectIndex in the working DomainInfoList, so callers
        ''' set intObjectIndex first.
        ''' </summary>
        Private Property GetObject() As CMailReceiveSmtpDomainInfo
            Get
                Return myMailReceiveSmtpDomain.DomainInfoList.Item(intObjectIndex)
            End Get
            Set(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo)
                myMailReceiveSmtpDomain.DomainInfoList.Item(intObjectIndex) = objMailReceiveSmtpDomainInfo
            End Set
        End Property

        Public Sub GetData(ByVal _MailReceiveSmtp As CMailReceiveSmtp)
            ' When the control is disabled, edits are discarded and the snapshot taken in SetData
            ' goes back to the caller. When it is enabled, the working object goes back with the
            ' check box state copied in, since the check box is written to the object only here
            ' and in GetValue.
            If Me.Enabled = True Then
                myMailReceiveSmtpDomain.IsEnable = Me.chkEnable_Acs.Checked

                '20121231 SMTP受信暗号化 ここから
                Select Case myDomainModeType
                    Case DomainModeType.Admission
                        _MailReceiveSmtp.DomainFilter.AdmissionDomain = myMailReceiveSmtpDomain
                    Case DomainModeType.Rejection
                        _MailReceiveSmtp.DomainFilter.RejectionDomain = myMailReceiveSmtpDomain
                End Select
                '20121231 SMTP受信暗号化 ここまで
            Else
                '20121231 SMTP受信暗号化 ここから
                Select Case myDomainModeType
                    Case DomainModeType.Admission
                        _MailReceiveSmtp.DomainFilter.AdmissionDomain = myOriginalMailReceiveSmtpDomain
                    Case DomainModeType.Rejection
                        _MailReceiveSmtp.DomainFilter.RejectionDomain = myOriginalMailReceiveSmtpDomain
                End Select
                '20121231 SMTP受信暗号化 ここまで

            End If
        End Sub

        ''' <summary>
        ''' Only a disabled control whose spread display option is off gets the no-setting message;
        ''' in every other case the result is an empty string.
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled = True OrElse CConst.GetDoDispValueOnSpread(myDispSpread) = True Then
                Return ""
            Else
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' Serialises a domain object as the entry count, then IsEntry and Domain of each entry,
        ''' then IsEnable, each followed by a comma. Two entries d1 with IsEntry True and d2 with
        ''' IsEntry False, with IsEnable True, give "2,True,d1,False,d2,True,". A Nothing argument
        ''' gives "0,", and an empty list gives "0," followed by IsEnable and a comma, such as
        ''' "0,False,".
        ''' </summary>
        Public Function CreateValueList(ByVal _MailReceiveSmtpDomain As CMailReceiveSmtpDomain) As String
            Dim strCount As String = ""
            Dim strInnerData As String = ""

            If _MailReceiveSmtpDomain Is Nothing Then
                strCount = "0"
            Else
                strCount = _MailReceiveSmtpDomain.DomainInfoList.Count.ToString
                For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In _MailReceiveSmtpDomain.DomainInfoList
                    strInnerData = strInnerData + objMailReceiveSmtpDomainInfo.IsEntry.ToString + ","
                    strInnerData = strInnerData + objMailReceiveSmtpDomainInfo.Domain + ","
                Next
                strInnerData = strInnerData + _MailReceiveSmtpDomain.IsEnable.ToString + ","
            End If
            Return strCount + "," + strInnerData
        End Function

        Public Function GetValue() As String
            If Me.Enabled = True Then
                ' The check box state is copied into the working object first, as GetData does, so
                ' the string matches what is on screen.
                Me.myMailReceiveSmtpDomain.IsEnable = Me.chkEnable_Acs.Checked
                Return CreateValueList(Me.myMailReceiveSmtpDomain)
            Else
                Return CreateValueList(Me.myOriginalMailReceiveSmtpDomain)
            End If
        End Function

#End Region

#Region "Method(Public) Sub InitControl"
        ''' <summary>
        ''' Sets the domain mode and builds the column collection that DispListView and
        ''' DispListViewItem read. The columns are created before InitListView because
        ''' ResetListColumns adds a header for each of them.
        ''' </summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal enmDomainMode As DomainModeType, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            myDomainModeType = enmDomainMode

            Call CreateListColumns()
            Call InitListView()

            myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)

            '件数用リソース
            myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")

            '指定されたボタンの可視状態を設定。
            Me.btnAdd_AcsD.Visible = False
            ' With the Add button above, the count label is hidden too, so the state set by IsFull
            ' and the text set by DispCounter are not visible.
            Me.lblCount.Visible = False
            ' Menu texts are looked up under the mode's prefix from GetNameSpace followed by the
            ' control name, so the admission and rejection lists can carry different texts.
            Me.ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace(myDomainModeType) + "ctmEdit_AcsD", "", "")
            Me.ctmRemove.Text = CResource.GetResource(GetNameSpace(myDomainModeType) + "ctmRemove", "", "")

        End Sub

        ''' <summary>
        ''' Any value other than the two modes gives an empty prefix, which leaves only the control
        ''' name as the resource key.
        ''' </summary>
        Private Function GetNameSpace(ByVal enmDomainMode As DomainModeType) As String
            Select Case enmDomainMode
                Case DomainModeType.Admission
                    Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpDomainFilterAdmission."
                Case DomainModeType.Rejection
                    Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpDomainFilterRejection."
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "Method(Private) Sub Init"
        Private Sub InitListView()
            ' リストビューの初期設定
            CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)
            ResetListColumns()
        End Sub

        Private Sub ResetListColumns()
            Dim columns As ListView.ColumnHeaderCollection

            ' ListView.Clear removes both rows and column headers, so the headers are built again
            ' from the collection.
            Me.lstSetting.Clear()
            columns = Me.lstSetting.Columns
            For Each myListColumn As Object In myListColumnCollection
                DirectCast(myListColumn, CListColumn).AddColumn(columns)
            Next
        End Sub

        Private Sub CreateListColumns()
            myListColumnCollection = New CListColumnCollection()
            ' ItemNo 0 and 1 here match the two non-empty cases in GetItemData.
            myListColumnCollection.Add(New CListColumn(0, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New CListColumn(1, CResource.GetResource("ColumnName_LdapDomainName", "", ""), 250, HorizontalAlignment.Left, True))
        End Sub


        '----------------------------------------------------------------------------------------------
        '　機能：削除ボタン押下時の処理
        '----------------------------------------------------------------------------------------------
        '引数　：object：イベントが発生したオブジェクト
        '　　　　EventArgs：イベント
        '----------------------------------------------------------------------------------------------
        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            'メッセージボックス表示
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then
                Exit Sub
            End If

            ' Each selected entry is replaced at its position by a newly constructed
            ' CMailReceiveSmtpDomainInfo instead of being removed, so DomainInfoList keeps its
            ' length and the later entries keep their positions.
            For Each intIndex As Integer In Me.lstSetting.SelectedIndices
                Me.intObjectIndex = intIndex
                Me.GetObject = New CMailReceiveSmtpDomainInfo()
            Next
            ' Renumbering runs before DispListView so that the rebuilt number column shows the new
            ' values.
            Me.SetNumber()
            Me.DispListView()
            ' DispListView selects the first row, so the selection is cleared afterwards and the
            ' buttons are then set for no selection, which leaves Edit and Delete disabled.
            Me.lstSetting.SelectedItems.Clear()
            Me.SetButtonsEnabled()

            RaiseEvent DataChanged(Me, e)

        End Sub

        ''' <summary>
        ''' Writes each Index as its one-based position in list order, so the third entry gets "3".
        ''' </summary>
        Private Sub SetNumber()
            Dim intTmpObjectCount As Integer = 1

            For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In Me.myMailReceiveSmtpDomain.DomainInfoList
                objMailReceiveSmtpDomainInfo.Index = intTmpObjectCount.ToString()
                intTmpObjectCount = intTmpObjectCount + 1
            Next objMailReceiveSmtpDomainInfo
        End Sub

        '----------------------------------------------------------------------------------------------
        '　機能：編集ボタン押下時の処理
        '----------------------------------------------------------------------------------------------
        '引数　：object：イベントが発生したオブジェクト
        '　　　　EventArgs：イベント
        '----------------------------------------------------------------------------------------------
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Takes the first selected row. Edit is enabled only when exactly one row is selected,
            ' and the double-click and menu handlers go through PerformClick, which does nothing
            ' on a disabled button.
            Dim intRowIndex As Integer = Me.lstSetting.SelectedIndices.Item(0)

            Me.intObjectIndex = Me.GetObjectIndex(Me.lstSetting.Items(intRowIndex))

            ' Kept so that a cancelled dialog can put the entry back as it was before the dialog
            ' opened.
            Dim tmpMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo = Me.GetObject.Copy()

            Dim FSmtpDomainFilterSetting As Network.SmtpSetting.FSmtpDomainFilterSetting = New Network.SmtpSetting.FSmtpDomainFilterSetting(myParameterInfo, myDomainModeType, tmpMailReceiveSmtpDomainInfo)

            '20120824 SMTP受信暗号化 ここから
            FSmtpDomainFilterSetting.EditMailReceiveSmtpDomainInfo = Me.GetObject.Copy
            ' On OK the dialog's result replaces the entry, the numbers are assigned again and
            ' only this row is redrawn. On Cancel the saved entry is written back and no
            ' DataChanged is raised.
            If FSmtpDomainFilterSetting.ShowDialog = DialogResult.OK Then
                Me.GetObject = FSmtpDomainFilterSetting.EditMailReceiveSmtpDomainInfo.Copy()
                Me.SetNumber()
                Me.DispListViewItem(Me.lstSetting.Items(intRowIndex))
                Me.lstSetting.Focus()
                '20120824 SMTP受信暗号化 ここまで
                Me.SetButtonsEnabled()

                RaiseEvent DataChanged(Me, e)
            Else
                '20111028 セッションダイアログでキャンセルした場合はデータを編集前に戻す 追加 ここから
                Me.GetObject = tmpMailReceiveSmtpDomainInfo
                '20111028 セッションダイアログでキャンセルした場合はデータを編集前に戻す 追加 ここまで
            End If

            ' The modal dialog is disposed here whichever way it was closed.
            FSmtpDomainFilterSetting.Dispose()
            FSmtpDomainFilterSetting = Nothing

        End Sub

        ''' <summary>
        ''' Each change of selection brings the Add, Edit and Delete states up to date.
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Call SetButtonsEnabled()
        End Sub

        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
            btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            btnDelete_Acs.PerformClick()
        End Sub

        ''' <summary>
        ''' Only signals the change; GetData or GetValue later writes the check box state into the
        ''' domain object.
        ''' </summary>
        Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region

#Region "Enum"
        ''' <summary>
        ''' Selects which of DomainFilter's two domain objects, AdmissionDomain or RejectionDomain,
        ''' this control works on, and with it the resource prefix for the menu texts.
        ''' </summary>
        Public Enum DomainModeType
            Admission
            Rejection
        End Enum
#End Region
    End Class
End Namespace
