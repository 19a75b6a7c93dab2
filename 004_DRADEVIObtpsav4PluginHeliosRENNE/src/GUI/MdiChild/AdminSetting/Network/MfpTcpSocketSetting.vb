' Shows the TCP socket settings of the device's network settings as a list with one editor per
' row, and copies them between the device data and the editors. One editor carries two values: the
' ASCII-mode flag together with its port number. The constructor builds the controls and the
' CControl helper. Load fills the editors, builds the rows and only then subscribes to their
' changes, which Editor_DataChanged maps to a setting type for CControl. Selecting a row shows
' only that row's editor. GUIToObject writes the edited values into an admin-setting object that
' the caller supplies.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminTcpSocketType (TcpSocketSetting). It holds the list of
    ''' settings (Common.CControl, which reads the editors through
    ''' Common.Process.Network.CTcpSocketSetting), one editor per setting (shown for the selected row),
    ''' and the device values read into the editors and written back by GUIToObject.
    ''' </summary>
    Public Class MfpTcpSocketSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlTcpSocketEnable As UserControl.UCtlAdminCheck
        Friend ctlTcpSocketPortNo As UserControl.UCtlAdminText
        ''' <summary>
        ''' Carries one boolean: SetData is given IsUserSslTsl, and GetData returns the value to
        ''' store back.
        ''' </summary>
        Friend ctlTcpSocketUserSslTsl As UserControl.UCtlAdminBoolText
        Friend ctlTcpSocketSslPortNo As UserControl.UCtlAdminText
        ''' <summary>
        ''' Holds the ASCII-mode flag and its port number together, so both SetData and GetData take
        ''' the two properties.
        ''' </summary>
        Friend ctlTcpSocketAsciiMode As UserControl.UCtlAdminCheckText

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting type per list row, filled by InitForm. Row selection and Editor_DataChanged both
        ''' index it, so its order must match the rows and myEditors.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Runs after InitializeComponent because CControl and the styling are given lstSetting
            ' and ToolTip1. The device and parameter data it reads come from the base constructor.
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
            Me.ctlTcpSocketEnable = New UserControl.UCtlAdminCheck()
            Me.ctlTcpSocketEnable.Name = "ctlTcpSocketEnable"
            Me.ctlTcpSocketEnable.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlTcpSocketEnable.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlTcpSocketEnable)
            Me.ctlTcpSocketPortNo = New UserControl.UCtlAdminText()
            Me.ctlTcpSocketPortNo.Name = "ctlTcpSocketPortNo"
            Me.ctlTcpSocketPortNo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlTcpSocketPortNo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlTcpSocketPortNo)
            Me.ctlTcpSocketUserSslTsl = New UserControl.UCtlAdminBoolText()
            Me.ctlTcpSocketUserSslTsl.Name = "ctlTcpSocketUserSslTsl"
            Me.ctlTcpSocketUserSslTsl.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlTcpSocketUserSslTsl.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlTcpSocketUserSslTsl)
            Me.ctlTcpSocketSslPortNo = New UserControl.UCtlAdminText()
            Me.ctlTcpSocketSslPortNo.Name = "ctlTcpSocketSslPortNo"
            Me.ctlTcpSocketSslPortNo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlTcpSocketSslPortNo.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlTcpSocketSslPortNo)
            Me.ctlTcpSocketAsciiMode = New UserControl.UCtlAdminCheckText()
            Me.ctlTcpSocketAsciiMode.Name = "ctlTcpSocketAsciiMode"
            Me.ctlTcpSocketAsciiMode.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlTcpSocketAsciiMode.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlTcpSocketAsciiMode)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpTcpSocketSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpTcpSocketSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlTcpSocketEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.IsEnable)
            ctlTcpSocketPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.PortNo)
            ctlTcpSocketUserSslTsl.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.IsUserSslTsl)
            ctlTcpSocketSslPortNo.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.SslPortNo)
            ' Flag and port number go into one editor, so the single ASCII-mode row covers both
            ' properties.
            ctlTcpSocketAsciiMode.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.IsAsciiMode, m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket.AsciiModePortNo)
            ' The selection handler is attached before the rows exist. The DataChanged handlers
            ' come after SetData, so loading values is not processed as an edit.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' The flag is ignored here; the public ReviewSubItem returns the same review to
            ' callers.
            myControl.ReviewSubItem(-1)
            AddHandler ctlTcpSocketEnable.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlTcpSocketPortNo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlTcpSocketUserSslTsl.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlTcpSocketSslPortNo.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlTcpSocketAsciiMode.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Emptied, then filled through the CreateViewSubItem calls below; their order is the
            ' order used to look up types by row and by editor.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Keep this order equal to myEditors: Enable, PortNo, UserSslTsl, SslPortNo,
            ' AsciiMode.
            myControl.CreateViewSubItem("ColumnName_TcpSocketEnable", Common.CConst.TypeAdminSetting.ctlTcpSocketEnable, myTypeList)
            myControl.CreateViewSubItem("ColumnName_TcpSocketPortNo", Common.CConst.TypeAdminSetting.ctlTcpSocketPortNo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_TcpSocketUserSslTsl", Common.CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl, myTypeList)
            myControl.CreateViewSubItem("ColumnName_TcpSocketSslPortNo", Common.CConst.TypeAdminSetting.ctlTcpSocketSslPortNo, myTypeList)
            myControl.CreateViewSubItem("ColumnName_TcpSocketAsciiMode", Common.CConst.TypeAdminSetting.ctlTcpSocketAsciiMode, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Clearing the selection also raises the event; without a selected row, nothing is
            ' hidden or shown.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Example: selecting the third row (index 2) gives myTypeList(2), the SSL/TLS
                ' type, and CControl shows that editor after all the others have been hidden.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Example: a change in ctlTcpSocketSslPortNo gives IndexOf = 3, so the type is
            ' myTypeList(3). The handlers are attached only to members of myEditors, so IndexOf
            ' does not return -1 here.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array on each read, in the row order of InitForm.
                Return New Object() {ctlTcpSocketEnable, ctlTcpSocketPortNo, ctlTcpSocketUserSslTsl, ctlTcpSocketSslPortNo, ctlTcpSocketAsciiMode}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Writes into the passed object, not into m_DeviceInfo. The check and boolean editors
            ' return their values, while the text and check-text editors are given the target
            ' properties.
            objDeviceAdminSetting.NetworkSetting.TcpSocket.IsEnable = ctlTcpSocketEnable.GetData()
            ctlTcpSocketPortNo.GetData(objDeviceAdminSetting.NetworkSetting.TcpSocket.PortNo)
            objDeviceAdminSetting.NetworkSetting.TcpSocket.IsUserSslTsl = ctlTcpSocketUserSslTsl.GetData()
            ctlTcpSocketSslPortNo.GetData(objDeviceAdminSetting.NetworkSetting.TcpSocket.SslPortNo)
            ' The flag and the port are both written from the one ASCII-mode editor.
            ctlTcpSocketAsciiMode.GetData(objDeviceAdminSetting.NetworkSetting.TcpSocket.IsAsciiMode, objDeviceAdminSetting.NetworkSetting.TcpSocket.AsciiModePortNo)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Returns the flag of the same CControl review, with -1, that runs at load.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
