' Shows the device's IPv6 address settings (automatic flag, global, link-local and gateway
' addresses, prefix length) as list rows with one editor area, and copies edited values back into
' an admin-setting object. Construction creates the hidden editors and a Common.CControl over the
' list. Load copies the Ipv6Address values into the editors, builds five rows and then subscribes
' to editor changes. A row selection reveals that row's editor. An editor change is turned into
' its setting type through myTypeList and passed to CControl with the parameter and device info,
' so rows and myEditors must keep the same order.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminIpV6AddressSettingType (IpV6AddressSetting). It holds the list
    ''' of settings (Common.CControl, which reads the editors through
    ''' Common.Process.Network.CIpV6AddressSetting), one editor per setting (shown for the selected
    ''' row), and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpIpV6AddressSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        ''' <summary>
        ''' Holds every editor; selection hides all of its children before one is shown again.
        ''' </summary>
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlIpv6Auto As UserControl.UCtlAdminCheck
        Friend ctlIpv6GlobalAddress As UserControl.UCtlAdminText
        Friend ctlIpv6PrefixLength As UserControl.UCtlAdminText
        Friend ctlIpv6LinkLocalAddress As UserControl.UCtlAdminText
        Friend ctlIpv6GatewayAddress As UserControl.UCtlAdminText

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting type per row, indexed by row number in the selection handler and by editor
        ''' position in Editor_DataChanged.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Stays -1; only CControl's constructor receives it.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Needs lstSetting and ToolTip1 from InitializeComponent and the base fields set by
            ' the line above.
            myInit()
        End Sub

        Private Sub InitializeComponent()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.SuspendLayout()
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
            Me.lstSetting.Height = 200
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlIpv6Auto = New UserControl.UCtlAdminCheck()
            Me.ctlIpv6Auto.Name = "ctlIpv6Auto"
            Me.ctlIpv6Auto.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlIpv6Auto.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlIpv6Auto)
            Me.ctlIpv6GlobalAddress = New UserControl.UCtlAdminText()
            Me.ctlIpv6GlobalAddress.Name = "ctlIpv6GlobalAddress"
            Me.ctlIpv6GlobalAddress.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlIpv6GlobalAddress.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlIpv6GlobalAddress)
            Me.ctlIpv6PrefixLength = New UserControl.UCtlAdminText()
            Me.ctlIpv6PrefixLength.Name = "ctlIpv6PrefixLength"
            Me.ctlIpv6PrefixLength.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlIpv6PrefixLength.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlIpv6PrefixLength)
            Me.ctlIpv6LinkLocalAddress = New UserControl.UCtlAdminText()
            Me.ctlIpv6LinkLocalAddress.Name = "ctlIpv6LinkLocalAddress"
            Me.ctlIpv6LinkLocalAddress.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlIpv6LinkLocalAddress.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlIpv6LinkLocalAddress)
            Me.ctlIpv6GatewayAddress = New UserControl.UCtlAdminText()
            Me.ctlIpv6GatewayAddress.Name = "ctlIpv6GatewayAddress"
            Me.ctlIpv6GatewayAddress.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlIpv6GatewayAddress.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlIpv6GatewayAddress)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpIpV6AddressSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            ' One CControl serves the whole screen; it receives the list here, so later row and
            ' panel work needs no further reference to it.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpIpV6AddressSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Deferred to Load so the editors and CControl exist before device values are copied
            ' in.
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlIpv6Auto.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.IsAuto)
            ctlIpv6GlobalAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GlobalAddress)
            ctlIpv6PrefixLength.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.PrefixLength)
            ctlIpv6LinkLocalAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.LinkLocalAddress)
            ctlIpv6GatewayAddress.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GatewayAddress)
            ' Attached before the rows are created, so a selection raised during InitForm is
            ' handled.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Runs after the five rows exist; the returned edit flag is ignored here.
            myControl.ReviewSubItem(-1)
            ' Attached only after SetData and InitForm, so copying device values in does not
            ' trigger change processing.
            AddHandler ctlIpv6Auto.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlIpv6GlobalAddress.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlIpv6PrefixLength.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlIpv6LinkLocalAddress.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlIpv6GatewayAddress.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Rebuilt from Nothing; the call order below defines row indices 0 to 4 and must match
            ' myEditors.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_Ipv6Auto", Common.CConst.TypeAdminSetting.ctlIpv6Auto, myTypeList)
            myControl.CreateViewSubItem("ColumnName_Ipv6GlobalAddress", Common.CConst.TypeAdminSetting.ctlIpv6GlobalAddress, myTypeList)
            ' Row 2, paired with ctlIpv6PrefixLength at position 2 of myEditors.
            myControl.CreateViewSubItem("ColumnName_Ipv6PrefixLength", Common.CConst.TypeAdminSetting.ctlIpv6PrefixLength, myTypeList)
            myControl.CreateViewSubItem("ColumnName_Ipv6LinkLocalAddress", Common.CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress, myTypeList)
            myControl.CreateViewSubItem("ColumnName_Ipv6GatewayAddress", Common.CConst.TypeAdminSetting.ctlIpv6GatewayAddress, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The deselect event a ListView raises between selections leaves no index, and is
            ' ignored so the current editor stays shown.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' The first selected row's type tells CControl which editor to show after all were
                ' hidden.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' For example, a change in ctlIpv6LinkLocalAddress gives position 3 and thus type
            ' ctlIpv6LinkLocalAddress; an unknown sender gives -1, out of range for myTypeList.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' New array per read, ordered exactly like the rows in InitForm.
                Return New Object() {ctlIpv6Auto, ctlIpv6GlobalAddress, ctlIpv6PrefixLength, ctlIpv6LinkLocalAddress, ctlIpv6GatewayAddress}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' The check editor returns its value for assignment; the four text editors write into
            ' the field passed to GetData. Together they cover the fields ObjectToGUI read.
            objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.IsAuto = ctlIpv6Auto.GetData()
            ctlIpv6GlobalAddress.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GlobalAddress)
            ctlIpv6PrefixLength.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.PrefixLength)
            ctlIpv6LinkLocalAddress.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.LinkLocalAddress)
            ctlIpv6GatewayAddress.GetData(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GatewayAddress)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Forwards CControl's edit flag for all rows, using the same -1 ObjectToGUI uses.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
