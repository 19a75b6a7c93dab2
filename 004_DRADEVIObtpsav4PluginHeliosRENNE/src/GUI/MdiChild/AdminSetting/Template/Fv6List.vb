' Counterpart of plugin 001's Fv6List (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

Namespace GUI.MdiChild.AdminSetting.Template
''' -----------------------------------------------------------------------------
''' <summary>
'''   テンプレート選択画面の制御クラス
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class Fv6List
    Inherits System.Windows.Forms.Form

    ' Private メンバ変数 *******************************************************
    Private Const SUBITEM_NUMBER As Integer = 0
    ''' <summary>
    ''' SUBITEM_NUMBER and SUBITEM_NAME are the column positions given to each CListColumn. DispList
    ''' fills the same two positions: the item text holds the number and one sub-item holds the
    ''' template name.
    ''' </summary>
    Private Const SUBITEM_NAME As Integer = 1

    '親情報
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' CreateListColumns builds this collection and ResetListColumns reads it, so CreateListColumns
    ''' has to run first.
    ''' </summary>
    Private myListColumnCollection As MainControl.CListView.CListColumnCollection
    ''' <summary>選択されたテンプレート</summary>
    Private myTemplate As CIPv6FilteringTemplate

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice)
        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>選択されたテンプレート</summary>
    ''' -----------------------------------------------------------------------------
    Public ReadOnly Property SelectedTemplate() As CIPv6FilteringTemplate
        Get
            ' This stays Nothing unless OK was clicked. After OK it holds what Copy() returned for
            ' the chosen list entry, not the entry itself.
            Return myTemplate
        End Get
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        ' Clearing here means SelectedTemplate returns Nothing when the dialog closes by any path
        ' other than OK, such as Cancel or Alt+F4.
        myTemplate = Nothing

        'フォーム スタイルの設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttlSelect, hlpSelect, myParameterInfo.HelpFolderPath, True, False, True)

        ' The columns are built in the constructor, before Load, so they already exist when
        ' FList_Load fills the rows through DispList.
        InitListView()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' リストビュー初期化
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub InitListView()
        ' ResetListColumns walks myListColumnCollection, so the collection must be created before
        ' that call.
        CreateListColumns()
        'Initialize list view.
        CFormUtility.SetListViewStyle(lstTemplate, Nothing, Nothing, False)
        ' lstTemplate.Clear inside ResetListColumns drops any existing columns and items, so the
        ' header is rebuilt from the collection without duplicates.
        ResetListColumns()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' カラム作成
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub CreateListColumns()

        myListColumnCollection = New MainControl.CListView.CListColumnCollection()

        ' Each column gets its position constant, a header text from resources, a width, an
        ' alignment and a flag. ResetListColumns adds them to the header in the order the
        ' collection enumerates them.
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, _
                                                                         CResource.GetResource("ListColumn_No", "", ""), _
                                                                         40, _
                                                                         HorizontalAlignment.Center, _
                                                                         True))

        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, _
                                                                         CResource.GetResource("ListColumn_TemplateName", "", ""), _
                                                                         -2, _
                                                                         HorizontalAlignment.Left, _
                                                                         True))
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' カラムのリセット
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub ResetListColumns()
        Dim objColumns As ListView.ColumnHeaderCollection

        'コラムのクリア
        lstTemplate.Clear()
        objColumns = lstTemplate.Columns
        For Each objColumn As MainControl.CListView.CListColumn In myListColumnCollection
            objColumn.AddColumn(objColumns)
        Next
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' OKボタン押下時のイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">空のイベント引数</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim intIndex As Integer

        ' DispList set Tag to the template's zero-based position, stored as a string. Converting
        ' it back gives the index into the same list. SelectedItems(0) needs a selected row.
        ' SetEnabledButtons enables OK only when one exists, and PerformClick on a disabled button
        ' raises no Click, so a double-click on empty space does not reach here.
        intIndex = System.Convert.ToInt32(lstTemplate.SelectedItems(0).Tag)
        ' The list is fetched again from FDeviceView.GetTemplate(). The index matches only while
        ' that list has the same order and count it had when DispList ran.
        myTemplate = myParameterInfo.FDeviceView.GetTemplate().IPv6FilteringTemplateList.Item(intIndex).Copy()

        ' Setting DialogResult closes the modal form and makes ShowDialog return OK. By then
        ' SelectedTemplate is already filled.
        Me.DialogResult = DialogResult.OK

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' キャンセルボタン押下時のイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">空のイベント引数</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Cancel leaves myTemplate at Nothing, as set in myInit.
        Me.DialogResult = DialogResult.Cancel

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' フォームロード時のイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">空のイベント引数</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub FList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rows are filled at Load, not in the constructor, so they show the template list as it
        ' stands when the dialog opens.
        DispList()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' テンプレートリスト表示
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub DispList()
        ' This stays -1 unless some template is marked default. If several are marked, the last
        ' one wins, because each overwrites the value.
        Dim intSelectedIndex As Integer = -1
        Dim strIndex As String
        Dim lvItem As ListViewItem
        Dim intCount As Integer = 0

        'リストビューのクリア
        lstTemplate.BeginUpdate()
        ' Clearing Items keeps the columns, unlike lstTemplate.Clear in ResetListColumns.
        lstTemplate.Items.Clear()
        ' With no sorter, rows keep list order, so a row's index equals its Tag and
        ' intSelectedIndex.
        lstTemplate.ListViewItemSorter = Nothing

        ' When the list is Nothing, no rows are added, nothing is selected and OK ends disabled.
        If Not myParameterInfo.FDeviceView.GetTemplate().IPv6FilteringTemplateList Is Nothing Then

            For Each objTemplate As CIPv6FilteringTemplate In myParameterInfo.FDeviceView.GetTemplate().IPv6FilteringTemplateList

                ' The shown number is one-based. For example, the third template (intCount 2)
                ' shows "3", or "3*" when it is the default.
                strIndex = (intCount + 1).ToString()

                If objTemplate.IsDefault Then
                    strIndex = strIndex + "*"
                    intSelectedIndex = intCount
                End If

                lvItem = lstTemplate.Items.Add(strIndex)
                lvItem.SubItems.Add(objTemplate.TemplateName)
                lvItem.Tag = intCount.ToString()

                ' intCount advances once per template, so row index, Tag and list position stay
                ' equal.
                intCount += 1
            Next
        End If

        'リストビュー表示
        lstTemplate.EndUpdate()

        'Initialize selected index.
        If intSelectedIndex <> -1 Then
            ' This index is valid as a row index because the rows are unsorted and were added in
            ' list order.
            lstTemplate.Items.Item(intSelectedIndex).Selected = True
        End If
        ' This runs even when no default row was selected, so OK starts disabled when no template
        ' is marked default.
        SetEnabledButtons()

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ボタンの使用可否設定
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub SetEnabledButtons()
        ' This is the only place that turns OK on, and it does so only while a row is selected,
        ' which btnOK_Click relies on.
        If lstTemplate.SelectedItems.Count = 0 Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' テンプレートリストの選択変更時のイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">空のイベント引数</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTemplate.SelectedIndexChanged
        ' Every selection change, including clearing the selection, re-runs the check, so OK turns
        ' off as soon as no row is selected.
        SetEnabledButtons()

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' テンプレートリストのダブルクリック時のイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">空のイベント引数</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub lstAuthTemplate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTemplate.DoubleClick
        'Emulate Click event.
        btnOK.PerformClick()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' キー押下時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub FList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 goes through the Cancel button, so it ends with the same DialogResult Cancel and
        ' a Nothing SelectedTemplate.
        If (e.Alt) AndAlso (e.KeyCode = Keys.F4) Then
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Help goes through hlpSelect, the HelpProvider that SetFormStyle received together with
        ' the help folder path in myInit.
        CFormUtility.DoShowHelp(Me, hlpSelect)
    End Sub

End Class
End Namespace
