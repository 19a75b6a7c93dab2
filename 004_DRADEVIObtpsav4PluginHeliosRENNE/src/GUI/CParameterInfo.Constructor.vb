' Builds a CParameterInfo by storing the caller's device-management info, message-box title and
' folder paths, then filling dozens of caption fields and small lookup arrays with localized text
' fetched one key at a time through Library.CResource.GetResource. Order matters inside New:
' CreateParameter runs right after the four stored arguments and before any text lookup, and
' CreateListColumn receives the device object only after every caption above it has been loaded.
' The arrays are indexed either by literal positions or by TreeItem_ constants and WEEK_DAY
' members, so their declared bounds fix which indices may be written. After the captions, the
' constructor creates a fresh error collection, resets the admin-setting edit and error flags, and
' seeds the displayed year and month from today's date. It also creates the shared 48-by-48 icon
' list only when no earlier instance has done so.
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.Constants
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library


Namespace GUI

    Partial Public Class CParameterInfo

        ''' <summary>
        ''' One flag for each index 0 through 116, because a VB bound of 116 gives 117 elements;
        ''' every flag starts False and the constructor never touches them, so a new instance has no
        ''' index marked.
        ''' </summary>
        Private myIsErrorNode(116) As Boolean
        ''' <summary>
        ''' Same bound as myIsErrorNode, so any index valid for one array is valid for the other and
        ''' both can be addressed with the same number.
        ''' </summary>
        Private myIsEditedNode(116) As Boolean
        ''' <summary>
        ''' Eight slots, 0 to 7, filled below in the order Add, Delete, Update, Unregistered,
        ''' Registered, Error, Duplicate, EmptyPacketFilterData; code that indexes this array by
        ''' mode depends on that exact order.
        ''' </summary>
        Private myEditModeString(7) As String
        ''' <summary>
        ''' Fifteen slots, 0 to 14: ten are written at literal indices and five through TreeItem_
        ''' constants, so each of those constants must fall within 0 to 14 or its assignment throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private mySendModeString(14) As String
        Private mySendGroupString(2) As String
        ''' <summary>
        ''' Two slots: index 0 receives the monochrome caption and index 1 the color caption.
        ''' </summary>
        Private myTargetModelString(1) As String
        ''' <summary>
        ''' Twenty-one slots, 0 to 20, which is exactly the ten literal indices plus the eleven
        ''' TreeItem_ indices written below; if two of those constants shared a value, one caption
        ''' would replace another and some slot would stay Nothing.
        ''' </summary>
        Private mySearchKey(20) As String
        ''' <summary>
        ''' Four slots, 0 to 3, matching the four authentication-server captions loaded near the end
        ''' of the constructor.
        ''' </summary>
        Private myServerType(3) As String
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, and the constructor leaves it that way.
        ''' </summary>
        Private myFindKeyWord As String = ""
        ''' <summary>
        ''' Seven slots, 0 to 6, written through WEEK_DAY members, so those members must map to
        ''' values 0 through 6 for the assignments to succeed.
        ''' </summary>
        Private myWeekDayName(6) As String
        ''' <summary>
        ''' Field initializers run before the constructor body, so these two hold String.Empty only
        ''' until the GetResource calls near the end of New overwrite them.
        ''' </summary>
        Private myManageOnCardID As String = String.Empty
        Private myManageOnUserNameAttribute As String = String.Empty

        ''' <summary>
        ''' The four non-device arguments are kept as given, with no check, so a Nothing argument is
        ''' accepted here without error; the device object is not kept in a field but only passed to
        ''' CreateListColumn.
        ''' </summary>
        Public Sub New( _
          ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
          ByVal _MessageBoxTitle As String, _
          ByVal _DataFolderPath As String, _
          ByVal _HelpFolderPath As String, _
          ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice _
        )

            ' 機器管理情報の設定
            myDeviceManagementInfo = _DeviceManagementInfo

            ' メッセージボックスタイトル名の設定
            myMessageBoxTitle = _MessageBoxTitle

            ' フォルダパスの設定
            myDataFolderPath = _DataFolderPath
            ' The title, the management info and both paths are set before CreateParameter is
            ' called next, so they already hold the caller's values while it runs; every text
            ' lookup below happens only after CreateParameter returns.
            myHelpFolderPath = _HelpFolderPath

            ' パラメータクラス内の変数の生成
            Me.CreateParameter()

            ' オブジェクトリストの編集モード文字列を設定します。
            Me.myEditModeString(0) =
                Library.CResource.GetResource("EditMode_Add", "", "")
            ' Every lookup in this constructor passes the resource key followed by two empty
            ' strings and keeps the returned text as is; Delete sits at index 1, right after Add
            ' at index 0.
            Me.myEditModeString(1) =
                Library.CResource.GetResource("EditMode_Delete", "", "")
            Me.myEditModeString(2) =
                Library.CResource.GetResource("EditMode_Update", "", "")
            Me.myEditModeString(3) =
                Library.CResource.GetResource("EditMode_Unregistered", "", "")
            Me.myEditModeString(4) =
                Library.CResource.GetResource("EditMode_Registered", "", "")
            Me.myEditModeString(5) =
                Library.CResource.GetResource("EditMode_Error", "", "")
            Me.myEditModeString(6) =
                Library.CResource.GetResource("EditMode_Duplicate", "", "")
            ' Index 7 is the last of the eight declared slots, so adding another mode caption
            ' needs a larger bound on myEditModeString first.
            Me.myEditModeString(7) =
                Library.CResource.GetResource("EditMode_EmptyPacketFilterData", "", "")

            ' SendMode名称設定
            Me.mySendModeString(0) =
                Library.CResource.GetResource("SendMode_None", "", "")
            Me.mySendModeString(1) =
                Library.CResource.GetResource("SendMode_Email", "", "")
            Me.mySendModeString(2) =
                Library.CResource.GetResource("SendMode_Smb", "", "")
            Me.mySendModeString(3) =
                Library.CResource.GetResource("SendMode_Box", "", "")
            Me.mySendModeString(4) =
                Library.CResource.GetResource("SendMode_Ifax", "", "")
            Me.mySendModeString(5) =
                Library.CResource.GetResource("SendMode_Fax", "", "")
            Me.mySendModeString(6) =
                Library.CResource.GetResource("SendMode_Abbr", "", "")
            Me.mySendModeString(7) =
                Library.CResource.GetResource("SendMode_GroupAbbr", "", "")
            Me.mySendModeString(8) =
                Library.CResource.GetResource("SendMode_UniversalSend", "", "")
            Me.mySendModeString(9) =
                Library.CResource.GetResource("SendMode_Ftp", "", "")
            ' From here the slot number comes from TreeItem_ constants instead of literals; since
            ' 0 to 9 are already taken, these five assignments fill the remaining slots only when
            ' the constants are 10 to 14, while a value from 0 to 9 would replace a literal entry
            ' and one above 14 would throw.
            Me.mySendModeString(TreeItem_ProgramKeySetting) =
                Library.CResource.GetResource("SendMode_NoRegistered", "", "")
            Me.mySendModeString(TreeItem_TitleSetting) =
                Library.CResource.GetResource("SendMode_SipFax", "", "")
            Me.mySendModeString(TreeItem_TextSetting) =
                Library.CResource.GetResource("SendMode_IPAddressFax", "", "")
            Me.mySendModeString(TreeItem_PrefixSetting) =
                Library.CResource.GetResource("SendMode_WebDav", "", "")
            Me.mySendModeString(TreeItem_BoxInfo) =
                Library.CResource.GetResource("SendMode_IPFaxT38", "", "")

            ' SendGroup名称設定
            Me.mySendGroupString(0) =
                Library.CResource.GetResource("SendGroup_Scan", "", "")
            Me.mySendGroupString(1) =
                Library.CResource.GetResource("SendGroup_Fax", "", "")
            Me.mySendGroupString(2) =
                Library.CResource.GetResource("SendGroup_DoNotCare", "", "")

            ' TargetModel名称設定
            Me.myTargetModelString(0) =
                Library.CResource.GetResource("DeviceType_Monochrome", "", "")
            Me.myTargetModelString(1) =
                Library.CResource.GetResource("DeviceType_Color", "", "")

            ' SearchKey設定
            Me.mySearchKey(0) =
                Library.CResource.GetResource("SearchKey_Aa", "", "")
            Me.mySearchKey(1) =
                Library.CResource.GetResource("SearchKey_Ka", "", "")
            Me.mySearchKey(2) =
                Library.CResource.GetResource("SearchKey_Sa", "", "")
            Me.mySearchKey(3) =
                Library.CResource.GetResource("SearchKey_Ta", "", "")
            Me.mySearchKey(4) =
                Library.CResource.GetResource("SearchKey_Na", "", "")
            Me.mySearchKey(5) =
                Library.CResource.GetResource("SearchKey_Ha", "", "")
            Me.mySearchKey(6) =
                Library.CResource.GetResource("SearchKey_Ma", "", "")
            Me.mySearchKey(7) =
                Library.CResource.GetResource("SearchKey_Ya", "", "")
            Me.mySearchKey(8) =
                Library.CResource.GetResource("SearchKey_RaWa", "", "")
            ' Ascii at index 9 is the last literal slot; the eleven entries after it use TreeItem_
            ' constants and fill the 21-slot array completely only when those constants cover 10
            ' through 20.
            Me.mySearchKey(9) =
                Library.CResource.GetResource("SearchKey_Ascii", "", "")
            Me.mySearchKey(TreeItem_ProgramKeySetting) =
                Library.CResource.GetResource("SearchKey_Abc", "", "")
            Me.mySearchKey(TreeItem_TitleSetting) =
                Library.CResource.GetResource("SearchKey_Def", "", "")
            Me.mySearchKey(TreeItem_TextSetting) =
                Library.CResource.GetResource("SearchKey_Ghi", "", "")
            Me.mySearchKey(TreeItem_PrefixSetting) =
                Library.CResource.GetResource("SearchKey_Jkl", "", "")
            Me.mySearchKey(TreeItem_BoxInfo) =
                Library.CResource.GetResource("SearchKey_Mno", "", "")
            Me.mySearchKey(TreeItem_AdminSetting) =
                Library.CResource.GetResource("SearchKey_Prqs", "", "")
            Me.mySearchKey(TreeItem_OnLineSupport) =
                Library.CResource.GetResource("SearchKey_Tuv", "", "")
            Me.mySearchKey(TreeItem_Scan) =
                Library.CResource.GetResource("SearchKey_Wxyz", "", "")
            Me.mySearchKey(TreeItem_FaxRoot) =
                Library.CResource.GetResource("SearchKey_Other", "", "")
            Me.mySearchKey(TreeItem_FaxMultiLine2) =
                Library.CResource.GetResource("SearchKey_JpOther", "", "")
            ' SecurityRoot supplies the last of the eleven constant indices, so a new search-key
            ' caption needs both a larger bound on mySearchKey and an index not already taken.
            Me.mySearchKey(TreeItem_SecurityRoot) =
                Library.CResource.GetResource("SearchKey_NoSetting", "", "")

            ' Enable文字列設定
            Me.myWellUse = Library.CResource.GetResource("WellUseON", "", "")
            ' Each caption from here on is a separate field rather than an array slot, looked up
            ' once per instance while the constructor runs.
            Me.myEnabledMessage =
                Library.CResource.GetResource("Enabled", "", "")
            Me.myDisabledMessage =
                Library.CResource.GetResource("Disabled", "", "")
            Me.myOnMessage =
                Library.CResource.GetResource("Enable", "", "")
            Me.myOffMessage =
                Library.CResource.GetResource("Disable", "", "")
            Me.myTrueMessage =
                Library.CResource.GetResource("True", "", "")
            Me.myFalseMessage =
                Library.CResource.GetResource("False", "", "")
            Me.myBwPrint =
                Library.CResource.GetResource("EnableBwPrint", "", "")
            Me.myColorPrint =
                Library.CResource.GetResource("EnableColorPrint", "", "")
            Me.myEnableCopy =
                Library.CResource.GetResource("EnableCopy", "", "")
            Me.myEnableScan =
                Library.CResource.GetResource("EnableScan", "", "")
            Me.myEnableFaxSend =
                Library.CResource.GetResource("EnableFaxSend", "", "")
            Me.myEnableBox =
                Library.CResource.GetResource("EnableBox", "", "")
            Me.myEnablePrint =
                Library.CResource.GetResource("EnablePrint", "", "")
            Me.myEnablePrintSend =
                Library.CResource.GetResource("EnablePrintSend", "", "")
            Me.myColorSend =
                Library.CResource.GetResource("EnableColorSend", "", "")
            Me.myTotalLimit =
                Library.CResource.GetResource("TotalLimit", "", "")
            Me.myBwLimit =
                Library.CResource.GetResource("BwLimit", "", "")
            Me.myColorLimit =
                Library.CResource.GetResource("ColorLimit", "", "")

            ' 全項目enable文字列
            Me.myAllEnabled =
                Library.CResource.GetResource("All_Enabled", "", "")
            Me.myAllDisabled =
                Library.CResource.GetResource("All_Disabled", "", "")
            Me.myPartEnabled =
                Library.CResource.GetResource("Part_Enabled", "", "")

            ' 外部アプリ文字列設定
            Me.myAddInitial =
                Library.CResource.GetResource("AddInitial", "", "")

            ' クォート付き文字列
            Me.myQuoteMessage =
                Library.CResource.GetResource("Quote", "", "")
            Me.myUnquoteMessage =
                Library.CResource.GetResource("Unquote", "", "")

            ' 登録可能不可能文字列
            Me.myCanRegistMessage =
                Library.CResource.GetResource("CanRegist", "", "")
            Me.myCanNotRegistMessage =
                Library.CResource.GetResource("CanNotRegist", "", "")

            ' EnableAddrManualInput関連文字列設定
            Me.myEnableScanToUSB =
                Library.CResource.GetResource("EnableScanToUSB", "", "")
            Me.myEnableAddressManualInput =
                Library.CResource.GetResource("EnableAddressManualInput", "", "")
            Me.myEnableFileUpload =
                Library.CResource.GetResource("EnableFileUpload", "", "")
            Me.myEnableFileDownload =
                Library.CResource.GetResource("EnableFileDownload", "", "")
            Me.myNoLimitSetting =
                Library.CResource.GetResource("No_Limit_Setting", "", "")
            Me.myFunctionEnabled =
                Library.CResource.GetResource("FunctionEnabled", "", "")
            Me.myNoSetting =
                Library.CResource.GetResource("No_Setting", "", "")

            Me.myManageOn =
                Library.CResource.GetResource("ManageOn", "", "")
            Me.myManageOff =
                Library.CResource.GetResource("ManageOff", "", "")

            Me.myPriorityOn =
                Library.CResource.GetResource("PriorityOn", "", "")
            Me.myPriorityOff =
                Library.CResource.GetResource("PriorityOff", "", "")

            Me.myFunctionOn =
                Library.CResource.GetResource("Function_On", "", "")
            Me.myFunctionOff =
                Library.CResource.GetResource("Function_Off", "", "")
            Me.myFunctionFaxOnly =
                Library.CResource.GetResource("Function_FaxOnly", "", "")
            Me.myFunctionAuto =
                Library.CResource.GetResource("Function_Auto", "", "")
            Me.myFunctionSetting =
                Library.CResource.GetResource("Function_Setting", "", "")
            Me.myFunctionNoSetting =
                Library.CResource.GetResource("Function_NoSetting", "", "")
            Me.myFunctionBlackOnly =
                Library.CResource.GetResource("Function_BlackOnly", "", "")

            Me.myProhibition =
                Library.CResource.GetResource("Prohibition", "", "")
            Me.myStop =
                Library.CResource.GetResource("Stop", "", "")
            Me.myNonStop =
                Library.CResource.GetResource("NonStop", "", "")

            Me.myConnectEnabled =
                Library.CResource.GetResource("ConnectEnabled", "", "")
            Me.myConnectDisabled =
                Library.CResource.GetResource("ConnectDisabled", "", "")

            ' Looked up with the same key as myEditModeString(5), so this field and that array
            ' slot are filled from one resource entry.
            Me.myErrorResource =
                Library.CResource.GetResource("EditMode_Error", "", "")
            ' Uses the EditMode_Update key, the same one that fills myEditModeString(2).
            Me.myEditedResource =
                Library.CResource.GetResource("EditMode_Update", "", "")

            Me.myDoUseMessage =
                Library.CResource.GetResource("DoUse", "", "")
            Me.myDoNotUseMessage =
                Library.CResource.GetResource("DoNotUse", "", "")
            Me.myDoUse2Message =
                Library.CResource.GetResource("DoUse2", "", "")
            Me.myDoNotUse2Message =
                Library.CResource.GetResource("DoNotUse2", "", "")
            Me.myEnablePassword =
                Library.CResource.GetResource("EnablePassword", "", "")
            Me.myDisablePassword =
                Library.CResource.GetResource("DisablePassword", "", "")

            Me.myBoxAttributePublic =
                Library.CResource.GetResource("BoxAttribute_Public", "", "")
            Me.myBoxAttributePrivate =
                Library.CResource.GetResource("BoxAttribute_Private", "", "")
            Me.myBoxAttributePrivateAndPublic =
                Library.CResource.GetResource("BoxAttribute_PrivateAndPublic", "", "")
            Me.myBoxAttributeAllAttribute =
                Library.CResource.GetResource("BoxAttribute_AllAttribute", "", "")
            Me.myBoxAttributeGroup =
                Library.CResource.GetResource("BoxAttribute_Group", "", "")
            Me.myBoxAttributeGroupAndPublic =
                Library.CResource.GetResource("BoxAttribute_GroupAndPublic", "", "")
            Me.myBoxAttributeGroupAndPrivate =
                Library.CResource.GetResource("BoxAttribute_GroupAndPrivate", "", "")

            Me.myPacketAttributeDeny =
                Library.CResource.GetResource("PacketAttribute_Deny", "", "")
            Me.myPacketAttributeDisable =
                Library.CResource.GetResource("PacketAttribute_Disable", "", "")
            Me.myPacketAttributeEnable =
                Library.CResource.GetResource("PacketAttribute_Enable", "", "")
            Me.myPacketAttributePermit =
                Library.CResource.GetResource("PacketAttribute_Permit", "", "")
            Me.myPacketAttributeReceive =
                Library.CResource.GetResource("PacketAttribute_Receive", "", "")
            Me.myPacketAttributeSend =
                Library.CResource.GetResource("PacketAttribute_Send", "", "")

            Me.myBoxTypeUser =
                Library.CResource.GetResource("BoxType_User", "", "")
            Me.myBoxTypeRelay =
                Library.CResource.GetResource("BoxType_Relay", "", "")
            Me.myBoxTypeBulletinBoard =
                Library.CResource.GetResource("BoxType_BulletinBoard", "", "")

            Me.myBookCopyTypeNameBook =
                Library.CResource.GetResource("BookCopyType_Book", "", "")
            Me.myBookCopyTypeNameDivide =
                Library.CResource.GetResource("BookCopyType_Divide", "", "")
            Me.myBookCopyTypeNameFront =
                Library.CResource.GetResource("BookCopyType_FrontCover", "", "")
            Me.myBookCopyTypeNameFrontRear =
                Library.CResource.GetResource("BookCopyType_FrontRearCover", "", "")
            Me.myBookCopyBindNameRight =
                Library.CResource.GetResource("BookCopyBind_Right", "", "")
            Me.myBookCopyBindNameLeft =
                Library.CResource.GetResource("BookCopyBind_Left", "", "")
            Me.myPageCopyBindNameRight =
                Library.CResource.GetResource("PageCopyBind_Right", "", "")
            Me.myPageCopyBindNameLeft =
                Library.CResource.GetResource("PageCopyBind_Left", "", "")

            Me.myBindDirectionNameTop =
                Library.CResource.GetResource("Bind_Top", "", "")
            Me.myBindDirectionNameRight =
                Library.CResource.GetResource("Bind_Right", "", "")
            Me.myBindDirectionNameLeft =
                Library.CResource.GetResource("Bind_Left", "", "")
            Me.myBindDirectionNameTopBottom =
                Library.CResource.GetResource("Bind_TopBottom", "", "")
            Me.myBindDirectionNameLeftRight =
                Library.CResource.GetResource("Bind_LeftRight", "", "")

            Me.myDirectionNameTop =
                Library.CResource.GetResource("Direction_Top", "", "")
            Me.myDirectionNameRight =
                Library.CResource.GetResource("Direction_Right", "", "")
            Me.myDirectionNameLeft =
                Library.CResource.GetResource("Direction_Left", "", "")
            Me.myDirectionNameBottom =
                Library.CResource.GetResource("Direction_Bottom", "", "")

            Me.myPerPage =
                Library.CResource.GetResource("OUTPUT_PAGE_MODE_PERPAGE", "", "")
            Me.myAllPage =
                Library.CResource.GetResource("OUTPUT_PAGE_MODE_ALLPAGE", "", "")
            Me.mySeparationPage =
                Library.CResource.GetResource("OUTPUT_PAGE_MODE_SEPARATIONPAGE", "", "")

            Me.myAttachAll =
                Library.CResource.GetResource("ATTACHMENT_MODE_ALL", "", "")
            Me.myAttachOnebyOne =
                Library.CResource.GetResource("ATTACHMENT_MODE_ONEBYONE", "", "")
            Me.myBothSide =
                Library.CResource.GetResource("Duplex_BothSide", "", "")
            Me.myOneSide =
                Library.CResource.GetResource("Duplex_OneSide", "", "")
            Me.myCoverDuplex =
                Library.CResource.GetResource("ColumnName_CoverDuplex", "", "")
            Me.mySpecialOriginMixed =
                Library.CResource.GetResource("SpacialOrigin_MixedOrigin", "", "")
            ' Last caption set before CreateListColumn is called with _DeviceInfo; because that
            ' call comes after all the text fields above, any of them it reads are already loaded,
            ' while moving it earlier would hand it fields still at their defaults.
            Me.mySpecialOriginNone =
                Library.CResource.GetResource("SpacialOrigin_None", "", "")

            '=== リストコラム作成
            Me.CreateListColumn(_DeviceInfo)

            ' エラー情報一覧を取得します。
            Me.myAdminErrorList =
                New GUI.MdiChild.AdminSetting.Common.ErrorList.CErrorItemCollection

            ' 曜日名称取得
            Me.myWeekDayName(WEEK_DAY.Sun) =
                Library.CResource.GetResource("WeekDay_Sun", "", "")
            ' Each day's slot is chosen by a WEEK_DAY member instead of a literal, and all seven
            ' members from Sun to Sat are written, matching the seven slots of myWeekDayName.
            Me.myWeekDayName(WEEK_DAY.Mon) =
                Library.CResource.GetResource("WeekDay_Mon", "", "")
            Me.myWeekDayName(WEEK_DAY.Tue) =
                Library.CResource.GetResource("WeekDay_Tue", "", "")
            Me.myWeekDayName(WEEK_DAY.Wed) =
                Library.CResource.GetResource("WeekDay_Wed", "", "")
            Me.myWeekDayName(WEEK_DAY.Thr) =
                Library.CResource.GetResource("WeekDay_Thr", "", "")
            Me.myWeekDayName(WEEK_DAY.Fri) =
                Library.CResource.GetResource("WeekDay_Fri", "", "")
            Me.myWeekDayName(WEEK_DAY.Sat) =
                Library.CResource.GetResource("WeekDay_Sat", "", "")

            Me.myStartRunning =
                Library.CResource.GetResource("StartRunning", "", "")

            ' Both admin-setting flags start False, so a newly built instance reports neither
            ' edits nor errors for the admin settings.
            Me.myAdminSettingEdited = False
            Me.myAdminSettingOnError = False

            ' Year and month come from two separate reads of Date.Today, the local date at
            ' construction; an instance built on some day in March, for example, starts with that
            ' year and month 3.
            Me.myRunSettingDispYear = Date.Today.Year
            Me.myRunSettingDispMonth = Date.Today.Month

            'ComboBoxサーバタイプ設定
            Me.myServerType(0) =
                Library.CResource.GetResource("AuthServer_ActiveDirectory", "", "")
            ' The four server captions fill indices 0 to 3 in the order ActiveDirectory, Ldap,
            ' Ntlm, Ntlmv2, so a combo box filled from this array in index order lists them in
            ' that order.
            Me.myServerType(1) =
                Library.CResource.GetResource("AuthServer_Ldap", "", "")
            Me.myServerType(2) =
                Library.CResource.GetResource("AuthServer_Ntlm", "", "")
            Me.myServerType(3) =
                Library.CResource.GetResource("AuthServer_Ntlmv2", "", "")

            ' ListView用文字列
            Me.myMailReceiveSmtp_SslTypeOff = Library.CResource.GetResource("MailReceiveSmtp_SslTypeOff", "", "")
            ' The three SSL-type captions are kept as separate fields instead of an array, so
            ' picking one for a value needs explicit code for each of Off, SslOnly and SslBoth.
            Me.myMailReceiveSmtp_SslTypeSslOnly = Library.CResource.GetResource("MailReceiveSmtp_SslTypeSslOnly", "", "")
            Me.myMailReceiveSmtp_SslTypeSslBoth = Library.CResource.GetResource("MailReceiveSmtp_SslTypeSslBoth", "", "")

            Me.myDisapproval =
                Library.CResource.GetResource("Disapproval", "", "")
            Me.myPermission =
                Library.CResource.GetResource("Permission", "", "")

            Me.myWebBrowserPermission =
                Library.CResource.GetResource("WebBrowserPermission", "", "")

            Me.myEncodeMessage =
                Library.CResource.GetResource("EncodeMessage", "", "")
            Me.myNotEncodeMessage =
                Library.CResource.GetResource("NotEncodeMessage", "", "")
            Me.myLimitsMessage =
                Library.CResource.GetResource("LimitsMessage", "", "")
            Me.myNotLimitsMessage =
                Library.CResource.GetResource("NotLimitsMessage", "", "")
            Me.myControlsMessage =
                Library.CResource.GetResource("ControlsMessage", "", "")
            Me.myNotControlsMessage =
                Library.CResource.GetResource("NotControlsMessage", "", "")
            Me.myChangedMessage =
                Library.CResource.GetResource("ChangedMessage", "", "")
            Me.myNotChangedMessage =
                Library.CResource.GetResource("NotChangedMessage", "", "")

            Me.myInitMessage =
                Library.CResource.GetResource("InitMessage", "", "")
            Me.myNonIntervalMessage =
                Library.CResource.GetResource("NonIntervalMessage", "", "")
            Me.myIntervalMessage =
                Library.CResource.GetResource("IntervalMessage", "", "")

            ' Replaces the String.Empty set by the field initializer; note the keys are
            ' GetUserNameCardID and GetUserNameAttribute, which differ from the field names.
            Me.myManageOnCardID =
                Library.CResource.GetResource("GetUserNameCardID", "", "")
            Me.myManageOnUserNameAttribute =
                Library.CResource.GetResource("GetUserNameAttribute", "", "")

            Me.myOverwriteMessage =
                Library.CResource.GetResource("Overwrite", "", "")
            Me.myNoOverwriteMessage =
                Library.CResource.GetResource("NoOverwrite", "", "")

            ' ImageListが未作成の場合は作成
            If (GUI.CParameterInfo.IconImageLst Is Nothing) Then
                ' IconImageLst is reached through the class name, so one list is shared by every
                ' instance; the Is Nothing test means only the first construction creates it, and
                ' later instances keep the existing list with whatever images it holds.
                GUI.CParameterInfo.IconImageLst = New System.Windows.Forms.ImageList
                ' The 48 by 48 size is applied right after creation while the list is still empty,
                ' and later instances skip this block, so they neither reset the size nor replace
                ' the list.
                GUI.CParameterInfo.IconImageLst.ImageSize = New System.Drawing.Size(48, 48)
            End If

            ' Uses the same NonIntervalMessage key as myNonIntervalMessage, so both fields start
            ' with the same text; the reconnect-time caption below comes from IntervalTimeMessage,
            ' not the IntervalMessage key used for myIntervalMessage.
            Me.myAuthServerReConnectLogin =
                Library.CResource.GetResource("NonIntervalMessage", "", "")
            Me.myAuthServerReConnectTime =
                Library.CResource.GetResource("IntervalTimeMessage", "", "")

        End Sub

    End Class
End Namespace
