' Loads the device's Bonjour enable switch, Bonjour name and wide-area switch into three editors
' that share one panel, lists them as rows, and copies the edited values into a device
' admin-setting object on request. The constructor builds the controls and then a CControl bound
' to the list. The Load event fills the editors, builds the rows and only then attaches the change
' handlers. myTypeList maps a row index or an editor's position to its setting type, so selection
' handling and change handling both need it filled first.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminBonjourType (BonjourSetting). It holds the list of settings
    ''' (Common.CControl, which reads the editors through Common.Process.Network.CBonjourSetting), one
    ''' editor per setting (shown for the selected row), and the device values read into the editors and
    ''' written back by GUIToObject.
    ''' </summary>
    Public Class MfpBonjourSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlBonjourEnable As UserControl.UCtlAdminCheck
        Friend ctlBonjourName As UserControl.UCtlAdminText
        Friend ctlWideAreaBonjourSetting As UserControl.UCtlAdminCheck

        Private myControl As Common.CControl
        ''' <summary>
        ''' Filled by InitForm through CreateViewSubItem, one entry per row in creation order. The
        ''' selection handler indexes it by row and Editor_DataChanged by position in myEditors, so
        ''' those two orders must stay the same.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Starts at -1 and is only handed to the CControl constructor; nothing in this class
        ''' changes it.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Runs after InitializeComponent because CControl is built around lstSetting, which
            ' must already exist.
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
            Me.ctlBonjourEnable = New UserControl.UCtlAdminCheck()
            Me.ctlBonjourEnable.Name = "ctlBonjourEnable"
            Me.ctlBonjourEnable.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlBonjourEnable.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlBonjourEnable)
            Me.ctlBonjourName = New UserControl.UCtlAdminText()
            Me.ctlBonjourName.Name = "ctlBonjourName"
            Me.ctlBonjourName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlBonjourName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlBonjourName)
            Me.ctlWideAreaBonjourSetting = New UserControl.UCtlAdminCheck()
            Me.ctlWideAreaBonjourSetting.Name = "ctlWideAreaBonjourSetting"
            Me.ctlWideAreaBonjourSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlWideAreaBonjourSetting.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlWideAreaBonjourSetting)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpBonjourSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBonjourType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpBonjourSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Values come from DeviceData, while the CControl built in myInit was given
            ' DeviceDataB02's admin setting.
            ctlBonjourEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Bonjour.IsEnable)
            ctlBonjourName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Bonjour.BonjourName)
            ctlWideAreaBonjourSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Bonjour.IsWideAreaBonjourSetting)
            ' The selection handler does nothing while no row is selected.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            myControl.ReviewSubItem(-1)
            ' Change handlers are attached last. Any DataChanged raised by the SetData calls above
            ' reaches no handler, and myTypeList, which Editor_DataChanged indexes, is filled by
            ' now.
            AddHandler ctlBonjourEnable.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlBonjourName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlWideAreaBonjourSetting.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Row order here fixes myTypeList: 0 is the enable switch, 1 the name and 2 the
            ' wide-area switch, matching myEditors.
            myControl.CreateViewSubItem("ColumnName_BonjourEnable", Common.CConst.TypeAdminSetting.ctlBonjourEnable, myTypeList)
            myControl.CreateViewSubItem("ColumnName_BonjourName", Common.CConst.TypeAdminSetting.ctlBonjourName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_WideAreaBonjourSetting", Common.CConst.TypeAdminSetting.ctlWideAreaBonjourSetting, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' With no selection the loop is skipped and the editor last shown stays visible.
            ' Otherwise every editor in the group is hidden and CControl shows the one for the
            ' row's type; for example, row 2 gives myTypeList(2), the wide-area switch.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The sender's position in myEditors picks the type: a change in ctlBonjourName gives
            ' index 1 and so myTypeList(1), the name setting.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' Builds a new array on each read; its order must match the CreateViewSubItem
                ' calls in InitForm.
                Return New Object() {ctlBonjourEnable, ctlBonjourName, ctlWideAreaBonjourSetting}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            objDeviceAdminSetting.NetworkSetting.Bonjour.IsEnable = ctlBonjourEnable.GetData()
            ' Unlike the two switches, the name editor takes the target property as an argument
            ' instead of returning a value.
            ctlBonjourName.GetData(objDeviceAdminSetting.NetworkSetting.Bonjour.BonjourName)
            objDeviceAdminSetting.NetworkSetting.Bonjour.IsWideAreaBonjourSetting = ctlWideAreaBonjourSetting.GetData()
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Makes the same call that ObjectToGUI makes after building the rows, but here the
            ' edit flag is returned to the caller.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
