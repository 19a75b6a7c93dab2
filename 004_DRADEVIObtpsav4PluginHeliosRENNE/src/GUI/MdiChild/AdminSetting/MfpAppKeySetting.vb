' Shows four application-key settings of the device's panel as list rows, each edited by a
' soft-key control that holds a key together with its application id, and writes both back on
' request. The constructor creates the controls and a Common.CControl over lstSetting. Load fills
' the editors, builds the rows, and then attaches DataChanged handlers. Selection and edit
' handlers both map a position through myTypeList, so rows, myTypeList and myEditors have to stay
' in step.
Namespace GUI.MdiChild.AdminSetting
    ''' <summary>
    ''' Admin-setting screen of node AdminAppKeySettingType (AppKeySetting). It holds the list of
    ''' settings (Common.CControl, which reads the editors through Common.Process.CAppKeySetting), one
    ''' editor per setting (shown for the selected row), and the device values read into the editors and
    ''' written back by GUIToObject.
    ''' </summary>
    Public Class MfpAppKeySetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlAppKey1 As UserControl.UCtlAdminSoftKey
        Friend ctlAppKey2 As UserControl.UCtlAdminSoftKey
        Friend ctlAppKey3 As UserControl.UCtlAdminSoftKey
        Friend ctlAppKey4 As UserControl.UCtlAdminSoftKey

        Private myControl As Common.CControl
        ''' <summary>
        ''' Row-ordered setting types that InitForm rebuilds; index i serves both list row i and
        ''' editor myEditors(i).
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Initial -1 passed into CControl; this class never assigns it again.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor runs first because myInit uses m_DeviceInfo and
            ' m_ParameterInfo, members this class does not declare.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Needs lstSetting from InitializeComponent, since CControl is built around it.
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
            Me.ctlAppKey1 = New UserControl.UCtlAdminSoftKey()
            Me.ctlAppKey1.Name = "ctlAppKey1"
            Me.ctlAppKey1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAppKey1.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAppKey1)
            Me.ctlAppKey2 = New UserControl.UCtlAdminSoftKey()
            Me.ctlAppKey2.Name = "ctlAppKey2"
            Me.ctlAppKey2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAppKey2.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAppKey2)
            Me.ctlAppKey3 = New UserControl.UCtlAdminSoftKey()
            Me.ctlAppKey3.Name = "ctlAppKey3"
            Me.ctlAppKey3.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAppKey3.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAppKey3)
            Me.ctlAppKey4 = New UserControl.UCtlAdminSoftKey()
            Me.ctlAppKey4.Name = "ctlAppKey4"
            Me.ctlAppKey4.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAppKey4.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAppKey4)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpAppKeySetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            ' Same setup as the other admin screens except for the node type,
            ' AdminAppKeySettingType.
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppKeySettingType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        ''' <summary>
        ''' Loading is deferred to the Load event, after the constructor and myInit have finished.
        ''' </summary>
        Private Sub MfpAppKeySetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Each editor gets a pair: the key field and the application id with the same number.
            ctlAppKey1.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId1)
            ctlAppKey2.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId2)
            ctlAppKey3.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId3)
            ctlAppKey4.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId4)
            ' The selection handler is attached before rows exist, so selection changes raised
            ' while InitForm runs are handled.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Runs after the rows are built; its result is discarded here.
            myControl.ReviewSubItem(-1)
            ' Edit handlers come last, so values loaded above do not trigger DataChengedProcess.
            AddHandler ctlAppKey1.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAppKey2.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAppKey3.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAppKey4.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Cleared so the four calls below build the type list from scratch, in the order key 1
            ' to key 4, which must equal myEditors' order.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_AppKey1", Common.CConst.TypeAdminSetting.ctlAppKey1, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AppKey2", Common.CConst.TypeAdminSetting.ctlAppKey2, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AppKey3", Common.CConst.TypeAdminSetting.ctlAppKey3, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AppKey4", Common.CConst.TypeAdminSetting.ctlAppKey4, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' An empty selection leaves the current editor on screen.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' The four editors fill the same area, so all are hidden before one is shown.
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                ' Row 3 maps to myTypeList(3), which is ctlAppKey4, and that type goes to
                ' VisibleTargetPanel.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' ctlAppKey3 is found at index 2, so enmType becomes myTypeList(2), which is
            ' ctlAppKey3. An unknown sender gives -1 and throws on indexing.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' Built anew on each access. The order must match InitForm's CreateViewSubItem
                ' calls.
                Return New Object() {ctlAppKey1, ctlAppKey2, ctlAppKey3, ctlAppKey4}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Key and application id go back as a pair, into the same fields ObjectToGUI read them
            ' from.
            ctlAppKey1.GetData(objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key1, objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId1)
            ctlAppKey2.GetData(objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key2, objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId2)
            ctlAppKey3.GetData(objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key3, objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId3)
            ctlAppKey4.GetData(objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.Key4, objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey.ApplicationId4)
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Lets the owner query CControl's edit flag with the same -1 argument used after
            ' loading.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
