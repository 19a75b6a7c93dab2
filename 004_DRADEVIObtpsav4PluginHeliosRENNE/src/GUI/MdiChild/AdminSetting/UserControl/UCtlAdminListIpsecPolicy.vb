' Shows the IPsec policy list of a CTcpipGeneral in a ListView and lets the user edit one policy
' through the FIpsecPolicy dialog or reset the selected slot to a blank policy. Each change raises
' DataChanged. InitControl must run before SetData, because SetData's DispListView builds its rows
' from the column collection that InitControl creates. SetData keeps the caller's object for
' editing and also takes a copy; GetData and GetValue read the edited object while the control is
' enabled and the copy while it is disabled. Each row's Tag holds its list position, and GetObject
' reads and writes the list through the shared intObjectIndex field.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.Ipsec
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' UCtlAdminListIpsecPolicy　ユーザーコントロール
''' </summary>
Partial Public Class UCtlAdminListIpsecPolicy
    Inherits System.Windows.Forms.UserControl

#Region " 定数定義 "
    ' リスト上の位置
    Private Const SUBITEM_NUMBER As Integer = 0                     ' No
    ''' <summary>
    ''' These numbers serve both as the ItemNo given to each CListColumn and as the selector in
    ''' GetItemData, so changing one changes which text a column shows.
    ''' </summary>
    Private Const SUBITEM_NAME As Integer = 1                       ' グループ名
    Private Const SUBITEM_PFS As Integer = 2                        ' PFS
    Private Const SUBITEM_PROTOCOL As Integer = 3                   ' プロトコル
    Private Const SUBITEM_SA As Integer = 4                         ' SA
    Private Const SUBITEM_DETECTION As Integer = 5                  ' 検知
    Private Const SUBITEM_ACTION As Integer = 6                     ' アクション
#End Region

#Region " 変数定義 "
    '************** ユーザー設定 開始 *************
    ' パラメータ情報
    Private myParameterInfo As CParameterInfo

    'リスト件数
    Private myDataCount As Integer

    'データ表示の有無
    Private myDispSpread As CConst.DoDispValueOnSpread

    'ネットワーク通信設定
    Private myTcpipGeneral As CTcpipGeneral
    ''' <summary>
    ''' Snapshot from SetData; edits touch only myTcpipGeneral, so GetData and GetValue fall back to
    ''' this copy when the control is disabled.
    ''' </summary>
    Private myOriginalTcpipGeneral As CTcpipGeneral

    'リストビューコレクション
    Private myListColumnCollection As CListColumnCollection
    ''' <summary>
    ''' Created in InitControl with the parameter's title; used for the clear confirmation.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Format string for the counter: DispCounter fills the first placeholder with the list count
    ''' and the second with 10.
    ''' </summary>
    Private myDispCounterResource As String

    '************** ユーザー設定 終了 *************
    Private intObjectIndex As Integer
#End Region


#Region " イベント定義 "

    ''' <summary>
    ''' Raised after a confirmed clear and after the edit dialog returns OK.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 説明プロパティ
    ''' </summary>
    Public Property HelpText() As String
        Get
            ' The help text is stored only in the detail label.
            Return Me.lblDetail.Text
        End Get
        Set(ByVal value As String)
            Me.lblDetail.Text = value
        End Set
    End Property

#End Region

#Region " パブリックメソッド "

    ''' <summary>
    ''' データ設定
    ''' </summary>
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
        '' データ更新

        ' 情報を取得
        myTcpipGeneral = _TcpipGeneral
        ' The reference is kept, so later edits write into the caller's object, while the copy is
        ' a fixed snapshot of the values at load time.
        myOriginalTcpipGeneral = _TcpipGeneral.Copy

        ' 設定
        DispListView()

    End Sub

    ''' <summary>
    ''' Rebuilds every row from the policy list and then refreshes button states, the count and the
    ''' counter label.
    ''' </summary>
    Public Sub DispListView()
        Dim intItemSeq As Integer
        Dim intItemNo As Integer
        Dim intListIndex As Integer = 0
        Dim item As ListViewItem

        ' Shows the wait cursor for the rebuild; it is restored at the end of the method.
        Me.Cursor = Cursors.WaitCursor

        ' 再描画停止
        Me.lstSetting.BeginUpdate()

        ' 初期化
        Me.lstSetting.Items.Clear()
        ' Dropping the sorter keeps rows in list order, which SetEnabledDeleteButton and the clear
        ' handler rely on when they use a row position as a list index.
        Me.lstSetting.ListViewItemSorter = Nothing

        ' リストへ追加
        If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList IsNot Nothing Then
            For Each objMfpIpsecPolicyInfo As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList

                ' The first registered column becomes the item text and the remaining columns
                ' become subitems, in collection order.
                item = Me.lstSetting.Items.Add(GetItemData(objMfpIpsecPolicyInfo, myListColumnCollection.Item(0).ItemNo))
                With myListColumnCollection
                    For intItemSeq = 1 To .Count - 1
                        intItemNo = .Item(intItemSeq).ItemNo
                        item.SubItems.Add(GetItemData(objMfpIpsecPolicyInfo, intItemNo))
                    Next
                End With
                ' The row's Tag records its list position; GetObjectIndex reads it back in
                ' DispListViewItem.
                item.Tag = intListIndex
                intListIndex += 1

            Next
        End If

        ' 再描画
        Me.lstSetting.EndUpdate()

        ' 項目が選択されていないければ１行目を選択する
        ' かつ項目がある場合
        If 0 < Me.lstSetting.Items.Count AndAlso Me.lstSetting.SelectedItems.Count = 0 Then
            ' Items.Clear leaves nothing selected, so after any rebuild that has rows, the first
            ' row ends up selected.
            Me.lstSetting.Items(0).Selected = True
        End If

        ' ボタンの状態設定
        Call SetButtonsEnabled()

        ' アイテム件数を取得
        GetDataCount()

        ' カウンタ表示
        DispCounter()

        ' Restores the cursor set at the start of the rebuild.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' InitControl hides the counter label, but its text is still kept current; with 3 list slots
    ''' it receives 3 and 10.
    ''' </summary>
    Private Sub DispCounter()

        ' 件数表示
        Me.lblCount.Text = String.Format(myDispCounterResource, Me.myDataCount.ToString, (10).ToString())

    End Sub

    ''' <summary>
    ''' Counts every slot in the list, including slots whose IsEntry is false; a null list counts as
    ''' 0.
    ''' </summary>
    Private Sub GetDataCount()

        ' 情報がない場合、処理を抜ける
        If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            myDataCount = 0
            Exit Sub
        End If

        myDataCount = myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Count

    End Sub

#End Region

#Region " プライベートメソッド "

    ''' <summary>
    ''' ボタンの状態設定
    ''' </summary>
    Public Sub SetButtonsEnabled()

        ' 選択数により制御を行う
        Select Case Me.lstSetting.SelectedItems.Count

            ' With no row selected, both buttons are disabled, because the False flag reaches
            ' SetEnabledDeleteButton's no-selection branch.
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)

            ' With exactly one row selected, both buttons are enabled, subject to the checks in
            ' the two helpers.
            Case 1
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(True)

            ' With several rows selected, editing is off; delete follows the IsEntry state of the
            ' first selected row only.
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(True)

        End Select

    End Sub

    ''' <summary>
    ''' True once the list holds 10 or more rows.
    ''' </summary>
    Private Function IsFull() As Boolean
        If lstSetting.Items.Count < 10 Then Return False
        Return True
    End Function

    ''' <summary>
    ''' When IPsec is disabled in the data, editing stays off regardless of the selection.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        If myTcpipGeneral.Ipsec.IsEnable = True Then
            btnEdit_AcsD.Enabled = blnEnable
            ctmEdit_AcsD.Enabled = blnEnable
        Else
            btnEdit_AcsD.Enabled = False
            ctmEdit_AcsD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With a selection, delete is allowed only if the first selected row's policy is an entry. The
    ''' row's Index is used directly as the list index. Without a selection the caller's flag is
    ''' applied as given.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

        If Me.lstSetting.SelectedItems.Count > 0 Then
            If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Me.lstSetting.SelectedItems(0).Index).IsEntry Then
                btnClear_Acs.Enabled = blnEnable
                ctmClear_AcsD.Enabled = blnEnable
            Else
                btnClear_Acs.Enabled = False
                ctmClear_AcsD.Enabled = False
            End If

        Else
            btnClear_Acs.Enabled = blnEnable
            ctmClear_AcsD.Enabled = blnEnable
        End If
    End Sub

    ''' <summary>
    ''' Returns the display text for one column of a policy. PFS, protocol and SA hold 1-based
    ''' string numbers into the Ipsec lists, accepted only from 1 to 10. Detection and action codes
    ''' are mapped to resource strings.
    ''' </summary>
    Private Function GetItemData(ByVal objPolicyInfo As CIpsecPolicyInfo, ByVal intItemNo As Integer) As String
        Dim key As Integer
        Dim protocol As Integer
        Dim sa As Integer

        ' A name that is blank after trimming blanks only the detection and action columns.
        Dim isEnable As Boolean = True
        If (objPolicyInfo.Name = "") OrElse (objPolicyInfo.Name.Trim.Length <= 0) Then
            isEnable = False
        End If

        Select Case intItemNo

            Case SUBITEM_NUMBER
                Return objPolicyInfo.Index

            Case SUBITEM_NAME
                Return objPolicyInfo.Name

            Case SUBITEM_PFS
                ' エントリしている場合、PFSの設定値を取得
                If objPolicyInfo.IsEntry Then
                    ' A failed TryParse leaves key at 0, so the range test rejects it even though
                    ' And evaluates both sides. For example, "3" reads PfsInfoList(2), and its
                    ' name is shown only if that slot is an entry.
                    If Integer.TryParse(objPolicyInfo.CorrespondencePartAddressNo, key) = True And (key > 0 And key < 11) Then
                        If (myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(key - 1).IsEntry) Then
                            Return myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(key - 1).Name
                        Else
                            Return ""
                        End If
                    Else
                        Return ""
                    End If
                Else
                    Return ""
                End If

            Case SUBITEM_PROTOCOL
                ' エントリしている場合、ProtocolAssignの設定値を取得
                If objPolicyInfo.IsEntry Then
                    ' Same lookup as PFS: "1" maps to ProtocolAssignList(0), and anything outside
                    ' 1–10 gives an empty cell.
                    If Integer.TryParse(objPolicyInfo.ProtocolAssignNo, protocol) = True And (protocol > 0 And protocol < 11) Then
                        If (myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(protocol - 1).IsEntry) Then
                            Return myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(protocol - 1).Name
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
                ' エントリしている場合、IpsecSaの設定値を取得
                If objPolicyInfo.IsEntry Then
                    ' SAの番号を取得
                    If Integer.TryParse(objPolicyInfo.IpsecSaNo, sa) = True And (sa > 0 And sa < 11) Then
                        ' The SA name appears only if the referenced SA slot is an entry and the
                        ' policy action is "Protect". For example, IpsecSaNo "2" with action
                        ' "Pass" shows an empty cell.
                        If (myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(sa - 1).IsEntry) Then
                            If objPolicyInfo.Action.Equals("Protect") Then
                                Return myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(sa - 1).Name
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

            Case SUBITEM_DETECTION
                If Not isEnable Then
                    Return ""
                End If
                ' An unrecognised detection code matches no case and falls through to the final
                ' empty return.
                Select Case objPolicyInfo.Detection

                    Case "Both"
                        Return CResource.GetResource("IpsecPolicy_Detection_Both", "", "")

                    Case "Rcv"
                        Return CResource.GetResource("IpsecPolicy_Detection_Rcv", "", "")

                    Case "Send"
                        Return CResource.GetResource("IpsecPolicy_Detection_Send", "", "")

                End Select

            Case SUBITEM_ACTION
                If Not isEnable Then
                    Return ""
                End If
                ' The action codes are compared exactly as written, including "Doscard", which
                ' also forms part of the resource key.
                Select Case objPolicyInfo.Action

                    Case "Doscard"
                        Return CResource.GetResource("IpsecPolicy_Action_Doscard", "", "")

                    Case "Pass"
                        Return CResource.GetResource("IpsecPolicy_Action_Pass", "", "")

                    Case "Protect"
                        Return CResource.GetResource("IpsecPolicy_Action_Protect", "", "")

                    Case "Reject"
                        Return CResource.GetResource("IpsecPolicy_Action_Reject", "", "")

                End Select

            Case Else
                Return ""

        End Select

        ' Reached only when a detection or action code matches none of its cases.
        Return ""

    End Function

    ''' <summary>
    ''' Returns True for every policy.
    ''' </summary>
    Private Function IsView(ByVal objIpsecPolicyInfo As CIpsecPolicyInfo) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Refreshes the text of the existing rows in place, without clearing or re-adding them.
    ''' </summary>
    Private Sub UpDateListView()

        ' アイテムを１件ずつセットしなおす
        For Each item As ListViewItem In Me.lstSetting.Items
            Call DispListViewItem(item)
        Next

    End Sub

    ''' <summary>
    ''' Resolves the policy through the row's Tag and rewrites each cell. The row must already have
    ''' one subitem per column, as DispListView creates them.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim intItemSeq As Integer
        Dim intColumnIndex As Integer
        Dim objMfpIpsecPolicyInfo As CIpsecPolicyInfo

        ' インデックスを取得
        intObjectIndex = GetObjectIndex(objListViewItem)

        ' 情報を取得
        objMfpIpsecPolicyInfo = Me.GetObject()

        intColumnIndex = 0
        ' intColumnIndex follows the position in the collection, so cell n shows the column
        ' registered nth.
        objListViewItem.SubItems(intColumnIndex).Text = GetItemData(objMfpIpsecPolicyInfo, Me.myListColumnCollection.Item(0).ItemNo)

        With Me.myListColumnCollection
            For intItemSeq = 1 To .Count - 1
                intColumnIndex += 1
                objListViewItem.SubItems(intColumnIndex).Text = GetItemData(objMfpIpsecPolicyInfo, .Item(intItemSeq).ItemNo)
            Next
        End With

        ' ボタンの状態設定
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' The Tag holds the Integer that DispListView stored.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''' <summary>
    ''' IPsecポリシー情報を設定/取得するプロパティ
    ''' </summary>
    ''' <returns>IPsecポリシー情報</returns>
    Private Property GetObject() As CIpsecPolicyInfo
        Get
            ' Reads the slot at intObjectIndex; callers must set that field first. The setter
            ' replaces the whole list element.
            Return myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(intObjectIndex)
        End Get
        Set(ByVal Value As CIpsecPolicyInfo)
            'アイテムリストをおきかえる
            myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(intObjectIndex) = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' データ取得
    ''' </summary>
    Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)
        ' While enabled, the caller receives the edited list; while disabled, it receives the list
        ' from the snapshot taken in SetData.
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList = myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
        Else
            _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList = myOriginalTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
        End If
    End Sub

    ''' <summary>
    ''' 設定
    ''' </summary>
    Public Function GetText() As String
        ' Reports "Setting" as soon as any slot is an entry. A null list or a list with no entries
        ' reports "NoSetting".
        If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
        End If
        For i As Integer = 0 To myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Count - 1
            If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(i).IsEntry Then
                Return CResource.GetResource("Ipsec_Item_Setting", "", "")
            End If
        Next
        Return CResource.GetResource("Ipsec_Item_NoSetting", "", "")
    End Function

    ''' <summary>
    ''' 設定値をStringで所得する。
    ''' </summary>
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String

        ' Builds a comma-joined string: count, then per slot either
        ' "True,name,pfs,protocol,sa,detection,action," or "False,". For example, with an entry
        ' named X and one empty slot, the result is "2,True,X,1,2,3,Both,Protect,False,".
        Dim strCount As String = ""
        Dim strValue As String = ""

        ' 件数の取得
        If _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList Is Nothing Then
            ' A null list produces "0,".
            strCount = "0"
        Else
            strCount = _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Count.ToString
            '値を取得
            For Each setting As CIpsecPolicyInfo In _TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                If setting.IsEntry Then
                    strValue = strValue & setting.IsEntry.ToString() & ","
                    strValue = strValue & setting.Name & ","
                    strValue = strValue & setting.CorrespondencePartAddressNo & ","
                    strValue = strValue & setting.ProtocolAssignNo & ","
                    strValue = strValue & setting.IpsecSaNo & ","
                    strValue = strValue & setting.Detection & ","
                    strValue = strValue & setting.Action & ","
                Else
                    strValue = strValue & setting.IsEntry.ToString() & ","
                End If
            Next
        End If

        Return strCount + "," + strValue

    End Function

    ''' <summary>
    ''' 設定値を返す
    ''' </summary>
    Public Function GetValue() As String

        ' Uses the same enabled/disabled choice as GetData, so the value matches the data GetData
        ' would return.
        If Me.Enabled Then
            Return CreateValueList(Me.myTcpipGeneral)
        Else
            Return CreateValueList(Me.myOriginalTcpipGeneral)
        End If

    End Function

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        ' パラメータ情報を記憶
        Me.myParameterInfo = objParameterInfo

        ' タイトル表示の有無を記憶
        Me.myDispSpread = enmDispSpread

        ' カラムの生成
        CreateListColumns()

        ' ListViewの初期化 
        Me.InitListView()

        ' The dialog title for confirmations comes from the parameter information.
        Me.myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

        'カウンタのリソースを所得
        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")

        '*********** モード別設定 開始 ***********
        Me.ctmLine1.Visible = False

        ' コンテキストメニューの設定
        Me.ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ' The context-menu text keys are the fixed prefix from GetNameSpace plus the control name.
        Me.ctmClear_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmClear_AcsD", "", "")

        ' カウンタラベルの非表示
        Me.lblCount.Visible = False
        '*********** モード別設定 終了 ***********

    End Sub
    ''' <summary>
    ''' NameSpace
    ''' </summary>
    Private Function GetNameSpace() As String

        ' Fixed resource-key prefix used only for the context-menu captions.
        Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecIke."

    End Function
    ''' <summary>
    ''' リストビュー初期化
    ''' </summary>
    Private Sub InitListView()

        ' スタイル設定
        CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, False)

        ' リスト初期セット
        ResetListColumns()

    End Sub

    ''' <summary>
    ''' リスト初期セット
    ''' </summary>
    Private Sub ResetListColumns()
        ' カラムの初期化
        Me.lstSetting.Clear()
        ' カラムの作成
        Dim objColumns As ListView.ColumnHeaderCollection = Me.lstSetting.Columns
        '' カラムの登録

        For Each objListColumn As CListColumn In Me.myListColumnCollection
            ' lstSetting.Clear above removes the old columns as well as the items, so the headers
            ' are rebuilt from the collection without duplicates.
            objListColumn.AddColumn(objColumns)
        Next

    End Sub

    ''' <summary>
    ''' カラムの生成
    ''' </summary>
    Private Sub CreateListColumns()
        ' カラムの生成
        Me.myListColumnCollection = New CListColumnCollection()

        ' The order of these Add calls sets the display column order. Each ItemNo equals its
        ' SUBITEM constant; the number column is 30 wide and the others are 120.
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ColumnName_GroupName", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_PFS, CResource.GetResource("ColumnName_Pfs", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_PROTOCOL, CResource.GetResource("ColumnName_Protocol", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_SA, CResource.GetResource("ColumnName_Sa", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_DETECTION, CResource.GetResource("ColumnName_Detection", "", ""), 120, HorizontalAlignment.Left, True))
        Me.myListColumnCollection.Add(New CListColumn(SUBITEM_ACTION, CResource.GetResource("ColumnName_Action", "", ""), 120, HorizontalAlignment.Left, True))

    End Sub

    ''' <summary>
    ''' クリアボタン押下イベント
    ''' </summary>
    Private Sub btnClear_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear_Acs.Click

        ' Only the first selected slot is reset, even when several rows are selected. The blank
        ' policy gets a 1-based index string, so row 0 gets "1".
        If Me.myMessageBox.ShowYesNoMsg("Message_ClearItem") = DialogResult.Yes Then
            If Me.lstSetting.SelectedItems.Count > 0 Then
                myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Me.lstSetting.SelectedItems(0).Index) = New CIpsecPolicyInfo
                myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Me.lstSetting.SelectedItems(0).Index).Index = (Me.lstSetting.SelectedItems(0).Index + 1).ToString()
            End If
            ' Full rebuild, so the reset slot shows blank cells and the button states follow the
            ' new IsEntry value.
            DispListView()
            RaiseEvent DataChanged(Me, e)
        End If

    End Sub


    ''' <summary>
    ''' 編集ボタン押下イベント
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        ' The dialog is disposed in the Finally block whether or not the user confirms.
        Dim objFlist As New FIpsecPolicy(Me.myParameterInfo)
        Dim intIndex As Integer

        ' Uses the first selected position. intObjectIndex is set from it directly; this equals
        ' the row's Tag because DispListView numbers rows in list order.
        intIndex = Me.lstSetting.SelectedIndices(0)
        GetObjectIndex(Me.lstSetting.Items(intIndex))
        intObjectIndex = intIndex

        Try
            ' The dialog works on copies, so Cancel leaves the stored data untouched.
            objFlist.EditIpsecPolicyInfo = CType(Me.GetObject(), CIpsecPolicyInfo).Copy()
            objFlist.PfsInfoList = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy
            objFlist.ProtocolAssignList = myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Copy
            objFlist.IpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Copy
            objFlist.TcpipGeneral = myTcpipGeneral.Copy()
            If DialogResult.OK = objFlist.ShowDialog Then
                ' On OK, the setter writes the edited policy into the list slot, and only that row
                ' is redrawn.
                Me.GetObject = objFlist.EditIpsecPolicyInfo
                DispListViewItem(Me.lstSetting.Items(intIndex))
                Me.lstSetting.Focus()
                RaiseEvent DataChanged(Me, e)
            End If
        Finally
            objFlist.Dispose()
            objFlist = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' The context-menu edit reuses the button's click handler.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' The context-menu clear goes through the clear button, including its confirmation.
    ''' </summary>
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmClear_AcsD.Click
        Me.btnClear_Acs.PerformClick()
    End Sub

#Region " ListView "

    ''' <summary>
    ''' A double-click triggers the edit button, then button states are refreshed for the current
    ''' selection.
    ''' </summary>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick

        ' 編集ボタン押下
        Me.btnEdit_AcsD.PerformClick()

        ' ボタンのEnable/Disable制御
        Call Me.SetButtonsEnabled()

    End Sub


    ''' <summary>
    ''' Keyboard navigation can change the selection, so button states are refreshed.
    ''' </summary>
    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp

        ' ボタンのEnable/Disable制御
        Call Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' A mouse click can change the selection, so button states are refreshed.
    ''' </summary>
    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp

        ' ボタンのEnable/Disable制御
        Call Me.SetButtonsEnabled()

    End Sub

#End Region

End Class

End Namespace
