' Modal picker that shows a copy of a caller's ListView and returns the ID of the row the user
' chooses. The constructor copies the caller's column layout and fills the title texts. Load then
' copies the rows and marks the current choice, using the device's application key slots instead
' when IsAppKey is set. The caller must set SelectedID and IsAppKey before the form loads, because
' Load reads them. After OK, SelectedID holds column 1 of the chosen row. Column 0 of each copied
' row is overwritten with a status label, and rows labeled Registered cannot be confirmed.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectInterface

Namespace GUI.Setting.Address.UserControl
Public Class FSelectBoxList
#Region "Public Enum"

    ''' <summary>
    ''' 呼出元データ種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum DataType
        SelectBoxFromDial
        SelectBoxFromProgram
        SelectDial
        SelectGroup
        AuthModeServer
        SelectAppName
    End Enum

#End Region

#Region "My Member Variables"

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    Private myListView As ListView
    Private myMessageBox As CMessageBox
    Private mySelectedID As String
    Private myTitle As String
    Private myIsAppKey As Boolean

    Private Const ITEM_SELECTED As Integer = 0
    Private Const ITEM_ID As Integer = 1

#End Region

#Region "IT6 Common"

    ''' <summary>
    ''' _Parent is used only to position this dialog, and _ParentType is passed on but never read.
    ''' </summary>
    Public Sub New(ByVal _Parent As System.Windows.Forms.Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _ListView As ListView, ByVal _TitleResource As String, ByVal _ParentType As DataType)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.myInit(_Parent, _ParameterInfo, _DeviceInfo, _ListView, _TitleResource, _ParentType)

    End Sub

#End Region

#Region "My Control Function"

    ''' <summary>
    ''' 初始化对话框
    ''' </summary>
    ''' <param name="_Parent"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ListView"></param>
    ''' <param name="_TitleResource"></param>
    ''' <param name="_ParentType"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _Parent As System.Windows.Forms.Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _ListView As ListView, ByVal _TitleResource As String, ByVal _ParentType As DataType)
        ' パラメータ保持
        Me.myParameterInfo = _ParameterInfo
        Me.myDeviceInfo = _DeviceInfo

        ' MessageBox取得
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

        ' 画面の基本的な設定
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetMailPOP.html#boxSelect")
        CFormUtility.SetFormStyle(Me, _
                CFormUtility.FormSizeType.Size_600_440, _
                btnOK, _
                btnCancel, _
                Nothing, _
                ToolTip1, _
                HelpProvider1, myParameterInfo.HelpFolderPath, _
                True, _
                False, _
                True _
            )
        ' Places this dialog relative to the calling form.
        CFormUtility.SetFormPosition(_Parent, Me)

        ' 上位クラスのListView情報の保持
        Me.myListView = _ListView
        ' Single, full-row selection with hidden-selection off keeps the chosen row highlighted
        ' even when focus moves to the buttons.
        Me.lstRecord.View = View.Details
        Me.lstRecord.MultiSelect = False
        Me.lstRecord.GridLines = True
        Me.lstRecord.CheckBoxes = False
        Me.lstRecord.HideSelection = False
        Me.lstRecord.HeaderStyle = ColumnHeaderStyle.Nonclickable
        Me.lstRecord.FullRowSelect = True
        Me.lstRecord.HoverSelection = False

        ' ListViewのカラム設定
        Dim i As Integer

        ' Only the column headers, widths and alignment are copied here; the rows are copied later
        ' in DispListView during Load.
        For i = 0 To Me.myListView.Columns.Count - 1
            Me.lstRecord.Columns.Add(Me.myListView.Columns(i).Text, Me.myListView.Columns(i).Width, Me.myListView.Columns(i).TextAlign)
        Next

        ' 画面タイトル設定
        Me.myTitle = CResource.GetResource(_TitleResource, "", "")
        ' The designer texts act as format strings, so any {0} placeholder in the caption and the
        ' two labels receives the localized title.
        Me.Text = String.Format(Me.Text, Me.myTitle)
        Me.lblMessage.Text = String.Format(lblMessage.Text, Me.myTitle)
        Me.lblData.Text = String.Format(lblData.Text, Me.myTitle)

    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' The caller sets this before showing the dialog to preselect a row; after OK it holds column
    ''' 1 of the confirmed row, and after Cancel it keeps the value the caller set.
    ''' </summary>
    Public Property SelectedID() As String
        Get
            Return Me.mySelectedID
        End Get
        Set(ByVal Value As String)
            Me.mySelectedID = Value
        End Set
    End Property

    ''' <summary>
    ''' When True, Load marks rows already assigned in the device's application key slots as
    ''' Registered before it marks the current selection.
    ''' </summary>
    Public Property IsAppKey() As Boolean
        Get
            Return Me.myIsAppKey
        End Get
        Set(ByVal Value As Boolean)
            Me.myIsAppKey = Value
        End Set
    End Property

#End Region

#Region "Control's Event"
    ''' <summary>
    ''' FormLoad处理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub FSelectBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DispListView()
        If Me.myIsAppKey Then
            Me.FoundSelectRow_Appkey()
        Else
            Me.FoundSelectRow()
        End If

        ' A selected row carrying the Registered label cannot be confirmed, so OK starts disabled
        ' for it, and also when no row matched SelectedID.
        If Me.lstRecord.SelectedItems.Count > 0 Then
            If Me.lstRecord.SelectedItems(0).SubItems(0).Text.Equals(CResource.GetResource("EditMode_Registered", "", "")) Then
                Me.btnOK.Enabled = False
            Else
                Me.btnOK.Enabled = True
            End If
        Else
            Me.btnOK.Enabled = False
        End If

        ' Shows the number of rows in the caller's list, which equals the number copied into
        ' lstRecord.
        Me.lblCount.Text = Convert.ToString(Me.myListView.Items.Count)


    End Sub

    ''' <summary>
    ''' 内容:選択行に応じてOKボタンの有効／無効を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub lstRecord_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRecord.SelectedIndexChanged
        ' Repeats the Load rule each time the selection changes, so OK is enabled only for a
        ' selected row that is not labeled Registered.
        If Me.lstRecord.SelectedItems.Count > 0 Then
            If Me.lstRecord.SelectedItems(0).SubItems(0).Text.Equals(CResource.GetResource("EditMode_Registered", "", "")) Then
                Me.btnOK.Enabled = False
                Exit Sub
            Else
                Me.btnOK.Enabled = True
            End If
        Else
            Me.btnOK.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ListViewを初期表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()
        Dim i As Integer
        Dim j As Integer

        Dim myListViewItem As ListViewItem

        Me.lstRecord.Items.Clear()

        If Me.myListView.Items.Count > 0 Then
            ' 取込みListViewデータを表示する
            For i = 0 To Me.myListView.Items.Count - 1
                ' New items are built from text, so the status labels written later change only
                ' this dialog's copy and never the caller's ListView.
                myListViewItem = Me.lstRecord.Items.Add(Me.myListView.Items(i).SubItems(0).Text)
                ' The loop follows the source's column count, so each source item must have at
                ' least that many subitems.
                For j = 1 To Me.myListView.Columns.Count - 1
                    ' そのままListViewにデータを表示する
                    myListViewItem.SubItems.Add(Me.myListView.Items(i).SubItems(j).Text)
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' 選択中IDの行を選択状態にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FoundSelectRow()
        Dim i As Integer

        Me.lstRecord.SelectedItems.Clear()

        If Me.lstRecord.Items.Count > 0 Then
            For i = 0 To Me.lstRecord.Items.Count - 1
                ' Column 1 holds the ID. Column 0 of the matching row is replaced with the Select
                ' label and scrolled into view.
                If Me.lstRecord.Items(i).SubItems(1).Text = Me.mySelectedID Then
                    Me.lstRecord.Items(i).SubItems(0).Text = CResource.GetResource("EditMode_Select", "", "")
                    Me.lstRecord.Items(i).Selected = True
                    Me.lstRecord.Items(i).Focused = True
                    Me.lstRecord.Items(i).EnsureVisible()
                End If
            Next
        End If

        Me.lstRecord.Focus()
    End Sub

    Private Sub FoundSelectRow_Appkey()
        Dim i As Integer

        Me.lstRecord.SelectedItems.Clear()

        If Me.lstRecord.Items.Count > 0 Then
            For i = 0 To Me.lstRecord.Items.Count - 1
                ' Each of the four application key slots whose key value is "OpenapiAppliAndIws"
                ' labels the row with the matching ID as Registered. Plain And evaluates both
                ' sides of each test.
                If Me.lstRecord.Items(i).SubItems(1).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId1) And Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1.Equals("OpenapiAppliAndIws") Then
                    Me.lstRecord.Items(i).SubItems(0).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                If Me.lstRecord.Items(i).SubItems(1).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId2) And Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2.Equals("OpenapiAppliAndIws") Then
                    Me.lstRecord.Items(i).SubItems(0).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                If Me.lstRecord.Items(i).SubItems(1).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId3) And Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3.Equals("OpenapiAppliAndIws") Then
                    Me.lstRecord.Items(i).SubItems(0).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                If Me.lstRecord.Items(i).SubItems(1).Text.Equals(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId4) And Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4.Equals("OpenapiAppliAndIws") Then
                    Me.lstRecord.Items(i).SubItems(0).Text = CResource.GetResource("EditMode_Registered", "", "")
                End If
                ' This check runs after the Registered checks, so the current selection is
                ' relabeled Select even when it holds a key slot, and OK stays enabled for it.
                ' Unlike FoundSelectRow, the row is not scrolled into view.
                If Me.lstRecord.Items(i).SubItems(1).Text = Me.mySelectedID Then
                    Me.lstRecord.Items(i).SubItems(0).Text = CResource.GetResource("EditMode_Select", "", "")
                    Me.lstRecord.Items(i).Selected = True
                    Me.lstRecord.Items(i).Focused = True
                End If
            Next
        End If

        Me.lstRecord.Focus()
    End Sub

    ''' <summary>
    ''' 内容:キャンセルボタンClick処理
    '''       DialogBoxをクローズする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel reports DialogResult.No rather than Cancel, so callers must test for No or for
        ' anything other than OK.
        Me.DialogResult = DialogResult.No
    End Sub

    ''' <summary>
    ''' 内容:ＯＫボタンClick処理
    '''       選択時、選択されたIDを保持し、DialogBoxをクローズする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnOK_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Guards against confirming with nothing selected, even though the button is normally
        ' disabled in that state.
        If Me.lstRecord.SelectedIndices.Count < 1 Then
            Me.myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
            Exit Sub
        End If

        ' Column 1 of the selected row is the ID that the caller reads back through SelectedID.
        Me.mySelectedID = Me.lstRecord.SelectedItems(0).SubItems(1).Text

        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub FSelectBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 is routed through the Cancel button so closing this way also yields
            ' DialogResult.No.
            Me.btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lstRecord_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstRecord.DoubleClick
        ' PerformClick does nothing while btnOK is disabled, so double-clicking a Registered row
        ' does not confirm it.
        Me.btnOK.PerformClick()
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

#End Region

End Class
End Namespace
