''' <summary>
''' Types shared by the plugin. FunctionTreeNodeType numbers the nodes of the device window's
''' function tree; each value is the node's position in CParameterInfo.FunctionValueArray and equals
''' the matching CParameterInfo.TreeItem_* constant, so one number indexes the node, its label and
''' its MDI view.
''' </summary>
Public Module CIT6Ph233PluginTypes

    Public Enum FunctionTreeNodeType
        DeviceInfoRootType = 0
        DeviceSystemType
        DeviceInOutputType
        DeviceCounterType
        AuthRootType
        AuthAccountType
        AuthUserType
        AddressRootType
        AddressSpeedDialType
        AddressGroupType
        AddressProgramType
        AddressTitleType
        AddressTextType
        AddressPrefixSuffixType
        BoxInfo
        AdminRootType
        AdminOnLineSupportType
        AdminScanType
        AdminFaxRootType
        AdminFaxMultiLine2Type
        AdminSecurityRootType
        AdminPowerManageRootType
        AdminSleepSettingType
        AdminWeeklySettingType
        AdminLearningTimer
        AdminOperatingDaySettingType
        AdminNetworkRootType
        AdminDnsType
        AdminRawType
        AdminIpFilterRootType
        AdminIpFilterAdmissionType
        AdminIpFilterRejectionType
        AdminNetWareType
        AdminIppType
        AdminFtpType
        AdminSnmpType
        AdminSmbType
        AdminAppleTalkType
        AdminBonjourType
        AdminLdapType
        AdminLdapServer1Type
        AdminLdapServer2Type
        AdminLdapServer3Type
        AdminLdapServer4Type
        AdminLdapServer5Type
        AdminEMailSmtpType
        AdminEMailPopType
        AdminTcpSocketType
        AdminTimeCompensationType
        AuthModeServerType
        AdminNetworkFaxSettingType
        AdminSmimeSettingType
        AdminEmailSmtpSettingType
        AdminReferenceGroupSettingType
        AdminIpV6AddressSettingType
        AdminIpSecSettingType
        AdminWebDavServerSettingType
        AdminWebDavSettingType
        AdminWebServiceSettingType
        AdminPrintServiceSettingType
        AdminScanServiceSettingType
        AdminDistributedScanSettingType
        AdminDpwsExtensionType
        AdminProxySetting1
        AdminProxySetting2
        AdminProxySetting3
        AdminSingleSignOnType
        AuthDeviceInfoType
        AddressPageName
        AuthProhibitionSetting
        AuthLdapServerSetting
        PrintEasyAuthentication
        AuthModeServerDetailType
        AdminBoxSettingType
        AdminPanelSettingType
        AdminAppKeySettingType
        BoxList
        AndroidPanel
        AdminFaxSendAuthType
        RegApp
        RegApp_List
        Group1
        Group2
        Group3
        Group4
        Group5
        Group6
        AdminFaxMultiLine3Type
        AdminFaxMultiLine4Type
        ExtensionServerSetting
        TempAttestationSetting
        ExtensionServerDown
        AdminIpv6FilterRootType
        AdminIpv6FilterAdmissionType
        AdminIpv6FilterRejectionType
        AdminSoftKeySettingType
        AuthJobExecution
        AuthAlternateServerSetting
        AuthLdapIcAlternateExternalServer
        AuthPrintEasyAuthAkternateExternalServer
        AuthStrengthenAuthSetting
        AdminCommonPaperHandling
        AuthLdapCardInformationWriteSetting
        AdminIpFilterMainRootType
        AdminPacketFilteringSetting
        AuthServerGroupInfo
        AuthICCServerGroupInfoList
        AuthICCServerGroupServerInfoList
        AuthSimpleServerGroupInfoList
        AuthSimpleServerGroupServerInfoList
        AuthRootTypeVLAN
        AuthUserTypeVLAN
        AddressRootTypeVLAN
        AddressSpeedDialTypeVLAN
        AddressGroupTypeVLAN
        AddressProgramTypeVLAN
        AuthDeviceInfoTypeVLAN
        ' Other names of the nodes above.
        AdminModeSettingType = AuthModeServerDetailType
        RegApp_Group1 = Group1
        IdentUserAuthInfoSet = AuthRootType
        IdentUserReg = AuthUserType
        IdentCardReg = AuthDeviceInfoType
    End Enum

End Module
