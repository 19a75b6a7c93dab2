' Shows the IPsec policy entries of a network settings object in a list view, and lets the user
' clear or edit one entry at a time. InitControl must run first. It builds the column collection,
' list view headers, message box and resource strings that SetData and every later refresh rely
' on. SetData keeps the live settings object plus a copy taken at load time. DispListView rebuilds
' the rows from the live list and stores each row's list position in its Tag, which
' DispListViewItem and the GetObject property reach through the shared intObjectIndex field. Edits
' are made in a dialog on copies and written back only on OK, after which DataChanged is raised,
' while GetData and GetValue return the live list when the control is enabled and the load-time
' copy when it is disabled.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>リストビューを表示するコントロール</summary>
''' <remarks>IPセキュリティ IPsecポリシー:一覧表示を行う</remarks>
Public Class UCtlAdminListIpsecPolicy
    Inherits System.Windows.Forms.UserControl

#Region "宣言"

    ''' <summary>リストビューのSubItem用列挙型</summary>
    ''' <remarks>テキストボックスの下層に配置したリストビューに表示する項目を設定</remarks>
    Private Const SUBITEM_NUMBER As Integer = 0

    ''' <summary>
    ''' These constants serve two purposes: they are the ItemNo values handed to GetItemData, and
    ''' because CreateListColumns adds columns in this order, SUBITEM_NUMBER (0) is also the index
    ''' of the first column in myListColumnCollection.
    ''' </summary>
    Private Const SUBITEM_NAME As Integer = 1

    Private Const SUBITEM_PFS As Integer = 2
    Private Const SUBITEM_PROTOCOL As Integer = 3
    Private Const SUBITEM_SA As Integer = 4
    ''' <summary>
    ''' No column is created for this value, so GetItemData never receives it; if it did, the Case
    ''' Else branch would return an empty string.
    ''' </summary>
    Private Const SUBITEM_DETECTION As Integer = 5
    Private Const SUBITEM_ACTION As Integer = 6

    ''' <summary>データ変更を通知するイベント</summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>パラメータ情報</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>スプレッドに値を表示するか</summary>
    Private myDispSpread As CConst.DoDispValueOnSpread

    ''' <summary>機器設定-ネットワーク設定情報</summary>
    Private myTcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral

    ''' <summary>機器設定-ネットワーク設定情報</summary>
    Private myOriginalTcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral

    ''' <summary>リストビューに表示する列情報</summary>
    Private myListColumnCollection As MainControl.CListView.CListColumnCollection

    ''' <summary>メッセージボックス表示クラス</summary>
    Private myMessageBox As Library.CMessageBox

    ''' <summary>カウンタの表示を行うリソース取得情報</summary>
    Private myDispCounterResource As String

    ''' <summary>リストボックスのインデックス</summary>
    Private intObjectIndex As Integer

    ''' <summary>現在の機種がSparrowBKシリーズであるか</summary>
    Private myIsSparrowBKDevice As Boolean

    ''' <summary>現在の機種がSparrowシリーズであるか</summary>
    Private myIsSparrowDevice As Boolean

#End Region

#Region "プロパティ"

    ''' <summary>現在の機種がSparrowBKシリーズであるか</summary>
    Public Property IsSparrowBKDevice() As Boolean
        Get
            Return myIsSparrowBKDevice
        End Get
        Set(ByVal Value As Boolean)
            myIsSparrowBKDevice = Value
        End Set
    End Property

    ''' <summary>現在の機種がSparrowシリーズであるか</summary>
    Public Property IsSparrowDevice() As Boolean
        Get
            Return myIsSparrowDevice
        End Get
        Set(ByVal Value As Boolean)
            ' The Sparrow flag is passed to the FIpsecPolicy dialog's constructor when an entry is
            ' edited.
            myIsSparrowDevice = Value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' InitializeComponent only creates the child controls; InitControl and then SetData must still
    ''' be called before any list, button or data method is used.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

#End Region

#Region "メッセージボックスの表示関連"

    ''' <summary>メッセージボックスに表示する文字列</summary>
    Public Property HelpText() As String
        Get
            ' The help text is stored directly in the lblDetail label, so reading it returns
            ' whatever the label currently shows.
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "コントロールの表示関連"

    ''' <summary>機器設定-IPセキュリティ-IPsec設定をコントロールに設定します。</summary>
    ''' <param name="_TcpipGeneral">機器設定-ネットワーク設定情報</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Sub SetData(ByVal _TcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral)

        '①クラス内のデータを更新
        Me.myTcpipGeneral = _TcpipGeneral

        '②プロパティに保持
        '     機器設定変更前のデータ保存を行う
        Me.myOriginalTcpipGeneral = _TcpipGeneral.Copy()

        '③リストビューの更新
        Me.DispListView()

    End Sub

    ''' <summary>リストビューコントロールにデータを表示します。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Sub DispListView()

        '①初期処理
        '[Declare]
        Dim lngMeItem As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
        ' Each row is built from one CIpsecPolicyInfo: the first column becomes the item text and
        ' every later column is added as a subitem, so subitem positions match
        ' myListColumnCollection indexes.
        Dim lngFLOutIdx As Integer
        Dim lngColIdx As Integer
        Dim objListItem As ListViewItem

        ' lngColIdx counts rows from 0 and is written into each row's Tag; since every list entry
        ' gets a row, the Tag equals the entry's position in IpsecPolicyList.
        lngColIdx = 0

        ' BeginUpdate suppresses repainting while all rows are rebuilt; EndUpdate below must
        ' always follow it, or the list view stays frozen.
        Me.Cursor = Cursors.WaitCursor
        lstSetting.BeginUpdate()

        ' Clearing and removing the sorter keeps rows in list order, which GetObjectIndex,
        ' SetEnabledDeleteButton and the clear handler depend on when they map a row index back to
        ' IpsecPolicyList.
        Me.lstSetting.Items.Clear()
        Me.lstSetting.ListViewItemSorter = Nothing

        '②リストビューに表示する
        If Not Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            '[For]
            For Each lngMeItem In Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList

                '[FOR] リストビュー表示項目類マスターから、表示項目名を取り出してリストビューに一覧表示
                '      リストビュー項目数分繰り返し
                objListItem = lstSetting.Items.Add(Me.GetItemData(lngMeItem, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                '[For]
                For lngFLOutIdx = 1 To myListColumnCollection.Count - 1
                    ' Starts at column 1 because column 0 was already supplied as the item text;
                    ' with six columns this adds five subitems per row.
                    objListItem.SubItems.Add(Me.GetItemData(lngMeItem, Me.myListColumnCollection(lngFLOutIdx).ItemNo))
                Next

                objListItem.Tag = lngColIdx
                lngColIdx += 1
            Next
        End If

        '③リストビューの再描画を開始
        lstSetting.EndUpdate()

        '④リストビュー未選択状態の場合に最初の項目を選択
        If Me.lstSetting.Items.Count > 0 AndAlso Me.lstSetting.SelectedItems.Count = 0 Then
            ' Items.Clear has just removed every selection, so after each rebuild of a non-empty
            ' list the first row becomes selected before the button states are computed.
            Me.lstSetting.Items.Item(0).Selected = True
        End If

        '⑤ボタンの使用、未使用設定
        Me.SetButtonsEnabled()

        '⑥データ件数を求める
        Me.GetDataCount()

        '⑦カウンタの表示、データの登録件数／最大件数で表示
        Me.DispCounter()

        ' GetDataCount must run before DispCounter, because the counter text is formatted from the
        ' myDataCount it sets.
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>カウンタの表示を行います。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub DispCounter()

        'カウンタの表示、データの登録件数／最大件数で表示
        Me.lblCount.Text = String.Format(myDispCounterResource, Me.myDataCount.ToString(), (10).ToString())

    End Sub

    ''' <summary>
    ''' Holds the number of policy entries, including entries not yet entered; a Nothing list counts
    ''' as 0. DispCounter formats it with a fixed maximum of 10, so 3 entries give the arguments "3"
    ''' and "10".
    ''' </summary>
    Private myDataCount As Integer
    ''' <summary>データの件数を求めます。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub GetDataCount()

        '①リストの有無で設定
        If Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            Me.myDataCount = 0
            Exit Sub
        Else
            Me.myDataCount = Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Count
        End If

    End Sub

    ''' <summary>ボタンの使用、未使用設定を行います。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Sub SetButtonsEnabled()

        '①リストビューの選択状態で設定
        Select Case Me.lstSetting.SelectedItems.Count
            ' Buttons follow the selection count: none disables edit and clear, one enables both,
            ' and several enable only clear. SetEnabledEditButton and SetEnabledDeleteButton may
            ' still turn them off.
            Case 0
                '①-2リストビューを選択していない場合
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)

            Case 1
                '①-3リストビューを1項目選択中の場合
                Me.SetEnabledEditButton(True)
                Me.SetEnabledDeleteButton(True)

            ' With several rows selected, editing is off because the edit handler works on only
            ' the first selected index.
            Case Else
                '①-4リストビューを複数選択中の場合
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(True)

        End Select

    End Sub

    ''' <summary>リストビューが満杯かを調べます。</summary>
    ''' <returns>しきい値以下の場合はFalseを返す。リスト一覧の表示上限に達した場合はTrueを返す。</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Function IsFull() As Boolean

        ' Ten rows is the same limit that DispCounter shows as the maximum.
        If Me.lstSetting.Items.Count < 10 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>編集ボタンの使用、未使用を設定します。</summary>
    ''' <param name="blnEnable">使用の場合True、未使用の場合False</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

        ' The IPsec enable flag outranks the requested state: when IPsec is off, the edit button
        ' and its menu item stay disabled whatever blnEnable says.
        Dim blnIpsecIkeEnable As Boolean

        '①IPセキュリティ IPsecの情報を取得
        blnIpsecIkeEnable = Me.myTcpipGeneral.Ipsec.IsEnable

        '②IPsec機能の使用有無で設定する
        If Not blnIpsecIkeEnable Then
            '②-1IPセキュリティ IPsec 機能を使用しない場合は編集不可に設定する
            Me.btnEdit_AcsD.Enabled = False
            Me.ctmEdit_AcsD.Enabled = False

        Else
            '②-2IPセキュリティ IPsec 機能が使用する
            Me.btnEdit_AcsD.Enabled = blnEnable
            Me.ctmEdit_AcsD.Enabled = blnEnable

        End If

    End Sub

    ''' <summary>削除ボタンの使用、未使用を設定します。</summary>
    ''' <param name="blnEnable">使用の場合True、未使用の場合False</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

        ' With a selection, clearing is allowed only when the first selected row's entry is marked
        ' IsEntry, because clearing a blank entry would change nothing. The row index is used as
        ' the IpsecPolicyList index.
        If Me.lstSetting.SelectedItems.Count > 0 Then
            If Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Item(Me.lstSetting.SelectedItems(0).Index).IsEntry Then
                '選択中の項目がエントリー済みの場合のみ削除可能に設定する
                Me.btnClear_Acs.Enabled = blnEnable
                Me.ctmClear_AcsD.Enabled = blnEnable
            Else
                Me.btnClear_Acs.Enabled = False
                Me.ctmClear_AcsD.Enabled = False
            End If
        Else
            ' With no selection, the requested state is applied unchanged; SetButtonsEnabled
            ' passes False in that case.
            Me.btnClear_Acs.Enabled = blnEnable
            Me.ctmClear_AcsD.Enabled = blnEnable
        End If

    End Sub

#End Region

#Region "リストビューの表示関連"

    ''' <summary>リストビューに表示するデータを返します。</summary>
    ''' <param name="objPolicyInfo">リストビュー表示用情報</param>
    ''' <param name="intItemNo">表示項目の番号</param>
    ''' <returns>リストビューに表示するデータ</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Function GetItemData(ByVal objPolicyInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo, ByVal intItemNo As Integer) As String

        ' These receive the parsed reference numbers. Integer.TryParse leaves them at 0 on
        ' failure, and 0 fails the range check below.
        Dim intCorrespondencePartAddressNo, intProtocolAssignNo, intIpsecSaNo As Integer
        ' IsName is False when the name is empty or only whitespace; it is used only to blank the
        ' Action column.
        Dim IsName As Boolean = True

        '①情報名称が無い場合
        If objPolicyInfo.Name = "" OrElse objPolicyInfo.Name.Trim.Length <= 0 Then
            IsName = False
        End If


        ' intItemNo is a column ItemNo, not a column position, so the branch is chosen by meaning
        ' even if the column order changes.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                '①-1No.の場合はそのまま返す
                Return objPolicyInfo.Index

            Case SUBITEM_NAME
                '①-2名称の場合はそのまま返す
                Return objPolicyInfo.Name

            ' The PFS column shows the name of the referenced correspondence-part address entry,
            ' not the reference number stored in the policy.
            Case SUBITEM_PFS
                '②通信相手アドレス情報
                '①-2 通信相手アドレス情報の場合は、対象のIPセキュリティ通信相手アドレスの該当する情報を返す
                If objPolicyInfo.IsEntry Then
                    ' Reference numbers are 1-based and valid from 1 to 10; for example "3" reads
                    ' PfsInfoList(2), while "0", "11" or non-numeric text gives an empty cell. The
                    ' plain And evaluates every operand, which is harmless here because a failed
                    ' parse yields 0.
                    If Integer.TryParse(objPolicyInfo.CorrespondencePartAddressNo, intCorrespondencePartAddressNo) And 0 < intCorrespondencePartAddressNo And 11 > intCorrespondencePartAddressNo Then
                        ' A reference to an address slot that has not been entered also shows as
                        ' empty rather than showing a stale name.
                        If Me.myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(intCorrespondencePartAddressNo - 1).IsEntry Then
                            Return Me.myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(intCorrespondencePartAddressNo - 1).Name
                        Else
                            Return ""
                        End If
                    Else
                        Return ""
                    End If

                Else
                    '①-2 エントリーしていない場合は空白を返す
                    Return ""
                End If

            Case SUBITEM_PROTOCOL
                '③プロトコルアサイン情報
                '①-2 プロトコルアサイン情報の場合は、対象のIPセキュリティプロトコルアサイン情報の該当する情報を返す
                If objPolicyInfo.IsEntry Then
                    ' Same 1-to-10 rule as the PFS column: ProtocolAssignNo "1" reads
                    ' ProtocolAssignList(0).
                    If Integer.TryParse(objPolicyInfo.ProtocolAssignNo, intProtocolAssignNo) And 0 < intProtocolAssignNo And 11 > intProtocolAssignNo Then
                        If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intProtocolAssignNo - 1).IsEntry Then
                            Return Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intProtocolAssignNo - 1).Name
                        Else
                            Return ""
                        End If
                    Else
                        Return ""
                    End If
                Else
                    Return ""
                End If

            Case SUBITEM_SA
                '④SA情報
                '①-2 SA情報の場合は、対象のIPセキュリティSA情報の該当する情報を返す
                If objPolicyInfo.IsEntry Then
                    ' Same 1-to-10 rule: IpsecSaNo "10" reads IpsecSaInfoList(9), the last slot.
                    If Integer.TryParse(objPolicyInfo.IpsecSaNo, intIpsecSaNo) And 0 < intIpsecSaNo And 11 > intIpsecSaNo Then
                        If Me.myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intIpsecSaNo - 1).IsEntry Then
                            ' The SA name is shown only for the "Protect" action; an entry with
                            ' "Pass" keeps its SA number but shows an empty SA cell.
                            If objPolicyInfo.Action.Equals("Protect") Then
                                Return Me.myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(intIpsecSaNo - 1).Name
                            Else
                                Return ""
                            End If
                        Else
                            Return ""
                        End If
                    Else
                        Return ""
                    End If
                Else
                    Return ""
                End If

            Case SUBITEM_ACTION
                ' Entries without a usable name show no action text even if Action holds a value.
                If IsName = False Then
                    Return ""
                End If
                '⑦アクション
                '①-2 アクションの場合は該当するリソースを返す
                Select Case objPolicyInfo.Action
                    ' Each known action string is shown through its own resource text, and the
                    ' comparison is case-sensitive.
                    Case "Doscard"
                        Return Library.CResource.GetResource("IpsecPolicy_Action_Doscard", "", "")
                    Case "Pass"
                        Return Library.CResource.GetResource("IpsecPolicy_Action_Pass", "", "")
                    Case "Protect"
                        Return Library.CResource.GetResource("IpsecPolicy_Action_Protect", "", "")
                    Case "Reject"
                        Return Library.CResource.GetResource("IpsecPolicy_Action_Reject", "", "")
                End Select

            ' Covers ItemNo values with no branch above, such as SUBITEM_DETECTION.
            Case Else
                Return ""

        End Select

        ' Reached only when the Action column's inner Select matches none of the four strings, so
        ' an unknown action shows as empty.
        Return ""

    End Function

    ''' <summary>リストビューに表示するかを返します。</summary>
    ''' <param name="objIpsecPolicyInfo">IPセキュリティIPsecの情報</param>
    ''' <returns>表示する場合はTrue</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Function IsView(ByVal objIpsecPolicyInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo) As Boolean

        Return True

    End Function

    ''' <summary>リストビューを更新します。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub UpDateListView()

        '①初期処理
        '[Declare]
        Dim objListViewItem As ListViewItem

        '②リストビュー値の更新
        For Each objListViewItem In lstSetting.Items
            ' Refreshes every existing row in place without rebuilding the rows. Each call also
            ' reruns SetButtonsEnabled, once per row.
            Me.DispListViewItem(objListViewItem)
        Next

    End Sub

    ''' <summary>リストビューの値を表示します。</summary>
    ''' <param name="objListViewItem">表示する対象のListViewItemオブジェクト</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        '①初期処理
        '[Declare]
        Dim objPolicyInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
        ' The row must already have one subitem per column, as DispListView creates them;
        ' otherwise the SubItems index below fails.
        Dim lngIdx As Integer
        Dim lngIdxItem As Integer

        'オブジェクトインデックスの取得
        intObjectIndex = GetObjectIndex(objListViewItem)

        'オブジェクトの取得
        objPolicyInfo = Me.GetObject

        '[FOR] リストビュー表示項目分
        lngIdxItem = 0
        ' GetObjectIndex has set intObjectIndex from the row's Tag just above, so GetObject
        ' returns the entry belonging to this row.
        objListViewItem.SubItems(lngIdxItem).Text = Me.GetItemData(objPolicyInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo)
        For lngIdx = 1 To myListColumnCollection.Count - 1
            '①-1リストビュー表示値をセット
            lngIdxItem += 1
            objListViewItem.SubItems(lngIdxItem).Text = Me.GetItemData(objPolicyInfo, myListColumnCollection(lngIdx).ItemNo)

        Next

        'ボタンの活性/非活性制御
        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>現在選択されている行のインデックスを返します。</summary>
    ''' <param name="intListViewItem">リスビューの子アイテム</param>
    ''' <returns>現在選択されている行のインデックス</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

        '①オブジェクトのインデックスを返す
        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''' <summary>
    ''' Reads and writes IpsecPolicyList at the shared intObjectIndex, so callers must set that
    ''' field first, as DispListViewItem and the edit handler do. The setter replaces the whole list
    ''' element.
    ''' </summary>
    Private Property GetObject() As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
        Get
            Return Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Item(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)
            Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Item(intObjectIndex) = Value
        End Set
    End Property

#End Region

#Region "設定情報取得関連"

    ''' <summary>機器設定-IPセキュリティ-IPsec設定を取得します。</summary>
    ''' <param name="_TcpipGeneral">機器設定-ネットワーク設定情報</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Sub GetData(ByRef _TcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral)

        ' When the control is disabled, the caller gets the load-time list from SetData, so edits
        ' made before it was disabled are not handed out.
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList = Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
        Else
            _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList = Me.myOriginalTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
        End If

    End Sub

    ''' <summary>コントロールに表示されている内容を返します。</summary>
    ''' <returns>コントロールの表示内容</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Function GetText() As String

        'エントリー済みの項目があるかを調べる
        Dim intCount As Integer
        ' Reports "set" as soon as one entry is marked IsEntry. A missing list, an empty list or a
        ' list with no entered entries all give the "not set" text.
        If Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            Return Library.CResource.GetResource("Ipsec_Item_NoSetting", "", "")
        End If
        For intCount = 0 To Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Count - 1
            If Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Item(intCount).IsEntry Then
                Return Library.CResource.GetResource("Ipsec_Item_Setting", "", "")
            End If
        Next

        Return Library.CResource.GetResource("Ipsec_Item_NoSetting", "", "")

    End Function

    ''' <summary>機器設定のIPセキュリティ-IPsecの設定値を文字列に変換して返します。</summary>
    ''' <param name="_TcpipGeneral">機器設定-ネットワーク設定情報</param>
    ''' <returns>IPセキュリティ-IPsecの値をコピーした文字列</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Function CreateValueList(ByVal _TcpipGeneral As DataObjectV751.Device.AdminSetting.Network.CTcpipGeneral) As String

        '①初期処理
        Dim strCount As String = ""
        ' The result is the total entry count followed by one comma-terminated field group per
        ' entry. For two entries, the first entered as name A, numbers 1, 2, 3 and action Protect
        ' and the second not entered, the result is "2,True,A,1,2,3,Protect,False,".
        Dim strValueList As String = ""
        Dim strValue As String
        Dim objPolicyInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo

        '②IPセキュリティIPsecポリシー情報が設定されていない場合、カウントを零とする
        If _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            ' A missing list gives "0,", since the empty value list is still joined with a comma.
            strCount = "0"
        Else

            'リストの個数を格納
            strCount = _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Count.ToString()

            '③リストを検索しIPセキュリティIPsecポリシーを取得
            '[For]順に格納
            For Each objPolicyInfo In _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                ' Entered entries write six fields and unentered ones write only "False,", so a
                ' reader must check the flag before taking the next five fields.
                If objPolicyInfo.IsEntry Then
                    '③-1 　最初にエントリー有無を格納
                    strValue = objPolicyInfo.IsEntry.ToString() & ","
                    strValueList = strValueList & strValue

                    '③-2 　名称、通信相手アドレス、プロトコルアサイン、SA、アクションをカンマで区切り格納
                    strValue = objPolicyInfo.Name & ","
                    strValueList = strValueList & strValue

                    strValue = objPolicyInfo.CorrespondencePartAddressNo & ","
                    strValueList = strValueList & strValue

                    strValue = objPolicyInfo.ProtocolAssignNo & ","
                    strValueList = strValueList & strValue

                    strValue = objPolicyInfo.IpsecSaNo & ","
                    strValueList = strValueList & strValue

                    strValue = objPolicyInfo.Action & ","
                    strValueList = strValueList & strValue
                Else
                    strValue = objPolicyInfo.IsEntry.ToString() & ","
                    strValueList = strValueList & strValue
                End If

            Next
        End If

        ' The count includes unentered entries, so it gives the number of flag groups, not the
        ' number of full records.
        Return strCount & "," & strValueList

    End Function

    ''' <summary>機器設定のIPセキュリティ-IPsecの設定値を文字列に変換して返します。</summary>
    ''' <returns>IPセキュリティ-IPsecの値をコピーした文字列</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Function GetValue() As String

        ' Same enabled or disabled choice as GetData, so the string matches the list GetData would
        ' return.
        If Me.Enabled Then
            Return Me.CreateValueList(Me.myTcpipGeneral)
        Else
            Return Me.CreateValueList(Me.myOriginalTcpipGeneral)
        End If

    End Function

#End Region

#Region "初期化"

    ''' <summary>コントロールの初期化を行います。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        '①パラメータ情報保存
        Me.myParameterInfo = objParameterInfo
        ' CreateListColumns must come before InitListView, because ResetListColumns loops over
        ' myListColumnCollection to build the headers.
        Me.myDispSpread = enmDispSpread

        'リストビューに表示する列を作成
        Me.CreateListColumns()

        'リストビューを初期化
        Me.InitListView()

        'メッセージボックス
        myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)

        'カウンタの表示用リソース
        Me.myDispCounterResource = Library.CResource.GetResource("Disp_Counter", "", "")

        'リストビューのコンテキストメニューを設定
        Me.ctmLine1.Visible = False

        '---[リソースから文言を取得]---
        Me.ctmEdit_AcsD.Text = Library.CResource.GetResource(Me.GetNameSpace() & "ctmEdit_AcsD", "", "")
        ' Menu texts are looked up with the fixed prefix from GetNameSpace followed by the control
        ' name.
        Me.ctmClear_AcsD.Text = Library.CResource.GetResource(Me.GetNameSpace() & "ctmClear_AcsD", "", "")

        ' カウンタ表示を無効にする
        Me.lblCount.Visible = False


    End Sub

    ''' <summary>名前空間を返します。</summary>
    ''' <returns>フォーム作成時の名前空間</returns>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Function GetNameSpace() As String
        ' The prefix is joined to a control name to form a resource key, for example prefix &
        ' "ctmClear_AcsD".
        Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecIke."
    End Function

    ''' <summary>リストビューの設定を行います。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub InitListView()

        '[リストビューの外見を設定]
        Library.CFormUtility.SetListViewStyle(Me.lstSetting, EditContextMenu, Nothing, False)

        'リストビューの見出しの作成と設定
        Me.ResetListColumns()

    End Sub

    ''' <summary>リストビューの見出しを設定します。</summary>
    ''' <remarks>ListViewのコンポートにColumun情報を登録する。(新しいOSに対応あり)</remarks>
    Private Sub ResetListColumns()

        '①初期処理
        Me.lstSetting.Clear()

        'ListViewのコンポートにColumun情報を登録する。(新しいOSに対応あり)
        Dim objColumns As ListView.ColumnHeaderCollection
        ' ListView.Clear has just removed both items and columns, so the headers are rebuilt from
        ' scratch each time.
        objColumns = Me.lstSetting.Columns
        Dim objListColumn As Object
        ' The loop variable is Object, so each element is cast to CListColumn, which adds its own
        ' header to the Columns collection.
        For Each objListColumn In Me.myListColumnCollection
            DirectCast(objListColumn, MainControl.CListView.CListColumn).AddColumn(objColumns)
        Next

    End Sub

    ''' <summary>リストビューに表示する列を作成します。</summary>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub CreateListColumns()

        '②列情報を作成
        Me.myListColumnCollection = New MainControl.CListView.CListColumnCollection()
        '①-1リストタイトルの設定
        '①-2項目列の設定(リストデータ項目列)
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        ' The number column is 30 wide and the rest are 120. The order of these Add calls sets
        ' both the header order and the myListColumnCollection index used by DispListView and
        ' DispListViewItem.
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ColumnName_GroupName", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PFS, Library.CResource.GetResource("ColumnName_Pfs", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PROTOCOL, Library.CResource.GetResource("ColumnName_Protocol", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SA, Library.CResource.GetResource("ColumnName_Sa", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_ACTION, Library.CResource.GetResource("ColumnName_Action", "", ""), 120, HorizontalAlignment.Left, True))

    End Sub

#End Region

#Region "[クリア]ボタンのClickイベント"

    ''' <summary>[クリア]ボタンがクリックされた時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_Acs.Click

        ' Nothing changes unless the user answers Yes in the confirmation box.
        If Me.myMessageBox.ShowYesNoMsg("Message_ClearItem") = System.Windows.Forms.DialogResult.Yes Then

            If Me.lstSetting.SelectedItems.Count > 0 Then
                ' Clearing replaces the first selected entry with a fresh CIpsecPolicyInfo; the
                ' row index is used as the IpsecPolicyList index.
                Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Item(Me.lstSetting.SelectedItems(0).Index) = New DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo()
                ' The fresh entry gets its 1-based position back as its number, so clearing row 0
                ' keeps "1" in the No. column.
                Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Item(Me.lstSetting.SelectedItems(0).Index).Index = (Me.lstSetting.SelectedItems(0).Index + 1).ToString
            End If

            ' A full rebuild rather than a single-row refresh, so the first row is selected again
            ' and the buttons and count are recomputed.
            Me.DispListView()

            RaiseEvent DataChanged(Me, e)

        End If

    End Sub

#End Region

#Region "[編集]ボタンのClickイベント"

    ''' <summary>[編集]ボタンがクリックされた時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        Dim objEditForm As GUI.MdiChild.AdminSetting.Network.Ipsec.FIpsecPolicy
        Dim intSelectIndex As Integer
        Dim lngIdx As Integer

        ' The dialog receives the same parameter info and the Sparrow flag that the control holds.
        objEditForm = New GUI.MdiChild.AdminSetting.Network.Ipsec.FIpsecPolicy(myParameterInfo, IsSparrowDevice)

        '編集して良いかのチェック
        intSelectIndex = Me.lstSetting.SelectedIndices(0)
        ' Requires at least one selected row, which the button state allows only when exactly one
        ' row is selected. Because Tags equal list positions, lngIdx equals intSelectIndex.
        lngIdx = Me.GetObjectIndex(Me.lstSetting.Items(intSelectIndex))

        ' Must be set before GetObject is used on the next lines, because GetObject reads the
        ' entry at intObjectIndex.
        intObjectIndex = intSelectIndex
        Try
            ' The dialog works on copies of the policy and the lookup lists, so Cancel leaves the
            ' control's data untouched.
            objEditForm.EditIpsecPolicyInfo = Me.GetObject.Copy()
            objEditForm.PfsInfoList = Me.myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy
            objEditForm.ProtocolAssignList = Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Copy
            objEditForm.IpsecSaInfoList = Me.myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Copy
            objEditForm.TcpipGeneral = Me.myTcpipGeneral.Copy

            If objEditForm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Only on OK is the edited policy written back into the list slot, after which
                ' just that row is redrawn.
                Me.GetObject = objEditForm.EditIpsecPolicyInfo
                Me.DispListViewItem(Me.lstSetting.Items(intSelectIndex))

                Me.lstSetting.Focus()
                RaiseEvent DataChanged(Me, e)
            End If

        Finally
            ' Finally disposes the dialog even if copying or showing it throws.
            objEditForm.Dispose()
            objEditForm = Nothing
        End Try

    End Sub

    ''' <summary>[編集]コンテキストメニューがクリックされた時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click

        ' Button.PerformClick raises Click only when the button can be selected, so a disabled
        ' edit button makes this menu item do nothing.
        Me.btnEdit_AcsD.PerformClick()

    End Sub

    ''' <summary>[クリア]コンテキストメニューがクリックされた時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmClear_AcsD.Click

        ' Sends the menu click through the clear button, so the confirmation and enabled rules are
        ' the same for both.
        Me.btnClear_Acs.PerformClick()

    End Sub

#End Region

#Region "リストビューの制御"

    ''' <summary>リストビューがダブルクリックされた時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick

        '①リストビューのダブルクリック時に詳細画面の起動
        Me.btnEdit_AcsD.PerformClick()

        '②ボタンの使用、未使用設定を行う
        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>リストビューのキーが押された時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp

        '①ボタンの使用、未使用設定を行う
        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>リストビューのマウスボタンが押された時に発生する処理を記述します。</summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">引数データクラス</param>
    ''' <remarks>IPセキュリティ IPsecポリシー:設定解除</remarks>
    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp

        '①ボタンの使用、未使用設定を行う
        Me.SetButtonsEnabled()

    End Sub

#End Region

End Class
End Namespace
