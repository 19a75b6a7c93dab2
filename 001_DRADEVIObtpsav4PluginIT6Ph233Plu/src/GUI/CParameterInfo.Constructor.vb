' Prepares one CParameterInfo for a device. It keeps the management info, message-box title and
' folder paths, and derives the shared parameters from the device info through CreateParameter. It
' then reads display text from CResource into index-based string arrays and single-string fields.
' After most of that text is loaded, CreateListColumn runs with the same device info. The
' constructor then creates an empty admin error list, clears the pre-check flags, seeds the
' run-setting display year and month from today and loads the remaining text. Order matters:
' CreateParameter runs before any resource text is read, so string fields still hold their
' declared defaults at that point, and the two 117-slot node flag arrays start all False and are
' not touched here.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI
    Partial Public Class CParameterInfo

#Region "フィールド"

        '*****IT-0014 Copy 2008/03/19 初期値設定画面用 フィールド追加 (Start) *****

        'エラーノード作成フラグ用配列
        Private myIsErrorNode(116) As Boolean

        '編集済みノード作成フラグ用配列
        Private myIsEditedNode(116) As Boolean

        '*****IT-0014 Copy 2008/03/19 初期値設定画面用 フィールド追加 (End)   *****

        '*****IT-0018 Add 2008/05/09 擬似機 (テスト時用) アドレス帳Box用フィールド追加 (Start) *****

        '編集モードを示す文字列格納用配列
        Private myEditModeString(7) As String

        '送信モード(アドレス帳)を示す文字列格納用配列
        Private mySendModeString(14) As String

        '送信グループを示す文字列格納用配列
        Private mySendGroupString(2) As String

        'モデルを示す文字列格納用配列
        Private myTargetModelString(1) As String

        '検索キーを示す文字列格納用配列
        Private mySearchKey(20) As String

        '2012/12/13 認証サーバタイプ追加 ------------------------------------ START
        Private myServerType(3) As String
        '2012/12/13 認証サーバタイプ追加 ------------------------------------ END

        '*****IT-0018 Add 2008/05/09 擬似機 (テスト時用) アドレス帳Box用フィールド追加 (End)   *****

        '検索文字列格納用変数
        Private myFindKeyWord As String = ""

        ''' <summary>
        ''' Seven slots, indices 0 to 6. The bound of 6 has to stay in step with the seven day-name
        ''' assignments in the constructor, or the last one throws IndexOutOfRangeException.
        ''' </summary>
        Private myWeekDayName(6) As String

        ''' <summary>
        ''' These two fields are declared with String.Empty, so they are never Nothing before the
        ''' constructor assigns their resource text near its end.
        ''' </summary>
        Private myManageOnCardID As String = String.Empty
        Private myManageOnUserNameAttribute As String = String.Empty

#End Region

#Region "コンストラクタ"

        ''' <summary>コンストラクタ</summary>
        ''' <param name="_DeviceManagementInfo">装置管理情報</param>
        ''' <param name="_MessageBoxTitle">メッセージボックスタイトル文字列</param>
        ''' <param name="_DataFolderPath">データフォルダパス</param>
        ''' <param name="_HelpFolderPath">ヘルプが格納されているフォルダパス</param>
        ''' <param name="_DeviceInfo">機器情報</param>
        Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _MessageBoxTitle As String, _
                              ByVal _DataFolderPath As String, ByVal _HelpFolderPath As String, _
                              ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.CDevice)

            ' The four plain arguments are stored before CreateParameter runs, so that call and
            ' anything it reaches can already read the management info, title and folder paths
            ' from the instance. Moving these assignments below it would leave those fields unset
            ' during parameter creation.
            Me.myDeviceManagementInfo = _DeviceManagementInfo
            Me.myMessageBoxTitle = _MessageBoxTitle

            'フォルダパス格納var初期化
            Me.myDataFolderPath = _DataFolderPath
            ' Both paths are kept exactly as passed, with no existence check or normalisation
            ' here.
            Me.myHelpFolderPath = _HelpFolderPath

            '--------------------------------------------------
            '共通変数設定処理
            '--------------------------------------------------
            '機器構成情報をもとに共通変数を設定する
            '============================================================================================
            ' 引数	 : _DeviceInfo     機器情報
            ' 内容	 : 共通変数の生成
            'コードここから-------------------------------------

            CreateParameter(_DeviceInfo)

            'コードここまで－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－

            '編集モード文字列格納配列初期化
            Me.myEditModeString(0) = CResource.GetResource("EditMode_Add", "", "")
            ' Edit-mode texts are positional: 0 add, 1 delete, 2 update, 3 unregistered, 4
            ' registered, 5 error, 6 duplicate, 7 empty packet filter data. The array was declared
            ' with upper bound 7, so these eight slots fill it exactly. A ninth mode needs the
            ' declaration raised too, or its assignment throws IndexOutOfRangeException.
            Me.myEditModeString(1) = CResource.GetResource("EditMode_Delete", "", "")
            Me.myEditModeString(2) = CResource.GetResource("EditMode_Update", "", "")
            Me.myEditModeString(3) = CResource.GetResource("EditMode_Unregistered", "", "")
            Me.myEditModeString(4) = CResource.GetResource("EditMode_Registered", "", "")
            Me.myEditModeString(5) = CResource.GetResource("EditMode_Error", "", "")
            Me.myEditModeString(6) = CResource.GetResource("EditMode_Duplicate", "", "")
            Me.myEditModeString(7) = CResource.GetResource("EditMode_EmptyPacketFilterData", "", "")

            ' Fifteen send-mode texts in fixed positions, upper bound 14, with WebDAV at 13 and IP
            ' fax T.38 at 14. Any code reading this array by index depends on this order, and
            ' inserting a mode in the middle would shift every later index for those readers.
            Me.mySendModeString(0) = CResource.GetResource("SendMode_None", "", "")
            Me.mySendModeString(1) = CResource.GetResource("SendMode_Email", "", "")
            Me.mySendModeString(2) = CResource.GetResource("SendMode_Smb", "", "")
            Me.mySendModeString(3) = CResource.GetResource("SendMode_Box", "", "")
            Me.mySendModeString(4) = CResource.GetResource("SendMode_Ifax", "", "")
            Me.mySendModeString(5) = CResource.GetResource("SendMode_Fax", "", "")
            Me.mySendModeString(6) = CResource.GetResource("SendMode_Abbr", "", "")
            Me.mySendModeString(7) = CResource.GetResource("SendMode_GroupAbbr", "", "")
            Me.mySendModeString(8) = CResource.GetResource("SendMode_UniversalSend", "", "")
            Me.mySendModeString(9) = CResource.GetResource("SendMode_Ftp", "", "")
            Me.mySendModeString(10) = CResource.GetResource("SendMode_NoRegistered", "", "")
            Me.mySendModeString(11) = CResource.GetResource("SendMode_SipFax", "", "")
            Me.mySendModeString(12) = CResource.GetResource("SendMode_IPAddressFax", "", "")
            '2012.01.26 WebDAV対応　ADD BEGIN
            Me.mySendModeString(13) = CResource.GetResource("SendMode_WebDav", "", "")
            '2012.01.26 WebDAV対応　ADD END
            Me.mySendModeString(14) = CResource.GetResource("SendMode_IPFaxT38", "", "")

            ' Three send groups fill the bound of 2: scan at 0, fax at 1 and the do-not-care
            ' choice at 2.
            Me.mySendGroupString(0) = CResource.GetResource("SendGroup_Scan", "", "")
            Me.mySendGroupString(1) = CResource.GetResource("SendGroup_Fax", "", "")
            Me.mySendGroupString(2) = CResource.GetResource("SendGroup_DoNotCare", "", "")

            ' Two model texts, monochrome at 0 and color at 1, which fill the bound of 1.
            Me.myTargetModelString(0) = CResource.GetResource("DeviceType_Monochrome", "", "")
            Me.myTargetModelString(1) = CResource.GetResource("DeviceType_Color", "", "")
            ' Twenty-one search-key labels, indices 0 to 20, ordered as the key names show.
            ' Indices 0 to 8 are the kana row groups, 9 is ASCII, 10 to 17 are the Latin letter
            ' groups, 18 and 19 are the two other buckets, and 20, the no-setting entry, is the
            ' last slot.
            Me.mySearchKey(0) = CResource.GetResource("SearchKey_Aa", "", "")
            Me.mySearchKey(1) = CResource.GetResource("SearchKey_Ka", "", "")
            Me.mySearchKey(2) = CResource.GetResource("SearchKey_Sa", "", "")
            Me.mySearchKey(3) = CResource.GetResource("SearchKey_Ta", "", "")
            Me.mySearchKey(4) = CResource.GetResource("SearchKey_Na", "", "")
            Me.mySearchKey(5) = CResource.GetResource("SearchKey_Ha", "", "")
            Me.mySearchKey(6) = CResource.GetResource("SearchKey_Ma", "", "")
            Me.mySearchKey(7) = CResource.GetResource("SearchKey_Ya", "", "")
            Me.mySearchKey(8) = CResource.GetResource("SearchKey_RaWa", "", "")
            Me.mySearchKey(9) = CResource.GetResource("SearchKey_Ascii", "", "")
            Me.mySearchKey(10) = CResource.GetResource("SearchKey_Abc", "", "")
            Me.mySearchKey(11) = CResource.GetResource("SearchKey_Def", "", "")
            Me.mySearchKey(12) = CResource.GetResource("SearchKey_Ghi", "", "")
            Me.mySearchKey(13) = CResource.GetResource("SearchKey_Jkl", "", "")
            Me.mySearchKey(14) = CResource.GetResource("SearchKey_Mno", "", "")
            Me.mySearchKey(15) = CResource.GetResource("SearchKey_Prqs", "", "")
            Me.mySearchKey(16) = CResource.GetResource("SearchKey_Tuv", "", "")
            Me.mySearchKey(17) = CResource.GetResource("SearchKey_Wxyz", "", "")
            Me.mySearchKey(18) = CResource.GetResource("SearchKey_Other", "", "")
            Me.mySearchKey(19) = CResource.GetResource("SearchKey_JpOther", "", "")
            Me.mySearchKey(20) = CResource.GetResource("SearchKey_NoSetting", "", "")

            ' From here most text goes into separate fields rather than arrays, so these
            ' assignments carry no index order. This constructor reads each key once and keeps the
            ' returned text in its field.
            myWellUse = CResource.GetResource("WellUseON", "", "")
            myEnabledMessage = CResource.GetResource("Enabled", "", "")
            myDisabledMessage = CResource.GetResource("Disabled", "", "")
            myOnMessage = CResource.GetResource("Enable", "", "")
            myOffMessage = CResource.GetResource("Disable", "", "")
            myTrueMessage = CResource.GetResource("True", "", "")
            myFalseMessage = CResource.GetResource("False", "", "")
            ' Each permitted function gets its own label key: black-and-white print, color print,
            ' copy, scan, fax send, box, print, print send and color send.
            myBwPrint = CResource.GetResource("EnableBwPrint", "", "")
            myColorPrint = CResource.GetResource("EnableColorPrint", "", "")
            myEnableCopy = CResource.GetResource("EnableCopy", "", "")
            myEnableScan = CResource.GetResource("EnableScan", "", "")
            myEnableFaxSend = CResource.GetResource("EnableFaxSend", "", "")
            myEnableBox = CResource.GetResource("EnableBox", "", "")
            myEnablePrint = CResource.GetResource("EnablePrint", "", "")
            myEnablePrintSend = CResource.GetResource("EnablePrintSend", "", "")
            myColorSend = CResource.GetResource("EnableColorSend", "", "")
            ' Three limit labels, total, black-and-white and color, read as separate keys.
            myTotalLimit = CResource.GetResource("TotalLimit", "", "")
            myBwLimit = CResource.GetResource("BwLimit", "", "")
            myColorLimit = CResource.GetResource("ColorLimit", "", "")
            ' Three summary texts for a set of switches: all enabled, all disabled and part
            ' enabled.
            myAllEnabled = CResource.GetResource("All_Enabled", "", "")
            myAllDisabled = CResource.GetResource("All_Disabled", "", "")
            myPartEnabled = CResource.GetResource("Part_Enabled", "", "")
            myAddInitial = CResource.GetResource("AddInitial", "", "")
            myQuoteMessage = CResource.GetResource("Quote", "", "")
            myUnquoteMessage = CResource.GetResource("Unquote", "", "")
            '2009/05/29 OCR対応 START ---------------------------------------
            '許可不許可をリソースから取得
            myCanRegistMessage = CResource.GetResource("CanRegist", "", "")
            ' Register and cannot-register are a pair of separate keys rather than one text with a
            ' negation.
            myCanNotRegistMessage = CResource.GetResource("CanNotRegist", "", "")
            '2009/05/29 OCR対応 END ---------------------------------------
            '2012.01.26 ADD START
            '2012.01.26 AV対応
            myEnableScanToUSB = CResource.GetResource("EnableScanToUSB", "", "")
            '2012.01.26 AV対応
            '2012.01.26 ADD END
            '2012.01.21 ADD START
            '2012.01.21 MCS対応
            myEnableAddressManualInput = CResource.GetResource("EnableAddressManualInput", "", "")
            '2012.01.21 MCS対応
            '2012.01.21 ADD END
            '2012.01.17 ADD START
            '2012.01.17 SecuritySetting対応
            myEnableFileUpload = CResource.GetResource("EnableFileUpload", "", "")
            ' Upload and download permissions are separate keys, so each can be labelled on its
            ' own.
            myEnableFileDownload = CResource.GetResource("EnableFileDownload", "", "")
            '2012.01.17 SecuritySetting対応
            '2012.01.17 ADD END
            '2009/05/29 EAコンバータ対応 START ---------------------------------------
            '制限しない設定をリソースから取得
            myNoLimitSetting = CResource.GetResource("No_Limit_Setting", "", "")
            '2009/05/29 EAコンバータ対応 END ---------------------------------------
            myFunctionEnabled = CResource.GetResource("FunctionEnabled", "", "")
            '2009/06/04 セキュリティ設定対応 START ---------------------------------------
            '設定なしをリソースから取得
            myNoSetting = CResource.GetResource("No_Setting", "", "")
            'リソース定数をセット
            myManageOn = CResource.GetResource("ManageOn", "", "")
            ' The management and priority on/off pairs are read as four separate keys, not built
            ' from a shared on/off text, so each pair can be worded independently in the
            ' resources.
            myManageOff = CResource.GetResource("ManageOff", "", "")
            myPriorityOn = CResource.GetResource("PriorityOn", "", "")
            myPriorityOff = CResource.GetResource("PriorityOff", "", "")
            'リソース定数をセット
            myFunctionOn = CResource.GetResource("Function_On", "", "")
            ' Together with the on text above, the function-state texts give seven choices: on,
            ' off, fax only, auto, setting, no setting and black only.
            myFunctionOff = CResource.GetResource("Function_Off", "", "")
            myFunctionFaxOnly = CResource.GetResource("Function_FaxOnly", "", "")
            myFunctionAuto = CResource.GetResource("Function_Auto", "", "")
            myFunctionSetting = CResource.GetResource("Function_Setting", "", "")
            myFunctionNoSetting = CResource.GetResource("Function_NoSetting", "", "")
            myFunctionBlackOnly = CResource.GetResource("Function_BlackOnly", "", "")
            myProhibition = CResource.GetResource("Prohibition", "", "")
            ' Stop and non-stop are read as a pair of separate keys, alongside the prohibition
            ' text.
            myStop = CResource.GetResource("Stop", "", "")
            myNonStop = CResource.GetResource("NonStop", "", "")
            '2009/06/04 セキュリティ設定対応 END ---------------------------------------
            myConnectEnabled = CResource.GetResource("ConnectEnabled", "", "")
            myConnectDisabled = CResource.GetResource("ConnectDisabled", "", "")
            ' This reads the same key as slot 5 of the edit-mode array, and the next line reads
            ' the same key as its slot 2. The separate fields and the array therefore hold
            ' identical text, and changing either key means changing both places.
            myErrorResource = CResource.GetResource("EditMode_Error", "", "")               '編集モードエラー
            myEditedResource = CResource.GetResource("EditMode_Update", "", "")             '編集済み
            myDoUseMessage = CResource.GetResource("DoUse", "", "")                         '使用する
            myDoNotUseMessage = CResource.GetResource("DoNotUse", "", "")                   '使用しない
            ' These are separate keys from the plain use/do-not-use pair above, so the two pairs
            ' can carry different wording in the resources.
            myDoUse2Message = CResource.GetResource("DoUse2", "", "")                       '使用する   SpecifySetting用
            myDoNotUse2Message = CResource.GetResource("DoNotUse2", "", "")                 '使用しない SpecifySetting用
            '2009/06/18 OCR対応(2次開発) START ---------------------------------------
            myEnablePassword = CResource.GetResource("EnablePassword", "", "")
            ' Password enable and disable are another pair of separate keys.
            myDisablePassword = CResource.GetResource("DisablePassword", "", "")
            '2009/06/18 OCR対応(2次開発) END ---------------------------------------
            'Boxタイプに応じてた文字列追加 BEGIN
            myBoxAttributePublic = CResource.GetResource("BoxAttribute_Public", "", "")
            ' Together with the public text above, the box-attribute texts cover seven
            ' combinations: public, private, private and public, all, group, group and public, and
            ' group and private.
            myBoxAttributePrivate = CResource.GetResource("BoxAttribute_Private", "", "")
            myBoxAttributePrivateAndPublic = CResource.GetResource("BoxAttribute_PrivateAndPublic", "", "")
            myBoxAttributeAllAttribute = CResource.GetResource("BoxAttribute_AllAttribute", "", "")
            myBoxAttributeGroup = CResource.GetResource("BoxAttribute_Group", "", "")
            myBoxAttributeGroupAndPublic = CResource.GetResource("BoxAttribute_GroupAndPublic", "", "")
            myBoxAttributeGroupAndPrivate = CResource.GetResource("BoxAttribute_GroupAndPrivate", "", "")
            'Boxタイプに応じてた文字列追加 END

            'PacketAttributeに応じた文字列追加 BEGIN
            myPacketAttributeDeny = CResource.GetResource("PacketAttribute_Deny", "", "")
            ' With the deny text above, there are six packet-attribute texts: deny, disable,
            ' enable, permit, receive and send, each its own key.
            myPacketAttributeDisable = CResource.GetResource("PacketAttribute_Disable", "", "")
            myPacketAttributeEnable = CResource.GetResource("PacketAttribute_Enable", "", "")
            myPacketAttributePermit = CResource.GetResource("PacketAttribute_Permit", "", "")
            myPacketAttributeReceive = CResource.GetResource("PacketAttribute_Receive", "", "")
            myPacketAttributeSend = CResource.GetResource("PacketAttribute_Send", "", "")
            'PacketAttributeに応じた文字列追加 END

            myBoxTypeUser = CResource.GetResource("BoxType_User", "", "")
            ' With the user text above, there are three box-type texts: user, relay and bulletin
            ' board.
            myBoxTypeRelay = CResource.GetResource("BoxType_Relay", "", "")
            myBoxTypeBulletinBoard = CResource.GetResource("BoxType_BulletinBoard", "", "")
            myBookCopyTypeNameBook = CResource.GetResource("BookCopyType_Book", "", "")
            ' The book-copy family has four type texts (book, divide, front cover, front and rear
            ' cover) and two bind sides, and page copy has its own pair of bind-side keys.
            myBookCopyTypeNameDivide = CResource.GetResource("BookCopyType_Divide", "", "")
            myBookCopyTypeNameFront = CResource.GetResource("BookCopyType_FrontCover", "", "")
            myBookCopyTypeNameFrontRear = CResource.GetResource("BookCopyType_FrontRearCover", "", "")
            myBookCopyBindNameRight = CResource.GetResource("BookCopyBind_Right", "", "")
            myBookCopyBindNameLeft = CResource.GetResource("BookCopyBind_Left", "", "")
            myPageCopyBindNameRight = CResource.GetResource("PageCopyBind_Right", "", "")
            myPageCopyBindNameLeft = CResource.GetResource("PageCopyBind_Left", "", "")
            ' There are five bind-direction texts, including the top-bottom and left-right pairs.
            ' The plain direction set has four, and only that set includes bottom.
            myBindDirectionNameTop = CResource.GetResource("Bind_Top", "", "")
            myBindDirectionNameRight = CResource.GetResource("Bind_Right", "", "")
            myBindDirectionNameLeft = CResource.GetResource("Bind_Left", "", "")
            myBindDirectionNameTopBottom = CResource.GetResource("Bind_TopBottom", "", "")
            myBindDirectionNameLeftRight = CResource.GetResource("Bind_LeftRight", "", "")
            myDirectionNameTop = CResource.GetResource("Direction_Top", "", "")
            myDirectionNameRight = CResource.GetResource("Direction_Right", "", "")
            myDirectionNameLeft = CResource.GetResource("Direction_Left", "", "")
            myDirectionNameBottom = CResource.GetResource("Direction_Bottom", "", "")
            myPerPage = CResource.GetResource("OUTPUT_PAGE_MODE_PERPAGE", "", "") 'ページごと
            myAllPage = CResource.GetResource("OUTPUT_PAGE_MODE_ALLPAGE", "", "") '全ページ共通
            mySeparationPage = CResource.GetResource("OUTPUT_PAGE_MODE_SEPARATIONPAGE", "", "")  '表紙裏表紙
            myAttachAll = CResource.GetResource("ATTACHMENT_MODE_ALL", "", "") '一括添付
            myAttachOnebyOne = CResource.GetResource("ATTACHMENT_MODE_ONEBYONE", "", "") '1枚づつ添付
            myBothSide = CResource.GetResource("Duplex_BothSide", "", "") '表裏
            myOneSide = CResource.GetResource("Duplex_OneSide", "", "") '表のみ
            ' This is read from a column-name key, unlike the two duplex texts beside it.
            myCoverDuplex = CResource.GetResource("ColumnName_CoverDuplex", "", "") '表紙設定の有無
            '2012.12.11 Edit Start
            mySpecialOriginMixed = CResource.GetResource("SpacialOrigin_MixedOrigin", "", "") '原稿混載
            mySpecialOriginNone = CResource.GetResource("SpacialOrigin_None", "", "") 'なし
            '2012.12.11 Edit End

            '2012.08.02 M-FI1B0950-2010 エラーリスト対応 Start
            '2008.05.22 (IT-0018対応) 連想配列を作成 MODIFY START
            CreateListColumn(_DeviceInfo)
            '2008.05.22 (IT-0018対応) 連想配列を作成 MODIFY END
            '2012.08.02 M-FI1B0950-2010 エラーリスト対応 End

            '管理者設定のエラーリストを作成する
            Me.myAdminErrorList = New MdiChild.AdminSetting.Common.ErrorList.CErrorItemCollection()

            '2009/06/14 MODIFY START ---------------------------------------
            myWeekDayName(0) = CResource.GetResource("WeekDay_Sun", "", "")
            ' The day names run from Sunday at index 0 to Saturday at 6, the same numbering as
            ' System.DayOfWeek, so a DayOfWeek value converted to Integer picks the matching name.
            ' They and everything below are set after CreateListColumn has run and after the new
            ' admin error list is assigned.
            myWeekDayName(1) = CResource.GetResource("WeekDay_Mon", "", "")
            myWeekDayName(2) = CResource.GetResource("WeekDay_Tue", "", "")
            myWeekDayName(3) = CResource.GetResource("WeekDay_Wed", "", "")
            myWeekDayName(4) = CResource.GetResource("WeekDay_Thr", "", "")
            myWeekDayName(5) = CResource.GetResource("WeekDay_Fri", "", "")
            myWeekDayName(6) = CResource.GetResource("WeekDay_Sat", "", "")

            'Running 用文字列設定
            myStartRunning = CResource.GetResource("StartRunning", "", "")
            '2009/06/14 MODIFY END ---------------------------------------

            '2009.06.22 ADD START pre-check用
            myAdminSettingEdited = False
            ' Both pre-check flags start cleared, so a new instance reports neither edited nor in
            ' error until other code sets them.
            myAdminSettingOnError = False
            '2009.06.22 ADD E N D pre-check用

            '年月日時分セット
            Dim runSettingToday As DateTime = DateTime.Today
            ' Two reads of Today could straddle a year-end midnight and pair the old year with the
            ' new January; one captured value keeps the pair from the same day. The display
            ' therefore starts at the current month, not at a stored setting.
            myRunSettingDispYear = runSettingToday.Year
            ' Year and month come from DateTime.Today, the local date at construction with the
            ' time of day dropped. Both are read from a single call to DateTime.Today.
            myRunSettingDispMonth = runSettingToday.Month

            'E-mail受信対応 START
            '2012/12/13 認証サーバタイプ追加 ------------------------------------ START
            myServerType(0) = CResource.GetResource("AuthServer_ActiveDirectory", "", "")
            ' Four auth server types: 0 Active Directory, 1 LDAP, 2 NTLM, 3 NTLMv2. They fill the
            ' bound of 3 and are set after both CreateParameter and CreateListColumn have
            ' returned.
            myServerType(1) = CResource.GetResource("AuthServer_Ldap", "", "")
            myServerType(2) = CResource.GetResource("AuthServer_Ntlm", "", "")
            myServerType(3) = CResource.GetResource("AuthServer_Ntlmv2", "", "")
            '2012/12/13 認証サーバタイプ追加 ------------------------------------ END

            '2013.10.31 E-Mail受信SMTP対応 START-----------------------
            myMailReceiveSmtp_SslTypeOff = CResource.GetResource("MailReceiveSmtp_SslTypeOff", "", "")
            ' With the off text above, SMTP mail receive has three SSL choices: off, SSL only, and
            ' the both option.
            myMailReceiveSmtp_SslTypeSslOnly = CResource.GetResource("MailReceiveSmtp_SslTypeSslOnly", "", "")
            myMailReceiveSmtp_SslTypeSslBoth = CResource.GetResource("MailReceiveSmtp_SslTypeSslBoth", "", "")
            '2013.10.31 E-Mail受信SMTP対応 END-------------------------

            myDisapproval = CResource.GetResource("Disapproval", "", "")
            ' Disapproval and permission are read as a pair of separate keys.
            myPermission = CResource.GetResource("Permission", "", "")

            myWebBrowserPermission = CResource.GetResource("WebBrowserPermission", "", "")
            ' Texts from here mostly come in affirmative/negative pairs: encode, limit, control,
            ' change, and interval with non-interval read first, plus a single init text. The
            ' reconnect-login text at the end of the constructor reads the same NonIntervalMessage
            ' key, so it holds the same text as this field.
            myEncodeMessage = CResource.GetResource("EncodeMessage", "", "")  '2012/07/13－2015対応
            myNotEncodeMessage = CResource.GetResource("NotEncodeMessage", "", "")  '2012/07/13－2015対応
            myLimitsMessage = CResource.GetResource("LimitsMessage", "", "")  '2012/07/13－2015対応
            myNotLimitsMessage = CResource.GetResource("NotLimitsMessage", "", "")  '2012/07/13－2015対応
            myControlsMessage = CResource.GetResource("ControlsMessage", "", "")  '2012/07/13－2015対応
            myNotControlsMessage = CResource.GetResource("NotControlsMessage", "", "")  '2012/07/13－2015対応
            myChangedMessage = CResource.GetResource("ChangedMessage", "", "")  '2012/07/13－2015対応
            myNotChangedMessage = CResource.GetResource("NotChangedMessage", "", "")  '2012/07/13－2015対応
            myInitMessage = CResource.GetResource("InitMessage", "", "")  '2012/07/13－2015対応
            myNonIntervalMessage = CResource.GetResource("NonIntervalMessage", "", "")  '2012/07/13－2015対応
            myIntervalMessage = CResource.GetResource("IntervalMessage", "", "")  '2012/07/13－2015対応

            '取得元選択時にメッセージ変更BEGIN
            myManageOnCardID = CResource.GetResource("GetUserNameCardID", "", "")
            ' Only here do the card-ID and user-name-attribute texts replace the empty value they
            ' were declared with. CreateParameter and CreateListColumn both run before this, so
            ' any read of these two fields from those calls sees String.Empty.
            myManageOnUserNameAttribute = CResource.GetResource("GetUserNameAttribute", "", "")
            '取得元選択時にメッセージ変更END

            'レイアウト設定メッセージ取得
            myOverwriteMessage = CResource.GetResource("Overwrite", "", "")
            ' Overwrite and no-overwrite are a pair of separate keys.
            myNoOverwriteMessage = CResource.GetResource("NoOverwrite", "", "")

            ' The list is created only when none exists, so an existing list and its images
            ' survive construction. The 48x48 size is set right after creation, while the new list
            ' is still empty.
            If IconImageLst Is Nothing Then
                IconImageLst = New ImageList
                IconImageLst.ImageSize = New Size(48, 48)

            End If

            '再接続時ログイン要否設定メッセージ取得
            myAuthServerReConnectLogin = CResource.GetResource("NonIntervalMessage", "", "")
            '再接続時ログイン時間設定メッセージ取得
            myAuthServerReConnectTime = CResource.GetResource("IntervalTimeMessage", "", "")

        End Sub

#End Region

    End Class
End Namespace
