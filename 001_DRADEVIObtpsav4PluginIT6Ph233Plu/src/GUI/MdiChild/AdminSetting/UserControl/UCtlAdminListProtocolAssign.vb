' Shows the IPsec protocol-assign entries of a TCP/IP setting in a list view and lets the user
' edit or clear one entry at a time. InitControl must run first, because it builds the column
' collection that every row refresh reads; SetData then stores the setting, keeps a Copy as the
' original, and fills the list. Edits and clears change myTcpipGeneral in place and raise
' DataChanged. GetData, GetValue and GetText read the result back, and while the control is
' disabled GetData and GetValue return the original snapshot instead. Button state is recomputed
' after each refresh, selection change and key or mouse release.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl.CListView

Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Public Class UCtlAdminListProtocolAssign

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    '------------------------------------------------------------------------------
    '[Name]DataChangedEventHandler() 
    '[Content]DataChangedイベントハンドラ(コントロールの値が変更された時に呼ばれる)
    '[Argument]sender：イベント発生源
    '          e：イベントハンドラ
    '[Return]なし
    '------------------------------------------------------------------------------
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region "変数定義"
    '列挙値に相当する定数
    Private Const SUBITEM_NUMBER As Integer = 0
    ''' <summary>
    ''' These column ids are passed as ItemNo to each CListColumn and matched again in GetItemData,
    ''' so a column's id decides which field it shows.
    ''' </summary>
    Private Const SUBITEM_NAME As Integer = 1
    Private Const SUBITEM_PROTOCOL As Integer = 2
    Private Const SUBITEM_SRCPORT As Integer = 3
    Private Const SUBITEM_DSTPORT As Integer = 4
    '親フォームのパラメータ情報
    Private myParameterInfo As CParameterInfo

    ''' <summary>
    ''' データ件数
    ''' </summary>
    ''' <remarks></remarks>
    Private myDataCount As Integer = 0

    'データのスプレッドへの表示
    Private myDispSpread As DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread

    '設定値
    Private myTcpipGeneral As CTcpipGeneral

    ''' <summary>
    ''' オリジナルの設定値
    ''' </summary>
    ''' <remarks></remarks>
    Private myOriginalTcpipGeneral As CTcpipGeneral

    ''' <summary>
    ''' Built once by CreateListColumns; DispListView and DispListViewItem index it, so it must
    ''' exist before SetData is called.
    ''' </summary>
    Private myListColumnCollection As CListColumnCollection

    ''' <summary>
    ''' メッセージ表示クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' 件数表示用リソース
    ''' </summary>
    ''' <remarks></remarks>
    Private myDispCounterResource As String

    ''' <summary>
    ''' リストボックスのオブジェクトへのインデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private intObjectIndex As Integer

#End Region

    ''' <summary>
    ''' スパロウ機かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private myIsSparrowDevice As Boolean

    ''' <summary>
    ''' Passed to the edit dialog's constructor; the control itself does nothing else with it.
    ''' </summary>
    Public Property IsSparrowDevice() As Boolean
        Get
            Return myIsSparrowDevice
        End Get
        Set(ByVal value As Boolean)
            myIsSparrowDevice = value
        End Set
    End Property

    Public Property HelpText() As String
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
        Get
            Return Me.lblDetail.Text
        End Get
    End Property

    '------------------------------------------------------------------------------
    '[Name]SetData() 
    '[Content]設定値をセット
    '[Argument]
    '   _TcpipGeneral:設定値格納オブジェクト
    '[Return]なし
    '------------------------------------------------------------------------------
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)

        ' All later edits and clears go through myTcpipGeneral, while the Copy below stays as it
        ' was for the disabled-state readers.
        myTcpipGeneral = _TcpipGeneral

        myOriginalTcpipGeneral = _TcpipGeneral.Copy

        '画面内容の表示
        DispListView()

    End Sub

#Region "リストに表示"
    '------------------------------------------------------------------------------
    '[Name]DispListView()
    '[Content] リスト表示
    '[Parameter]pintTabIndex:選択インデックス
    '[Return]なし
    '------------------------------------------------------------------------------
    Public Sub DispListView()
        Dim intCtrl As Integer
        Dim objListViewItem As ListViewItem
        Dim intCnt As Integer = 0
        Me.Cursor = Cursors.WaitCursor

        ' リストビューを初期化する
        lstSetting.BeginUpdate()
        lstSetting.Items.Clear()
        ' Sorting is switched off so that row order matches list order; the Tag and the row Index
        ' are both used as positions in ProtocolAssignList.
        lstSetting.ListViewItemSorter = Nothing

        Dim obj As CProtocolAssignInfo

        ' A list of Nothing leaves the view empty, and the buttons and count below then see zero
        ' rows.
        If Not myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            For Each obj In myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
                ' The number column becomes the item text, so the loop below adds sub-items only
                ' for columns 1 to Count-1; with five columns it adds four sub-items.
                objListViewItem = lstSetting.Items.Add(GetItemData(obj, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                For intCtrl = SUBITEM_NAME To myListColumnCollection.Count - 1
                    objListViewItem.SubItems.Add(GetItemData(obj, myListColumnCollection(intCtrl).ItemNo))
                Next
                ' The Tag holds the 0-based list position, which GetObjectIndex reads back when a
                ' single row is redrawn.
                objListViewItem.Tag = intCnt
                '追加した行につけてあるタグに配列Index(０から始まる)を取得します
                intCnt += 1
            Next
        End If

        lstSetting.EndUpdate()
        ' Items.Clear has removed any selection, so whenever the list has rows the first one ends
        ' up selected before the buttons are evaluated.
        If lstSetting.Items.Count > 0 Then
            If lstSetting.SelectedItems.Count = 0 Then
                'リストに表示してある最初の項目を選択状態にする
                lstSetting.Items(0).Selected = True
            End If
        End If
        ' Runs after the selection is set, so the buttons match the first row rather than the
        ' cleared state.
        Call SetButtonsEnabled()
        '件数取得
        Call GetDataCount()
        'データ件数情報にカウント件数を表示
        Call DispCounter()
        Me.Cursor = Cursors.Default
    End Sub

    '------------------------------------------------------------------------------
    '[Name]DispCounter() 
    '[Content]
    '[Argument]なし
    '[Return]なし
    '------------------------------------------------------------------------------
    Private Sub DispCounter()

        ' Sets the same count as GetDataCount: 0 when the list is Nothing, otherwise its Count.
        If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            myDataCount = 0
        Else
            myDataCount = myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count
        End If

    End Sub

    '------------------------------------------------------------------------------
    '[Name]GetDataCount() 
    '[Content]データ件数取得
    '[Argument]
    '[Return]なし
    '------------------------------------------------------------------------------
    Private Sub GetDataCount()

        If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            myDataCount = 0
        Else
            myDataCount = myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count
        End If

    End Sub
    '------------------------------------------------------------------------------
    '[Name]SetButtonsEnabled()
    '[Content]リスト選択数によって、各ボタンの有効、無効をセット
    '[Argument]なし
    '[Return]なし
    '------------------------------------------------------------------------------
    Public Sub SetButtonsEnabled()

        ' The Boolean passed here is only an upper bound; each helper can still disable its button
        ' because of the row's entry or IPsec policy state.
        Select Case lstSetting.SelectedItems.Count
            Case 0
                Call SetEnabledEditButton(False)
                Call SetEnabledDeleteButton(False)
            Case 1
                Call SetEnabledEditButton(True)
                Call SetEnabledDeleteButton(True)
            Case Else
                Call SetEnabledEditButton(False)
                Call SetEnabledDeleteButton(True)
        End Select

    End Sub

    '------------------------------------------------------------------------------
    '[Name]IsFull() 
    '[Content]アクセスコントロールに設定できる数(10)に達しているか判定
    '[Argument]
    '[Return]True：既に10件取得済み
    '       False：まだ追加できる
    '------------------------------------------------------------------------------
    Private Function IsFull() As Boolean
        ' Counts rows in the view, not entries that are set, so a list of ten cleared rows also
        ' counts as full.
        If lstSetting.Items.Count >= 10 Then
            Return True
        Else
            Return False
        End If
    End Function


    '------------------------------------------------------------------------------
    '[Name]SetEnabledEditButton() 
    '[Content]編集ボタン、編集メニューの有効、無効をセット
    '[Argument]
    '   blnEnable：ボタンに有効（True）またはに無効（False）をセット
    '[Return]なし
    '------------------------------------------------------------------------------
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

        ' Both the button and its context-menu item are set together, so a menu click can never do
        ' what the button refuses.
        btnEdit_AcsD.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable

        '選択項目がある場合
        If lstSetting.SelectedItems.Count > 0 Then
            'IPsecが有効の時
            If myTcpipGeneral.Ipsec.IsEnable Then
                Dim objIpsecPolicyInfo As CIpsecPolicyInfo
                'IpsecPolicyに設定されている場合
                For Each objIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                    If objIpsecPolicyInfo.IsEntry Then
                        ' ProtocolAssignNo is 1-based and the row index 0-based: a policy holding
                        ' "3" locks the row at index 2, and only the first selected row is
                        ' compared.
                        If CInt(objIpsecPolicyInfo.ProtocolAssignNo) - 1 = lstSetting.SelectedItems.Item(0).Index Then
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

    '------------------------------------------------------------------------------
    '[Name]SetEnabledDeleteButton() 
    '[Content]削除ボタン、削除メニューの有効、無効をセット
    '[Argument]
    '   blnEnable：ボタンに有効（True）またはに無効（False）をセット
    '[Return]なし
    '------------------------------------------------------------------------------
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

        ' Delete is allowed only when the first selected row is a set entry and no set IPsec
        ' policy refers to it; unlike the edit check, this policy check does not depend on
        ' Ipsec.IsEnable.
        If lstSetting.SelectedItems.Count > 0 Then
            '設定ありの場合
            If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Item(lstSetting.SelectedItems.Item(0).Index).IsEntry Then
                btnClear_Acs.Enabled = blnEnable
                ctmClear_AcsD.Enabled = blnEnable

                'IpsecPolicyに設定されている場合
                Dim objIpsecPolicyInfo As CIpsecPolicyInfo
                For Each objIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                    If objIpsecPolicyInfo.IsEntry Then
                        ' Uses the same 1-based to 0-based mapping as the edit check, so "1"
                        ' blocks clearing the row at index 0.
                        If CInt(objIpsecPolicyInfo.ProtocolAssignNo) - 1 = lstSetting.SelectedItems.Item(0).Index Then
                            btnClear_Acs.Enabled = False
                            ctmClear_AcsD.Enabled = False
                        End If
                    End If
                Next

            Else
                btnClear_Acs.Enabled = False
                ctmClear_AcsD.Enabled = False
            End If
        Else
            btnClear_Acs.Enabled = False
            ctmClear_AcsD.Enabled = False
        End If

    End Sub

    '------------------------------------------------------------------------------
    '[Name]GetItemData() 
    '[Content]表示データ取得
    '[Argument]
    '[Return]表示文字列
    '------------------------------------------------------------------------------
    Private Function GetItemData(ByVal objProtocolAssignInfo As CProtocolAssignInfo, ByVal intItemNo As Integer) As String

        '名称が未設定の場合は未登録として表示する
        Dim blnEntry As Boolean = True
        ' An entry whose name is empty or only whitespace is shown as unregistered: its number and
        ' name still appear, but protocol and port cells are empty.
        If objProtocolAssignInfo.Name = "" OrElse objProtocolAssignInfo.Name.Trim.Length < 1 Then
            blnEntry = False
        End If

        ' The switch is on the column's ItemNo, not on its display position, so reordered columns
        ' still get the right field.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objProtocolAssignInfo.Index
            Case SUBITEM_NAME
                Return objProtocolAssignInfo.Name
            Case SUBITEM_PROTOCOL
                If blnEntry = False Then
                    Return ""
                End If
                ' A protocol value outside these five falls through to the final empty string.
                Select Case objProtocolAssignInfo.ProtocolDiscrimination
                    Case "Off"
                        Return CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Off", "", "")
                    Case "Tcp"
                        Return CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Tcp", "", "")
                    Case "Udp"
                        Return CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Udp", "", "")
                    Case "Icmp"
                        Return CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp", "", "")
                    Case "Icmp6"
                        Return CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6", "", "")
                End Select
            Case SUBITEM_SRCPORT
                If blnEntry = False Then
                    Return ""
                End If
                ' Ports make sense only for Tcp and Udp, so other protocols show "-"; only the
                ' From port of each range is displayed.
                If objProtocolAssignInfo.ProtocolDiscrimination.Equals("Tcp") OrElse objProtocolAssignInfo.ProtocolDiscrimination.Equals("Udp") Then
                    Return objProtocolAssignInfo.SrcPortFrom
                Else
                    Return "-"
                End If
            Case SUBITEM_DSTPORT
                If blnEntry = False Then
                    Return ""
                End If
                If objProtocolAssignInfo.ProtocolDiscrimination.Equals("Tcp") OrElse objProtocolAssignInfo.ProtocolDiscrimination.Equals("Udp") Then
                    Return objProtocolAssignInfo.DstPortFrom
                Else
                    Return "-"
                End If
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Redraws every existing row from the data without rebuilding the list, so the rows and their
    ''' Tags stay in place.
    ''' </summary>
    Private Sub UpDateListView()
        Dim objListViewItem As ListViewItem

        For Each objListViewItem In lstSetting.Items
            DispListViewItem(objListViewItem)
        Next

    End Sub

    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        ' intObjectIndex is shared state that GetObject reads, so it must be set before GetObject
        ' is used on the next line.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objInfo As CProtocolAssignInfo = GetObject

        Dim intCtrl As Integer
        Dim intSubItemIndex As Integer = 0

        ' Sub-items are overwritten in place, which assumes the row already has one sub-item per
        ' column, as DispListView creates.
        objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo)
        For intCtrl = SUBITEM_NAME To myListColumnCollection.Count - 1
            intSubItemIndex += 1
            objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objInfo, myListColumnCollection(intCtrl).ItemNo)
        Next
        ' Re-evaluated because an edited row may have changed whether it counts as a set entry.
        Call SetButtonsEnabled()
    End Sub

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return CInt(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Both getter and setter use whatever intObjectIndex holds at the time of the call.
    ''' </summary>
    Private Property GetObject() As CProtocolAssignInfo
        Get
            Return myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intObjectIndex)
        End Get
        Set(ByVal value As CProtocolAssignInfo)
            myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intObjectIndex) = value
        End Set
    End Property

#End Region

    '------------------------------------------------------------------------------
    '[Name]GetData() 
    '[Content]設定値を取得
    '[Argument]
    '   _TcpipGeneral:設定値格納オブジェクト(参照渡し)
    '[Return]なし
    '------------------------------------------------------------------------------
    Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)

        ' A disabled control hands back the original list from SetData, so changes made before it
        ' was disabled are not returned.
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList = Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
        Else
            '無効のときは取得した値ではなく初期値を設定
            _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList = Me.myOriginalTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
        End If

    End Sub

    '------------------------------------------------------------------------------
    '[Name]GetText() 
    '[Content]表示文字列を取得
    '[Argument]
    '   _TcpipGeneral:設定値格納オブジェクト
    '[Return]string:設定の表示に用いるテキスト
    '------------------------------------------------------------------------------
    Public Function GetText() As String

        Dim intCount As Integer = 0
        ' Returns the "no setting" text when the list is Nothing or when no entry has IsEntry set;
        ' a single set entry is enough for the "setting" text.
        If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
        End If
        For intCount = 0 To Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count - 1
            '設定ありの場合に表示を変更
            If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intCount).IsEntry Then
                Return CResource.GetResource("Ipsec_Item_Setting", "", "")
            End If
        Next

        Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
    End Function

    '------------------------------------------------------------------------------
    '[Name]CreateValueList() 
    '[Content]設定値取得
    '[Argument]
    '   _TcpipGeneral:設定値格納オブジェクト
    '[Return]string:設定値
    '------------------------------------------------------------------------------
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
        ' Format is the entry count followed by one group per entry: a set entry writes IsEntry,
        ' Name, protocol, SrcFrom, DstFrom, SrcTo, DstTo, and an unset one writes only IsEntry.
        Dim strResult As String = ""
        Dim strItemValue As String = ""

        If _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            strResult = "0"
        Else
            ' Example: two entries, the first set with name A, Tcp and ports 10, 20, 11, 21, the
            ' second unset, give "2,True,A,Tcp,10,20,11,21,False,".
            strResult = _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count.ToString

            Dim obj As CProtocolAssignInfo
            For Each obj In _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
                If obj.IsEntry Then
                    strItemValue = strItemValue & obj.IsEntry.ToString & ","
                    strItemValue = strItemValue & obj.Name.ToString & ","
                    strItemValue = strItemValue & obj.ProtocolDiscrimination.ToString & ","
                    strItemValue = strItemValue & obj.SrcPortFrom & ","
                    strItemValue = strItemValue & obj.DstPortFrom & ","
                    strItemValue = strItemValue & obj.SrcPortTo & ","
                    strItemValue = strItemValue & obj.DstPortTo & ","
                Else
                    strItemValue = strItemValue & obj.IsEntry.ToString & ","
                End If
            Next

        End If

        ' Every field is followed by a comma, so the result always ends with one; a Nothing list
        ' gives "0,".
        Return strResult & "," & strItemValue

    End Function

    '------------------------------------------------------------------------------
    '[Name]GetValue(()
    '[Content]設定値を","で区切った文字列に変換
    '[Argument]
    '   _TcpipGeneral:設定値格納オブジェクト
    '[Return]String:設定値をカンマで区切った文字列
    '------------------------------------------------------------------------------
    Public Function GetValue() As String
        '無効のときは取得した値ではなく初期値を設定
        If Me.Enabled Then
            ' Chooses the source the same way GetData does, so both readers agree on the disabled
            ' case.
            Return CreateValueList(Me.myTcpipGeneral)
        Else
            Return CreateValueList(Me.myOriginalTcpipGeneral)
        End If
    End Function

    '------------------------------------------------------------------------------
    '[Name]InitControl() 
    '[Content]コントロールの初期化
    '[Argument]
    '   objToolTip:開発時に設定されたToolTip
    '   objParameter:パラメータオブジェクト
    '   enmDispSpread：スプレッドのイベントハンドラを指定
    '[Return]なし
    '------------------------------------------------------------------------------
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip _
                                    , ByVal objParameterInfo As CParameterInfo _
                                    , Optional ByVal enmDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread _
                                            = GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)
        ' Kept for the edit dialog, which receives it when it is opened.
        myParameterInfo = objParameterInfo
        'スプレッドイベントハンドラ
        myDispSpread = enmDispSpread

        'コントロールの初期化処理

        'リストビューへの表示項目の追加
        Call CreateListColumns()
        'リストビューの初期化
        Call InitListView()

        'messageBox用クラス
        myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)
        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")
        ctmLine1.Visible = False

        ' The context-menu texts are looked up with the prefix from GetNameSpace in front of the
        ' item name.
        ctmClear_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmClear_AcsD", "", "")
        ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        lblCount.Visible = False
    End Sub

    Private Function GetNameSpace() As String
        Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecIke."
    End Function

    Private Sub InitListView()
        Call CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, False)
        Call ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
        ' ListView.Clear removes columns as well as items, so the columns are added again from the
        ' collection in its order.
        Me.lstSetting.Clear()

        Dim colCollection As ListView.ColumnHeaderCollection
        colCollection = Me.lstSetting.Columns

        For Each objColumn As CListColumn In myListColumnCollection
            objColumn.AddColumn(colCollection)
        Next
    End Sub

    Private Sub CreateListColumns()
        myListColumnCollection = New CListColumnCollection
        With myListColumnCollection
            ' Each column gets its id, a resource header, a width in pixels, alignment and a flag;
            ' the ids match the SUBITEM constants that GetItemData switches on.
            .Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, System.Windows.Forms.HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ColumnName_GroupName", "", ""), 120, System.Windows.Forms.HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_PROTOCOL, CResource.GetResource("ColumnName_Protocol", "", ""), 120, System.Windows.Forms.HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_SRCPORT, CResource.GetResource("ColumnName_SrcPort", "", ""), 120, System.Windows.Forms.HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_DSTPORT, CResource.GetResource("ColumnName_DstPort", "", ""), 120, System.Windows.Forms.HorizontalAlignment.Left, True))
        End With
    End Sub

    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'クリアボタン押下時
        If myMessageBox.ShowYesNoMsg("Message_ClearItem") = Windows.Forms.DialogResult.Yes Then
            ' Only the first selected row is cleared, even when several rows are selected and the
            ' delete button is enabled.
            If Me.lstSetting.SelectedItems.Count > 0 Then
                ' The entry is replaced by a new default object, and its Index is then set to the
                ' row position plus one, so the row at index 0 still shows number "1".
                Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(lstSetting.SelectedItems.Item(0).Index) = New CProtocolAssignInfo
                '連番は取得できるようにする
                Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(lstSetting.SelectedItems.Item(0).Index).Index = (lstSetting.SelectedItems.Item(0).Index + 1).ToString

                ' A full rebuild re-evaluates the buttons, and the cleared row now counts as
                ' unset.
                DispListView()
                RaiseEvent DataChanged(Me, e)

            End If
        End If
    End Sub

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '編集ボタン押下時
        Dim frmProtocolAssign As New GUI.MdiChild.AdminSetting.Network.Ipsec.FProtocolAssign(Me.myParameterInfo, IsSparrowDevice)
        Dim intSelectedIndex As Integer = Me.lstSetting.SelectedIndices.Item(0)

        Try
            ' The dialog works on copies of the entry and of the whole setting, so cancelling
            ' leaves myTcpipGeneral untouched; only OK writes the edited entry back.
            frmProtocolAssign.EditProtocolAssignInfo = Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intSelectedIndex).Copy
            '2008.09.29 ----------
            '   目的：TCP/IPのSRC/DST IPアドレスが設定済みで無い場合に「追加」を許可しないようにする
            '   変更：パラメータとして「TCP/IPの情報」を渡すよう変更
            frmProtocolAssign.TcpipGeneral = Me.myTcpipGeneral.Copy

            If frmProtocolAssign.ShowDialog = Windows.Forms.DialogResult.OK Then

                Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intSelectedIndex) = frmProtocolAssign.EditProtocolAssignInfo

                ' Only the edited row is redrawn, using its Tag to find the list entry, and this
                ' also refreshes the buttons.
                Me.DispListViewItem(Me.lstSetting.Items(intSelectedIndex))
                '再描画する
                Me.lstSetting.Focus()

                RaiseEvent DataChanged(Me, e)
            End If
        Finally
            ' Disposed in Finally so the dialog is released even if copying or showing it throws.
            frmProtocolAssign.Dispose()
            frmProtocolAssign = Nothing
        End Try
    End Sub


    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so the menu item obeys
        ' the same enabled rules as the button.
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnClear_Acs.PerformClick()
    End Sub

    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A double-click on a row whose edit button is disabled, such as a row used by an IPsec
        ' policy, opens nothing.
        btnEdit_AcsD.PerformClick()
        '優先度設定ボタンの活性化設定
        Call SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Keyboard moves change the selection without a click, so the buttons are refreshed on every
    ''' key release.
    ''' </summary>
    Private Sub lstSetting_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        '優先度設定ボタンの活性化設定
        Call SetButtonsEnabled()
    End Sub

    Private Sub lstSetting_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        '優先度設定ボタンの活性化設定
        Call SetButtonsEnabled()
    End Sub

End Class
End Namespace
