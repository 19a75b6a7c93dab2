' Shows and edits a device's SNMP settings: on-off switches for SNMP, v1/v2 and v3, the UDP port,
' community names, v3 context, users and security options. When the view loads, ObjectToGUI copies
' the device's SNMP data into thirteen setting controls, builds the list rows, applies the enable
' rules and only then attaches change handlers. Selecting a list row hides every setting control
' and shows the one tied to that row. Each DataChanged handler reports the edit to the shared
' CControl helper; the four checkbox handlers first re-run SetControlEnable. GUIToObject does the
' reverse, writing control values into an admin setting object passed in by the caller.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Namespace GUI.MdiChild.AdminSetting.Network

    Public Class MfpSnmpSetting
        Inherits AbstractMfpView

        ''' <summary>
        ''' Built from the parameter info's message box title in myInit; nothing else in this class
        ''' calls it.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Shared helper that owns lstSetting's rows, shows the panel for a selected setting and
        ''' tracks edits through DataChengedProcess and ReviewSubItem. It is created in myInit, so
        ''' every other method assumes myInit has already run.
        ''' </summary>
        Private myControl As Common.CControl
        ''' <summary>
        ''' Handed to every CreateViewSubItem call and later indexed by the selected row position of
        ''' lstSetting, so its entries must line up with the order in which InitForm adds rows.
        ''' </summary>
        Private myTypeList As Common.CConst.TypeAdminSetting()

        ''' <summary>
        ''' The base constructor stores the management, device and parameter objects as m_DeviceInfo
        ''' and m_ParameterInfo, which myInit reads right away. InitializeComponent must come before
        ''' myInit because myInit uses lstSetting, ToolTip1 and the title labels.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
        ByVal _DeviceInfo As v4.DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

#Region " CODE AREA - DEFINE PRIVATE CONST/VARIABLES/METHODS "

#Region " DEFINE PRIVATE METHODS"

        ''' <summary>
        ''' Sets up the helper, styling and title panel, then the helper's control state.
        ''' AllInitialize runs between InitControl and InitListView, so every setting control is
        ''' docked before the list view is prepared. Device values are not loaded here; that waits
        ''' for the Load event.
        ''' </summary>
        Private Sub myInit()
            Me.myMessageBox = New Library.CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)
            ' Admin settings come from DeviceDataB02 here, while ObjectToGUI reads values from
            ' DeviceData.
            Me.myControl = New Common.CControl(Me, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, Me.m_ParameterInfo, -1)

            Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
            GUI.UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

            Me.myControl.InitControl(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType, Me.m_ParameterInfo, Me.m_DeviceInfo)
            Me.AllInitialize()
            Me.myControl.InitListView(22, False)
        End Sub

        ''' <summary>
        ''' Adds one list row per setting control, each with a resource key for its caption and a
        ''' setting type. The order of these calls sets the row order that myTypeList lookups in
        ''' lstSetting_SelectedIndexChanged depend on. Moving a line reorders the rows, and adding
        ''' one means a matching type entry and visibility line elsewhere. Begin and
        ''' EndUpdateListView bracket the batch.
        ''' </summary>
        Private Sub InitForm()
            Me.myControl.BeginUpdateListView()
            Me.myControl.CreateViewSubItem("ColumnName_SnmpEnable", Common.CConst.TypeAdminSetting.ctlSnmpEnable, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpV1V2", Common.CConst.TypeAdminSetting.ctlSnmpV1V2, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpV3", Common.CConst.TypeAdminSetting.ctlSnmpV3, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpUdpPortNo", Common.CConst.TypeAdminSetting.ctlSnmpUdpPortNo, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpWriteCommunityPermission", Common.CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpReadCommunityName", Common.CConst.TypeAdminSetting.ctlSnmpReadCommunityName, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpWriteCommunityName", Common.CConst.TypeAdminSetting.ctlSnmpWriteCommunityName, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpContextName", Common.CConst.TypeAdminSetting.ctlSnmpContextName, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpDiscoveryUser", Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUser, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpReadUserName", Common.CConst.TypeAdminSetting.ctlSnmpReadUserName, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpWriteUserName", Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpV3AuthType", Common.CConst.TypeAdminSetting.ctlV3AuthType, Me.myTypeList)
            Me.myControl.CreateViewSubItem("ColumnName_SnmpV3Encryption", Common.CConst.TypeAdminSetting.ctlV3Encryption, Me.myTypeList)
            Me.myControl.EndUpdateListView()
        End Sub

        ''' <summary>
        ''' Load path. Every control is filled with values from DeviceData first, then the rows are
        ''' built, enable states are set from the checkbox values just loaded, and the edit state is
        ''' reviewed. Handlers are attached last, so any DataChanged raised by the SetData calls
        ''' above reaches none of this class's handlers.
        ''' </summary>
        Private Sub ObjectToGUI()

            Me.ctlSnmpEnable.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.IsEnable)
            Me.ctlSnmpV1V2.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.IsEnableSnmpV1V2)
            Me.ctlSnmpV3.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.IsEnableSnmpV3)
            Me.ctlSnmpUdpPortNo.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UdpPortNo)
            Me.ctlSnmpWriteCommunityPermission.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.IsWriteCommunityPermission)
            ' Community names are looked up by access right: the "ReadOnly" entry feeds the read
            ' community control and the "ReadWrite" entry feeds the write community control.
            Me.ctlSnmpReadCommunityName.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.CommunityList.GetItemByAccessRight("ReadOnly").CommunityName)
            Me.ctlSnmpWriteCommunityName.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.CommunityList.GetItemByAccessRight("ReadWrite").CommunityName)
            Me.ctlSnmpContextName.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.ContextName)
            ' The Discovery control takes both the enable flag and the user name of the
            ' "Discovery" entry in UserList.
            Me.ctlSnmpDiscoveryUser.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.IsEnableDiscoveryUser, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("Discovery").UserName)
            ' For the ReadOnly and ReadWrite users, the control gets the matching security level
            ' plus user name, auth and privacy enable flags and passwords. Each field is fetched
            ' by its own GetItemByAccessType lookup.
            Me.ctlSnmpReadUserName.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.ReadUserSecurityLevel, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").UserName, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").AuthPassword, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").IsEnablePrivacyPassword, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").PrivacyPassword)
            Me.ctlSnmpWriteUserName.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.WriteUserSecurityLevel, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").UserName, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").AuthPassword, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").IsEnablePrivacyPassword, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").PrivacyPassword)
            Me.ctlV3AuthType.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.Snmpv3AuthType)
            Me.ctlV3Encryption.SetData(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp.Snmpv3Encryption)

            Me.InitForm()
            ' Reads the checkbox states straight from chkData_Acs, so the enable rules follow what
            ' SetData just displayed.
            Me.SetControlEnable(Me.ctlSnmpEnable.chkData_Acs.Checked, Me.ctlSnmpV1V2.chkData_Acs.Checked, Me.ctlSnmpV3.chkData_Acs.Checked, Me.ctlSnmpWriteCommunityPermission.chkData_Acs.Checked)
            Me.myControl.ReviewSubItem(-1)
            Me.AddHandlerProcess()

        End Sub

        ''' <summary>
        ''' Copies every control's value back into the admin setting object the caller supplies,
        ''' using the same access-right and access-type keys as ObjectToGUI. It reads controls only
        ''' and never touches m_DeviceInfo. The caller decides which object is written to.
        ''' </summary>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

            ' Taken before any control writes to the object, so it holds the value on entry.
            ' It is passed to the Discovery user control and stored back at the end.
            Dim blnIsEnableDiscoveryUserOld As Boolean = objDeviceAdminSetting.NetworkSetting.Snmp.IsEnableDiscoveryUser

            ' The three switches and the write-permission flag are assigned from GetData return
            ' values. The other controls take the target field as an argument.
            objDeviceAdminSetting.NetworkSetting.Snmp.IsEnable = Me.ctlSnmpEnable.GetData()
            objDeviceAdminSetting.NetworkSetting.Snmp.IsEnableSnmpV1V2 = Me.ctlSnmpV1V2.GetData()
            objDeviceAdminSetting.NetworkSetting.Snmp.IsEnableSnmpV3 = Me.ctlSnmpV3.GetData()
            Me.ctlSnmpUdpPortNo.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.UdpPortNo)
            objDeviceAdminSetting.NetworkSetting.Snmp.IsWriteCommunityPermission = Me.ctlSnmpWriteCommunityPermission.GetData()
            Me.ctlSnmpReadCommunityName.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.CommunityList.GetItemByAccessRight("ReadOnly").CommunityName)
            Me.ctlSnmpWriteCommunityName.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.CommunityList.GetItemByAccessRight("ReadWrite").CommunityName)
            Me.ctlSnmpContextName.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.ContextName)
            ' The Discovery control receives the saved entry flag rather than the live field. The
            ' user name goes to the "Discovery" entry.
            Me.ctlSnmpDiscoveryUser.GetData(blnIsEnableDiscoveryUserOld, objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("Discovery").UserName)

            Dim blnIsEnableAuthPasswordGUI As Boolean = objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword
            Dim blnIsEnablePrivacyPasswordGUI As Boolean = objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").IsEnablePrivacyPassword
            Me.ctlSnmpReadUserName.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.ReadUserSecurityLevel, _
            objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").UserName, _
            blnIsEnableAuthPasswordGUI, _
            objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").AuthPassword, _
            blnIsEnablePrivacyPasswordGUI, _
            objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").PrivacyPassword)
            objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword = blnIsEnableAuthPasswordGUI
            objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadOnly").IsEnablePrivacyPassword = blnIsEnablePrivacyPasswordGUI

            ' This call writes its flags straight into the ReadWrite user entry.
            Me.ctlSnmpWriteUserName.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.WriteUserSecurityLevel, _
            objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").UserName, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").AuthPassword, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").CurrentAuthPassword, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").AuthPasswordRe, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").IsEnablePrivacyPassword, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").PrivacyPassword, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").CurrentPrivacyPassword, _
              objDeviceAdminSetting.NetworkSetting.Snmp.UserList.GetItemByAccessType("ReadWrite").PrivacyPasswordRe)

            Me.ctlV3AuthType.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.Snmpv3AuthType)
            Me.ctlV3Encryption.GetData(objDeviceAdminSetting.NetworkSetting.Snmp.Snmpv3Encryption)

            ' This runs after every control has been read, so it overrides whatever was stored in
            ' the same field above.
            objDeviceAdminSetting.NetworkSetting.Snmp.IsEnableDiscoveryUser = blnIsEnableDiscoveryUserOld
        End Sub
        ''' <summary>
        ''' Runs only when a row is selected. Clearing the selection leaves the current panel shown.
        ''' Example: selecting the fourth row (index 3) hides all controls, then shows the panel for
        ''' myTypeList(3). With InitForm's order, that is the UDP port setting.
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            If Me.lstSetting.SelectedIndices.Count > 0 Then
                Me.AllOff()
                Me.myControl.VisibleTargetPanel(Me.myTypeList(Me.lstSetting.SelectedIndices.Item(0)))
            End If
        End Sub

        ''' <summary>
        ''' Sets each control's Enabled state from the four checkbox values and the device's
        ''' security state. Example: SNMP on, v1/v2 on, v3 off and write permission off gives
        ''' enabled permission and read-community controls, a disabled write-community control and
        ''' disabled v3 detail controls. The v1/v2 switch stays enabled unless the security level is
        ''' high.
        ''' </summary>
        Private Sub SetControlEnable(ByVal blnEnableSNMP As Boolean, ByVal blnEnableV1V2 As Boolean, ByVal blnEnableV3 As Boolean, ByVal blnEnableV1Write As Boolean)
            ' When the security level is high, the v1/v2 switch is disabled even with SNMP on.
            Me.ctlSnmpV1V2.Enabled = blnEnableSNMP And Not Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh()
            ' The v3 switch is disabled only when PKI mode and a high security level hold
            ' together. Otherwise it follows the SNMP switch.
            If Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode AndAlso Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh() Then
                Me.ctlSnmpV3.Enabled = False
            Else
                Me.ctlSnmpV3.Enabled = blnEnableSNMP
            End If
            Me.ctlSnmpUdpPortNo.Enabled = blnEnableSNMP

            ' v1/v2 detail controls need both SNMP and the v1/v2 checkbox checked. This uses the
            ' checked values, not the switch's Enabled state.
            Dim blnEnableV1V2Enable As Boolean = blnEnableSNMP And blnEnableV1V2
            Me.ctlSnmpWriteCommunityPermission.Enabled = blnEnableV1V2Enable
            Me.ctlSnmpReadCommunityName.Enabled = blnEnableV1V2Enable
            ' The write community name also needs the write-permission checkbox checked.
            Me.ctlSnmpWriteCommunityName.Enabled = blnEnableV1V2Enable And blnEnableV1Write

            ' All six v3 detail controls share one rule: SNMP on and the v3 checkbox checked. This
            ' holds even when the v3 switch itself was disabled above.
            Dim blnEnableV3Setting As Boolean = blnEnableSNMP And blnEnableV3
            Me.ctlSnmpContextName.Enabled = blnEnableV3Setting
            Me.ctlSnmpDiscoveryUser.Enabled = blnEnableV3Setting
            Me.ctlSnmpReadUserName.Enabled = blnEnableV3Setting
            Me.ctlSnmpWriteUserName.Enabled = blnEnableV3Setting
            Me.ctlV3AuthType.Enabled = blnEnableV3Setting
            Me.ctlV3Encryption.Enabled = blnEnableV3Setting
        End Sub

        ''' <summary>
        ''' Hides all thirteen setting controls so that the later VisibleTargetPanel call leaves
        ''' only one panel showing.
        ''' </summary>
        Private Sub AllOff()

            Me.ctlSnmpEnable.Visible = False
            Me.ctlSnmpV1V2.Visible = False
            Me.ctlSnmpV3.Visible = False
            Me.ctlSnmpUdpPortNo.Visible = False
            Me.ctlSnmpWriteCommunityPermission.Visible = False
            Me.ctlSnmpReadCommunityName.Visible = False
            Me.ctlSnmpWriteCommunityName.Visible = False
            Me.ctlSnmpContextName.Visible = False
            Me.ctlSnmpDiscoveryUser.Visible = False
            Me.ctlSnmpReadUserName.Visible = False
            Me.ctlSnmpWriteUserName.Visible = False
            Me.ctlV3AuthType.Visible = False
            Me.ctlV3Encryption.Visible = False

        End Sub

        ''' <summary>
        ''' Makes each setting control fill its container. Since AllOff and VisibleTargetPanel keep
        ''' one control visible at a time, they can all share the same area.
        ''' </summary>
        Private Sub AllInitialize()
            Me.ctlSnmpEnable.Dock = DockStyle.Fill
            Me.ctlSnmpV1V2.Dock = DockStyle.Fill
            Me.ctlSnmpV3.Dock = DockStyle.Fill
            Me.ctlSnmpUdpPortNo.Dock = DockStyle.Fill
            Me.ctlSnmpWriteCommunityPermission.Dock = DockStyle.Fill
            Me.ctlSnmpReadCommunityName.Dock = DockStyle.Fill
            Me.ctlSnmpWriteCommunityName.Dock = DockStyle.Fill
            Me.ctlSnmpContextName.Dock = DockStyle.Fill
            Me.ctlSnmpDiscoveryUser.Dock = DockStyle.Fill
            Me.ctlSnmpReadUserName.Dock = DockStyle.Fill
            Me.ctlSnmpWriteUserName.Dock = DockStyle.Fill
            Me.ctlV3AuthType.Dock = DockStyle.Fill
            Me.ctlV3Encryption.Dock = DockStyle.Fill
        End Sub

        ''' <summary>
        ''' Attaches a DataChanged handler to each of the thirteen controls. ObjectToGUI calls this
        ''' once, after loading data; calling it again would attach each handler a second time.
        ''' </summary>
        Private Sub AddHandlerProcess()
            AddHandler Me.ctlSnmpEnable.DataChanged, AddressOf Me.ctlSnmpEnable_DataChanged
            AddHandler Me.ctlSnmpV1V2.DataChanged, AddressOf Me.ctlSnmpV1V2_DataChanged
            AddHandler Me.ctlSnmpV3.DataChanged, AddressOf Me.ctlSnmpV3_DataChanged
            AddHandler Me.ctlSnmpUdpPortNo.DataChanged, AddressOf Me.ctlSnmpUdpPortNo_DataChanged
            AddHandler Me.ctlSnmpWriteCommunityPermission.DataChanged, AddressOf Me.ctlSnmpWriteCommunityPermission_DataChanged
            AddHandler Me.ctlSnmpReadCommunityName.DataChanged, AddressOf Me.ctlSnmpReadCommunityName_DataChanged
            AddHandler Me.ctlSnmpWriteCommunityName.DataChanged, AddressOf Me.ctlSnmpWriteCommunityName_DataChanged
            AddHandler Me.ctlSnmpContextName.DataChanged, AddressOf Me.ctlSnmpContextName_DataChanged
            AddHandler Me.ctlSnmpDiscoveryUser.DataChanged, AddressOf Me.ctlSnmpDiscoveryUser_DataChanged
            AddHandler Me.ctlSnmpReadUserName.DataChanged, AddressOf Me.ctlSnmpReadUserName_DataChanged
            AddHandler Me.ctlSnmpWriteUserName.DataChanged, AddressOf Me.ctlSnmpWriteUserName_DataChanged
            AddHandler Me.ctlV3AuthType.DataChanged, AddressOf Me.ctlV3AuthType_DataChanged

            Me.ctlV3Encryption.Dock = DockStyle.Fill
            AddHandler Me.ctlV3Encryption.DataChanged, AddressOf Me.ctlV3Encryption_DataChanged
        End Sub

        ''' <summary>
        ''' Switching SNMP re-runs the enable rules before reporting the change, so dependent
        ''' controls are updated before the helper processes the edit.
        ''' </summary>
        Private Sub ctlSnmpEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.SetControlEnable(Me.ctlSnmpEnable.chkData_Acs.Checked, Me.ctlSnmpV1V2.chkData_Acs.Checked, Me.ctlSnmpV3.chkData_Acs.Checked, Me.ctlSnmpWriteCommunityPermission.chkData_Acs.Checked)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpEnable, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Same order as the SNMP handler: enable rules for the v1/v2 community controls first,
        ''' then the change report.
        ''' </summary>
        Private Sub ctlSnmpV1V2_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.SetControlEnable(Me.ctlSnmpEnable.chkData_Acs.Checked, Me.ctlSnmpV1V2.chkData_Acs.Checked, Me.ctlSnmpV3.chkData_Acs.Checked, Me.ctlSnmpWriteCommunityPermission.chkData_Acs.Checked)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpV1V2, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Re-evaluates the v3 detail controls from the v3 checkbox, then reports the change.
        ''' </summary>
        Private Sub ctlSnmpV3_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.SetControlEnable(Me.ctlSnmpEnable.chkData_Acs.Checked, Me.ctlSnmpV1V2.chkData_Acs.Checked, Me.ctlSnmpV3.chkData_Acs.Checked, Me.ctlSnmpWriteCommunityPermission.chkData_Acs.Checked)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpV3, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' The port and the controls handled below affect no enable rule, so they only report their
        ''' setting type to the helper.
        ''' </summary>
        Private Sub ctlSnmpUdpPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpUdpPortNo, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' The write-permission checkbox controls whether the write community name is enabled, so
        ''' the enable rules run first here too.
        ''' </summary>
        Private Sub ctlSnmpWriteCommunityPermission_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.SetControlEnable(Me.ctlSnmpEnable.chkData_Acs.Checked, Me.ctlSnmpV1V2.chkData_Acs.Checked, Me.ctlSnmpV3.chkData_Acs.Checked, Me.ctlSnmpWriteCommunityPermission.chkData_Acs.Checked)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlSnmpReadCommunityName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpReadCommunityName, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlSnmpWriteCommunityName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpWriteCommunityName, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlSnmpContextName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpContextName, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlSnmpDiscoveryUser_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUser, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlSnmpReadUserName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpReadUserName, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlSnmpWriteUserName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlV3AuthType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlV3AuthType, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
        Private Sub ctlV3Encryption_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlV3Encryption, Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Sub
#End Region

#End Region

#Region "MFP LOGIC INHERITED"
        ''' <summary>
        ''' Loading the view is the only shown trigger for ObjectToGUI, so the controls hold device
        ''' data from this point on.
        ''' </summary>
        Private Sub MfpSnmpSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
            Me.ObjectToGUI()
        End Sub

        ''' <summary>
        ''' Lets the host ask the helper for the current edit flag, using the same -1 argument as
        ''' the review at the end of ObjectToGUI.
        ''' </summary>
        Public Function ReviewSubItem() As CEnumDefine.EEditFlag
            Return Me.myControl.ReviewSubItem(-1)
        End Function

#End Region

    End Class

End Namespace
