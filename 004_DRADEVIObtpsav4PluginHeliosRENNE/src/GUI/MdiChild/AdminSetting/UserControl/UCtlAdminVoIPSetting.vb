' Edits a VoIP fax setting in a Windows Forms user control. The control holds four line
' checkboxes, a DTS checkbox, an error-page redial value, and a ListView of per-line fax
' parameters. InitControl must run first, because it builds the list columns, the counter format
' and the message box, and it resets the inputs that SetData then fills from a setting object
' whose line list it pads to four entries. Rows carry their 0-based LineList position in Tag. The
' shared fields intObjectIndex and Index serve as the cursor for GetObject and as the running row
' number written by GetItemData. Edits go through a dialog that works on a copy, deletes reset a
' line to fixed values, and input changes, edits and deletes raise DataChanged, while GetData,
' GetValue, GetOriginalValue and GetText read the state back out.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminVoIPSetting

    ''' <summary>
    ''' Item numbers for each value: GetItemData switches on them and CListColumn carries them as
    ''' ItemNo. Display order is the order CreateListColumns adds them, so V17 Tx (5) appears fourth
    ''' and ECM (3) last.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_V8V34PROTOCOLTX As Integer = 1
    Private Const SUBITEM_V8V34PROTOCOL As Integer = 2
    Private Const SUBITEM_ECM As Integer = 3
    Private Const SUBITEM_V17RXMAXSPEED As Integer = 4
    Private Const SUBITEM_V17TXMAXSPEED As Integer = 5
    Private Const SUBITEM_CORDINGABILITY As Integer = 6

#Region " メンバ宣言 "

    ''' <summary>
    ''' Working setting. SetData keeps the caller's object itself, so padding and line edits change
    ''' the caller's LineList directly.
    ''' </summary>
    Private myVoIPSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting
    ''' <summary>
    ''' Copy taken in SetData. GetValue falls back to it when the controls are disabled, and
    ''' GetOriginalValue always serializes it.
    ''' </summary>
    Private myOriginalVoIPSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting
    Private myParameterInfo As CParameterInfo

    ''' <summary>
    ''' Passed unchanged to the line edit dialog.
    ''' </summary>
    Private objDefineItems As CLine
    Private myListColumnCollection As CListColumnCollection
    ''' <summary>
    ''' Format string for the counter label, loaded in InitControl; DispCounter fills it with the
    ''' entry count and 4.
    ''' </summary>
    Private myDispCounterResource As String
    Private myDataCount As Integer
    ''' <summary>
    ''' Created in InitControl and used for the delete confirmation.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox
    Private myDeviceInfo As DataObjectV719.CDevice

    ''' <summary>
    ''' Raised on checkbox or redial text changes, after an accepted edit and after a delete. It
    ''' also fires when SetData assigns values that differ from the current ones.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' Stores the parameter info before InitializeComponent creates the controls; InitControl later
    ''' replaces it with the one it receives.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)

        myParameterInfo = _ParameterInfo
        InitializeComponent()

    End Sub

#End Region


#Region "プロパティ"

#End Region

#Region "データの設定／取得"

    Public Sub SetData(ByVal _VoIPSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting)
        '================================================
        '機能：データを設定する
        '引数：_VoIPSetting：デバイス設定
        '戻値：なし
        '================================================

        Dim lineCount As Integer = 0

        ' 元デバイス設定を保持する
        myOriginalVoIPSetting = _VoIPSetting.Copy()
        ' デバイス設定を保持する
        myVoIPSetting = _VoIPSetting

        ' The copy above is taken before the padding below, so the original keeps the list length
        ' as received. The count is read here, before any lines are added.
        lineCount = myVoIPSetting.LineList.Count

        ' Assigning Checked or Text can raise the change handlers at the end of the class, and so
        ' DataChanged, while data is being loaded.
        chkLine1_Acs.Checked = _VoIPSetting.IsLine1
        chkLine2_Acs.Checked = _VoIPSetting.IsLine2
        chkLine3_Acs.Checked = _VoIPSetting.IsLine3
        chkLine4_Acs.Checked = _VoIPSetting.IsLine4

        ctlErrorPageReDial.Text = _VoIPSetting.ErrorPageReDial

        chkDTS_Acs.Checked = _VoIPSetting.IsDTS

        ' These two flags are only displayed: SetControlDisable disables their boxes and GetData
        ' does not write them back.
        chkDTSFunctionAdminDips_Acs.Checked = _VoIPSetting.IsDTSFunctionAdminDips
        chkECMFunctionAdminDips_Acs.Checked = _VoIPSetting.IsECMFunctionAdminDips

        '### 20140811 印刷先登録設定不具合修正対応 CHANGE START
        If lineCount < 4 Then
            ' Pads LineList with blank lines up to four. For example, one existing line gives a
            ' loop of 0 To 2, adding three lines; a list already at four or more is left as it is.
            For i As Integer = 0 To (4 - lineCount) - 1
                Dim objLine As New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine
                myVoIPSetting.LineList.Add(objLine)
            Next
        End If
        '### 20140811 印刷先登録設定不具合修正対応 CHANGE E N D

        ' コントロールの制御
        SetControlDisable()

        '印刷先登録一覧表示
        DispListView()

        DispCounter()

    End Sub

    Public Sub GetData(ByRef _VoIPSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting)
        '================================================
        '機能：データを取得する
        '引数：_VoIPSetting:機器設定
        '戻値：なし
        '================================================

        _VoIPSetting.IsLine1 = chkLine1_Acs.Checked
        _VoIPSetting.IsLine2 = chkLine2_Acs.Checked
        _VoIPSetting.IsLine3 = chkLine3_Acs.Checked
        _VoIPSetting.IsLine4 = chkLine4_Acs.Checked

        _VoIPSetting.IsDTS = chkDTS_Acs.Checked

        _VoIPSetting.ErrorPageReDial = ctlErrorPageReDial.Text

        ' Assigns the working list by reference, so the target and this control then share one
        ' list object.
        _VoIPSetting.LineList = myVoIPSetting.LineList

    End Sub

    Public Function GetValue() As String
        '================================================
        '機能：現在の設定値リストを返す
        '引数：なし
        '戻値：リスト(String)
        '================================================
        If chkLine1_Acs.Enabled Then
            ' The enabled state of the first line checkbox decides the source. When enabled, the
            ' edited values are returned; otherwise the setting is returned as SetData received
            ' it.
            Return CreateValueList(myVoIPSetting)
        End If
        Return CreateValueList(myOriginalVoIPSetting)

    End Function

    Private Function CreateValueList(ByVal _VoIPSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CVoIPSetting) As String
        '================================================
        '機能：設定値のリストを返す
        '引数：_VoIPSetting:機器設定
        '戻値：設定値リスト(String)
        '================================================

        Dim lineCountVal As String = ""
        Dim entryVal As String = ""

        ' Output layout is the count, then the six header values, then seven values per line, each
        ' value followed by a comma. For example, four lines give "4," plus 34 values, ending in a
        ' comma. A missing list yields only "0," with none of the header values.
        If _VoIPSetting.LineList Is Nothing Then
            lineCountVal = "0"
            Return lineCountVal & "," & entryVal
        End If

        ' ---- LineListはリストで生成する
        entryVal = entryVal & _VoIPSetting.Line1 & ","
        entryVal = entryVal & _VoIPSetting.Line2 & ","
        entryVal = entryVal & _VoIPSetting.Line3 & ","
        entryVal = entryVal & _VoIPSetting.Line4 & ","
        entryVal = entryVal & _VoIPSetting.DTS & ","
        entryVal = entryVal & _VoIPSetting.ErrorPageReDial & ","

        lineCountVal = _VoIPSetting.LineList.Count.ToString
        ' The per-line order here (Entry, the two protocols, V17 Rx before Tx, coding, ECM)
        ' differs from the column order on screen.
        For Each _Line As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine In _VoIPSetting.LineList
            entryVal = entryVal & _Line.Entry & ","
            entryVal = entryVal & _Line.V8V34ProtocolTx & ","
            entryVal = entryVal & _Line.V8V34Protocol & ","
            entryVal = entryVal & _Line.V17RxMaxSpeed & ","
            entryVal = entryVal & _Line.V17TxMaxSpeed & ","
            entryVal = entryVal & _Line.CordingAbility & ","
            entryVal = entryVal & _Line.ECM & ","
        Next

        Return lineCountVal & "," & entryVal

    End Function

    Public Function GetOriginalValue() As String
        '================================================
        '機能：保存されている設定値リストを返す
        '引数：なし
        '戻値：リスト(String)
        '================================================

        Return CreateValueList(myOriginalVoIPSetting)

    End Function

    Public Function GetText() As String
        '================================================
        '機能：画面表示に使用するテキストを返す
        '引数：なし
        '戻値：画面表示用テキスト(String)
        '================================================

        Dim text As String = ""

        ' A disabled control reports the parameter's no-setting message instead of its values.
        If Me.Enabled = True Then

            ' Each item is label=value followed by ", ", except the DTS item, which comes last and
            ' has no separator. For example, four unchecked lines give four Disable items, then
            ' the redial item, then DTS.
            If chkLine1_Acs.Checked = True Then
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line1", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Enable", "", "") & ", "
            Else
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line1", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Disable", "", "") & ", "
            End If
            If chkLine2_Acs.Checked = True Then
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line2", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Enable", "", "") & ", "
            Else
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line2", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Disable", "", "") & ", "
            End If
            If chkLine3_Acs.Checked = True Then
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line3", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Enable", "", "") & ", "
            Else
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line3", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Disable", "", "") & ", "
            End If
            If chkLine4_Acs.Checked = True Then
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line4", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Enable", "", "") & ", "
            Else
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.Line4", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Disable", "", "") & ", "
            End If

            ' The redial value is copied as typed, not looked up through a resource.
            text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.ErrorPageReDial", "", "") & "=" & ctlErrorPageReDial.Text & ", "

            If chkDTS_Acs.Checked = True Then
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.DTS", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoUse", "", "")
            Else
                text = text & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.ColumnName.DTS", "", "") & "=" & Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoNotUse", "", "")
            End If

            Return text

        Else
            Return myParameterInfo.GetNoSettingMessage

        End If

    End Function

#End Region

#Region "初期化イベント"

    Public Sub InitControl(ByVal objDefineErrorPageReDial As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByRef objToolTip As ToolTip, _
                           objParameterInfo As CParameterInfo)
        '================================================
        '機能：画面上のコントロールを初期化する
        '引数：objDefineItems:定義情報
        '      objToolTip:ToolTipコントロール
        '戻値：なし
        '================================================
        myParameterInfo = objParameterInfo

        'インターフェース一覧のカラム設定
        CreateListColumns()
        'インターフェース一覧初期化
        InitListView()

        '印刷先登録一覧を更新
        UpDateListView()


        ' SetData depends on this method having run first: DispListView reads
        ' myListColumnCollection and DispCounter reads myDispCounterResource, both set here.
        myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)
        myDispCounterResource = Library.CResource.GetResource("Disp_Counter", "", "")

        'チェックボックス初期化
        GUI.UserComponent.CCheckBox.InitControl(chkLine1_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkLine2_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkLine3_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkLine4_Acs, objToolTip)

        GUI.UserComponent.CCheckBox.InitControl(chkDTS_Acs, objToolTip)

        '入力欄初期化
        ctlErrorPageReDial.InitControl(objDefineErrorPageReDial, _
                                          GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                          lbIErrorPageReDial_Acs, _
                                          ctlErrorPageReDial.lblSupplement, _
                                          objToolTip)

        'チェックボックス初期化
        GUI.UserComponent.CCheckBox.InitControl(chkECMFunctionAdminDips_Acs, objToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkDTSFunctionAdminDips_Acs, objToolTip)

        ' Resets the inputs to defaults. Because SetData overwrites them, InitControl has to run
        ' before SetData or the loaded values are lost.
        chkLine1_Acs.Checked = False
        chkLine2_Acs.Checked = False
        chkLine3_Acs.Checked = False
        chkLine4_Acs.Checked = False

        chkDTS_Acs.Checked = False
        ctlErrorPageReDial.Text = "0"
        lblCount.Visible = True
        'コンテキストメニュー
        ctmEdit_AcsD.Text = Library.CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ' Context menu captions come from resource keys built from the GetNameSpace prefix plus
        ' the item name.
        ctmRemove.Text = Library.CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")

    End Sub

    Private Sub CreateListColumns()
        '================================================
        '機能：ListViewのカラムを作成する
        '引数：なし
        '戻値：なし
        '================================================


        myListColumnCollection = New CListColumnCollection

        ' Each column pairs an item number with a header and a width. Its position in this
        ' collection is its display position, and DispListView indexes by that position.
        myListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, _
                                                   Library.CResource.GetResource("ColumnName_Number", "", ""), _
                                                   30, _
                                                   HorizontalAlignment.Left, _
                                                   True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_V8V34PROTOCOLTX, _
                                                   Library.CResource.GetResource("ColumnName_V8V34ProtocolTx", "", ""), _
                                                   120, _
                                                   HorizontalAlignment.Left, _
                                                   True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_V8V34PROTOCOL, _
                                                   Library.CResource.GetResource("ColumnName_V8V34Protocol", "", ""), _
                                                   120, _
                                                   HorizontalAlignment.Left, _
                                                   True))
        ' V17 Tx is added before Rx, and ECM last, so display order does not follow item-number
        ' order.
        myListColumnCollection.Add(New CListColumn(SUBITEM_V17TXMAXSPEED, _
                                                   Library.CResource.GetResource("ColumnName_V17TxMaxSpeed", "", ""), _
                                                   120, _
                                                   HorizontalAlignment.Left, _
                                                   True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_V17RXMAXSPEED, _
                                                   Library.CResource.GetResource("ColumnName_V17RxMaxSpeed", "", ""), _
                                                   120, _
                                                   HorizontalAlignment.Left, _
                                                   True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_CORDINGABILITY, _
                           Library.CResource.GetResource("ColumnName_CordingAbility", "", ""), _
                           120, _
                           HorizontalAlignment.Left, _
                           True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_ECM, _
                           Library.CResource.GetResource("ColumnName_VoIPECM", "", ""), _
                           120, _
                           HorizontalAlignment.Left, _
                           True))

    End Sub

    ''' <summary>
    ''' Applies the shared list style with EditContextMenu, then rebuilds the columns.
    ''' </summary>
    Private Sub InitListView()

        Library.CFormUtility.SetListViewStyle(lstLineList, EditContextMenu, Nothing, False)

        '一覧のカラムを再設定
        ResetListColumns()

    End Sub

    Private Sub ResetListColumns()
        '================================================
        '機能：ListViewのカラムを再設定する
        '引数：なし
        '戻値：なし
        '================================================

        Dim columns As System.Windows.Forms.ListView.ColumnHeaderCollection = lstLineList.Columns
        ' ListView.Clear removes columns as well as items. The columns reference taken above is
        ' still the control's collection and is refilled in collection order.
        lstLineList.Clear()

        For Each objColumn As CListColumn In myListColumnCollection
            objColumn.AddColumn(columns)
        Next

    End Sub

#End Region


    Public Sub DispListView()
        '================================================
        '機能：印刷宛先一覧情報をListViewに表示する
        '引数：なし
        '戻値：なし
        '================================================
        Dim intSubItem As Integer
        Dim objListItem As ListViewItem

        ' Counts the displayed rows; each row's Tag stores its 0-based LineList position, which
        ' holds because IsView accepts every line.
        Dim intIndex As Integer = 0

        Me.Cursor = Cursors.WaitCursor

        '表示開始
        lstLineList.BeginUpdate()

        '表示クリア
        lstLineList.Items.Clear()

        '--- 表示直前で行う場合ソートから対処
        lstLineList.ListViewItemSorter = Nothing

        '一覧再表示
        If myVoIPSetting.LineList.Count <> 0 Then
            '数を数えるためIndexを初期化
            Index = 0
            '--- 対象印刷宛先一覧分実行
            For Each Line As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine In myVoIPSetting.LineList
                ' The number column must be read first and once per line. GetItemData increments
                ' the shared Index and writes it back into Line.Index, so with Index zeroed above,
                ' four lines show 1 to 4 and keep those numbers for the edit dialog caption.
                If IsView(Line) Then
                    '一覧に追加   
                    objListItem = lstLineList.Items.Add(GetItemData(Line, myListColumnCollection(SUBITEM_NUMBER).ItemNo).ToString)
                    'サブアイテム設定
                    For intSubItem = SUBITEM_V8V34PROTOCOLTX To myListColumnCollection.Count - 1
                        ' Walks collection positions 1 to Count-1 and asks for each column's
                        ' ItemNo, so the text lands in display order.
                        objListItem.SubItems.Add(GetItemData(Line, myListColumnCollection(intSubItem).ItemNo))
                    Next
                    '--- データインデックスを設定(元一覧に対するインデックス)
                    objListItem.Tag = intIndex
                    intIndex += 1
                End If
            Next
        End If


        '表示終了
        lstLineList.EndUpdate()

        '一覧の選択設定待ちの場合の処理
        If lstLineList.Items.Count > 0 AndAlso lstLineList.SelectedItems.Count = 0 Then
            ' Items were cleared above, so nothing is selected at this point, and a non-empty list
            ' always ends with its first row selected.
            lstLineList.Items(0).Selected = True
        End If

        SetButtonsEnabled()
        Me.Cursor = Cursors.Default

        DispCounter()

    End Sub

    ''' <summary>
    ''' Shows the entry count against a fixed capacity of four. For example, two lines with IsEntry
    ''' give the format arguments "2" and "4".
    ''' </summary>
    Private Sub DispCounter()
        myDataCount = GetDataCount()
        lblDispCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, 4.ToString)
    End Sub

    ''' <summary>
    ''' Counts only lines flagged IsEntry, not all rows; a missing list counts as 0.
    ''' </summary>
    Private Function GetDataCount() As Integer
        Dim cnt As Integer = 0
        If myVoIPSetting.LineList Is Nothing Then
            Return 0
        End If
        For Each line As Object In myVoIPSetting.LineList
            If CType(line, DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine).IsEntry Then
                cnt += 1
            End If
        Next
        Return cnt
    End Function


    ''' <summary>
    ''' Accepts every line, so Tags, LineList positions and row positions all coincide.
    ''' </summary>
    Private Function IsView(ByVal objLine As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine) As Boolean
        Return True
    End Function

    Private Function GetItemData(ByVal objLine As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine, _
                                 ByVal intItemNo As Integer, _
                                 Optional ByVal oPermanentFax As DataObjectV719.Device.AdminSetting.Permanent.CPermanentFax = Nothing) As String
        '================================================
        '機能：印刷宛先の指定された項目の情報を返す
        '引数：objLine:出力ポート印刷宛先情報
        '      intItemNo:項目番号
        '戻値：指定項目の情報
        '================================================

        Select Case intItemNo
            ' Side effect: increments the shared Index and stores it in the line's Index. Callers
            ' therefore zero Index before a pass and request this column once per line.
            Case SUBITEM_NUMBER
                objLine.Index.PadLeft(2, "0")
                Index += 1
                objLine.Index = Index.ToString()
                Return Index.ToString()
            ' For the other columns, a line whose IsEntry is false falls out of the Select and
            ' gets "", so an unregistered line shows only its number.
            Case SUBITEM_V8V34PROTOCOLTX
                If objLine.IsEntry Then
                    If (objLine.IsV8V34ProtocolTx) Then
                        Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoUse", "", "")
                    End If
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoNotUse", "", "")
                End If
            Case SUBITEM_V8V34PROTOCOL
                If objLine.IsEntry Then
                    If (objLine.IsV8V34Protocol) Then
                        Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoUse", "", "")
                    End If
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoNotUse", "", "")
                End If
            ' The speed and coding columns show the stored value directly, while the flag columns
            ' map to the DoUse or DoNotUse resource.
            Case SUBITEM_V17TXMAXSPEED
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
                If objLine.IsEntry Then
                    If (objLine.IsECM) Then
                        Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoUse", "", "")
                    End If
                    Return Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.DoNotUse", "", "")
                End If
            Case Else
                Return ""
        End Select

        Return ""
    End Function

    Public Sub SetButtonsEnabled()
        '================================================
        '機能：ボタンの有効/無効を制御する
        '引数：なし
        '戻値：なし
        '================================================
        Select Case lstLineList.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                SetEnabledEditButton(True)
                ' Delete is offered only when the selected line is registered.
                SetEnabledDeleteButton(IsExist_Entry())
            ' With several rows selected, only the edit controls change; delete keeps its previous
            ' state.
            Case Else
                SetEnabledEditButton(False)
        End Select


    End Sub

    ''' <summary>
    ''' True once the list shows four or more rows.
    ''' </summary>
    Private Function IsFull() As Boolean
        If lstLineList.Items.Count < 4 Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Function IsExist_Entry() As Boolean
        '================================================
        '機能：登録されている印刷宛先があるか？
        '引数：なし
        '戻値：True:あり/False:なし
        '================================================
        Dim i As Integer

        'インデックス比較処理変更
        For i = 0 To lstLineList.SelectedItems.Count - 1
            ' Moves the shared intObjectIndex cursor to each selected row's Tag so GetObject reads
            ' that line. The cursor is left on the last row checked.
            intObjectIndex = GetObjectIndex(lstLineList.SelectedItems(i))
            If GetObject.IsEntry Then
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Cursor into LineList shared by GetObject, IsExist_Entry, DispListViewItem and the edit
    ''' handler; set it before each GetObject use.
    ''' </summary>
    Private intObjectIndex As Integer
    ''' <summary>
    ''' Running row number advanced by GetItemData for the number column.
    ''' </summary>
    Private Index As Integer
    ''' <summary>
    ''' Caption suffix for the edit dialog, followed by the line's Index.
    ''' </summary>
    Private Const DispLineNo As String = " - No."

    ''' <summary>
    ''' Reads or replaces the LineList element at intObjectIndex.
    ''' </summary>
    Private Property GetObject() As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine
        Get
            Return myVoIPSetting.LineList(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
            myVoIPSetting.LineList(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the 0-based LineList position that DispListView stored in Tag.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    Private Sub UCtlAdminVoIPSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnEdit_Acs_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit_Acs.Click

        '機能：「編集」ボタン押下処理
        Dim objLineSetting As AdminSetting.Fax.FLineSetting
        Dim intSelectIndex As Integer
        Dim oIndex As Integer

        ' The dialog is created before the Try, and the Finally disposes it whatever the outcome.
        objLineSetting = New AdminSetting.Fax.FLineSetting(myParameterInfo, objDefineItems)

        ' Edit is enabled only when exactly one row is selected, so index 0 is that row.
        intSelectIndex = lstLineList.SelectedIndices(0)

        oIndex = GetObjectIndex(lstLineList.Items(intSelectIndex))

        Try

            'データオブジェクトのセット
            intObjectIndex = intSelectIndex
            ' The row position is used as the cursor, which matches the Tag because every line is
            ' shown. The dialog edits a copy, so Cancel leaves the stored line untouched.
            objLineSetting.EditLine = GetObject.Copy()

            'キャプションの設定
            objLineSetting.Text = objLineSetting.Text & DispLineNo & GetObject.Index


            If objLineSetting.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                ' On OK, the edited copy replaces the list element and is marked as registered.
                ' The list is then rebuilt and renumbered, and DataChanged is raised.
                GetObject = objLineSetting.EditLine
                GetObject.IsEntry = True

                DispListView()
                lstLineList.Focus()

                RaiseEvent DataChanged(Me, e)

                SetButtonsEnabled()


            End If

        Finally
            objLineSetting.Dispose()
            objLineSetting = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the edit button and its context menu item in step.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        btnEdit_Acs.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' Keeps the delete button and its context menu item in step.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        btnDelete_Acs.Enabled = blnEnable
        ctmRemove.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' Refreshes each existing row from its line in place, without rebuilding the list.
    ''' </summary>
    Private Sub UpDateListView()
        '================================================
        '機能：印刷宛先一覧を更新する
        '引数：なし
        '戻値：なし
        '================================================
        For Each objListItem As ListViewItem In lstLineList.Items
            DispListViewItem(objListItem)
        Next
    End Sub


    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        '================================================
        '機能：印刷宛先一覧の指定された項目を再表示する
        '引数：objListViewItem:印刷宛先一覧
        '戻値：なし
        '================================================

        '項目設定
        Dim objLine As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine
        Dim intListSubItem As Integer
        Dim intSubItem As Integer

        ' Sets the shared cursor from the row's Tag before reading the line.
        intObjectIndex = GetObjectIndex(objListViewItem)
        objLine = GetObject

        intListSubItem = SUBITEM_NUMBER

        'サブアイテムに値を設定
        Index = 0
        objListViewItem.SubItems(intListSubItem).Text = GetItemData(objLine, myListColumnCollection(intListSubItem).ItemNo)
        ' Fills the following subitems by collection position, so the row's subitems must already
        ' exist, as DispListView creates them.
        For intSubItem = intListSubItem + 1 To myListColumnCollection.Count - 1

            intListSubItem += 1

            'サブアイテムに値を設定
            objListViewItem.SubItems(intListSubItem).Text = GetItemData(objLine, myListColumnCollection(intSubItem).ItemNo)

        Next

        SetButtonsEnabled()

        DispCounter()

    End Sub


    ''' <summary>
    ''' Context menu entries reuse the button handlers, so the same enabled rules and code apply.
    ''' </summary>
    Private Sub ctmEdit_Click(sender As System.Object, e As System.EventArgs) Handles ctmEdit_AcsD.Click

        btnEdit_Acs.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(sender As System.Object, e As System.EventArgs) Handles ctmRemove.Click

        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub btnDelete_Acs_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete_Acs.Click

        '機能：「削除」ボタン押下処理
        Dim objLine As New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine
        Dim intSelectedIndex As Integer

        ' The delete runs only after the user confirms with Yes.
        If myMessageBox.ShowYesNoMsg("Message_ClearItem") = System.Windows.Forms.DialogResult.Yes Then

            ' The row position is captured before DispListView rebuilds the list and reselects the
            ' first row, so the same row can be selected again below. Rows are never removed, so
            ' the position stays valid.
            intSelectedIndex = lstLineList.SelectedIndices(0)

            If lstLineList.SelectedItems.Count > 0 Then

                ' The row position indexes LineList directly, which matches because every line is
                ' shown. The line is reset in place and stays in the list.
                objLine = myVoIPSetting.LineList(lstLineList.SelectedItems(0).Index)

                'データの設定
                SetDefault(objLine)

                '再表示
                DispListView()

                RaiseEvent DataChanged(Me, e)

                ' Undoes DispListView's first-row selection and restores the selection to the
                ' reset row.
                lstLineList.SelectedItems.Clear()
                lstLineList.Items(intSelectedIndex).Selected = True
                lstLineList.Items(intSelectedIndex).Focused = True
                lstLineList.Focus()

                SetButtonsEnabled()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writes fixed values into the given line. The object is changed in place, so the element in
    ''' LineList is updated through the shared reference.
    ''' </summary>
    Private Sub SetDefault(ByRef objLine As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine)
        objLine.V8V34Protocol = "Off"
        objLine.V8V34ProtocolTx = "Off"
        objLine.V17TxMaxSpeed = "V17_14400bps"
        objLine.V17RxMaxSpeed = "V17_14400bps"
        objLine.CordingAbility = "MH"
        objLine.ECM = "Off"
        objLine.Entry = "Off"
    End Sub

    ''' <summary>
    ''' Makes the two admin-display boxes read-only; SetData calls this after filling them.
    ''' </summary>
    Private Sub SetControlDisable()
        chkDTSFunctionAdminDips_Acs.Enabled = False
        chkECMFunctionAdminDips_Acs.Enabled = False
    End Sub
    ''' <summary>
    ''' Selection can change by mouse or by keyboard, so both handlers re-evaluate the buttons.
    ''' </summary>
    Private Sub lstLineList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstLineList.MouseUp
        SetButtonsEnabled()
    End Sub

    Private Sub lstLineList_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstLineList.KeyUp
        SetButtonsEnabled()
    End Sub


    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected (enabled and visible), so a
    ''' double-click edits only when edit is allowed.
    ''' </summary>
    Private Sub lstLineList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLineList.DoubleClick
        btnEdit_Acs.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Each line checkbox reports changes through DataChanged, including assignments made by
    ''' SetData.
    ''' </summary>
    Private Sub chkLine1_Acs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLine1_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkLine2_Acs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLine2_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub


    Private Sub chkLine3_Acs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLine3_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkLine4_Acs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLine4_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' DTS listens to CheckStateChanged, which also fires on every change of Checked for a
    ''' two-state box.
    ''' </summary>
    Private Sub chkDTS_Acs_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles chkDTS_Acs.CheckStateChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Handles the redial input's TextChanged, whatever the handler's name says.
    ''' </summary>
    Private Sub lbIErrorPageReDial_Acs_TextChanged(sender As System.Object, e As System.EventArgs) Handles ctlErrorPageReDial.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

#Region "５項目の為の修正"


    ''' <summary>
    ''' Prefix for resource keys; InitControl appends the menu item name to look up each caption.
    ''' </summary>
    Private Function GetNameSpace() As String
        Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.MfpFaxSetting.pnlDetail.grpSetting.ctlVoIPSetting."
    End Function

#End Region


End Class
End Namespace
