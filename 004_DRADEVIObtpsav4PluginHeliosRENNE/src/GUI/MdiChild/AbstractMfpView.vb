' Builds the screen for a function-tree node from a table of class names, then lets the main
' window steer that screen without knowing its class. CreateView looks the node up in ViewTable,
' finds the named class in this assembly under this class's namespace and constructs it with the
' device objects, plus an index when one class serves several nodes. Commands go through CallView,
' which matches a public method by name and argument count, or ClickButton, which clicks an
' enabled button found by name. When the screen is Nothing or lacks the member, a command does
' nothing, and integer queries return -1.
Imports System.Reflection
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild
''' <summary>
''' Base of every screen shown beside the function tree (the main window docks it in pnlView).
''' It keeps the device being edited, its management info and the parameter info, makes the
''' screen of a tree node (CreateView) and carries the commands the main window's menus send to
''' the screen on show: these reach the screen's own methods and buttons by name.
''' </summary>
Public Class AbstractMfpView
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These three are set only by the four-argument constructor and are Nothing after the designer
    ''' constructor. Derived screens read them directly.
    ''' </summary>
    Protected m_DeviceManagementInfo As CDeviceManagementInfo
    Protected m_DeviceInfo As CDevice
    Protected m_ParameterInfo As CParameterInfo

    ''' <summary>
    ''' For the designer only.
    ''' </summary>
    Public Sub New()
        ' Leaves the device fields Nothing, so a screen made this way has no device to show.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' CreateView passes its three objects straight through, so every screen class in ViewTable
    ''' needs a constructor with these three parameters, and shared classes need a fourth, the
    ''' integer index.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New()
        m_DeviceManagementInfo = _DeviceManagementInfo
        m_DeviceInfo = _DeviceInfo
        m_ParameterInfo = _ParameterInfo
    End Sub

#Region "Screen of each node"

    ''' <summary>
    ''' Screen class (under the plugin's GUI.MdiChild namespace) of each node, and the index the
    ''' screen takes when one class serves several nodes (LDAP servers 1-5, app groups 1-6).
    ''' </summary>
    Private Shared ReadOnly ViewTable As Dictionary(Of CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, KeyValuePair(Of String, Integer)) = CreateViewTable()

    ''' <summary>
    ''' Runs once, from the shared field initializer, before the class is first used. After that the
    ''' table is only read.
    ''' </summary>
    Private Shared Function CreateViewTable() As Dictionary(Of CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, KeyValuePair(Of String, Integer))
        Dim t As New Dictionary(Of CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, KeyValuePair(Of String, Integer))
        ' Index -1 sends CreateView to the three-argument constructor. The root, system and in/out
        ' nodes all map to the same class, so each of them gets a fresh, identical screen.
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType, "DeviceInfo.MfpSystemInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceSystemType, "DeviceInfo.MfpSystemInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInOutputType, "DeviceInfo.MfpSystemInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceCounterType, "DeviceInfo.MfpCounterInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType, "AuthSetting.MfpAuthSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType, "AuthSetting.MfpTrackSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType, "AuthSetting.MfpUserSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoType, "AuthSetting.MfpAuthDeviceInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthProhibitionSetting, "AuthSetting.MfpAuthProhibitionSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapServerSetting, "AuthSetting.MfpAuthLdapServerSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.PrintEasyAuthentication, "AuthSetting.MfpPrintEasyAuthentication", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerType, "AuthSetting.MfpServerSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerDetailType, "AuthSetting.MfpServerDetailSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.ExtensionServerSetting, "AdminSetting.MfpExtencionServerInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.TempAttestationSetting, "AuthSetting.MfpAutheInfoTemSaveSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.ExtensionServerDown, "AuthSetting.MfpExServerDownSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthJobExecution, "AuthSetting.MfpJobExecutionSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthStrengthenAuthSetting, "AuthSetting.MfpStrengthenAuthSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapCardInformationWriteSetting, "AuthSetting.MfpAuthLdapCardInformationWriteSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthServerGroupInfo, "AuthSetting.MfpServerGroupInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, "AuthSetting.MfpICCServerGroupInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupServerInfoList, "AuthSetting.MfpICCServerGroupServerInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthSimpleServerGroupInfoList, "AuthSetting.MfpSimpleServerGroupInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList, "AuthSetting.MfpSimpleServerGroupServerInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN, "AuthSettingVLAN.MfpAuthSettingVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN, "AuthSettingVLAN.MfpUserSettingVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoTypeVLAN, "AuthSettingVLAN.MfpAuthDeviceInfoVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType, "AddressSetting.MfpAddressInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, "AddressSetting.MfpAbbrSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType, "AddressSetting.MfpGroupSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType, "AddressSetting.MfpProgramKeySetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType, "AddressSetting.MfpTitleSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType, "AddressSetting.MfpTextSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType, "AddressSetting.MfpPrefixSuffixSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPageName, "AddressSetting.MfpPageNameSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN, "AddressSettingVLAN.MfpAddressInfoVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN, "AddressSettingVLAN.MfpAbbrSettingVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN, "AddressSettingVLAN.MfpGroupSettingVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN, "AddressSettingVLAN.MfpProgramKeySettingVLAN", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxInfo, "BoxInfo.MfpBoxInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxList, "BoxInfo.MfpBoxList", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType, "AdminSetting.MfpAdminSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOnLineSupportType, "AdminSetting.MfpOnlineSupportSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType, "AdminSetting.MfpScannerSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBoxSettingType, "AdminSetting.MfpBoxSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPanelSettingType, "AdminSetting.MfpPanelInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppKeySettingType, "AdminSetting.MfpAppKeySetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AndroidPanel, "AdminSetting.Network.MfpAndroidPanelSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType, "AdminSetting.MfpSoftKeySetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminCommonPaperHandling, "AdminSetting.MfpCommonPaperHandlingSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, "AdminSetting.MfpReferGroupSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp, "AdminSetting.MfpAppSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp_List, "AdminSetting.MfpRegAppListSetting", -1)
        ' Group3, for example, stores index 2, so CreateView builds MfpAppGroupSetting with 2 as a
        ' fourth constructor argument.
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group1, "AdminSetting.MfpAppGroupSetting", 0)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group2, "AdminSetting.MfpAppGroupSetting", 1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group3, "AdminSetting.MfpAppGroupSetting", 2)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group4, "AdminSetting.MfpAppGroupSetting", 3)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group5, "AdminSetting.MfpAppGroupSetting", 4)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group6, "AdminSetting.MfpAppGroupSetting", 5)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxRootType, "AdminSetting.MfpFaxSetting", -1)
        ' These three fax lines each have a class of their own, so they pass -1 rather than
        ' sharing one class by index.
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type, "AdminSetting.Fax.MfpMultiLineSetting2", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type, "AdminSetting.Fax.MfpMultiLineSetting3", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine4Type, "AdminSetting.Fax.MfpMultiLineSetting4", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType, "AdminSetting.Fax.MfpSendAuth", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType, "AdminSetting.MfpNetworkFaxSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSecurityRootType, "AdminSetting.MfpSecurityInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPowerManageRootType, "AdminSetting.MfpPawerManageInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSleepSettingType, "AdminSetting.PowerManage.MfpSleepSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWeeklySettingType, "AdminSetting.PowerManage.MfpWeeklyTimerSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLearningTimer, "AdminSetting.PowerManage.MfpLearningTimerInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType, "AdminSetting.PowerManage.MfpRunSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkRootType, "AdminSetting.MfpNetworkInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType, "AdminSetting.Network.MfpDnsSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType, "AdminSetting.Network.MfpRawSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType, "AdminSetting.Network.MfpIPFilteringMain", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting, "AdminSetting.Network.MfpPacketFilteringSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRootType, "AdminSetting.Network.MfpIPFilteringInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, "AdminSetting.Network.IPFiltering.MfpAdmissionSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, "AdminSetting.Network.IPFiltering.MfpRejectionSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRootType, "AdminSetting.Network.MfpIPv6FilteringInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType, "AdminSetting.Network.IPFiltering.MfpIPv6AdmissionSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType, "AdminSetting.Network.IPFiltering.MfpIPv6RejectionSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIppType, "AdminSetting.Network.MfpIppSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFtpType, "AdminSetting.Network.MfpFtpSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType, "AdminSetting.Network.MfpSnmpSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmbType, "AdminSetting.Network.MfpSmbSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBonjourType, "AdminSetting.Network.MfpBonjourSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapType, "AdminSetting.Network.MfpLdapSetting", -1)
        ' LDAP servers 1 to 5 store indexes 0 to 4 in the same way as the app groups.
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, "AdminSetting.Network.LDAP.MfpServerSetting", 0)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, "AdminSetting.Network.LDAP.MfpServerSetting", 1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, "AdminSetting.Network.LDAP.MfpServerSetting", 2)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, "AdminSetting.Network.LDAP.MfpServerSetting", 3)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer5Type, "AdminSetting.Network.LDAP.MfpServerSetting", 4)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, "AdminSetting.Network.MfpEmailSmtpSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType, "AdminSetting.Network.MfpEmailPopSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType, "AdminSetting.Network.MfpTcpSocketSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTimeCompensationType, "AdminSetting.Network.MfpTimeCompensationSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmimeSettingType, "AdminSetting.Network.MfpSmimeSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, "AdminSetting.Network.MfpMailReseiveSmtpSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, "AdminSetting.Network.MfpIpV6AddressInfo", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, "AdminSetting.Network.MfpIpSecSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType, "AdminSetting.Network.MfpWebDavServerSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavSettingType, "AdminSetting.Network.MfpWebDavSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType, "AdminSetting.Network.MfpWebServiceSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType, "AdminSetting.Network.MfpPrintServiceSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType, "AdminSetting.Network.MfpScanServiceSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType, "AdminSetting.Network.MfpDistributedScanSetting", -1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsExtensionType, "AdminSetting.Network.MfpDpwsExtensionSetting", -1)
        ' Proxy settings 1 to 3 also share one class, with indexes 0 to 2.
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting1, "AdminSetting.Network.Proxy.MfpProxySetting", 0)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting2, "AdminSetting.Network.Proxy.MfpProxySetting", 1)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting3, "AdminSetting.Network.Proxy.MfpProxySetting", 2)
        add(t, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSingleSignOnType, "AdminSetting.Network.MfpSingleSignOnSetting", -1)
        Return t
    End Function

    Private Shared Sub add(ByVal t As Dictionary(Of CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, KeyValuePair(Of String, Integer)), _
                           ByVal n As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal strView As String, ByVal intIndex As Integer)
        ' The indexer overwrites rather than throws, so a node type added twice keeps its last
        ' class and index.
        t(n) = New KeyValuePair(Of String, Integer)(strView, intIndex)
    End Sub

    ''' <summary>
    ''' Makes the screen of a node. A node with no screen in this build gives Nothing, and the
    ''' main window then shows an empty panel for it.
    ''' </summary>
    Public Shared Function CreateView(ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, _
                                      ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                                      ByVal _DeviceInfo As CDevice, _
                                      ByVal _ParameterInfo As CParameterInfo) As AbstractMfpView
        ' The pair's default is only a placeholder for TryGetValue to fill.
        Dim entry As KeyValuePair(Of String, Integer) = Nothing
        ' A node type that has no row in the table gives Nothing at once.
        If Not ViewTable.TryGetValue(objFunctionTreeNodeType, entry) Then Return Nothing

        ' The full name is this class's namespace, a dot, then the table string; for example,
        ' AdminSetting.Fax.MfpSendAuth is looked up as that namespace followed by
        ' .AdminSetting.Fax.MfpSendAuth. Assembly.GetType with one string argument returns Nothing
        ' when no such type exists, and the next line relies on that.
        Dim viewType As Type = GetType(AbstractMfpView).Assembly.GetType(GetType(AbstractMfpView).Namespace & "." & entry.Key)
        If viewType Is Nothing Then Return Nothing

        ' Activator.CreateInstance picks a public constructor that fits the count and types of the
        ' arguments. If none fits it throws MissingMethodException, and DirectCast throws if the
        ' class does not inherit AbstractMfpView; neither is caught here.
        If entry.Value >= 0 Then
            Return DirectCast(Activator.CreateInstance(viewType, _DeviceManagementInfo, _DeviceInfo, _ParameterInfo, entry.Value), AbstractMfpView)
        End If
        Return DirectCast(Activator.CreateInstance(viewType, _DeviceManagementInfo, _DeviceInfo, _ParameterInfo), AbstractMfpView)
    End Function

    ''' <summary>
    ''' Shows a screen made earlier again with the device's present values.
    ''' </summary>
    Public Sub ReView(ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal view As AbstractMfpView)
        ' Refrash is tried first. Only a screen without a public Refrash that can take no
        ' arguments falls back to DispListView.
        If Not CallView(view, "Refrash") Then
            CallView(view, "DispListView")
        End If
    End Sub

#End Region

#Region "Reaching a screen's own members"

    ''' <summary>
    ''' Calls the screen's public method of that name when it has one; False when it has none.
    ''' </summary>
    Private Shared Function CallView(ByVal view As AbstractMfpView, ByVal strMethod As String, ByVal ParamArray args() As Object) As Boolean
        Dim result As Object = Nothing
        ' This overload throws the method's return value away and reports only whether a call was
        ' made.
        Return CallView(view, strMethod, result, args)
    End Function

    Private Shared Function CallView(ByVal view As AbstractMfpView, ByVal strMethod As String, ByRef result As Object, ByVal ParamArray args() As Object) As Boolean
        ' A Nothing screen counts as having no such method, so every command passes silently.
        If view Is Nothing Then Return False
        ' First pass: a method whose parameter count equals the argument count. Parameter types
        ' are not compared, and among overloads with the same count the first one GetMethods
        ' returns is used.
        For Each m As MethodInfo In view.GetType().GetMethods(BindingFlags.Public Or BindingFlags.Instance)
            If m.Name = strMethod AndAlso m.GetParameters().Length = args.Length Then
                ' Invoke wraps anything the screen's method throws in a TargetInvocationException,
                ' and this code lets it propagate.
                result = m.Invoke(view, args)
                Return True
            End If
        Next
        ' A method whose last parameters are optional is called with their defaults.
        For Each m As MethodInfo In view.GetType().GetMethods(BindingFlags.Public Or BindingFlags.Instance)
            Dim ps() As ParameterInfo = m.GetParameters()
            ' Only the first missing parameter is tested for being optional. Visual Basic makes
            ' every parameter after an optional one optional too, so the rest can take defaults.
            ' For example, DispListView(Optional x = ...) called with no arguments gets full =
            ' {x's default}.
            If m.Name = strMethod AndAlso ps.Length > args.Length AndAlso ps(args.Length).IsOptional Then
                Dim full(ps.Length - 1) As Object
                For i As Integer = 0 To ps.Length - 1
                    ' Arguments the caller gave go first, and the remaining slots take each
                    ' parameter's declared default.
                    full(i) = If(i < args.Length, args(i), ps(i).DefaultValue)
                Next
                result = m.Invoke(view, full)
                Return True
            End If
        Next
        ' Neither pass matched, for example when DispListView is called with one argument on a
        ' screen whose DispListView takes none (0 is not greater than 1), so nothing is called.
        Return False
    End Function

    Private Shared Function CallViewInteger(ByVal view As AbstractMfpView, ByVal strMethod As String) As Integer
        Dim result As Object = Nothing
        ' -1 covers three cases: no matching method, a Sub (Invoke returns Nothing), or a Function
        ' that returned Nothing. Any other result is converted with CInt.
        If CallView(view, strMethod, result) AndAlso result IsNot Nothing Then Return CInt(result)
        Return -1
    End Function

    ''' <summary>
    ''' Clicks the first enabled button of the screen among the names given (the screens name
    ''' their buttons btnAdd_AcsD, btnEdit_AcsD, ...); False when the screen has none of them.
    ''' </summary>
    Private Shared Function ClickButton(ByVal view As AbstractMfpView, ByVal ParamArray names() As String) As Boolean
        If view Is Nothing Then Return False
        ' Names are tried in the order given, so an earlier name that matches an enabled button
        ' wins over a later one.
        For Each strName As String In names
            ' Find with True searches nested containers as well, matching on each control's Name.
            ' A control with that name that is not a Button, or is disabled, is skipped and the
            ' search goes on.
            For Each ctl As Control In view.Controls.Find(strName, True)
                Dim btn As Button = TryCast(ctl, Button)
                If btn IsNot Nothing AndAlso btn.Enabled Then
                    ' PerformClick raises the button's Click event, so the screen's own handler
                    ' does the work, exactly as for a mouse click.
                    btn.PerformClick()
                    Return True
                End If
            Next
        Next
        Return False
    End Function

#End Region

#Region "Commands of the main window's menus"

    Public Shared Sub ButtonsEnabled(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        CallView(view, "SetButtonsEnabled")
    End Sub

    Public Shared Sub OpenAdd(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ' Each button command tries three spellings of the name in turn, because screens differ in
        ' the suffix they use.
        ClickButton(view, "btnAdd_AcsD", "btnAdd_Acs", "btnAdd")
    End Sub

    Public Shared Sub OpenEdit(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ClickButton(view, "btnEdit_AcsD", "btnEdit_Acs", "btnEdit")
    End Sub

    Public Shared Sub OpenFind(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ClickButton(view, "btnFind_AcsD", "btnFind_Acs", "btnFind")
    End Sub

    Public Shared Sub RemoveItem(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ' Delete tries btnDelete_Acs before btnDelete_AcsD, the reverse of the Add, Edit and Find
        ' order.
        ClickButton(view, "btnDelete_Acs", "btnDelete_AcsD", "btnDelete")
    End Sub

    Public Shared Sub SetDefaultItem(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ' Five names, including btnSetDefault_AcsD and btnDefaultSetting_Acs, cover the different
        ' ways screens name their default button.
        ClickButton(view, "btnDefault_AcsD", "btnDefault_Acs", "btnSetDefault_AcsD", "btnDefaultSetting_Acs", "btnDefault")
    End Sub

    Public Shared Sub CopyItem(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ' A public CopyProcess method is preferred, and the buttons are tried only when the screen
        ' has none.
        If Not CallView(view, "CopyProcess") Then ClickButton(view, "btnCopy_Acs", "btnCopy_AcsD", "btnCopy")
    End Sub

    Public Shared Sub PasteItem(ByVal view As AbstractMfpView, ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)
        ' PasteProcess takes precedence over the buttons in the same way.
        If Not CallView(view, "PasteProcess") Then ClickButton(view, "btnPaste_Acs", "btnPaste_AcsD", "btnPaste")
    End Sub

    Public Shared Sub ClearCounterUser(ByVal view As AbstractMfpView)
        ' The user, VLAN-user and track variants all call ClearCounterProcess, so the screen on
        ' show decides what happens.
        CallView(view, "ClearCounterProcess")
    End Sub

    Public Shared Sub ClearCounterUserVLAN(ByVal view As AbstractMfpView)
        CallView(view, "ClearCounterProcess")
    End Sub

    Public Shared Sub ClearCounterTrack(ByVal view As AbstractMfpView)
        CallView(view, "ClearCounterProcess")
    End Sub

    Public Shared Sub CounterLimitSettingUser(ByVal view As AbstractMfpView)
        ' Both limit-setting variants call CounterLimitSettingProcess, and a screen without it
        ' ignores the command.
        CallView(view, "CounterLimitSettingProcess")
    End Sub

    Public Shared Sub CounterLimitSettingTrack(ByVal view As AbstractMfpView)
        CallView(view, "CounterLimitSettingProcess")
    End Sub

    Public Shared Sub UserListColumnSetting(ByVal view As AbstractMfpView)
        ' Only the _AcsD spelling is tried here; a screen whose column-setting button is named
        ' otherwise is not clicked.
        ClickButton(view, "btnListColumnSetting_AcsD")
    End Sub

    Public Shared Sub UserListColumnSettingVLAN(ByVal view As AbstractMfpView)
        ClickButton(view, "btnListColumnSetting_AcsD")
    End Sub

    Public Shared Sub TrackListColumnSetting(ByVal view As AbstractMfpView)
        ClickButton(view, "btnListColumnSetting_AcsD")
    End Sub

#End Region

#Region "Redrawing a screen's list after its data changed"

    Public Shared Sub ListViewUser(ByVal view As AbstractMfpView)
        ' DispListView with no arguments also reaches a version whose parameters are all optional,
        ' through the second pass of CallView.
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewTrack(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewAbbr(ByVal view As AbstractMfpView, ByVal blnImport As Boolean)
        ' blnImport is passed as the single argument. A screen whose DispListView takes no
        ' parameters matches neither pass, and its list is not redrawn.
        CallView(view, "DispListView", blnImport)
    End Sub

    Public Shared Sub ListViewAbbrVLAN(ByVal view As AbstractMfpView, ByVal blnImport As Boolean)
        CallView(view, "DispListView", blnImport)
    End Sub

    Public Shared Sub ListViewGroupAbbr(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewGroupAbbrVLAN(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewProgramKey(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewProgramKeyVLAN(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewProgramPageName(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewPrefixSuffix(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewTitleSetting(ByVal view As AbstractMfpView)
        CallView(view, "DispListView")
    End Sub

    Public Shared Sub ListViewTextSetting(ByVal view As AbstractMfpView)
        ' DispListView is tried first here, the reverse of DataViewAddress and ReView, which try
        ' Refrash first.
        If Not CallView(view, "DispListView") Then CallView(view, "Refrash")
    End Sub

    Public Shared Sub DataViewAddress(ByVal view As AbstractMfpView)
        ' Refrash comes first, then DispListView.
        If Not CallView(view, "Refrash") Then CallView(view, "DispListView")
    End Sub

    Public Shared Sub DataViewAddressVLAN(ByVal view As AbstractMfpView)
        If Not CallView(view, "Refrash") Then CallView(view, "DispListView")
    End Sub

    Public Shared Sub RefreshWeeklyTimer(ByVal view As AbstractMfpView)
        ' Refrash alone; a screen without it is not redrawn.
        CallView(view, "Refrash")
    End Sub

    ''' <summary>
    ''' Shows the device's auth values again after a template was applied to it.
    ''' </summary>
    Public Shared Sub RefreshtoTemplate(ByVal view As AbstractMfpView, ByVal _DeviceInfo As CDevice)
        ' The device is passed first. Only a screen with no Refresh2Temp that accepts one argument
        ' gets the call with no arguments.
        If Not CallView(view, "Refresh2Temp", _DeviceInfo) Then CallView(view, "Refresh2Temp")
    End Sub

#End Region

#Region "Rows of the speed-dial list"

    Public Shared Function GetFocusRowAbbr(ByVal view As AbstractMfpView) As Integer
        ' -1 also comes back when the screen has no GetFocusRow, so callers cannot tell that case
        ' from a -1 the screen itself returned.
        Return CallViewInteger(view, "GetFocusRow")
    End Function

    Public Shared Function GetFocusRowAbbrVLAN(ByVal view As AbstractMfpView) As Integer
        Return CallViewInteger(view, "GetFocusRow")
    End Function

    Public Shared Function GetSelectRowAbbr(ByVal view As AbstractMfpView) As Integer
        ' Same -1 rule as GetFocusRow, using GetSelectRow.
        Return CallViewInteger(view, "GetSelectRow")
    End Function

    Public Shared Function GetSelectRowAbbrVLAN(ByVal view As AbstractMfpView) As Integer
        Return CallViewInteger(view, "GetSelectRow")
    End Function

    Public Shared Sub SetFocusRowAbbr(ByVal view As AbstractMfpView, ByVal intRow As Integer)
        ' intRow goes as the only argument, so the screen's SetFocusRow must take one parameter,
        ' or one followed by optional ones.
        CallView(view, "SetFocusRow", intRow)
    End Sub

    Public Shared Sub SetFocusRowAbbrVLAN(ByVal view As AbstractMfpView, ByVal intRow As Integer)
        CallView(view, "SetFocusRow", intRow)
    End Sub

    Public Shared Function AllEmptyCountAbbr4Import(ByVal view As AbstractMfpView) As Integer
        ' Asks the screen how many speed-dial entries are empty for an import; -1 when the screen
        ' cannot say.
        Return CallViewInteger(view, "GetAllEmptyCount4Imports")
    End Function

    Public Shared Function AllEmptyCountAbbr4ImportVLAN(ByVal view As AbstractMfpView) As Integer
        Return CallViewInteger(view, "GetAllEmptyCount4Imports")
    End Function

    Public Shared Function LaterEmptyCountAbbr4Import(ByVal view As AbstractMfpView) As Integer
        ' Same as the count above, but through GetLaterEmptyCount4Imports, with -1 on the same
        ' terms.
        Return CallViewInteger(view, "GetLaterEmptyCount4Imports")
    End Function

    Public Shared Function LaterEmptyCountAbbr4ImportVLAN(ByVal view As AbstractMfpView) As Integer
        Return CallViewInteger(view, "GetLaterEmptyCount4Imports")
    End Function

#End Region

End Class
End Namespace
