' Lists the device's network admin settings as name and value rows in lstSetting. The constructor
' builds the helpers through myInit, and each display pass (load, Refrash or ReviewSubItem) goes
' through ObjectToGUI to InitForm. InitForm clears the list, adds rows for the IP definition
' method, address, subnet mask and gateway, one row per auto-config entry and an IPv6 row, then
' restores the earlier selection. Each row is added by CreateViewSubItem, whose value text comes
' from GetDisplayValue reading m_DeviceInfo.DeviceData. mySelectedIndex carries the selection from
' BeginUpdateListView to EndUpdateListView, so those two must bracket every rebuild.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.MdiChild.AdminSetting
Public Class MfpNetworkInfo


    ''' <summary>
    ''' myInit runs after InitializeComponent because it uses the designer controls lstSetting,
    ''' lblName and ToolTip1.
    ''' </summary>
    Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As DataObjectV719.CDevice, _
            ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化
        myInit()

    End Sub


    Private myMessageBox As Library.CMessageBox
    Private myControl As Common.CControl
    Private myTypeList() As Common.CConst.TypeAdminSetting
    ''' <summary>
    ''' Selected row saved before the list is cleared and re-applied after it is refilled.
    ''' </summary>
    Private mySelectedIndex As Integer


    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        'メッセージボックスを作る
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'Controlを作る
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        'width 初期化
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        'タイトルの設定
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, Nothing)

        'Controlを初期化
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkRootType, m_ParameterInfo, Nothing)
        myControl.InitListView(22, True)
    End Sub

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        ' Saves the current selection and empties the list; EndUpdateListView at the end relies on
        ' that saved index.
        BeginUpdateListView()

        'IPアドレス取得方法
        Me.CreateViewSubItem("ColumnName_NetworkIpDefinitionMethod", _
                             Common.CConst.TypeAdminSetting.ctlIpDefinitionMethod, myTypeList, -1, "")

        'IPアドレス
        Me.CreateViewSubItem("ColumnName_NetworkIpAddress", _
                             Common.CConst.TypeAdminSetting.ctlIpAddress, myTypeList, -1, "")

        'サブネットマスク
        Me.CreateViewSubItem("ColumnName_NetworkSubnetmask", _
                             Common.CConst.TypeAdminSetting.ctlSubnetmask, myTypeList, -1, "")

        'ゲートウェイ
        Me.CreateViewSubItem("ColumnName_NetworkGateway", _
                             Common.CConst.TypeAdminSetting.ctlGateway, myTypeList, -1, "")

        '自動設定を生成
        For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.AutoConfigList.Count - 1
            ' The loop index lets GetDisplayValue read this entry's IsEnable, and the entry's Name
            ' goes into the row label.
            Me.CreateViewSubItem("ColumnName_NetworkAutoConfig", _
                                 Common.CConst.TypeAdminSetting.ctlAutoConfig, myTypeList, i, _
                                 m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.AutoConfigList.Item(i).Name)
        Next

        'IPv6
        Me.CreateViewSubItem("ColumnName_NetworkIpV6", _
                             Common.CConst.TypeAdminSetting.ctlIpV6Config, myTypeList, -1, "")

        ' Runs after every row is added, so the restored index is checked against the full new row
        ' count.
        EndUpdateListView()

    End Sub


    ''' <summary>
    ''' オブジェクトをフォームにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        InitForm()

    End Sub

    ''' <summary>
    ''' 表示処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpSecurityInfo_Load(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs)

        ' Builds the list from the current device data.
        ObjectToGUI()

    End Sub

    ''' <summary>
    ''' 表示部品の内容を更新
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ' The rebuild only redisplays the data and changes none of it, so the result is always
        ' NothingChanged.
        InitForm()
        Return CEnumDefine.EEditFlag.NothingChanged
    End Function

    ''' <summary>
    ''' ListView更新開始処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BeginUpdateListView()
        ' Defaults to the first row; an index above 0 is kept only while a row is selected, and a
        ' selected row 0 gives the same default.
        Me.mySelectedIndex = 0
        If Me.lstSetting.SelectedItems.Count > 0 Then
            If Me.lstSetting.SelectedIndices(0) > 0 Then
                Me.mySelectedIndex = Me.lstSetting.SelectedIndices(0)
            End If
        End If
        ' Clearing drops the selection, which is why it is read first.
        Me.lstSetting.Items.Clear()
    End Sub

    ''' <summary>
    ''' ListView更新終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EndUpdateListView()
        ' The saved index must still lie within the rebuilt rows. Five fixed rows are always
        ' added, so the default of 0 always exists, and a larger index past the rebuilt rows
        ' falls back to the last row.
        If Me.mySelectedIndex >= Me.lstSetting.Items.Count Then
            ' With three auto-config entries there are 8 rows and the IPv6 row is index 7; if a
            ' rebuild finds one entry there are 6 rows, so 7 becomes 5, still the IPv6 row.
            Me.mySelectedIndex = Me.lstSetting.Items.Count - 1
        End If
        Me.lstSetting.Items.Item(Me.mySelectedIndex).Selected = True
    End Sub

    ''' <summary>
    ''' 表示部品作成
    ''' </summary>
    ''' <param name="strNameResource">表示名称リソース</param>
    ''' <param name="enmType">表示部品</param>
    ''' <param name="intListIndex">参照リスト</param>
    ''' <remarks></remarks>
    Private Sub CreateViewSubItem( _
                                ByVal strNameResource As String, _
                                ByVal enmType As Common.CConst.TypeAdminSetting, _
                                ByRef intListIndex() As Common.CConst.TypeAdminSetting, _
                                Optional ByVal intAutoConfigIndex As Integer = -1, _
                                Optional ByVal strAutoConfigName As String = "")

        '表示項目名称
        Dim strName As String = Library.CResource.GetResource(strNameResource, "", "")
        ' For auto-config rows the entry name is put into the resource text by String.Format,
        ' filling its {0} placeholder; text without a placeholder shows no name.
        If intAutoConfigIndex <> -1 Then
            strName = String.Format(strName, strAutoConfigName)
        End If

        '表示設定値
        Dim strValues As String = GetDisplayValue(enmType, intAutoConfigIndex)

        '表示
        Dim lsi As ListViewItem = Me.lstSetting.Items.Add(strName)
        ' Second column holds the value text; the Tag keeps only the setting type, so all
        ' auto-config rows carry the same ctlAutoConfig tag and not their list index.
        lsi.SubItems.Add(strValues)
        lsi.Tag = enmType

        If intListIndex IsNot Nothing Then
            intListIndex.GetUpperBound(0)
        End If

    End Sub

    ''' <summary>
    ''' Maps a row type to its display text; a type not matched below gives an empty string.
    ''' </summary>
    Private Function GetDisplayValue(enmType As Common.CConst.TypeAdminSetting, intAutoConfigIndex As Integer) As String
        Dim strValues As String = ""

        Select Case enmType
            Case Common.CConst.TypeAdminSetting.ctlIpDefinitionMethod
                ' Only "Direct" and "Auto" map to resource text; any other method value leaves the
                ' cell empty.
                Select Case m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.IpDefinitionMethod
                    Case "Direct"
                        strValues = Library.CResource.GetResource("IpDefinitionMethod_Direct", "", "")
                    Case "Auto"
                        strValues = Library.CResource.GetResource("IpDefinitionMethod_Auto", "", "")
                End Select
            Case Common.CConst.TypeAdminSetting.ctlIpAddress
                strValues = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.IpAddress
            Case Common.CConst.TypeAdminSetting.ctlSubnetmask
                strValues = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.Subnetmask
            Case Common.CConst.TypeAdminSetting.ctlGateway
                strValues = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.Gateway

            Case Common.CConst.TypeAdminSetting.ctlAutoConfig
                ' Needs a valid list index; InitForm passes only 0 to Count - 1 with this type.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Address.AutoConfigList.Item(intAutoConfigIndex).IsEnable = True Then
                    strValues = m_ParameterInfo.OnMessage
                Else
                    strValues = m_ParameterInfo.OffMessage
                End If

            Case Common.CConst.TypeAdminSetting.ctlIpV6Config
                ' The IPv6 row uses the manage on/off texts, unlike the auto-config rows, which
                ' use the plain on/off texts.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.IsIpv6Enable = True Then
                    strValues = m_ParameterInfo.ManageOnMessage
                Else
                    strValues = m_ParameterInfo.ManageOffMessage
                End If
        End Select

        Return strValues
    End Function

    ''' <summary>
    ''' Rebuilds the list just as the load does, keeping the selection where the row still exists.
    ''' </summary>
    Public Sub Refrash()
        ObjectToGUI()
    End Sub

End Class
End Namespace
