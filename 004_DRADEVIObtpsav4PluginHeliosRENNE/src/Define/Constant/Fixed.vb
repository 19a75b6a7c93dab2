''' Stands in for the definition constants the validator and the screens share: one enum per
''' checked area (its members name the items an error can point at), the error kinds (ERR_STATUS)
''' and the areas themselves (CATEGORY, named like the area enums so an error item finds its area).
Namespace Define.Constant.Fixed

    ''' <summary>
    ''' Error kinds a check can report. No member has an explicit value, so the numbers count up
    ''' from 0 in the order written: Necessary is 0, EnumValue is 7, Duplicat is 12 and
    ''' EmpowermentAuthorityCombinationUnmatch is 18. An ERR_STATUS variable that was never assigned
    ''' holds 0 and therefore reads as Necessary, not as "no error". Add new kinds only at the end.
    ''' Inserting or reordering a member shifts every later value, and that breaks anything that
    ''' stored, sent or compared these numbers.
    ''' </summary>
    Public Enum ERR_STATUS
        ''' <summary>
        ''' Being value 0, Necessary is also the kind a default-initialised ERR_STATUS field or
        ''' array element carries. Code that has to tell "not checked yet" apart from "required item
        ''' missing" cannot rely on this enum alone.
        ''' </summary>
        Necessary
        MinLength
        ''' <summary>
        ''' The Min/Max pairs come in two forms, MinLength/MaxLength at 1 and 2 and
        ''' MinValue/MaxValue at 3 and 4. SERVERDOWNLIMIT below reuses the words Necessary, Numeric,
        ''' MinValue and MaxValue as suffixes of its own member names.
        ''' </summary>
        MaxLength
        MinValue
        MaxValue
        Numeric
        Type
        EnumValue
        FormatPattern
        System
        PasswordAgreement
        StrFixLength
        ''' <summary>
        ''' Duplicat is spelled this way in the enum. [Enum].Parse or ToString on ERR_STATUS only
        ''' round-trips with this exact spelling, so any name written elsewhere for this kind has to
        ''' match it letter for letter.
        ''' </summary>
        Duplicat
        ''' <summary>
        ''' TRACK_NAME_WORD and USER_NAME_WORD, at 13 and 14, are in upper case unlike the other
        ''' kinds. ToString returns them exactly so, which matters wherever a kind's name is used as
        ''' text.
        ''' </summary>
        TRACK_NAME_WORD
        USER_NAME_WORD
        CheckPassword
        TimeFormat
        AuthSystemSetting
        ''' <summary>
        ''' This is the last kind, with value 18. A kind added after it takes 19 and leaves all
        ''' existing values unchanged.
        ''' </summary>
        EmpowermentAuthorityCombinationUnmatch
    End Enum

    ''' <summary>
    ''' There is one member per area enum. Each of the 53 names here equals the name of an enum
    ''' declared below in this namespace, so renaming either side alone breaks that match. Values
    ''' run from WEBDAVSERVER = 0 to WORKING_DAY_SETTING = 52 in the order written here. That order
    ''' is not the order in which the area enums are declared, so a category's number tells nothing
    ''' about where its enum sits.
    ''' </summary>
    Public Enum CATEGORY
        ''' <summary>
        ''' The first six members, WEBDAVSERVER through AUTH_CASHDATA_LIST, come before the
        ''' alphabetical run that starts at ABBR. WEBDAVSERVER, as value 0, is also what an
        ''' unassigned CATEGORY variable holds.
        ''' </summary>
        WEBDAVSERVER
        SERVERDOWNLIMIT
        SNMP
        ROW_PORT
        TCPIP_GENERAL
        AUTH_CASHDATA_LIST
        ''' <summary>
        ''' ABBR is 6 because six members come before it. Appending a new area at the end keeps all
        ''' of these numbers. Slotting it in alphabetically would shift every later category by one,
        ''' for example PROGRAM_KEY from 35 to 36.
        ''' </summary>
        ABBR
        ADDRESSRANGE
        ADMIN
        ANDROIDPANEL
        APPGROUP
        APPKEY
        AUTH_COUNTER
        AUTH_SETTING
        ''' <summary>
        ''' The six AUTH_SETTING_* members, 14 to 19, must match their enums character for
        ''' character. The ICC and SIMPLE families each have a group enum and a group-server enum,
        ''' and SERVER_INFO and SERVER_GROUP_INFO stand apart from them.
        ''' </summary>
        AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO
        AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO
        AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
        AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO
        AUTH_SETTING_SERVER_GROUP_INFO
        AUTH_USER_SETTING
        BONJOUR
        BOX
        DATE_TIME
        FAX
        FILTERING
        FTP_CLIENT
        IPP
        LDAP
        MAIL_RECEIVE
        MAIL_RECEIVE_SMTP
        MAIL_SEND
        NETWORK_FAX
        NTP
        POWER
        ''' <summary>
        ''' PROGRAM_KEY has value 35 here. Its item enum is the largest in this namespace, with 224
        ''' members.
        ''' </summary>
        PROGRAM_KEY
        PROXYSETTING
        REFER_LICENCE
        REGAPPLIST
        SCAN
        SMIME
        SOFTKEY
        SYSTEM
        TCPIP_GENERAL_IPSEC
        TCPIP_GENERAL_IPV6
        TCP_SOCKET
        TRACK_COUNTER
        TRACK_SETTING
        WEBDAV
        WEBSERVICE
        WEEKLY_TIMER
        WINDOWS_NETWORK
        ''' <summary>
        ''' This is the last area, with value 52. A new area belongs after it and needs an enum with
        ''' the same name among those below.
        ''' </summary>
        WORKING_DAY_SETTING
    End Enum

    ''' <summary>
    ''' This enum has 67 items, valued 0 to 66. Member names join the parts of a setting path with
    ''' underscores, as in SendConfiguration_AddressInfo_FtpServerMode_PortNo. Many names also
    ''' appear in PROGRAM_KEY but at other positions. SendConfiguration_AddressInfo_SendMode is 1
    ''' here and 46 there, so an item carried between the two areas has to be matched by name, not
    ''' by number.
    ''' </summary>
    Public Enum ABBR
        ''' <summary>
        ''' AbbrNo is value 0, so it is also the item an unassigned ABBR variable points at.
        ''' </summary>
        AbbrNo
        SendConfiguration_AddressInfo_SendMode
        SendConfiguration_AddressInfo_BoxMode_BoxID
        SendConfiguration_AddressInfo_BoxMode_Name
        SendConfiguration_AddressInfo_BoxMode_Password
        SendConfiguration_AddressInfo_FtpServerMode_PortNo
        ''' <summary>
        ''' Name follows five SendConfiguration members, so its value is 6. Members are not grouped
        ''' by path prefix: Name, Furigana, SearchKey and WellUse at 6 to 9 sit between
        ''' SendConfiguration items, and only the written order fixes the values.
        ''' </summary>
        Name
        Furigana
        SearchKey
        WellUse
        SendConfiguration_SendGroup
        SendConfiguration_NotificationMode_Notification
        SendConfiguration_NotificationMode_EmailMode_ToInfo
        SendConfiguration_EmailInfo_SubjectNo
        SendConfiguration_EmailInfo_ContentsNo
        SendConfiguration_AddressInfo_EmailMode_ToInfo
        SendConfiguration_AddressInfo_FtpServerMode_Address
        SendConfiguration_AddressInfo_FtpServerMode_Folder
        SendConfiguration_AddressInfo_FtpServerMode_Anonymous
        SendConfiguration_AddressInfo_FtpServerMode_User
        SendConfiguration_AddressInfo_FtpServerMode_Password
        SendConfiguration_AddressInfo_FtpServerMode_Proxy
        SendConfiguration_AddressInfo_FtpServerMode_Passive
        SendConfiguration_AddressInfo_SmbMode_Host
        SendConfiguration_AddressInfo_SmbMode_User
        SendConfiguration_AddressInfo_SmbMode_Password
        SendConfiguration_AddressInfo_SmbMode_Folder
        SendConfiguration_AddressInfo_FaxMode_PhoneNumber
        SendConfiguration_AddressInfo_IfaxMode_ToInfo
        SendConfiguration_AddressInfo_AbbrNo
        SendConfiguration_AddressInfo_GroupAbbrNo
        SendConfiguration_AddressInfo_SipFaxMode_PhoneNumber
        SendConfiguration_AddressInfo_IPAddressFaxMode_Address
        SendConfiguration_AddressInfo_IPAddressFaxMode_PortNo
        SendConfiguration_AddressInfo_WebDavMode_User
        SendConfiguration_AddressInfo_WebDavMode_Password
        SendConfiguration_AddressInfo_WebDavMode_Folder
        SendConfiguration_AddressInfo_WebDavMode_Address
        SendConfiguration_AddressInfo_WebDavMode_PortNo
        SendConfiguration_AddressInfo_WebDavMode_Proxy
        SendConfiguration_AddressInfo_WebDavMode_Ssl
        SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
        SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
        SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
        SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
        SendConfiguration_AddressInfo_IPFaxT38_LineSetting
        ''' <summary>
        ''' The FaxConfiguration items start here at value 46 and run to the end of the enum at 66.
        ''' </summary>
        FaxConfiguration_FaxCommonMode_FaxCapability
        FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
        FaxConfiguration_FaxCommonMode_CommLine_Line
        FaxConfiguration_FaxCommonMode_Overseas
        FaxConfiguration_FaxCommonMode_Ecm
        FaxConfiguration_FaxCommonMode_V34Modem
        FaxConfiguration_FaxCommonMode_InOutSide_Enable
        FaxConfiguration_FaxCommonMode_InOutSide_Side
        FaxConfiguration_FaxCommonMode_NumberOfOriginal
        FaxConfiguration_FaxCommonMode_Check
        ''' <summary>
        ''' The Ifax capability block runs from 56 to 66. Its PaperCapability part has only the A4
        ''' width member here, while PROGRAM_KEY also lists B4 and A3 widths.
        ''' </summary>
        FaxConfiguration_IfaxMode_Capability_IfaxCapability
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600
        FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
        FaxConfiguration_IfaxMode_Capability_Compression_Mh
        FaxConfiguration_IfaxMode_Capability_Compression_Mr
        FaxConfiguration_IfaxMode_Capability_Compression_Mmr
        ''' <summary>
        ''' This is the last ABBR item, with value 66. New items go after it so that the earlier
        ''' values keep their numbers.
        ''' </summary>
        FaxConfiguration_IfaxMode_Capability_Compression_Jbig
    End Enum

    ''' <summary>
    ''' This enum has ten items, 0 to 9: Index is 0 and Address is 9. Each address form (IPv4 start
    ''' and end, IPv6, MAC) has its own member next to the plain Address, so an error can name the
    ''' exact address field of a range entry.
    ''' </summary>
    Public Enum ADDRESSRANGE
        Index
        EnableDisable
        Bound
        Permission
        AddressType
        AddressIpv4Start
        AddressIpv4End
        AddressIpv6
        AddressMac
        Address
    End Enum

    ''' <summary>
    ''' This enum has three items, 0 to 2. The same member names mean different numbers in other
    ''' areas. Name is 0 here, 6 in ABBR and 0 in PROGRAM_KEY, and Address is 2 here but 6 in
    ''' AUTH_USER_SETTING. A bare member value therefore does not identify an item without its area
    ''' alongside it.
    ''' </summary>
    Public Enum ADMIN
        Name
        InternalTelephone
        Address
    End Enum

    ''' <summary>
    ''' This enum has eleven items, 0 to 10, all with the AndroidPanel_ prefix. PreferredBootMode at
    ''' 8 is followed by its two variants, AddressOff at 9 and RemoteKeyBoardOff at 10.
    ''' </summary>
    Public Enum ANDROIDPANEL
        AndroidPanel_DisplayMethod
        AndroidPanel_ConnectionTimeout
        AndroidPanel_AllowConnection
        AndroidPanel_ContinuedOperationCheckDisplay
        AndroidPanel_RemoteKeyboard
        AndroidPanel_ConnectConfirmationScreen
        AndroidPanel_AddressBookCollaboration
        AndroidPanel_ScanToAndroid
        AndroidPanel_PreferredBootMode
        AndroidPanel_PreferredBootMode_AddressOff
        AndroidPanel_PreferredBootMode_RemoteKeyBoardOff
    End Enum

    ''' <summary>
    ''' These members name checks rather than fields. GroupNameLength (0) and GroupNameNecessary (2)
    ''' both concern the group name, and GroupIcon (1) sits between them. A further check on one of
    ''' these fields therefore needs a member of its own.
    ''' </summary>
    Public Enum APPGROUP
        GroupNameLength
        GroupIcon
        GroupNameNecessary
    End Enum

    ''' <summary>
    ''' ApplicationKey_1 is 0 and ApplicationKey_4 is 3, so the digit in each name is one more than
    ''' the value. Using the value as a key number needs that offset of 1. SOFTKEY follows the same
    ''' pattern.
    ''' </summary>
    Public Enum APPKEY
        ApplicationKey_1
        ApplicationKey_2
        ApplicationKey_3
        ApplicationKey_4
    End Enum

    ''' <summary>
    ''' This enum has three items, 0 to 2, all under AuthMode_CashExpirationDateSetting_. The last
    ''' one repeats CashExpirationDateSetting at the end of its own name.
    ''' </summary>
    Public Enum AUTH_CASHDATA_LIST
        AuthMode_CashExpirationDateSetting_CashExpirationDate
        AuthMode_CashExpirationDateSetting_ServerReconnectSetting
        AuthMode_CashExpirationDateSetting_CashExpirationDateSetting
    End Enum

    ''' <summary>
    ''' This enum has 17 items. From value 2 on it has the same members in the same order as
    ''' TRACK_COUNTER, so TotalCounterList_ArraySize is 2 and
    ''' TotalSizeCounterList_TotalSizeCounter_Count is 16 in both. Only 0 and 1 differ: AuthNo and
    ''' UserType here, TrackType and TrackID there. Keep the two enums in step so that counter items
    ''' keep equal values.
    ''' </summary>
    Public Enum AUTH_COUNTER
        AuthNo
        UserType
        ''' <summary>
        ''' Each counter list takes three values: ArraySize, then the element's type or size code,
        ''' then Count. Total is 2 to 4, Copy 5 to 7, Print 8 to 10, ScanFax 11 to 13 and TotalSize
        ''' 14 to 16. For example, PrintCounterList_PrintCounter_Count is 10.
        ''' </summary>
        TotalCounterList_ArraySize
        TotalCounterList_TotalCounter_CounterType
        TotalCounterList_TotalCounter_Count
        CopyCounterList_ArraySize
        CopyCounterList_CopyCounter_CounterType
        CopyCounterList_CopyCounter_Count
        PrintCounterList_ArraySize
        PrintCounterList_PrintCounter_CounterType
        PrintCounterList_PrintCounter_Count
        ScanFaxCounterList_ArraySize
        ScanFaxCounterList_ScanFaxCounter_CounterType
        ScanFaxCounterList_ScanFaxCounter_Count
        TotalSizeCounterList_ArraySize
        TotalSizeCounterList_TotalSizeCounter_SizeCode
        TotalSizeCounterList_TotalSizeCounter_Count
    End Enum

    ''' <summary>
    ''' This enum has 87 items, 0 to 86. The CommonMode_, AuthMode_, TrackMode_ and StrengthenAuth_
    ''' prefixes are interleaved, not grouped. CommonMode_NoAuthPrintOn is 0, AuthMode_ListOn is 1
    ''' and CommonMode_LimitAction is 4, so a prefix cannot be found by a value range.
    ''' </summary>
    Public Enum AUTH_SETTING
        CommonMode_NoAuthPrintOn
        AuthMode_ListOn
        AuthMode_PublicUser
        AuthMode_PrintEasyAuthenticationEnable
        CommonMode_LimitAction
        CommonMode_NoAuthPullScanOn
        CommonMode_LogoutDisplaySetting
        CommonMode_IPAddressRangeSettings
        AuthMode_AuthType
        AuthMode_BoxAdmin
        AuthMode_NoBalanceJobExecution
        AuthMode_EnableHomeAddress
        AuthMode_EnableURLDestination
        AuthMode_SendAddressLimit
        ''' <summary>
        ''' AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb is 14. That places it apart from
        ''' the other six FunctionLimit members at the end of the enum, 81 to 86.
        ''' </summary>
        AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb
        AuthMode_ServerSetting_ServerReconnectSetting_IntervalTime
        TrackMode_TrackType
        StrengthenAuth_HostName
        StrengthenAuth_ActiveDirectoryDomainName
        StrengthenAuth_ActiveDirectoryAdminUser
        StrengthenAuth_TimeOut
        ''' <summary>
        ''' The V2 suffix belongs to the member name. This item is 21, and there is no plainer
        ''' ReusableTime member in this enum.
        ''' </summary>
        AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTimeV2
        ''' <summary>
        ''' The PrintEasyAuthenticationServerSetting block runs from 22 to 41. The
        ''' AuthDataSearchServerSetting block further down uses many of the same item names in a
        ''' different order. Here Chain is 31 and KeyDirections 32, while there KeyDirections is 55
        ''' and Chain 56. An item moved between the blocks cannot keep its offset.
        ''' </summary>
        AuthMode_PrintEasyAuthenticationServerSetting_TimeOut
        AuthMode_PrintEasyAuthenticationServerSetting_ServerAddress
        AuthMode_PrintEasyAuthenticationServerSetting_SearchBase
        AuthMode_PrintEasyAuthenticationServerSetting_SearchBase2
        AuthMode_PrintEasyAuthenticationServerSetting_SearchBase3
        AuthMode_PrintEasyAuthenticationServerSetting_SearchAttribute
        AuthMode_PrintEasyAuthenticationServerSetting_SslOn
        AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_ExpirationDate
        AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_CN
        AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_Chain
        AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_KeyDirections
        AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_LapseConfirmation
        AuthMode_PrintEasyAuthenticationServerSetting_PortNo
        AuthMode_PrintEasyAuthenticationServerSetting_SslPortNo
        AuthMode_PrintEasyAuthenticationServerSetting_AuthenticationMethod
        AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_User
        AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_Password
        AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_DomainName
        AuthMode_PrintEasyAuthenticationServerSetting_Referral
        AuthMode_PrintEasyAuthenticationServerSetting_SynchronizedServer
        ''' <summary>
        ''' AuthDataSearchEnable (42) opens the data-search part. Its server block then adds
        ''' GetUserName and UserNameAttribute, which the PrintEasy block does not have.
        ''' </summary>
        AuthMode_AuthDataSearchEnable
        AuthMode_AuthDataSearchServerSetting_TimeOut
        AuthMode_AuthDataSearchServerSetting_ServerAddress
        AuthMode_AuthDataSearchServerSetting_SearchBase
        AuthMode_AuthDataSearchServerSetting_SearchBase2
        AuthMode_AuthDataSearchServerSetting_SearchBase3
        AuthMode_AuthDataSearchServerSetting_SearchAttribute
        AuthMode_AuthDataSearchServerSetting_GetUserName
        AuthMode_AuthDataSearchServerSetting_UserNameAttribute
        AuthMode_AuthDataSearchServerSetting_SslOn
        AuthMode_AuthDataSearchServerSetting_SslPortNo
        AuthMode_AuthDataSearchServerSetting_VerificationStrength_ExpirationDate
        AuthMode_AuthDataSearchServerSetting_VerificationStrength_CN
        AuthMode_AuthDataSearchServerSetting_VerificationStrength_KeyDirections
        AuthMode_AuthDataSearchServerSetting_VerificationStrength_Chain
        AuthMode_AuthDataSearchServerSetting_VerificationStrength_LapseConfirmation
        AuthMode_AuthDataSearchServerSetting_PortNo
        AuthMode_AuthDataSearchServerSetting_AuthenticationMethod
        AuthMode_AuthDataSearchServerSetting_LdapUser_User
        AuthMode_AuthDataSearchServerSetting_LdapUser_Password
        AuthMode_AuthDataSearchServerSetting_LdapUser_DomainName
        AuthMode_AuthDataSearchServerSetting_Referral
        AuthMode_AuthDataSearchServerSetting_SynchronizedServer
        ''' <summary>
        ''' The three CardInformationWriteSetting items, 65 to 67, come straight after the
        ''' data-search server block and before AuthMode_DefaultAuthType at 68.
        ''' </summary>
        AuthMode_AuthDataSearch_CardInformationWriteSetting_PriorityUserName
        AuthMode_AuthDataSearch_CardInformationWriteSetting_UserName
        AuthMode_AuthDataSearch_CardInformationWriteSetting_AlternateUserName
        AuthMode_DefaultAuthType
        AuthMode_IdPAuthSetting
        AuthMode_IdPCacheUserSetting
        AuthMode_AssignedAuthUser
        AuthMode_ServerSetting_ServerType
        AuthMode_ServerSetting_DefaultActiveDirectoryDomain
        ''' <summary>
        ''' The domain list follows the list pattern used across these enums: an ArraySize member
        ''' (74), then one member per element field, here Index, Entry, ActiveDirectoryDomain and
        ''' ActiveDirectoryTimeout at 75 to 78.
        ''' </summary>
        AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ArraySize
        AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Index
        AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Entry
        AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_ActiveDirectoryDomain
        AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_ActiveDirectoryTimeout
        AuthMode_ServerSetting_NtlmDomain
        AuthMode_ServerSetting_AuthenticationWithPassword
        AuthMode_ServerSetting_FunctionLimit_EnablePrint
        AuthMode_ServerSetting_FunctionLimit_EnableScan
        AuthMode_ServerSetting_FunctionLimit_EnablePrintSend
        AuthMode_ServerSetting_FunctionLimit_EnableCopy
        AuthMode_ServerSetting_FunctionLimit_EnableFaxSend
        AuthMode_ServerSetting_FunctionLimit_EnableBox
    End Enum

    ''' <summary>
    ''' This enum has twelve items, 0 to 11. Index is 3 and Entry is 4 here, after ServerGroupName
    ''' and the two ServerSelect items. In the SIMPLE group enum Index is 1, and in
    ''' SERVER_GROUP_INFO it is 0. A shared name such as Index therefore carries a different number
    ''' in each area.
    ''' </summary>
    Public Enum AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO
        ServerGroupName
        ServerSelect1
        ServerSelect2
        Index
        Entry
        CardSearchAttribute
        SynchronizedServer
        ServerReconnectSetting_IntervalTime
        CardInformationWriteSetting_Server1UserName
        CardInformationWriteSetting_Server2UserName
        CardInformationWriteSetting_UserNameSelect
        CardInformationWriteSetting_RegistIccInfoServer
    End Enum

    ''' <summary>
    ''' This enum has 27 items. Its first 13, Index through SearchAttribute (0 to 12), have the same
    ''' names in the same order as in the SIMPLE group-server enum. After that the two differ:
    ''' GetUserName is 13 here, where SslOn is 13 there, and PINCodeSearch exists only here.
    ''' </summary>
    Public Enum AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO
        Index
        Entry
        TimeOut
        ServerKind
        ServerAddress
        PortNo
        SearchBase
        SearchRange
        SearchBase2
        SearchRange2
        SearchBase3
        SearchRange3
        SearchAttribute
        GetUserName
        UserNameAttribute
        SslPortNo
        VerificationStrength_ExpirationDate
        VerificationStrength_CN
        VerificationStrength_KeyDirections
        VerificationStrength_Chain
        VerificationStrength_LapseConfirmation
        AuthenticationMethod
        Referral
        PINCodeSearch
        LdapUser_User
        LdapUser_Password
        LdapUser_DomainName
    End Enum

    ''' <summary>
    ''' This enum has 21 items. After ServerType (2) come the ActiveDirectoryInfo_ items at 3 to 7,
    ''' NtlmInfo_NtlmDomain at 8 and the LdapServerInfo_ items at 9 to 20.
    ''' </summary>
    Public Enum AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        Index
        Entry
        ServerType
        ActiveDirectoryInfo_ActiveDirectoryDomain
        ActiveDirectoryInfo_ActiveDirectoryTimeout
        ActiveDirectoryInfo_ActiveDirectorySiteName
        ActiveDirectoryInfo_ActiveDirectoryDCHostName
        ActiveDirectoryInfo_SPNEGOAuthServerName
        NtlmInfo_NtlmDomain
        LdapServerInfo_ServerAddress
        LdapServerInfo_SslOn
        LdapServerInfo_PortNo
        LdapServerInfo_SslPortNo
        LdapServerInfo_AuthenticationMethod
        LdapServerInfo_TimeOut
        LdapServerInfo_SearchBase
        LdapServerInfo_SearchBase2
        LdapServerInfo_SearchBase3
        LdapServerInfo_SearchAttribute
        LdapServerInfo_SearchAttributeAuthUser
        LdapServerInfo_SearchAttributePassword
    End Enum

    ''' <summary>
    ''' This enum has seven items. SelectServerReconnecting_IntervalTime comes first as 0, which
    ''' pushes Index to 1, Entry to 2 and ServerGroupName to 3.
    ''' </summary>
    Public Enum AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
        SelectServerReconnecting_IntervalTime
        Index
        Entry
        ServerGroupName
        ServerSelect1
        ServerSelect2
        SynchronizedServer
    End Enum

    ''' <summary>
    ''' This enum has 25 items, 0 to 24. It shares its first 13 with the ICC group-server enum. From
    ''' 13 on it has SslOn, the certificate checks and the LDAP user items, ending with
    ''' LdapUser_DomainName at 24.
    ''' </summary>
    Public Enum AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO
        Index
        Entry
        TimeOut
        ServerKind
        ServerAddress
        PortNo
        SearchBase
        SearchRange
        SearchBase2
        SearchRange2
        SearchBase3
        SearchRange3
        SearchAttribute
        SslOn
        VerificationStrength_ExpirationDate
        VerificationStrength_CN
        VerificationStrength_KeyDirections
        VerificationStrength_Chain
        VerificationStrength_LapseConfirmation
        SslPortNo
        AuthenticationMethod
        Referral
        LdapUser_User
        LdapUser_Password
        LdapUser_DomainName
    End Enum

    ''' <summary>
    ''' This enum has six items, with Index at 0. ServerGroupName is 2 here, 0 in the ICC group enum
    ''' and 3 in the SIMPLE group enum.
    ''' </summary>
    Public Enum AUTH_SETTING_SERVER_GROUP_INFO
        Index
        Entry
        ServerGroupName
        ServerSelect1
        ServerSelect2
        ServerGroupConnectSetting
    End Enum

    ''' <summary>
    ''' This enum has 37 items, 0 to 36. PINCode (0), Password (1) and IcCard_ID_Input_Error (2)
    ''' come before AuthNo (3). The limit items repeat TRACK_SETTING names at other values:
    ''' TotalPrint_LimitOn is 17 here and 4 there.
    ''' </summary>
    Public Enum AUTH_USER_SETTING
        PINCode
        Password
        IcCard_ID_Input_Error
        AuthNo
        UserType
        UserName
        Address
        TrackName
        ''' <summary>
        ''' The seven FunctionLimit_ items form one run here, 8 to 14, with EnableScanToUsb at 14.
        ''' In AUTH_SETTING the same ScanToUsb item sits apart from its siblings.
        ''' </summary>
        FunctionLimit_EnablePrint
        FunctionLimit_EnableScan
        FunctionLimit_EnablePrintSend
        FunctionLimit_EnableCopy
        FunctionLimit_EnableFaxSend
        FunctionLimit_EnableBox
        FunctionLimit_EnableScanToUsb
        ''' <summary>
        ''' BoxNumberLimit comes before the print limits here (15 and 16). In TRACK_SETTING it comes
        ''' after ColorSend_Send (13 and 14), so the two enums differ in order as well as in offset.
        ''' </summary>
        BoxNumberLimit_LimitOn
        BoxNumberLimit_Limit
        ''' <summary>
        ''' TotalPrint_LimitOn through ColorSend_Send is the same nine-member run as in
        ''' TRACK_SETTING, 17 to 25 here and 4 to 12 there. A run item converts by subtracting 13,
        ''' but only inside this run.
        ''' </summary>
        TotalPrint_LimitOn
        TotalPrint_Limit
        ColorPrint_LimitOn
        ColorPrint_Limit
        ColorPrint_Print
        BwPrint_LimitOn
        BwPrint_Limit
        BwPrint_Print
        ColorSend_Send
        ''' <summary>
        ''' The ReferLicence items run from 26 to 30. The group part uses the same ReferGroupNo name
        ''' as the REFER_LICENCE area, at a different value.
        ''' </summary>
        ReferLicence_ReferLevelSetting_EnableReferLevel
        ReferLicence_ReferLevelSetting_ReferLevel
        ReferLicence_ReferGroupSetting_EnableReferGroup
        ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_ReferGroupNo
        ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_Enable
        ''' <summary>
        ''' These six items, 31 to 36, share the EmpowermentAuthority prefix with the ERR_STATUS
        ''' kind EmpowermentAuthorityCombinationUnmatch.
        ''' </summary>
        EmpowermentAuthority_Admin
        EmpowermentAuthority_BoxAdmin
        EmpowermentAuthority_AdminEx_AdminType
        EmpowermentAuthority_AdminEx_DetailMode_Security
        EmpowermentAuthority_AdminEx_DetailMode_Network
        EmpowermentAuthority_AdminEx_DetailMode_Authentication
    End Enum

    ''' <summary>
    ''' This enum has three items. Enable is 0 here, as it is in FTP_CLIENT, IPP, LDAP, NTP,
    ''' TCP_SOCKET, WEBDAV and others. It is 1 in WEBDAVSERVER and 2 in TCPIP_GENERAL, so Enable has
    ''' no fixed number across areas.
    ''' </summary>
    Public Enum BONJOUR
        Enable
        BonjourName
        WideAreaBonjourSetting
    End Enum

    ''' <summary>
    ''' This enum has three items, 0 to 2, none of which repeats a name used in SCAN, although SCAN
    ''' also has a ScanToUsb item.
    ''' </summary>
    Public Enum BOX
        BoxScanToUsb
        UsbToBox
        UsbPrint
    End Enum

    ''' <summary>
    ''' This enum has ten items. The Time_ members, 0 to 7, use the same names and order as those in
    ''' SYSTEM, which starts them at 13 (Time_Year) and adds Time_Second there. The SummerTime items
    ''' are 8 and 9.
    ''' </summary>
    Public Enum DATE_TIME
        Time_Year
        Time_Month
        Time_Day
        Time_Hour
        Time_Minute
        Time_TimeZone2_GmtDirection
        Time_TimeZone2_Hour
        Time_TimeZone2_Minute
        SummerTime_Enable
        SummerTime_Value
    End Enum

    ''' <summary>
    ''' This enum has 107 items, 0 to 106, in prefix groups: FaxID_, Information_,
    ''' CircuitParameter_, SendReceiveMode_, Pbx_, Report_, Function_, Forwarding_, DialIn_,
    ''' RemoteOn_, MemoryReceive_, Resend_, CloseReceive_, MultiLinesSetting_ and VoIPSetting_. The
    ''' group order fixes every value.
    ''' </summary>
    Public Enum FAX
        FaxID_ID
        FaxID_NameList
        Information_Tti
        Information_Rti
        Information_PrintReceiversName
        CircuitParameter_DialType
        CircuitParameter_ReceiveType
        CircuitParameter_RingPattern
        CircuitParameter_NumberOfReceive
        CircuitParameter_TimeOfReceive
        CircuitParameter_NumberOfReDial
        CircuitParameter_IntervalOfReDial
        CircuitParameter_AutoCircuitChange
        CircuitParameter_OuterTelephone_Sound
        CircuitParameter_OuterTelephone_CallTime
        CircuitParameter_AnsweringDevice
        CircuitParameter_CircuitMonitorSound_Enable
        CircuitParameter_CircuitMonitorSound_Volume
        CircuitParameter_ManualReceptionV34
        CircuitParameter_ExternalPhoneSeparation
        CircuitParameter_Pausetime
        ''' <summary>
        ''' CircuitParameter_VoIPSetting_ErrorPageReDial is 21, inside the CircuitParameter group.
        ''' It sits far from the VoIPSetting_Line_ items at 101 to 106.
        ''' </summary>
        CircuitParameter_VoIPSetting_ErrorPageReDial
        SendReceiveMode_SendMode
        SendReceiveMode_ReceiveMode
        SendReceiveMode_OutputTray
        SendReceiveMode_PowerSave
        SendReceiveMode_InchPaper
        SendReceiveMode_PaperSelect_Type
        SendReceiveMode_PaperSelect_SizeCode
        SendReceiveMode_MinimumMagnification
        SendReceiveMode_PageSplit
        SendReceiveMode_FeedTray
        SendReceiveMode_DeleteAfterPolling
        SendReceiveMode_Copies
        SendReceiveMode_Refuse
        SendReceiveMode_DuplexPrint
        SendReceiveMode_BoxError_Over4Digit
        SendReceiveMode_BoxError_UnregisteredBox
        SendReceiveMode_AddressCheckDisplay
        SendReceiveMode_ProhibitMultiSend
        Pbx_Enable
        Pbx_OutlineAccessCode
        Report_CommunicationList
        Report_Result
        Report_Sequential
        Report_TimerReserve
        Report_Confidential
        Report_Board
        Report_RelayResult
        Report_RelayAccept
        Report_PcFaxError
        Report_Broadcast
        Report_ShowSendResult
        Function_FCode
        Function_NumberDisplay
        Function_NameDisplay
        Function_Bind
        Function_SendAuthPassword
        Forwarding_LineType
        Forwarding_To
        Forwarding_Condition
        DialIn_Enable
        DialIn_FaxNo
        DialIn_TelNo
        DialIn_PcFaxNo
        RemoteOn_Enable
        RemoteOn_No
        MemoryReceive_ReceiveOn
        Resend_Enable
        Resend_KeepTime
        CloseReceive_CloseOn
        CloseReceive_Password
        MultiLinesSetting_CircuitParameter_DialType2
        MultiLinesSetting_CircuitParameter_RingPattern2
        MultiLinesSetting_CircuitParameter_NumberOfReceive2
        MultiLinesSetting_CircuitParameter_TimeOfReceive2
        MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable2
        MultiLinesSetting_CircuitParameter_Pausetime2
        MultiLinesSetting_Function_PcFaxSetting
        MultiLinesSetting_Function_NumberDisplay
        MultiLinesSetting_Function_NumberDisplay3
        MultiLinesSetting_Function_NumberDisplay4
        MultiLinesSetting_Function_NameDisplay
        MultiLinesSetting_LineSetting_Line2Setting
        MultiLinesSetting_MultiLinesFaxID2
        MultiLinesSetting_CircuitParameter_DialType3
        MultiLinesSetting_CircuitParameter_RingPattern3
        MultiLinesSetting_CircuitParameter_NumberOfReceive3
        MultiLinesSetting_CircuitParameter_TimeOfReceive3
        MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable3
        MultiLinesSetting_CircuitParameter_Pausetime3
        MultiLinesSetting_LineSetting_Line3Setting
        MultiLinesSetting_MultiLinesFaxID3
        MultiLinesSetting_CircuitParameter_DialType4
        MultiLinesSetting_CircuitParameter_RingPattern4
        MultiLinesSetting_CircuitParameter_NumberOfReceive4
        MultiLinesSetting_CircuitParameter_TimeOfReceive4
        MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable4
        MultiLinesSetting_CircuitParameter_Pausetime4
        MultiLinesSetting_LineSetting_Line4Setting
        MultiLinesSetting_MultiLinesFaxID4
        ''' <summary>
        ''' The VoIPSetting_Line_ items close the enum, 101 to 106. A new FAX item added after ECM
        ''' takes 107.
        ''' </summary>
        VoIPSetting_Line_V8V34ProtocolTx
        VoIPSetting_Line_V8V34Protocol
        VoIPSetting_Line_V17TxMaxSpeed
        VoIPSetting_Line_V17RxMaxSpeed
        VoIPSetting_Line_CordingAbility
        VoIPSetting_Line_ECM
    End Enum

    ''' <summary>
    ''' This enum has 14 items: Admission 0 to 3, Rejection 4 to 7, V6Admission 8 to 10 and
    ''' V6Rejection 11 to 13. The IPv4 ranges each have StartAddress and EndAddress, while the V6
    ''' ranges list StartAddress only, which is why the V6 groups are one member shorter.
    ''' </summary>
    Public Enum FILTERING
        Admission_Enable
        Admission_AddressRangeList_ArraySize
        Admission_AddressRangeList_AddressRange_StartAddress
        Admission_AddressRangeList_AddressRange_EndAddress
        Rejection_Enable
        Rejection_AddressRangeList_ArraySize
        Rejection_AddressRangeList_AddressRange_StartAddress
        Rejection_AddressRangeList_AddressRange_EndAddress
        V6Admission_Enable
        V6Admission_AddressRangeList_ArraySize
        V6Admission_AddressRangeList_AddressRange_StartAddress
        V6Rejection_Enable
        V6Rejection_AddressRangeList_ArraySize
        V6Rejection_AddressRangeList_AddressRange_StartAddress
    End Enum

    ''' <summary>
    ''' This enum has five items, 0 to 4. TimeOut and PortNo come after the Proxy_ pair.
    ''' </summary>
    Public Enum FTP_CLIENT
        Enable
        Proxy_ServerAddress
        Proxy_PortNo
        TimeOut
        PortNo
    End Enum

    ''' <summary>
    ''' This enum has 16 items. The IppAuthentication_ items are 5 to 11, and the OperationList
    ''' items follow the list pattern, with ArraySize at 12 and element fields at 13 to 15.
    ''' </summary>
    Public Enum IPP
        Enable
        PrinterName
        Location
        Info
        AcceptingJob
        IppAuthentication_Enable
        IppAuthentication_AuthenticationType
        IppAuthentication_UserAuthLogin
        IppAuthentication_UserName
        IppAuthentication_Password
        IppAuthentication_Realm
        IppAuthentication_ExpirationDate
        OperationList_ArraySize
        OperationList_Operation_Index
        OperationList_Operation_Type
        OperationList_Operation_Enable
    End Enum

    ''' <summary>
    ''' This enum has 35 items. The server list has ArraySize at 2 and element fields from 3 on. It
    ''' nests its own AuthenticationUserList, with ArraySize at 27 and element fields at 28 to 31,
    ''' before SearchBase, MaxResult and SearchAttributeAuth at 32 to 34.
    ''' </summary>
    Public Enum LDAP
        Enable
        DefaultServer
        ServerList_ArraySize
        ServerList_Server_Index
        ServerList_Server_ServerName
        ServerList_Server_ServerAddress
        ServerList_Server_SslOn
        ServerList_Server_PortNo
        ServerList_Server_SslPortNo
        ServerList_Server_ExpirationDate
        ServerList_Server_CN
        ServerList_Server_KeyDirections
        ServerList_Server_Chain
        ServerList_Server_LapseConfirmation
        ServerList_Server_AuthenticationMethod
        ServerList_Server_ServerAuthenticationMethod
        ServerList_Server_Referral
        ServerList_Server_LdapSearch
        ServerList_Server_TimeOut
        ServerList_Server_DefaultSearchCondition_Name
        ServerList_Server_DefaultSearchCondition_MailAddress
        ServerList_Server_DefaultSearchCondition_FaxNo
        ServerList_Server_DefaultSearchCondition_LastName
        ServerList_Server_DefaultSearchCondition_FirstName
        ServerList_Server_DefaultSearchCondition_CityName
        ServerList_Server_DefaultSearchCondition_Organization
        ServerList_Server_DefaultSearchCondition_OrganizationUnit
        ServerList_Server_AuthenticationUserList_ArraySize
        ServerList_Server_AuthenticationUserList_AuthenticationUser_Index
        ServerList_Server_AuthenticationUserList_AuthenticationUser_User
        ServerList_Server_AuthenticationUserList_AuthenticationUser_Password
        ServerList_Server_AuthenticationUserList_AuthenticationUser_DomainName
        ServerList_Server_SearchBase
        ServerList_Server_MaxResult
        ServerList_Server_SearchAttributeAuth
    End Enum

    ''' <summary>
    ''' This enum has 19 items. The certificate run of ExpirationDate, CN, KeyDirections, Chain and
    ''' LapseConfirmation is 8 to 12 here. The same run is 9 to 13 in MAIL_SEND and 8 to 12 in
    ''' WEBDAV, and SMIME has it without CN at 7 to 10.
    ''' </summary>
    Public Enum MAIL_RECEIVE
        Enable
        ServerAddress
        PortNo
        User
        Password
        TimeOut
        Apop
        UserSslTsl
        ExpirationDate
        CN
        KeyDirections
        Chain
        LapseConfirmation
        SslTslPortNo
        MdnResult
        AutoReceiveCheck_Enable
        AutoReceiveCheck_PollingInterval
        MailReceivePrint_CompulsionBox
        MailReceivePrint_PermissionAddress
    End Enum

    ''' <summary>
    ''' This enum has 27 items. The admission and rejection domain filters are mirrored blocks of
    ''' five, 15 to 19 and 20 to 24, so each Rejection member equals its Admission counterpart plus
    ''' 5. Both blocks have to change together to keep that offset.
    ''' </summary>
    Public Enum MAIL_RECEIVE_SMTP
        Enable
        SslType
        PortNo
        SslPortNo
        TimeOut
        Authentication_Type
        Authentication_AuthSettingList_ArraySize
        Authentication_AuthSettingList_AuthSetting_Index
        Authentication_AuthSettingList_AuthSetting_Entry
        Authentication_AuthSettingList_AuthSetting_User
        Authentication_AuthSettingList_AuthSetting_Password
        Authentication_AuthenticationMethod_Login
        Authentication_AuthenticationMethod_Plain
        Authentication_AuthenticationMethod_CramMd5
        Authentication_AuthenticationMethod_DigestMd5
        DomainFilter_AdmissionDomain_Enable
        DomainFilter_AdmissionDomain_DomainInfoList_ArraySize
        DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index
        DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry
        DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain
        DomainFilter_RejectionDomain_Enable
        DomainFilter_RejectionDomain_DomainInfoList_ArraySize
        DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Index
        DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Entry
        DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain
        DsnResult
        MaxConnectCount
    End Enum

    ''' <summary>
    ''' This enum has 28 items, 0 to 27. From comes after PortNo at value 6 and ReplyTo at 7. The
    ''' Authentication_ items take 15 to 22.
    ''' </summary>
    Public Enum MAIL_SEND
        Enable
        ScanSending
        StatusNotify
        TotalCounterNotify
        ServerAddress
        PortNo
        From
        ReplyTo
        EncryptionSetting
        ExpirationDate
        CN
        KeyDirections
        Chain
        LapseConfirmation
        SslTslPortNo
        Authentication_Type
        Authentication_PopBeforeSmtpSetting
        Authentication_SmtpAuthSetting_User
        Authentication_SmtpAuthSetting_Password
        Authentication_SmtpAuthSetting_Realm
        Authentication_SmtpAuthSetting_MailFromSetting_Type
        Authentication_SmtpAuthSetting_MailFromSetting_MailFromAddress
        Authentication_SmtpAuthSetting_AuthSystemSetting
        TimeOut
        ServerLimit_Enable
        ServerLimit_LimitSize
        SMTPServerLoadReductionSetting
        BinaryDivision_DivisionSize
    End Enum

    ''' <summary>
    ''' This enum has five items, 0 to 4. Only Report_NetworkFaxError carries the Report_ prefix
    ''' here, and the rest share NetworkFaxSetting_.
    ''' </summary>
    Public Enum NETWORK_FAX
        Report_NetworkFaxError
        NetworkFaxSetting_Type
        NetworkFaxSetting_SipFax_IpAddress
        NetworkFaxSetting_SipFax_PortNo
        NetworkFaxSetting_CompressMono
    End Enum

    ''' <summary>
    ''' This enum has five items, 0 to 4, with Enable at 0.
    ''' </summary>
    Public Enum NTP
        Enable
        ServerAddress
        PortNo
        AutoTimeSetting
        PollingTime
    End Enum

    ''' <summary>
    ''' This enum has eleven items. AutoPowerOff_Time_Hour (7) and AutoPowerOff_Time_Minute (8) are
    ''' separate items, so an error can point at either part of the time.
    ''' </summary>
    Public Enum POWER
        LowPower_Value
        SleepMode_Enable
        SleepMode_Value
        SavePowerKey
        DeepSleep
        FaxPowerSave
        AutoPowerOff_Enable
        AutoPowerOff_Time_Hour
        AutoPowerOff_Time_Minute
        FaxScanPowerSave
        ManualStapleSetting
    End Enum

    ''' <summary>
    ''' This enum has 224 items, 0 to 223, with Name at 0. Its SendConfiguration_ members share
    ''' names with ABBR but not positions, and KeyNo is not first here: it is 180, while ABBR starts
    ''' with AbbrNo at 0.
    ''' </summary>
    Public Enum PROGRAM_KEY
        Name
        SendConfiguration_AddressInfo_EmailMode_ToInfo
        SendConfiguration_AddressInfo_FtpServerMode_User
        SendConfiguration_AddressInfo_FtpServerMode_Password
        SendConfiguration_AddressInfo_FtpServerMode_Folder
        SendConfiguration_AddressInfo_FtpServerMode_Address
        SendConfiguration_AddressInfo_FtpServerMode_PortNo
        SendConfiguration_AddressInfo_FtpServerMode_Proxy
        SendConfiguration_AddressInfo_FtpServerMode_Anonymous
        SendConfiguration_AddressInfo_FtpServerMode_Passive
        SendConfiguration_AddressInfo_SmbMode_Host
        SendConfiguration_AddressInfo_SmbMode_User
        SendConfiguration_AddressInfo_SmbMode_Password
        SendConfiguration_AddressInfo_SmbMode_Folder
        SendConfiguration_AddressInfo_BoxMode_Name
        SendConfiguration_AddressInfo_BoxMode_BoxID
        SendConfiguration_AddressInfo_BoxMode_Password
        SendConfiguration_AddressInfo_FaxMode_PhoneNumber
        FaxConfiguration_FaxCommonMode_FaxCapability
        FaxConfiguration_FaxCommonMode_V34Modem
        FaxConfiguration_FaxCommonMode_Ecm
        FaxConfiguration_FaxCommonMode_Overseas
        FaxConfiguration_FaxCommonMode_Check
        SendConfiguration_AddressInfo_IfaxMode_ToInfo
        SendConfiguration_AddressInfo_AbbrNo
        SendConfiguration_AddressInfo_GroupAbbrNo
        SendConfiguration_AddressInfo_IpAdrfax_Host
        SendConfiguration_AddressInfo_IpAdrfax_PortNo
        SendConfiguration_AddressInfo_Sipfax_TellNo
        SendConfiguration_AddressInfo_WebDavMode_Address
        SendConfiguration_AddressInfo_WebDavMode_Folder
        SendConfiguration_AddressInfo_WebDavMode_Password
        SendConfiguration_AddressInfo_WebDavMode_PortNo
        SendConfiguration_AddressInfo_WebDavMode_Proxy
        SendConfiguration_AddressInfo_WebDavMode_Ssl
        SendConfiguration_AddressInfo_WebDavMode_User
        SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
        SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
        SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
        SendConfiguration_AddressInfo_IPFaxT38_LineSetting
        SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
        SendConfiguration_SendGroup
        SendConfiguration_NotificationMode_Notification
        SendConfiguration_NotificationMode_EmailMode_ToInfo
        SendConfiguration_EmailInfo_SubjectNo
        SendConfiguration_EmailInfo_ContentsNo
        SendConfiguration_AddressInfo_SendMode
        FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
        FaxConfiguration_FaxCommonMode_CommLine_Line
        FaxConfiguration_FaxCommonMode_InOutSide_Enable
        FaxConfiguration_FaxCommonMode_InOutSide_Side
        FaxConfiguration_FaxCommonMode_NumberOfOriginal
        ''' <summary>
        ''' The ScanConfiguration_ items start at 52. They are interleaved with
        ''' JobCommonConfiguration_ items rather than kept in one run.
        ''' </summary>
        ScanConfiguration_Resolution_Dpi_X
        ScanConfiguration_Resolution_Dpi_Y
        ScanConfiguration_Resolution_Type
        ScanConfiguration_FaxResolution_Type
        ScanConfiguration_FileFormat
        ScanConfiguration_OutputPageMode
        ScanConfiguration_DuplexMode
        ScanConfiguration_CoverAndDuplex
        ScanConfiguration_OriginalImage_Type
        ScanConfiguration_OriginalSize_AutoInfo
        ScanConfiguration_OriginalSize_SizeCode
        ScanConfiguration_OriginalSize_Dimension_X
        ScanConfiguration_OriginalSize_Dimension_Y
        ScanConfiguration_OriginalSize_FeedDirection
        JobCommonConfiguration_ColorInfo_AutoInfo
        JobCommonConfiguration_ColorInfo_Mode
        JobCommonConfiguration_ImageAdjust_AutoExpo
        JobCommonConfiguration_ImageAdjust_Density
        JobCommonConfiguration_ImageAdjust_BackGroundDensity
        JobCommonConfiguration_ImageAdjust_Brightness
        ScanConfiguration_Zoom_AutoInfo
        ScanConfiguration_Zoom_XYZoom_X
        ScanConfiguration_Zoom_XYZoom_Y
        ScanConfiguration_OriginalOrientation_Direction
        ScanConfiguration_FullRangeImage
        ScanConfiguration_Bind_AutoInfo
        ScanConfiguration_Bind_Direction
        ScanConfiguration_Bind_Value
        ScanConfiguration_SpecialOriginModeType
        ScanConfiguration_Thick
        ScanConfiguration_BookCopy_Enable
        ScanConfiguration_BookCopy_BookCopyType
        ScanConfiguration_BookCopy_Bind
        ScanConfiguration_DividedReading
        ScanConfiguration_NegPosReverse
        ScanConfiguration_NoImageAreaErase
        ScanConfiguration_DoneStamp
        ScanConfiguration_PdfMergeType
        ''' <summary>
        ''' The DateStamp, PageStamp and Stamp blocks each carry Horizontal and Vertical
        ''' PositionAdjust triples of Enable, Direction and Value. DateStamp takes 90 to 103.
        ''' </summary>
        PrintConfiguration_TextPrintInfo_DateStamp_Enable
        PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage
        PrintConfiguration_TextPrintInfo_DateStamp_DateType
        PrintConfiguration_TextPrintInfo_DateStamp_TimeType
        PrintConfiguration_TextPrintInfo_DateStamp_CharacterPoint
        PrintConfiguration_TextPrintInfo_DateStamp_CharacterType
        PrintConfiguration_TextPrintInfo_DateStamp_Position
        PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable
        PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction
        PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value
        PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable
        PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction
        PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value
        PrintConfiguration_TextPrintInfo_DateStamp_Color
        PrintConfiguration_TextPrintInfo_PageStamp_Enable
        PrintConfiguration_TextPrintInfo_PageStamp_Type
        PrintConfiguration_TextPrintInfo_PageStamp_StartPage
        PrintConfiguration_TextPrintInfo_PageStamp_StartChapter
        PrintConfiguration_TextPrintInfo_PageStamp_Position
        PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable
        PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction
        PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value
        PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable
        PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction
        PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value
        PrintConfiguration_TextPrintInfo_PageStamp_Color
        PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint
        PrintConfiguration_TextPrintInfo_PageStamp_CharacterType
        PrintConfiguration_TextPrintInfo_Stamp_Enable
        PrintConfiguration_TextPrintInfo_Stamp_Only1stPage
        PrintConfiguration_TextPrintInfo_Stamp_TypeSelect
        PrintConfiguration_TextPrintInfo_Stamp_DownloadFileID
        PrintConfiguration_TextPrintInfo_Stamp_Type
        PrintConfiguration_TextPrintInfo_Stamp_Position
        PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable
        PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction
        PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value
        PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable
        PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction
        PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value
        PrintConfiguration_TextPrintInfo_Stamp_CharacterSize
        PrintConfiguration_TextPrintInfo_Stamp_Color
        ScanConfiguration_OriginalErase_FrameErase
        ScanConfiguration_OriginalErase_Top
        ScanConfiguration_OriginalErase_Bottom
        ScanConfiguration_OriginalErase_Left
        ScanConfiguration_OriginalErase_Right
        ScanConfiguration_OriginalErase_Center
        ScanConfiguration_PageMode
        JobCommonConfiguration_ColorInfo_BiColor
        JobCommonConfiguration_ColorInfo_GlossMode
        JobCommonConfiguration_ColorInfo_TextLevel
        JobCommonConfiguration_ColorInfo_MonoColor_Mode
        JobCommonConfiguration_ColorInfo_MonoColor_Color
        JobCommonConfiguration_ColorInfo_BaseColor_Enable
        JobCommonConfiguration_ColorInfo_BaseColor_Color
        JobCommonConfiguration_ImageAdjust_Contrast
        JobCommonConfiguration_ImageAdjust_Saturation
        JobCommonConfiguration_ImageAdjust_Red
        JobCommonConfiguration_ImageAdjust_Green
        JobCommonConfiguration_ImageAdjust_Blue
        JobCommonConfiguration_ImageAdjust_Hue
        JobCommonConfiguration_ImageAdjust_MonochromeDensity
        JobCommonConfiguration_ImageAdjust_Sharpness
        JobCommonConfiguration_ImageAdjust_Balance_Yellow
        JobCommonConfiguration_ImageAdjust_Balance_Magenta
        JobCommonConfiguration_ImageAdjust_Balance_Cyan
        JobCommonConfiguration_ImageAdjust_Balance_Black
        JobCommonConfiguration_ImageAdjust_CreateMode
        ScanConfiguration_TwoUp
        ScanConfiguration_Mirror
        ScanConfiguration_Searchablepdf
        ScanConfiguration_OfficeOpenXml
        ScanConfiguration_EncipherPdfSetting_EncipherLevel
        ScanConfiguration_EncipherPdfSetting_OpenPassword
        ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_EnableAuthority
        ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ChangeAuthorizePassword
        ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitPrintLevel
        ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitChangeLevel
        ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ExtractImage
        PrintConfiguration_TextPrintInfo_Numbering_Enable
        PrintConfiguration_TextPrintInfo_Numbering_Only1stPage
        PrintConfiguration_TextPrintInfo_Numbering_StartDocument
        PrintConfiguration_TextPrintInfo_Numbering_Type
        PrintConfiguration_TextPrintInfo_Numbering_Density
        PrintConfiguration_TextPrintInfo_Numbering_Color
        ''' <summary>
        ''' DateStamp_CharacterSize is 176, apart from the DateStamp block at 90 to 103. The three
        ''' PageStamp items that follow it at 177 to 179 are likewise apart from their block.
        ''' </summary>
        PrintConfiguration_TextPrintInfo_DateStamp_CharacterSize
        PrintConfiguration_TextPrintInfo_PageStamp_StampCover
        PrintConfiguration_TextPrintInfo_PageStamp_StampCopyInsert
        PrintConfiguration_TextPrintInfo_PageStamp_StampBlankPageInsert
        ''' <summary>
        ''' KeyNo is 180. Moving it to the front to match ABBR's AbbrNo would renumber every item
        ''' before it.
        ''' </summary>
        KeyNo
        EnableScanSetting
        EnableCommunicationSetting
        PrintConfiguration_TextPrintInfo_HeaderFooterStamp_HeaderFooterID
        FaxConfiguration_FaxSendMode_QuickSend
        FaxConfiguration_FaxSendMode_PollingSend
        FaxConfiguration_FaxSendMode_FCode
        FaxConfiguration_FaxSendMode_TxSUB
        FaxConfiguration_FaxSendMode_TxPWD
        FaxConfiguration_FaxSendMode_PasswordSend
        FaxConfiguration_FaxSendMode_Timer_Enable
        FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour
        FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute
        ScanConfiguration_CatalogShot
        ScanConfiguration_Smime_Encryption
        ScanConfiguration_Smime_Signature
        JobCommonConfiguration_JobInfo_JobType
        JobCommonConfiguration_JobInfo_JobName
        JobCommonConfiguration_JobInfo_BoxID
        JobCommonConfiguration_JobInfo_BoxAttribute_Category
        JobCommonConfiguration_JobInfo_BoxAttribute_Type
        JobCommonConfiguration_JobInfo_BoxAttribute_Attribute
        JobCommonConfiguration_JobInfo_Password
        JobCommonConfiguration_JobInfo_BoxJobIDList_ArraySize
        JobCommonConfiguration_JobInfo_BoxJobIDList_BoxJobID
        JobCommonConfiguration_JobInfo_ProofPrint
        JobCommonConfiguration_JobInfo_TrackInfo_TrackName
        JobCommonConfiguration_JobInfo_TrackInfo_TrackPassword
        JobCommonConfiguration_JobInfo_LockJobInfo_LockJobID
        JobCommonConfiguration_JobInfo_LockJobInfo_LockPassword
        FaxConfiguration_IfaxMode_Capability_IfaxCapability
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400
        FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600
        FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
        ''' <summary>
        ''' The B4 and A3 width items, 217 and 218, exist here but not in ABBR's Ifax block.
        ''' </summary>
        FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthB4
        FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA3
        FaxConfiguration_IfaxMode_Capability_Compression_Mh
        FaxConfiguration_IfaxMode_Capability_Compression_Mr
        FaxConfiguration_IfaxMode_Capability_Compression_Mmr
        FaxConfiguration_IfaxMode_Capability_Compression_Jbig
        ''' <summary>
        ''' This is the last PROGRAM_KEY item, 223, placed after the Ifax block. New items go after
        ''' it.
        ''' </summary>
        FaxConfiguration_FaxSendMode_IdSend
    End Enum

    ''' <summary>
    ''' This enum has six items. ArraySize is 0, and the element fields Index, Address, SslOn,
    ''' PortNo and Directory are 1 to 5.
    ''' </summary>
    Public Enum PROXYSETTING
        ProxySettingList_ArraySize
        ProxySettingList_ProxySetting_Index
        ProxySettingList_ProxySetting_Address
        ProxySettingList_ProxySetting_SslOn
        ProxySettingList_ProxySetting_PortNo
        ProxySettingList_ProxySetting_Directory
    End Enum

    ''' <summary>
    ''' This enum has four items: ArraySize 0, and the three group fields 1 to 3.
    ''' </summary>
    Public Enum REFER_LICENCE
        ReferLicenceGroupList_ArraySize
        ReferLicenceGroupList_ReferLicenceGroup_ReferGroupNo
        ReferLicenceGroupList_ReferLicenceGroup_ReferGroupName
        ReferLicenceGroupList_ReferLicenceGroup_ReferPossibleLevel
    End Enum

    ''' <summary>
    ''' This enum has two items, 0 and 1, for the registration name and icon.
    ''' </summary>
    Public Enum REGAPPLIST
        ApplicationRegistrationName
        ApplicationRegistrationIcon
    End Enum

    ''' <summary>
    ''' This enum has ten items. Element field PortNo is 0, ahead of PortInfoList_ArraySize at 1,
    ''' unlike the other lists here where ArraySize comes first.
    ''' </summary>
    Public Enum ROW_PORT
        PortInfoList_PortInfo_PortNo
        PortInfoList_ArraySize
        PortInfoList_PortInfo_Index
        PortInfoList_PortInfo_PrintSetting_Enable
        PortInfoList_PortInfo_PrintSetting_PrintNumber
        PortInfoList_PortInfo_PrintSetting_Duplex
        PortInfoList_PortInfo_PrintSetting_Staple
        PortInfoList_PortInfo_PrintSetting_Punch
        PortInfoList_PortInfo_PrintSetting_Binding
        PortInfoList_PortInfo_Enable
    End Enum

    ''' <summary>
    ''' This enum has 25 items. The Content list is 0 to 3, Subject 4 to 7, Prefix 8 to 10 and
    ''' Suffix 11 to 13. The default email subject and content numbers are 15 and 16.
    ''' </summary>
    Public Enum SCAN
        ContentInfoList_ArraySize
        ContentInfoList_ContentInfo_ContentNo
        ContentInfoList_ContentInfo_Entry
        ContentInfoList_ContentInfo_Content
        SubjectInfoList_ArraySize
        SubjectInfoList_SubjectInfo_SubjectNo
        SubjectInfoList_SubjectInfo_Entry
        SubjectInfoList_SubjectInfo_SubjectTitle
        PrefixInfoList_ArraySize
        PrefixInfoList_PrefixInfo_Index
        PrefixInfoList_PrefixInfo_Prefix
        SuffixInfoList_ArraySize
        SuffixInfoList_SuffixInfo_Index
        SuffixInfoList_SuffixInfo_Suffix
        Function_RealTwainDefault_PanelLockTimeOut
        ScanDefault_SendDetailMode_Email_SubjectNo
        ScanDefault_SendDetailMode_Email_ContentNo
        CompressMono
        CompressJpeg
        CompactPdfQuality
        PrefixSuffixDefaultNo
        CompactPDFOperationSetting
        ADFSkewSetting
        ScanToUsb
        ScanFileNameSetting
    End Enum

    ''' <summary>
    ''' This enum has 20 items: five fields times four checks, in the order Necessary, Numeric,
    ''' MinValue and MaxValue. A member's value is field index times 4 plus check index. For
    ''' example, BoxLimit is field 3, so BoxLimitMinValue is 3 × 4 + 2 = 14. A new check has to be
    ''' added to every field, or this arithmetic no longer holds.
    ''' </summary>
    Public Enum SERVERDOWNLIMIT
        PrintLimitNecessary
        PrintLimitNumeric
        PrintLimitMinValue
        PrintLimitMaxValue
        PrintLimitColorNecessary
        PrintLimitColorNumeric
        PrintLimitColorMinValue
        PrintLimitColorMaxValue
        PrintLimitMonochromeNecessary
        PrintLimitMonochromeNumeric
        PrintLimitMonochromeMinValue
        PrintLimitMonochromeMaxValue
        BoxLimitNecessary
        BoxLimitNumeric
        BoxLimitMinValue
        BoxLimitMaxValue
        CollectionLimitNecessary
        CollectionLimitNumeric
        CollectionLimitMinValue
        CollectionLimitMaxValue
    End Enum

    ''' <summary>
    ''' This enum has eleven items. The certificate run here has no CN: ExpirationDate 7,
    ''' KeyDirections 8, Chain 9, LapseConfirmation 10.
    ''' </summary>
    Public Enum SMIME
        Condition
        Enable
        Signature
        Encryption
        UntrustedMail
        AutomaticObtain
        PrintInfomation
        ExpirationDate
        KeyDirections
        Chain
        LapseConfirmation
    End Enum

    ''' <summary>
    ''' This enum has 24 items. UserList_User_UserName is first at 0, apart from the rest of its
    ''' list: UserList_ArraySize is 16 and the other user fields are 17 to 23.
    ''' </summary>
    Public Enum SNMP
        UserList_User_UserName
        Enable
        EnableSnmpV1V2
        EnableSnmpV3
        WriteCommunityPermission
        UdpPortNo
        CommunityList_ArraySize
        CommunityList_Community_Index
        CommunityList_Community_CommunityName
        CommunityList_Community_AccessRight
        EnableDiscoveryUser
        ReadUserSecurityLevel
        WriteUserSecurityLevel
        Snmpv3AuthType
        Snmpv3Encryption
        ContextName
        UserList_ArraySize
        UserList_User_AuthPassword
        UserList_User_PrivacyPassword
        UserList_User_AuthPasswordOld
        UserList_User_AuthPasswordRe
        UserList_User_PrivacyPasswordOld
        UserList_User_PrivacyPasswordRe
        UserList_User_AccessType
    End Enum

    ''' <summary>
    ''' SoftKey_1 is 0 and SoftKey_5 is 4, so the digit in each name is the value plus 1.
    ''' </summary>
    Public Enum SOFTKEY
        SoftKey_1
        SoftKey_2
        SoftKey_3
        SoftKey_4
        SoftKey_5
    End Enum

    ''' <summary>
    ''' This enum has 23 items. GeneralContact_ is 0 to 8, UserContact_ 9 to 12, Time_ 13 to 21
    ''' (with Time_Second at 18) and SerialNumber 22.
    ''' </summary>
    Public Enum SYSTEM
        GeneralContact_SiteName
        GeneralContact_Info
        GeneralContact_ProductHelpUrl
        GeneralContact_CorpUrl
        GeneralContact_SupplyInfo
        GeneralContact_PhoneNumber
        GeneralContact_EmailAddress
        GeneralContact_UtilityLink
        GeneralContact_OnlineHelpUrl
        UserContact_Contact
        UserContact_Name
        UserContact_Location
        UserContact_InternalNumber
        Time_Year
        Time_Month
        Time_Day
        Time_Hour
        Time_Minute
        Time_Second
        Time_TimeZone2_GmtDirection
        Time_TimeZone2_Hour
        Time_TimeZone2_Minute
        SerialNumber
    End Enum

    ''' <summary>
    ''' This enum has 18 items. The two Dns_ names come first, so Enable is 2 here, not 0.
    ''' </summary>
    Public Enum TCPIP_GENERAL
        Dns_DomainName
        Dns_HostName
        Enable
        Ipv6Enable
        Address_IpDefinitionMethod
        Dns_DnsSearchDomainList_ArraySize
        Address_AutoConfigList_AutoConfig_Index
        Address_AutoConfigList_AutoConfig_Enable
        Address_IpAddress
        Address_Subnetmask
        Address_Gateway
        Dns_DnsDomainAutoObtain
        Dns_DnsServerAutoObtain
        Dns_DynamicDnsSetting
        Dns_DnsSearchDomainList_DnsSearchDomain_DomainName
        Dns_ServerList_ArraySize
        Dns_ServerList_Server_Priority
        Dns_ServerList_Server_IpAddress
    End Enum

    ''' <summary>
    ''' This enum has 35 items. The element fields of the peer PfsInfoList are 0 to 2, but that
    ''' list's ArraySize, Entry and PerfectForwardSecrecy are at 24 to 26, so one list's members are
    ''' spread across the enum.
    ''' </summary>
    Public Enum TCPIP_GENERAL_IPSEC
        TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
        TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
        TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
        TcpipIpsec_Ike1_EffectiveTime
        TcpipIpsec_Ike2_EffectiveTime
        TcpipIpsec_PfsInfo_Name
        TcpipIpsec_PfsInfo_IpAddress
        TcpipIpsec_PfsInfo_IpAddressRange
        TcpipIpsec_PfsInfo_KeyId
        TcpipIpsec_PfsInfo_PreSharedKey
        TcpipIpsec_ProtocolAssignInfo_Name
        TcpipIpsec_ProtocolAssignInfo_SrcPortFrom
        TcpipIpsec_ProtocolAssignInfo_DstPortFrom
        TcpipIpsec_ProtocolAssignInfo_SrcPortTo
        TcpipIpsec_ProtocolAssignInfo_DstPortTo
        TcpipIpsec_IpsecPolicy_Name
        TcpipIpsec_Enable
        TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize
        TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Index
        TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Entry
        TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol
        TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm
        TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm
        TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
        TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize
        TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry
        TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy
        TcpipIpsec_Sa_Name
        TcpipIpsec_Sa_ScrapTime
        TcpipIpsec_Sa_SaManualRcvSaIndex
        TcpipIpsec_Sa_SaManualSendSaIndex
        TcpipIpsec_Sa_ManualRcvEncKey
        TcpipIpsec_Sa_ManualSendEncKey
        TcpipIpsec_Sa_ManualRcvAuthKey
        TcpipIpsec_Sa_ManualSendAuthKey
    End Enum

    ''' <summary>
    ''' This enum has five items, 0 to 4, all with the TcpipIpv6Address_ prefix.
    ''' </summary>
    Public Enum TCPIP_GENERAL_IPV6
        TcpipIpv6Address_Auto
        TcpipIpv6Address_GlobalAddress
        TcpipIpv6Address_PrefixLength
        TcpipIpv6Address_LinkLocalAddress
        TcpipIpv6Address_GatewayAddress
    End Enum

    ''' <summary>
    ''' This enum has six items. The SSL pair (2 and 3) and the ASCII-mode pair (4 and 5) each
    ''' follow the plain Enable and PortNo.
    ''' </summary>
    Public Enum TCP_SOCKET
        Enable
        PortNo
        UserSslTsl
        SslPortNo
        AsciiMode
        AsciiModePortNo
    End Enum

    ''' <summary>
    ''' The items from value 2 on must stay identical in name and order to AUTH_COUNTER's, so that
    ''' counter items have the same number in both areas.
    ''' </summary>
    Public Enum TRACK_COUNTER
        TrackType
        TrackID
        TotalCounterList_ArraySize
        TotalCounterList_TotalCounter_CounterType
        TotalCounterList_TotalCounter_Count
        CopyCounterList_ArraySize
        CopyCounterList_CopyCounter_CounterType
        CopyCounterList_CopyCounter_Count
        PrintCounterList_ArraySize
        PrintCounterList_PrintCounter_CounterType
        PrintCounterList_PrintCounter_Count
        ScanFaxCounterList_ArraySize
        ScanFaxCounterList_ScanFaxCounter_CounterType
        ScanFaxCounterList_ScanFaxCounter_Count
        TotalSizeCounterList_ArraySize
        TotalSizeCounterList_TotalSizeCounter_SizeCode
        TotalSizeCounterList_TotalSizeCounter_Count
    End Enum

    ''' <summary>
    ''' This enum has 15 items, with TrackID at 0. The limit run from TotalPrint_LimitOn to
    ''' ColorSend_Send is 4 to 12, and BoxNumberLimit is 13 and 14.
    ''' </summary>
    Public Enum TRACK_SETTING
        TrackID
        TrackPassword
        TrackInfo
        TrackName
        TotalPrint_LimitOn
        TotalPrint_Limit
        ColorPrint_LimitOn
        ColorPrint_Limit
        ColorPrint_Print
        BwPrint_LimitOn
        BwPrint_Limit
        BwPrint_Print
        ColorSend_Send
        BoxNumberLimit_LimitOn
        BoxNumberLimit_Limit
    End Enum

    ''' <summary>
    ''' This enum has 13 items. The Proxy_ items are 1 to 4, and the certificate run is 8 to 12.
    ''' </summary>
    Public Enum WEBDAV
        Enable
        Proxy_ServerAddress
        Proxy_PortNo
        Proxy_UserName
        Proxy_Password
        TimeOut
        CertificationCharSet
        HTTPVersionSetting
        ExpirationDate
        CN
        KeyDirections
        Chain
        LapseConfirmation
    End Enum

    ''' <summary>
    ''' This enum has five items. Enable is 1 here, and the three counter-password items are
    ''' CounterPassword 0, CurrentCounterPassword 3 and CounterPasswordRe 4.
    ''' </summary>
    Public Enum WEBDAVSERVER
        CounterPassword
        Enable
        SSL
        CurrentCounterPassword
        CounterPasswordRe
    End Enum

    ''' <summary>
    ''' This enum has 18 items. WebService_ is 0 to 6, PrintService_ 7 to 11, ScanService_ 12 to 16
    ''' and DistributedScanSetting_Enable 17.
    ''' </summary>
    Public Enum WEBSERVICE
        WebService_EnableSsl
        WebService_FriendlyName
        WebService_PublicationService
        WebService_ExpirationDate
        WebService_KeyDirections
        WebService_Chain
        WebService_LapseConfirmation
        PrintService_Enable
        PrintService_PrinterName
        PrintService_PlaceName
        PrintService_PrinterInfo
        PrintService_WsdPrint
        ScanService_Enable
        ScanService_ScannerName
        ScanService_PlaceName
        ScanService_ScannerInfo
        ScanService_TimeOut
        DistributedScanSetting_Enable
    End Enum

    ''' <summary>
    ''' This enum has 15 items. Each time is split into Hour and Minute items: weekly on and off
    ''' times are 4 to 7, and lunch times 10 to 13.
    ''' </summary>
    Public Enum WEEKLY_TIMER
        Enable
        WeeklyTimerSettingList_ArraySize
        WeeklyTimerSettingList_WeeklyTimerSetting_Enable
        WeeklyTimerSettingList_WeeklyTimerSetting_Week
        WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Hour
        WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Minute
        WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Hour
        WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Minute
        LunchTime_Enable
        LunchTime_OnTime_Hour
        LunchTime_OnTime_Minute
        LunchTime_OffTime_Hour
        LunchTime_OffTime_Minute
        OverTime_Enable
        OverTime_Password
    End Enum

    ''' <summary>
    ''' This enum has 22 items. SmbMsgSigningSetting appears twice, as ScanFunction_ at 9 and
    ''' SmbServerCommon_ at 10, so the prefix decides which one an error refers to.
    ''' </summary>
    Public Enum WINDOWS_NETWORK
        WorkGroup
        Host
        Comment
        ScanFunction_Enable
        ScanFunction_NtlmSetting
        ScanFunction_DfsSetting
        ScanFunction_DefaultDomainName
        ScanFunction_AuthInfoQuotation
        ScanFunction_AuthInfoRegister
        ScanFunction_SmbMsgSigningSetting
        SmbServerCommon_SmbMsgSigningSetting
        PrintFunction_Enable
        PrintFunction_SmbPrinterList_ArraySize
        PrintFunction_SmbPrinterList_SmbPrinter_Index
        PrintFunction_SmbPrinterList_SmbPrinter_Name
        Wins_Enable
        Wins_AutoObtainSetting
        Wins_ServerList_ArraySize
        Wins_ServerList_Server_Index
        Wins_ServerList_Server_Priority
        Wins_ServerList_Server_IpAddress
        Wins_DirectHosting
    End Enum

    ''' <summary>
    ''' This enum has five items. Year and Month are 0 and 1, and the day list follows the list
    ''' pattern, with ArraySize 2 and the element fields Day 3 and Enable 4.
    ''' </summary>
    Public Enum WORKING_DAY_SETTING
        Year
        Month
        WorkingDaySettingList_ArraySize
        WorkingDaySettingList_WorkingDay_Day
        WorkingDaySettingList_WorkingDay_Enable
    End Enum

End Namespace
