' Shows the device's group-affiliated applications in a list view and lets the user edit the
' selected application's group through the ctlAppSetting user control. The constructor runs
' myInit, which prepares helpers and layout, and loading then runs ObjectToGUI, which fills the
' control, rebuilds and sorts the list, selects the first row and attaches the DataChanged handler
' last. Because the list is sorted numerically by AppId, rows need not follow data order, so a
' selected row is mapped back to its entry in myAppListData by AppId. GUIToObject and
' ReviewSubItem both act on the row held in mySelectIndex.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting
Public Class MfpAppSetting
    Inherits AbstractMfpView

    Private myMessageBox As CMessageBox
    Private myControl As CControl
    ''' <summary>
    ''' Passed to CreateViewSubItem in InitForm; this class never assigns it itself.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
    ''' <summary>
    ''' Taken directly from DeviceData; its order is the data order that GetAppListIndex converts
    ''' to.
    ''' </summary>
    Private myAppListData As CGroupAffiliationAppList
    ''' <summary>
    ''' Index of the selected row in the displayed, sorted list, not in myAppListData; stays 0 until
    ''' a row is selected.
    ''' </summary>
    Private mySelectIndex As Integer
    ''' <summary>
    ''' Replaced in myInit by a Copy of the DeviceDataB02 admin setting, which is what CControl is
    ''' given, while the list and reviews use DeviceData.
    ''' </summary>
    Private myBeforeData As New CDeviceAdminSetting

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        'InitializeComponentの呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myAppListData = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.GroupAffiliationAppList

        myBeforeData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.Copy

        ' Created first because InitControl and InitListView_Group below are called on it.
        myControl = New CControl(Me, myBeforeData, lstSetting, m_ParameterInfo, -1)

        '画面の全コントロールのスタイルを設定
        CFormUtility.SetControlStyle(Me, ToolTip1)
        '固定パネルのタイトルの設定
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        'デフォルト表示の設定
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp, m_ParameterInfo, m_DeviceInfo)

        'すべてのユーザコントロールを初期化
        AllInitialize()

        'リストビューヘッダーの作成
        myControl.InitListView_Group(22, False)

    End Sub

    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     画面初期化処理。 </summary>
    ''' --------------------------------------------------------------------
    Private Sub InitForm()

        ' Held until EndUpdateListView, which is only reached when the rebuilt list has rows.
        myControl.BeginUpdateListView()

        'リストビュー作成
        myControl.CreateViewSubItem("ColumnName_ctlAppSetting", CConst.TypeAdminSetting.ctlAppSetting, myTypeList)


        'リストの作成
        CreateListView()

        ' Selecting row 0 and calling the selection handler directly loads that row into
        ' ctlAppSetting and sets mySelectIndex to 0, without waiting for a selection event.
        If lstSetting.Items.Count > 0 Then
            lstSetting.Items.Item(0).Selected = True
            lstSetting_SelectedIndexChanged(Nothing, New System.EventArgs)
            myControl.EndUpdateListView()
        End If

    End Sub

    ''' <summary>
    ''' Attaches DataChanged only at the end, so any DataChanged raised by the SetData calls during
    ''' loading is not forwarded to DataChengedProcess.
    ''' </summary>
    Private Sub ObjectToGUI()
        If myAppListData.Count > 0 AndAlso lstSetting.Items.Count > 0 Then
            ' Must run before InitForm: it reads the current rows, which InitForm clears and
            ' rebuilds. Skipped when either the data or the list is empty.
            Dim listIndex As Integer = GetAppListIndex(mySelectIndex)
            Me.ctlAppSetting.SetData(myAppListData(listIndex).AppGroupIndex, myAppListData(listIndex).AppId, myAppListData(listIndex).AppName)
        End If

        'InitForm()はGetAppListIndex()より下におくこと！！
        InitForm()

        'リストビューサブアイテムレビュー
        If myAppListData.Count > 0 Then myControl.ReviewSubItem_Group(Me.myAppListData(mySelectIndex).AppId, m_DeviceInfo.DeviceData.DeviceAdminSetting)

        'ハンドラー追加
        AddHandlerProcess()
    End Sub

    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     データ反映処理 </summary>
    ''' <param name="objDeviceAdminSetting">編集確定したい対象のデータ</param>
    ''' --------------------------------------------------------------------
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)

        If lstSetting.Items.Count > 0 Then

            Dim strAppGroupIndex As String = lstSetting.Items.Item(mySelectIndex).SubItems(1).Text
            Dim strGroupName As String = lstSetting.Items.Item(mySelectIndex).SubItems(3).Text

            ' The texts of column 1 (AppId) and column 3 (group name) are handed to GetData with
            ' the data list, and whatever they hold afterwards is written back into the same
            ' cells.
            Me.ctlAppSetting.GetData(strAppGroupIndex, strGroupName, myAppListData)

            lstSetting.Items.Item(mySelectIndex).SubItems(1).Text = strAppGroupIndex
            lstSetting.Items.Item(mySelectIndex).SubItems(3).Text = strGroupName

        End If

    End Sub

    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     アプリケーション選択リスト作成 </summary>
    ''' --------------------------------------------------------------------
    Private Sub CreateListView()

        Dim objTag As Object = Nothing

        ' Updates are suspended while rows are cleared and re-added; the old first row's Tag is
        ' carried over to every new row.
        lstSetting.BeginUpdate()
        If Not lstSetting Is Nothing AndAlso lstSetting.Items.Count > 0 Then
            objTag = lstSetting.Items.Item(0).Tag
        End If
        lstSetting.Items.Clear()
        ' The sorter is removed so adding rows does not sort, then set once at the end, which
        ' sorts the whole list by AppId.
        lstSetting.ListViewItemSorter = Nothing

        For Each li As CGroupAffiliationApp In myAppListData

            ' Columns: 0 blank, 1 AppId, 2 AppName, 3 group name from GetGroupName with "-" as its
            ' second argument, 4 blank; other methods read columns 1 and 3 by these positions.
            Dim item As ListViewItem = lstSetting.Items.Add("")
            item.Tag = objTag
            item.SubItems.Add(li.AppId)
            item.SubItems.Add(li.AppName)
            item.SubItems.Add(ctlAppSetting.GetGroupName(li.AppGroupIndex, "-"))
            item.SubItems.Add("")
        Next
        lstSetting.ListViewItemSorter = New ListViewItemComparer(1)
        lstSetting.EndUpdate()
    End Sub

    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     データリストから指定のアプリケーションIDのデータを取得する </summary>
    ''' --------------------------------------------------------------------
    Private Function GetAppListData(ByVal _AppId As String) As CGroupAffiliationApp

        ' Linear search returning the first entry whose AppId equals the given text exactly
        ' (case-sensitive), or Nothing when none does.
        For Each li As CGroupAffiliationApp In myAppListData
            If li.AppId.Equals(_AppId) Then
                Return li
            End If
        Next

        Return Nothing

    End Function
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     データの表示されているリストインデックスをデータインデックスに変換 </summary>
    ''' <param name="intListIndex">データが表示されているインデックス</param>
    ''' <returns>データのインデックス</returns>
    ''' <remarks>データリスト内のインデックスを取得する</remarks>
    ''' --------------------------------------------------------------------
    Private Function GetAppListIndex(ByVal intListIndex As Integer) As Integer
        ' Returns the position in myAppListData of the row's AppId; if row 0 shows AppId "5" and
        ' that entry is third in the data, the result is 2. With no match it returns 0, the same
        ' as a match on the first entry.
        Dim intRet As Integer = 0
        Dim intDataIndex As Integer = 0
        For Each li As CGroupAffiliationApp In myAppListData
            If lstSetting.Items(intListIndex).SubItems(1).Text = li.AppId Then
                intRet = intDataIndex
                Exit For
            End If
            intDataIndex = intDataIndex + 1
        Next
        Return intRet
    End Function
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     リスト内の項目が選択された時に発生します </summary>
    ''' --------------------------------------------------------------------
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Only the first selected row is used; a blank AppId or one not in the data leaves the
        ' previous selection state unchanged.
        If lstSetting.SelectedIndices.Count > 0 Then
            Dim li As CGroupAffiliationApp
            If lstSetting.SelectedItems(0).SubItems(1).Text.Trim <> String.Empty Then
                li = GetAppListData(lstSetting.SelectedItems(0).SubItems(1).Text)
                ' False for Nothing, so this is the not-found check.
                If TypeOf (li) Is CGroupAffiliationApp Then
                    mySelectIndex = lstSetting.SelectedIndices(0)
                    ' Tag carries the data index as text, while mySelectIndex keeps the display
                    ' index.
                    Me.Tag = GetAppListIndex(mySelectIndex).ToString
                    ctlAppSetting.SetData(li.AppGroupIndex, li.AppId, li.AppName)
                End If
            End If
        ElseIf lstSetting.Items.Count = 0 Then
            ' With no selection, the control is hidden only when the list is empty; a deselected
            ' but non-empty list leaves it as is.
            AllOff()
        End If

    End Sub
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     すべてのコントロールを非表示にする </summary>
    ''' --------------------------------------------------------------------
    Private Sub AllOff()

        ctlAppSetting.Visible = False

    End Sub
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     ユーザコントロール初期化処理 </summary>
    ''' --------------------------------------------------------------------
    Private Sub AllInitialize()

        ctlAppSetting.Dock = DockStyle.Fill

    End Sub
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     ハンドルプロセス追加処理 </summary>
    ''' --------------------------------------------------------------------
    Private Sub AddHandlerProcess()

        AddHandler ctlAppSetting.DataChanged, AddressOf ctlAppSetting_DataChanged

    End Sub
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     各ユーザーコントロールデータ変更通知 </summary>
    ''' <remarks>引数の詳細説明は不要</remarks>
    ''' --------------------------------------------------------------------
    Private Sub ctlAppSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Forwards each edit in ctlAppSetting to CControl, identified by the ctlAppSetting setting
        ' type.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAppSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     データ検索 </summary>
    ''' --------------------------------------------------------------------
    Private Sub MfpAppSetting_Load(ByVal sender As Object, ByVal e As EventArgs)
        ObjectToGUI()
    End Sub

    ''' --------------------------------------------------------------------
    ''' <summary>
    '''     再表示処理 </summary>
    ''' <remarks>一覧上で選択中の項目についてユーザーコントロールの値を
    ''' 反映して整合性チェックを行う</remarks>
    ''' --------------------------------------------------------------------
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag

        ' Cancel is returned when mySelectIndex is past the last row, including an empty list.
        If lstSetting.Items.Count > mySelectIndex Then
            Dim myComboList As ArrayList
            ' The group choices are re-read from DeviceData's OpenAPI app group list on each call.
            myComboList = Utility.CAdmin.GetAppGroupItemList(True, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList)
            ' The current selection is saved as text and restored after the refill if there was
            ' one; cmbReview is True only while the items are replaced and the value restored.
            Dim objValue As String = CStr(ctlAppSetting.cmbAppGroup.SelectedValue)
            ctlAppSetting.cmbReview = True
            CFormUtility.SetComboBoxItem(ctlAppSetting.cmbAppGroup, myComboList)
            If objValue IsNot Nothing Then
                ctlAppSetting.cmbAppGroup.SelectedValue = objValue
            End If
            ctlAppSetting.cmbReview = False
            Return myControl.ReviewSubItem_Group(lstSetting.Items(mySelectIndex).SubItems(1).Text, m_DeviceInfo.DeviceData.DeviceAdminSetting)
        End If
        Return CEnumDefine.EEditFlag.Cancel
    End Function

End Class

''' <summary>
''' Orders rows by the integer value of one subitem column, so AppIds "9" and "10" sort as 9 then 10
''' rather than by text.
''' </summary>
Public Class ListViewItemComparer
    Implements IComparer

    Private _column As Integer

    Public Sub New(ByVal col As Integer)
        _column = col
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' Returns x minus y; for "12" and "7" that is 5, placing x after y. Convert.ToInt32 throws
        ' FormatException for text that is not a whole number, including an empty cell.
        Return Convert.ToInt32(DirectCast(x, ListViewItem).SubItems(_column).Text) - Convert.ToInt32(DirectCast(y, ListViewItem).SubItems(_column).Text)
    End Function
End Class

End Namespace
