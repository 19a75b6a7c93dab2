' Shows a device's IPv6 address settings as read-only name/value rows in the lstSetting list view.
' After setup, each refresh path (ObjectToGUI, ReviewSubItem, Refrash) calls InitForm, which
' rebuilds the list. InitForm saves the selected row, clears the list, adds six rows, then selects
' the saved row again. Each row's value comes from GetDisplayValue, which reads the device's
' TCP/IP IPv6 settings. The rebuild code shares state only through mySelectedIndex.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst

Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.DeviceData01.DeviceAdminSetting
Imports DataObjectV719.DeviceData01

Namespace GUI.MdiChild.AdminSetting.Network

    Public Class MfpIpV6AddressInfo
        Inherits AbstractMfpView
#Region " 参照API "

#End Region

#Region " 変数 "
        Private myMessageBox As CMessageBox
        Private myControl As CControl
        Private myTypeList() As TypeAdminSetting
        ''' <summary>
        ''' Row to select again after a rebuild; BeginUpdateListView sets it and EndUpdateListView
        ''' uses it.
        ''' </summary>
        Private mySelectedIndex As Integer
#End Region
#Region " コンストラクタ "
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                  ByVal _DeviceInfo As CDevice, _
                  ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor runs first, so m_DeviceInfo and m_ParameterInfo are set before
            ' myInit reads them.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

#End Region

#Region " メソッド "

        ''' <summary>
        ''' Builds the helpers and list columns once; rows are added later by InitForm.
        ''' </summary>
        Private Sub myInit()
            Dim t As Label = Nothing
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The list helper is built on DeviceDataB02's admin settings, while GetDisplayValue
            ' reads DeviceData.
            myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
            Call CFormUtility.SetControlStyle(Me, ToolTip1)
            Call CTitle.InitPanel(lblName, lblTitle_Acs, t)

            'define coloumn header
            Call myControl.InitListView(22, True)
        End Sub

        ''' <summary>
        ''' Adds rows in a fixed order. Each call to InitForm always yields exactly six rows, from
        ''' index 0 through 5.
        ''' </summary>
        Private Sub InitForm()

            ' Must run before the rows are added, because clearing the list drops its selection.
            Call BeginUpdateListView()

            Call CreateViewSubItem("ColumnName_Ipv6Auto", TypeAdminSetting.ctlIpv6Auto, myTypeList)
            Call CreateViewSubItem("ColumnName_Ipv6Dhcp", TypeAdminSetting.ctlIpv6Dhcp, myTypeList)
            Call CreateViewSubItem("ColumnName_Ipv6GlobalAddress", TypeAdminSetting.ctlIpv6GlobalAddress, myTypeList)
            Call CreateViewSubItem("ColumnName_Ipv6PrefixLength", TypeAdminSetting.ctlIpv6PrefixLength, myTypeList)
            Call CreateViewSubItem("ColumnName_Ipv6LinkLocalAddress", TypeAdminSetting.ctlIpv6LinkLocalAddress, myTypeList)
            Call CreateViewSubItem("ColumnName_Ipv6GatewayAddress", TypeAdminSetting.ctlIpv6GatewayAddress, myTypeList)
            Call EndUpdateListView()
        End Sub

        Private Sub ObjectToGUI()
            InitForm()
        End Sub

        Private Sub MfpSecurityInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ObjectToGUI()
        End Sub

        Public Function ReviewSubItem() As EEditFlag
            InitForm()
            Return EEditFlag.None
        End Function
        ''' <summary>
        ''' Begin Update ListView
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub BeginUpdateListView()
            ' With no selection, or with the first row selected, row 0 is chosen. Example: if row
            ' 3 is selected, 3 is kept and row 3 is selected again after the rebuild.
            mySelectedIndex = 0
            If lstSetting.SelectedItems.Count > 0 Then
                If lstSetting.SelectedIndices(0) > 0 Then mySelectedIndex = lstSetting.SelectedIndices(0)
            End If
            ' Rows are cleared, not updated, so repeated refreshes never duplicate entries.
            lstSetting.Items.Clear()
        End Sub

        ''' <summary>
        ''' End Update ListView
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub EndUpdateListView()
            ' This relies on the rebuilt list having a row at the saved index. InitForm's six rows
            ' cover indices 0 to 5.
            lstSetting.Items(mySelectedIndex).Selected = True
        End Sub

        Private Sub CreateViewSubItem(ByVal strNameResource As String, _
                                      ByVal enmType As TypeAdminSetting, _
                                      ByRef intListIndex() As TypeAdminSetting)
            ' The resource text is the row's label, and GetDisplayValue supplies the second
            ' column.
            Dim m_DisplayName As String = CResource.GetResource(strNameResource, "", "")
            Dim m_DisplayValue As String = GetDisplayValue(enmType)
            Dim lvi As ListViewItem = Me.lstSetting.Items.Add(m_DisplayName)
            lvi.SubItems.Add(m_DisplayValue)
            ' The Tag keeps the setting type, so a selected row can be traced back to the setting
            ' it shows.
            lvi.Tag = enmType
            If Not intListIndex Is Nothing Then
                Dim intTemp As Integer = intListIndex.GetUpperBound(0)
            End If
        End Sub
        ''' <summary>
        ''' Maps one setting type to display text; any type not listed here returns an empty string.
        ''' </summary>
        Private Function GetDisplayValue(ByVal enmType As TypeAdminSetting) As String
            Dim m_DisplayValue As String = ""
            Select Case enmType
                Case TypeAdminSetting.ctlIpv6Auto
                    ' The Auto and DHCP flags are shown with the parameter info's on/off messages,
                    ' not as True/False.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.IsAuto = True Then
                        m_DisplayValue = m_ParameterInfo.ManageOnMessage
                    Else
                        m_DisplayValue = m_ParameterInfo.ManageOffMessage
                    End If
                Case TypeAdminSetting.ctlIpv6Dhcp
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.IsDhcp = True Then
                        m_DisplayValue = m_ParameterInfo.ManageOnMessage
                    Else
                        m_DisplayValue = m_ParameterInfo.ManageOffMessage
                    End If
                Case TypeAdminSetting.ctlIpv6GlobalAddress
                    ' Address values are shown exactly as the device data holds them, with no
                    ' formatting.
                    m_DisplayValue = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GlobalAddress
                Case TypeAdminSetting.ctlIpv6PrefixLength
                    m_DisplayValue = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.PrefixLength
                Case TypeAdminSetting.ctlIpv6LinkLocalAddress
                    m_DisplayValue = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.LinkLocalAddress
                Case TypeAdminSetting.ctlIpv6GatewayAddress
                    m_DisplayValue = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GatewayAddress
            End Select

            ' One value serves every case, so an unmatched type falls through to the empty string
            ' set at the start.
            Return m_DisplayValue
        End Function

        ''' <summary>
        ''' Referesh List
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub Refrash()
            ' Re-reads the device data and rebuilds every row, keeping the current selection.
            ObjectToGUI()
        End Sub
#End Region

    End Class
End Namespace
