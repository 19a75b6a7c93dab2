' A user control that shows a device's IP address range filtering settings in a list view. The
' user can switch filtering on or off with a check box, edit one range in a modal dialog, and
' clear selected ranges. InitControl supplies the parameter info and message box. SetData then
' loads a working copy and an original copy of the settings. Edits and clears change only the
' working copy, and GetData returns a copy of either the working or the original settings,
' depending on whether the control is enabled. DataChanged is raised when the check box toggles,
' when an edit is confirmed with changes, and for each cleared row.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AuthSetting.FIpFilteringEdit
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlIPFilteringInfo

#Region "変数定義"

    ''' <summary>ParameterInfo</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>IPアドレス範囲制限限クラス</summary>
    Private myIPAddressRangeSettings As CIPAddressRangeSettings

    ''' <summary>IPアドレス範囲制限限クラス(オリジナル値)</summary>
    Private myOriginalRangeSettings As CIPAddressRangeSettings

    ''' <summary>IPアドレス範囲制限有りフラグの値(オリジナル値)</summary>
    Private myOriginalChecked As Boolean

    ''' <summary>ツールヒント</summary>
    Private myToolTip As ToolTip

    ''' <summary>メッセージーボックスクラス</summary>
    Private myMessageBox As CMessageBox

#End Region

#Region "プロパティ"

    ''' <summary>チェックボックステキスト</summary>
    Public Property CheckText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkData_Acs.Text = Value
        End Set
    End Property

    ''' <summary>注意テキスト</summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "イベント定義"

    ''' <summary>データチェンジイベント宣言</summary>
    Public Event DataChanged As DataChangedEventHandler

#End Region

#Region "デリゲートイベント宣言  "

    ''' <summary>
    ''' Signature of DataChanged. Listeners receive this control as sender, plus the event args of
    ''' the check box or button event that caused the change.
    ''' </summary>
    Public Delegate Sub DataChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' Get()メソッド
    ''' </summary>
    Public Function [GetValue]() As String
        ' Builds the result from the live check box state and the working copy, so edits not yet
        ' fetched with GetData are already included.
        Return CreateValueList(chkData_Acs.Checked, myIPAddressRangeSettings)
    End Function

    ''' <summary>
    ''' Get()メソッド
    ''' </summary>
    Public Function [GetText](ByVal _CheckedValue As String, _
                          ByVal _UnCheckedValue As String) As String
        ' While the control is disabled, the check box is ignored and the parameter info's
        ' no-setting message is returned instead. This relies on InitControl having set
        ' myParameterInfo.
        If Me.Enabled Then
            If chkData_Acs.Checked Then
                Return _CheckedValue
            End If
            Return _UnCheckedValue
        End If
        Return myParameterInfo.GetNoSettingMessage()
    End Function

    ''' <summary>
    ''' データ設定
    ''' </summary>
    Public Sub SetData(ByVal _IPAddressRangeSettings As CIPAddressRangeSettings, _
                       ByVal _Enabled As Boolean)
        Me.Enabled = _Enabled
        ' Forcing True first means a False value at the end always toggles the check box. That
        ' fires CheckedChanged, which disables the list and buttons and also raises DataChanged
        ' during loading.
        chkData_Acs.Checked = True
        ' Two separate copies are kept: edit and clear change the working one, while the original
        ' is returned by GetData when the control is disabled.
        myIPAddressRangeSettings = _IPAddressRangeSettings.Copy
        myOriginalRangeSettings = _IPAddressRangeSettings.Copy()
        myOriginalChecked = _IPAddressRangeSettings.IsIPFilterAllow
        ' Row i of the list matches item i of the working copy's range list. The edit and clear
        ' handlers rely on this alignment to map a list index onto the settings.
        CreateList(lstAdmission, _IPAddressRangeSettings.IPAddressRangeList)
        chkData_Acs.Checked = _IPAddressRangeSettings.IsIPFilterAllow
    End Sub

    ''' <summary>
    ''' Get()メソッド
    ''' </summary>
    Public Sub [GetData](ByRef _IPAddressRangeSettings As CIPAddressRangeSettings)
        ' When enabled, the check box state is written into the working copy before a fresh Copy
        ' replaces the caller's reference. When disabled, any edits are discarded and the original
        ' settings are returned.
        If Me.Enabled Then
            myIPAddressRangeSettings.IsIPFilterAllow = chkData_Acs.Checked
            _IPAddressRangeSettings = myIPAddressRangeSettings.Copy()
        Else
            _IPAddressRangeSettings = myOriginalRangeSettings.Copy()
        End If
    End Sub

    ''' <summary>
    ''' 一覧にIPアドレス範囲制限設定リストを設定する
    ''' </summary>
    Private Sub CreateList(ByVal objListView As ListView, _
                           ByVal objAddressRangeList As CIPAddressRangeList)

        ' BeginUpdate and EndUpdate suppress redrawing while rows are added. Clear also removes
        ' the columns, so repeated calls re-add them without duplicates.
        objListView.BeginUpdate()
        objListView.Clear()

        ' リストアイテムの設定
        objListView.View = View.Details
        objListView.MultiSelect = True
        objListView.GridLines = True
        objListView.CheckBoxes = False
        objListView.HideSelection = False
        objListView.HeaderStyle = ColumnHeaderStyle.Nonclickable
        objListView.FullRowSelect = True
        objListView.HoverSelection = False
        ' Column headers come from resources, with widths of 50 and 200 pixels.
        objListView.Columns.Add(CResource.GetResource("ColumnName_Number", "", ""), 50, HorizontalAlignment.Left)
        objListView.Columns.Add(CResource.GetResource("ColumnName_IPFilteringAdmissionRange", "", ""), 200, HorizontalAlignment.Left)

        For ii As Integer = 0 To objAddressRangeList.Count - 1
            ' The first column shows the range's Index text and the second shows "start - end".
            ' The Tag holds IsInit: a True tag marks a row that the clear button treats as not
            ' clearable.
            Dim list_item As New ListViewItem(objAddressRangeList.Item(ii).Index)
            list_item.SubItems.Add(objAddressRangeList.Item(ii).StartAddress & " - " & objAddressRangeList.Item(ii).EndAddress)
            list_item.Tag = objAddressRangeList.Item(ii).IsInit()
            objListView.Items.Add(list_item)
        Next
        objListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' IPアドレス範囲制限有無チェック変更
    ''' </summary>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        ' Checking enables the list and re-derives the button states from the current selection.
        ' Unchecking disables the list and both buttons.
        Me.SetEnableList(chkData_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' IPアドレス範囲制限リスト一覧ボタンを制御する
    ''' </summary>
    Private Sub SetEnableList(ByVal CanUse As Boolean)
        lstAdmission.Enabled = CanUse
        btnEdit_AcsD.Enabled = CanUse
        btnClear_Acs.Enabled = CanUse

        ' When disabled, both buttons simply stay off. When enabled, SetButtonEnabled may turn
        ' them off again according to the selection.
        If CanUse = True Then
            SetButtonEnabled()
        End If
    End Sub

    ''' <summary>
    ''' Edit is enabled only when exactly one row is selected. Clear is enabled only when at least
    ''' one selected row has a False tag. For example, with two rows selected and tags True and
    ''' False, edit is off and AllInit becomes True And False = False, so clear is on.
    ''' </summary>
    Private Sub SetButtonEnabled()
        'リストデータが一つも選択されていない場合
        If lstAdmission.SelectedItems.Count = 0 Then
            btnEdit_AcsD.Enabled = False
            btnClear_Acs.Enabled = False

            'リストデータが一つだけ選択されている場合
        ElseIf lstAdmission.SelectedItems.Count = 1 Then
            btnEdit_AcsD.Enabled = True
            'その他の場合
        Else
            btnEdit_AcsD.Enabled = False
        End If

        'リストデータが選択されている場合
        If lstAdmission.SelectedItems.Count <> 0 Then
            ' AllInit starts True and is ANDed with each selected tag, so it stays True only if
            ' every selected row reports IsInit.
            Dim AllInit As Boolean = True
            For ii As Integer = 0 To lstAdmission.SelectedItems.Count - 1
                AllInit = AllInit And Convert.ToBoolean(lstAdmission.SelectedItems(ii).Tag)
            Next
            btnClear_Acs.Enabled = Not AllInit
        End If
    End Sub

    ''' <summary>
    ''' IPアドレス範囲制限可リスト取得
    ''' </summary>
    Public Function CreateValueList(ByVal IsAllowIPFillter As Boolean, ByVal oIPAddressRangeSettings As CIPAddressRangeSettings) As String

        ' With filtering on and two ranges A–B and C–D, the result is "True,A - B,C - D". With
        ' filtering off it is just "False". With filtering on and an empty list it is "True," with
        ' a trailing comma.
        If IsAllowIPFillter = True Then
            Dim valueStr As String = String.Empty
            For ii As Integer = 0 To oIPAddressRangeSettings.IPAddressRangeList.Count - 1
                If valueStr.Length > 0 Then
                    valueStr = valueStr + ","
                End If
                valueStr = valueStr + oIPAddressRangeSettings.IPAddressRangeList.Item(ii).StartAddress _
                            & " - " & oIPAddressRangeSettings.IPAddressRangeList.Item(ii).EndAddress
            Next
            Return IsAllowIPFillter.ToString() + "," + valueStr
        Else
            Return IsAllowIPFillter.ToString()
        End If
    End Function

#End Region

#Region "ボタン"

#Region "編集ボタンクリック"

    ''' <summary>
    ''' IPアドレス範囲制限設定編集画面を起動する
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        Try
            ' SelectedItems(0) throws if nothing is selected, and the empty Catch then ends the
            ' handler silently.
            Dim selectedIndex As Integer = lstAdmission.SelectedItems(0).Index
            ' 編集用フォームのインスタンス生成
            Using IpFilteringEdit As New FIpFilteringEdit()
            Dim ItemName As String = String.Empty

            ' 編集対象IPアドレス範囲制限設定を選択
            IpFilteringEdit.ParameterInfo = Me.myParameterInfo
            ' The dialog works on a copy, so Cancel leaves the working settings untouched. Only OK
            ' with IsModified copies the edited range back into the same index.
            IpFilteringEdit.FilteringAddressRange = Me.myIPAddressRangeSettings.IPAddressRangeList.Item(selectedIndex).Copy()
            ' 編集画面表示
            If IpFilteringEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' OKボタン押下時
                If IpFilteringEdit.IsModified Then
                    ' データに変更が有る場合のみ処理開始
                    ' IPアドレス範囲制限設定を更新後の値に変更
                    Me.myIPAddressRangeSettings.IPAddressRangeList(selectedIndex) = IpFilteringEdit.FilteringAddressRange.Copy()
                    Dim listItem As ListViewItem = lstAdmission.Items.Item(selectedIndex)
                    ' リストの更新
                    ItemName = listItem.Text
                    ' Clearing SubItems also removes the first subitem, which holds Text. That is
                    ' why Text is saved beforehand and restored before the range column and Tag
                    ' are rebuilt.
                    listItem.SubItems.Clear()
                    listItem.Text = ItemName
                    listItem.SubItems.Add(Me.myIPAddressRangeSettings.IPAddressRangeList(selectedIndex).StartAddress _
                    & " - " & Me.myIPAddressRangeSettings.IPAddressRangeList(selectedIndex).EndAddress)
                    listItem.Tag = Me.myIPAddressRangeSettings.IPAddressRangeList(selectedIndex).IsInit()
                    ' 変更有りイベント発生
                    RaiseEvent DataChanged(Me, e)
                End If
            End If
            End Using
            ' After the dialog closes, the button states are re-evaluated from the selection and
            ' focus returns to the list.
            SetButtonEnabled()
            lstAdmission.Select()
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "クリアボタンクリック"

    ''' <summary>
    ''' IPアドレス範囲制限設定の値を「空白」に更新し、リストも「空白」に更新する
    ''' </summary>
    Private Sub btnClear_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_Acs.Click
        ' A first pass checks whether any selected row is clearable (its tag is False). The
        ' handler returns without asking if there is no selection or no clearable row, and returns
        ' after asking if the user answers No.
        Dim ClearTarget As Boolean = False

        Try
            'リストデータが選択されている
            If lstAdmission.SelectedItems.Count <> 0 Then
                'リストデータから1つでもクリア可のデータが存在する場合
                For ii As Integer = 0 To lstAdmission.SelectedItems.Count - 1
                    If Convert.ToBoolean(lstAdmission.SelectedItems(ii).Tag) = False Then
                        ClearTarget = True
                        Exit For
                    End If
                Next
            Else
                Return
            End If

            'リストデータからクリア可のデータが1つも存在しない場合、処理を行わない
            If ClearTarget = False Then
                Return
            End If

            '確認メッセージの表示  「選択されたアイテムを削除しますか？ はい / いいえ」 
            If myMessageBox.ShowYesNoMsg("Message_ClearItem") = Windows.Forms.DialogResult.No Then
                Return
            End If

            Dim Index As Integer = 0
            Dim Number As String = String.Empty
            ' A second pass clears each clearable selected row. Rows whose tag is True are skipped
            ' even when selected.
            For ii As Integer = 0 To lstAdmission.SelectedItems.Count - 1

                '一覧で選択されているデータがクリア可の場合
                If Convert.ToBoolean(lstAdmission.SelectedItems(ii).Tag) = False Then
                    'クリアする項目のインデックスを保持
                    Index = lstAdmission.SelectedItems(ii).Index

                    '一覧の項目列名を保持
                    Number = Me.myIPAddressRangeSettings.IPAddressRangeList(Index).Index

                    'クリア対象のデータをクリア
                    Me.myIPAddressRangeSettings.IPAddressRangeList(Index).ClearRange()

                    'クリアするデータの項目列名を復元
                    Me.myIPAddressRangeSettings.IPAddressRangeList(Index).Index = Number

                    ' リストの更新
                    With lstAdmission.Items.Item(Index)
                        ' The row's Index is saved before ClearRange and written back afterwards,
                        ' so the row keeps its number. The row is then rebuilt from the cleared
                        ' range, and DataChanged is raised once for every row cleared.
                        .SubItems.Clear()
                        .Text = Number
                        .SubItems.Add(myIPAddressRangeSettings.IPAddressRangeList(Index).StartAddress _
                        & " - " & myIPAddressRangeSettings.IPAddressRangeList(Index).EndAddress)
                        .Tag = Me.myIPAddressRangeSettings.IPAddressRangeList(Index).IsInit()
                        ' 変更有りイベント発生
                        RaiseEvent DataChanged(Me, e)
                    End With
                End If
            Next
            SetButtonEnabled()
            lstAdmission.Select()
        Catch ex As Exception
        End Try
    End Sub

#End Region
#End Region

#Region "初期化処理"

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, _
                           ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo)

        ' InitControl must run before SetData, GetText or the clear button is used, because
        ' myParameterInfo and myMessageBox are assigned only here.
        myParameterInfo = objParameterInfo
        ' ツールチップの作成
        myToolTip = objToolTip

        ' CheckBox
        CCheckBox.InitControl(Me.chkData_Acs, objToolTip)

        ' メッセージクラスのインスタンス生成
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

    End Sub

#End Region

#Region "リストボックス"

#Region "ダブルクリック"

    ''' <summary>
    ''' リスト一覧ダブルクリック
    ''' </summary>
    Private Sub lstAdmission_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAdmission.DoubleClick
        ' Refreshing the button states first means PerformClick, which does nothing on a disabled
        ' button, opens the editor only when exactly one row is selected.
        SetButtonEnabled()
        btnEdit_AcsD.PerformClick()
    End Sub
#End Region

#Region "キー押下"

    ''' <summary>
    ''' リスト一覧キー押下
    ''' </summary>
    Private Sub lstAdmission_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstAdmission.KeyUp
        ' A keyboard selection change, such as arrow keys or select-all, re-evaluates which
        ' buttons are enabled.
        SetButtonEnabled()
    End Sub

#End Region

#Region "マウス押下"
    ''' <summary>
    ''' A mouse selection change likewise re-evaluates which buttons are enabled.
    ''' </summary>
    Private Sub lstAdmission_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstAdmission.MouseUp
        SetButtonEnabled()
    End Sub
#End Region

#End Region

End Class
End Namespace
