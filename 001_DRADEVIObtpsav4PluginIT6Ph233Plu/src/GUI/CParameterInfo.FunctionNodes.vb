' Builds the lookup tables that the parameter tree uses for one device: an ordered list of
' function node types, a display label for each node type taken from the resource strings, an
' empty slot array for the tree nodes, and a shared list of 16x16 icons read from PNG files.
' FunctionStringArray, FunctionNodeArray and the image keys all use the numeric value of a
' FunctionTreeNodeType as their index or key. So code elsewhere can fetch a node's label, node and
' icon with that one number. The two arrays are rebuilt on every call, but IconImageLst is kept
' and grows with each call. The icon folder depends on the device's SysObjectId.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV751

Namespace GUI
  Partial Public Class CParameterInfo
    ''' <summary>
    ''' ノード文字列設定
    ''' </summary>
    ''' <param name="device"></param>
    Private Sub CreateParameter(ByVal device As CDevice)
      'ファンクションノードの設定
      FunctionValueArray = New FunctionTreeNodeType() { _
                                                      FunctionTreeNodeType.DeviceInfoRootType _
                                                      , FunctionTreeNodeType.DeviceSystemType _
                                                      , FunctionTreeNodeType.DeviceInOutputType _
                                                      , FunctionTreeNodeType.DeviceCounterType _
                                                      , FunctionTreeNodeType.AuthRootType _
                                                      , FunctionTreeNodeType.AuthAccountType _
                                                      , FunctionTreeNodeType.AuthUserType _
                                                      , FunctionTreeNodeType.AddressRootType _
                                                      , FunctionTreeNodeType.AddressSpeedDialType _
                                                      , FunctionTreeNodeType.AddressGroupType _
                                                      , FunctionTreeNodeType.AddressProgramType _
                                                      , FunctionTreeNodeType.AddressTitleType _
                                                      , FunctionTreeNodeType.AddressTextType _
                                                      , FunctionTreeNodeType.AddressPrefixSuffixType _
                                                      , FunctionTreeNodeType.BoxInfo _
                                                      , FunctionTreeNodeType.AdminRootType _
                                                      , FunctionTreeNodeType.AdminOnLineSupportType _
                                                      , FunctionTreeNodeType.AdminScanType _
                                                      , FunctionTreeNodeType.AdminFaxRootType _
                                                      , FunctionTreeNodeType.AdminFaxMultiLine2Type _
                                                      , FunctionTreeNodeType.AdminSecurityRootType _
                                                      , FunctionTreeNodeType.AdminPowerManageRootType _
                                                      , FunctionTreeNodeType.AdminSleepSettingType _
                                                      , FunctionTreeNodeType.AdminWeeklySettingType _
                                                      , FunctionTreeNodeType.AdminLearningTimer _
                                                      , FunctionTreeNodeType.AdminOperatingDaySettingType _
                                                      , FunctionTreeNodeType.AdminNetworkRootType _
                                                      , FunctionTreeNodeType.AdminDnsType _
                                                      , FunctionTreeNodeType.AdminRawType _
                                                      , FunctionTreeNodeType.AdminIpFilterRootType _
                                                      , FunctionTreeNodeType.AdminIpFilterAdmissionType _
                                                      , FunctionTreeNodeType.AdminIpFilterRejectionType _
                                                      , FunctionTreeNodeType.AdminNetWareType _
                                                      , FunctionTreeNodeType.AdminIppType _
                                                      , FunctionTreeNodeType.AdminFtpType _
                                                      , FunctionTreeNodeType.AdminSnmpType _
                                                      , FunctionTreeNodeType.AdminSmbType _
                                                      , FunctionTreeNodeType.AdminAppleTalkType _
                                                      , FunctionTreeNodeType.AdminBonjourType _
                                                      , FunctionTreeNodeType.AdminLdapType _
                                                      , FunctionTreeNodeType.AdminLdapServer1Type _
                                                      , FunctionTreeNodeType.AdminLdapServer2Type _
                                                      , FunctionTreeNodeType.AdminLdapServer3Type _
                                                      , FunctionTreeNodeType.AdminLdapServer4Type _
                                                      , FunctionTreeNodeType.AdminLdapServer5Type _
                                                      , FunctionTreeNodeType.AdminEMailSmtpType _
                                                      , FunctionTreeNodeType.AdminEMailPopType _
                                                      , FunctionTreeNodeType.AdminTcpSocketType _
                                                      , FunctionTreeNodeType.AdminTimeCompensationType _
                                                      , FunctionTreeNodeType.AuthModeServerType _
                                                      , FunctionTreeNodeType.AdminNetworkFaxSettingType _
                                                      , FunctionTreeNodeType.AdminSmimeSettingType _
                                                      , FunctionTreeNodeType.AdminEmailSmtpSettingType _
                                                      , FunctionTreeNodeType.AdminReferenceGroupSettingType _
                                                      , FunctionTreeNodeType.AdminIpV6AddressSettingType _
                                                      , FunctionTreeNodeType.AdminIpSecSettingType _
                                                      , FunctionTreeNodeType.AdminWebDavServerSettingType _
                                                      , FunctionTreeNodeType.AdminWebDavSettingType _
                                                      , FunctionTreeNodeType.AdminWebServiceSettingType _
                                                      , FunctionTreeNodeType.AdminPrintServiceSettingType _
                                                      , FunctionTreeNodeType.AdminScanServiceSettingType _
                                                      , FunctionTreeNodeType.AdminDistributedScanSettingType _
                                                      , FunctionTreeNodeType.AdminDpwsExtensionType _
                                                      , FunctionTreeNodeType.AdminProxySetting1 _
                                                      , FunctionTreeNodeType.AdminProxySetting2 _
                                                      , FunctionTreeNodeType.AdminProxySetting3 _
                                                      , FunctionTreeNodeType.AdminSingleSignOnType _
                                                      , FunctionTreeNodeType.AuthDeviceInfoType _
                                                      , FunctionTreeNodeType.AddressPageName _
                                                      , FunctionTreeNodeType.AuthProhibitionSetting _
                                                      , FunctionTreeNodeType.AuthLdapServerSetting _
                                                      , FunctionTreeNodeType.PrintEasyAuthentication _
                                                      , FunctionTreeNodeType.AuthModeServerDetailType _
                                                      , FunctionTreeNodeType.AdminBoxSettingType _
                                                      , FunctionTreeNodeType.AdminPanelSettingType _
                                                      , FunctionTreeNodeType.AdminAppKeySettingType _
                                                      , FunctionTreeNodeType.BoxList _
                                                      , FunctionTreeNodeType.AndroidPanel _
                                                      , FunctionTreeNodeType.AdminFaxSendAuthType _
                                                      , FunctionTreeNodeType.RegApp _
                                                      , FunctionTreeNodeType.RegApp_List _
                                                      , FunctionTreeNodeType.Group1 _
                                                      , FunctionTreeNodeType.Group2 _
                                                      , FunctionTreeNodeType.Group3 _
                                                      , FunctionTreeNodeType.Group4 _
                                                      , FunctionTreeNodeType.Group5 _
                                                      , FunctionTreeNodeType.Group6 _
                                                      , FunctionTreeNodeType.AdminFaxMultiLine3Type _
                                                      , FunctionTreeNodeType.AdminFaxMultiLine4Type _
                                                      , FunctionTreeNodeType.ExtensionServerSetting _
                                                      , FunctionTreeNodeType.TempAttestationSetting _
                                                      , FunctionTreeNodeType.ExtensionServerDown _
                                                      , FunctionTreeNodeType.AdminIpv6FilterRootType _
                                                      , FunctionTreeNodeType.AdminIpv6FilterAdmissionType _
                                                      , FunctionTreeNodeType.AdminIpv6FilterRejectionType _
                                                      , FunctionTreeNodeType.AdminSoftKeySettingType _
                                                      , FunctionTreeNodeType.AuthJobExecution _
                                                      , FunctionTreeNodeType.AuthAlternateServerSetting _
                                                      , FunctionTreeNodeType.AuthLdapIcAlternateExternalServer _
                                                      , FunctionTreeNodeType.AuthPrintEasyAuthAkternateExternalServer _
                                                      , FunctionTreeNodeType.AuthStrengthenAuthSetting _
                                                      , FunctionTreeNodeType.AdminCommonPaperHandling _
                                                      , FunctionTreeNodeType.AuthLdapCardInformationWriteSetting _
                                                      , FunctionTreeNodeType.AdminIpFilterMainRootType _
                                                      , FunctionTreeNodeType.AdminPacketFilteringSetting _
                                                      , FunctionTreeNodeType.AuthServerGroupInfo _
                                                      , FunctionTreeNodeType.AuthICCServerGroupInfoList _
                                                      , FunctionTreeNodeType.AuthICCServerGroupServerInfoList _
                                                      , FunctionTreeNodeType.AuthSimpleServerGroupInfoList _
                                                      , FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList _
                                                      , FunctionTreeNodeType.AuthRootTypeVLAN _
                                                      , FunctionTreeNodeType.AuthUserTypeVLAN _
                                                      , FunctionTreeNodeType.AddressRootTypeVLAN _
                                                      , FunctionTreeNodeType.AddressSpeedDialTypeVLAN _
                                                      , FunctionTreeNodeType.AddressGroupTypeVLAN _
                                                      , FunctionTreeNodeType.AddressProgramTypeVLAN _
                                                      , FunctionTreeNodeType.AuthDeviceInfoTypeVLAN _
                                                      }

      ' The label array gets one slot per entry in FunctionValueArray, because New String(n)
      ' yields indices 0 through n. Every label below is stored at the numeric value of its
      ' FunctionTreeNodeType, so each value used as an index must be no larger than that upper
      ' bound or the assignment throws IndexOutOfRangeException. A new node type therefore has to
      ' be added to FunctionValueArray as well as given a label here, so that the array grows to
      ' cover it.
      FunctionStringArray = New String(FunctionValueArray.GetUpperBound(0)) {}
      ' Labels are placed by enum value, not by position in FunctionValueArray, so the order of
      ' these assignments does not matter. Any node type that is not assigned below keeps Nothing
      ' as its label.
      FunctionStringArray(FunctionTreeNodeType.DeviceInfoRootType) = CResource.GetResource("TreeItem_DeviceInfo", "", "")
      ' Device information labels. DeviceInOutputType belongs to this group in FunctionValueArray,
      ' but its label is assigned further down. Because every entry is written by enum value,
      ' where an assignment sits in this list only affects readability, not the result.
      FunctionStringArray(FunctionTreeNodeType.DeviceSystemType) = CResource.GetResource("TreeItem_SystemInfo", "", "")
      ' Every GetResource call in this method passes the key as the first argument and two empty
      ' strings after it. The label therefore depends only on the key text written on each line.
      FunctionStringArray(FunctionTreeNodeType.DeviceCounterType) = CResource.GetResource("TreeItem_CounterInfo", "", "")
      ' Resource keys do not always follow the node type name. AuthAccountType reads
      ' TreeItem_TrackSetting, for example. When changing a label, find the entry by its node
      ' type, not by a key name that looks similar.
      FunctionStringArray(FunctionTreeNodeType.AuthRootType) = CResource.GetResource("TreeItem_AuthSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthAccountType) = CResource.GetResource("TreeItem_TrackSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthUserType) = CResource.GetResource("TreeItem_UserSetting", "", "")
      ' Address book labels. The root and its children each have their own key, and each VLAN
      ' variant further down has a separate key with a VLAN suffix. Changing a text here does not
      ' change the VLAN tree's text.
      FunctionStringArray(FunctionTreeNodeType.AddressRootType) = CResource.GetResource("TreeItem_AddressInfo", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressSpeedDialType) = CResource.GetResource("TreeItem_AddressSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressGroupType) = CResource.GetResource("TreeItem_GroupSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressProgramType) = CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
      ' AddressPageName and AuthProhibitionSetting are listed among the address entries here but
      ' come much later in FunctionValueArray. Indexing by value makes that difference harmless.
      FunctionStringArray(FunctionTreeNodeType.AddressPageName) = CResource.GetResource("TreeItem_PageNameSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthProhibitionSetting) = CResource.GetResource("TreeItem_ProhibitionSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressTitleType) = CResource.GetResource("TreeItem_TitleSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressTextType) = CResource.GetResource("TreeItem_TextSetting", "", "")
      ' AddressPrefixSuffixType is labelled from the TreeItem_PrefixSetting key. The key has no
      ' suffix part, so the resource text alone decides whether both appear on screen.
      FunctionStringArray(FunctionTreeNodeType.AddressPrefixSuffixType) = CResource.GetResource("TreeItem_PrefixSetting", "", "")
      ' The LDAP server and simple-authentication entries of the authentication tree. Their
      ' alternate-server counterparts are labelled in the second authentication block below.
      FunctionStringArray(FunctionTreeNodeType.AuthLdapServerSetting) = CResource.GetResource("TreeItem_AuthLdapServerSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.PrintEasyAuthentication) = CResource.GetResource("TreeItem_PrintEasyAuthentication", "", "")
      ' The card information write setting entry appears late in FunctionValueArray. Its label is
      ' still stored at its own enum value, as every other label is.
      FunctionStringArray(FunctionTreeNodeType.AuthLdapCardInformationWriteSetting) = CResource.GetResource("TreeItem_CardInformationWriteSetting", "", "") '20200203 Add
      ' BoxInfo gets its label here. BoxList and AdminBoxSettingType use separate keys further
      ' down, so the three box-related nodes can show different texts.
      FunctionStringArray(FunctionTreeNodeType.BoxInfo) = CResource.GetResource("TreeItem_BoxInfo", "", "")
      ' The administrator settings root. Its child nodes are the many Admin entries that follow
      ' and are scattered through the rest of this method.
      FunctionStringArray(FunctionTreeNodeType.AdminRootType) = CResource.GetResource("TreeItem_AdminSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminOnLineSupportType) = CResource.GetResource("TreeItem_OnLineSupport", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminScanType) = CResource.GetResource("TreeItem_Scan", "", "")
      ' The fax root and the second fax line. The third and fourth lines are labelled much later
      ' with keys TreeItem_FaxMultiLine3 and TreeItem_FaxMultiLine4, which follow the same naming
      ' pattern.
      FunctionStringArray(FunctionTreeNodeType.AdminFaxRootType) = CResource.GetResource("TreeItem_FaxRoot", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminFaxMultiLine2Type) = CResource.GetResource("TreeItem_FaxMultiLine2", "", "")
      ' The security root label. The IP filter, IPsec and S/MIME nodes get their own labels in
      ' other places, and nothing in this method links them to this root.
      FunctionStringArray(FunctionTreeNodeType.AdminSecurityRootType) = CResource.GetResource("TreeItem_SecurityRoot", "", "")
      ' The power management root and its four child entries, up to AdminLearningTimer.
      ' AdminLearningTimer also marks where the icon loop below stops. Node types up to and
      ' including it can get an icon, and those after it cannot.
      FunctionStringArray(FunctionTreeNodeType.AdminPowerManageRootType) = CResource.GetResource("TreeItem_PowerManageRoot", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminSleepSettingType) = CResource.GetResource("TreeItem_SleepSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminWeeklySettingType) = CResource.GetResource("TreeItem_WeeklySetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminLearningTimer) = CResource.GetResource("TreeItem_LearningTimer", "", "")
      ' The operating day setting is the last power management child in this list. The icon loop's
      ' upper bound is AdminLearningTimer, not this entry.
      FunctionStringArray(FunctionTreeNodeType.AdminOperatingDaySettingType) = CResource.GetResource("TreeItem_OperatingDaySetting", "", "")
      ' The network root label. The DNS, RAW, filter and protocol entries that follow are its
      ' children in FunctionValueArray.
      FunctionStringArray(FunctionTreeNodeType.AdminNetworkRootType) = CResource.GetResource("TreeItem_NetworkRoot", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminDnsType) = CResource.GetResource("TreeItem_Dns", "", "")
      ' RAW port entry. The IP filter block comes next, with a main root label added above the
      ' older IPv4 filter root.
      FunctionStringArray(FunctionTreeNodeType.AdminRawType) = CResource.GetResource("TreeItem_Raw", "", "")
      ' ADD Start 2017/12/22
      FunctionStringArray(FunctionTreeNodeType.AdminIpFilterMainRootType) = CResource.GetResource("TreeItem_IpFilterRootMain", "", "")
      ' Packet filtering and the main filter root both sit near the end of FunctionValueArray.
      ' They still need values within the array's upper bound for these assignments to succeed.
      FunctionStringArray(FunctionTreeNodeType.AdminPacketFilteringSetting) = CResource.GetResource("TreeItem_PacketFilteringSetting", "", "") ' 2017/12/12
      ' ADD End
      FunctionStringArray(FunctionTreeNodeType.AdminIpFilterRootType) = CResource.GetResource("TreeItem_IpFilterRoot", "", "")
      ' The IPv4 admission and rejection keys are read again below for the IPv6 filter nodes.
      ' Changing these resource texts changes both trees.
      FunctionStringArray(FunctionTreeNodeType.AdminIpFilterAdmissionType) = CResource.GetResource("TreeItem_IpFilterAdmission", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminIpFilterRejectionType) = CResource.GetResource("TreeItem_IpFilterRejection", "", "")
      'ADD START 2018/02/26 NW単体対応
      FunctionStringArray(FunctionTreeNodeType.AdminIpv6FilterRootType) = CResource.GetResource("TreeItem_Ipv6FilterRoot", "", "")
      ' The IPv6 admission and rejection nodes reuse the IPv4 resource keys, so both filter trees
      ' show the same text for these two entries.
      FunctionStringArray(FunctionTreeNodeType.AdminIpv6FilterAdmissionType) = CResource.GetResource("TreeItem_IpFilterAdmission", "", "")
      ' The IPv6 filter root has its own key, unlike its two children, so the two filter roots can
      ' still be told apart in the tree.
      FunctionStringArray(FunctionTreeNodeType.AdminIpv6FilterRejectionType) = CResource.GetResource("TreeItem_IpFilterRejection", "", "")
      'ADD END 2018/02/26 NW単体対応
      'Ver2 認証 ADD 2018/11/29
      FunctionStringArray(FunctionTreeNodeType.AuthJobExecution) = CResource.GetResource("TreeItem_JobExecution", "", "")
      ' The second authentication block covers job execution, strengthened authentication and the
      ' three alternate external server entries. All of them sit near the end of
      ' FunctionValueArray.
      FunctionStringArray(FunctionTreeNodeType.AuthStrengthenAuthSetting) = CResource.GetResource("TreeItem_StrengthenAuthSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthAlternateServerSetting) = CResource.GetResource("TreeItem_AlternateExternalServer", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthLdapIcAlternateExternalServer) = CResource.GetResource("TreeItem_LdapICAlternateExternalServer", "", "")
      ' The enum member name and the resource key are spelled differently here. Each one must
      ' match its own definition exactly, whatever the other says.
      FunctionStringArray(FunctionTreeNodeType.AuthPrintEasyAuthAkternateExternalServer) = CResource.GetResource("TreeItem_PrintEasyAuthAlternateExternalServer", "", "") '20200203
      '-------------------------------------
      FunctionStringArray(FunctionTreeNodeType.AdminIppType) = CResource.GetResource("TreeItem_Ipp", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminFtpType) = CResource.GetResource("TreeItem_Ftp", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminSnmpType) = CResource.GetResource("TreeItem_Snmp", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminSmbType) = CResource.GetResource("TreeItem_Smb", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminBonjourType) = CResource.GetResource("TreeItem_Bonjour", "", "")
      ' The LDAP root and five numbered server entries. Each server has its own key, so adding a
      ' sixth server needs a new node type, an entry in FunctionValueArray and a new key.
      FunctionStringArray(FunctionTreeNodeType.AdminLdapType) = CResource.GetResource("TreeItem_Ldap", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminLdapServer1Type) = CResource.GetResource("TreeItem_LdapServer1", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminLdapServer2Type) = CResource.GetResource("TreeItem_LdapServer2", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminLdapServer3Type) = CResource.GetResource("TreeItem_LdapServer3", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminLdapServer4Type) = CResource.GetResource("TreeItem_LdapServer4", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminLdapServer5Type) = CResource.GetResource("TreeItem_LdapServer5", "", "")
      ' AdminEMailSmtpType and the AdminEmailSmtpSettingType below are distinct enum members with
      ' distinct keys. Visual Basic ignores case in names, so only the extra "Setting" keeps the
      ' two identifiers apart.
      FunctionStringArray(FunctionTreeNodeType.AdminEMailSmtpType) = CResource.GetResource("TreeItem_EMailSmtp", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminEMailPopType) = CResource.GetResource("TreeItem_EMailPop", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminTcpSocketType) = CResource.GetResource("TreeItem_TcpSocket", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminTimeCompensationType) = CResource.GetResource("TreeItem_TimeCompensation", "", "")
      ' AuthModeServerType reads TreeItem_AuthModeServer. AuthModeServerDetailType is listed in
      ' FunctionValueArray but never labelled, so it keeps Nothing.
      FunctionStringArray(FunctionTreeNodeType.AuthModeServerType) = CResource.GetResource("TreeItem_AuthModeServer", "", "")
      ' The network fax entry. The S/MIME, SMTP, reference group, IPv6 address and IPsec settings
      ' follow, each with a key matching its own name.
      FunctionStringArray(FunctionTreeNodeType.AdminNetworkFaxSettingType) = CResource.GetResource("TreeItem_NetworkFaxSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminSmimeSettingType) = CResource.GetResource("TreeItem_SmimeSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminEmailSmtpSettingType) = CResource.GetResource("TreeItem_EmailSmtpSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminReferenceGroupSettingType) = CResource.GetResource("TreeItem_ReferenceGroupSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminIpV6AddressSettingType) = CResource.GetResource("TreeItem_IpV6AddressSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminIpSecSettingType) = CResource.GetResource("TreeItem_IpSecSetting", "", "")
      ' The WebDAV server and client entries use separate keys, which keeps their labels
      ' independent.
      FunctionStringArray(FunctionTreeNodeType.AdminWebDavServerSettingType) = CResource.GetResource("TreeItem_WebDavServerSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminWebDavSettingType) = CResource.GetResource("TreeItem_WebDavSetting", "", "")
      ' The web service entries. The print and scan services follow as separate nodes with their
      ' own keys.
      FunctionStringArray(FunctionTreeNodeType.AdminWebServiceSettingType) = CResource.GetResource("TreeItem_WebServiceSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminPrintServiceSettingType) = CResource.GetResource("TreeItem_PrintServiceSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminScanServiceSettingType) = CResource.GetResource("TreeItem_ScanServiceSetting", "", "")
      ' This key drops the word Setting that the node type name carries. It must match the
      ' resource file exactly as written.
      FunctionStringArray(FunctionTreeNodeType.AdminDistributedScanSettingType) = CResource.GetResource("TreeItem_DistributedScan", "", "")
      ' These keys are looked up exactly as written, doubled prefix included, so the resource file
      ' must contain the same names. Renaming them here without changing the resources would break
      ' the lookup.
      FunctionStringArray(FunctionTreeNodeType.AdminDpwsExtensionType) = CResource.GetResource("TreeItem_TreeItem_DpwsExtension", "", "")
      ' The three proxy entries are numbered in both the enum and the key. Each must exist in the
      ' resources as written.
      FunctionStringArray(FunctionTreeNodeType.AdminProxySetting1) = CResource.GetResource("TreeItem_TreeItem_ProxySetting1", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminProxySetting2) = CResource.GetResource("TreeItem_TreeItem_ProxySetting2", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminProxySetting3) = CResource.GetResource("TreeItem_TreeItem_ProxySetting3", "", "")
      ' The single sign-on label ends the administrator network block. The assignments below mix
      ' several trees.
      FunctionStringArray(FunctionTreeNodeType.AdminSingleSignOnType) = CResource.GetResource("TreeItem_SingleSignOnSetting", "", "")

      ' DeviceInOutputType is the third entry of FunctionValueArray, yet its label is set only
      ' here. This is valid because the index comes from the enum value.
      FunctionStringArray(FunctionTreeNodeType.DeviceInOutputType) = CResource.GetResource("TreeItem_InOutputDevice_Setting", "", "")

      ' AuthDeviceInfoType and its VLAN variant near the end of this method use different keys, so
      ' the two trees can show different texts.
      FunctionStringArray(FunctionTreeNodeType.AuthDeviceInfoType) = CResource.GetResource("TreeItem_AuthDeviceInfo", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminBoxSettingType) = CResource.GetResource("TreeItem_Box_Setting", "", "")
      ' AdminModeSettingType is not among the entries of FunctionValueArray. This assignment still
      ' works only while its numeric value stays within the array's upper bound; a larger value
      ' throws IndexOutOfRangeException.
      FunctionStringArray(FunctionTreeNodeType.AdminModeSettingType) = CResource.GetResource("TreeItem_AuthModeServerSetting", "", "")
      ' The panel, application key and soft key entries each have their own key and appear at
      ' different places in FunctionValueArray.
      FunctionStringArray(FunctionTreeNodeType.AdminPanelSettingType) = CResource.GetResource("TreeItem_PanelSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminAppKeySettingType) = CResource.GetResource("TreeItem_AppKeySetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminSoftKeySettingType) = CResource.GetResource("TreeItem_SoftKeySetting", "", "")
      ' The common paper handling entry is one of the last administrator nodes in
      ' FunctionValueArray. Its label is still stored at its enum value.
      FunctionStringArray(FunctionTreeNodeType.AdminCommonPaperHandling) = CResource.GetResource("TreeItem_CommonPaperHandling", "", "") '20200203 Add
      ' BoxList and BoxInfo are separate node types. Only BoxInfo falls in the middle of
      ' FunctionValueArray.
      FunctionStringArray(FunctionTreeNodeType.BoxList) = CResource.GetResource("TreeItem_BoxList", "", "")
      'ADD Start 20200203
      FunctionStringArray(FunctionTreeNodeType.AndroidPanel) = CResource.GetResource("TreeItem_AndroidPanel", "", "")
      FunctionStringArray(FunctionTreeNodeType.AdminFaxSendAuthType) = CResource.GetResource("TreeItem_FaxSendAuth", "", "")
      ' The registered application root reads TreeItem_AppName and its list node reads
      ' TreeItem_AppList. Both are keyed by their own enum values.
      FunctionStringArray(FunctionTreeNodeType.RegApp) = CResource.GetResource("TreeItem_AppName", "", "")
      FunctionStringArray(FunctionTreeNodeType.RegApp_List) = CResource.GetResource("TreeItem_AppList", "", "")

      ' The loop writes six labels, i from 0 to 5. All six share one resource text and differ only
      ' by the number appended to it.
      For i As Integer = 0 To 5
        ' This assumes six consecutive enum values starting at RegApp_Group1. Each label is the
        ' TreeItem_Group text with a 1-based number appended. For example, i = 2 writes index
        ' RegApp_Group1 + 2 with the group text followed by "3". Reordering or inserting members
        ' in that range of the enum would shift which nodes receive these labels.
        FunctionStringArray(FunctionTreeNodeType.RegApp_Group1 + i) = CResource.GetResource("TreeItem_Group", "", "") + (i + 1).ToString
      Next i
      'ADD End 20200203
      FunctionStringArray(FunctionTreeNodeType.AdminFaxMultiLine3Type) = CResource.GetResource("TreeItem_FaxMultiLine3", "", "")
      ' The third and fourth fax lines complete the set started by AdminFaxMultiLine2Type. No
      ' line-1 entry is labelled in this method.
      FunctionStringArray(FunctionTreeNodeType.AdminFaxMultiLine4Type) = CResource.GetResource("TreeItem_FaxMultiLine4", "", "")
      ' The extension server and server down entries use the ExtServerSetting and ServerDownLimit
      ' keys. TempAttestationSetting reads TreeItem_AuthenticationCash, so the key names again
      ' differ from the node names.
      FunctionStringArray(FunctionTreeNodeType.ExtensionServerSetting) = CResource.GetResource("TreeItem_ExtServerSetting", "", "")
      FunctionStringArray(FunctionTreeNodeType.TempAttestationSetting) = CResource.GetResource("TreeItem_AuthenticationCash", "", "")
      FunctionStringArray(FunctionTreeNodeType.ExtensionServerDown) = CResource.GetResource("TreeItem_ServerDownLimit", "", "")

      ' The server group entries. Each ICC and simple group has one list node for the groups and
      ' one for the servers in a group, and each of those four has its own key.
      FunctionStringArray(FunctionTreeNodeType.AuthServerGroupInfo) = CResource.GetResource("TreeItem_ServerGroupInfo", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthICCServerGroupInfoList) = CResource.GetResource("TreeItem_ICCServerGroupList", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthICCServerGroupServerInfoList) = CResource.GetResource("TreeItem_ICCServerGroupServerList", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthSimpleServerGroupInfoList) = CResource.GetResource("TreeItem_SimpleServerGroupList", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList) = CResource.GetResource("TreeItem_SimpleServerGroupServerList", "", "")

      ' VLAN variants of the authentication and address nodes. Each reads a key with a VLAN
      ' suffix. AuthAccountType has no VLAN variant in FunctionValueArray, so the VLAN
      ' authentication tree has no label for it.
      FunctionStringArray(FunctionTreeNodeType.AuthRootTypeVLAN) = CResource.GetResource("TreeItem_AuthInformationVLAN", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthUserTypeVLAN) = CResource.GetResource("TreeItem_UserSettingVLAN", "", "")
      FunctionStringArray(FunctionTreeNodeType.AuthDeviceInfoTypeVLAN) = CResource.GetResource("TreeItem_AuthDeviceInfoVLAN", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressRootTypeVLAN) = CResource.GetResource("TreeItem_AddressInfoVLAN", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressSpeedDialTypeVLAN) = CResource.GetResource("TreeItem_AddressSettingVLAN", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressGroupTypeVLAN) = CResource.GetResource("TreeItem_GroupSettingVLAN", "", "")
      FunctionStringArray(FunctionTreeNodeType.AddressProgramTypeVLAN) = CResource.GetResource("TreeItem_ProgramKeySettingVLAN", "", "")

      ' The node array has the same length as the label array, so one node type value indexes both
      ' arrays.
      FunctionNodeArray = New TreeNode(FunctionValueArray.GetUpperBound(0)) {}

      ' Holds the icon path built on each pass of the loop. Only a path that names an existing
      ' file is loaded.
      Dim strIconFile As String = ""
      ' The PictureBox is only used to load image files; its Image property is replaced on each
      ' Load call.
      Dim pct As New PictureBox

      ' アイコンイメージ取得処理
      If IconImageLst Is Nothing Then
        ' The image list is created only on the first call and then shared across calls. A later
        ' call appends another set of images to the existing list rather than replacing it. The
        ' 16x16 size is set only when the list is created, and the image list scales every added
        ' image to that size.
        IconImageLst = New ImageList
        ' サイズの設定
        IconImageLst.ImageSize = New System.Drawing.Size(16, 16)
      End If


      ' Any exception inside the loop, such as an unreadable or invalid PNG or a device of
      ' Nothing, ends the loop silently. Images added before the failure stay in the list, and
      ' later indices get no icon.
      Try
        ' イメージリストのハンドルを作成し、追加したイメージをリスト側に複製させる
        Dim hImageList As IntPtr = IconImageLst.Handle
        ' Icons are looked up only for node type values 1 through AdminLearningTimer, so index 0
        ' and every value above AdminLearningTimer never get an icon from this loop. Each image is
        ' stored under its index as a string key, so the key for a node's icon is its numeric enum
        ' value. A missing file leaves no entry for that key.
        For intIndex As Integer = 1 To FunctionTreeNodeType.AdminLearningTimer
          ' The result of getIconFilePath is appended directly after "Icon", so it must begin with
          ' a backslash to name a model subfolder; an empty result points at the Icon folder
          ' itself. myDataFolderPath must end with a separator. For example, index 5 with a result
          ' of "\X" gives "<data>Define\IT6Ph233Plugin\IconX\ID5.png" and key "5".
          strIconFile = _
            myDataFolderPath & "Define\IT6Ph233Plugin\Icon" & getIconFilePath(device.SysObjectId) & "\ID" & intIndex.ToString & ".png"

          ' ツールバーにアイコン画像がある場合に処理を続行
          If System.IO.File.Exists(strIconFile) Then
            ' アイコン画像読込
            pct.Load(strIconFile)

            ' イメージリストにイメージの追加
            '取得したイメージをイメージリストに設定
            IconImageLst.Images.Add(intIndex.ToString, pct.Image)
            ' The loaded bitmap is released as soon as it has been added. Setting Image to Nothing
            ' on the next line keeps the Finally block from releasing the same bitmap a second
            ' time.
            pct.Image.Dispose()
            pct.Image = Nothing
          End If
        Next
      Catch
      Finally
        ' An image is still attached here only when an exception struck after Load and before the
        ' release inside the loop. That leftover image is released here.
        If pct.Image IsNot Nothing Then
          pct.Image.Dispose()
        End If
        ' The PictureBox is released on every path, whether the loop finished or stopped on an
        ' exception. The image list is unaffected and stays in the field for later calls.
        pct.Dispose()
        pct = Nothing
      End Try
    End Sub
  End Class
End Namespace
