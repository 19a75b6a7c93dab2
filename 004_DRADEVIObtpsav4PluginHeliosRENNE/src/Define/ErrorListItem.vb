' Records one validation failure as a plain data holder with no behaviour of its own. The status
' and category say what kind of failure it is, the row index and pattern leftovers pinpoint where
' it happened, and one enum property per settings area names the item that failed. Every property
' is set on its own, and nothing in the class links the category to the ErrorItem_ property that
' gets filled, so whoever reads an entry must know which area property holds its item. Because
' this is a class, an entry held in two lists is one object, and a change made through either
' reference shows through both.
Namespace Define
    ''' <summary>
    ''' One entry of Validater.ErrorLists: which item of which area failed (ErrorItem_<area>), why
    ''' (ErrorStatus), at which row of a list (ErrorArrayPoint) and the characters the pattern did not
    ''' allow (ErrorFormatPatternValue).
    ''' </summary>
    Public Class ErrorListItem
        ''' <summary>
        ''' Enum-typed, so an entry that never sets it holds the enum's zero value rather than
        ''' Nothing.
        ''' </summary>
        Public Property ErrorStatus As Constant.Fixed.ERR_STATUS
        ''' <summary>
        ''' Also starts at the underlying value 0. Nothing here checks that it agrees with whichever
        ''' ErrorItem_ property is set.
        ''' </summary>
        Public Property ErrorCatecory As Constant.Fixed.CATEGORY
        ''' <summary>
        ''' Left unset, it stays 0, so a 0 cannot by itself tell a first-row entry from one whose
        ''' row was never filled in.
        ''' </summary>
        Public Property ErrorArrayPoint As Integer
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so string operations on it need no null
        ''' check when no pattern check has run.
        ''' </summary>
        Public Property ErrorFormatPatternValue As String = ""
        ''' <summary>The definition item whose rule the value broke (Nothing for a check made without one).</summary>
        Public Property DefineItem As Objects.Defines.Parameter.CDefineItem
        ''' <summary>Other screen items that take part in a duplicate (CConst.TypeAdminSetting values).</summary>
        Public Property ErrorDuplicateItem As New ArrayList

        ''' <summary>
        ''' Each property from here on is typed by its own area's enum in Constant.Fixed and
        ''' defaults to that enum's zero value. An unset area property therefore cannot be told by
        ''' value from a set one whose member is 0.
        ''' </summary>
        Public Property ErrorItem_ABBR As Constant.Fixed.ABBR
        Public Property ErrorItem_ADDRESSRANGE As Constant.Fixed.ADDRESSRANGE
        Public Property ErrorItem_ADMIN As Constant.Fixed.ADMIN
        Public Property ErrorItem_ANDROIDPANEL As Constant.Fixed.ANDROIDPANEL
        Public Property ErrorItem_APPGROUP As Constant.Fixed.APPGROUP
        Public Property ErrorItem_APPKEY As Constant.Fixed.APPKEY
        ''' <summary>
        ''' The property name ends in CASHDATA while its type is the AUTH_CASHDATA_LIST enum. Code
        ''' that looks it up by area has to use this property name.
        ''' </summary>
        Public Property ErrorItem_CASHDATA As Constant.Fixed.AUTH_CASHDATA_LIST
        Public Property ErrorItem_AUTH_COUNTER As Constant.Fixed.AUTH_COUNTER
        Public Property ErrorItem_AUTH_SETTING As Constant.Fixed.AUTH_SETTING
        ''' <summary>
        ''' The nested AUTH_SETTING_* areas each have their own enum. A failure inside a server
        ''' group or its server list can therefore be told apart from a top-level AUTH_SETTING one
        ''' by which property carries it.
        ''' </summary>
        Public Property ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO As Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_INFO
        Public Property ErrorItem_AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO As Constant.Fixed.AUTH_SETTING_AUTHENTICATION_ICC_SERVER_GROUP_SERVER_INFO
        Public Property ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO As Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        Public Property ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO As Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
        Public Property ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO As Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_SERVER_INFO
        Public Property ErrorItem_AUTH_SETTING_SERVER_GROUP_INFO As Constant.Fixed.AUTH_SETTING_SERVER_GROUP_INFO
        Public Property ErrorItem_AUTH_USER_SETTING As Constant.Fixed.AUTH_USER_SETTING
        Public Property ErrorItem_BONJOUR As Constant.Fixed.BONJOUR
        Public Property ErrorItem_BOX As Constant.Fixed.BOX
        Public Property ErrorItem_DATE_TIME As Constant.Fixed.DATE_TIME
        Public Property ErrorItem_FAX As Constant.Fixed.FAX
        Public Property ErrorItem_FILTERING As Constant.Fixed.FILTERING
        Public Property ErrorItem_FTP_CLIENT As Constant.Fixed.FTP_CLIENT
        Public Property ErrorItem_IPP As Constant.Fixed.IPP
        Public Property ErrorItem_LDAP As Constant.Fixed.LDAP
        Public Property ErrorItem_MAIL_RECEIVE As Constant.Fixed.MAIL_RECEIVE
        Public Property ErrorItem_MAIL_RECEIVE_SMTP As Constant.Fixed.MAIL_RECEIVE_SMTP
        Public Property ErrorItem_MAIL_SEND As Constant.Fixed.MAIL_SEND
        Public Property ErrorItem_NETWORK_FAX As Constant.Fixed.NETWORK_FAX
        Public Property ErrorItem_NTP As Constant.Fixed.NTP
        Public Property ErrorItem_POWER As Constant.Fixed.POWER
        Public Property ErrorItem_PROGRAM_KEY As Constant.Fixed.PROGRAM_KEY
        Public Property ErrorItem_PROXYSETTING As Constant.Fixed.PROXYSETTING
        Public Property ErrorItem_REFER_LICENCE As Constant.Fixed.REFER_LICENCE
        Public Property ErrorItem_REGAPPLIST As Constant.Fixed.REGAPPLIST
        Public Property ErrorItem_ROW_PORT As Constant.Fixed.ROW_PORT
        Public Property ErrorItem_SCAN As Constant.Fixed.SCAN
        Public Property ErrorItem_SERVERDOWNLIMIT As Constant.Fixed.SERVERDOWNLIMIT
        Public Property ErrorItem_SMIME As Constant.Fixed.SMIME
        Public Property ErrorItem_SNMP As Constant.Fixed.SNMP
        Public Property ErrorItem_SOFTKEY As Constant.Fixed.SOFTKEY
        Public Property ErrorItem_SYSTEM As Constant.Fixed.SYSTEM
        Public Property ErrorItem_TCPIP_GENERAL As Constant.Fixed.TCPIP_GENERAL
        ''' <summary>
        ''' TCPIP_GENERAL and its IPSEC and IPV6 parts have separate enums, so each can name an item
        ''' without its members clashing with the others'.
        ''' </summary>
        Public Property ErrorItem_TCPIP_GENERAL_IPSEC As Constant.Fixed.TCPIP_GENERAL_IPSEC
        Public Property ErrorItem_TCPIP_GENERAL_IPV6 As Constant.Fixed.TCPIP_GENERAL_IPV6
        Public Property ErrorItem_TCP_SOCKET As Constant.Fixed.TCP_SOCKET
        Public Property ErrorItem_TRACK_COUNTER As Constant.Fixed.TRACK_COUNTER
        Public Property ErrorItem_TRACK_SETTING As Constant.Fixed.TRACK_SETTING
        Public Property ErrorItem_WEBDAV As Constant.Fixed.WEBDAV
        Public Property ErrorItem_WEBDAVSERVER As Constant.Fixed.WEBDAVSERVER
        Public Property ErrorItem_WEBSERVICE As Constant.Fixed.WEBSERVICE
        Public Property ErrorItem_WEEKLY_TIMER As Constant.Fixed.WEEKLY_TIMER
        Public Property ErrorItem_WINDOWS_NETWORK As Constant.Fixed.WINDOWS_NETWORK
        Public Property ErrorItem_WORKING_DAY_SETTING As Constant.Fixed.WORKING_DAY_SETTING
    End Class
End Namespace
