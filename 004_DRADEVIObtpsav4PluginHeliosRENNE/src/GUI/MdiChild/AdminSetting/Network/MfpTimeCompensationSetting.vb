' An admin-setting child form that shows the device's NTP time-synchronization settings as rows in
' a list view, each row paired with an editor control docked into a shared area and shown when its
' row is selected. On load, ObjectToGUI copies the NTP values from m_DeviceInfo into the five
' editors, builds the rows, sets the IPv6 enable state, reviews the rows through CControl, and
' only then attaches the DataChanged handlers, so the initial fill is not routed through them.
' GUIToObject writes the edited values into a caller-supplied CDeviceAdminSetting, and
' ReviewSubItem reports CControl's edit flag.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility


Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpTimeCompensationSetting

#Region "Member"
    '----------------------------------------------
    'メンバ定数宣言
    '----------------------------------------------
    Private Const SCROLLBAR_WIDTH As Integer = 22

    'リストビューのカラム
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_SUBJECT As Integer = 1
    Private Const COLUMN_ITEM As Integer = 2
    Private Const COLUMN_VALUE As Integer = 3
    Private Const COLUMN_RESULT As Integer = 4


    ''区切線
    Public Const DISP_SEPARATER As String = ", "

    Private myMessageBox As CMessageBox
    Private myControl As CControl
    Private myTypeList() As TypeAdminSetting
    Private myDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice

#End Region

#Region "Initialize"

    ''' <summary>
    ''' myInit runs before this class's own copies of the arguments are assigned, so myInit reads
    ''' the base class fields m_ParameterInfo and m_DeviceInfo.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                 ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, _
                 ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        '"この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        myInit()
        myDeviceManagementInfo = _DeviceManagementInfo
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

    End Sub

    ''' <summary>
    ''' myControl must exist before InitControl and InitListView are called on it, and AllInitialize
    ''' docks the editors before the list view widths are calculated.
    ''' </summary>
    Private Sub myInit()

        ' メッセージボックス作成
        myMessageBox = New CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)

        ' コントロール初期化
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, Me.m_ParameterInfo, -1)

        'フォーム上のコンポーネントのスタイル設定
        CFormUtility.SetControlStyle(Me, ToolTip1)

        'パネル設定
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        'リストビュー初期化
        myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTimeCompensationType, Me.m_ParameterInfo, Nothing)
        AllInitialize()

        'リストビューの初期化(幅のの計算をします)
        myControl.InitListView(SCROLLBAR_WIDTH, False)
    End Sub

    'ListView初期化
    Private Sub InitForm()
        ' The five CreateViewSubItem calls are bracketed by Begin/EndUpdateListView; each call
        ' passes a resource key for the row label, the editor's type and myTypeList, which
        ' lstSetting_SelectedIndexChanged later indexes by selected row.
        myControl.BeginUpdateListView()

        myControl.CreateViewSubItem("ColumnName_NtpEnable", _
                                    TypeAdminSetting.ctlNtpEnable, _
                                    myTypeList)
        myControl.CreateViewSubItem("ColumnName_Ipv6ServerAddressAutoObtain", _
                            TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain, _
                            myTypeList)
        myControl.CreateViewSubItem("ColumnName_NtpServerAddress", _
                            TypeAdminSetting.ctlNtpServerAddress, _
                            myTypeList)
        myControl.CreateViewSubItem("ColumnName_NtpPortNo", _
                            TypeAdminSetting.ctlNtpPortNo, _
                            myTypeList)
        myControl.CreateViewSubItem("ColumnName_NtpAutoTimeSetting", _
                            TypeAdminSetting.ctlNtpAutoTimeSetting, _
                            myTypeList)


        myControl.EndUpdateListView()

    End Sub

#End Region

    Private Sub ObjectToGUI()

        ' Each editor is filled from the device's NTP setting before InitForm builds the list
        ' rows.
        ctlNtpEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.IsEnable)
        ctlNtpIpv6ServerAddressAutoObtain.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.IsIpv6ServerAddressAutoObtain)
        ctlNtpServerAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.ServerAddress)
        ctlNtpPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.PortNo)
        ' The auto-time editor takes both the on/off flag and the polling time.
        ctlNtpAutoTimeSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.PollingTime)
        InitForm()

        SetControlEnable(ctlNtpEnable.chkData_Acs.Checked)
        ' The IPv6 auto-obtain editor is usable only when the device's general TCP/IP setting has
        ' IPv6 enabled.
        SetIpv6Enable(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.IsIpv6Enable)

        ' Passes the same -1 that myInit gives the CControl constructor.
        myControl.ReviewSubItem(-1)

        ' Handlers are attached last, after all SetData calls have run.
        AddHandlerProcess()
    End Sub

#Region "SetEditMode"

    'エラーの場合のエラーメッセージをエディットマウスコントロールに格納する
    Private Sub SetErrorMessage(ByVal strListIndex As String, _
                                    ByVal objErrorListItem As Define.ErrorListItem)

        ' The pattern is read into a local, handed to ToResource, and then copied back onto the
        ' error item.
        Dim strPattern As String = objErrorListItem.ErrorFormatPatternValue
        Dim result As String = Utility.CValidateError.ToResource(objErrorListItem.ErrorStatus, strPattern)
        objErrorListItem.ErrorFormatPatternValue = strPattern

        ' 結果列のエラーメッセージ設定
        If lstSetting.Items(Convert.ToInt32(strListIndex)).SubItems(COLUMN_RESULT).Text = "" Then
            lstSetting.Items(Convert.ToInt32(strListIndex)).SubItems(COLUMN_RESULT).Text = GetResource(result)
        Else
            lstSetting.Items(Convert.ToInt32(strListIndex)).SubItems(COLUMN_RESULT).Text &= ( _
                DISP_SEPARATER & GetResource(result))
        End If

        ' ステータス列のエラーメッセージ設定
        lstSetting.Items(Convert.ToInt32(strListIndex)).SubItems(COLUMN_STATUS).Text = GetResource("EditMode_Error")  ' Mode EDIT => ERROR

    End Sub

    'リソースの取得
    Private Function GetResource(ByVal strResource As String) As String
        Return CResource.GetResource(strResource, "", "")
    End Function

#End Region

    '' ObjectのGUI取得(データ収集)
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
        Dim blnCashTime As Boolean

        ' The current auto-time flag is taken from the object first, given to the auto-time editor
        ' with the polling time, and whatever value the local holds afterwards is written back.
        blnCashTime = objDeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting

        objDeviceAdminSetting.NetworkSetting.Ntp.IsEnable = ctlNtpEnable.GetData()
        objDeviceAdminSetting.NetworkSetting.Ntp.IsIpv6ServerAddressAutoObtain = ctlNtpIpv6ServerAddressAutoObtain.GetData()
        ctlNtpServerAddress.GetData(objDeviceAdminSetting.NetworkSetting.Ntp.ServerAddress)
        ctlNtpPortNo.GetData(objDeviceAdminSetting.NetworkSetting.Ntp.PortNo)
        ctlNtpAutoTimeSetting.GetData(blnCashTime, objDeviceAdminSetting.NetworkSetting.Ntp.PollingTime)
        objDeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting = blnCashTime

    End Sub

    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Does nothing when the selection is cleared, so the currently shown editor stays visible.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Every editor is hidden first, so only the one chosen for the selected row is shown;
            ' selecting row 2 shows the panel for myTypeList(2).
            AllOff()
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
    End Sub

    Private Sub SetIpv6Enable(ByVal blnIpv6Enable As Boolean)

        ' The editor's Enabled state mirrors the device's IPv6 flag.
        If blnIpv6Enable = True Then
            ctlNtpIpv6ServerAddressAutoObtain.Enabled = True
        Else
            ctlNtpIpv6ServerAddressAutoObtain.Enabled = False
        End If

    End Sub

    Private Sub AllOff()
        ctlNtpEnable.Visible = False
        ctlNtpIpv6ServerAddressAutoObtain.Visible = False
        ctlNtpServerAddress.Visible = False
        ctlNtpPortNo.Visible = False
        ctlNtpAutoTimeSetting.Visible = False
    End Sub

    Private Sub AllInitialize()
        ' Each editor fills the shared area, so the one made visible occupies it fully.
        ctlNtpEnable.Dock = DockStyle.Fill
        ctlNtpIpv6ServerAddressAutoObtain.Dock = DockStyle.Fill
        ctlNtpServerAddress.Dock = DockStyle.Fill
        ctlNtpPortNo.Dock = DockStyle.Fill
        ctlNtpAutoTimeSetting.Dock = DockStyle.Fill
    End Sub

    Private Sub AddHandlerProcess()
        AddHandler ctlNtpEnable.DataChanged, AddressOf ctlNtpEnable_DataChanged
        AddHandler ctlNtpIpv6ServerAddressAutoObtain.DataChanged, AddressOf ctlNtpIpv6ServerAddressAutoObtain_DataChanged
        AddHandler ctlNtpServerAddress.DataChanged, AddressOf ctlNtpServerAddress_DataChanged
        AddHandler ctlNtpPortNo.DataChanged, AddressOf ctlNtpPortNo_DataChanged
        AddHandler ctlNtpAutoTimeSetting.DataChanged, AddressOf ctlNtpAutoTimeSetting_DataChanged
    End Sub

    ''' <summary>
    ''' Applies the checkbox state through SetControlEnable before handing the change to CControl.
    ''' </summary>
    Private Sub ctlNtpEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        SetControlEnable(ctlNtpEnable.chkData_Acs.Checked)

        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpEnable, m_ParameterInfo, m_DeviceInfo)

    End Sub

    Private Sub ctlNtpIpv6ServerAddressAutoObtain_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Like the other DataChanged handlers, this one forwards the change to CControl tagged
        ' with its editor's type.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNtpServerAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpServerAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNtpPortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNtpAutoTimeSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpAutoTimeSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub MfpTimeCompensationSetting_Load(sender As System.Object, e As System.EventArgs)
        ' Filling the editors and the list is deferred to form load.
        ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ' Reviews all rows with the same -1 argument ObjectToGUI uses and returns the resulting
        ' edit flag.
        Return myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
