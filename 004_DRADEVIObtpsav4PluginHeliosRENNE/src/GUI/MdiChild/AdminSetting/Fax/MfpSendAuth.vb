' Shows three fax send-authentication settings as rows of lstSetting and as editors in grpSetting,
' with only the selected row's editor visible. The constructor creates the controls and sets up
' CControl on the list. Load runs ObjectToGUI, which fills the editors from the device data,
' builds the rows and then wires the change events. A change is mapped to its setting type through
' the editor's position in myEditors and passed to CControl. GUIToObject copies the editors back
' into an admin-setting object.
Namespace GUI.MdiChild.AdminSetting.Fax
    ''' <summary>
    ''' Admin-setting screen of node AdminFaxSendAuthType (SendAuth). It holds the list of settings
    ''' (Common.CControl, which reads the editors through Common.Process.Fax.CSendAuth), one editor per
    ''' setting (shown for the selected row), and the device values read into the editors and written
    ''' back by GUIToObject.
    ''' </summary>
    Public Class MfpSendAuth
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlAdminSendAuthPassword As UserControl.UCtlAdminSendAuthPassword
        Friend ctlInputTwiceSend As UserControl.UCtlAdminCheck
        Friend ctlInputTwiceRegistration As UserControl.UCtlAdminCheck

        Private myControl As Common.CControl
        ''' <summary>
        ''' Rebuilt by InitForm. Row indexes and myEditors positions both index it, so the order of
        ''' rows, of this list and of myEditors must stay the same.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Needs lstSetting, which InitializeComponent has just created.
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
            Me.ctlAdminSendAuthPassword = New UserControl.UCtlAdminSendAuthPassword()
            Me.ctlAdminSendAuthPassword.Name = "ctlAdminSendAuthPassword"
            Me.ctlAdminSendAuthPassword.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAdminSendAuthPassword.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAdminSendAuthPassword)
            Me.ctlInputTwiceSend = New UserControl.UCtlAdminCheck()
            Me.ctlInputTwiceSend.Name = "ctlInputTwiceSend"
            Me.ctlInputTwiceSend.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlInputTwiceSend.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlInputTwiceSend)
            Me.ctlInputTwiceRegistration = New UserControl.UCtlAdminCheck()
            Me.ctlInputTwiceRegistration.Name = "ctlInputTwiceRegistration"
            Me.ctlInputTwiceRegistration.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlInputTwiceRegistration.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlInputTwiceRegistration)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpSendAuth"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            ' CControl is given DeviceDataB02's admin setting, while the editors' starting values
            ' come from DeviceData in ObjectToGUI.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpSendAuth_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' The password editor is filled from two flags only: the stored password is not passed
            ' in here, though GetData writes a password back.
            ctlAdminSendAuthPassword.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsDisplayDestinationCheck, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.IsEnable)
            ctlInputTwiceSend.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend)
            ctlInputTwiceRegistration.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration)
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            myControl.ReviewSubItem(-1)
            ' Attached after the editors are filled and the rows are built, and ObjectToGUI runs
            ' only from Load, so each editor gets one handler.
            AddHandler ctlAdminSendAuthPassword.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlInputTwiceSend.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlInputTwiceRegistration.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_AdminSendAuthPassword", Common.CConst.TypeAdminSetting.ctlAdminSendAuthPassword, myTypeList)
            myControl.CreateViewSubItem("ColumnName_InputTwiceSend", Common.CConst.TypeAdminSetting.ctlInputTwiceSend, myTypeList)
            myControl.CreateViewSubItem("ColumnName_InputTwiceRegistration", Common.CConst.TypeAdminSetting.ctlInputTwiceRegistration, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' An empty selection, passed through when moving from one row to another, leaves the
            ' shown editor as it is.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Row index n uses myTypeList(n); row 1, for example, uses the second type built
                ' by InitForm if types are kept in call order.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' ctlInputTwiceRegistration is at position 2 of myEditors, so its change is reported
            ' as myTypeList(2). A sender not in myEditors gives -1, which lies outside the array.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                Return New Object() {ctlAdminSendAuthPassword, ctlInputTwiceSend, ctlInputTwiceRegistration}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' The one editor writes IsDisplayDestinationCheck, SendAuthPassword.IsEnable and
            ' SendAuthPassword.Password.
            ctlAdminSendAuthPassword.GetData(objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsDisplayDestinationCheck, objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.IsEnable, objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.SendAuthPassword.Password)
            ' The check editors return their value from GetData, so it is assigned here rather
            ' than passed in.
            objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend = ctlInputTwiceSend.GetData()
            objDeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration = ctlInputTwiceRegistration.GetData()
        End Sub

        ''' <summary>
        ''' Makes the same CControl call that ObjectToGUI makes after building the rows and passes
        ''' on the edit flag it returns.
        ''' </summary>
        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
