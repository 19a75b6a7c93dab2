' A Windows Forms user control for the VoIP part of a device's administrator fax settings: four
' line check boxes, a DTS check box, an error-page redial value, and a list view of up to four
' per-line fax entries. The caller builds it with New, prepares it with InitControl, loads it with
' SetData, then reads it back with GetData or with GetValue and GetOriginalValue as
' comma-separated strings, or with GetText as a readable summary. The list view is rebuilt from
' myVoIPSetting.LineList by DispListView, and each row's Tag holds its position in that list. The
' Index and intObjectIndex fields are shared between methods, so GetObject and GetItemData depend
' on the caller having set them first. Editing opens a line dialog, deleting resets the line to
' defaults, and every user change raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.DevicePermanentSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView


Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminVoIPSetting

#Region "=== 定数"

    ''' <summary>
    ''' Item codes that GetItemData switches on to pick which line property a cell shows; the
    ''' on-screen column order is set by the order of the Add calls in CreateListColumns, not by
    ''' these numbers.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_V8V34PROTOCOLTX As Integer = 1
    Private Const SUBITEM_V8V34PROTOCOL As Integer = 2
    Private Const SUBITEM_ECM As Integer = 3
    Private Const SUBITEM_V17RXMAXSPEED As Integer = 4
    Private Const SUBITEM_V17TXMAXSPEED As Integer = 5
    Private Const SUBITEM_CORDINGABILITY As Integer = 6

#End Region

#Region "=== 変数"
    ''' <summary>
    ''' Working setting that SetData pads to four lines and that the edit and delete handlers change
    ''' through GetObject and LineList.
    ''' </summary>
    Private myVoIPSetting As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting
    ''' <summary>
    ''' Snapshot from SetData, taken before any padding or edits; GetOriginalValue reads it, and
    ''' GetValue falls back to it when chkLine1_Acs is disabled.
    ''' </summary>
    Private myOriginalVoIPSetting As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting
    Private myParameterInfo As CParameterInfo
    Private objDefineItems As Define.Objects.DevicePermanentSetting.Parameter.Fax.CLine
    ''' <summary>
    ''' Column definitions built once by CreateListColumns; DispListView and DispListViewItem walk
    ''' it by position to fill each row's sub-items.
    ''' </summary>
    Private myListColumnCollection As MainControl.CListView.CListColumnCollection
    Private myDispCounterResource As String        'Disp Counterメッセージ
    ''' <summary>
    ''' Holds the number of lines whose IsEntry is set, not the number of rows in the list.
    ''' </summary>
    Private myDataCount As Integer                  'データ数
    Private myMessageBox As Library.CMessageBox
    Private myDeviceInfo As DataObjectV751.CDevice
    '追加 >>
    Private intObjectIndex As Integer
    ''' <summary>
    ''' Running row number that GetItemData increments for each number cell; DispListView and
    ''' DispListViewItem reset it to 0 before numbering.
    ''' </summary>
    Private Index As Integer
    ''' <summary>
    ''' Appended to the edit dialog title before the line's Index, for example "... - No.2".
    ''' </summary>
    Private Const DispLineNo = " - No."
    ''' <summary>
    ''' Raised after each user change (check boxes, redial text, an edit confirmed with OK, a
    ''' delete) so the host can track unsaved changes.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    ' << 追加
#End Region

#Region "=== メソッド"

#Region "=== Public"
    ''' <summary>
    ''' Both values are stored before InitializeComponent runs; InitControl later replaces
    ''' myParameterInfo with the instance passed to it.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' InitControl must run before this, because DispListView reads myListColumnCollection and
    ''' DispCounter formats myDispCounterResource, and both are created there.
    ''' </summary>
    Public Sub SetData(ByVal _VoIPSetting As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting)
        Dim i As Integer = 0
        ' The snapshot is taken before the padding below, so it keeps the line count the caller
        ' supplied.
        myOriginalVoIPSetting = _VoIPSetting.Copy
        myVoIPSetting = _VoIPSetting
        i = myVoIPSetting.LineList.Count
        ' Setting these controls can fire their change handlers and so raise DataChanged while the
        ' data is being loaded.
        chkLine1_Acs.Checked = _VoIPSetting.IsLine1
        chkLine2_Acs.Checked = _VoIPSetting.IsLine2
        chkLine3_Acs.Checked = _VoIPSetting.IsLine3
        chkLine4_Acs.Checked = _VoIPSetting.IsLine4
        ctlErrorPageReDial.Text = _VoIPSetting.ErrorPageReDial
        chkDTS_Acs.Checked = _VoIPSetting.IsDTS
        chkDTSFunctionAdminDips_Acs.Checked = _VoIPSetting.IsDTSFunctionAdminDips
        chkECMFunctionAdminDips_Acs.Checked = _VoIPSetting.IsECMFunctionAdminDips

        ' Pads the working list up to four blank lines, e.g. one line gives i = 1, so the loop
        ' runs for cnt 0 to 2 and adds three; a list that already has four or more lines is left
        ' as it is.
        If i < 4 Then
            Dim objLinh As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine
            For cnt As Integer = 0 To 4 - i - 1
                objLinh = New DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine
                myVoIPSetting.LineList.Add(objLinh)
            Next
        End If
        ' The two function-display check boxes only show values here; GetData never writes them
        ' back.
        SetControlDisable()

        ' DispListView rebuilds every row and also updates the counter and the button states.
        DispListView()       'ListView表示
        DispCounter()
    End Sub
    ''' <summary>
    ''' Writes the check boxes, DTS and redial text into the target; the line list is handed over as
    ''' the working list, including any blank lines added by SetData.
    ''' </summary>
    Public Sub GetData(ByRef _VoIPSetting As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting)
        _VoIPSetting.IsLine1 = chkLine1_Acs.Checked
        _VoIPSetting.IsLine2 = chkLine2_Acs.Checked
        _VoIPSetting.IsLine3 = chkLine3_Acs.Checked
        _VoIPSetting.IsLine4 = chkLine4_Acs.Checked
        _VoIPSetting.IsDTS = chkDTS_Acs.Checked
        _VoIPSetting.ErrorPageReDial = ctlErrorPageReDial.Text
        _VoIPSetting.LineList = myVoIPSetting.LineList

    End Sub
    ''' <summary>
    ''' The enabled state of chkLine1_Acs picks the source: the current working data when it is
    ''' enabled, otherwise the snapshot taken in SetData.
    ''' </summary>
    Public Function GetValue() As String

        If chkLine1_Acs.Enabled = True Then
            Return CreateValueList(myVoIPSetting)
        Else
            Return CreateValueList(myOriginalVoIPSetting)
        End If
    End Function
    ''' <summary>
    ''' Builds "count," followed by the header fields and then seven fields per line, each ending in
    ''' a comma. The device flags decide which line switches and which lines are written.
    ''' </summary>
    Private Function CreateValueList(ByVal _VoIPSetting As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CVoIPSetting) As String
        Dim strValue As String = ""
        Dim strTemp As String = ""

        ' With no line list the result is only the count "0" and a separator, with no header
        ' fields.
        If _VoIPSetting.LineList Is Nothing Then
            strValue = "0"
        Else
            strTemp += _VoIPSetting.Line1 + ","
            ' Falcon devices and the Sparrow/Helios/Deneb group write only Line1; every other
            ' device also writes Line2 to Line4.
            If Not (myDeviceInfo.IsFalconDevice) AndAlso Not (myDeviceInfo.IsFalconBKDevice) Then
                If Not (myDeviceInfo.IsSparrowHDevice OrElse myDeviceInfo.IsSparrow_MFP_Device OrElse
                        myDeviceInfo.IsSparrowBK_MFP_0_1 OrElse myDeviceInfo.IsSparrow_2_AIO_Device OrElse _
                        myDeviceInfo.IsHeliosRENNEVO_Device OrElse myDeviceInfo.IsDenebDevice) Then
                    strTemp += _VoIPSetting.Line2 + ","
                    strTemp += _VoIPSetting.Line3 + ","
                    strTemp += _VoIPSetting.Line4 + ","
                End If
            End If
            ' DTS and the redial value always follow the line switches, whatever the device type.
            strTemp += _VoIPSetting.DTS + ","
            strTemp += _VoIPSetting.ErrorPageReDial + ","

            ' For non-Falcon devices the count is the full list size, so after SetData padding it
            ' is at least 4.
            strValue = _VoIPSetting.LineList.Count.ToString
            ' Falcon devices report at most one line: the count becomes 1 and only LineList(0) is
            ' written, and an empty list leaves the count at 0.
            If myDeviceInfo.IsFalconDevice OrElse myDeviceInfo.IsFalconBKDevice Then
                Dim cnt As Integer = 1
                If _VoIPSetting.LineList.Count > 0 Then
                    Dim objLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine = _VoIPSetting.LineList(0)
                    strTemp += objLine.Entry + ","
                    ' The per-line order is Entry, V8V34ProtocolTx, V8V34Protocol, V17Rx, V17Tx,
                    ' CordingAbility, ECM, which differs from the column order shown in the list
                    ' view.
                    strTemp += objLine.V8V34ProtocolTx + ","
                    strTemp += objLine.V8V34Protocol + ","
                    strTemp += objLine.V17RxMaxSpeed + ","
                    strTemp += objLine.V17TxMaxSpeed + ","
                    strTemp += objLine.CordingAbility + ","
                    strTemp += objLine.ECM + ","
                    strValue = cnt.ToString
                End If
            Else
                ' Every line is written here, including blank padding lines, so four lines add 28
                ' fields.
                For Each objLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine In _VoIPSetting.LineList
                    strTemp += objLine.Entry + ","
                    strTemp += objLine.V8V34ProtocolTx + ","
                    strTemp += objLine.V8V34Protocol + ","
                    strTemp += objLine.V17RxMaxSpeed + ","
                    strTemp += objLine.V17TxMaxSpeed + ","
                    strTemp += objLine.CordingAbility + ","
                    strTemp += objLine.ECM + ","
                Next
            End If
        End If
        ' Example for a four-line device with four lines: "4," + Line1..Line4 + DTS + redial + 28
        ' line fields, for 35 comma-terminated values after the count.
        Return strValue + "," + strTemp
    End Function
    ''' <summary>
    ''' Always built from the SetData snapshot, whatever the enabled state of the controls, so
    ''' callers can compare it with GetValue.
    ''' </summary>
    Public Function GetOriginalValue() As String
        Return CreateValueList(myOriginalVoIPSetting)
    End Function
    ''' <summary>
    ''' Builds a readable "name=value, " summary from the controls rather than from the data
    ''' objects; when the whole control is disabled it returns the parameter info's no-setting
    ''' message instead.
    ''' </summary>
    Public Function GetText() As String
        If Me.Enabled = True Then
            Dim strInfo As String = ""
            If chkLine1_Acs.Checked Then
                strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line1") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Enable") & ", "
            Else
                strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line1") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Disable") & ", "
            End If

            ' Uses the same device split as CreateValueList, so Line2 to Line4 appear only for the
            ' devices whose value string includes them.
            If Not (myDeviceInfo.IsFalconDevice) AndAlso Not (myDeviceInfo.IsFalconBKDevice) Then
                If Not (myDeviceInfo.IsSparrowHDevice OrElse myDeviceInfo.IsSparrow_MFP_Device OrElse
                        myDeviceInfo.IsSparrowBK_MFP_0_1 OrElse myDeviceInfo.IsSparrow_2_AIO_Device OrElse _
                        myDeviceInfo.IsHeliosRENNEVO_Device OrElse myDeviceInfo.IsDenebDevice) Then
                    If chkLine2_Acs.Checked Then
                        strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line2") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Enable") & ", "
                    Else
                        strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line2") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Disable") & ", "
                    End If

                    If chkLine3_Acs.Checked Then
                        strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line3") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Enable") & ", "
                    Else
                        strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line3") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Disable") & ", "
                    End If

                    If chkLine4_Acs.Checked Then
                        strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line4") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Enable") & ", "
                    Else
                        strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.Line4") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Disable") & ", "
                    End If
                End If
            End If

            ' The redial value is shown exactly as typed in the control, without any resource
            ' lookup.
            strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.ErrorPageReDial") & "=" & ctlErrorPageReDial.Text & ", "

            ' DTS comes last and has no trailing separator, so the summary ends cleanly.
            If chkDTS_Acs.Checked Then
                strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.DTS") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoUse")
            Else
                strInfo &= Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.ColumnName.DTS") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoNotUse")
            End If

            Return strInfo
        Else
            Return myParameterInfo.GetNoSettingMessage
        End If
    End Function

    ''' <summary>
    ''' Sets up the columns, message box, counter text, tool tips and the redial input, then puts
    ''' every control in its default state; the data from SetData is loaded over these defaults.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineErrorPageReDial As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByRef objToolTip As System.Windows.Forms.ToolTip, _
                           ByVal objParameterInfo As CParameterInfo)

        myParameterInfo = objParameterInfo

        'カラム設定
        CreateListColumns()
        InitListView()

        ' ResetListColumns has just cleared the list view, so this loop finds no rows to refresh
        ' at this point.
        UpDateListView()

        'メッセージボックス
        myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)

        'カウンター
        myDispCounterResource = Library.CResource.GetResource("Disp_Counter")

        CCheckBox.InitControl(chkLine1_Acs, objToolTip)
        CCheckBox.InitControl(chkLine2_Acs, objToolTip)
        CCheckBox.InitControl(chkLine3_Acs, objToolTip)
        CCheckBox.InitControl(chkLine4_Acs, objToolTip)
        CCheckBox.InitControl(chkDTS_Acs, objToolTip)

        ' Binds the redial input to its definition item and to its label and supplement label so
        ' the input area can show its range and tips.
        ctlErrorPageReDial.InitControl(objDefineErrorPageReDial, PsaInputText.ControlType.ValueArea, lbIErrorPageReDial_Acs, ctlErrorPageReDial.lblSupplement, objToolTip)

        CCheckBox.InitControl(chkECMFunctionAdminDips_Acs, objToolTip)
        CCheckBox.InitControl(chkDTSFunctionAdminDips_Acs, objToolTip)

        ' Unchecking a box that was checked fires its CheckedChanged handler and raises
        ' DataChanged.
        chkLine1_Acs.Checked = False
        chkLine2_Acs.Checked = False
        chkLine3_Acs.Checked = False
        chkLine4_Acs.Checked = False
        chkDTS_Acs.Checked = False
        ctlErrorPageReDial.Text = "0"

        lblCount.Visible = True

        ctmEdit_AcsD.Text = Library.CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD")
        ctmRemove.Text = Library.CResource.GetResource(GetNameSpace() & "ctmRemove")

    End Sub

#End Region

#Region "=== Private"

#Region "=== 連絡ページ"

    ''' <summary>
    ''' The Add order is the display order. The number column must stay first, because DispListView
    ''' and DispListViewItem read position 0 as the number column and fill positions 1 onward as
    ''' sub-items.
    ''' </summary>
    Private Sub CreateListColumns()
        myListColumnCollection = New MainControl.CListView.CListColumnCollection

        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, _
                                                             Library.CResource.GetResource("ColumnName_Number"), _
                                                             30, _
                                                             HorizontalAlignment.Left, _
                                                             True))

        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_V8V34PROTOCOLTX, _
                                                             Library.CResource.GetResource("ColumnName_V8V34ProtocolTx"), _
                                                             120, _
                                                             HorizontalAlignment.Left, _
                                                             True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_V8V34PROTOCOL, _
                                                             Library.CResource.GetResource("ColumnName_V8V34Protocol"), _
                                                             120, _
                                                             HorizontalAlignment.Left, _
                                                             True))

        ' Tx is added before Rx, so the screen shows the Tx speed first even though the Rx item
        ' code is the lower number.
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_V17TXMAXSPEED, _
                                                             Library.CResource.GetResource("ColumnName_V17TxMaxSpeed"), _
                                                             120, _
                                                             HorizontalAlignment.Left, _
                                                             True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_V17RXMAXSPEED, _
                                                             Library.CResource.GetResource("ColumnName_V17RxMaxSpeed"), _
                                                             120, _
                                                             HorizontalAlignment.Left, _
                                                             True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_CORDINGABILITY, _
                                                             Library.CResource.GetResource("ColumnName_CordingAbility"), _
                                                             120, _
                                                             HorizontalAlignment.Left, _
                                                             True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ECM, _
                                                             Library.CResource.GetResource("ColumnName_VoIPECM"), _
                                                             120, _
                                                             HorizontalAlignment.Left, _
                                                             True))

    End Sub

    ''' <summary>
    ''' Applies the shared list-view style with the edit context menu, then rebuilds the columns.
    ''' </summary>
    Private Sub InitListView()
        Library.CFormUtility.SetListViewStyle(lstLineList, EditContextMenu)
        ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
        Dim objColumns As ListView.ColumnHeaderCollection = lstLineList.Columns

        ' ListView.Clear removes every item as well as every column, so the columns are always
        ' rebuilt on an empty list.
        lstLineList.Clear()
        For Each objListColumn As MainControl.CListView.CListColumn In myListColumnCollection
            objListColumn.AddColumn(objColumns)
        Next
    End Sub
#End Region

#End Region

#End Region
#Region "=== 追加分"

    '*****************************************************************************
    ' 処理概要: ListViewの項目を再表示する
    '*****************************************************************************
    Public Sub DispListView()

        Dim i As Integer
        Dim objItem As ListViewItem
        Dim intControlCount As Integer = 0
        'ウエイトカーソルに変更
        Cursor = Cursors.WaitCursor
        'Controlの再描画を抑止
        lstLineList.BeginUpdate()
        'アイテムの削除
        lstLineList.Items.Clear()

        'ListView のソート指定
        lstLineList.ListViewItemSorter = Nothing

        ' A rebuild clears all rows first, so no row is left selected when the new rows are added.
        If myVoIPSetting.LineList.Count <> 0 Then
            ' Resetting the counter here makes the rebuilt rows numbered 1, 2, 3 and so on from
            ' the first line.
            Index = 0
            Dim cnt As Integer = 0
            'ListViewに項目を追加する
            For Each Item As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine In myVoIPSetting.LineList
                ' IsView accepts every line, so each row's Tag (intControlCount) equals the line's
                ' position in LineList, and GetObjectIndex depends on that.
                If IsView(Item) Then
                    ' On Falcon devices the loop stops after the first line, so only one row is
                    ' shown.
                    If (myDeviceInfo.IsFalconDevice OrElse myDeviceInfo.IsFalconBKDevice) Then
                        If (cnt >= 1) Then
                            Exit For
                        End If
                    End If

                    'アイテムを追加
                    objItem = lstLineList.Items.Add(GetItemData(Item, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                    '各サブアイテムを追加
                    For i = 1 To myListColumnCollection.Count - 1
                        ' Each later column asks GetItemData for the item code stored on that
                        ' column, so a cell's content follows its ItemNo, not its position.
                        objItem.SubItems.Add(GetItemData(Item, myListColumnCollection(i).ItemNo))
                    Next
                    'オブジェクトのインデックスをセット
                    objItem.Tag = intControlCount
                    'インデックスカウントアップ
                    intControlCount = intControlCount + 1
                    cnt += 1
                End If
            Next
        End If

        'Controlの再描画を許可＆再描画
        lstLineList.EndUpdate()
        ' Items.Clear above removed the selection, so after a rebuild the first row is always
        ' selected when the list has rows.
        If lstLineList.Items.Count > 0 AndAlso lstLineList.SelectedItems.Count = 0 Then
            lstLineList.Items(0).Selected = True
        End If

        'ボタンの使用可能
        SetButtonsEnabled()
        'マウスカーソルを通常に戻す
        Cursor = Cursors.Default
        DispCounter()
    End Sub


    '********************************************************************************
    ' 処理概要: カウンタを表示する
    '
    ' 引  数: なし
    '
    ' 戻り値: なし
    '
    ' 機能説明:   -
    '
    ' 備  考:     -
    '********************************************************************************
    Private Sub DispCounter()
        ' Example: two lines marked as entries give the format arguments "2" and "4", with four as
        ' the fixed maximum.
        myDataCount = GetDataCount()
        lblDispCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, (4).ToString)
    End Sub

    '********************************************************************************
    ' 処理概要: データ数を取得する
    '
    ' 引  数: なし
    '
    ' 戻り値: データ数
    '
    ' 機能説明:   -
    '
    ' 備  考:     -
    '********************************************************************************
    Private Function GetDataCount() As Integer
        ' Counts only lines whose IsEntry is set, so blank padding lines are not counted.
        Dim cnt As Integer = 0
        If myVoIPSetting.LineList Is Nothing Then
            Return 0
        End If
        For Each callinfo As Object In myVoIPSetting.LineList
            If CType(callinfo, DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine).IsEntry Then
                cnt = cnt + 1
            End If
        Next
        Return cnt
    End Function

    ''' <summary>
    ''' Accepts every line, so no line is filtered out of the list view.
    ''' </summary>
    Private Function IsView(ByVal objLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine) As Boolean

        Return True
    End Function

    '********************************************************************************
    ' 機能　：項目データをListViewに表示可能な項目に変換する
    '
    ' 引数　：intItemNo:Itemコード
    '
    ' 戻り値：表示用の文字列
    '
    ' 機能説明　：Itemコードをもとに、変換した項目データを返す
    '
    ' 備　考　：
    '********************************************************************************
    Private Function GetItemData(ByVal objLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine, _
                                ByVal intItemNo As Integer, _
                    Optional ByVal oPermanentFax As DataObjectV751.Device.AdminSetting.Permanent.CPermanentFax = Nothing) As String

        ' Returns the text for one cell; all columns except the number column are blank for a line
        ' whose IsEntry is false, and any unknown item code also gives "".
        Select Case intItemNo
            Case SUBITEM_NUMBER
                objLine.Index.PadLeft(2, "0"c)
                ' Renumbers the line as a side effect: the running counter is incremented and
                ' written back into objLine.Index, which btnEdit_Acs_Click later shows in the
                ' dialog title.
                Index = Index + 1
                objLine.Index = Index.ToString
                Return Index.ToString
            Case SUBITEM_V8V34PROTOCOLTX
                ' Yes/no settings are turned into the localized "use"/"do not use" text, and only
                ' for entered lines.
                If objLine.IsEntry AndAlso objLine.IsV8V34ProtocolTx Then
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoUse")
                ElseIf objLine.IsEntry Then
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoNotUse")
                End If
            Case SUBITEM_V8V34PROTOCOL
                If objLine.IsEntry AndAlso objLine.IsV8V34Protocol Then
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoUse")
                ElseIf objLine.IsEntry Then
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoNotUse")
                End If
            Case SUBITEM_V17TXMAXSPEED
                ' Speed and coding values are shown as stored strings without any translation.
                If objLine.IsEntry Then
                    Return objLine.V17TxMaxSpeed
                End If
            Case SUBITEM_V17RXMAXSPEED
                If objLine.IsEntry Then
                    Return objLine.V17RxMaxSpeed
                End If
            Case SUBITEM_CORDINGABILITY
                If objLine.IsEntry Then
                    Return objLine.CordingAbility
                End If
            Case SUBITEM_ECM
                If objLine.IsEntry AndAlso objLine.IsECM Then
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoUse")
                ElseIf objLine.IsEntry Then
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DoNotUse")
                End If
            Case Else
                Return ""
        End Select
        Return ""
    End Function

    '********************************************************************************
    ' 処理概要: ボタンの使用可否を設定する
    '
    ' 引  数: なし
    '
    ' 戻り値: なし
    '
    ' 機能説明:   -
    '
    ' 備  考:     -
    '********************************************************************************
    Public Sub SetButtonsEnabled()
        ' With one row selected, Edit is enabled and Delete only when that line is an entry; with
        ' several rows Edit is disabled and Delete keeps whatever state it had before.
        Select Case lstLineList.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(IsExist_Entry)
            Case Else
                SetEnabledEditButton(False)
        End Select
    End Sub

    Private Function IsFull() As Boolean
        ' True once the list shows four or more rows.
        If lstLineList.Items.Count >= 4 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Side effect: sets intObjectIndex from each selected row's Tag, so GetObject points at the
    ''' last row checked.
    ''' </summary>
    Private Function IsExist_Entry() As Boolean
        Dim intIndexCount As Integer
        For intIndexCount = 0 To lstLineList.SelectedItems.Count - 1
            intObjectIndex = GetObjectIndex(lstLineList.SelectedItems(intIndexCount))
            If GetObject.IsEntry Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Reads or replaces LineList at intObjectIndex; callers must set that field first, and an
    ''' index outside the list makes the access fail.
    ''' </summary>
    Private Property GetObject() As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine
        Get
            Return myVoIPSetting.LineList(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
            myVoIPSetting.LineList(intObjectIndex) = Value
        End Set
    End Property
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Reads back the list position that DispListView stored in the row's Tag.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function
    Private Sub UCtlAdminVoIPSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Edits the selected line in a modal dialog. The dialog works on a copy, so Cancel leaves the
    ''' list unchanged, and OK replaces the list element with the dialog's line.
    ''' </summary>
    Private Sub btnEdit_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_Acs.Click

        Dim objLineSetting As New Fax.FLineSetting(myParameterInfo, objDefineItems)

        ' The row position is used directly as the LineList index, which matches because
        ' DispListView gives each row a Tag equal to its position.
        Dim intObjectIndex As Integer = lstLineList.SelectedIndices(0)
        Dim intListViewIndex As Integer = GetObjectIndex(lstLineList.Items(intObjectIndex))

        Try
            'オブジェクトのインデックスを格納
            Me.intObjectIndex = intObjectIndex

            'コピーを保存
            objLineSetting.EditLine = GetObject.Copy

            'FAX設定タイトルに番号を追加する
            objLineSetting.Text = objLineSetting.Text & DispLineNo & GetObject.Index

            ' Nothing below runs unless the user confirms with OK.
            If objLineSetting.ShowDialog = Windows.Forms.DialogResult.OK Then

                '値の格納
                GetObject = objLineSetting.EditLine
                ' Marking the line as an entry makes its cells show values and counts it in the
                ' counter.
                GetObject.IsEntry = True

                'ListViewの再描画
                DispListView()

                lstLineList.Focus()

                ' Raised only after the rebuild, so listeners see the updated list.
                RaiseEvent DataChanged(Me, e)

                'ボタンの可否設定
                SetButtonsEnabled()
            End If
        Finally
            ' The dialog is always disposed, whether it closed with OK, with Cancel, or with an
            ' exception.
            objLineSetting.Dispose()
            objLineSetting = Nothing

        End Try

    End Sub
    ''' <summary>
    ''' The context-menu item is kept in step with the button; ctmEdit_Click goes through
    ''' PerformClick, which does nothing while the button is disabled.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        btnEdit_Acs.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        btnDelete_Acs.Enabled = blnEnable
        ctmRemove.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' Refreshes the texts of the rows already in the list without adding or removing any.
    ''' </summary>
    Private Sub UpDateListView()
        For Each objItem As ListViewItem In lstLineList.Items
            DispListViewItem(objItem)
        Next
    End Sub
    ''' <summary>
    ''' Rewrites every cell of one existing row from the line its Tag points to, then updates the
    ''' button states and the counter.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim i As Integer
        Dim j As Integer
        Dim objSubItems As ListViewItem.ListViewSubItemCollection = objListViewItem.SubItems
        Dim objItem As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine

        'オブジェクトのインデックスを取得
        intObjectIndex = GetObjectIndex(objListViewItem)

        'オブジェクトから表示用の文字列を取得
        objItem = GetObject

        ' On Falcon devices only the first line is refreshed, matching the single row DispListView
        ' shows.
        If (myDeviceInfo.IsFalconDevice OrElse myDeviceInfo.IsFalconBKDevice) Then
            If (intObjectIndex > 0) Then
                Exit Sub
            End If
        End If

        '各サブアイテムにテキストを設定
        i = 0
        Index = 0
        objSubItems(i).Text = GetItemData(objItem, myListColumnCollection(SUBITEM_NUMBER).ItemNo)
        For j = 1 To myListColumnCollection.Count - 1
            i = i + 1
            objSubItems(i).Text = GetItemData(objItem, myListColumnCollection(j).ItemNo)
        Next

        SetButtonsEnabled()
        DispCounter()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        ' Routed through the button so the button's enabled state also governs the menu item.
        btnEdit_Acs.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        Dim objLine As New DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine
        ' Delete does not remove the line; after the user confirms, the selected line is reset to
        ' defaults, so the list keeps the same number of rows.
        If myMessageBox.ShowYesNoMsg("Message_ClearItem") = DialogResult.Yes Then
            Dim intObjectIndex As Integer = lstLineList.SelectedIndices(0)
            If lstLineList.SelectedItems.Count > 0 Then       'アイテムが選択されているか
                ' The row index is used as the LineList index, which matches the Tag scheme set up
                ' in DispListView.
                objLine = myVoIPSetting.LineList(lstLineList.SelectedItems(0).Index)
                SetDefault(objLine)

                'ListViewの再描画
                DispListView()
                RaiseEvent DataChanged(Me, e)
                lstLineList.SelectedItems.Clear()
                ' DispListView selected row 0, so the deleted row is selected again here to keep
                ' the user's place.
                lstLineList.Items(intObjectIndex).Selected = True
                lstLineList.Items(intObjectIndex).Focused = True
                lstLineList.Focus()
                SetButtonsEnabled()
            End If
        End If
    End Sub

    '********************************************************************************
    ' 機能　：初期設定に戻す
    '
    ' 引数　：なし 　：
    '
    ' 戻り値：なし　
    '
    ' 機能説明　：
    '
    ' 備　考　：
    '********************************************************************************
    Private Sub SetDefault(ByRef objLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine)
        ' Default values for a cleared line; Entry is set to "Off" along with the protocol, speed,
        ' coding and ECM values.
        objLine.V8V34Protocol = "Off"
        objLine.V8V34ProtocolTx = "Off"
        objLine.V17TxMaxSpeed = "V17_14400bps"
        objLine.V17RxMaxSpeed = "V17_14400bps"
        objLine.CordingAbility = "MH"
        objLine.ECM = "Off"
        objLine.Entry = "Off"
    End Sub

    ''' <summary>
    ''' These two check boxes are display-only and are disabled on every SetData call.
    ''' </summary>
    Private Sub SetControlDisable()
        chkDTSFunctionAdminDips_Acs.Enabled = False
        chkECMFunctionAdminDips_Acs.Enabled = False
    End Sub

    Private Sub lstLineList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstLineList.MouseUp
        ' Selection can change by mouse or keyboard, so both release events recalculate the button
        ' states.
        SetButtonsEnabled()
    End Sub

    Private Sub lstLineList_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstLineList.KeyUp
        SetButtonsEnabled()
    End Sub
    Private Sub lstLineList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstLineList.DoubleClick
        ' Reuses the Edit path, so a double-click does nothing while Edit is disabled.
        btnEdit_Acs.PerformClick()
        SetButtonsEnabled()
    End Sub
    Private Sub chkLine1_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLine1_Acs.CheckedChanged
        ' Each line switch reports its change so the host knows there are unsaved changes.
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub chkLine2_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLine2_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub chkLine3_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLine3_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub chkLine4_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLine4_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Uses CheckStateChanged rather than CheckedChanged, but still raises the same DataChanged
    ''' event.
    ''' </summary>
    Private Sub chkDTS_Acs_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDTS_Acs.CheckStateChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Any change in the redial text, whether typed by the user or set by SetData or InitControl,
    ''' raises DataChanged.
    ''' </summary>
    Private Sub lbIErrorPageReDial_Acs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctlErrorPageReDial.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Function GetNameSpace() As String
        ' Prefix joined with a control name to form the resource keys for the context-menu texts
        ' in InitControl.
        Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting.pnlDetail.grpSetting.ctlVoIPSetting."
    End Function
#End Region

End Class

End Namespace
