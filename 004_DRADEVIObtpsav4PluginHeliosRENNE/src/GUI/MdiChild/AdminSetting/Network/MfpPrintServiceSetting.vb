' Shows the device's web print service settings (enable flag, printer name, place name, printer
' info, WSD print flag) as list rows with one editor area, and writes edited values back into an
' admin-setting object. The constructor creates the hidden editors and a Common.CControl over the
' list. Load fills the editors from the device's PrintService values, creates five rows and only
' then subscribes to editor changes. Selecting a row hides all editors and has CControl show that
' row's one. An edited value reaches CControl as the setting type found at the editor's position
' in myTypeList, so rows and myEditors must stay in step.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminPrintServiceSettingType (PrintServiceSetting). It holds the
    ''' list of settings (Common.CControl, which reads the editors through
    ''' Common.Process.Network.CPrintServiceSetting), one editor per setting (shown for the selected
    ''' row), and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpPrintServiceSetting
        Inherits AbstractMfpView

        ''' <summary>
        ''' Row indices double as indices into myTypeList.
        ''' </summary>
        Friend lstSetting As System.Windows.Forms.ListView
        ''' <summary>
        ''' Every editor lives here; the selection handler hides all of them before CControl shows
        ''' one.
        ''' </summary>
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlPrintServiceEnable As UserControl.UCtlAdminCheck
        Friend ctlPrintServicePrinterName As UserControl.UCtlAdminText
        Friend ctlPrintServicePlaceName As UserControl.UCtlAdminText
        Friend ctlPrintServicePrinterInfo As UserControl.UCtlAdminText
        Friend ctlPrintServiceWsdPrint As UserControl.UCtlAdminCheck

        Private myControl As Common.CControl
        ''' <summary>
        ''' One entry per row, in creation order; both handlers depend on that order.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Passed once to CControl with the value -1 and not changed here.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' myInit uses m_DeviceInfo and m_ParameterInfo, not assigned in this class, so the
            ' base constructor runs first.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Comes after InitializeComponent, since CControl is given lstSetting and ToolTip1,
            ' which exist only from then on.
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
            Me.ctlPrintServiceEnable = New UserControl.UCtlAdminCheck()
            Me.ctlPrintServiceEnable.Name = "ctlPrintServiceEnable"
            Me.ctlPrintServiceEnable.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPrintServiceEnable.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPrintServiceEnable)
            Me.ctlPrintServicePrinterName = New UserControl.UCtlAdminText()
            Me.ctlPrintServicePrinterName.Name = "ctlPrintServicePrinterName"
            Me.ctlPrintServicePrinterName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPrintServicePrinterName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPrintServicePrinterName)
            Me.ctlPrintServicePlaceName = New UserControl.UCtlAdminText()
            Me.ctlPrintServicePlaceName.Name = "ctlPrintServicePlaceName"
            Me.ctlPrintServicePlaceName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPrintServicePlaceName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPrintServicePlaceName)
            Me.ctlPrintServicePrinterInfo = New UserControl.UCtlAdminText()
            Me.ctlPrintServicePrinterInfo.Name = "ctlPrintServicePrinterInfo"
            Me.ctlPrintServicePrinterInfo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPrintServicePrinterInfo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPrintServicePrinterInfo)
            Me.ctlPrintServiceWsdPrint = New UserControl.UCtlAdminCheck()
            Me.ctlPrintServiceWsdPrint.Name = "ctlPrintServiceWsdPrint"
            Me.ctlPrintServiceWsdPrint.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPrintServiceWsdPrint.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPrintServiceWsdPrint)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpPrintServiceSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            ' Ties CControl to this screen through its tree node type, with the parameter and
            ' device info.
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpPrintServiceSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Done at Load, once the controls and CControl are built.
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlPrintServiceEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.IsEnable)
            ctlPrintServicePrinterName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.PrinterName)
            ctlPrintServicePlaceName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.PlaceName)
            ctlPrintServicePrinterInfo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.PrinterInfo)
            ctlPrintServiceWsdPrint.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService.IsWsdPrint)
            ' Attached before InitForm, so selection changes while rows are created are already
            ' handled.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Checks the new rows once; the edit flag it returns is not kept.
            myControl.ReviewSubItem(-1)
            ' The change handlers come last, so the initial SetData calls never reach
            ' Editor_DataChanged.
            AddHandler ctlPrintServiceEnable.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPrintServicePrinterName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPrintServicePlaceName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPrintServicePrinterInfo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPrintServiceWsdPrint.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Reset so the five calls below alone decide the row-to-type order.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Row 0, paired with ctlPrintServiceEnable at position 0 of myEditors; each later row
            ' follows the same pairing.
            myControl.CreateViewSubItem("ColumnName_PrintServiceEnable", Common.CConst.TypeAdminSetting.ctlPrintServiceEnable, myTypeList)
            myControl.CreateViewSubItem("ColumnName_PrintServicePrinterName", Common.CConst.TypeAdminSetting.ctlPrintServicePrinterName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_PrintServicePlaceName", Common.CConst.TypeAdminSetting.ctlPrintServicePlaceName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_PrintServicePrinterInfo", Common.CConst.TypeAdminSetting.ctlPrintServicePrinterInfo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_PrintServiceWsdPrint", Common.CConst.TypeAdminSetting.ctlPrintServiceWsdPrint, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' A change of selection first passes through an empty selection, which is skipped so
            ' the shown editor stays.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Uses the first selected row only.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' For example, a change in ctlPrintServicePrinterInfo gives position 3, so
            ' myTypeList(3), ctlPrintServicePrinterInfo, is processed. An unknown sender gives -1
            ' and an out-of-range index.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A fresh array each time, listed in row order.
                Return New Object() {ctlPrintServiceEnable, ctlPrintServicePrinterName, ctlPrintServicePlaceName, ctlPrintServicePrinterInfo, ctlPrintServiceWsdPrint}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' The two check editors return values for assignment; the three text editors write
            ' into the field handed to GetData. The fields written match those ObjectToGUI read.
            objDeviceAdminSetting.NetworkSetting.WebService.PrintService.IsEnable = ctlPrintServiceEnable.GetData()
            ctlPrintServicePrinterName.GetData(objDeviceAdminSetting.NetworkSetting.WebService.PrintService.PrinterName)
            ctlPrintServicePlaceName.GetData(objDeviceAdminSetting.NetworkSetting.WebService.PrintService.PlaceName)
            ctlPrintServicePrinterInfo.GetData(objDeviceAdminSetting.NetworkSetting.WebService.PrintService.PrinterInfo)
            objDeviceAdminSetting.NetworkSetting.WebService.PrintService.IsWsdPrint = ctlPrintServiceWsdPrint.GetData()
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Gives callers CControl's edit flag, with the same -1 used during load.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
