' Shows the device's distributed-scan enable value as one switch in a single-row list and writes
' it back into a device admin-setting object. The constructor builds the controls and a CControl
' bound to the list. On Load the switch is filled, the row is created, SetControlEnable is
' applied, and only then is the change handler attached. SetControlEnable is public and sets the
' switch's Enabled state from the device's web-service publication flag each time it is called.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminDistributedScanSettingType (DistributedScanSetting). It holds
    ''' the list of settings (Common.CControl, which reads the editors through
    ''' Common.Process.Network.CDistributedScanSetting), one editor per setting (shown for the selected
    ''' row), and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpDistributedScanSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlDistributedScanSettingEnable As UserControl.UCtlAdminCheck

        Private myControl As Common.CControl
        ''' <summary>
        ''' Gets its single entry from InitForm; both the selection handler and Editor_DataChanged
        ''' end up reading index 0.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Only passed to the CControl constructor and never changed here.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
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
            Me.ctlDistributedScanSettingEnable = New UserControl.UCtlAdminCheck()
            Me.ctlDistributedScanSettingEnable.Name = "ctlDistributedScanSettingEnable"
            Me.ctlDistributedScanSettingEnable.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlDistributedScanSettingEnable.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlDistributedScanSettingEnable)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpDistributedScanSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpDistributedScanSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Read from DeviceData, while CControl was created with DeviceDataB02's admin setting.
            ctlDistributedScanSettingEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting.IsEnable)
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Runs after InitForm, so the ReviewSubItem call inside it happens once the row
            ' exists.
            SetControlEnable()
            ' Attached last, so a DataChanged raised while SetData loaded the value is not
            ' processed, and myTypeList is already filled.
            AddHandler ctlDistributedScanSettingEnable.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_DistributedScanSettingEnable", Common.CConst.TypeAdminSetting.ctlDistributedScanSettingEnable, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' With no selected row nothing happens. Selecting the only row hides every editor in
            ' the group and lets CControl show the one for myTypeList(0).
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' With a single editor, IndexOf yields 0 for the switch, so the type is myTypeList(0).
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                Return New Object() {ctlDistributedScanSettingEnable}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Copies the switch value whether or not the switch is currently enabled.
            objDeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting.IsEnable = ctlDistributedScanSettingEnable.GetData()
        End Sub

        ''' <summary>
        ''' Called when the function tree is updated: the switch can be changed only while the
        ''' device publishes its web services (WebService.IsPublicationService), which it extends.
        ''' </summary>
        Public Sub SetControlEnable()
            ' For example, IsPublicationService False disables the switch but keeps its loaded
            ' value, which GUIToObject still copies back; True makes it editable again.
            ' ReviewSubItem(-1) then runs on CControl, the same call the public ReviewSubItem
            ' makes.
            ctlDistributedScanSettingEnable.Enabled = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.IsPublicationService
            myControl.ReviewSubItem(-1)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
