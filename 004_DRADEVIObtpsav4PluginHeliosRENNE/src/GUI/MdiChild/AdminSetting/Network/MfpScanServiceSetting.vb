' Shows the scan-service settings of the network web service as a list with one editor per row,
' and copies them between the device data and the editors. The constructor builds the controls
' first and then the CControl helper that drives the list. The Load event fills the editors,
' builds the rows and only then subscribes to editor changes, which Editor_DataChanged maps to a
' setting type for CControl. Selecting a row shows only that row's editor. GUIToObject copies the
' edited values into an admin-setting object that the caller supplies.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminScanServiceSettingType (ScanServiceSetting). It holds the list
    ''' of settings (Common.CControl, which reads the editors through
    ''' Common.Process.Network.CScanServiceSetting), one editor per setting (shown for the selected
    ''' row), and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpScanServiceSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlScanServiceEnable As UserControl.UCtlAdminCheck
        Friend ctlScanServiceScannerName As UserControl.UCtlAdminText
        Friend ctlScanServicePlaceName As UserControl.UCtlAdminText
        Friend ctlScanServiceScannerInfo As UserControl.UCtlAdminText
        Friend ctlScanServiceTimeOut As UserControl.UCtlAdminText

        Private myControl As Common.CControl
        ''' <summary>
        ''' Holds the setting type of each list row, filled by InitForm. Row selection and
        ''' Editor_DataChanged both index into it, so its order must match the rows and myEditors.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' myInit hands lstSetting and ToolTip1 to CControl and the styling, so it must follow
            ' InitializeComponent. The m_DeviceInfo and m_ParameterInfo it reads come from the
            ' base constructor.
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
            Me.ctlScanServiceEnable = New UserControl.UCtlAdminCheck()
            Me.ctlScanServiceEnable.Name = "ctlScanServiceEnable"
            Me.ctlScanServiceEnable.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlScanServiceEnable.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlScanServiceEnable)
            Me.ctlScanServiceScannerName = New UserControl.UCtlAdminText()
            Me.ctlScanServiceScannerName.Name = "ctlScanServiceScannerName"
            Me.ctlScanServiceScannerName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlScanServiceScannerName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlScanServiceScannerName)
            Me.ctlScanServicePlaceName = New UserControl.UCtlAdminText()
            Me.ctlScanServicePlaceName.Name = "ctlScanServicePlaceName"
            Me.ctlScanServicePlaceName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlScanServicePlaceName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlScanServicePlaceName)
            Me.ctlScanServiceScannerInfo = New UserControl.UCtlAdminText()
            Me.ctlScanServiceScannerInfo.Name = "ctlScanServiceScannerInfo"
            Me.ctlScanServiceScannerInfo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlScanServiceScannerInfo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlScanServiceScannerInfo)
            Me.ctlScanServiceTimeOut = New UserControl.UCtlAdminText()
            Me.ctlScanServiceTimeOut.Name = "ctlScanServiceTimeOut"
            Me.ctlScanServiceTimeOut.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlScanServiceTimeOut.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlScanServiceTimeOut)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpScanServiceSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpScanServiceSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlScanServiceEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.IsEnable)
            ctlScanServiceScannerName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.ScannerName)
            ctlScanServicePlaceName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.PlaceName)
            ctlScanServiceScannerInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.ScannerInfo)
            ctlScanServiceTimeOut.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService.TimeOut)
            ' The selection handler is attached before InitForm, so a selection raised while the
            ' rows are built already shows its editor. The DataChanged handlers come last so that
            ' the SetData calls above are not processed as edits.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' The review flag is discarded here. The public ReviewSubItem returns the flag from
            ' this same call to callers.
            myControl.ReviewSubItem(-1)
            AddHandler ctlScanServiceEnable.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlScanServiceScannerName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlScanServicePlaceName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlScanServiceScannerInfo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlScanServiceTimeOut.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Cleared, then passed to each CreateViewSubItem call; Editor_DataChanged and the row
            ' selection rely on the order of these calls.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Keep these calls in the order of myEditors: the editor at position n there must
            ' belong to the row and type at position n here.
            myControl.CreateViewSubItem("ColumnName_ScanServiceEnable", Common.CConst.TypeAdminSetting.ctlScanServiceEnable, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ScanServiceScannerName", Common.CConst.TypeAdminSetting.ctlScanServiceScannerName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ScanServicePlaceName", Common.CConst.TypeAdminSetting.ctlScanServicePlaceName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ScanServiceScannerInfo", Common.CConst.TypeAdminSetting.ctlScanServiceScannerInfo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ScanServiceTimeOut", Common.CConst.TypeAdminSetting.ctlScanServiceTimeOut, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' SelectedIndexChanged also fires when the selection is cleared; with nothing
            ' selected, the editor already shown stays visible.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Only the first selected row counts. For example, the fifth row (index 4) gives
                ' myTypeList(4), the time-out type, and CControl shows its editor.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Example: a change in ctlScanServicePlaceName gives IndexOf = 2, so the type is
            ' myTypeList(2). The handler is attached only to members of myEditors, so IndexOf does
            ' not return -1 here.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array is built on each read, listed in the same order as the rows in
                ' InitForm.
                Return New Object() {ctlScanServiceEnable, ctlScanServiceScannerName, ctlScanServicePlaceName, ctlScanServiceScannerInfo, ctlScanServiceTimeOut}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Writes into the passed object, not into m_DeviceInfo. The check editor returns its
            ' value, while each text editor is given the target property as an argument.
            objDeviceAdminSetting.NetworkSetting.WebService.ScanService.IsEnable = ctlScanServiceEnable.GetData()
            ctlScanServiceScannerName.GetData(objDeviceAdminSetting.NetworkSetting.WebService.ScanService.ScannerName)
            ctlScanServicePlaceName.GetData(objDeviceAdminSetting.NetworkSetting.WebService.ScanService.PlaceName)
            ctlScanServiceScannerInfo.GetData(objDeviceAdminSetting.NetworkSetting.WebService.ScanService.ScannerInfo)
            ctlScanServiceTimeOut.GetData(objDeviceAdminSetting.NetworkSetting.WebService.ScanService.TimeOut)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Repeats the review made at load and returns its flag.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
