' Shows the scan content settings held in the device's permanent scan setting as a list view, and
' lets the user edit or delete them or make one the e-mail default, with each change recorded in
' the entry's EditFlag. DispListView builds every row from ContentSettingList and stores the list
' index in the row's Tag, while DispListViewItem redraws a single row in place. Most helpers share
' the field intObjectIndex: a method sets it, and GetObject then reads or writes the entry at that
' index, so any call that moves it changes what GetObject returns next. Flags are worked out by
' comparing the current data with the DeviceDataB02 copy. Each action ends by resyncing the
' buttons and menu items and calling UpdateTree.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' アドレス設定 > 登録名称設定・一覧
''' </summary>
''' <remarks></remarks>
Public Class MfpTextSetting
    Inherits AbstractMfpView

#Region " Imageのindex "
    ''' <summary>
    ''' Indices into the imgState image list, which InitListView hands to the list view;
    ''' GetImageIndex picks one per row.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2
#End Region

#Region " 変数定義 "
    ''' <summary>
    ''' myDefaultContentNo is reloaded from the e-mail default on every DispListView, while
    ''' myOriginalDefaultContentNo is captured once at Load, after the first fill.
    ''' setListViewItemStatus compares the two to see whether the default has moved.
    ''' </summary>
    Private myMessageBox As CMessageBox
    Private myDefaultContentNo As String
    Private myOriginalDefaultContentNo As String
    '選択されたデバイスIndex
    Private intObjectIndex As Integer
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' The base constructor stores the management, device and parameter objects as the m_ fields.
    ''' myInit runs after InitializeComponent because it touches controls the designer creates.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()

        ' 管理者情報初期化
        myInit()
    End Sub
#End Region

#Region " private メソッド "

    ''' <summary>
    ''' コントロールの初期設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        ' The dialog title comes from the parameter info; btnDelete_Acs_Click uses this box for
        ' its Yes/No confirmation.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' リソースファイルの設定
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)

        ' ListView初期設定
        InitListView()

        'Event設定
        AddHandler lstTitle.MouseUp, AddressOf Me.lstTitle_MouseUp
        ' The handlers are attached in code rather than with Handles, and each one re-evaluates
        ' SetButtonsEnabled after the selection may have changed.
        AddHandler lstTitle.KeyUp, AddressOf Me.lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf Me.lstTitle_DoubleClick

    End Sub

    ''' <summary>
    ''' Listviewの初期設定を行なう
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        'Listview
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)
        'Column :再描画
        Utility.CSubjectContent.ResetListColumns(m_ParameterInfo.ContentListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' ListViewへの設定を行う
    ''' </summary>
    ''' <param name="objContentSetting">印刷項目オブジェクト</param>
    ''' <param name="intItemNo">項目ID</param>
    ''' <returns>設定項目の文字列</returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objContentSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting, _
                            ByVal intItemNo As Integer) As String
        ' Maps an item number to cell text: 0 is the edit status, 1 is the number, 2 is the
        ' content, and any other number gives an empty string. The column settings supply these
        ' numbers through ItemNo.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objContentSetting.EditFlag)

            Case 1
                ' Pads to two digits and adds "*" for the current default, or a space otherwise,
                ' so both forms have the same width. For example, content 3 shows as "03*" when it
                ' is the default and "03 " when it is not.
                Dim text As String = objContentSetting.ContentNo.PadLeft(2, "0"c)
                If (objContentSetting.IsDefault(myDefaultContentNo)) Then
                    text = text & "*"
                Else
                    text = text & New String(" "c, 1)
                End If
                Return text

            Case 2
                Return objContentSetting.Content
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' 指定されたデータに対応する制御画像インデックスを取得します。
    ''' </summary>
    ''' <param name="objContentSetting">対象となるアドレスセッティング</param>
    ''' <returns>該当インデックス</returns>
    ''' <remarks></remarks>
    Private Function GetImageIndex(ByVal objContentSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting) As Integer
        ' Delete and NoEntry flags force their own icon; any other flag shows the registered icon
        ' only when IsEntry is set.
        Dim intIndex As Integer = IMAGE_INDEX_NO_ENTRY

        Select Case objContentSetting.EditFlag

            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete
                intIndex = IMAGE_INDEX_DELETE

            Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry
                intIndex = IMAGE_INDEX_NO_ENTRY

            Case Else

                If objContentSetting.IsEntry Then
                    intIndex = IMAGE_INDEX_REGISTED
                Else
                    intIndex = IMAGE_INDEX_NO_ENTRY
                End If

        End Select

        Return intIndex
    End Function

#End Region

#Region " Public メソッド "
    ''' <summary>
    ''' ListViewを再表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub DispListView()
        ' Reads the default first so that GetItemData, called for each row below, marks the
        ' current default with "*".
        Me.Cursor = Cursors.WaitCursor

        myDefaultContentNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo

        lstTitle.BeginUpdate()

        lstTitle.Items.Clear()
        ' Clearing the sorter keeps rows in the same order as ContentSettingList.
        ' setListViewItemStatus and isEnableDeleteButton depend on this, because they use a row's
        ' position as the list index.
        lstTitle.ListViewItemSorter = Nothing
        For Each objContentSetting As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList

            ' Column 0 always holds item 0, the status. Sub-items are added only for visible
            ' columns from index 1 on, so the sub-item count varies with the column settings.
            Dim objListViewItem As ListViewItem = lstTitle.Items.Add(GetItemData(objContentSetting, 0), GetImageIndex(objContentSetting))
            'Listview
            For j As Integer = 1 To m_ParameterInfo.ContentListColumn.Count - 1
                If m_ParameterInfo.ContentListColumn(j).ColumnVisible Then
                    objListViewItem.SubItems.Add(GetItemData(objContentSetting, m_ParameterInfo.ContentListColumn(j).ItemNo))
                End If
            Next

            ' The Tag holds ContentNo minus one, and GetObjectIndex later uses it as the index
            ' into ContentSettingList. Content number 1 maps to index 0.
            objListViewItem.Tag = Convert.ToInt32(objContentSetting.ContentNo) - 1

        Next

        lstTitle.EndUpdate()

        ' Items.Clear has just dropped any selection, so the first row is selected whenever the
        ' list is not empty.
        If lstTitle.Items.Count > 0 AndAlso lstTitle.SelectedItems.Count = 0 Then
            lstTitle.Items(0).Selected = True
        End If

        SetButtonsEnabled()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Item1件を更新します。
    ''' </summary>
    ''' <param name="objListViewItem">対象となるListViewItem</param>
    ''' <remarks></remarks>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Sets the shared index as a side effect, so after this call GetObject refers to this
        ' row's entry.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objTab As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting = GetObject
        objListViewItem.ImageIndex = GetImageIndex(objTab)

        ' k counts only visible columns, which mirrors how DispListView added the sub-items;
        ' otherwise the text would land in the wrong cell.
        Dim k As Integer = 0
        objListViewItem.SubItems(k).Text = GetItemData(objTab, 0)
        For j As Integer = 1 To m_ParameterInfo.ContentListColumn.Count - 1
            If m_ParameterInfo.ContentListColumn(j).ColumnVisible Then
                k = k + 1
                objListViewItem.SubItems(k).Text = GetItemData(objTab, m_ParameterInfo.ContentListColumn(j).ItemNo)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads or replaces the entry at intObjectIndex. The caller must set that index first, because
    ''' nothing here checks it.
    ''' </summary>
    Private Property GetObject() As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting
        Get
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting)
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intObjectIndex) = Value
        End Set
    End Property

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Returns Nothing when nothing is selected. It also moves intObjectIndex, so a following
    ''' GetObject uses the same entry.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)

        If intObjectIndex < 0 Then Return Nothing

        Return GetObject
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

        ' Returns -1 when there is no selection; otherwise it returns the Tag index of the
        ' selected item at the given position.
        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))

    End Function

    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#End Region

#Region " Event定義 "
    ''' <summary>
    ''' 動的初期化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The original default is read after the first fill, so both default numbers start equal.
        DispListView()
        myOriginalDefaultContentNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo
    End Sub

    ''' <summary>
    ''' ボタン制御
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetButtonsEnabled()
        ' With no selection, every action is off. With one row, edit is on, and delete is on only
        ' if the entry exists; set-default is on only if that row exists and is not already the
        ' default. With several rows, edit and set-default are off, and delete depends on
        ' isEnableDeleteButton.
        Select Case lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultSettingButton(False)

            Case 1
                SetEnabledEditButton(True)
                SetEnabledDefaultSettingButton(Not SelectedObject(0).IsDefault(myDefaultContentNo))
                If SelectedObject(0).IsExist Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                    SetEnabledDefaultSettingButton(False)
                End If

            Case Else
                SetEnabledEditButton(False)
                SetEnabledDefaultSettingButton(False)
                SetEnabledDeleteButton(isEnableDeleteButton)

        End Select
    End Sub

    ''' <summary>
    ''' ボタン制御-編集
    ''' </summary>
    ''' <param name="blnEnabled">ボタン制御</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        ' Each setter keeps the button, its context-menu item and the main window's Edit menu item
        ' in step.
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled

        '編集メニューUI制御
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' ボタン制御-消去
    ''' </summary>
    ''' <param name="bEnabled">ボタン制御</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        '編集メニューUI制御
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' ボタン制御-デフォルト
    ''' </summary>
    ''' <param name="bEnabled">ボタン制御</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        btnDefaultSetting_Acs.Enabled = bEnabled
        ctmDefaultSetting.Enabled = bEnabled
        '編集メニューUI制御
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' ダブルクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so a disabled edit
        ' button makes a double click do nothing.
        btnEdit_AcsD.PerformClick()

        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' キーアップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' マウスアップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 編集
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 消去
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' デフォルト
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDefaultSetting.Click
        btnDefaultSetting_Acs.PerformClick()

    End Sub

    ''' <summary>
    ''' 消去
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Each selected entry goes to Delete if it was None or Overwrite, and to NoEntry if it was
        ' Add, Modify or Copy. Any other flag stays as it is. Every selected entry also loses its
        ' default mark, and its row is redrawn.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then

            For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
                Select Case SelectedObject(i).EditFlag

                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Overwrite
                        SelectedObject(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add
                        SelectedObject(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Copy
                        SelectedObject(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry
                End Select

                SelectedObject(i).SetDefault(False)

                '一覧再描画
                DispListViewItem(lstTitle.SelectedItems(i))

            Next

            SetButtonsEnabled()
            lstTitle.Focus()
            ' Refreshes the main tree with the changed device data; the three False arguments are
            ' passed as they stand.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End If

    End Sub

    ''' <summary>
    ''' デフォルト設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDefaultSetting_Acs.Click
        ' The row position is saved before DispListView rebuilds the list and loses the selection,
        ' so the same row can be selected again afterwards.
        Dim selIndex As Integer = lstTitle.SelectedIndices(0)
        ' Parses the text of sub-item 1 as the number. For example, "03 " parses to 3 and is
        ' stored as "3". A row that ends in "*" is already the default, and SetButtonsEnabled
        ' leaves this button disabled for it.
        m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo = Convert.ToInt32(lstTitle.SelectedItems(0).SubItems(1).Text).ToString
        DispListView()
        lstTitle.SelectedItems.Clear()
        lstTitle.Items(selIndex).Selected = True
        ' Recomputes every row's flag, because moving the default changes both the old default row
        ' and the new one.
        setListViewItemStatus()
        SetButtonsEnabled()
        lstTitle.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub
    ''' <summary>
    ''' listviewの再描画処理
    ''' </summary>
    ''' <remarks>デフォルト設定用</remarks>
    Private Sub setListViewItemStatus()
        ' The loop index serves both as the row position and as the index into ContentSettingList;
        ' GetObject follows it through intObjectIndex.
        Dim intLoop As Integer = 0
        For intLoop = 0 To lstTitle.Items.Count - 1
            intObjectIndex = intLoop
            ' Skips each entry that is NoEntry in the original and Add now. That row keeps its
            ' current flag.
            If (GetOriginalInfo(intLoop).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry AndAlso GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add) Then
                Continue For
            End If
            Dim objEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag = GetOriginalInfo(intLoop).EditFlag
            ' Rules apply in order. An unchanged entry with an unchanged default gets its original
            ' flag back. The old or new default changes Overwrite or NoEntry to None. An entry
            ' equal to its original otherwise gets its original flag back. An originally
            ' unregistered entry becomes Add, one that is not entered becomes Delete, and any
            ' other entry becomes None.
            If (GetObject.Equals(GetOriginalInfo(intLoop)) AndAlso myOriginalDefaultContentNo.Equals(myDefaultContentNo)) Then
                'デフォルトの設定が変更されていない場合
                GetObject.EditFlag = objEditFlag

            ElseIf (myOriginalDefaultContentNo.Equals(GetObject.ContentNo) OrElse myDefaultContentNo.Equals(GetObject.ContentNo)) Then
                '前回のデフォルト　or　今回のデフォルト
                'の場合は編集済みとする
                If (GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Overwrite OrElse _
                             GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry) Then
                    GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
                End If


            ElseIf (GetObject.Equals(GetOriginalInfo(intLoop))) Then
                'デフォルトの設定が変更されていない場合
                GetObject.EditFlag = objEditFlag

            ElseIf (objEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry) Then
                GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add

            ElseIf Not GetObject.IsEntry Then
                GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete
            Else
                GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
            End If

            ' Redrawing the row also sets intObjectIndex, which the next pass through the loop
            ' immediately replaces.
            DispListViewItem(lstTitle.Items(intLoop))

        Next
    End Sub
    ''' <summary>
    ''' Reads the same index from the DeviceDataB02 list, which serves as the baseline for EditFlag
    ''' decisions.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CContentSetting
        Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intIndex)
    End Function

    ''' <summary>
    ''' 編集
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' The dialog receives its own copies of the current and original Scan settings, so
        ' cancelling leaves the live data untouched.
        Dim objEdit As New Setting.Address.SubjectContext.FContentEdit(m_ParameterInfo, m_DeviceInfo, Define.Validater.DefDevicePermanentSetting_Scan.ContentInfoList.ContentInfo.Content)

        intObjectIndex = SelectedObjectIndex(0)

        objEdit.EditIndex = intObjectIndex
        objEdit.EditScan = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy
        objEdit.OriginalScan = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy
        If objEdit.ShowDialog = DialogResult.OK Then

            Dim objContentInfo As DataObjectV719.Device.Common.CEnumDefine.EEditFlag = GetOriginalInfo(intObjectIndex).EditFlag
            ' If the new text matches the original, the original flag is restored. Otherwise
            ' Overwrite becomes None and NoEntry becomes Add, and any other flag is kept.
            If (objEdit.EditScan.ContentSettingList(intObjectIndex).Content.Equals(GetOriginalInfo(intObjectIndex).Content)) Then
                GetObject.EditFlag = objContentInfo
            Else
                Select Case objContentInfo
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Overwrite
                        GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
                    Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoEntry
                        GetObject.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add
                End Select


            End If
            ' Only the content text is copied back from the dialog's copy; the entry is then
            ' marked as entered, so its icon shows as registered.
            GetObject.Content = objEdit.EditScan.ContentSettingList(intObjectIndex).Content

            GetObject.IsEntry = True
            DispListViewItem(lstTitle.SelectedItems(0))
        End If

        SetButtonsEnabled()
        ' The dialog is disposed whether it returned OK or not.
        objEdit.Dispose()
        objEdit = Nothing
        lstTitle.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)


    End Sub

    ''' <summary>
    ''' Returns True as soon as one selected row's entry is entered. It uses the row position as the
    ''' list index and moves intObjectIndex as it goes.
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1

            intObjectIndex = lstTitle.SelectedItems(i).Index
            If GetObject.IsEntry Then
                Return True
            End If

        Next
        Return False
    End Function
#End Region

End Class
End Namespace
