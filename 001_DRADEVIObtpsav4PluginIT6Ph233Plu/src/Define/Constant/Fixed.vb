Namespace Define.Constant
    ''' <summary>
    ''' Fixed codes of the validation: ERR_STATUS says which rule failed, CATEGORY which kind of check,
    ''' and one enum per define root names its items by their path with "_" between the levels
    ''' (ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo), which is how Validater finds them.
    ''' None (0) means no item.
    ''' </summary>
    Public Class Fixed

        Public Enum ABBR
            None = 0
            AbbrNo
            FaxConfiguration_FaxCommonMode_Check
            FaxConfiguration_FaxCommonMode_Ecm
            FaxConfiguration_FaxCommonMode_FaxCapability
            FaxConfiguration_FaxCommonMode_Overseas
            FaxConfiguration_FaxCommonMode_V34Modem
            Furigana
            Language
            Name
            SearchKey
            SendConfiguration_AddressInfo_BoxMode_BoxID
            SendConfiguration_AddressInfo_BoxMode_Name
            SendConfiguration_AddressInfo_BoxMode_Password
            SendConfiguration_AddressInfo_EmailMode_ToInfo
            SendConfiguration_AddressInfo_FaxMode_PhoneNumber
            SendConfiguration_AddressInfo_FtpServerMode_Address
            SendConfiguration_AddressInfo_FtpServerMode_Anonymous
            SendConfiguration_AddressInfo_FtpServerMode_Folder
            SendConfiguration_AddressInfo_FtpServerMode_Passive
            SendConfiguration_AddressInfo_FtpServerMode_Password
            SendConfiguration_AddressInfo_FtpServerMode_PortNo
            SendConfiguration_AddressInfo_FtpServerMode_Proxy
            SendConfiguration_AddressInfo_FtpServerMode_User
            SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
            SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
            SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
            SendConfiguration_AddressInfo_IPFaxT38_LineSetting
            SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
            SendConfiguration_AddressInfo_IfaxMode_ToInfo
            SendConfiguration_AddressInfo_IpAddressFaxMode_Address
            SendConfiguration_AddressInfo_IpAddressFaxMode_PortNo
            SendConfiguration_AddressInfo_SendMode
            SendConfiguration_AddressInfo_SipFaxMode_PhoneNumber
            SendConfiguration_AddressInfo_SmbMode_Folder
            SendConfiguration_AddressInfo_SmbMode_Host
            SendConfiguration_AddressInfo_SmbMode_Password
            SendConfiguration_AddressInfo_SmbMode_User
            SendConfiguration_AddressInfo_WebDavMode_Address
            SendConfiguration_AddressInfo_WebDavMode_Folder
            SendConfiguration_AddressInfo_WebDavMode_Password
            SendConfiguration_AddressInfo_WebDavMode_PortNo
            SendConfiguration_AddressInfo_WebDavMode_Proxy
            SendConfiguration_AddressInfo_WebDavMode_Ssl
            SendConfiguration_AddressInfo_WebDavMode_User
            WellUse
        End Enum

        Public Enum AUTH_SETTING
            None = 0
            AuthMode_ListOn
            AuthMode_PrintEasyAuthenticationEnable
            AuthMode_PublicUser
            CommonMode_NoAuthPrintOn
        End Enum

        Public Enum AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO
            None = 0
            ServerGroupName
            ServerSelect1
            ServerSelect2
        End Enum

        Public Enum AUTH_SETTING_AUTHENTICATION_SERVER_INFO
            None = 0
            ActiveDirectoryInfo_ActiveDirectoryDCHostName
            ActiveDirectoryInfo_ActiveDirectoryDomain
            ActiveDirectoryInfo_ActiveDirectorySiteName
            ActiveDirectoryInfo_ActiveDirectoryTimeout
            ActiveDirectoryInfo_SPNEGOAuthServerName
            LdapServerInfo_AuthenticationMethod
            LdapServerInfo_PortNo
            LdapServerInfo_SearchAttribute
            LdapServerInfo_SearchAttributeAuthUser
            LdapServerInfo_SearchAttributePassword
            LdapServerInfo_SearchBase
            LdapServerInfo_SearchBase2
            LdapServerInfo_SearchBase3
            LdapServerInfo_ServerAddress
            LdapServerInfo_SslOn
            LdapServerInfo_SslPortNo
            LdapServerInfo_TimeOut
            NtlmInfo_NtlmDomain
        End Enum

        Public Enum AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
            None = 0
            ServerGroupName
            ServerSelect1
            ServerSelect2
            SynchronizedServer
        End Enum

        Public Enum AUTH_SETTING_SERVER_GROUP_INFO
            None = 0
            ServerGroupName
            ServerSelect1
            ServerSelect2
        End Enum

        Public Enum AUTH_USER_SETTING
            None = 0
            IcCard_ID_Input_Error
            PINCode
            Password
        End Enum

        Public Enum CATEGORY
            None = 0
            SERVERDOWNLIMIT
        End Enum

        Public Enum ERR_STATUS
            None = 0
            AuthSystemSetting
            CheckPassword
            Duplicat
            EmpowermentAuthorityCombinationUnmatch
            EnumValue
            FormatPattern
            MaxLength
            MaxValue
            MinLength
            MinValue
            Necessary
            Numeric
            PasswordAgreement
            StrFixLength
            System
            TRACK_NAME_WORD
            TimeFormat
            Type
            USER_NAME_WORD
        End Enum

        Public Enum FAX
            None = 0
            FaxID_NameList
            VoIPSetting_Line_V8V34ProtocolTx
            VoIPSetting_Line_V8V34Protocol
            VoIPSetting_Line_V17TxMaxSpeed
            VoIPSetting_Line_V17RxMaxSpeed
            VoIPSetting_Line_CordingAbility
            VoIPSetting_Line_ECM
        End Enum

        Public Enum GROUP_ABBR
            None = 0
            AbbrNoList_ArraySize
            GroupAbbrNo
            Name
            SearchKey
            WellUse
        End Enum

        Public Enum MAIL_RECEIVE_SMTP
            None = 0
            Authentication_AuthSettingList_AuthSetting_Password
            Authentication_AuthSettingList_AuthSetting_User
            DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain
            DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain
        End Enum

        Public Enum PROGRAM_KEY
            None = 0
            FaxConfiguration_FaxCommonMode_Check
            FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
            FaxConfiguration_FaxCommonMode_CommLine_Line
            FaxConfiguration_FaxCommonMode_Ecm
            FaxConfiguration_FaxCommonMode_FaxCapability
            FaxConfiguration_FaxCommonMode_InOutSide_Enable
            FaxConfiguration_FaxCommonMode_InOutSide_Side
            FaxConfiguration_FaxCommonMode_NumberOfOriginal
            FaxConfiguration_FaxCommonMode_Overseas
            FaxConfiguration_FaxCommonMode_V34Modem
            Name
            SendConfiguration_AddressInfo_AbbrNo
            SendConfiguration_AddressInfo_BoxMode_BoxID
            SendConfiguration_AddressInfo_BoxMode_Name
            SendConfiguration_AddressInfo_BoxMode_Password
            SendConfiguration_AddressInfo_EmailMode_ToInfo
            SendConfiguration_AddressInfo_FaxMode_PhoneNumber
            SendConfiguration_AddressInfo_FtpServerMode_Address
            SendConfiguration_AddressInfo_FtpServerMode_Anonymous
            SendConfiguration_AddressInfo_FtpServerMode_Folder
            SendConfiguration_AddressInfo_FtpServerMode_Passive
            SendConfiguration_AddressInfo_FtpServerMode_Password
            SendConfiguration_AddressInfo_FtpServerMode_PortNo
            SendConfiguration_AddressInfo_FtpServerMode_Proxy
            SendConfiguration_AddressInfo_FtpServerMode_User
            SendConfiguration_AddressInfo_GroupAbbrNo
            SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
            SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
            SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
            SendConfiguration_AddressInfo_IPFaxT38_LineSetting
            SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
            SendConfiguration_AddressInfo_IfaxMode_ToInfo
            SendConfiguration_AddressInfo_IpAdrfax_Host
            SendConfiguration_AddressInfo_IpAdrfax_PortNo
            SendConfiguration_AddressInfo_SendMode
            SendConfiguration_AddressInfo_Sipfax_TellNo
            SendConfiguration_AddressInfo_SmbMode_Folder
            SendConfiguration_AddressInfo_SmbMode_Host
            SendConfiguration_AddressInfo_SmbMode_Password
            SendConfiguration_AddressInfo_SmbMode_User
            SendConfiguration_AddressInfo_WebDavMode_Address
            SendConfiguration_AddressInfo_WebDavMode_Folder
            SendConfiguration_AddressInfo_WebDavMode_Password
            SendConfiguration_AddressInfo_WebDavMode_PortNo
            SendConfiguration_AddressInfo_WebDavMode_Proxy
            SendConfiguration_AddressInfo_WebDavMode_Ssl
            SendConfiguration_AddressInfo_WebDavMode_User
            SendConfiguration_EmailInfo_ContentsNo
            SendConfiguration_EmailInfo_SubjectNo
            SendConfiguration_NotificationMode_EmailMode_ToInfo
            SendConfiguration_NotificationMode_Notification
            SendConfiguration_SendGroup
        End Enum

        Public Enum TCPIP_GENERAL_IPSEC
            None = 0
            TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
            TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm
            TcpipIpsec_IpsecPolicy_Name
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol
            TcpipIpsec_ProtocolAssignInfo_DstPortFrom
            TcpipIpsec_ProtocolAssignInfo_Name
            TcpipIpsec_ProtocolAssignInfo_SrcPortFrom
        End Enum

        Public Enum TRACK_SETTING
            None = 0
            BoxNumberLimit_Limit
            BoxNumberLimit_LimitOn
            BwPrint_Limit
            BwPrint_LimitOn
            ColorPrint_Limit
            ColorPrint_LimitOn
            TotalPrint_Limit
            TotalPrint_LimitOn
            TrackInfo
            TrackName
            TrackPassword
        End Enum

    End Class
End Namespace
