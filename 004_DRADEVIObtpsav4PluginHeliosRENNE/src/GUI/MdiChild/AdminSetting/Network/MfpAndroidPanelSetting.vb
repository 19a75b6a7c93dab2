' Shows the AndroidPanel admin settings as a list with one editor per setting, loading the
' device's values into the editors and writing them back through GUIToObject. The constructor
' builds the controls and a Common.CControl that drives the list; Load then fills the editors,
' builds the list rows and only then subscribes to change events. Three sequences must stay
' aligned: the CreateViewSubItem calls in InitForm, the row positions in lstSetting and the editor
' order in myEditors. Both the selection handler and Editor_DataChanged turn a position into a
' setting type through myTypeList. KeyboardLink and AddressLink each store three flags, which
' LinkValue and SetLink convert to and from one combo value.
Namespace GUI.MdiChild.AdminSetting.Network
    ''' <summary>
    ''' Admin-setting screen of node AndroidPanel (AndroidPanelSetting). It holds the list of settings
    ''' (Common.CControl, which reads the editors through Common.Process.Network.CAndroidPanelSetting),
    ''' one editor per setting (shown for the selected row), and the device values read into the editors
    ''' and written back by GUIToObject.
    ''' </summary>
    Public Class MfpAndroidPanelSetting
        Inherits AbstractMfpView

        ''' <summary>
        ''' Each editor field below is created hidden and docked to fill grpSetting, so they
        ''' overlap. The selection handler shows only the editor for the chosen row.
        ''' </summary>
        Friend lstSetting As System.Windows.Forms.ListView
        Friend grpSetting As System.Windows.Forms.GroupBox
        Friend ToolTip1 As System.Windows.Forms.ToolTip
        Friend ctlDisplayMethod As UserControl.UCtlAdminCombo
        Friend ctlConnectionTimeout As UserControl.UCtlAdminText
        Friend ctlAllowConnection As UserControl.UCtlAdminCombo
        Friend ctlContinuedOperationCheckDisplay As UserControl.UCtlAdminCombo
        Friend ctlRemoteKeyboard As UserControl.UCtlAdminCombo
        Friend ctlConnectConfirmationScreen As UserControl.UCtlAdminCombo
        Friend ctlAddressBookCollaboration As UserControl.UCtlAdminCombo
        Friend ctlScanToAndroid As UserControl.UCtlAdminCombo
        Friend ctlPreferredBootMode As UserControl.UCtlAdminCombo
        Friend ctlKeyboardLinkNfcRestriction As UserControl.UCtlAdminCombo
        Friend ctlAddressLinkNfcRestriction As UserControl.UCtlAdminCombo

        Private myControl As Common.CControl
        ''' <summary>
        ''' Setting types in list-row order, rebuilt by InitForm. Row i of lstSetting and editor i
        ''' of myEditors both map to element i.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
        ''' <summary>
        ''' Passed to CControl at construction while still -1. Nothing in this class changes it
        ''' afterwards.
        ''' </summary>
        Private myIndex As Integer = -1

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            InitializeComponent()
            ' Must follow InitializeComponent because CControl is given lstSetting, which is
            ' created there.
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
            Me.ctlDisplayMethod = New UserControl.UCtlAdminCombo()
            Me.ctlDisplayMethod.Name = "ctlDisplayMethod"
            Me.ctlDisplayMethod.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlDisplayMethod.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlDisplayMethod)
            Me.ctlConnectionTimeout = New UserControl.UCtlAdminText()
            Me.ctlConnectionTimeout.Name = "ctlConnectionTimeout"
            Me.ctlConnectionTimeout.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlConnectionTimeout.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlConnectionTimeout)
            Me.ctlAllowConnection = New UserControl.UCtlAdminCombo()
            Me.ctlAllowConnection.Name = "ctlAllowConnection"
            Me.ctlAllowConnection.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAllowConnection.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAllowConnection)
            Me.ctlContinuedOperationCheckDisplay = New UserControl.UCtlAdminCombo()
            Me.ctlContinuedOperationCheckDisplay.Name = "ctlContinuedOperationCheckDisplay"
            Me.ctlContinuedOperationCheckDisplay.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlContinuedOperationCheckDisplay.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlContinuedOperationCheckDisplay)
            Me.ctlRemoteKeyboard = New UserControl.UCtlAdminCombo()
            Me.ctlRemoteKeyboard.Name = "ctlRemoteKeyboard"
            Me.ctlRemoteKeyboard.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlRemoteKeyboard.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlRemoteKeyboard)
            Me.ctlConnectConfirmationScreen = New UserControl.UCtlAdminCombo()
            Me.ctlConnectConfirmationScreen.Name = "ctlConnectConfirmationScreen"
            Me.ctlConnectConfirmationScreen.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlConnectConfirmationScreen.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlConnectConfirmationScreen)
            Me.ctlAddressBookCollaboration = New UserControl.UCtlAdminCombo()
            Me.ctlAddressBookCollaboration.Name = "ctlAddressBookCollaboration"
            Me.ctlAddressBookCollaboration.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAddressBookCollaboration.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAddressBookCollaboration)
            Me.ctlScanToAndroid = New UserControl.UCtlAdminCombo()
            Me.ctlScanToAndroid.Name = "ctlScanToAndroid"
            Me.ctlScanToAndroid.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlScanToAndroid.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlScanToAndroid)
            Me.ctlPreferredBootMode = New UserControl.UCtlAdminCombo()
            Me.ctlPreferredBootMode.Name = "ctlPreferredBootMode"
            Me.ctlPreferredBootMode.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlPreferredBootMode.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlPreferredBootMode)
            Me.ctlKeyboardLinkNfcRestriction = New UserControl.UCtlAdminCombo()
            Me.ctlKeyboardLinkNfcRestriction.Name = "ctlKeyboardLinkNfcRestriction"
            Me.ctlKeyboardLinkNfcRestriction.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlKeyboardLinkNfcRestriction.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlKeyboardLinkNfcRestriction)
            Me.ctlAddressLinkNfcRestriction = New UserControl.UCtlAdminCombo()
            Me.ctlAddressLinkNfcRestriction.Name = "ctlAddressLinkNfcRestriction"
            Me.ctlAddressLinkNfcRestriction.Dock = System.Windows.Forms.DockStyle.Fill
            Me.ctlAddressLinkNfcRestriction.Visible = False
            Me.grpSetting.Controls.Add(Me.ctlAddressLinkNfcRestriction)
            Me.Controls.Add(Me.grpSetting)
            Me.Controls.Add(Me.lstSetting)
            Me.Name = "MfpAndroidPanelSetting"
            Me.ClientSize = New System.Drawing.Size(560, 480)
            Me.ResumeLayout(False)
        End Sub

        Private Sub myInit()
            ' Uses DeviceDataB02's admin setting for CControl, while ObjectToGUI and GUIToObject
            ' work on DeviceData and the caller's object.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)
            myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AndroidPanel, m_ParameterInfo, m_DeviceInfo)
            myControl.InitListView(22, False)
        End Sub

        Private Sub MfpAndroidPanelSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        ''' <summary>The device's values into the editors, then the list; changes are handled only after.</summary>
        Private Sub ObjectToGUI()
            ' Values are pushed into the editors before any DataChanged handler is attached, so
            ' this initial load does not run Editor_DataChanged.
            ctlDisplayMethod.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.DisplayMethod)
            ctlConnectionTimeout.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.ConnectionTimeout)
            ctlAllowConnection.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.AllowConnection)
            ctlContinuedOperationCheckDisplay.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.ContinuedOperationCheckDisplay)
            ctlRemoteKeyboard.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.RemoteKeyboard)
            ctlConnectConfirmationScreen.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.ConnectConfirmationScreen)
            ctlAddressBookCollaboration.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.AddressBookCollaboration)
            ctlScanToAndroid.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.ScanToAndroid)
            ctlPreferredBootMode.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.PreferredBootMode)
            With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.KeyboardLink
                ' Three stored flags collapse into one combo value. For example, limit True, NFC
                ' True and BLE False give "OnlyNfc".
                ctlKeyboardLinkNfcRestriction.SetData(LinkValue(.IsConnectionlimit, .IsNfc, .IsBluetoothLe))
            End With
            With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.AndroidPanel.AddressLink
                ctlAddressLinkNfcRestriction.SetData(LinkValue(.IsConnectionlimit, .IsNfc, .IsBluetoothLe))
            End With
            ' The selection handler is attached here rather than with Handles, so it exists before
            ' InitForm fills the rows and myTypeList.
            AddHandler lstSetting.SelectedIndexChanged, AddressOf lstSetting_SelectedIndexChanged
            InitForm()
            ' Called after the rows exist, with the same -1 argument that the public ReviewSubItem
            ' passes.
            myControl.ReviewSubItem(-1)
            ' Attached last, so only user edits made after loading reach
            ' CControl.DataChengedProcess.
            AddHandler ctlDisplayMethod.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlConnectionTimeout.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAllowConnection.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlContinuedOperationCheckDisplay.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlRemoteKeyboard.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlConnectConfirmationScreen.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAddressBookCollaboration.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlScanToAndroid.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlPreferredBootMode.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlKeyboardLinkNfcRestriction.DataChanged, AddressOf Editor_DataChanged
            AddHandler ctlAddressLinkNfcRestriction.DataChanged, AddressOf Editor_DataChanged
        End Sub

        Private Sub InitForm()
            ' Cleared so that a rebuild does not keep types from an earlier run. Each
            ' CreateViewSubItem call adds one row, and myTypeList is indexed by that row's
            ' position.
            myTypeList = Nothing
            myControl.BeginUpdateListView()
            ' Keep this call order identical to myEditors. If one moves, the selection handler
            ' would show the wrong editor and edits would be reported under the wrong setting
            ' type.
            myControl.CreateViewSubItem("ColumnName_DisplayMethod", Common.CConst.TypeAdminSetting.ctlDisplayMethod, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ConnectionTimeout", Common.CConst.TypeAdminSetting.ctlConnectionTimeout, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AllowConnection", Common.CConst.TypeAdminSetting.ctlAllowConnection, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ContinuedOperationCheckDisplay", Common.CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay, myTypeList)
            myControl.CreateViewSubItem("ColumnName_RemoteKeyboard", Common.CConst.TypeAdminSetting.ctlRemoteKeyboard, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ConnectConfirmationScreen", Common.CConst.TypeAdminSetting.ctlConnectConfirmationScreen, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AddressBookCollaboration", Common.CConst.TypeAdminSetting.ctlAddressBookCollaboration, myTypeList)
            myControl.CreateViewSubItem("ColumnName_ScanToAndroid", Common.CConst.TypeAdminSetting.ctlScanToAndroid, myTypeList)
            myControl.CreateViewSubItem("ColumnName_PreferredBootMode", Common.CConst.TypeAdminSetting.ctlPreferredBootMode, myTypeList)
            myControl.CreateViewSubItem("ColumnName_KeyboardLinkNfcRestriction", Common.CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction, myTypeList)
            myControl.CreateViewSubItem("ColumnName_AddressLinkNfcRestriction", Common.CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction, myTypeList)
            myControl.EndUpdateListView()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' When the selection is cleared, nothing is hidden, so the last editor shown stays
            ' visible.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Hides every editor first so that only the one made visible by VisibleTargetPanel
                ' remains.
                For Each objEditor As System.Windows.Forms.Control In grpSetting.Controls
                    objEditor.Visible = False
                Next
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ''' <summary>An editor changed: its setting (named as the editor's type) goes through CControl.</summary>
        Private Sub Editor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Array.IndexOf compares references, so sender must be one of the eleven editors. Its
            ' position then selects the matching entry of myTypeList.
            Dim enmType As Common.CConst.TypeAdminSetting = myTypeList(Array.IndexOf(myEditors, sender))
            myControl.DataChengedProcess(enmType, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private ReadOnly Property myEditors() As Object()
            Get
                ' A new array is built on each call. Its order must match the CreateViewSubItem
                ' order in InitForm.
                Return New Object() {ctlDisplayMethod, ctlConnectionTimeout, ctlAllowConnection, ctlContinuedOperationCheckDisplay, ctlRemoteKeyboard, ctlConnectConfirmationScreen, ctlAddressBookCollaboration, ctlScanToAndroid, ctlPreferredBootMode, ctlKeyboardLinkNfcRestriction, ctlAddressLinkNfcRestriction}
            End Get
        End Property

        ''' <summary>The editors' values into objDeviceAdminSetting.</summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ctlDisplayMethod.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.DisplayMethod)
            ctlConnectionTimeout.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.ConnectionTimeout)
            ctlAllowConnection.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.AllowConnection)
            ctlContinuedOperationCheckDisplay.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.ContinuedOperationCheckDisplay)
            ctlRemoteKeyboard.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.RemoteKeyboard)
            ctlConnectConfirmationScreen.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.ConnectConfirmationScreen)
            ctlAddressBookCollaboration.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.AddressBookCollaboration)
            ctlScanToAndroid.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.ScanToAndroid)
            ctlPreferredBootMode.GetData(objDeviceAdminSetting.NetworkSetting.AndroidPanel.PreferredBootMode)
            ' One variable is reused for both link editors. Each GetData overwrites it before the
            ' matching SetLink reads it.
            Dim strLink As String = ""
            ctlKeyboardLinkNfcRestriction.GetData(strLink)
            With objDeviceAdminSetting.NetworkSetting.AndroidPanel.KeyboardLink
                ' Converts the combo value back to three flags. For example, "AllowBoth" sets
                ' limit, NFC and BLE all to True.
                SetLink(strLink, .IsConnectionlimit, .IsNfc, .IsBluetoothLe)
            End With
            ctlAddressLinkNfcRestriction.GetData(strLink)
            With objDeviceAdminSetting.NetworkSetting.AndroidPanel.AddressLink
                SetLink(strLink, .IsConnectionlimit, .IsNfc, .IsBluetoothLe)
            End With
        End Sub

        ''' <summary>
        ''' The NFC restriction value of a keyboard or address-book link, as CAndroidPanelSetting
        ''' derives it: AllowAll without connection limit, else OnlyNfc, OnlyBluetoothLE or AllowBoth.
        ''' </summary>
        Private Shared Function LinkValue(ByVal blnLimit As Boolean, ByVal blnNfc As Boolean, ByVal blnBluetoothLe As Boolean) As String
            ' Without a connection limit, the NFC and BLE flags are ignored, so any flag
            ' combination gives "AllowAll".
            If Not blnLimit Then Return "AllowAll"
            ' Tested before the single-flag cases, because both flags set would otherwise return
            ' "OnlyNfc".
            If blnNfc AndAlso blnBluetoothLe Then Return "AllowBoth"
            If blnNfc Then Return "OnlyNfc"
            If blnBluetoothLe Then Return "OnlyBluetoothLE"
            ' With the limit on but neither flag set, the value is also "AllowAll". SetLink would
            ' read that value back as no limit.
            Return "AllowAll"
        End Function

        ''' <summary>The link flags of a chosen NFC restriction value (the reverse of LinkValue).</summary>
        Private Shared Sub SetLink(ByVal strValue As String, ByRef blnLimit As Boolean, ByRef blnNfc As Boolean, ByRef blnBluetoothLe As Boolean)
            ' Every value except "AllowAll" turns the limit on, so an unknown string also sets
            ' limit True with both flags False.
            blnLimit = (strValue <> "AllowAll")
            ' "AllowBoth" appears in this line and the next one, so it sets both NFC and BLE.
            blnNfc = (strValue = "OnlyNfc" OrElse strValue = "AllowBoth")
            blnBluetoothLe = (strValue = "OnlyBluetoothLE" OrElse strValue = "AllowBoth")
        End Sub

        Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' Lets the owning view query CControl's review state with the same -1 argument used
            ' during loading.
            Return myControl.ReviewSubItem(-1)
        End Function

    End Class
End Namespace
