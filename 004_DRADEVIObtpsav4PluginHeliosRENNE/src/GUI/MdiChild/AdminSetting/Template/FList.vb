' Counterpart of plugin 001's FList (same dialog for the other model), on plugin 004's namespaces and V719 data.
Namespace GUI.MdiChild.AdminSetting.Template
''' <summary>
''' IPFilteringTemplateリストPopupMenuクラス
''' </summary>
Public Class FList

#Region "定数宣言"
    ''' <summary>ListViewアイテムインデックス</summary>
    Const SUBITEM_NUMBER As Integer = 0
    Const SUBITEM_NAME As Integer = 1
#End Region

#Region "プライベート変数"
    ''' <summary>パラメータクラス情報</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>装置情報</summary>
    Private myDeviceInfo As DataObjectV719.CDevice

    ''' <summary>メッセージクラス</summary>
    Private myMessageBox As Library.CMessageBox

    ''' <summary>リストビュー カラム コレクション</summary>
    Private myListColumnCollection As MainControl.CListView.CListColumnCollection

    ''' <summary>選択されたIPFilteringTemplate</summary>
    Private myTemplate As V2.Plugin.InterfaceDefine.Template.CIPFilteringTemplate
#End Region

#Region "コンストラクタ/デストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' IPFilteringTemplateプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectedTemplate() As V2.Plugin.InterfaceDefine.Template.CIPFilteringTemplate
        Get
            ' This is Nothing unless the dialog closed through OK.
            Return myTemplate
        End Get
    End Property
#End Region

#Region "初期化"
    ''' <summary>
    ''' 表示時初期化
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        '初期化宣言
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        ' This stays Nothing unless OK is pressed, so Cancel or Alt+F4 leave SelectedTemplate as
        ' Nothing.
        myTemplate = Nothing

        '画面初期化
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, Me.ttlSelect, Me.hlpSelect, myParameterInfo.HelpFolderPath, True, False, True)
        ' Listview初期化
        InitListView()
    End Sub

#Region "ListView"
    ''' <summary>
    ''' リストビューイニシャライズ処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()

        '初期化宣言
        CreateListColumns()
        Library.CFormUtility.SetListViewStyle(lstTemplate, Nothing, Nothing, False)
        ResetListColumns()
    End Sub

    ''' <summary>
    ''' リストビュー カラム コレクション作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateListColumns()
        myListColumnCollection = New MainControl.CListView.CListColumnCollection
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, 
                                                                          Library.CResource.GetResource("ListColumn_No", "", ""), 
                                                                          40, 
                                                                          HorizontalAlignment.Center, True))
        myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, 
                                                                          Library.CResource.GetResource("ListColumn_TemplateName", "", ""), 
                                                                          -2, 
                                                                          HorizontalAlignment.Left, True))
   End Sub

   ''' <summary>
    ''' リストビュー カラムのリセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetListColumns()
        Dim objColumnHeader As ListView.ColumnHeaderCollection

        ' Clear removes columns as well as items, so the columns are rebuilt from
        ' myListColumnCollection after it.
        lstTemplate.Clear()
        objColumnHeader = lstTemplate.Columns
        For Each objItem As MainControl.CListView.CListColumn In myListColumnCollection
            objItem.AddColumn(objColumnHeader)
        Next
    End Sub


#End Region

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' OK ボタン押下時のイベントハンドラ 
    ''' </summary>
    ''' <param name="sender">イベント の発生元</param>
    ''' <param name="e">イベント データを格納している EventArgs</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Tag holds the item's zero-based position in IPFilteringTemplateList as a string, so it
        ' maps straight back to the list element. SelectedItems(0) needs a selection, which holds
        ' because OK is enabled only while one exists.
        Dim selectedIndex As Integer = Convert.ToInt32(lstTemplate.SelectedItems(0).Tag)
        ' The caller gets the result of Copy() rather than the list element itself.
        myTemplate = myParameterInfo.FDeviceView.GetTemplate.IPFilteringTemplateList(selectedIndex).Copy()

        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' キャンセル ボタン押下時のイベントハンドラ 
    ''' </summary>
    ''' <param name="sender">イベント の発生元</param>
    ''' <param name="e">イベント データを格納している EventArgs</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub

	''' <summary>
	''' フォームロード時のイベントハンドラ 
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub FList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list is filled on Load, so it reflects the template list as it is when the dialog is
        ' shown.
        DispList()
    End Sub

    ''' <summary>
    ''' リスト表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispList()
        Dim cnt As Integer
        Dim strWork As String
        Dim defaultIndx As Integer

        defaultIndx = -1
        cnt = 0

        lstTemplate.BeginUpdate()
        lstTemplate.Items.Clear()
        ' With no sorter, row order matches list order, so defaultIndx below can index Items
        ' directly.
        lstTemplate.ListViewItemSorter = Nothing

        ' A Nothing list is shown as an empty list instead of failing in For Each.
        If Not myParameterInfo.FDeviceView.GetTemplate.IPFilteringTemplateList Is Nothing Then
            For Each aTemplate As V2.Plugin.InterfaceDefine.Template.CIPFilteringTemplate In myParameterInfo.FDeviceView.GetTemplate.IPFilteringTemplateList
                strWork = (cnt + 1).ToString

                If aTemplate.IsDefault Then
                    strWork = strWork + "*"
                    ' If several templates are flagged default, each overwrites this value, so
                    ' only the last one is preselected.
                    defaultIndx = cnt
                End If

                With lstTemplate.Items.Add(strWork)
                    .SubItems.Add(aTemplate.TemplateName)
                    ' Tagに順番号を設定
                    .Tag = cnt.ToString
                    ' The increment comes after Tag is set, so Tag is zero-based while the No.
                    ' column is one-based. For example, a default third template shows "3*" with
                    ' Tag "2".
                    cnt = cnt + 1
                End With
            Next
        End If
        lstTemplate.EndUpdate()

        ' With no default, or an empty or Nothing list, no row is selected and OK stays disabled
        ' until the user picks one.
        If defaultIndx <> -1 Then
            lstTemplate.Items(defaultIndx).Selected = True
        End If

        ' ボタン表示状態設定
        SetEnabledButtons()
    End Sub

    ''' <summary>
    ''' ボタン表示状態設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledButtons()
        ' リストに表示項目がなかった場合
        If lstTemplate.SelectedItems.Count = 0 Then
            btnOK.Enabled = False
            Exit Sub
            ' リストに表示項目があった場合
        Else
            btnOK.Enabled = True
        End If
    End Sub


	''' <summary>
	''' 選択行が変わった時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub lstAuthTemplate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstTemplate.SelectedIndexChanged
        SetEnabledButtons()
    End Sub

	''' <summary>
	''' ダブルクリックした時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub lstAuthTemplate_DoubleClick(sender As Object, e As EventArgs) Handles lstTemplate.DoubleClick
        ' Double-click goes through PerformClick rather than calling the handler, so it does
        ' nothing while OK is disabled with no row selected.
        btnOK.PerformClick()
    End Sub

	''' <summary>
	''' キー押下のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub FList_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 is sent through Cancel so the result is Cancel and no template is set.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then                ' Alt + F4(ウインドウを閉じる) で閉じる
            btnCancel.PerformClick()
        End If
    End Sub

	''' <summary>
	''' ヘルプリンククリック
	''' </summary>
	''' <param name="sender">イベント の発生元</param>
	''' <param name="e">イベント データを格納している EventArgs</param>
	''' <remarks></remarks>
	Private Sub lnkHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, hlpSelect)
    End Sub

#End Region
End Class
End Namespace
