' Shows and edits one device's scan prefix/suffix table in a list view, with one row for each pair
' of PrefixSettingList and SuffixSettingList entries at the same index. Edits are written straight
' into m_DeviceInfo.DeviceData, and DeviceDataB02 holds the values as read; each row's edit flag
' (added, edited, deleted, unregistered) comes from comparing the two. Every data property reads
' the shared intIndex field, so each method sets intIndex before using those properties. The
' default pair is kept as a "None" or "No1".."No8" string in DeviceData and in a field, and is
' turned into a row index for the "*" marker and the button states. After each change the row is
' redrawn, the buttons are re-evaluated and the parent tree is refreshed through UpdateTree.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Scan

Namespace GUI.MdiChild.AddressSetting
Public Class MfpPrefixSuffixSetting
    Inherits AbstractMfpView

#Region "コンストラクタ"

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit styles the designer-created
    ''' controls, builds the list view columns and attaches handlers to lstData.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DataObjectV751.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '初期化処理は、この呼び出しの後で行ないます。
        myInit()
    End Sub

#End Region

#Region " 定数 "

    ''' <summary>
    ''' Positions in the state image list given to the list view. GetImageIndex maps each edit flag
    ''' to one of these, and eNoEntry and eNoOwner share the no-entry icon.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0       '「登録」アイコン
    Private Const IMAGE_INDEX_DELETE As Integer = 1         '「削除」アイコン
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2       '「未オーナー登録」

#End Region

#Region " 変数 "
    ''' <summary>
    ''' 既定に設定ボタンをクリックした時に設定される既定Noです
    ''' </summary>
    ''' <remarks></remarks>
    Private myDefaultPrefixSuffixDefaultNo As String
    ''' <summary>
    ''' Both default fields hold "None" or "No1".."No8". myDefaultPrefixSuffixDefaultNo is updated
    ''' by every set, remove or delete so that it matches DeviceData's PrefixSuffixDefaultNo, while
    ''' this field keeps the load-time value so setListViewItemStatus can tell whether the default
    ''' has moved.
    ''' </summary>
    Private myOriginalDefaultPrefixSuffixDefaultNo As String         '読込した既定Prefix/suffixNo。No値で管理

    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Shared row cursor: every data property below reads or writes the list entries at this index.
    ''' GetItemData, GetImageIndex, haveData and OriginalDataEqualsCurretnData overwrite it as a
    ''' side effect, so set it right before using a property.
    ''' </summary>
    Private intIndex As Integer                     'Prefix/Suffix Index
#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        '―――メッセージボックスの初期化
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        'フォームのコントロールのフォントおよび画像を設定します
        CFormUtility.SetControlStyle(Me, ToolTip1)
        'コンテキストメニューへの設定
        CFormUtility.SetResourceContext(Me, EditContextMenu)
        'リストビュー初期化
        InitListView()
        ' Mouse and key releases re-evaluate the buttons so they follow the selection, and a
        ' double click goes to the edit path.
        AddHandler lstData.MouseUp, AddressOf lstData_MouseUp
        AddHandler lstData.KeyUp, AddressOf lstData_KeyUp
        AddHandler lstData.DoubleClick, AddressOf lstData_DoubleClick

    End Sub

    ''' <summary>
    ''' リストビューを初期化します 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        ' Applies the shared list style with the edit context menu and state images, then builds
        ' the columns from the configured PrefixSuffixListColumn list, whose order DispListView
        ' and DispListViewItem both follow.
        CFormUtility.SetListViewStyle(lstData, EditContextMenu, imgState, True)
        CPrefixSuffix.ResetListColumns(m_ParameterInfo.PrefixSuffixListColumn, lstData)
    End Sub

#End Region

#Region " デバイスへ設定されるプロパティ "
    ''' <summary>
    ''' 要素数
    ''' </summary>
    ''' <value>リスト</value>
    ''' <returns>要素数</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property DataCount() As Integer
        Get
            ' Returns the last valid index, not the count, so callers use it as an inclusive For
            ' upper bound; an empty list gives -1 and no rows. Only the prefix list is counted, so
            ' the suffix list must have at least as many entries because it is read at the same
            ' indexes.
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Count - 1
        End Get
    End Property

    ''' <summary>
    ''' 編集区分へのアクセス
    ''' </summary>
    ''' <value>編集区分</value>
    ''' <returns>編集区分</returns>
    ''' <remarks></remarks>
    Private Property EditFlagData() As Device.Common.CEnumDefine.EEditFlag
        Get
            ' Combines the two flags into one row flag. Both eNoEntry gives eNoEntry, and eNone
            ' paired with eNoEntry on either side gives eNone. Any other pair returns the prefix
            ' flag, so prefix eEdit with suffix eNoEntry shows as eEdit.
            Dim PrefixData As Device.Common.CEnumDefine.EEditFlag = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex).EditFlag   '仮にPrefixの編集フラグを取得しておく
            Dim SuffixData As Device.Common.CEnumDefine.EEditFlag = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex).EditFlag   '仮にSuffixの編集フラグを取得しておく
            If PrefixData = Device.Common.CEnumDefine.EEditFlag.eNoEntry And SuffixData = Device.Common.CEnumDefine.EEditFlag.eNoEntry Then
                'Prefix/Suffix両方とも未登録の場合未登録
                Return Device.Common.CEnumDefine.EEditFlag.eNoEntry
            ElseIf PrefixData = Device.Common.CEnumDefine.EEditFlag.eNone And SuffixData = Device.Common.CEnumDefine.EEditFlag.eNoEntry Then
                'Prefixのみ登録済みの場合登録済み
                Return Device.Common.CEnumDefine.EEditFlag.eNone
            ElseIf PrefixData = Device.Common.CEnumDefine.EEditFlag.eNoEntry And SuffixData = Device.Common.CEnumDefine.EEditFlag.eNone Then
                'Suffixのみ登録済みの場合登録済み
                Return Device.Common.CEnumDefine.EEditFlag.eNone
            Else
                Return PrefixData
            End If
        End Get

        Set(ByVal Value As Device.Common.CEnumDefine.EEditFlag)
            ' Setting writes the same flag to both entries, which keeps the pair in step so the
            ' getter's last branch holds afterwards.
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex).EditFlag = Value
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex).EditFlag = Value
        End Set
    End Property

    ''' <summary>
    ''' (比較用)編集区分へのアクセス
    ''' </summary>
    ''' <value>編集区分</value>
    ''' <returns>編集区分</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property OriginalEditFlagData() As Device.Common.CEnumDefine.EEditFlag
        Get
            ' Flag as read from DeviceDataB02, reduced to two values: eNoEntry only when both
            ' entries were unregistered, otherwise eNone. The edit handler and
            ' setListViewItemStatus restore rows to this value.
            If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.eNoEntry And m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.eNoEntry Then
                'Prefix/Suffix両方とも未登録の場合未登録
                Return Device.Common.CEnumDefine.EEditFlag.eNoEntry
            Else
                Return Device.Common.CEnumDefine.EEditFlag.eNone
            End If
        End Get
    End Property

    ''' <summary>
    ''' Prefixへのアクセス
    ''' </summary>
    ''' <value>Prefix</value>
    ''' <returns>Prefix</returns>
    ''' <remarks></remarks>
    Private Property PrefixData() As String
        Get
            ' The Prefix and Suffix properties read and write the current strings at intIndex. The
            ' Original properties read DeviceDataB02 and are read-only here.
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex).Prefix
        End Get
        Set(ByVal Value As String)
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex).Prefix = Value
        End Set
    End Property

    ''' <summary>
    ''' Suffixへのアクセス
    ''' </summary>
    ''' <value>Suffix</value>
    ''' <returns>Suffix</returns>
    ''' <remarks></remarks>
    Private Property SuffixData() As String
        Get
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex).Suffix
        End Get
        Set(ByVal Value As String)
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex).Suffix = Value
        End Set
    End Property

    ''' <summary>
    ''' (比較用)Prefixへのアクセス
    ''' </summary>
    ''' <value>Prefix</value>
    ''' <returns>Prefix</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property OriginalPrefixData() As String
        Get
            Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex).Prefix
        End Get
    End Property

    ''' <summary>
    ''' (比較用)Suffixへのアクセス
    ''' </summary>
    ''' <value>Suffix</value>
    ''' <returns>Suffix</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property OriginalSuffixData() As String
        Get
            Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex).Suffix
        End Get
    End Property
#End Region

#Region "Prefix/Suffixの状態チェック"
    Private Function OriginalDataEqualsCurretnData(ByVal intIndex1 As Integer) As Boolean
        intIndex = intIndex1
        ' Sets intIndex to the given row, then is true only when both current strings equal the
        ' strings read from the device.
        If SuffixData.Equals(OriginalSuffixData) AndAlso PrefixData.Equals(OriginalPrefixData) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function haveData(ByVal intIndex1 As Integer) As Boolean
        intIndex = intIndex1
        ' False only when both prefix and suffix are empty; text in either one counts as data.
        If (SuffixData.Equals(String.Empty) Or SuffixData.Equals("")) AndAlso (PrefixData.Equals(String.Empty) Or PrefixData.Equals("")) Then  '引数のインデックスにデータがあるか
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "リストビューへの設定処理"

    ''' <summary>
    ''' IndexとItemの値からリストビューに表示する値に変換
    ''' </summary>
    ''' <param name="intIndex1"></param>
    ''' <param name="intItemNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal intIndex1 As Integer, ByVal intItemNo As Integer) As String
        intIndex = intIndex1
        ' intItemNo is the column's ItemNo: 0 is the status text, 1 the row number, 2 the prefix
        ' and 3 the suffix. Any other number gives an empty cell.
        Select Case intItemNo
            Case 0
                '状態
                Return m_ParameterInfo.GetStatusMessage(EditFlagData)
            Case 1
                ' One-based, zero-padded number: row 0 shows "01" and row 9 shows "10". When the
                ' row is the default held in the field and its flag is eNone, eAdd or eEdit, "*"
                ' is appended, so default "No5" on row 4 gives "05*". Otherwise a single space is
                ' appended, so both forms are three characters for rows below 99.
                Dim ListViewIndexNum As String = (intIndex1 + 1).ToString.PadLeft(2, "0"c)
                If ConvertPrefSufSettNoToInt() = intIndex1 Then
                    If EditFlagData.Equals(Device.Common.CEnumDefine.EEditFlag.eNone) Or EditFlagData.Equals(Device.Common.CEnumDefine.EEditFlag.eAdd) Or EditFlagData.Equals(Device.Common.CEnumDefine.EEditFlag.eEdit) Then
                        Return ListViewIndexNum + "*"
                    End If
                End If

                Return ListViewIndexNum + New String(" "c, 1)
            Case 2
                'Prefix
                Return PrefixData
            Case 3
                'Suffix
                Return SuffixData
            Case Else
                Return ""
        End Select
    End Function


    ''' <summary>
    ''' 状態にてイメージインデックスの設定
    ''' </summary>
    ''' <param name="intIndex1"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetImageIndex(ByVal intIndex1 As Integer) As Integer
        ' Starts from the no-entry icon. eDelete gets the delete icon, eNoEntry and eNoOwner get
        ' the no-entry icon, and every other flag gets the registered icon.
        Dim ImageIndex As Integer = IMAGE_INDEX_NO_ENTRY
        intIndex = intIndex1
        Select Case EditFlagData
            Case Device.Common.CEnumDefine.EEditFlag.eNoEntry
                ImageIndex = IMAGE_INDEX_NO_ENTRY
            Case Device.Common.CEnumDefine.EEditFlag.eDelete
                ImageIndex = IMAGE_INDEX_DELETE
            Case Device.Common.CEnumDefine.EEditFlag.eNoOwner
                ImageIndex = IMAGE_INDEX_NO_ENTRY
            Case Else
                ImageIndex = IMAGE_INDEX_REGISTED
        End Select

        Return ImageIndex
    End Function

    ''' <summary>
    ''' リストビューへデータを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()
        Dim item As Windows.Forms.ListViewItem
        Dim i As Integer
        Dim cnt As Integer

        ' Rebuilds every row from the data under a wait cursor, with drawing suspended between
        ' BeginUpdate and EndUpdate.
        Me.Cursor = Cursors.WaitCursor
        lstData.BeginUpdate()
        lstData.Items.Clear()
        ' Clearing the sorter keeps rows in data order, so a row's position equals its Tag.
        ' SetButtonsEnabled, isEnableDeleteButton and the default handlers rely on this when they
        ' use SelectedIndices or Index as the data index.
        lstData.ListViewItemSorter = Nothing
        For i = 0 To DataCount
            ' Column 0 always holds the status text. The other configured columns are added only
            ' when visible, using their ItemNo, and DispListViewItem follows the same subitem
            ' order.
            item = lstData.Items.Add(GetItemData(i, 0), GetImageIndex(i))
            For cnt = 1 To m_ParameterInfo.PrefixSuffixListColumn.Count - 1
                If m_ParameterInfo.PrefixSuffixListColumn(cnt).ColumnVisible Then
                    item.SubItems.Add(GetItemData(i, m_ParameterInfo.PrefixSuffixListColumn(cnt).ItemNo))
                End If
            Next
            ' Tag keeps the data index that every handler converts back with Convert.ToInt32.
            item.Tag = i
        Next
        lstData.EndUpdate()

        ' Clearing the items drops the selection, so the first row is selected again before the
        ' buttons are re-evaluated.
        If (lstData.Items.Count > 0) AndAlso (lstData.SelectedItems.Count = 0) Then
            lstData.Items(0).Selected = True
        End If
        SetButtonsEnabled()
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' リストビューの１行を更新します
    ''' </summary>
    ''' <param name="objListViewItem">更新されるアイテム</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As Windows.Forms.ListViewItem)
        Dim intIndex As Integer
        Dim cnt As Integer

        ' Redraws one existing row in place. The local intIndex hides the field, though
        ' GetImageIndex and GetItemData still set the field to the same row.
        intIndex = Convert.ToInt32(objListViewItem.Tag)
        objListViewItem.ImageIndex = Me.GetImageIndex(intIndex)

        ' Subitem positions are counted only over visible columns, in the same order DispListView
        ' added them, so both must walk the same column list.
        Dim subItemIndex As Integer = 0
        objListViewItem.SubItems(subItemIndex).Text = Me.GetItemData(intIndex, 0)

        For cnt = 1 To m_ParameterInfo.PrefixSuffixListColumn.Count - 1
            If m_ParameterInfo.PrefixSuffixListColumn(cnt).ColumnVisible Then
                subItemIndex += 1
                objListViewItem.SubItems(subItemIndex).Text = Me.GetItemData(intIndex, m_ParameterInfo.PrefixSuffixListColumn(cnt).ItemNo)
            End If
        Next
    End Sub

#End Region


#Region "イベント処理"

    ''' <summary>
    ''' コントロールのサイズ変更時に発生するイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生要因</param>
    ''' <param name="e">Eventオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The default number is read before DispListView because GetItemData and SetButtonsEnabled
    ''' compare rows against it. The same DeviceData value is then saved as the load-time default
    ''' for setListViewItemStatus.
    ''' </summary>
    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        'ユーザーの既定Prefix/SuffixはまずはB01から取得
        myDefaultPrefixSuffixDefaultNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo
        'データをすべてリストビューに表示
        Me.DispListView()
        '読込時のユーザーの既定Prefix/SuffixをB01から取得し保持します
        myOriginalDefaultPrefixSuffixDefaultNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo
    End Sub

    Public Sub SetButtonsEnabled()
        ' With no selection, every command is disabled. With one row, edit is enabled, and unless
        ' the row is deleted or unregistered, delete is enabled along with either set-default or
        ' remove-default, depending on whether the row is the default. With several rows, edit and
        ' both default commands are disabled, and delete depends on isEnableDeleteButton.
        Dim intCount As Integer = lstData.SelectedItems.Count
        Select Case intCount
            Case 0
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(False)
                Me.SetEnabledDefaultButton(False)
                Me.SetEnabledRemoveDefaultButton(False)
            Case 1
                Me.SetEnabledEditButton(True)
                ' Sets the shared cursor so EditFlagData reads the selected row.
                intIndex = Convert.ToInt32(lstData.SelectedItems(0).Tag)
                Select Case EditFlagData
                    Case Device.Common.CEnumDefine.EEditFlag.eDelete, Device.Common.CEnumDefine.EEditFlag.eNoEntry
                        Me.SetEnabledDeleteButton(False)
                        Me.SetEnabledDefaultButton(False)
                        Me.SetEnabledRemoveDefaultButton(False)
                    Case Else
                        Me.SetEnabledDeleteButton(True)
                        If lstData.SelectedIndices(0) = ConvertPrefSufSettNoToInt() Then
                            Me.SetEnabledRemoveDefaultButton(True)
                            Me.SetEnabledDefaultButton(False)

                        Else
                            Me.SetEnabledRemoveDefaultButton(False)
                            Me.SetEnabledDefaultButton(True)
                        End If

                End Select
            Case Else
                Me.SetEnabledEditButton(False)
                Me.SetEnabledDeleteButton(isEnableDeleteButton())
                Me.SetEnabledDefaultButton(False)
                Me.SetEnabledRemoveDefaultButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Edit and delete also toggle the main view's menu items, while the default commands only
    ''' touch their toolbar button and context menu item.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDefaultButton(ByVal blnEnabled As Boolean)
        Me.btnDefaultSetting_Acs.Enabled = blnEnabled
        Me.ctmDefaultSetting.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledRemoveDefaultButton(ByVal blnEnabled As Boolean)
        Me.btnRemoveDefaultSetting_Acs.Enabled = blnEnabled
        Me.ctmRemoveDefaultSetting.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' Goes through the edit button so the same dialog path runs. PerformClick raises Click only
    ''' when the button can be selected, so no dialog opens while edit is disabled.
    ''' </summary>
    Private Sub lstData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstData_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstData_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Context menu items forward to their buttons with PerformClick, so the logic lives only in
    ''' the button handlers.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmRemoveDefaultSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnRemoveDefaultSetting_Acs.PerformClick()
    End Sub

    Private Sub ctmDefaultSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnDefaultSetting_Acs.PerformClick()
    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' On Yes, each selected row is marked: eEdit or eNone becomes eDelete, and eAdd, eNoOwner
        ' and eOwner become eNoEntry. Rows that are already eDelete or eNoEntry keep their flag.
        ' Both strings are then emptied.
        If (myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes) Then
            Dim i As Integer
            '選択リストのprefix/Suffix編集区分を変更する
            For i = 0 To lstData.SelectedItems.Count - 1
                intIndex = Convert.ToInt32(lstData.SelectedItems(i).Tag)
                Select Case EditFlagData
                    Case Device.Common.CEnumDefine.EEditFlag.eEdit, Device.Common.CEnumDefine.EEditFlag.eNone
                        EditFlagData = Device.Common.CEnumDefine.EEditFlag.eDelete
                    Case Device.Common.CEnumDefine.EEditFlag.eAdd
                        EditFlagData = Device.Common.CEnumDefine.EEditFlag.eNoEntry
                    Case Device.Common.CEnumDefine.EEditFlag.eNoOwner, Device.Common.CEnumDefine.EEditFlag.eOwner
                        EditFlagData = Device.Common.CEnumDefine.EEditFlag.eNoEntry
                End Select
                'データクリア
                PrefixData = ""
                SuffixData = ""
                ' The default is cleared only when the cleared row is the default.
                If ConvertPrefSufSettNoToInt() = intIndex Then
                    ' Converting -1 gives "None", which clears the default in both DeviceData and
                    ' the field, so the "*" marker and the default buttons no longer apply to this
                    ' row.
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
                    myDefaultPrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
                End If
                '表示を更新
                Me.DispListViewItem(lstData.SelectedItems(i))
            Next
            Me.SetButtonsEnabled()
            lstData.Focus()
            ' Refreshes the parent tree after the data change; the edit and default handlers end
            ' with the same call.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If
    End Sub
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog gets the row index and Copy() results of the current and read Scan settings.
        ' Only on OK are this row's prefix and suffix strings written back into DeviceData.
        Dim dlg As New Setting.Address.PrefixSuffix.FSingleEdit(m_ParameterInfo, m_DeviceInfo)
        intIndex = Convert.ToInt32(lstData.SelectedItems(0).Tag)
        dlg.EditIndex = intIndex
        dlg.EditScan = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy()
        dlg.OriginalScan = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy()
        If (dlg.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' If the edited entries equal the read ones, the row returns to its read flag.
            ' Otherwise a row registered when read becomes eEdit and a row empty when read becomes
            ' eAdd. OriginalEditFlagData yields only eNone or eNoEntry, so the Select covers every
            ' case.
            Dim PrefixSuffixOriginalEditFlag As Device.Common.CEnumDefine.EEditFlag = OriginalEditFlagData
            '編集したPrefix/Suffixがオリジナルと同値で会った場合、新規・編集・削除のフラグを解除
            If dlg.EditScan.PrefixSettingList(intIndex).Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intIndex)) And dlg.EditScan.SuffixSettingList(intIndex).Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList(intIndex)) Then
                EditFlagData = PrefixSuffixOriginalEditFlag '元のフラグをセット
            Else
                Select Case PrefixSuffixOriginalEditFlag
                    Case Device.Common.CEnumDefine.EEditFlag.eNone
                        EditFlagData = Device.Common.CEnumDefine.EEditFlag.eEdit
                    Case Device.Common.CEnumDefine.EEditFlag.eNoEntry
                        EditFlagData = Device.Common.CEnumDefine.EEditFlag.eAdd
                End Select
            End If
            PrefixData = dlg.EditScan.PrefixSettingList(intIndex).Prefix
            SuffixData = dlg.EditScan.SuffixSettingList(intIndex).Suffix
            Me.DispListViewItem(lstData.SelectedItems(0))
        End If
        Me.SetButtonsEnabled()
        dlg.Dispose()
        dlg = Nothing
        lstData.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

#End Region

#Region "ファンクション"
    ''' <summary>
    ''' True when any selected row's prefix flag is eEdit, eNoOwner, eNone or eAdd. Only the prefix
    ''' entry is checked, not the combined EditFlagData, and the list position Index is used as the
    ''' data index.
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        Dim intSelectedItemIndex As Integer
        For i As Integer = 0 To lstData.SelectedItems.Count - 1
            intSelectedItemIndex = lstData.SelectedItems(i).Index
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intSelectedItemIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.eEdit _
            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intSelectedItemIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.eNoOwner _
            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intSelectedItemIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.eNone _
            Or m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(intSelectedItemIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.eAdd Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Recomputes each row's flag after the default is set or removed, because moving the default
    ''' counts as an edit of the rows it leaves and enters. Example: read default "No2", and the
    ''' user makes row 0 the default. Rows 0 and 1 go from eNone to eEdit, and rows whose strings
    ''' match the read values keep their read flag. Setting "No2" again sends row 1 through the
    ''' first branch and row 0 through the third, so both return to eNone.
    ''' </summary>
    Private Sub setListViewItemStatus()
        Dim PrefixSuffixOriginalEditFlag As Device.Common.CEnumDefine.EEditFlag
        For i As Integer = 0 To lstData.Items.Count - 1
            intIndex = i
            ' The loop skips any row that was empty when read and is now eAdd. That row keeps its
            ' current flag.
            If OriginalEditFlagData = Device.Common.CEnumDefine.EEditFlag.eNoEntry AndAlso EditFlagData = Device.Common.CEnumDefine.EEditFlag.eAdd Then
                Continue For
            End If
            '基のフラグを一度取り寄せる
            PrefixSuffixOriginalEditFlag = OriginalEditFlagData
            If myOriginalDefaultPrefixSuffixDefaultNo.Equals(ConvertIntToPrefSufSettNo(i)) AndAlso myDefaultPrefixSuffixDefaultNo.Equals(myOriginalDefaultPrefixSuffixDefaultNo) Then
                '既定が読込時と同じでその値と同じいずれかのPrefix/Suffixが存在すればBackGround元に戻す
                EditFlagData = PrefixSuffixOriginalEditFlag
            ElseIf myOriginalDefaultPrefixSuffixDefaultNo.Equals(ConvertIntToPrefSufSettNo(i)) OrElse myDefaultPrefixSuffixDefaultNo.Equals(ConvertIntToPrefSufSettNo(i)) Then
                '読込時と変更後既定が異なり、1度変更してから読込時の設定を行った際に状態が編集のまま変わらない対策の記述
                If EditFlagData = Device.Common.CEnumDefine.EEditFlag.eNone OrElse EditFlagData = Device.Common.CEnumDefine.EEditFlag.eNoEntry Then
                    ' When the default has moved, the read default row and the new default row
                    ' become eEdit if they were eNone or eNoEntry; other flags such as eAdd or
                    ' eDelete are kept.
                    EditFlagData = Device.Common.CEnumDefine.EEditFlag.eEdit
                End If
            ElseIf OriginalDataEqualsCurretnData(i) Then
                '元のPrefix/SuffixがカレントのPrefixSuffixと一致すればBackGroungエディットフラグを戻す
                EditFlagData = PrefixSuffixOriginalEditFlag
            ElseIf i = 4 AndAlso PrefixSuffixOriginalEditFlag = Device.Common.CEnumDefine.EEditFlag.eNoEntry Then
                ' Row index 4 (shown as 05) that was unregistered when read becomes eAdd here,
                ' before the empty-data check below is reached.
                EditFlagData = Device.Common.CEnumDefine.EEditFlag.eAdd
            ElseIf Not haveData(i) Then
                '何も入力されていなければ削除
                EditFlagData = Device.Common.CEnumDefine.EEditFlag.eDelete
            Else
                ' Reached when the strings differ from the read ones and at least one has text.
                EditFlagData = Device.Common.CEnumDefine.EEditFlag.eEdit
            End If
            '表示を更新
            Me.DispListViewItem(lstData.Items(i))
        Next
    End Sub
    Private Sub btnRemoveDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Saves the selected position before DispListView clears the list, then reselects that row
        ' after the flags are recomputed. setListViewItemStatus must follow DispListView because
        ' it redraws the rows the rebuild created.
        Dim intIndex As Integer = lstData.SelectedIndices(0)
        ' Removing writes "None" to both DeviceData and the field, so no row matches the default
        ' afterwards.
        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
        myDefaultPrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(-1)
        Call DispListView()
        Call setListViewItemStatus()
        lstData.SelectedItems.Clear()
        lstData.Items(intIndex).Selected = True
        lstData.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intIndex As Integer = lstData.SelectedIndices(0)
        ' The selected position is used as the data index and converted to "No1".."No8"; any
        ' position past 7 converts to "None".
        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(lstData.SelectedIndices(0))
        myDefaultPrefixSuffixDefaultNo = ConvertIntToPrefSufSettNo(lstData.SelectedIndices(0))
        Call DispListView()
        Call setListViewItemStatus()
        lstData.SelectedItems.Clear()
        lstData.Items(intIndex).Selected = True
        lstData.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    Private Function ConvertPrefSufSettNoToInt() As Integer
        ' Maps the default field to a zero-based row: "No1".."No8" give 0..7, while "None" and any
        ' other value give -1, which matches no row.
        If myDefaultPrefixSuffixDefaultNo = "None" Then
            Return -1
        ElseIf myDefaultPrefixSuffixDefaultNo = "No1" Then
            Return 0
        ElseIf myDefaultPrefixSuffixDefaultNo = "No2" Then
            Return 1
        ElseIf myDefaultPrefixSuffixDefaultNo = "No3" Then
            Return 2
        ElseIf myDefaultPrefixSuffixDefaultNo = "No4" Then
            Return 3
        ElseIf myDefaultPrefixSuffixDefaultNo = "No5" Then
            Return 4
        ElseIf myDefaultPrefixSuffixDefaultNo = "No6" Then
            Return 5
        ElseIf myDefaultPrefixSuffixDefaultNo = "No7" Then
            Return 6
        ElseIf myDefaultPrefixSuffixDefaultNo = "No8" Then
            Return 7
        End If
        Return -1
    End Function

    Private Function ConvertIntToPrefSufSettNo(ByVal intIndex As Integer) As String
        ' Inverse of ConvertPrefSufSettNoToInt for 0..7. Any other index, including -1, gives
        ' "None", which is how callers clear the default.
        If intIndex = 0 Then
            Return "No1"
        ElseIf intIndex = 1 Then
            Return "No2"
        ElseIf intIndex = 2 Then
            Return "No3"
        ElseIf intIndex = 3 Then
            Return "No4"
        ElseIf intIndex = 4 Then
            Return "No5"
        ElseIf intIndex = 5 Then
            Return "No6"
        ElseIf intIndex = 6 Then
            Return "No7"
        ElseIf intIndex = 7 Then
            Return "No8"
        End If
        Return "None"
    End Function

#End Region


End Class
End Namespace
