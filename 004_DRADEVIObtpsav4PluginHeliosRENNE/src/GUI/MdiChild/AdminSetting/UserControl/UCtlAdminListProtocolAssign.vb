' Shows the IPsec protocol-assign entries of a CTcpipGeneral object in a list view. The user can
' edit an entry through the FProtocolAssign dialog or clear it back to an empty
' CProtocolAssignInfo. InitControl builds the column definitions and headers, and it has to run
' before SetData, which keeps the passed object as working data plus a copy as a snapshot and then
' fills the list. Rows mirror the data list one to one, so a row's position and its Tag both equal
' the list index that the handlers use. Editing is blocked for an entry that a registered policy
' refers to while IPsec is enabled; clearing is blocked whenever one refers to it or the entry is
' unregistered, and each confirmed change raises DataChanged. GetData and GetValue hand back the
' working data or, while the control is disabled, the snapshot.
Option Explicit On 
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.Ipsec
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListProtocolAssign
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Item numbers that tell GetItemData which value a cell shows; each column built in
    ''' CreateListColumns carries one of them as its ItemNo, so the value shown follows the column
    ''' definition rather than the cell position.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_NAME As Integer = 1
    Private Const SUBITEM_PROTOCOL As Integer = 2
    Private Const SUBITEM_SRCPORT As Integer = 3
    Private Const SUBITEM_DSTPORT As Integer = 4

    'Name: HelpText
    'Propaty Get/Set 備考のデータプロパティ
    'return: なし
    'args: なし
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

    Private myParameterInfo As CParameterInfo 'プロパティダイアログのコントロールデータのワーク
    ''' <summary>
    ''' Entry count recomputed after every redraw; it is zero when the list is Nothing.
    ''' </summary>
    Private myDataCount As Integer

    Private myDispSpread As CConst.DoDispValueOnSpread

    Private myTcpipGeneral As CTcpipGeneral
    ''' <summary>
    ''' Copy taken in SetData before any editing; GetData and GetValue use it instead of the working
    ''' object while the control is disabled.
    ''' </summary>
    Private myOriginalTcpipGeneral As CTcpipGeneral

    Private myListColumnCollection As MainControl.CListView.CListColumnCollection

    Private myMessageBox As Library.CMessageBox

    Private myDispCounterResource As String

    'Name: SetData
    'Methode: データをコントロールにセットする
    'Return: なし
    'Args: ByVal _TcpipGeneral: データオブジェクト
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
        'データオブジェクトの参照を保持
        Me.myTcpipGeneral = _TcpipGeneral
        ' myTcpipGeneral keeps the passed object itself, which the clear and edit handlers change,
        ' so this copy is what preserves the values as they arrived.
        Me.myOriginalTcpipGeneral = _TcpipGeneral.Copy()

        '一覧表示
        Me.DispListView()
    End Sub

    'Name: DispListView
    'Methode: 一覧に表示
    'Return: なし
    'Args: なし
    Public Sub DispListView()

        '描画開始
        Dim intIndex As Integer = 0

        ' The wait cursor stays up until the rebuild, button update and count refresh below are
        ' done.
        Cursor = Cursors.WaitCursor

        ' BeginUpdate and EndUpdate suppress repainting while every row is removed and re-added.
        Me.lstSetting.BeginUpdate()

        '一覧をクリア
        Me.lstSetting.Items.Clear()

        'ソートを解除
        Me.lstSetting.ListViewItemSorter = Nothing

        '検察
        If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList IsNot Nothing Then
            ' Rows are added in list order and the sorter was cleared above, so row position
            ' equals list index; the enable checks and the button handlers rely on that when they
            ' index the list with the selected row's Index.
            For Each ProtocolAssignInfo As Parameter.CProtocolAssignInfo In Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
                'リストビューに表示
                Dim intListViewItem As System.Windows.Forms.ListViewItem = Me.lstSetting.Items.Add(GetItemData(ProtocolAssignInfo, Me.myListColumnCollection(0).ItemNo))
                ' The first column's text becomes the item text and each further column adds one
                ' subitem, so every row has exactly one cell per column, which DispListViewItem
                ' later depends on.
                For i As Integer = 1 To Me.myListColumnCollection.Count - 1
                    intListViewItem.SubItems.Add(GetItemData(ProtocolAssignInfo, Me.myListColumnCollection(i).ItemNo))
                Next
                ' Tag records the list index so DispListViewItem can locate the data object for a
                ' row through GetObjectIndex.
                intListViewItem.Tag = intIndex
                intIndex += 1
            Next
        End If

        Me.lstSetting.EndUpdate()
        ' Clearing the items also clears the selection, so the first row is selected after each
        ' rebuild; an empty list leaves nothing selected and both buttons disabled.
        If Me.lstSetting.Items.Count > 0 AndAlso Me.lstSetting.SelectedItems.Count = 0 Then
            Me.lstSetting.Items(0).Selected = True
        End If
        Me.SetButtonsEnabled()

        'データ件数を取得
        GetDataCount()

        'カウンタの表示
        DispCounter()

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Recomputes myDataCount the same way GetDataCount does; lblCount stays hidden, so nothing is
    ''' drawn here.
    ''' </summary>
    Private Sub DispCounter()
        '検察
        If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            Me.myDataCount = 0
        Else
            Me.myDataCount = myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count
        End If

    End Sub

    'データの件数を取得する為畝
    Private Sub GetDataCount()
        '検察
        If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            Me.myDataCount = 0
        Else
            Me.myDataCount = myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count
        End If
    End Sub

    ''' <summary>
    ''' No selection disables both actions; one row allows both; several rows allow only clearing.
    ''' In each case the helpers below may still turn a button off for the first selected row.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Select Case Me.lstSetting.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(True)
            Case Else
                '複数選択されている
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(True)
        End Select
    End Sub

    ''' <summary>
    ''' Reports True once the list holds 10 or more rows.
    ''' </summary>
    Private Function IsFull() As Boolean
        If Me.lstSetting.Items.Count < 10 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Applies the requested state to the button and its menu item, then forces both off when IPsec
    ''' is enabled and a registered policy points at the first selected row. With no selection, both
    ''' are off whatever blnEnable says.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        Me.btnEdit_AcsD.Enabled = blnEnable
        Me.ctmEdit_AcsD.Enabled = blnEnable

        If Me.lstSetting.SelectedItems.Count > 0 Then
            If Me.myTcpipGeneral.Ipsec.IsEnable Then
                For Each ipsecPolicy As CIpsecPolicyInfo In Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                    ' ProtocolAssignNo is one-based while row indexes start at 0, so a policy
                    ' whose ProtocolAssignNo is "3" matches row index 2.
                    If ipsecPolicy.IsEntry AndAlso Convert.ToInt32(ipsecPolicy.ProtocolAssignNo) - 1 = Me.lstSetting.SelectedItems(0).Index Then
                        Me.btnEdit_AcsD.Enabled = False
                        Me.ctmEdit_AcsD.Enabled = False
                    End If
                Next
            End If
        Else
            Me.btnEdit_AcsD.Enabled = False
            Me.ctmEdit_AcsD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing is allowed only for a registered entry (IsEntry) that no registered policy refers
    ''' to. Unlike the edit check, this applies whether or not IPsec is enabled; with several rows
    ''' selected, only the first is examined.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        If Me.lstSetting.SelectedItems.Count > 0 Then
            ' Indexes the data list by row position, relying on the one-to-one row order built by
            ' DispListView.
            If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Me.lstSetting.SelectedItems.Item(0).Index).IsEntry Then
                Me.btnClear_Acs.Enabled = blnEnable
                Me.ctmClear_AcsD.Enabled = blnEnable

                For Each ipsecPolicy As CIpsecPolicyInfo In Me.myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                    If ipsecPolicy.IsEntry AndAlso Convert.ToInt32(ipsecPolicy.ProtocolAssignNo) - 1 = Me.lstSetting.SelectedItems(0).Index Then
                        Me.btnClear_Acs.Enabled = False
                        Me.ctmClear_AcsD.Enabled = False
                    End If
                Next
            Else
                Me.btnClear_Acs.Enabled = False
                Me.ctmClear_AcsD.Enabled = False
            End If
        Else
            Me.btnClear_Acs.Enabled = False
            Me.ctmClear_AcsD.Enabled = False
        End If
    End Sub

    'Name: GetItemData
    'Methode: 一覧に表示するものを取得
    'Return: 表示する文字列
    'Args: ByVal objProtocolAssignInfo As CProtocolAssignInfo: 表示するデータ
    '      ByVal intItemNo As Integer: 取得する項目 
    Private Function GetItemData(ByVal objProtocolAssignInfo As CProtocolAssignInfo, ByVal intItemNo As Integer) As String
        ' A row counts as empty when its Name is empty or only whitespace; such a row still shows
        ' its number and name, but its protocol and port cells are blank.
        Dim bIsExistData As Boolean = True

        If objProtocolAssignInfo.Name = "" OrElse objProtocolAssignInfo.Name.Trim().Length <= 0 Then
            bIsExistData = False
        End If

        ' Example: an entry named "web" with Tcp, SrcPortFrom "80" and DstPortFrom "8080" shows
        ' its Index, "web", the Tcp resource text, "80" and "8080"; the same entry with Icmp shows
        ' the ICMP text and "-" in both port cells.
        Select Case intItemNo
            Case SUBITEM_NUMBER
                Return objProtocolAssignInfo.Index
            Case SUBITEM_NAME
                Return objProtocolAssignInfo.Name
            Case SUBITEM_PROTOCOL
                If Not bIsExistData Then
                    Return ""
                End If
                ' Icmp and Icmp6 pick the plain label when the message type is "None" and the echo
                ' label otherwise; a discrimination value not listed here leaves the Select and
                ' ends at the final Return "".
                Select Case objProtocolAssignInfo.ProtocolDiscrimination
                    Case "Off"
                        Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Off", "", "")
                    Case "Tcp"
                        Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Tcp", "", "")
                    Case "Udp"
                        Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Udp", "", "")
                    Case "Icmp"
                        If objProtocolAssignInfo.IcmpMsgType.Equals("None") Then
                            Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp", "", "")
                        Else
                            Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp_Echo", "", "")
                        End If
                    Case "Icmp6"
                        If objProtocolAssignInfo.Icmpv6MsgType.Equals("None") Then
                            Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6", "", "")
                        Else
                            Return Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6_Echo", "", "")
                        End If
                End Select
            Case SUBITEM_SRCPORT
                If Not bIsExistData Then
                    Return ""
                End If
                ' Only the lower bound of each port range is listed; SrcPortTo and DstPortTo
                ' appear only in the check log built by CreateValueList.
                If objProtocolAssignInfo.ProtocolDiscrimination.Equals("Tcp") OrElse objProtocolAssignInfo.ProtocolDiscrimination.Equals("Udp") Then
                    Return objProtocolAssignInfo.SrcPortFrom
                Else
                    Return "-"
                End If
            Case SUBITEM_DSTPORT
                If Not bIsExistData Then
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

    'Name: UpDateListView
    'Methode: 一覧のデータを更新
    'Return: なし
    'Args: なし
    Private Sub UpDateListView()
        ' Refreshes each existing row in place without rebuilding, so the rows and their Tags must
        ' already match the data list.
        For Each lvwItemData As ListViewItem In Me.lstSetting.Items
            DispListViewItem(lvwItemData)
        Next
    End Sub

    'Name: DispListViewItem
    'Methode: 指定行のデータの値を表示する
    'Return: なし
    'Args: ByVal objListViewItem As ListViewItem: 更新する行
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        '選択中のデータをIndexを取得
        intObjectIndex = GetObjectIndex(objListViewItem)

        '一覧に表示
        Dim objProtocolAssignInfo As CProtocolAssignInfo = Me.GetObject
        ' intObjectIndex, set just above from the row's Tag, is the state that GetObject reads, so
        ' it must be set before GetObject is used. Cells are overwritten in the same column order
        ' in which DispListView created them.
        With objListViewItem
            Dim intSubItemIndex As Integer = 0
            .SubItems(intSubItemIndex).Text = GetItemData(objProtocolAssignInfo, Me.myListColumnCollection(0).ItemNo)
            For i As Integer = 1 To Me.myListColumnCollection.Count - 1
                intSubItemIndex += 1
                .SubItems(intSubItemIndex).Text = GetItemData(objProtocolAssignInfo, Me.myListColumnCollection(i).ItemNo)
            Next
        End With

        ' Re-evaluated because an edit can change IsEntry, which decides whether clearing is
        ' allowed.
        Me.SetButtonsEnabled()
    End Sub

    'Name: GetObjectIndex
    'Methode: 表の行とvalueobjectのIndexの対応取得
    'Return: Integer：Index
    'Args: ByVal objListViewItem As ListViewItem: 行のIndex
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Returns the list index that DispListView stored in the row's Tag.
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' List index shared between DispListViewItem, which writes it, and GetObject, which reads it.
    ''' </summary>
    Dim intObjectIndex As Integer

    'Name: GetObject
    'Methode: 選択している行のデータを取得、行のデータを更新
    'Return: CProtocolAssignInfo：objectオブジェクト
    'Args: なし
    Private Property GetObject() As CProtocolAssignInfo
        Get
            ' Reads or writes the element at intObjectIndex in the working list, not in the
            ' snapshot.
            Return Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intObjectIndex)
        End Get
        Set(ByVal value As CProtocolAssignInfo)
            Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intObjectIndex) = value
        End Set
    End Property

    'Name: GetData
    'Methode: コントロールの値をデータオブジェクトに格納する
    'Return: なし
    'Args: ByVal _TcpipGeneral: データオブジェクト
    Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)
        ' Only ProtocolAssignList is written into the target object; while the control is
        ' disabled, the snapshot's list is handed back, so edits made in the meantime are dropped.
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList = Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
        Else
            _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList = Me.myOriginalTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
        End If
    End Sub

    'Name: GetText
    'Methode: 一覧ヘッダー表示文字列取得
    'Return: 一覧ヘッダー表示文字列
    'Args: なし
    Public Function GetText() As String
        ' Returns the "set" label as soon as any entry is registered, and the "not set" label
        ' otherwise, including when the list is Nothing; it reads the working data whatever
        ' Enabled is.
        If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then Return Library.CResource.GetResource("Ipsec_Item_NoSetting", "", "")
        For i As Integer = 0 To Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count - 1
            If Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(i).IsEntry Then
                Return Library.CResource.GetResource("Ipsec_Item_Setting", "", "")
            End If
        Next
        Return Library.CResource.GetResource("Ipsec_Item_NoSetting", "", "")
    End Function

    'Name: CreateValueList
    'CreateValueList: チェックログ出力用のアイテム取得
    'Return: String：チェックログ出力用のアイテム
    'Args: ByVal _TcpipGeneral: データオブジェクト
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
        ' Builds the entry count followed by each entry's fields, each value followed by a comma.
        ' Example: a registered entry "a", Tcp, ports 10, 20, 11, 21, then an unregistered one,
        ' gives "2,True,a,Tcp,10,20,11,21,False,"; a Nothing list gives "0,".
        Dim strRet As String = ""
        '戻り値に連結するためのワーク
        Dim addValue As String = ""
        'カウンタの追加
        If _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList Is Nothing Then
            strRet = "0"
        Else
            strRet = _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Count.ToString()
            For Each ProtocolAssignInfo As Parameter.CProtocolAssignInfo In _TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList
                ' An unregistered entry contributes only its IsEntry flag, so the number of fields
                ' per entry varies.
                If ProtocolAssignInfo.IsEntry Then
                    '設定あり
                    addValue &= ProtocolAssignInfo.IsEntry.ToString & ","
                    addValue &= ProtocolAssignInfo.Name.ToString & ","
                    addValue &= ProtocolAssignInfo.ProtocolDiscrimination.ToString & ","
                    addValue &= ProtocolAssignInfo.SrcPortFrom & ","
                    addValue &= ProtocolAssignInfo.DstPortFrom & ","
                    addValue &= ProtocolAssignInfo.SrcPortTo & ","
                    addValue &= ProtocolAssignInfo.DstPortTo & ","
                Else
                    '設定なし
                    addValue &= ProtocolAssignInfo.IsEntry.ToString & ","
                End If
            Next
        End If
        'カウンタの値を連結
        strRet &= "," & addValue

        Return strRet
    End Function

    'Name: GetValue
    'Methode: チェックログ出力用のアイテムを取得
    'Return: チェックログ出力用アイテム
    'Args: なし
    Public Function GetValue() As String
        ' Mirrors GetData: a disabled control logs the snapshot instead of the working data.
        If Me.Enabled Then
            Return CreateValueList(Me.myTcpipGeneral)
        Else
            Return CreateValueList(Me.myOriginalTcpipGeneral)
        End If
    End Function

#Region "コントロール初期化"

    'Name: InitControl
    'Methode: コントロールを初期化
    'Return: なし
    'Args: ByVal objToolTip: ツールヘルプ変更用参照パラメータ
    '      ByVal objParameterInfo As CParameterInfo: 権限情報クラス
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        '権限情報のクラス
        Me.myParameterInfo = objParameterInfo
        '描画
        Me.myDispSpread = enmDispSpread

        ' The columns have to exist before InitListView, whose ResetListColumns adds them to the
        ' list view, and before SetData, since DispListView reads myListColumnCollection.
        CreateListColumns()
        InitListView()
        Me.myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)

        Me.myDispCounterResource = Library.CResource.GetResource("Disp_Counter", "", "")

        'Context Menu
        Me.ctmLine1.Visible = False
        ' The context menu texts come from resource keys built from the fixed prefix that
        ' GetNameSpace returns plus the menu item's name.
        Me.ctmClear_AcsD.Text() = Library.CResource.GetResource(GetNameSpace() & "ctmClear_AcsD", "", "")
        Me.ctmEdit_AcsD.Text() = Library.CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")

        'カウンタ表示
        Me.lblCount.Visible = False
    End Sub

    ''' <summary>
    ''' Raised after a confirmed clear or a dialog edit accepted with OK, once the working data and
    ''' list have been updated.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private Function GetNameSpace() As String
        Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecIke."
    End Function

    'Name: InitListView
    'Methode: リストビュー関連コントロールの初期化
    'Return: なし
    'Args: なし
    Private Sub InitListView()
        'リストビューのスタイルを設定
        Library.CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, False)
        '一覧のヘッダー初期化
        ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
        ' ListView.Clear removes columns as well as items, so the header is rebuilt from
        ' myListColumnCollection in its order.
        Me.lstSetting.Clear()
        Dim objColumns As ListView.ColumnHeaderCollection = Me.lstSetting.Columns
        For Each objListColumn As MainControl.CListView.CListColumn In Me.myListColumnCollection
            objListColumn.AddColumn(objColumns)
        Next
    End Sub

    'Name: CreateListColumns
    'Methode: リストビューの列の作成
    'Return: なし
    'Args: なし
    Private Sub CreateListColumns()
        'コレクションを作成
        Me.myListColumnCollection = New MainControl.CListView.CListColumnCollection
        'コレクションに追加
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        ' The order of these Add calls sets both the display order and the item number each column
        ' passes to GetItemData; only the number column is narrower, at 30.
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ColumnName_GroupName", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PROTOCOL, Library.CResource.GetResource("ColumnName_Protocol", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_SRCPORT, Library.CResource.GetResource("ColumnName_SrcPort", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_DSTPORT, Library.CResource.GetResource("ColumnName_DstPort", "", ""), 120, HorizontalAlignment.Left, True))

    End Sub

#End Region

#Region "ボタン押下処理"

    'Name: btnClear_Acs_Click
    'Methode: プロトコルアサインのクリア処理
    'Return: なし
    'Args: sender As System.Object: イベント発生元
    '      e As System.EventArgs: イベント情報
    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_Acs.Click
        '情報の削除可否のメッセージボックスを表示する
        If myMessageBox.ShowYesNoMsg("Message_ClearItem") = DialogResult.Yes Then
            '選択アイテムがある場合
            If Me.lstSetting.SelectedItems.Count > 0 Then

                'プロトコルアサインエントリー設定をクリア
                Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Me.lstSetting.SelectedItems.Item(0).Index) = New CProtocolAssignInfo
                ' The fresh object gets the one-based row position as its Index so the number
                ' column still shows it; row 0 becomes "1". Only the first selected row is
                ' cleared.
                Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(Me.lstSetting.SelectedItems.Item(0).Index).Index = Convert.ToString(Me.lstSetting.SelectedItems.Item(0).Index + 1)

                ' List 再描画
                DispListView()
                'DataChanged
                RaiseEvent DataChanged(Me, e)
            End If
        End If
    End Sub

    'Name: btnEdit_AcsD_Click
    'Methode: プロトコルアサイン編集ボタンクリック処理
    'Return: なし
    'Args: sender As System.Object: イベント発生元
    '      e As System.EventArgs: イベント情報
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        '設定画面
        Dim FProtocolAssign As FProtocolAssign = New FProtocolAssign(Me.myParameterInfo)
        'リスト内の現在選択している項目
        Dim intRowNo As Integer = CInt(Me.lstSetting.SelectedIndices(0))

        ' SelectedIndices(0) above needs a selection; the edit button is disabled without one, and
        ' PerformClick from the menu or a double-click does nothing while the button is disabled.
        Try
            'オブジェクトをコピー
            FProtocolAssign.EditProtocolAssignInfo = Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intRowNo).Copy()
            ' The dialog works on copies, so Cancel leaves the working data untouched; a copy of
            ' the whole TcpipGeneral is passed as well.
            FProtocolAssign.TcpipGeneral = Me.myTcpipGeneral.Copy()
            ' On OK the edited copy replaces the list element and only that row is redrawn,
            ' keeping its Tag and position.
            If FProtocolAssign.ShowDialog() = DialogResult.OK Then
                '値を書き戻す
                Me.myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(intRowNo) = FProtocolAssign.EditProtocolAssignInfo
                DispListViewItem(lstSetting.Items.Item(intRowNo))
                Me.lstSetting.Focus()
                'DataChanged
                RaiseEvent DataChanged(Me, e)
            End If
        Finally
            'リソースを開放
            FProtocolAssign.Dispose()
            FProtocolAssign = Nothing
        End Try

    End Sub

    '<<Context Menu>>
    'Name: ctmEdit_Click
    'Methode: プロトコルアサイン編集処理
    'Return: なし
    'Args: なし
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        ' Routed through the button so the same enable rules apply to the menu item.
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    'Name: ctmRemove_Click
    'Methode: プロトコルアサインクリア処理
    'Return: なし
    'Args: なし
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmClear_AcsD.Click
        ' Routed through the button so the confirmation prompt and enable rules are shared.
        Me.btnClear_Acs.PerformClick()
    End Sub
#End Region

    'Name: lstSetting_DoubleClick
    'Methode: 一覧コントロールのダブルクリック処理
    'Return: なし
    'Args: なし
    Private Sub lstSetting_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick

        'ボタンクリック
        Me.btnEdit_AcsD.PerformClick()
        'ボタンの有効無効を設定
        Me.SetButtonsEnabled()

    End Sub

    'Name: lstSetting_KeyUp
    'Methode: 一覧コントロールのKeyUp
    'Return: なし
    'Args: なし
    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
        ' Keyboard navigation can change the selection, so the button state is recalculated after
        ' each key.
        Me.SetButtonsEnabled()
    End Sub

    'Name: lstSetting_MouseUp
    'Methode: MouseUp イベント
    'Return: なし
    'Args: なし
    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
        ' A click can select, deselect or extend the selection, so the button state is
        ' recalculated.
        Me.SetButtonsEnabled()
    End Sub

End Class
End Namespace
