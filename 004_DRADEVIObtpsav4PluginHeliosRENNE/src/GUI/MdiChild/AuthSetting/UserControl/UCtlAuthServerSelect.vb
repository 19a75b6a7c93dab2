' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent



Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Panel for choosing an external authentication server. The chosen ID is kept as a string, and "0"
''' means no server is set. The hosting screen hears of changes through DataChanged.
''' </summary>
Public Class UCtlAuthServerSelect
    Inherits System.Windows.Forms.UserControl

#Region "Public Definitions"

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

    Private myParameterInfo As CParameterInfo

    Private myDeviceInfo As CDevice
    Private myAuthServerList As CAuthenticationServerInfoList

    ''' <summary>
    ''' Holds the value from SetData. GetData and GetValue return it while the control is disabled,
    ''' so a disabled panel reports what it was given, not what is shown.
    ''' </summary>
    Private myOriginalValue As String

    Private myTitleText As String
    ''' <summary>
    ''' "0" means the server was cleared. CanEdit and GetText both test for this exact string.
    ''' </summary>
    Private mySelectedValue As String
#Region "Public Property"

    ''' <summary>
    ''' 認証サーバー情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public WriteOnly Property AuthServerList() As CAuthenticationServerInfoList
        Set(ByVal value As CAuthenticationServerInfoList)
            myAuthServerList = value
        End Set
    End Property

    ''' <summary>
    ''' IDラベルテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IDLabelText() As String
        Get
            Return (Me.lblServerID.Text)
        End Get
        Set(ByVal Value As String)
            lblServerID.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 編集ボタンテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ButtonText() As String
        Get
            Return (Me.btnEdit.Text)
        End Get
        Set(ByVal Value As String)
            btnEdit.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' タイトルテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleText() As String
        Get
            Return (Me.lblTitle.Text)
        End Get
        Set(ByVal Value As String)
            lblTitle.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ヘルプテキスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return (Me.lblDetail.Text)
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "Public Method"
    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <param name="_Value"></param>
    ''' <param name="_Enabled"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Value As String, _
                       Optional ByVal _Enabled As Boolean = True)
        Enabled = _Enabled
        Dim wValue As String
        wValue = _Value
        mySelectedValue = _Value
        txtID.Text = wValue
        ' Setting txtID.Text just above raises DataChanged whenever the text differs, so loading
        ' data also notifies the host.
        myOriginalValue = _Value
    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="_Value"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Value As String)
        If Enabled Then
            _Value = CType(mySelectedValue, String)
        Else
            _Value = myOriginalValue
        End If
    End Sub

#End Region

#Region "Private Method"

    ''' <summary>
    ''' テキスト值取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        Dim value As String = ""
        value = txtID.Text
        ' A cleared selection reads as the "NoSpecification" resource text, whatever txtID
        ' currently shows.
        If "0".Equals(mySelectedValue) Then
            Return CResource.GetResource("NoSpecification", "", "")
        End If
        Return value
    End Function

    ''' <summary>
    ''' Value取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        If Enabled Then
            Return mySelectedValue
        Else
            Return myOriginalValue
        End If
    End Function

    ''' <summary>
    ''' 表示領域内のデータを設定します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

#End Region

#Region "Privete Function"
    ''' <summary>
    ''' 各Item初期化(リソース・ヘルプテキスト)
    ''' </summary>
    ''' <param name="objToolTip"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objServerSetting As CAuthenticationServerInfoList, _
                           ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo, _
                           ByVal objDeviceInfo As CDevice)

        myParameterInfo = objParameterInfo
        myDeviceInfo = objDeviceInfo
        myTitleText = CTitle.GetItemName(lblTitle.Text)

        myAuthServerList = objServerSetting

        '編集ボタン
        btnEdit.Enabled = CanEdit()
        ' Clearing is allowed for any selection except "0", even when no servers are registered.
        btnDelete.Enabled = CanEdit(True)

    End Sub

    ''' <summary>
    ''' 外部認証サーバー機能のステータス取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ChangeEditStats()
        btnEdit.Enabled = CanEdit()
        btnDelete.Enabled = CanEdit(True)
    End Sub

    ''' <summary>
    ''' ステータス有効/無効
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CanEdit(Optional ByVal IsDelete As Boolean = False) As Boolean
        Dim result As Boolean = False

        If IsDelete Then
            If mySelectedValue = Convert.ToString(0) Then
                Return False
            End If
            Return True
        End If

        ' Editing needs at least one entry with IsEntry set. An empty or null list disables the
        ' Edit button.
        If myAuthServerList Is Nothing OrElse myAuthServerList.Count = 0 Then
            Return result
        End If

        For i As Integer = 0 To myAuthServerList.Count - 1
            If myAuthServerList.Item(i).IsEntry Then
                result = True
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' 編集ボタンのクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            ' The list view is rebuilt on every click, so it always reflects the current
            ' myAuthServerList.
            SetAuthModeServer()
            Dim objServerList As New FSelectList(ParentForm, myParameterInfo, myDeviceInfo, myAuthServerListV, "ListAuthServer", FSelectList.DataType.AuthModeServer)
            objServerList.SelectedID = CType(mySelectedValue, String)
            ' On cancel the selection stays as it was. On OK, DataChanged fires only if the new ID
            ' differs from the text already shown.
            If objServerList.ShowDialog = DialogResult.OK Then
                mySelectedValue = objServerList.SelectedID
                txtID.Text = mySelectedValue
            End If
            ChangeEditStats()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' 認証サーバーListView
    ''' </summary>
    ''' <remarks></remarks>
    Private myAuthServerListV As ListView
    Private Sub SetAuthModeServer()
        ' A new ListView is created each time, so InitListView never adds the columns twice.
        myAuthServerListV = New ListView
        InitListView()
        CreateListView()
    End Sub
    ''' <summary>
    ''' ListView初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        myAuthServerListV.Columns.Add(CResource.GetResource("ListColumn_Select", "", ""), 100, HorizontalAlignment.Left)
        myAuthServerListV.Columns.Add(CResource.GetResource("ListColumn_No", "", ""), 100, HorizontalAlignment.Left)
        ' Width -2 makes the last column size itself to fit its header.
        myAuthServerListV.Columns.Add(CResource.GetResource("ListColumn_ServerType", "", ""), -2, HorizontalAlignment.Left)
    End Sub

    ''' <summary>
    ''' ListView作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateListView()
        Dim listViewItem As ListViewItem
        myAuthServerListV.BeginUpdate()
        myAuthServerListV.Items.Clear()
        ' The sorter is removed so rows keep the order of myAuthServerList.
        myAuthServerListV.ListViewItemSorter = Nothing
        For Each AuthServerInfo As CAuthenticationServerInfo In myAuthServerList
            ' Entries that are not registered are skipped, the same rule CanEdit uses.
            If Not AuthServerInfo.IsEntry Then
                Continue For
            End If
            listViewItem = myAuthServerListV.Items.Add("")
            listViewItem.SubItems.Add(AuthServerInfo.Index)
            listViewItem.SubItems.Add(myParameterInfo.GetServerTypeName(AuthServerInfo))
            ' The tag is a zero-based position. For example, Index "3" gives Tag 2. A non-numeric
            ' Index makes Convert.ToInt32 throw.
            listViewItem.Tag = Convert.ToInt32(AuthServerInfo.Index) - 1
        Next
        myAuthServerListV.EndUpdate()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' "0" marks the server as cleared. The displayed text becomes the resource text, which
        ' raises DataChanged.
        mySelectedValue = Convert.ToString(0)
        txtID.Text = CResource.GetResource("NoSpecification", "", "")
        ChangeEditStats()
    End Sub

    Private Sub txtID_TextChanged(sender As Object, e As EventArgs) Handles txtID.TextChanged
        ' Tied to the text rather than the selection, so choosing the same ID again raises
        ' nothing.
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

End Class
End Namespace
