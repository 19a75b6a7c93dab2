' CParameterInfo holds only declarations and has no executable code. Its public constants give
' each function tree item a distinct id; the ids run from 0 to 116 with some gaps, and two of them
' are computed from a root id. Three public arrays hold function strings, function values and tree
' nodes. Private fields hold the device management info, folder paths, the selected function,
' views, buttons, display strings, list column collections and admin-setting flags. No field has
' an initializer, so references start as Nothing, Booleans as False and Integers as 0 until code
' assigns them.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.ErrorList

Namespace GUI
    Partial Public Class CParameterInfo

#Region " Declarations "

    '-----------------------------------------------------------------------------------
    '   定数
    '-----------------------------------------------------------------------------------

#Region " Const declarations "

        'アプリケーションメニュー、ツリーノード以外のTreeItem追加の際は
        '以下に適切な値を設定してください。
        '但しプロジェクトのHelpファイル内のContextMap.vb上で定義されているHelpContextIDと重複してしまう場合
        '上記と重複しない値を設定してください。
        Public Const TreeItem_DeviceInfo As Integer = 0
        ''' <summary>
        ''' Ids 0 through 17 run without a gap, and each is typed As Integer, so they compare
        ''' directly with Integer variables.
        ''' </summary>
        Public Const TreeItem_SystemInfo As Integer = 1
        Public Const TreeItem_InOutputDevice_Setting As Integer = 2
        ''' <summary>
        ''' Every id in this region is distinct, which is what lets one Integer pick out exactly one
        ''' item. A new constant must avoid all values listed here, as well as the values the note
        ''' at the top of this region rules out.
        ''' </summary>
        Public Const TreeItem_CounterInfo As Integer = 3

        Public Const TreeItem_AuthSetting As Integer = 4
        Public Const TreeItem_TrackSetting As Integer = 5
        Public Const TreeItem_UserSetting As Integer = 6

        ''' <summary>
        ''' Ids 7 through 13 form an unbroken run for the address, group, program key, title, text
        ''' and prefix entries. Any value inside that run is already taken, so a new item can't be
        ''' slotted in between them without renumbering.
        ''' </summary>
        Public Const TreeItem_AddressInfo As Integer = 7
        Public Const TreeItem_AddressSetting As Integer = 8
        Public Const TreeItem_GroupSetting As Integer = 9
        Public Const TreeItem_ProgramKeySetting As Integer = 10
        Public Const TreeItem_TitleSetting As Integer = 11
        Public Const TreeItem_TextSetting As Integer = 12
        Public Const TreeItem_PrefixSetting As Integer = 13

        Public Const TreeItem_BoxInfo As Integer = 14

        Public Const TreeItem_AdminSetting As Integer = 15

        Public Const TreeItem_OnLineSupport As Integer = 16

        ''' <summary>
        ''' TreeItem_Scan at 17 is the last id before the first gap. No name in this list uses 18,
        ''' and the next id is TreeItem_FaxMultiLine2 at 19.
        ''' </summary>
        Public Const TreeItem_Scan As Integer = 17

        'Add V410
        ''' <summary>
        ''' From here on several constants omit As Integer. Their values are whole-number literals
        ''' in the same sequence as the typed constants, so equality checks against either kind give
        ''' the same result.
        ''' </summary>
        Public Const TreeItem_FaxMultiLine2 = 19
        ''' <summary>
        ''' Values 20 and 21 are unused between TreeItem_FaxMultiLine2 (19) and
        ''' TreeItem_SleepSetting (22). From 22 the run continues without a break through
        ''' TreeItem_Raw at 28.
        ''' </summary>
        Public Const TreeItem_SleepSetting = 22
        Public Const TreeItem_WeeklySetting = 23
        Public Const TreeItem_LearningTimer = 24
        Public Const TreeItem_OperatingDaySetting = 25
        Public Const TreeItem_NetworkRoot = 26

        Public Const TreeItem_Dns = 27
        Public Const TreeItem_Raw = 28

        'Add 2011/11/11
        Public Const TreeItem_IpFilterAdmission = 30
        ''' <summary>
        ''' Admission and rejection take 30 and 31. The value 29 before them and 32 after them
        ''' belong to no name here.
        ''' </summary>
        Public Const TreeItem_IpFilterRejection = 31

        Public Const TreeItem_Ipp = 33

        Public Const TreeItem_Ftp = 34

        Public Const TreeItem_Snmp = 35

        Public Const TreeItem_Smb = 36

        ''' <summary>
        ''' Smb at 36 is followed directly by Bonjour at 38, which leaves 37 unused.
        ''' </summary>
        Public Const TreeItem_Bonjour = 38

        Public Const TreeItem_Ldap = 39
        ''' <summary>
        ''' The five LDAP server ids are consecutive, so server n has id 39 + n. Server 1 is 40 and
        ''' server 5 is 44, one below TreeItem_EMailSmtp at 45.
        ''' </summary>
        Public Const TreeItem_LdapServer1 = 40
        Public Const TreeItem_LdapServer2 = 41
        Public Const TreeItem_LdapServer3 = 42
        Public Const TreeItem_LdapServer4 = 43
        Public Const TreeItem_LdapServer5 = 44

        Public Const TreeItem_EMailSmtp = 45
        Public Const TreeItem_EMailPop = 46

        Public Const TreeItem_TcpSocket = 47

        ''' <summary>
        ''' TreeItem_TimeCompensation at 48 is followed by TreeItem_NetworkFaxSetting at 50, so 49
        ''' is unused.
        ''' </summary>
        Public Const TreeItem_TimeCompensation = 48
        '認証

        '2013/07/22 Add TreeItem_NetworkFaxSetting
        Public Const TreeItem_NetworkFaxSetting = 50

        '2014/04/10 新規追加項目 START

        '2013/08/09 Add TreeItem_SmimeSetting
        Public Const TreeItem_SmimeSetting = 51
        '2014/04/10 新規追加項目 END

        Public Const TreeItem_EmailSmtpSetting = 52


        'V12.1.5, Add 2017/07/25
        Public Const TreeItem_ReferenceGroupSetting = 53
        'V12.1.5, Add 2017/10/10
        Public Const TreeItem_IpV6AddressSetting = 54

        'V12.1.5
        Public Const TreeItem_IpSecSetting = 55
        ''' <summary>
        ''' Starting at TreeItem_IpSecSetting (55), the ids run without a gap up to
        ''' TreeItem_ScanServiceSetting at 60.
        ''' </summary>
        Public Const TreeItem_WebDavServerSetting = 56
        Public Const TreeItem_WebDavSetting = 57
        Public Const TreeItem_WebServiceSetting = 58
        Public Const TreeItem_PrintServiceSetting = 59
        Public Const TreeItem_ScanServiceSetting = 60
        ''' <summary>
        ''' 61 and 62 are skipped. The three proxy ids are 63 to 65, so proxy setting n has id 62 +
        ''' n; for example, setting 2 gives 64.
        ''' </summary>
        Public Const TreeItem_ProxySetting1 = 63
        Public Const TreeItem_ProxySetting2 = 64
        Public Const TreeItem_ProxySetting3 = 65
        '2020/02/14 #17911
        Public Const TreeItem_SingleSignOnSetting = 66

        '認証デバイス機能情報 #27814
        Public Const TreeItem_AuthDeviceInfo As Integer = 67
        'ページ名保存
        Public Const TreeItem_PageNameSetting As Integer = 68
        ''' <summary>
        ''' From TreeItem_SingleSignOnSetting at 66 to the end of the list, the values stay
        ''' consecutive up to 116. The computed IPv6 filter ids supply 93 and 94. Each constant from
        ''' 67 on is typed As Integer again.
        ''' </summary>
        Public Const TreeItem_ProhibitionSetting As Integer = 69

        '2021/5/18 #27768
        Public Const TreeItem_AuthLdapServerSetting As Integer = 70
        '2021/02/05 #27972
        Public Const TreeItem_PrintEasyAuthentication As Integer = 71

        Public Const TreeItem_AuthModeServerSetting As Integer = 72

        '2021/6/3 #28996
        Public Const TreeItem_BoxSetting As Integer = 73
        Public Const TreeItem_PanelSetting As Integer = 74
        Public Const TreeItem_AppKeySetting As Integer = 75

        Public Const TreeItem_BoxList As Integer = 76   '2021/07/15 ボックス一覧 Add

        Public Const TreeItem_AndroidPanel As Integer = 77 '2022/03/16 ANDROIDパネル

        Public Const TreeItem_FaxSendAuth As Integer = 78   'アドレス帳送信制限（Fax宛先制限設定）

        'アプリケーション登録設定，2022/09/21 #30431 RegApp_List Add
        Public Const TreeItem_RegApp As Integer = 79
        ''' <summary>
        ''' The list id 80 sits between the registration root at 79 and the six group ids.
        ''' </summary>
        Public Const TreeItem_RegApp_List As Integer = 80
        ''' <summary>
        ''' Group n has id 80 + n, so group 1 is 81 and group 6 is 86.
        ''' </summary>
        Public Const TreeItem_RegApp_Group1 As Integer = 81
        Public Const TreeItem_RegApp_Group2 As Integer = 82
        Public Const TreeItem_RegApp_Group3 As Integer = 83
        Public Const TreeItem_RegApp_Group4 As Integer = 84
        Public Const TreeItem_RegApp_Group5 As Integer = 85
        Public Const TreeItem_RegApp_Group6 As Integer = 86

        'V4.8 追加	2024/11/21 add link #31768
        Public Const TreeItem_FaxMultiLine3 As Integer = 87
        Public Const TreeItem_FaxMultiLine4 As Integer = 88
        Public Const TreeItem_ExtensionServer_Setting As Integer = 89
        Public Const TreeItem_TempAttestation_Setting As Integer = 90
        Public Const TreeItem_ExtensionServer_Down As Integer = 91

        Public Const TreeItem_Ipv6FilterRoot As Integer = 92
        ''' <summary>
        ''' The admission and rejection ids are derived from the root: 92 + 1 = 93 and 92 + 2 = 94.
        ''' Changing the root moves both. Because 94 is the last value before
        ''' TreeItem_SoftKeySetting at 95, raising the root by one would make the rejection id equal
        ''' 95 and collide with it.
        ''' </summary>
        Public Const TreeItem_Ipv6FilterAdmission As Integer = TreeItem_Ipv6FilterRoot + 1
        Public Const TreeItem_Ipv6FilterRejection As Integer = TreeItem_Ipv6FilterRoot + 2
        '追加 2025/04/24 add link #31784
        Public Const TreeItem_SoftKeySetting As Integer = 95

        'V4.15------V4.15------------------------------------------------
        Public Const TreeItem_JobExecution As Integer = 96
        ''' <summary>
        ''' Ids 96 to 100 cover job execution, the alternate external server entries and
        ''' strengthened authentication. TreeItem_CommonPaperHandling follows at 101.
        ''' </summary>
        Public Const TreeItem_AlternateExternalServer As Integer = 97
        Public Const TreeItem_LdapICAlternateExternalServer As Integer = 98
        Public Const TreeItem_PrintEasyAuthAlternateExternalServer As Integer = 99
        Public Const TreeItem_StrengthenAuthSetting As Integer = 100
        '-----------------------------------------------------------------------
        Public Const TreeItem_CommonPaperHandling As Integer = 101

        'V4.15 #32322  2025/05/14
        Public Const TreeItem_AuthLdapCardInformationWriteSetting As Integer = 102

        Public Const TreeItem_IpFilteringMain As Integer = 103
        Public Const TreeItem_PacketFilteringSetting As Integer = 104

        ''' <summary>
        ''' The server group ids 105 to 109 place each group list directly before its server list:
        ''' ICC 106 then 107, simple 108 then 109.
        ''' </summary>
        Public Const TreeItem_ServerGroupInfo As Integer = 105
        Public Const TreeItem_ICCServerGroupInfoList As Integer = 106
        Public Const TreeItem_ICCServerGroupServerInfoList As Integer = 107
        Public Const TreeItem_SimpleServerGroupInfoList As Integer = 108
        Public Const TreeItem_SimpleServerGroupServerInfoList As Integer = 109

        'V5.0 #32732 2025/12/02
        Public Const TreeItem_AuthInformationVLAN As Integer = 110
        ''' <summary>
        ''' The VLAN entries take 110 to 116. 116 is the highest id declared, so any value above it
        ''' avoids every listed constant.
        ''' </summary>
        Public Const TreeItem_UserSettingVLAN As Integer = 111
        Public Const TreeItem_AddressInfoVLAN As Integer = 112
        Public Const TreeItem_AddressSettingVLAN As Integer = 113
        Public Const TreeItem_GroupSettingVLAN As Integer = 114
        Public Const TreeItem_ProgramKeySettingVLAN As Integer = 115
        Public Const TreeItem_AuthDeviceInfoVLAN As Integer = 116

        ''' <summary>
        ''' NO_SETTING is a String rather than a tree id. Being Public, it lets code outside the
        ''' class compare against the same literal instead of repeating it.
        ''' </summary>
        Public Const NO_SETTING As String = "NoSetting"

        ''' <summary>
        ''' This width is Private, so only members of CParameterInfo can read it. It is unrelated to
        ''' the tree numbering above.
        ''' </summary>
        Private Const SCROLLBAR_WIDTH As Integer = 22

#End Region

    '-----------------------------------------------------------------------------------
    '   変数の宣言
    '-----------------------------------------------------------------------------------

#Region " Variable declarations "

        ''' <summary>
        ''' The three public arrays are declared without bounds, so each is Nothing until code
        ''' assigns an array. Any reader must allow for Nothing before then, and because the fields
        ''' are Public, outside code can replace them.
        ''' </summary>
        Public FunctionStringArray() As String
        ''' <summary>
        ''' The element type is the same FunctionTreeNodeType used for mySelectedFunction, so values
        ''' can be copied between this array and that field without conversion.
        ''' </summary>
        Public FunctionValueArray() As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType
        ''' <summary>
        ''' Putting a TreeNode into this array does not by itself add it to any TreeView. The array
        ''' only holds references.
        ''' </summary>
        Public FunctionNodeArray() As System.Windows.Forms.TreeNode

        ''' <summary>
        ''' Private, so outside code can reach the device management info only through members of
        ''' this class. It is Nothing until assigned.
        ''' </summary>
        Private myDeviceManagementInfo As psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo

        Private myMessageBoxTitle As String

        Private myDataFolderPath As String
        ''' <summary>
        ''' HELP_FILE_NAME starts with a backslash so that it can be appended straight to this
        ''' folder path.
        ''' </summary>
        Private myHelpFolderPath As String

        ''' <summary>
        ''' Holds a single FunctionTreeNodeType, the same type stored in FunctionValueArray.
        ''' </summary>
        Private mySelectedFunction As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType

        ''' <summary>
        ''' Declared without bounds, so this view array is Nothing until code creates it. Indexing
        ''' it earlier fails.
        ''' </summary>
        Private myAbstractMfpView() As AbstractMfpView

        Private myFDeviceView As FDeviceView

        ''' <summary>
        ''' The load and write buttons are only references held here. Both are Nothing until buttons
        ''' are assigned.
        ''' </summary>
        Private myLoadButton As System.Windows.Forms.Button
        Private myWriteButton As System.Windows.Forms.Button

#End Region

    '-----------------------------------------------------------------------------------
    '   コントロール関連
    '-----------------------------------------------------------------------------------

#Region " Other control variable declarations "

#Region " Control Resource "
        ''' <summary>
        ''' Every string in this region has no initializer, so each is Nothing rather than an empty
        ''' string until set. The &amp; operator treats Nothing as an empty string, whereas calling
        ''' a String method on it throws.
        ''' </summary>
        Private myWellUse As String

        'V4.0.0.0　新規追加項目======================================================= 2013/07/01
        '.Raw印刷
        Private myEnabledMessage As String
        ''' <summary>
        ''' These strings come in opposite pairs (enabled/disabled, on/off, true/false), so code
        ''' choosing between them needs both members of a pair set.
        ''' </summary>
        Private myDisabledMessage As String
        Private myOnMessage As String
        Private myOffMessage As String
        Private myTrueMessage As String
        Private myFalseMessage As String

        'V4.0.0.0=======================================================================

        'V4.0.0.0_27 カラー印刷２_01
        Private myBwPrint As String
        Private myColorPrint As String

        'V4.0.0.0-0_2 追加
        Private myEnableCopy As String
        Private myEnableScan As String
        Private myEnableFaxSend As String
        Private myEnableBox As String
        Private myEnablePrint As String
        Private myEnablePrintSend As String
        Private myColorSend As String


        '「機能」が「する」「しない」
        Private myFunctionEnabled As String

        '「WebDAV」「ScanToUSB」「アドレスマニュアル入力」が「使用する」「使用しない」
        Private myEnableScanToUSB As String
        Private myEnableAddressManualInput As String

        'S13_20130508_取込対応 START
        Private myEnableFileUpload As String
        Private myEnableFileDownload As String
        'S13_20130508_取込対応 END

        '使用する
        Private myBoxAttributePublic As String
        ''' <summary>
        ''' Seven separate strings cover public, private, group and their combinations, plus all
        ''' attributes. Each one has to be assigned on its own.
        ''' </summary>
        Private myBoxAttributePrivate As String
        Private myBoxAttributePrivateAndPublic As String
        Private myBoxAttributeAllAttribute As String
        Private myBoxAttributeGroup As String
        Private myBoxAttributeGroupAndPublic As String
        Private myBoxAttributeGroupAndPrivate As String


        '「パケットの制限」より（可能」「不可能」）
        Private myPacketAttributeEnable As String
        ''' <summary>
        ''' Enable/disable, receive/send and permit/deny form three pairs for packet restriction
        ''' text.
        ''' </summary>
        Private myPacketAttributeDisable As String
        Private myPacketAttributeReceive As String
        Private myPacketAttributeSend As String
        Private myPacketAttributePermit As String
        Private myPacketAttributeDeny As String


        'ボックスタイプ
        Private myBoxTypeUser As String
        Private myBoxTypeRelay As String
        Private myBoxTypeBulletinBoard As String

        'S5_20161115_V9.0.0.1_17 S5_20161115_V9.0.0.0_14 #790 コピー制限機能向上対応
        '2016/06/17 コピー制限機能向上
        Private myAllEnabled As String
        Private myTotalLimit As String
        Private myBwLimit As String
        Private myColorLimit As String
        Private myNoLimitSetting As String
        ''' <summary>
        ''' myNoSetting is an instance field distinct from the NO_SETTING constant. Assigning one
        ''' does not change the other.
        ''' </summary>
        Private myNoSetting As String
        Private myManageOn As String
        Private myManageOff As String
        Private myPriorityOn As String
        Private myPriorityOff As String

        'S8_20160801_再利用 START
        Private myFunctionOn As String
        Private myFunctionOff As String

        Private myFunctionFaxOnly As String
        Private myFunctionAuto As String
        Private myFunctionSetting As String
        Private myFunctionNoSetting As String

        Private myAllDisabled As String
        Private myPartEnabled As String
        Private myFunctionBlackOnly As String

        Private myConnectEnabled As String
        Private myConnectDisabled As String
        'S8_20160801_再利用 END

        'S13_20130508_取込対応 START
        '2013/07/12 要望#241　DO-USE2対応
        Private myDoUseMessage As String
        ''' <summary>
        ''' The use/do-not-use messages exist in two pairs, with and without the 2 suffix, so the
        ''' two variants are stored independently.
        ''' </summary>
        Private myDoNotUseMessage As String
        Private myDoUse2Message As String
        Private myDoNotUse2Message As String
        Private myEnablePassword As String
        Private myDisablePassword As String
        'S13_20130508_取込対応 END

        '2013/06/19 125 全パラメータFile出力対応
        'S21_20180210_RM#2621 End--------------------------------------------
        ''↓V4.3------------------------------------------------------
        Private myBookCopyTypeNameBook As String
        'S21_20180210_RM#2621 Start------------------------------------------
        Private myBookCopyTypeNameDivide As String

        Private myBookCopyTypeNameFront As String

        Private myBookCopyTypeNameFrontRear As String

        Private myBookCopyBindNameRight As String

        Private myBookCopyBindNameLeft As String

        Private myPageCopyBindNameRight As String

        Private myPageCopyBindNameLeft As String

        Private myBindDirectionNameTop As String

        Private myBindDirectionNameRight As String

        Private myBindDirectionNameLeft As String

        Private myBindDirectionNameTopBottom As String

        Private myBindDirectionNameLeftRight As String

        Private myDirectionNameTop As String

        Private myDirectionNameRight As String

        Private myDirectionNameLeft As String

        Private myDirectionNameBottom As String

        '2013/08/21 課題076対応

        '以下、フォーム表示用。

        Private myPerPage As String
        Private myAllPage As String
        Private mySeparationPage As String

        'S23_20210322対応

        Private myAttachAll As String
        Private myAttachOnebyOne As String

        'V4.4以降------------------------------------------------------

        'インターネット戦略対応 2024/03/28
        Private myBothSide As String
        Private myOneSide As String
        Private myCoverDuplex As String

        '↓V4.4------------------------------------------------------

        Private mySpecialOriginMixed As String
        Private mySpecialOriginNone As String

        'S24_20201019
        Private myErrorResource As String
        Private myEditedResource As String

        ''' <summary>
        ''' The controls/not-controls pair, like the changed/not-changed pair below, is held as two
        ''' separate strings.
        ''' </summary>
        Private myControlsMessage As String
        Private myNotControlsMessage As String

        '課題215_721M対応
        Private myChangedMessage As String
        Private myNotChangedMessage As String
        Private myInitMessage As String
        '↑V4.4------------------------------------------------------
#End Region

        'S19_20150805_Track情報設定GUI対応 START
        Private myTrackListColumn As MainControl.CListView.CListColumnCollection
        'S19_20150805_Track情報設定GUI対応 END

        '2013/08/14 RM_No.151 依頼No.120（Fax自動送信対応） Add Start
        Private myServerGroupInfoColumn As MainControl.CListView.CListColumnCollection
        '2013/08/14 RM_No.151 依頼No.120（Fax自動送信対応） Add End

        'S6_20160201 ユーザー編集GUI対応 START
        Private myUserListColumn As MainControl.CListView.CListColumnCollection
        'S6_20160201 ユーザー編集GUI対応 END

        'S6_20160202 個人アドレス編集GUI対応 START
        Private myAbbrListColumn As MainControl.CListView.CListColumnCollection
        'S6_20160202 個人アドレス編集GUI対応 END

        'S7_20160201 グループアドレス編集GUI対応 START
        Private myGroupAbbrListColumn As MainControl.CListView.CListColumnCollection
        'S7_20160201 グループアドレス編集GUI対応 END

        'S9_20160201 プログラムキーアドレス編集GUI対応 START
        Private myProgramKeyListColumn As MainControl.CListView.CListColumnCollection
        'S9_20160201 プログラムキーアドレス編集GUI対応 END

        'S10_20160325
        '課題166_VLAN対応
        Private myUserVLANListColumn As MainControl.CListView.CListColumnCollection

        'S11_20160211 用紙収容数情報編集GUI対応 START
        Private myPrefixSuffixListColumn As MainControl.CListView.CListColumnCollection
        'S11_20160211 用紙収容数情報編集GUI対応 END

        'S14_20130807_タイトル登録 START
        Private mySubjectListColumn As MainControl.CListView.CListColumnCollection
        'S14_20130807_タイトル登録 END

        'S15_20130807_本文登録 START
        Private myContentListColumn As MainControl.CListView.CListColumnCollection
        'S15_20130807_本文登録 END

        '2756
        Private myBoxListColumn As MainControl.CListView.CListColumnCollection

        'S16_20170620_保守クラウド対応
        'S16_20160905_PSA/HELIOS機能一覧にリストボックス追加 Start
        Private myDeviceBasicInfoColumn As MainControl.CListView.CListColumnCollection
        ''' <summary>
        ''' Like every CListColumnCollection field in this class, this one is Nothing until a
        ''' collection is created and assigned.
        ''' </summary>
        Private myDeviceLastAccessInfoColumn As MainControl.CListView.CListColumnCollection
        Private myDeviceStatusInfoColumn As MainControl.CListView.CListColumnCollection
        Private myDeviceOptionInfoColumn As MainControl.CListView.CListColumnCollection
        'S16_20160905 End S16_20170620_保守クラウド対応
        '2014/06/12 課題068対応（保守クラウド対応） Add Start
        Private myDeviceFWVersionInfoColumn As MainControl.CListView.CListColumnCollection
        'S16_20170620_保守クラウド対応
        Private myDeviceCounterInfoColumn As MainControl.CListView.CListColumnCollection
        'S16_20160905 End S16_20170620_保守クラウド対応
        '2014/06/12 課題068対応（保守クラウド対応） Add End

        'S17_20130807_ファイブガード START
        '2014/06/06 ファイバーガード対応 Add Start
        Private myFingerVeinColumn As MainControl.CListView.CListColumnCollection
        '2014/06/06 ファイバーガード対応 Add End

        '2013/11/02 Add V30 Start
        Private myDomainNameListColumn As MainControl.CListView.CListColumnCollection
        '2013/11/02 Add V30 End
        'S17_20130807_ファイブガード END

        'S19_20150806_PDLPT DEFINE START
        Private myICCServerGroupInfoListColumn As MainControl.CListView.CListColumnCollection
        ''' <summary>
        ''' The four ICC and simple server group column sets are kept separate from
        ''' myServerGroupInfoListColumn, so each list can have its own columns.
        ''' </summary>
        Private myICCServerGroupServerInfoListColumn As MainControl.CListView.CListColumnCollection
        Private mySimpleServerGroupInfoListColumn As MainControl.CListView.CListColumnCollection
        Private mySimpleServerGroupServerInfoListColumn As MainControl.CListView.CListColumnCollection
        Private myServerGroupInfoListColumn As MainControl.CListView.CListColumnCollection
        'S19_20150806_PDLPT DEFINE END

        'S18-003000対応 START
        '名称なしページ 項番18-001059
        Private myPageNameListColumn As MainControl.CListView.CListColumnCollection
        '制限 項番18-002969
        Private myProhibitionListColumn As MainControl.CListView.CListColumnCollection
        'S18-003000対応 END

        'S21_20190425対応 START
        Private myAddressRangeListColumn As MainControl.CListView.CListColumnCollection
        'S21_20190425対応 END

        '管理者設定のエラーリスト
        Private myAdminErrorList As CErrorItemCollection

        'S4_20130722_運用日別動作設定 START
        Private myRunSettingColumn As MainControl.CListView.CListColumnCollection
        'S4_20130722_運用日別動作設定 END

        '運用日別動作設定運用開始テキスト　'S23_20210222対応
        Private myStartRunning As String

        '管理者設定の編集状態の管理
        Private myAdminSettingEdited As Boolean

        '管理者設定にエラーが発生されるかどうかの管理(フォームには全てのエラーアイテムを表示して、スキャンされる時だけ一部を表示するため）
        Private myAdminSettingOnError As Boolean

        '運用日別動作設定の処理年月
        Private myRunSettingDispYear As Integer
        ''' <summary>
        ''' Year and month both start at 0. Month 0 is not a calendar month (months run 1 to 12), so
        ''' these fields hold a real processing month only after code sets them.
        ''' </summary>
        Private myRunSettingDispMonth As Integer


        ''' <summary>
        ''' False until code sets it.
        ''' </summary>
        Private myIsSelectSsfc As Boolean

        'Add 2015/05/11
        '受信設定　SMTPサーバーのSSLタイプ
        Private myMailReceiveSmtp_SslTypeOff As String
        ''' <summary>
        ''' These two strings, together with myMailReceiveSmtp_SslTypeOff, give three separate texts
        ''' for the SMTP receive SSL types.
        ''' </summary>
        Private myMailReceiveSmtp_SslTypeSslOnly As String
        Private myMailReceiveSmtp_SslTypeSslBoth As String
        'Add 2015/05/11 End

        Private myDisapproval As String
        Private myPermission As String

        Private myEncodeMessage As String
        Private myNotEncodeMessage As String

        Private myLimitsMessage As String
        Private myNotLimitsMessage As String

        Private myWebBrowserPermission As String
        Private myProhibition As String


        ''' <summary>
        ''' Concatenating the help folder path with this constant yields the full file path. For
        ''' example, a folder path ending in Help gives Help\AdminToolHelp.chm.
        ''' </summary>
        Public Const HELP_FILE_NAME As String = "\AdminToolHelp.chm"

        'S18-001059対応 Start '21/04/28 AddLine
        Public Shared IconImageLst As ImageList
        'S18-001059対応 End

        '2014/01/27 依頼No.156 SSFC機能対応 Add Start
        Private myStop As String
        Private myNonStop As String
        '2014/01/27 依頼No.156 SSFC機能対応 Add End

        'T017 #28230 appresconfig.iniの設定値をCSVとしてエクスポート Start 2022/01/10
        Private myNonIntervalMessage As String
        ''' <summary>
        ''' The interval and non-interval messages form another pair; myAddInitial is held
        ''' separately.
        ''' </summary>
        Private myIntervalMessage As String
        Private myAddInitial As String
        'T017 #28230 appresconfig.iniの設定値をCSVとしてエクスポート End

        'S22_20210713対応 Start
        Private myQuoteMessage As String
        ''' <summary>
        ''' The quote and unquote strings are a pair, like the can-register and cannot-register
        ''' strings after them.
        ''' </summary>
        Private myUnquoteMessage As String
        'S22_20210713対応 End
        'S22_20210801対応
        Private myCanRegistMessage As String
        Private myCanNotRegistMessage As String

        '#30194 (MK0395) CSV出力機能の追加 2022.4.7 Add Start
        Public Const USERBOX_LIMIT As Integer = 150 'Add line
        '#30194 (MK0395) CSV出力機能の追加 2022.4.7 Add End

        '2022.3.22 #30446 認証デバイスの機能情報の編集対応 Add
        Private myAuthServerReConnectLogin As String
        ''' <summary>
        ''' Two separate strings hold the re-connect login and re-connect time texts for the
        ''' authentication server.
        ''' </summary>
        Private myAuthServerReConnectTime As String

        '#30645 (KHPC-023047) FW18対応　認証サーバーを利用すると画面が固まる現象を改善 2023.10.11 Add Start
        Private myOverwriteMessage As String
        ''' <summary>
        ''' Overwrite and no-overwrite are a pair; each is Nothing until set.
        ''' </summary>
        Private myNoOverwriteMessage As String

        ''' <summary>
        ''' Like the other Boolean flags in this class, this one starts False until code sets it.
        ''' </summary>
        Private myUserTrackBoxDeleteON As Boolean

#End Region

#End Region

#Region " Other constant information defines "

#End Region

    End Class

End Namespace
