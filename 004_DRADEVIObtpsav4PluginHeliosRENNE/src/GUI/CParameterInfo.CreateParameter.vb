' Builds the lookup tables for the plugin's function tree. FunctionValueArray lists 117 node types
' in a fixed order, from position 0 to 116. FunctionStringArray gets a localized caption for each
' node from CResource.GetResource, written by index through the TreeItem_ constants, so those
' constants and the array order must agree. FunctionNodeArray is created with the same bounds, and
' every slot is still Nothing when the method ends. The shared IconImageLst is then created on
' first use and filled with optional numbered PNG icons found under myDataFolderPath. Each call
' replaces all three arrays but keeps adding icons to the same ImageList.
Option Strict On
Option Explicit On

Imports DRADEVIO.BSD.Controller
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI
    Partial Public Class CParameterInfo

#Region "windows form Designer generated code"

        '******************************************************************
        '*	Procedure Name	: CreateParameter
        '******************************************************************
        Private Sub CreateParameter()

            'プラグインの親子階層構造を定義する
            FunctionValueArray = New CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType() _
                                                                  {CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceSystemType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInOutputType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceCounterType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxInfo, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOnLineSupportType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine2Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSecurityRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPowerManageRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSleepSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWeeklySettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLearningTimer, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetWareType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIppType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFtpType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmbType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppleTalkType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBonjourType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapServer5Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTimeCompensationType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmimeSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsExtensionType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting1, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting2, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminProxySetting3, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSingleSignOnType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPageName, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthProhibitionSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapServerSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.PrintEasyAuthentication, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerDetailType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBoxSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPanelSettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppKeySettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxList, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AndroidPanel, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxSendAuthType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp_List, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group1, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group2, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group3, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group4, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group5, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group6, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine3Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxMultiLine4Type, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.ExtensionServerSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.TempAttestationSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.ExtensionServerDown, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterAdmissionType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpv6FilterRejectionType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthJobExecution, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAlternateServerSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapIcAlternateExternalServer, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthPrintEasyAuthAkternateExternalServer, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthStrengthenAuthSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminCommonPaperHandling, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapCardInformationWriteSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthServerGroupInfo, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupServerInfoList, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthSimpleServerGroupInfoList, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN, _
                                                                   CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoTypeVLAN}
            ' The caption array gets the same upper bound as FunctionValueArray, so slot i of both
            ' arrays describes the same tree node. Any slot that no statement below assigns stays
            ' Nothing. Adding a node type means adding it to FunctionValueArray and assigning its
            ' caption at the same position.
            FunctionStringArray = New String(FunctionValueArray.GetUpperBound(0)) {}

            'プラグ名を定義する
            'System
            FunctionStringArray(TreeItem_DeviceInfo) = CResource.GetResource("TreeItem_DeviceInfo", "", "")
            ' Slots 0 to 3 match the order of FunctionValueArray: 0 DeviceInfoRootType,
            ' 1 DeviceSystemType, 2 DeviceInOutputType, 3 DeviceCounterType. Slot 2 is filled
            ' further down under 'Device'. Each statement writes only its own slot, so the order of
            ' these assignments has no effect.
            FunctionStringArray(TreeItem_SystemInfo) = CResource.GetResource("TreeItem_SystemInfo", "", "")
            ' DeviceCounterType sits at position 3 of FunctionValueArray. If TreeItem_CounterInfo
            ' held any other index, this caption would overwrite another node's caption, and
            ' position 3 would keep Nothing.
            FunctionStringArray(TreeItem_CounterInfo) = CResource.GetResource("TreeItem_CounterInfo", "", "")
            'Authentication
            FunctionStringArray(TreeItem_AuthSetting) = CResource.GetResource("TreeItem_AuthSetting", "", "")
            ' Slot 5 is AuthAccountType in FunctionValueArray, but its caption comes from the
            ' "TreeItem_TrackSetting" key. Resource key names do not always match node type names.
            FunctionStringArray(TreeItem_TrackSetting) = CResource.GetResource("TreeItem_TrackSetting", "", "")
            ' AuthUserType is at position 6, right after AuthAccountType at 5 and AuthRootType at
            ' 4, so the three authentication captions fill one unbroken run of the array.
            FunctionStringArray(TreeItem_UserSetting) = CResource.GetResource("TreeItem_UserSetting", "", "")
            'Address
            FunctionStringArray(TreeItem_AddressInfo) = CResource.GetResource("TreeItem_AddressInfo", "", "")
            ' Slot 8 is AddressSpeedDialType and slot 9 is AddressGroupType, counted from the
            ' start of FunctionValueArray.
            FunctionStringArray(TreeItem_AddressSetting) = CResource.GetResource("TreeItem_AddressSetting", "", "")
            ' A caption that lands on the wrong slot raises no error and only shows on the wrong
            ' node. An index below 0 or above 116 throws IndexOutOfRangeException, which ends the
            ' method before the ImageList is touched.
            FunctionStringArray(TreeItem_GroupSetting) = CResource.GetResource("TreeItem_GroupSetting", "", "")
            ' Each TreeItem_ constant must equal the position of its node type in
            ' FunctionValueArray, or the caption lands on another node.
            FunctionStringArray(TreeItem_ProgramKeySetting) = CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
            ' Its node type, AddressPageName, sits at position 68, far from AddressProgramType at
            ' 10. The order of statements here therefore does not follow the array order.
            FunctionStringArray(TreeItem_PageNameSetting) = CResource.GetResource("TreeItem_PageNameSetting", "", "")
            ' AuthProhibitionSetting is at position 69, directly after AddressPageName, although
            ' its caption is grouped here with the address captions.
            FunctionStringArray(TreeItem_ProhibitionSetting) = CResource.GetResource("TreeItem_ProhibitionSetting", "", "")
            ' AddressTitleType, AddressTextType and AddressPrefixSuffixType take positions 11 to
            ' 13. Together with the program key caption, these statements cover the run from 10 to
            ' 13.
            FunctionStringArray(TreeItem_TitleSetting) = CResource.GetResource("TreeItem_TitleSetting", "", "")
            ' The constant only picks the slot, and the string literal only picks the resource
            ' text. Renaming one without the other changes nothing at run time, even where the two
            ' names are identical.
            FunctionStringArray(TreeItem_TextSetting) = CResource.GetResource("TreeItem_TextSetting", "", "")
            ' The node at this position is AddressPrefixSuffixType at 13, while the constant and
            ' the key name only the prefix part. One caption covers the whole node.
            FunctionStringArray(TreeItem_PrefixSetting) = CResource.GetResource("TreeItem_PrefixSetting", "", "")
            'AuthLdapServerSetting
            FunctionStringArray(TreeItem_AuthLdapServerSetting) = CResource.GetResource("TreeItem_AuthLdapServerSetting", "", "")
            ' PrintEasyAuthentication is at position 71, directly after AuthLdapServerSetting at
            ' 70.
            FunctionStringArray(TreeItem_PrintEasyAuthentication) = CResource.GetResource("TreeItem_PrintEasyAuthentication", "", "")
            'AuthLdapCardInformationWriteSetting
            FunctionStringArray(TreeItem_AuthLdapCardInformationWriteSetting) = CResource.GetResource("TreeItem_CardInformationWriteSetting", "", "")
            'Admin
            FunctionStringArray(TreeItem_BoxInfo) = CResource.GetResource("TreeItem_BoxInfo", "", "")  ' JMV4
            ' AdminRootType at 15 starts the administration run. BoxInfo, assigned just above,
            ' sits at 14, before every administration node.
            FunctionStringArray(TreeItem_AdminSetting) = CResource.GetResource("TreeItem_AdminSetting", "", "")
            ' AdminOnLineSupportType at 16 and AdminScanType at 17 follow the administration root
            ' directly.
            FunctionStringArray(TreeItem_OnLineSupport) = CResource.GetResource("TreeItem_OnLineSupport", "", "")
            FunctionStringArray(TreeItem_Scan) = CResource.GetResource("TreeItem_Scan", "", "")
            'FaxRoot
            FunctionStringArray(TreeItem_FaxRoot) = CResource.GetResource("TreeItem_FaxRoot", "", "")
            ' AdminFaxRootType at 18 and AdminFaxMultiLine2Type at 19 are the fax nodes in this
            ' early run. FunctionValueArray has no node type for a first line.
            FunctionStringArray(TreeItem_FaxMultiLine2) = CResource.GetResource("TreeItem_FaxMultiLine2", "", "")
            'Admin
            FunctionStringArray(TreeItem_SecurityRoot) = CResource.GetResource("TreeItem_SecurityRoot", "", "")
            ' AdminSecurityRootType at 20 and AdminPowerManageRootType at 21 come right before the
            ' sleep setting at 22.
            FunctionStringArray(TreeItem_PowerManageRoot) = CResource.GetResource("TreeItem_PowerManageRoot", "", "")
            ' Position 22 is AdminSleepSettingType in FunctionValueArray, counting from
            ' DeviceInfoRootType at 0.
            FunctionStringArray(TreeItem_SleepSetting) = CResource.GetResource("TreeItem_SleepSetting", "", "")
            ' AdminWeeklySettingType is at 23, between the sleep setting and the learning timer.
            FunctionStringArray(TreeItem_WeeklySetting) = CResource.GetResource("TreeItem_WeeklySetting", "", "")
            ' AdminLearningTimer is at 24. TreeItem_LearningTimer also sets the upper limit of the
            ' icon loop further down. Changing its value therefore changes which slot gets this
            ' caption and also how many icon files are looked for.
            FunctionStringArray(TreeItem_LearningTimer) = CResource.GetResource("TreeItem_LearningTimer", "", "")
            ' AdminOperatingDaySettingType at 25 closes the power management group.
            ' AdminNetworkRootType follows at 26.
            FunctionStringArray(TreeItem_OperatingDaySetting) = CResource.GetResource("TreeItem_OperatingDaySetting", "", "")
            'NetworkRoot
            FunctionStringArray(TreeItem_NetworkRoot) = CResource.GetResource("TreeItem_NetworkRoot", "", "")
            ' AdminDnsType at 27 and AdminRawType at 28 are the first network protocol nodes under
            ' the network root.
            FunctionStringArray(TreeItem_Dns) = CResource.GetResource("TreeItem_Dns", "", "")
            FunctionStringArray(TreeItem_Raw) = CResource.GetResource("TreeItem_Raw", "", "")
            ' The main IP filter root and the plain IP filter root are separate slots with
            ' separate resource keys.
            FunctionStringArray(TreeItem_IpFilteringMain) = CResource.GetResource("TreeItem_IpFilterRootMain", "", "")
            ' AdminIpFilterMainRootType and AdminPacketFilteringSetting sit at 103 and 104, near
            ' the end of the array. The other IP filter root sits at 29.
            FunctionStringArray(TreeItem_PacketFilteringSetting) = CResource.GetResource("TreeItem_PacketFilteringSetting", "", "")
            ' AdminIpFilterRootType at 29 is followed by its admission and rejection nodes at 30
            ' and 31.
            FunctionStringArray(TreeItem_IpFilterRoot) = CResource.GetResource("TreeItem_IpFilterRoot", "", "")
            FunctionStringArray(TreeItem_IpFilterAdmission) = CResource.GetResource("TreeItem_IpFilterAdmission", "", "")
            FunctionStringArray(TreeItem_IpFilterRejection) = CResource.GetResource("TreeItem_IpFilterRejection", "", "")
            ' The IPv6 filter nodes sit at 92 to 94 rather than next to the IPv4 ones. Only this
            ' root uses an IPv6-specific key.
            FunctionStringArray(TreeItem_Ipv6FilterRoot) = CResource.GetResource("TreeItem_Ipv6FilterRoot", "", "")
            ' The IPv6 admission and rejection nodes use the IPv4 resource keys, so they show the
            ' same caption text as their IPv4 counterparts.
            FunctionStringArray(TreeItem_Ipv6FilterAdmission) = CResource.GetResource("TreeItem_IpFilterAdmission", "", "")
            ' IPv6 rejection is at 94, the last of the three IPv6 filter nodes.
            FunctionStringArray(TreeItem_Ipv6FilterRejection) = CResource.GetResource("TreeItem_IpFilterRejection", "", "")
            ' AuthJobExecution at 96 is an authentication node assigned inside the network block.
            ' The grouping of these statements does not follow the grouping in FunctionValueArray.
            FunctionStringArray(TreeItem_JobExecution) = CResource.GetResource("TreeItem_JobExecution", "", "")
            ' AuthStrengthenAuthSetting is at 100, just after the three alternate-server nodes.
            FunctionStringArray(TreeItem_StrengthenAuthSetting) = CResource.GetResource("TreeItem_StrengthenAuthSetting", "", "")
            ' The three alternate-server captions belong to positions 97, 98 and 99. The node type
            ' at 99 is named AuthPrintEasyAuthAkternateExternalServer, so searching
            ' FunctionValueArray for the spelling used in these constants will not find it.
            FunctionStringArray(TreeItem_AlternateExternalServer) = CResource.GetResource("TreeItem_AlternateExternalServer", "", "")
            FunctionStringArray(TreeItem_LdapICAlternateExternalServer) = CResource.GetResource("TreeItem_LdapICAlternateExternalServer", "", "")
            FunctionStringArray(TreeItem_PrintEasyAuthAlternateExternalServer) = CResource.GetResource("TreeItem_PrintEasyAuthAlternateExternalServer", "", "")
            ' AdminIppType, AdminFtpType, AdminSnmpType and AdminSmbType fill positions 33 to 36,
            ' after AdminNetWareType at 32.
            FunctionStringArray(TreeItem_Ipp) = CResource.GetResource("TreeItem_Ipp", "", "")
            FunctionStringArray(TreeItem_Ftp) = CResource.GetResource("TreeItem_Ftp", "", "")
            FunctionStringArray(TreeItem_Snmp) = CResource.GetResource("TreeItem_Snmp", "", "")
            FunctionStringArray(TreeItem_Smb) = CResource.GetResource("TreeItem_Smb", "", "")
            ' AdminBonjourType is at 38, after AdminAppleTalkType at 37.
            FunctionStringArray(TreeItem_Bonjour) = CResource.GetResource("TreeItem_Bonjour", "", "")
            ' AdminLdapType at 39 is followed by five server nodes at 40 to 44, each with its own
            ' numbered resource key.
            FunctionStringArray(TreeItem_Ldap) = CResource.GetResource("TreeItem_Ldap", "", "")
            ' The numbered server keys map one to one onto positions 40 to 44. A sixth server
            ' would need a new node type, a new constant and a new statement here.
            FunctionStringArray(TreeItem_LdapServer1) = CResource.GetResource("TreeItem_LdapServer1", "", "")
            FunctionStringArray(TreeItem_LdapServer2) = CResource.GetResource("TreeItem_LdapServer2", "", "")
            FunctionStringArray(TreeItem_LdapServer3) = CResource.GetResource("TreeItem_LdapServer3", "", "")
            FunctionStringArray(TreeItem_LdapServer4) = CResource.GetResource("TreeItem_LdapServer4", "", "")
            ' The fifth server ends the LDAP run. Position 45 after it holds AdminEMailSmtpType.
            FunctionStringArray(TreeItem_LdapServer5) = CResource.GetResource("TreeItem_LdapServer5", "", "")
            ' AdminEMailSmtpType at 45 and AdminEMailPopType at 46 are separate nodes from
            ' AdminEmailSmtpSettingType at 52, which gets its own caption further down.
            FunctionStringArray(TreeItem_EMailSmtp) = CResource.GetResource("TreeItem_EMailSmtp", "", "")
            FunctionStringArray(TreeItem_EMailPop) = CResource.GetResource("TreeItem_EMailPop", "", "")
            ' AdminTcpSocketType at 47 and AdminTimeCompensationType at 48 end the first network
            ' run.
            FunctionStringArray(TreeItem_TcpSocket) = CResource.GetResource("TreeItem_TcpSocket", "", "")
            FunctionStringArray(TreeItem_TimeCompensation) = CResource.GetResource("TreeItem_TimeCompensation", "", "")
            'AuthenticationMode
            FunctionStringArray(TreeItem_AuthModeServer) = CResource.GetResource("TreeItem_AuthModeServer", "", "")
            ' AuthModeServerType at 49 starts a run with no gaps that lasts up to
            ' AdminSingleSignOnType at 66. From here to the single sign-on caption, the statements
            ' follow the array order exactly.
            FunctionStringArray(TreeItem_NetworkFaxSetting) = CResource.GetResource("TreeItem_NetworkFaxSetting", "", "")
            FunctionStringArray(TreeItem_SmimeSetting) = CResource.GetResource("TreeItem_SmimeSetting", "", "")
            ' This key, TreeItem_EmailSmtpSetting, differs from TreeItem_EMailSmtp above in letter
            ' case and suffix, and it fills position 52, not 45.
            FunctionStringArray(TreeItem_EmailSmtpSetting) = CResource.GetResource("TreeItem_EmailSmtpSetting", "", "")
            FunctionStringArray(TreeItem_ReferenceGroupSetting) = CResource.GetResource("TreeItem_ReferenceGroupSetting", "", "")
            ' AdminIpV6AddressSettingType at 54 is separate from the IPv6 filter nodes at 92 to
            ' 94.
            FunctionStringArray(TreeItem_IpV6AddressSetting) = CResource.GetResource("TreeItem_IpV6AddressSetting", "", "")
            FunctionStringArray(TreeItem_IpSecSetting) = CResource.GetResource("TreeItem_IpSecSetting", "", "")
            FunctionStringArray(TreeItem_WebDavServerSetting) = CResource.GetResource("TreeItem_WebDavServerSetting", "", "")
            FunctionStringArray(TreeItem_WebDavSetting) = CResource.GetResource("TreeItem_WebDavSetting", "", "")
            ' AdminWebServiceSettingType at 58 is followed by the print and scan service nodes at
            ' 59 and 60.
            FunctionStringArray(TreeItem_WebServiceSetting) = CResource.GetResource("TreeItem_WebServiceSetting", "", "")
            FunctionStringArray(TreeItem_PrintServiceSetting) = CResource.GetResource("TreeItem_PrintServiceSetting", "", "")
            FunctionStringArray(TreeItem_ScanServiceSetting) = CResource.GetResource("TreeItem_ScanServiceSetting", "", "")
            ' AdminDistributedScanSettingType is at 61, directly before the DPWS extension at 62.
            FunctionStringArray(TreeItem_DistributedScan) = CResource.GetResource("TreeItem_DistributedScan", "", "")
            ' These four lookups use keys that start with "TreeItem_TreeItem_". A caption is found
            ' only if the resource file spells the key exactly this way.
            FunctionStringArray(TreeItem_DpwsExtension) = CResource.GetResource("TreeItem_TreeItem_DpwsExtension", "", "")
            ' The three proxy settings take positions 63, 64 and 65, each with its own numbered
            ' key.
            FunctionStringArray(TreeItem_ProxySetting1) = CResource.GetResource("TreeItem_TreeItem_ProxySetting1", "", "")
            FunctionStringArray(TreeItem_ProxySetting2) = CResource.GetResource("TreeItem_TreeItem_ProxySetting2", "", "")
            FunctionStringArray(TreeItem_ProxySetting3) = CResource.GetResource("TreeItem_TreeItem_ProxySetting3", "", "")
            ' AdminSingleSignOnType at 66 ends the ordered run that began with AuthModeServerType
            ' at 49.
            FunctionStringArray(TreeItem_SingleSignOnSetting) = CResource.GetResource("TreeItem_SingleSignOnSetting", "", "")
            'Device
            FunctionStringArray(TreeItem_InOutputDevice_Setting) = CResource.GetResource("TreeItem_InOutputDevice_Setting", "", "")
            ' AuthDeviceInfoType is at 67. Its VLAN counterpart at 116 gets a separate caption in
            ' the VLAN block.
            FunctionStringArray(TreeItem_AuthDeviceInfo) = CResource.GetResource("TreeItem_AuthDeviceInfo", "", "")
            ' The key TreeItem_Box_Setting contains an underscore that the constant name lacks.
            ' Its node, AdminBoxSettingType, is at 73.
            FunctionStringArray(TreeItem_BoxSetting) = CResource.GetResource("TreeItem_Box_Setting", "", "")
            ' AuthModeServerDetailType at 72 gets this caption. It is a different node from
            ' AuthModeServerType at 49, which took TreeItem_AuthModeServer above.
            FunctionStringArray(TreeItem_AuthModeServerSetting) = CResource.GetResource("TreeItem_AuthModeServerSetting", "", "")
            ' AdminPanelSettingType at 74 and AdminAppKeySettingType at 75 are adjacent, while
            ' AdminSoftKeySettingType is at 95.
            FunctionStringArray(TreeItem_PanelSetting) = CResource.GetResource("TreeItem_PanelSetting", "", "")
            FunctionStringArray(TreeItem_AppKeySetting) = CResource.GetResource("TreeItem_AppKeySetting", "", "")
            ' AdminSoftKeySettingType is at 95, between the IPv6 filter nodes and
            ' AuthJobExecution.
            FunctionStringArray(TreeItem_SoftKeySetting) = CResource.GetResource("TreeItem_SoftKeySetting", "", "")
            ' AdminCommonPaperHandling is at 101, after the strengthened authentication setting at
            ' 100.
            FunctionStringArray(TreeItem_CommonPaperHandling) = CResource.GetResource("TreeItem_CommonPaperHandling", "", "")
            ' BoxList at 76 is a separate node from BoxInfo at 14, and each has its own key.
            FunctionStringArray(TreeItem_BoxList) = CResource.GetResource("TreeItem_BoxList", "", "")
            ' AndroidPanel at 77 and AdminFaxSendAuthType at 78 come directly before the
            ' registered application nodes.
            FunctionStringArray(TreeItem_AndroidPanel) = CResource.GetResource("TreeItem_AndroidPanel", "", "")
            ' AdminFaxSendAuthType at 78 is a fax setting kept apart from the fax nodes at 18, 19,
            ' 87 and 88.
            FunctionStringArray(TreeItem_FaxSendAuth) = CResource.GetResource("TreeItem_FaxSendAuth", "", "")

            'JMV4
            FunctionStringArray(TreeItem_RegApp) = CResource.GetResource("TreeItem_AppName", "", "")
            ' RegApp at 79 and RegApp_List at 80 use the keys TreeItem_AppName and
            ' TreeItem_AppList, not names built from the constants. Group1 follows at 81, so the
            ' loop below fills 81 to 86.
            FunctionStringArray(TreeItem_RegApp_List) = CResource.GetResource("TreeItem_AppList", "", "")
            ' Group1 to Group6 sit next to each other in FunctionValueArray. The loop therefore
            ' fills six slots in a row, starting at TreeItem_RegApp_Group1. For i = 0 it writes
            ' the "TreeItem_Group" caption followed by "1", and for i = 5 it writes that caption
            ' followed by "6". TreeItem_RegApp_Group1 + 5 must stay within the array.
            For i As Integer = 0 To 5
                ' The number is appended to the localized text with no separator. The caption
                ' therefore reads as the resource text directly followed by the digit.
                FunctionStringArray(TreeItem_RegApp_Group1 + i) = CResource.GetResource("TreeItem_Group", "", "") + (i + 1).ToString
            Next

            ' FaxMultiLine3 and FaxMultiLine4 are near the end of FunctionValueArray and are not
            ' next to FaxMultiLine2. They are addressed through their own constants for that
            ' reason.
            FunctionStringArray(TreeItem_FaxMultiLine3) = CResource.GetResource("TreeItem_FaxMultiLine3", "", "")
            ' FaxMultiLine3 is at 87 and FaxMultiLine4 is at 88, right after Group6 at 86.
            FunctionStringArray(TreeItem_FaxMultiLine4) = CResource.GetResource("TreeItem_FaxMultiLine4", "", "")

            ' ExtensionServerSetting at 89 is followed by TempAttestationSetting at 90 and
            ' ExtensionServerDown at 91, which the next two statements fill. The key
            ' TreeItem_ExtServerSetting abbreviates the constant name.
            FunctionStringArray(TreeItem_ExtensionServer_Setting) = CResource.GetResource("TreeItem_ExtServerSetting", "", "")
            ' The resource keys here ("TreeItem_AuthenticationCash", "TreeItem_ServerDownLimit")
            ' differ from the slot names. Renaming a constant does not change which caption is
            ' loaded.
            FunctionStringArray(TreeItem_TempAttestation_Setting) = CResource.GetResource("TreeItem_AuthenticationCash", "", "")
            FunctionStringArray(TreeItem_ExtensionServer_Down) = CResource.GetResource("TreeItem_ServerDownLimit", "", "")
            ' AuthServerGroupInfo at 105 heads four list nodes at 106 to 109. Their keys drop
            ' "Info" from the node names; for example, AuthICCServerGroupInfoList reads
            ' TreeItem_ICCServerGroupList.
            FunctionStringArray(TreeItem_ServerGroupInfo) = CResource.GetResource("TreeItem_ServerGroupInfo", "", "")
            FunctionStringArray(TreeItem_ICCServerGroupInfoList) = CResource.GetResource("TreeItem_ICCServerGroupList", "", "")
            FunctionStringArray(TreeItem_ICCServerGroupServerInfoList) = CResource.GetResource("TreeItem_ICCServerGroupServerList", "", "")
            ' The ICC pair at 106 and 107 and the simple pair at 108 and 109 each consist of a
            ' group list node followed by a server list node.
            FunctionStringArray(TreeItem_SimpleServerGroupInfoList) = CResource.GetResource("TreeItem_SimpleServerGroupList", "", "")
            FunctionStringArray(TreeItem_SimpleServerGroupServerInfoList) = CResource.GetResource("TreeItem_SimpleServerGroupServerList", "", "")

            'VLAN
            FunctionStringArray(TreeItem_AuthInformationVLAN) = CResource.GetResource("TreeItem_AuthInformationVLAN", "", "")
            ' Each VLAN node has its own slot and its own resource key, separate from its non-VLAN
            ' counterpart. TreeItem_AuthInformationVLAN is the slot for AuthRootTypeVLAN.
            FunctionStringArray(TreeItem_UserSettingVLAN) = CResource.GetResource("TreeItem_UserSettingVLAN", "", "")
            ' AuthDeviceInfoTypeVLAN is the last entry, at 116, which is also the upper bound of
            ' every array built here.
            FunctionStringArray(TreeItem_AuthDeviceInfoVLAN) = CResource.GetResource("TreeItem_AuthDeviceInfoVLAN", "", "")
            ' AddressRootTypeVLAN at 112 starts the address VLAN nodes, which run to 115.
            ' AuthUserTypeVLAN at 111 took its caption just above.
            FunctionStringArray(TreeItem_AddressInfoVLAN) = CResource.GetResource("TreeItem_AddressInfoVLAN", "", "")
            ' AddressSpeedDialTypeVLAN at 113 and AddressGroupTypeVLAN at 114 mirror positions 8
            ' and 9 of the plain address nodes.
            FunctionStringArray(TreeItem_AddressSettingVLAN) = CResource.GetResource("TreeItem_AddressSettingVLAN", "", "")
            FunctionStringArray(TreeItem_GroupSettingVLAN) = CResource.GetResource("TreeItem_GroupSettingVLAN", "", "")
            ' AddressProgramTypeVLAN is at 115. This is the last caption statement, so an
            ' exception in the icon part that follows leaves FunctionStringArray fully built.
            FunctionStringArray(TreeItem_ProgramKeySettingVLAN) = CResource.GetResource("TreeItem_ProgramKeySettingVLAN", "", "")

            'アイコン用イメージリストコントロールを設定する
            FunctionNodeArray = New TreeNode(FunctionValueArray.GetUpperBound(0)) {}
            ' The path is rebuilt for each icon index inside the loop.
            Dim szFilePath As String = ""
            ' The PictureBox is used only to read each PNG file through Load. It is never shown,
            ' and each Load replaces its previous Image.
            Dim ctrlIcon As New PictureBox
            ' An ImageList that already exists is reused, not replaced, and its ImageSize is left
            ' unchanged. Calling this method again adds the icons to that same list.
            If IconImageLst Is Nothing Then
                ' This runs only when no list exists yet. The size set right after it is a fixed
                ' 48 by 48 pixels, written as literals, so no constant in this method affects it.
                ' A list that already exists keeps whatever size it had.
                IconImageLst = New ImageList
                ' The value of the TreeItem_TimeCompensation constant sets both the width and the
                ' height of the icons in pixels. Changing that constant therefore changes the icon
                ' size as well. ImageList accepts only sizes from 1 to 256, and images added later
                ' are scaled to this size.
                IconImageLst.ImageSize = New Size(48, 48)
            End If
            ' Icons are looked up as ID1.png up to ID<n>.png, where n is the value of
            ' TreeItem_LearningTimer. Index 0 is never looked up. myDataFolderPath is joined to
            ' the path with no separator added, so it must end with one. A missing file is
            ' skipped, so every icon is optional. Any exception inside the loop, such as from an
            ' unreadable file, ends the whole loop silently. Icons already added stay in the list,
            ' and the later ones are not loaded.
            Try
                '項目数分繰り返し処理する
                For i As Integer = 1 To TreeItem_LearningTimer
                    'アイコンパス
                    szFilePath = myDataFolderPath & "Define\HeliosRENNEVOPh21MRPlugin\Icon\ID" & i.ToString & ".png"
                    'アイコンの存在チェック
                    If System.IO.File.Exists(szFilePath) Then
                        'アイコン設定
                        ctrlIcon.Load(szFilePath)
                        ' The image key is the bare index as text; for example, ID7.png is stored
                        ' under key "7". Tree nodes that refer to an icon by ImageKey must use the
                        ' same text. If the list is reused, an index can be added a second time
                        ' under the same key.
                        IconImageLst.Images.Add(i.ToString, ctrlIcon.Image)
                    End If
                Next
            Catch

            Finally
                ' This runs whether the loop finished or stopped on an exception. It releases the
                ' PictureBox and clears the local reference. The loaded images stay with the ImageList.
                ctrlIcon.Dispose()
                ' ctrlIcon is a local, so once the method returns nothing refers to the disposed
                ' PictureBox in either case. The ImageList and its entries are not touched by this
                ' cleanup.
                ctrlIcon = Nothing
            End Try
        End Sub
#End Region
    End Class
End Namespace
