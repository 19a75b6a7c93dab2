' Shows the address entries whose edit flag is NORMAL and lets the user pick one, handing its
' number back through ChangeNo when the dialog ends with OK. The constructor keeps copies of the
' entry list, the device data and the entry being edited, then myInit sets up the list columns and
' fills the rows. Each row's Tag holds a position in myAbbrList, which btnOK_Click passes to
' GetAbbr to find the chosen entry. Before closing with OK, btnOK_Click checks whether the entry
' being edited is used by groups, program keys, TSI lists or fax forwarding, and asks the user to
' confirm if it is.
Namespace GUI.Common
''' <summary>
''' 宛先番号変更フォーム
''' </summary>
Public Class FAbbrNoChange
    Private myParameterInfo As CParameterInfo
    Private myAbbrList As DataObjectV719.Device.Address.CAbbrCollection
    Private myMessageBox As Library.CMessageBox
    Private myEditAbbr As DataObjectV719.Device.Address.CAbbr
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myIsVLANCall As Boolean
    ''' <summary>
    ''' Starts empty and is set only in btnOK_Click, once a selected row has been resolved to an
    ''' entry.
    ''' </summary>
    Private myChangeNo As String = "" '宛先番号APがContainerクラスで宛先番号を取得するための変数

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_AbbrList"></param>
    ''' <param name="editAbbr"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="helpKeyWord"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _AbbrList As DataObjectV719.Device.Address.CAbbrCollection _
                   , ByVal editAbbr As DataObjectV719.Device.Address.CAbbr _
                            , ByVal _DeviceInfo As DataObjectV719.CDevice _
                            , ByVal _ParameterInfo As CParameterInfo _
                            , ByVal helpKeyWord As String _
                            , Optional ByVal _IsVLANCall As Boolean = False)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化作業を追加します。
        Me.HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        ' 引数ＣＬＡＳＳメンバーに設定します。
        myParameterInfo = _ParameterInfo
        ' The form reads only from these copies of the arguments, never from the originals.
        myAbbrList = _AbbrList.Copy
        myDeviceInfo = _DeviceInfo.Copy
        myEditAbbr = editAbbr.Copy()     '編集行の宛先
        myIsVLANCall = _IsVLANCall

        ' 初期表示
        myInit()
    End Sub
    Private Sub myInit()

        ' Error and confirmation messages use the title from the parameter info, so myMessageBox
        ' must exist before btnOK_Click can run.
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォームのサイズ設定を行う
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_480_360, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        '宛先リスト表示初期化
        Call initList()
        '宛先リスト情報表示
        Call dispListView()

    End Sub

    ''' <summary>
    ''' 宛先リスト初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub initList()
        '20131031 PH2-3 宛先・ボックス選択で検索文字を表示する add start
        Library.CFormUtility.SetListViewStyle(Me.lstAbbrNo, Nothing, ctlIconList.Items, False)
        '20131031 PH2-3 宛先・ボックス選択で検索文字を表示する add end
        Utility.CAbbr.ResetListColumns(myParameterInfo.AbbrListColumn, Me.lstAbbrNo)
    End Sub

    ''' <summary>
    ''' 宛先リスト内容表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub dispListView()
        ' The wait cursor is reset in the Finally block, even when filling the list fails.
        Me.Cursor = Cursors.WaitCursor
        Dim listItem As ListViewItem = Nothing
        Dim intColCnt As Integer = 0

        Try
            Me.lstAbbrNo.BeginUpdate()

            '一覧クリア
            Me.lstAbbrNo.Items.Clear()
            ' With no sorter set, rows stay in the order of myAbbrList.
            Me.lstAbbrNo.ListViewItemSorter = Nothing


            ' Only entries whose EditFlag is NORMAL get a row; entries in any other state are left
            ' out of the choice.
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In myAbbrList
                '1行表示処理

                If objAbbr.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NORMAL Then
                    ' Column 0 always gets the status text (item 0). Columns from 1 on are added
                    ' only when visible, using the column's ItemNo, so subitems line up with the
                    ' visible columns.
                    listItem = Me.lstAbbrNo.Items.Add(GetItemData(objAbbr, 0), Setting.Address.UserControl.UCtlIconListAddress.GetImageIndex(objAbbr))
                    For intColCnt = 1 To myParameterInfo.AbbrListColumn.Count - 1
                        If myParameterInfo.AbbrListColumn(intColCnt).ColumnVisible = True Then
                            listItem.SubItems.Add(GetItemData(objAbbr, myParameterInfo.AbbrListColumn(intColCnt).ItemNo))
                        End If
                    Next
                    '　表示したリストにインデックス設定
                    listItem.Tag = Convert.ToInt32(objAbbr.AbbrNo) - 1
                End If
            Next
            Me.lstAbbrNo.EndUpdate()
            ' The first row is selected by default, so OK works without a click whenever the list
            ' has rows.
            If Me.lstAbbrNo.Items.Count > 0 AndAlso lstAbbrNo.SelectedItems.Count = 0 Then
                Me.lstAbbrNo.Items(0).Selected = True
            End If
        Catch ex As Exception
            '表示時エラーは無視
        Finally
            listItem = Nothing
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' OK
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '入力チェック
        If Me.lstAbbrNo.SelectedItems.Count = 0 Then
            '未選択
            myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            ' With no row selected, the dialog stays open and DialogResult is not set.
            Exit Sub
        ElseIf Me.lstAbbrNo.SelectedItems.Count = 1 Then
            'チェックOK
            Dim objAbbr As DataObjectV719.Device.Address.CAbbr
            ' 選択の行から宛先インデックスを取得する。
            Try
                ' The Tag is AbbrNo - 1 from dispListView, and GetAbbr uses it as a position in
                ' myAbbrList. This relies on the entry numbered N being at position N-1; for
                ' example, AbbrNo "5" gives Tag 4 and myAbbrList.Item(4).
                Dim intIndex As Integer = Convert.ToInt32(lstAbbrNo.SelectedItems(0).Tag)
                ' インデックスから宛先データオブジェクトを取得する。
                objAbbr = GetAbbr(intIndex).Copy
                ' ChangeNo is set before the dependency check, so it still holds this number if
                ' the user then answers No.
                ChangeNo = objAbbr.AbbrNo

            Catch ex As Exception
                ' If the Tag or the lookup fails, ChangeNo keeps its earlier value, and the
                ' dependency checks still run.
                objAbbr = Nothing
            End Try


            '-------------------
            '依存関係チェック
            '-------------------
            Dim _IsFoundLinkAbbrData_Group As Boolean = False        'グループ
            Dim _IsFoundLinkAbbrData_Program As Boolean = False      'プログラム
            Dim _IsFoundLinkAbbrData_Tsi As Boolean = False          '送信元
            Dim _IsFoundLinkAbbrData_Fwd As Boolean = False          '転送設定

            ''グループ  
            If myIsVLANCall Then
                ' Groups are checked against the VLAN device data when the form was opened for
                ' VLAN, and against the normal device data otherwise. Either way the check uses
                ' the edited entry's number, not the selected one.
                _IsFoundLinkAbbrData_Group = Utility.CGroupAbbr.IsFoundLinkAbbrData(myDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, myEditAbbr.AbbrNo)
            Else
                _IsFoundLinkAbbrData_Group = Utility.CGroupAbbr.IsFoundLinkAbbrData(myDeviceInfo.DeviceData.Address.GroupAbbrCollection, myEditAbbr.AbbrNo)
            End If
            '+++++++++++
            ' 2008/11/20 Chg Start 
            'プログラムキー
            If myIsVLANCall Then
                ' The program key check is also given the group collection from the same device
                ' data.
                _IsFoundLinkAbbrData_Program = Utility.CProgramKey.IsFoundLinkAbbrData(myDeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, myEditAbbr.AbbrNo, myDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)
            Else
                _IsFoundLinkAbbrData_Program = Utility.CProgramKey.IsFoundLinkAbbrData(myDeviceInfo.DeviceData.Address.ProgramKeyCollection, myEditAbbr.AbbrNo, myDeviceInfo.DeviceData.Address.GroupAbbrCollection)
            End If
            '2008/11/20 Chg End 
            '+++++++++++

            ''送信元  
            If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") Then
                ' TSI links count only when TSI is enabled ("TRUE" in any case). The TSI and
                ' forwarding checks always read DeviceData, even for a VLAN call.
                For intCnt As Integer = 0 To myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1
                    ' A box-type entry matches TSI rows that point to its box ID; any other entry
                    ' matches rows that point to its AbbrNo.
                    If myEditAbbr.IsSendModeTypeBox = False Then
                        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(intCnt).IsDestinationAbbr AndAlso _
                           myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(intCnt).AbbrNo.Equals(myEditAbbr.AbbrNo) Then
                            _IsFoundLinkAbbrData_Tsi = True
                            Exit For
                        End If
                    Else
                        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(intCnt).IsDestinationBox AndAlso _
                           myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList(intCnt).BoxNo.Equals(myEditAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            _IsFoundLinkAbbrData_Tsi = True
                            Exit For
                        End If
                    End If
                Next
            End If
            '2008/11/20 Add Start 
            '20130604 変数スコープ誤り訂正
            ''追加TSI設定１
            If Not (_IsFoundLinkAbbrData_Tsi) AndAlso myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON") Then
                ' The second TSI list is checked only when the first found nothing and its Enable
                ' is "ON" (in any case).
                For intCnt As Integer = 0 To myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1
                    If myEditAbbr.IsSendModeTypeBox = False Then
                        '宛先
                        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(intCnt).IsDestinationAbbr AndAlso _
                           myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(intCnt).AbbrNo.Equals(myEditAbbr.AbbrNo) Then
                            _IsFoundLinkAbbrData_Tsi = True
                            Exit For
                        End If
                    Else
                        'ボックス
                        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(intCnt).IsDestinationBox AndAlso _
                           myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList(intCnt).BoxNo.Equals(myEditAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            _IsFoundLinkAbbrData_Tsi = True
                            Exit For
                        End If
                    End If
                Next
            End If
            '2008/11/20 Add End 

            ''転送設定 
            If String.IsNullOrEmpty(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition) = False Then
                ' Forwarding counts as a link only when Condition is set and is not "None", Kind
                ' is "Abbr", and TargetNo equals the edited entry's number.
                If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("None") = False Then
                    If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Kind.Equals("Abbr") Then
                        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo.Equals(myEditAbbr.AbbrNo) Then
                            _IsFoundLinkAbbrData_Fwd = True
                        End If
                    End If
                End If
            End If

            Dim strMsg As String = ""
            ' The header line is added only when at least one link was found. Each found link then
            ' adds its own label; for example, group plus forwarding gives header, blank line,
            ' group label, new line, forwarding label.
            If _IsFoundLinkAbbrData_Group Or _IsFoundLinkAbbrData_Program Or _IsFoundLinkAbbrData_Tsi Or _IsFoundLinkAbbrData_Fwd Then
                strMsg = Library.CResource.GetResource("Message_LinkedAbbr" _
                        , "", "") & System.Environment.NewLine

            End If
            If _IsFoundLinkAbbrData_Group Then
                strMsg = strMsg & System.Environment.NewLine & Library.CResource.GetResource("SendMode_GroupAbbr", "", "")
            End If
            If _IsFoundLinkAbbrData_Program Then
                strMsg = strMsg & System.Environment.NewLine & Library.CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
            End If

            If _IsFoundLinkAbbrData_Tsi Then
                strMsg = strMsg & System.Environment.NewLine & Library.CResource.GetResource("LinkAbbrTsi", "", "")
            End If
            If _IsFoundLinkAbbrData_Fwd Then
                strMsg = strMsg & System.Environment.NewLine & Library.CResource.GetResource("LinkAbbrForwarding", "", "")
            End If

            ' A non-empty message means some link was found. Answering No keeps the dialog open,
            ' while Yes or no links at all closes it with OK.
            If strMsg.Length <> 0 Then
                'Messageを表示する
                If myMessageBox.ShowYesNoMsgNatural(strMsg) = DialogResult.No Then
                    Exit Sub
                End If
            End If
            ' Setting DialogResult on a modal form closes it and returns OK to the caller.
            Me.DialogResult() = Windows.Forms.DialogResult.OK

        End If

    End Sub

    ''' <summary>
    ''' The caller reads this after the dialog returns. It holds the AbbrNo of the selected entry,
    ''' not the entry being edited.
    ''' </summary>
    Public Property ChangeNo() As String
        Get
            Return myChangeNo
        End Get
        Set(ByVal value As String)
            myChangeNo = value
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the dialog without checks; ChangeNo keeps whatever it already held.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' リストアイテムを取得する
    ''' </summary>
    ''' <param name="objAbbr">取得するアイテムデータが所属する宛先オブジェクト</param>
    ''' <param name="intItemNo">取得するアイテムデータ</param>
    ''' <returns>リストに表示する文字列</returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objAbbr As DataObjectV719.Device.Address.CAbbr, ByVal intItemNo As Integer) As String
        ' 戻り値
        GetItemData = ""

        ' 指定のメンバーの値を取得
        Select Case intItemNo
            ' The case numbers are the ItemNo values of AbbrListColumn. Any other number returns
            ' "".
            Case 0 ' 操作状態
                GetItemData = myParameterInfo.GetStatusMessage(objAbbr.EditFlag)
            Case 1 ' 宛先番号
                GetItemData = (objAbbr.DispAbbrNo)
            Case 2 ' 名称
                GetItemData = objAbbr.Name
            Case 3  ' 種別(個人/グループ/ボックス)
                ' The type text (individual, group or box) comes from the send mode through the
                ' parameter info.
                GetItemData = myParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode)
            Case 4 ' ダイヤル番号
                GetItemData = myParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing)
            Case 5
                '速度ダイヤル
                GetItemData = myParameterInfo.GetWellUse(Convert.ToBoolean(objAbbr.WellUse))
            ' The search key is shown only for entries where IsExist is True; other entries get an
            ' empty cell.
            Case 6
                '検索文字
                If objAbbr.IsExist Then
                    GetItemData = myParameterInfo.GetSearchKey(objAbbr.SearchKey)
                Else
                    GetItemData = ""
                End If
        End Select
    End Function


    ''' <summary>
    ''' インデックスを指定して宛先を戻す。
    ''' </summary>
    ''' <param name="intObjectIndex">内部のオブジェクト配列のインデックス値</param>
    ''' <returns>宛先データオブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetAbbr(ByVal intObjectIndex As Integer) As DataObjectV719.Device.Address.CAbbr
        ' An index outside the list throws here, and btnOK_Click catches it, leaving objAbbr as
        ' Nothing.
        Return myAbbrList.Item(intObjectIndex)
    End Function

    ''' <summary>
    ''' Help opens from the help provider, which the constructor gave the caller's help keyword.
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
