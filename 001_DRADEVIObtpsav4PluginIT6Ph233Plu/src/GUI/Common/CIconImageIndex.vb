' Gives names to fixed positions of icons in an ImageList, so code that picks an image can use a
' name instead of a bare integer. Each constant must equal the zero-based position of its icon in
' the list the images were loaded into. The numbers are not contiguous and do not follow
' declaration order. To find what a number means, or whether it is free, search for the value
' itself rather than counting lines.
Namespace GUI.Common
''' <summary>
''' ImageListに使用するアイコンのIndexを宣言するクラス
''' </summary>
''' <remarks></remarks>
Public Class CIconImageIndex

    ''' <summary>
    ''' ImageList positions start at zero, and this first block runs from 0 through 18 with no gap.
    ''' </summary>
    Public Const IMAGE_INDEX_DEVICE_INFO As Integer = 0
    Public Const IMAGE_INDEX_SYSTEM_INFO As Integer = 1
    Public Const IMAGE_INDEX_COUNTER_INFO As Integer = 2
    Public Const IMAGE_INDEX_ADMIN_INFO As Integer = 3
    Public Const IMAGE_INDEX_DEVICE_MANAGE_SETTING As Integer = 4
    Public Const IMAGE_INDEX_TIME_SETTING As Integer = 5
    Public Const IMAGE_INDEX_SCAN_SETTING As Integer = 6
    Public Const IMAGE_INDEX_FAX_SETTING As Integer = 7
    Public Const IMAGE_INDEX_IFAX_SETTING As Integer = 8
    Public Const IMAGE_INDEX_SECURITY_INFO As Integer = 9
    Public Const IMAGE_INDEX_PROGRAM_LOCK_SETTING As Integer = 10
    Public Const IMAGE_INDEX_SECURITY_SETTING As Integer = 11
    Public Const IMAGE_INDEX_POWER_MANAGE_INFO As Integer = 12
    Public Const IMAGE_INDEX_SLEEP_SETTING As Integer = 13
    Public Const IMAGE_INDEX_WEEKLY_TIMER_SETTING As Integer = 14
    Public Const IMAGE_INDEX_RUNNING_DATE_SETTING As Integer = 15
    Public Const IMAGE_INDEX_NETWORK_INFO As Integer = 16
    Public Const IMAGE_INDEX_TCPIP_SETTING As Integer = 17
    Public Const IMAGE_INDEX_IP_ADDRESS_SETTING As Integer = 18
    ''' <summary>
    ''' No constant in this class has the value 19, so an icon at that position has no name here.
    ''' </summary>
    Public Const IMAGE_INDEX_IPP_SETTING As Integer = 20
    Public Const IMAGE_INDEX_FTP_SETTING As Integer = 21
    Public Const IMAGE_INDEX_SNMP_SETTING As Integer = 22
    Public Const IMAGE_INDEX_SMB_SETTING As Integer = 23
    Public Const IMAGE_INDEX_APPLE_TALK_SETTING As Integer = 24
    ''' <summary>
    ''' This is set to 47 even though it sits among the 20s. The 25 that the run would give next
    ''' belongs to IMAGE_INDEX_LDAP_CHILD_SETTING further down.
    ''' </summary>
    Public Const IMAGE_INDEX_LDAP_SETTING As Integer = 47
    Public Const IMAGE_INDEX_EMAIL_SETTING As Integer = 26
    Public Const IMAGE_INDEX_WIRELESS_LAN As Integer = 27
    Public Const IMAGE_INDEX_AUTH_SETTING As Integer = 28
    Public Const IMAGE_INDEX_TRACK_SETTING As Integer = 29
    Public Const IMAGE_INDEX_USER_SETTING As Integer = 30
    Public Const IMAGE_INDEX_ADDRESS_INFO As Integer = 31
    Public Const IMAGE_INDEX_ADDRESS_SETTING As Integer = 32
    Public Const IMAGE_INDEX_GROUP_SETTING As Integer = 33
    Public Const IMAGE_INDEX_PROGRAMKEY_SETTING As Integer = 34
    Public Const IMAGE_INDEX_TITLE_SETTING As Integer = 35
    Public Const IMAGE_INDEX_TEXT_SETTING As Integer = 36 'IT4対応 テキスト解析ツール
    Public Const IMAGE_INDEX_PREFIX_SETTING As Integer = 37
    Public Const IMAGE_INDEX_BOX_INFO As Integer = 38
    Public Const IMAGE_INDEX_ONLINE_SUPPORT As Integer = 39
    ''' <summary>
    ''' No constant here has the value 40.
    ''' </summary>
    Public Const IMAGE_INDEX_FAX_MULTI_SETTING As Integer = 41
    Public Const IMAGE_INDEX_DNS_SETTING As Integer = 42
    Public Const IMAGE_INDEX_RAWPORT_SETTING As Integer = 43
    ''' <summary>
    ''' This is 50, while the enable and disable variants on the next two lines use 44 and 45, so
    ''' values in this block are not sorted.
    ''' </summary>
    Public Const IMAGE_INDEX_IP_FILTER_SETTING As Integer = 50
    Public Const IMAGE_INDEX_IP_FILTER_ENABLE_SETTING As Integer = 44
    Public Const IMAGE_INDEX_IP_FILTER_DISABLE_SETTING As Integer = 45
    Public Const IMAGE_INDEX_BONJOUR_SETTING As Integer = 46
    ''' <summary>
    ''' Takes 25, the number skipped between 24 and 26 in the run above.
    ''' </summary>
    Public Const IMAGE_INDEX_LDAP_CHILD_SETTING As Integer = 25
    Public Const IMAGE_INDEX_EMAIL_SMTP_SETTING As Integer = 48
    Public Const IMAGE_INDEX_EMAIL_POP_SETTING As Integer = 49
    ''' <summary>
    ''' No constant has 51. Numbering resumes at 52 and runs without a gap through 72.
    ''' </summary>
    Public Const IMAGE_INDEX_NETWORK_FAX_SETTING As Integer = 52
    Public Const IMAGE_INDEX_SMIME_SETTING As Integer = 53
    Public Const IMAGE_INDEX_EMAIL_RECEIVE_SMTP_SETTING As Integer = 54
    Public Const IMAGE_INDEX_REFERENCE_GROUP_SETTING As Integer = 55
    Public Const IMAGE_INDEX_IPV6_ADDRESS_SETTING As Integer = 56
    Public Const IMAGE_INDEX_IPSEC_SETTING As Integer = 57
    Public Const IMAGE_INDEX_WEBDAV_SETTING As Integer = 58
    Public Const IMAGE_INDEX_SYSTEM_INFO_SUB As Integer = 59
    Public Const IMAGE_INDEX_WEBSERVICE_SETTING As Integer = 60
    Public Const IMAGE_INDEX_PRINTSERVICE_SETTING As Integer = 61
    Public Const IMAGE_INDEX_SCANSERVICE_SETTING As Integer = 62
    Public Const IMAGE_INDEX_WEBDAV_SERVER_SETTING As Integer = 63
    Public Const IMAGE_INDEX_PAGENAME_SETTING As Integer = 64
    Public Const IMAGE_INDEX_AUTHPROHIBITION_SETTING As Integer = 65

    Public Const IMAGE_INDEX_AUTH_DEVICE_INFO As Integer = 66
    Public Const IMAGE_INDEX_BOX_SETTING As Integer = 67
    Public Const IMAGE_INDEX_DISTRIBUTEDSCAN As Integer = 68
    Public Const IMAGE_INDEX_DPWS_ROOT As Integer = 69
    Public Const IMAGE_INDEX_LDAP_WITH_ICCARD As Integer = 70
    Public Const IMAGE_INDEX_DPWSEXTENSION_CHILD_SETTING As Integer = 71
    Public Const IMAGE_INDEX_SINGLE_SIGN_ON_SETTING As Integer = 72

    ''' <summary>
    ''' No constant has the value 73.
    ''' </summary>
    Public Const IMAGE_INDEX_AUTHSERVER_SETTING As Integer = 74
    Public Const IMAGE_INDEX_AUTHSERVER_LIST As Integer = 75
    Public Const IMAGE_INDEX_PRINTEASY As Integer = 76
    Public Const IMAGE_INDEX_WEEKLYTIMER_LEARNED As Integer = 77

    Public Const IMAGE_INDEX_PANEL_SETTING As Integer = 78
    Public Const IMAGE_INDEX_AppKey_SETTING As Integer = 79

    Public Const IMAGE_INDEX_BOX_LIST As Integer = 80
    Public Const IMAGE_INDEX_ANDROIDPANEL As Integer = 81 'PANEL設定(Android)

    Public Const IMAGE_INDEX_FAX_SENDAUTH_SETTING As Integer = 82
    'v2.4.1.00 Add Start
    Public Const IMAGE_INDEX_REGAPP_SETTING As Integer = 83
    Public Const IMAGE_INDEX_REGAPPLIST_SETTING As Integer = 84
    ''' <summary>
    ''' The six group constants are consecutive, so group n sits at 84 + n; for example, group 3 is
    ''' 87.
    ''' </summary>
    Public Const IMAGE_INDEX_REGAPP_GROUP1_SETTING As Integer = 85
    Public Const IMAGE_INDEX_REGAPP_GROUP2_SETTING As Integer = 86
    Public Const IMAGE_INDEX_REGAPP_GROUP3_SETTING As Integer = 87
    Public Const IMAGE_INDEX_REGAPP_GROUP4_SETTING As Integer = 88
    Public Const IMAGE_INDEX_REGAPP_GROUP5_SETTING As Integer = 89
    Public Const IMAGE_INDEX_REGAPP_GROUP6_SETTING As Integer = 90
    'v2.4.1.00 Add End
    Public Const IMAGE_INDEX_EXTENSIONSERVER_SETTING As Integer = 91
    Public Const IMAGE_INDEX_MPATTESTATION_SETTING As Integer = 92
    Public Const IMAGE_INDEX_EXTENSIONSERVER_DOWN_SETTING As Integer = 93

    'Ver 3.3 Icon
    Public Const IMAGE_INDEX_SOFTKEY_SETTING As Integer = 94

    ''' <summary>
    ''' No constant has 95 or 96; the values after 94 resume here at 97.
    ''' </summary>
    Public Const IMAGE_INDEX_CARD_INFO_REGIST As Integer = 97
    Public Const IMAGE_INDEX_Common_Paper_Handling As Integer = 98
    Public Const IMAGE_INDEX_IP_FILTERING_MAIN_SETTING As Integer = 99
    ''' <summary>
    ''' The constant after this one, 101, is the largest value in the class, so the ImageList needs
    ''' at least 102 images for every name here to point at one.
    ''' </summary>
    Public Const IMAGE_INDEX_IP_PACKET_FILTERING As Integer = 100
    ''' <summary>AuthServerGroupList. ST4 Escape FI</summary>
    Public Const IMAGE_INDEX_AUTH_SERVER_GROUP_INFO As Integer = 101
End Class
End Namespace
