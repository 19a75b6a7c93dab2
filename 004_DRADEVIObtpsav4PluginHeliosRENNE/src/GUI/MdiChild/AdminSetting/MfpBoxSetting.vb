' Shows three USB on/off switches from the device's box settings as list rows, each edited by a
' check control, and writes the switches back on request. The constructor creates the controls and
' a Common.CControl over lstSetting. Load sets the check states, builds the rows, and then hooks
' DataChanged. Rows, myTypeList and myEditors share one order, because selection and edits are
' resolved by position.
Namespace GUI.MdiChild.AdminSetting
    ''' <summary>
    ''' Admin-setting screen of node AdminBoxSettingType (BoxSetting). It holds the list of settings
    ''' (Common.CControl, which reads the editors through Common.Process.CBoxSetting), one editor per
    ''' setting (shown for the selected row), and the device values read into the editors and written
    ''' back by GUIToObject.
    ''' </summary>
    Public Class MfpBoxSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlBoxScanToUsb As UserControl.UCtlAdminCheck
        Friend ctlUsbPrint As UserControl.UCtlAdminCheck
        Friend ctlUsbToBox As UserControl.UCtlAdminCheck

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting types by row, rebuilt in InitForm; position i is row i and editor myEditors(i).
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' myInit depends on m_DeviceInfo and m_ParameterInfo, which this class does not
            ' declare, so the base constructor runs first.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Runs after InitializeComponent, so lstSetting exists when CControl receives it.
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
            Me.ctlBoxScanToUsb = New UserControl.UCtlAdminCheck()
            Me.ctlBoxScanToUsb.Name = "ctlBoxScanToUsb"
            Me.ctlBoxScanToUsb.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlBoxScanToUsb.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlBoxScanToUsb)
            Me.ctlUsbPrint = New UserControl.UCtlAdminCheck()
            Me.ctlUsbPrint.Name = "ctlUsbPrint"
            Me.ctlUsbPrint.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlUsbPrint.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlUsbPrint)
            Me.ctlUsbToBox = New UserControl.UCtlAdminCheck()
            Me.ctlUsbToBox.Name = "ctlUsbToBox"
            Me.ctlUsbToBox.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlUsbToBox.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlUsbToBox)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpBoxSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            ' Only the node type, AdminBoxSettingType, differs from the other admin screens'
            ' setup.
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBoxSettingType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpBoxSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Check states are set before the DataChanged handlers exist, so loading them is not
            ' treated as an edit.
            ctlBoxScanToUsb.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.IsScanToUsb)
            ctlUsbPrint.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.IsUsbPrint)
            ctlUsbToBox.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList.IsUsbToBox)
            ' Hooked before InitForm adds rows, so any selection change raised while the list is
            ' built is handled.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Runs once the three rows exist; its returned flag is ignored.
            myControl.ReviewSubItem(-1)
            AddHandler ctlBoxScanToUsb.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlUsbPrint.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlUsbToBox.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Call order makes the rows BoxScanToUsb, UsbPrint, UsbToBox, which is also the order
            ' of myEditors.
            myControl.CreateViewSubItem("ColumnName_BoxScanToUsb", Common.CConst.TypeAdminSetting.ctlBoxScanToUsb, myTypeList)
            myControl.CreateViewSubItem("ColumnName_UsbPrint", Common.CConst.TypeAdminSetting.ctlUsbPrint, myTypeList)
            myControl.CreateViewSubItem("ColumnName_UsbToBox", Common.CConst.TypeAdminSetting.ctlUsbToBox, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' No selection means no change to which editor is shown.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Selecting row 1 gives myTypeList(1), which is ctlUsbPrint, for
                ' VisibleTargetPanel, after every editor has been hidden.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' ctlUsbToBox is at index 2, so enmType is myTypeList(2). A sender missing from the
            ' array gives -1 and throws.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A fresh array per call, ordered like InitForm's rows.
                Return New Object() {ctlBoxScanToUsb, ctlUsbPrint, ctlUsbToBox}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Unlike the text and key screens, GetData returns the value here and the result is
            ' assigned to the field.
            objDeviceAdminSetting.PermanentSetting.Box.UsbList.IsScanToUsb = ctlBoxScanToUsb.GetData()
            objDeviceAdminSetting.PermanentSetting.Box.UsbList.IsUsbPrint = ctlUsbPrint.GetData()
            objDeviceAdminSetting.PermanentSetting.Box.UsbList.IsUsbToBox = ctlUsbToBox.GetData()
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Exposes CControl's edit flag for the screen's owner, using the same -1 as after
            ' loading.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
