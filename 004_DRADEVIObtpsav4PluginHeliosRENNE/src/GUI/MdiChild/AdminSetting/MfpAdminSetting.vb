' Shows six text values from the device's admin setting as list rows, each with its own editor,
' and copies the edited values back when asked. The constructor creates the controls and a
' Common.CControl bound to lstSetting. The Load event then fills the editors, builds the rows, and
' only afterwards attaches the editors' DataChanged handlers. Both handlers turn a position into a
' setting type through myTypeList. List rows, myTypeList and myEditors must therefore stay in the
' same order.
Namespace GUI.MdiChild.AdminSetting
    ''' <summary>
    ''' Admin-setting screen of node AdminRootType (the device administrator settings (device name,
    ''' location, administrator contact)). It holds the list of settings (Common.CControl, which reads
    ''' the editors through Common.Process.CAdminSetting), one editor per setting (shown for the
    ''' selected row), and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpAdminSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlDeviceName As UserControl.UCtlAdminText
        Friend ctlSerialNumber As UserControl.UCtlAdminText
        Friend ctlLocation As UserControl.UCtlAdminText
        Friend ctlAdminName As UserControl.UCtlAdminText
        Friend ctlAdminPhone As UserControl.UCtlAdminText
        Friend ctlAdminEmail As UserControl.UCtlAdminText

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting types in list-row order, rebuilt by InitForm. Position i means row i of
        ''' lstSetting and also editor myEditors(i).
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Starts at -1 and is handed to CControl when it is created; nothing in this class changes
        ''' it afterwards.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor runs first because myInit reads m_DeviceInfo and
            ' m_ParameterInfo, which this class does not declare.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Must come after InitializeComponent, so that lstSetting and ToolTip1 exist when
            ' CControl and the style call receive them.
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
            Me.ctlDeviceName = New UserControl.UCtlAdminText()
            Me.ctlDeviceName.Name = "ctlDeviceName"
            Me.ctlDeviceName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlDeviceName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlDeviceName)
            Me.ctlSerialNumber = New UserControl.UCtlAdminText()
            Me.ctlSerialNumber.Name = "ctlSerialNumber"
            Me.ctlSerialNumber.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlSerialNumber.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlSerialNumber)
            Me.ctlLocation = New UserControl.UCtlAdminText()
            Me.ctlLocation.Name = "ctlLocation"
            Me.ctlLocation.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlLocation.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlLocation)
            Me.ctlAdminName = New UserControl.UCtlAdminText()
            Me.ctlAdminName.Name = "ctlAdminName"
            Me.ctlAdminName.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAdminName.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAdminName)
            Me.ctlAdminPhone = New UserControl.UCtlAdminText()
            Me.ctlAdminPhone.Name = "ctlAdminPhone"
            Me.ctlAdminPhone.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAdminPhone.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAdminPhone)
            Me.ctlAdminEmail = New UserControl.UCtlAdminText()
            Me.ctlAdminEmail.Name = "ctlAdminEmail"
            Me.ctlAdminEmail.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAdminEmail.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAdminEmail)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpAdminSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            ' CControl is bound to the form and the list here, before any row exists; rows are
            ' added on Load by InitForm.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        ''' <summary>
        ''' Data is filled on Load, once construction and myInit have both finished.
        ''' </summary>
        Private Sub MfpAdminSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Values go into the editors before any DataChanged handler is attached, so nothing
            ' SetData raises here reaches DataChengedProcess.
            ctlDeviceName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name)
            ctlSerialNumber.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.SerialNumber)
            ctlLocation.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Location)
            ctlAdminName.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Admin.Name)
            ctlAdminPhone.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Admin.InternalTelephone)
            ctlAdminEmail.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Admin.Address)
            ' Attached before InitForm adds rows, so any selection change raised while the list is
            ' built already reaches the handler.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Called once the rows exist, with the same -1 the public ReviewSubItem passes; the
            ' returned flag is not used here.
            myControl.ReviewSubItem(-1)
            AddHandler ctlDeviceName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlSerialNumber.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlLocation.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAdminName.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAdminPhone.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAdminEmail.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Reset so the six calls below build the list afresh. Their order fixes row order and
            ' must match myEditors: the fifth call makes row 4, where myTypeList(4) is
            ' ctlAdminPhone and myEditors(4) is ctlAdminPhone.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_DeviceName", Common.CConst.TypeAdminSetting.ctlDeviceName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_SerialNumber", Common.CConst.TypeAdminSetting.ctlSerialNumber, myTypeList)
            myControl.CreateViewSubItem("ColumnName_Location", Common.CConst.TypeAdminSetting.ctlLocation, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminName", Common.CConst.TypeAdminSetting.ctlAdminName, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminPhone", Common.CConst.TypeAdminSetting.ctlAdminPhone, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AdminEmail", Common.CConst.TypeAdminSetting.ctlAdminEmail, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' With no row selected nothing changes, so the editor shown last stays visible.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Every editor is Fill-docked in the same group box, so all are hidden before
                ' CControl is asked to show one.
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Selecting row 2 gives myTypeList(2), which is ctlLocation, and that type is
                ' passed to VisibleTargetPanel.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The sender's position picks the type: ctlAdminPhone sits at index 4, so enmType is
            ' myTypeList(4). A sender not in the array gives -1, and indexing with -1 throws.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array on each call, in the same order as InitForm's calls. A new editor
                ' must be added here and there at the same position.
                Return New Object() {ctlDeviceName, ctlSerialNumber, ctlLocation, ctlAdminName, ctlAdminPhone, ctlAdminEmail}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Each GetData receives a target field of objDeviceAdminSetting as its argument. These
            ' are the same fields that ObjectToGUI reads from DeviceData.
            ctlDeviceName.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name)
            ctlSerialNumber.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.SerialNumber)
            ctlLocation.GetData(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Location)
            ctlAdminName.GetData(objDeviceAdminSetting.PermanentSetting.Admin.Name)
            ctlAdminPhone.GetData(objDeviceAdminSetting.PermanentSetting.Admin.InternalTelephone)
            ctlAdminEmail.GetData(objDeviceAdminSetting.PermanentSetting.Admin.Address)
        End Sub

        ''' <summary>
        ''' Gives the screen's owner CControl's edit flag, computed with the same -1 used after
        ''' loading.
        ''' </summary>
        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
