' Shows a list of the device's authentication server templates and, beside it, the copy, scan,
' fax, box, print and printer-send permissions of the server authentication mode. The constructor
' stores the parameter and device objects, styles the form with a close button only, and builds
' the list columns from DomainNameListColumn. On Load the list rows are filled first and the
' permission check list second. Each row gets its text from GetItemData, once per visible column,
' and its Tag holds the template's zero-based position.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Authentication.AuthServer
Public Class FServerTemplateList

    ''' <summary>
    ''' 親クラスから渡されるパラメータ情報
    ''' </summary>
    ''' <remarks></remarks>
    Private myParameterInfo As CParameterInfo

    ''' <summary>
    ''' デバイス情報
    ''' </summary>
    ''' <remarks></remarks>
    Private myDeviceInfo As DataObjectV719.CDevice

    ''' <summary>
    ''' メッセージボックス
    ''' </summary>
    ''' <remarks></remarks>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_ParameterInfo">パラメータ情報</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="_ParameterInfo">パラメータ情報</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New library.CMessageBox(myParameterInfo.MessageBoxTitle)
        ' The close button is passed in the slot where FSelectMode passes Cancel, and the OK slot
        ' gets Nothing.
        library.CFormUtility.SetFormStyle(Me, library.CFormUtility.FormSizeType.Size_600_440, Nothing, btnClose_Acs, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        InitListView()
    End Sub

    ''' <summary>
    ''' リストビューを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        Library.CFormUtility.SetListViewStyle(lstTemplate, ContextMenu1, imgState, True)
        ' The columns are rebuilt from DomainNameListColumn, and DispListView walks the same
        ' collection, so the header cells and the row cells stay aligned.
        CAuthServerSetting.ResetListColumns(myParameterInfo.DomainNameListColumn, lstTemplate)
    End Sub

    ''' <summary>
    ''' チェックリストを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispCheckList()
        ' BeginUpdate and EndUpdate wrap all six SetData calls, so the list is redrawn once. Each
        ' call pairs a caption key with one FunctionLimit flag.
        clbFunctionPermission.BeginUpdate()
        clbFunctionPermission.SetData("ListColumn_CopyEnabled", myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableCopy)
        clbFunctionPermission.SetData("ListColumn_ScanEnabled", myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableScan)
        clbFunctionPermission.SetData("ListColumn_FaxEnabled", myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFaxSend)
        clbFunctionPermission.SetData("ListColumn_BoxEnabled", myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableBox)
        clbFunctionPermission.SetData("ListColumn_PrintEnabled", myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnablePrint)
        clbFunctionPermission.SetData("ListColumn_PrinterSendEnabled", myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnablePrintSend)
        clbFunctionPermission.EndUpdate()
    End Sub

    ''' <summary>
    ''' リストビューを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()
        Dim ItemArray As Integer = 0
        Dim objListItem As System.Windows.Forms.ListViewItem

        Me.Cursor = Cursors.WaitCursor
        ' リストビュー操作用イベントオフ
        lstTemplate.BeginUpdate()
        ' 表示(クリア)
        lstTemplate.Items.Clear()
        ' ソート機能OFF
        lstTemplate.ListViewItemSorter = Nothing

        ' Each template yields one row. The first cell always comes from item 0 (the status),
        ' whatever that column's ColumnVisible says.
        For Each objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo In myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
            With lstTemplate
                objListItem = .Items.Add(GetItemData(objAuthenticationServerInfo, 0))
                ' The loop adds cells only for visible columns, and ItemNo picks the data. For
                ' example, with ItemNo values 0, 1, 2 and 3 and column 2 hidden, the row shows the
                ' status, the padded index and the server type.
                For ItemArray = 1 To myParameterInfo.DomainNameListColumn.Count - 1
                    If myParameterInfo.DomainNameListColumn(ItemArray).ColumnVisible Then
                        objListItem.SubItems.Add(GetItemData(objAuthenticationServerInfo, myParameterInfo.DomainNameListColumn(ItemArray).ItemNo))
                    End If
                Next
                ' Index is a numeric string counted from 1, so "3" becomes Tag 2. A non-numeric
                ' Index throws a FormatException.
                objListItem.Tag = Convert.ToInt32(objAuthenticationServerInfo.Index) - 1


            End With
        Next
        ' Clear時の選択イベント対策
        lstTemplate.EndUpdate()

        ' Selecting the first row after filling keeps one item selected. An empty list is left
        ' without a selection.
        If lstTemplate.Items.Count > 0 Then
            ' Clearすると選択イベントが発生するため、先頭項目を選択
            If lstTemplate.SelectedItems.Count = 0 Then
                lstTemplate.Items(0).Selected = True
            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' リストビューの項目を取得する
    ''' </summary>
    ''' <param name="objAuthenticationServerInfo">表示データ</param>
    ''' <param name="intItemNo">項目No</param>
    ''' <returns>リストビュー項目（文字）</returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo, ByVal intItemNo As Integer) As String

        ' Any ItemNo outside 0 to 3 falls through the Select and yields this empty string.
        GetItemData = ""

        Select Case intItemNo

            Case 0                       'ステータス

                Return myParameterInfo.GetStatusMessage(objAuthenticationServerInfo.EditFlag)

            Case 1
                ' The index is padded to two digits and given one trailing space, so "3" becomes
                ' "03 ", and "123" keeps all three digits.
                Return objAuthenticationServerInfo.Index.PadLeft(2, "0"c) + New String(" "c, 1)

            Case 2  'テンプレート名

                Return myParameterInfo.GetServerName(objAuthenticationServerInfo)
            Case 3  'サーバタイプ

                Return myParameterInfo.GetServerTypeName(objAuthenticationServerInfo)
        End Select

    End Function

    ''' <summary>
    ''' 起動時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FServerTemplateList_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Load fills the template rows before the permission check list. Both read only the device
        ' object that the constructor stored.
        DispListView()
        DispCheckList()

    End Sub

    Private Sub FServerTemplateList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 triggers the close button, so it closes the window the same way as clicking
            ' it.
            btnClose_Acs.PerformClick()
        End If
    End Sub
End Class
End Namespace
