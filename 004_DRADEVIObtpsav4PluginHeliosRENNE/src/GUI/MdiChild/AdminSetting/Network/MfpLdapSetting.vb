' Shows the device's LDAP settings (enable flag, default server, default display) as list rows
' with one editor area, and writes edited values back into an admin-setting object. Setup runs in
' a fixed order: controls, then CControl, then device values into the editors, then three rows,
' then editor change handlers. The default-display editor is a check box subclass that also
' carries the Fax and Ifax flags as a preformatted string. Its GetValue text therefore covers
' three flags, though the box edits one.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AdminLdapType (LdapSetting). It holds the list of settings
    ''' (Common.CControl, which reads the editors through Common.Process.Network.CLdapSetting), one
    ''' editor per setting (shown for the selected row), and the device values read into the editors and
    ''' written back by GUIToObject.
    ''' </summary>
    Public Class MfpLdapSetting
        Inherits AbstractMfpView

        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlLdapEnable As UserControl.UCtlAdminCheck
        Friend ctlLdapDefaultServer As UserControl.UCtlAdminCombo
        ''' <summary>
        ''' Typed as the subclass declared below, so ObjectToGUI can set FaxIfax and GetValue
        ''' returns the joined text.
        ''' </summary>
        Friend ctlLdapDefaultDisplay As UCtlLdapDefaultDisplay

        Private myControl As Common.CControl
        Private myTypeList() As Common.CConst.TypeAdminSetting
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
            Me.ctlLdapEnable = New UserControl.UCtlAdminCheck()
            Me.ctlLdapEnable.Name = "ctlLdapEnable"
            Me.ctlLdapEnable.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlLdapEnable.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlLdapEnable)
            Me.ctlLdapDefaultServer = New UserControl.UCtlAdminCombo()
            Me.ctlLdapDefaultServer.Name = "ctlLdapDefaultServer"
            Me.ctlLdapDefaultServer.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlLdapDefaultServer.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlLdapDefaultServer)
            Me.ctlLdapDefaultDisplay = New UCtlLdapDefaultDisplay()
            Me.ctlLdapDefaultDisplay.Name = "ctlLdapDefaultDisplay"
            Me.ctlLdapDefaultDisplay.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlLdapDefaultDisplay.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlLdapDefaultDisplay)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpLdapSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            ' This CControl handles rows, panel visibility and change processing for all three
            ' settings.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapType, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpLdapSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Filling waits for Load so editors, list and CControl exist first.
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ctlLdapEnable.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.IsEnable)
            ctlLdapDefaultServer.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.DefaultServer)
            ' The check box takes the Email flag only; the other two flags go into FaxIfax on the
            ' next line.
            ctlLdapDefaultDisplay.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispEmail)
            ' The string starts with a comma so it can follow the Email value directly; Fax and
            ' Ifax printing as False and True give ", False, True".
            ctlLdapDefaultDisplay.FaxIfax = ", " + m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispFax.ToString() + ", " + m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispIfax.ToString()
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Run once after the three rows exist; the result is not used here.
            myControl.ReviewSubItem(-1)
            ' Subscribed last, so the SetData calls and FaxIfax above do not reach
            ' Editor_DataChanged.
            AddHandler ctlLdapEnable.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlLdapDefaultServer.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlLdapDefaultDisplay.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Rows 0 to 2 come from the calls below, in the same order as myEditors.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            myControl.CreateViewSubItem("ColumnName_LdapEnable", Common.CConst.TypeAdminSetting.ctlLdapEnable, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LdapDefaultServer", Common.CConst.TypeAdminSetting.ctlLdapDefaultServer, myTypeList)
            myControl.CreateViewSubItem("ColumnName_LdapDefaultDisplay", Common.CConst.TypeAdminSetting.ctlLdapDefaultDisplay, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Skips the empty selection a ListView passes through between rows, leaving the
            ' current editor visible.
            If lstSetting.SelectedIndices.Count > 0 Then
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Position in myEditors picks the type; ctlLdapDefaultDisplay is position 2 and row 2,
            ' ctlLdapDefaultDisplay. A sender outside the array gives -1, which is out of range.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' Built anew on each read, in row order.
                Return New Object() {ctlLdapEnable, ctlLdapDefaultServer, ctlLdapDefaultDisplay}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            objDeviceAdminSetting.NetworkSetting.Ldap.IsEnable = ctlLdapEnable.GetData()
            ctlLdapDefaultServer.GetData(objDeviceAdminSetting.NetworkSetting.Ldap.DefaultServer)
            ' GetData is the check box value alone, not the joined GetValue string.
            objDeviceAdminSetting.NetworkSetting.Ldap.IsDefaultDispEmail = ctlLdapDefaultDisplay.GetData()
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Returns CControl's edit flag for the screen, using the -1 that ObjectToGUI also
            ' passes.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class

    ''' <summary>Default Display: the check box is the Email flag; Fax and Ifax stay as loaded. Its value is the
    ''' three flags as CLdapSetting.GetDefaultData joins them (Email, Fax, Ifax).</summary>
    Public Class UCtlLdapDefaultDisplay
        Inherits UserControl.UCtlAdminCheck
        ''' <summary>
        ''' MfpLdapSetting sets it in ObjectToGUI; until then it is empty.
        ''' </summary>
        Friend FaxIfax As String = ""
        ''' <summary>
        ''' Shadows hides the base GetValue only for calls through a UCtlLdapDefaultDisplay
        ''' reference; a call through a UCtlAdminCheck reference gets the base version.
        ''' </summary>
        Public Shadows Function GetValue() As String
            ' Email value first, then FaxIfax: Email printing as True with FaxIfax ", False, True"
            ' gives "True, False, True". Before FaxIfax is set, only the Email value is returned.
            Return GetData().ToString() + FaxIfax
        End Function
    End Class
End Namespace
