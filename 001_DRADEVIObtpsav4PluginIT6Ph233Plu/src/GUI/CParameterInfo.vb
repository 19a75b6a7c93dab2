' Declares the state of the settings GUI class CParameterInfo. This includes the startup-parameter
' title and folder paths, the selected tree function, the device views and load/write buttons, and
' many String fields for display wording of setting values. It also holds column collections for
' the list views, edit and error flags, and Integer constants that number the tree items. No
' statement here assigns a value, so every instance field starts at its language default (Nothing
' for strings, arrays and objects, False for Boolean, 0 for Integer) and must be filled before it
' is read. The two Imports let the device-management and MainControl types be named without their
' full namespace.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace GUI

    Partial Public Class CParameterInfo

#Region "フィールド"

        ''' <summary>
        ''' グループに設定がないことを表す定数
        ''' </summary>
        ''' <remarks></remarks>
        Public Const NO_SETTING As String = "NoSetting"

        ''' <summary>
        ''' スクロールバーの幅
        ''' </summary>
        ''' <remarks></remarks>
        Private Const SCROLLBAR_WIDTH As Integer = 22

        ''' <summary>
        ''' デバイス管理情報クラス
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo

#Region "Treeの項目関連"
        ''' <summary>
        ''' 基本情報ライセンス(99)が有効の場合のみ表示する機能のリスト
        ''' </summary>
        ''' <remarks></remarks>
        Public FunctionStringArray() As String

        ''' <summary>
        ''' Treeの項目に対する機能値配列
        ''' </summary>
        ''' <remarks></remarks>
        Public FunctionValueArray() As CIT6Ph233PluginTypes.FunctionTreeNodeType

        ''' <summary>
        ''' Treeの項目(値は機能値)
        ''' </summary>
        ''' <remarks></remarks>
        Public FunctionNodeArray() As System.Windows.Forms.TreeNode
#End Region

#Region "起動パラメータ"
        ''' <summary>
        ''' IT6Ph233Pluginダイアログタイトル(起動パラメータMessageBoxTitle)
        ''' </summary>
        ''' <remarks></remarks>
        Private myMessageBoxTitle As String

        ''' <summary>
        ''' PluginData内Mfpフォルダのフォルダパス(起動パラメータDataFolderPath)
        ''' </summary>
        ''' <remarks></remarks>
        Private myDataFolderPath As String

        ''' <summary>
        ''' Help圧縮ファイルのフォルダパス(起動パラメータHelpFolderPath)
        ''' </summary>
        ''' <remarks></remarks>
        Private myHelpFolderPath As String

        ''' <summary>
        ''' TreeView選択中のノード(機能値)
        ''' </summary>
        ''' <remarks></remarks>
        Private mySelectedFunction As CIT6Ph233PluginTypes.FunctionTreeNodeType
#End Region

#Region "マルチウィンドウ"
        ''' <summary>
        ''' 管理対象一覧(各DB毎に1管理対象)
        ''' </summary>
        Private myAbstractMfpView As MdiChild.AbstractMfpView()

        ''' <summary>
        ''' 管理対象情報一覧
        ''' </summary>
        Private myFDeviceView As Main.FDeviceView
#End Region

#Region "制御"

        ''' <summary>
        ''' 読み込みボタン
        ''' </summary>
        Private myLoadButton As System.Windows.Forms.Button

        ''' <summary>
        ''' 書込みボタン
        ''' </summary>
        Private myWriteButton As System.Windows.Forms.Button

#End Region

#Region "文言ID取得"
        ''' <summary>
        ''' Every field in this region holds one piece of display wording for a setting value. A
        ''' String left unassigned is Nothing, and VB's &amp; operator treats Nothing as an empty
        ''' string, so a field read before loading yields empty text rather than an error.
        ''' </summary>
        Private myWellUse As String
        ''' <summary>
        ''' myEnabledMessage pairs with myDisabledMessage. A two-state setting shown through such a
        ''' pair needs both fields loaded, or one of its two states renders as empty text.
        ''' </summary>
        Private myEnabledMessage As String
        Private myDisabledMessage As String          '無効
        ''' <summary>
        ''' myOnMessage and myOffMessage form a separate on/off pair. They are distinct from the
        ''' enabled/disabled pair above, so loading one pair leaves the other untouched.
        ''' </summary>
        Private myOnMessage As String                '　オン
        Private myOffMessage As String               '　オフ
        ''' <summary>
        ''' myTrueMessage and myFalseMessage are the permit/deny wording pair. A Boolean mapped to
        ''' text through them shows one field for True and the other for False.
        ''' </summary>
        Private myTrueMessage As String              '　許可
        Private myFalseMessage As String             '　禁止
        ''' <summary>
        ''' Wording for the two print kinds, black-and-white and colour. They are kept apart from
        ''' myBwLimit and myColorLimit further down, which carry the limit wording for the same two
        ''' kinds.
        ''' </summary>
        Private myBwPrint As String                  '白黒印刷
        Private myColorPrint As String               'カラー印刷
        ''' <summary>
        ''' One string per device function: copy, scan, fax send, box and print. Each field is
        ''' independent, so a screen listing functions needs every one of them loaded.
        ''' </summary>
        Private myEnableCopy As String               'コピー
        Private myEnableScan As String                'スキャン
        Private myEnableFaxSend As String             'ファクス（FAX送信）
        Private myEnableBox As String                 'ボックス
        Private myEnablePrint As String               'プリント
        Private myEnablePrintSend As String           '印刷制御状態(送信)
        Private myColorSend As String                 '印刷制御状態(送信)
        Private myFunctionEnabled As String           'カラーメール(フォルダ通過／メール)
        ''' <summary>
        ''' myEnableScanToUSB and myEnableAddressManualInput hold wording for two separate
        ''' permission items, each filled on its own.
        ''' </summary>
        Private myEnableScanToUSB As String           'メモリへの保存が可能
        Private myEnableAddressManualInput As String  '手入力
        ''' <summary>
        ''' File upload and file download each get their own field. Either can be loaded without the
        ''' other.
        ''' </summary>
        Private myEnableFileUpload As String
        Private myEnableFileDownload As String
        ''' <summary>
        ''' Seven box-attribute strings are declared here. Three are single attributes (Public,
        ''' Private, Group), three are two-way combinations (PrivateAndPublic, GroupAndPublic,
        ''' GroupAndPrivate), and one, AllAttribute, covers all.
        ''' </summary>
        Private myBoxAttributePublic As String       '「公開」選択中
        Private myBoxAttributePrivate As String      '管理者/ユーザ限定ボックス
        Private myBoxAttributePrivateAndPublic As String     '「管理者/ユーザ限定/総合操作」または「管理者/ユーザ限定/操作」選択中
        Private myBoxAttributeAllAttribute As String         '全ての属性
        Private myBoxAttributeGroup As String
        Private myBoxAttributeGroupAndPublic As String
        Private myBoxAttributeGroupAndPrivate As String

        ''' <summary>
        ''' Packet-filter wording comes in three pairs: Enable/Disable, Receive/Send and
        ''' Permit/Deny. Each pair describes a different property of a filter entry.
        ''' </summary>
        Private myPacketAttributeEnable As String
        Private myPacketAttributeDisable As String
        Private myPacketAttributeReceive As String
        Private myPacketAttributeSend As String
        Private myPacketAttributePermit As String
        Private myPacketAttributeDeny As String

        ''' <summary>
        ''' Three box-type strings: user, relay and bulletin board.
        ''' </summary>
        Private myBoxTypeUser As String
        Private myBoxTypeRelay As String
        Private myBoxTypeBulletinBoard As String

        ''' <summary>
        ''' Wording for limit settings. AllEnabled, TotalLimit, BwLimit and ColorLimit name the
        ''' limit kinds, and NoLimitSetting covers the case where no limit is configured.
        ''' </summary>
        Private myAllEnabled As String
        Private myTotalLimit As String
        Private myBwLimit As String
        Private myColorLimit As String
        Private myNoLimitSetting As String
        ''' <summary>
        ''' myNoSetting is distinct from the NO_SETTING constant. That constant is a fixed literal,
        ''' while this field has no value until assigned, so the two cannot stand in for each other
        ''' in comparisons.
        ''' </summary>
        Private myNoSetting As String

        ''' <summary>
        ''' Two on/off pairs, one for manage / do not manage and one for priority / no priority.
        ''' </summary>
        Private myManageOn As String        '　管理する
        Private myManageOff As String       '　管理しない
        Private myPriorityOn As String      '　優先指定
        Private myPriorityOff As String     '　優先指定しない
        ''' <summary>
        ''' Six function-choice strings. FunctionOn and FunctionOff are the plain pair, and FaxOnly,
        ''' Auto, Setting and NoSetting add further selectable states.
        ''' </summary>
        Private myFunctionOn As String                'する
        Private myFunctionOff As String               'しない
        Private myFunctionFaxOnly As String           'ファクス(FAX送信)のみ
        Private myFunctionAuto As String              'する（自動）
        Private myFunctionSetting As String           '個別設定にする
        Private myFunctionNoSetting As String         '設定しない

        ''' <summary>
        ''' myAllDisabled, myPartEnabled and myFunctionBlackOnly add further states to the
        ''' enable/disable wording family.
        ''' </summary>
        Private myAllDisabled As String     '総合印刷制御
        Private myPartEnabled As String     '第3水準にて使用
        Private myFunctionBlackOnly As String         '白黒コピーのみ

        ''' <summary>
        ''' Wording for the two connection modes, kept connected and disconnect after connecting.
        ''' </summary>
        Private myConnectEnabled As String    'する(常時接続)
        Private myConnectDisabled As String   'しない(接続後切断)

        ''' <summary>
        ''' Two separate use/don't-use pairs are declared. Because they are distinct fields, wording
        ''' loaded into one pair does not change the other.
        ''' </summary>
        Private myDoUseMessage As String              'する   
        Private myDoNotUseMessage As String           'しない 
        Private myDoUse2Message As String              'する   
        Private myDoNotUse2Message As String           'しない 

        'パスワード
        Private myEnablePassword As String
        ''' <summary>
        ''' myDisablePassword pairs with myEnablePassword on the line above, giving the two states
        ''' of a password setting.
        ''' </summary>
        Private myDisablePassword As String

        '冊子コピー
        '冊子コピー種類
        Private myBookCopyTypeNameBook As String      '冊子
        ''' <summary>
        ''' Book-copy wording covers four type choices: book, divided book, front cover, and front
        ''' and rear covers. The binding-side strings that follow are a separate two-value set,
        ''' right and left.
        ''' </summary>
        Private myBookCopyTypeNameDivide As String    '分割冊子
        Private myBookCopyTypeNameFront As String         '表紙　
        Private myBookCopyTypeNameFrontRear As String      '表紙・裏表紙
        '冊子コピー綴じ代設定
        Private myBookCopyBindNameRight As String          '右とじ
        Private myBookCopyBindNameLeft As String           '左とじ

        '自動用紙選択	ページコピー
        Private myPageCopyBindNameRight As String          '右とじ
        ''' <summary>
        ''' Page-copy binding has its own right/left fields, distinct from the book-copy binding
        ''' fields even though both carry the same two choices.
        ''' </summary>
        Private myPageCopyBindNameLeft As String           '左とじ


        '綴じ方向
        Private myBindDirectionNameTop As String      '上
        ''' <summary>
        ''' Binding direction has five values, including the combined TopBottom and LeftRight. The
        ''' plain direction set below has four single values and is the only one with Bottom.
        ''' </summary>
        Private myBindDirectionNameRight As String    '右
        Private myBindDirectionNameLeft As String     '左
        Private myBindDirectionNameTopBottom As String   '上下
        Private myBindDirectionNameLeftRight As String   '左右

        '向き
        Private myDirectionNameTop As String      '上
        ''' <summary>
        ''' Direction wording for right, left and bottom. Together with myDirectionNameTop these
        ''' make four single directions and no combined ones.
        ''' </summary>
        Private myDirectionNameRight As String    '右
        Private myDirectionNameLeft As String     '左
        Private myDirectionNameBottom As String     '下


        '分割単位
        Private myPerPage As String              '　1ページごと
        ''' <summary>
        ''' Three division-unit choices: per page, all at once, and the bulk separation mode.
        ''' </summary>
        Private myAllPage As String              '　一括
        Private mySeparationPage As String              '　大量(最大500部）   

        ''' <summary>
        ''' Two ways of setting the start magnification: all at once, or one at a time.
        ''' </summary>
        Private myAttachAll As String                   '開始倍率を一括設定
        Private myAttachOnebyOne As String              '開始倍率を1つずつ設定

        '片面/両面 
        Private myBothSide As String                     '自動両面を使用する 
        ''' <summary>
        ''' myOneSide is the counterpart of myBothSide, giving the two duplex choices.
        ''' </summary>
        Private myOneSide As String                      '自動両面を使用しない

        '両面
        Private myCoverDuplex As String                  '表紙のみ片面   
        ''' <summary>
        ''' Two special-original choices: mixed originals, or not specified.
        ''' </summary>
        Private mySpecialOriginMixed As String           '混載                                                       
        Private mySpecialOriginNone As String            '指定しない                                         

        '最大綴じ数
        Private myErrorResource As String                '　その他エラー

        '編集
        Private myEditedResource As String               '　エラー

        ''' <summary>
        ''' Wording for whether keys or cards are registered, as a registered / not registered pair.
        ''' </summary>
        Private myControlsMessage As String                  '　キー，カードが登録されている    
        Private myNotControlsMessage As String               '　キー，カードが登録されていない


        '変更
        Private myChangedMessage As String                   '　内容が一致しない

        '変更
        Private myNotChangedMessage As String                '　内容が一致する

        '初期化文言
        Private myInitMessage As String                  '　初期化

        ''' <summary>
        ''' 起動トラック一覧用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myTrackListColumn As MainControl.CListView.CListColumnCollection

        ''' <summary>
        ''' サーバグループー覧用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myServerGroupInfoColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' ローカルユーザー覧用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myUserListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' アドレス帳リスト用カラム 
        ''' </summary>
        ''' <remarks></remarks>
        Private myAbbrListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' グループアドレス帳リスト用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myGroupAbbrListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' お気に入りボタン用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myProgramKeyListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' ユーザー一覧用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myUserVLANListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' 接頭語/接尾語用カラム定義コレクション
        ''' </summary>
        ''' <remarks></remarks>
        Private myPrefixSuffixListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' 件名/本文(禁止件名・禁止本文)用カラム定義コレクション
        ''' </summary>
        ''' <remarks></remarks>
        Private mySubjectListColumn, myContentListColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' ボックス用カラム定義コレクション
        ''' </summary>
        ''' <remarks></remarks>
        Private myBoxListColumn As CListView.CListColumnCollection

#Region "日付関連で使用するカラム定義のコレクション"

        ''' <summary>
        ''' デバイスの基本情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceBasicInfoColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' デバイスの台帳管理情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceLastAccessInfoColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' デバイスの状態情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceStatusInfoColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' オプション情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceOptionInfoColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' デバイスのバージョン情報コレクション
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceFWVersionInfoColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' デバイスのカウンタ情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myDeviceCounterInfoColumn As CListView.CListColumnCollection

#End Region

        ''' <summary>
        ''' 10.0	機能追加対応	生体認証設定対応
        ''' </summary>
        ''' <remarks></remarks>
        Private myFingerVeinColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' 電話帳の設定>ドメイン名リスト用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myDomainNameListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' LDAP1台目用 ICC サーバーグループ情報(一覧)カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myICCServerGroupInfoListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' LDAP1台目用 ICC サーバーグループ情報(個別)カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myICCServerGroupServerInfoListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' LDAP1台目用 簡易 サーバーグループ情報(一覧)カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private mySimpleServerGroupInfoListColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' LDAP1台目用 簡易 サーバーグループ情報(個別)カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private mySimpleServerGroupServerInfoListColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' サーバグループー覧用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myServerGroupInfoListColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' 通名用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myPageNameListColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' ローカル認証禁止情報用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myProhibitionListColumn As CListView.CListColumnCollection

        ''' <summary>
        ''' ローカル認証・プリントカウント用カラム
        ''' </summary>
        ''' <remarks></remarks>
        Private myAddressRangeListColumn As CListView.CListColumnCollection


        ''' <summary>
        ''' 管理者設定＞エラー一覧
        ''' </summary>
        ''' <remarks></remarks>
        Private myAdminErrorList As MdiChild.AdminSetting.Common.ErrorList.CErrorItemCollection

        ''' <summary>
        ''' 設定実行
        ''' </summary>
        ''' <remarks></remarks>
        Private myRunSettingColumn As CListView.CListColumnCollection
        ''' <summary>
        ''' myStartRunning holds the wording for the run-setting start state. It is Nothing until
        ''' assigned, like the other wording fields.
        ''' </summary>
        Private myStartRunning As String

        ''' <summary>
        ''' myAdminSettingEdited and myAdminSettingOnError both start as False, so a fresh instance
        ''' reports an unedited, error-free admin setting until one of them is set.
        ''' </summary>
        Private myAdminSettingEdited As Boolean
        Private myAdminSettingOnError As Boolean
        ''' <summary>
        ''' Year and month for the run-setting display both start at 0. Month 0 lies outside 1–12,
        ''' so building a date before they are assigned fails; for example, New DateTime(0, 0, 1)
        ''' throws ArgumentOutOfRangeException.
        ''' </summary>
        Private myRunSettingDispYear As Integer
        Private myRunSettingDispMonth As Integer

        ' 2014/10/22 項目追加（SSFC）ここから
        Private myIsSelectSsfc As Boolean
        ' 2014/10/22 項目追加（SSFC）ここまで

        '2018/07/24 ---------------------------------------- 差分　開始
        Private myMailReceiveSmtp_SslTypeOff As String
        ''' <summary>
        ''' Together with the Off field above, these give three SMTP SSL choices: off, SSL only, and
        ''' both.
        ''' </summary>
        Private myMailReceiveSmtp_SslTypeSslOnly As String
        Private myMailReceiveSmtp_SslTypeSslBoth As String

#End Region

#Region "文言ID取得（未定）"

        ''' <summary>
        ''' Permission wording pair: disapproval and permission.
        ''' </summary>
        Private myDisapproval As String
        Private myPermission As String
        ''' <summary>
        ''' Encode / do not encode wording pair.
        ''' </summary>
        Private myEncodeMessage As String
        Private myNotEncodeMessage As String

        ''' <summary>
        ''' Limit / no limit wording pair.
        ''' </summary>
        Private myLimitsMessage As String
        Private myNotLimitsMessage As String
        ''' <summary>
        ''' Web browser permission and prohibition wording, kept in fields separate from the general
        ''' permit/deny pair.
        ''' </summary>
        Private myWebBrowserPermission As String
        Private myProhibition As String

#End Region

        ''' <summary>
        ''' The leading backslash lets this name be appended directly to a folder path that has no
        ''' trailing separator. Passing it to Path.Combine instead would return just this rooted
        ''' name and drop the folder part.
        ''' </summary>
        Public Const HELP_FILE_NAME As String = "\AdminToolHelp.chm"

        ''' <summary>
        ''' アイコン　リスト
        ''' </summary>
        ''' <remarks></remarks>
        Public IconImageLst As System.Windows.Forms.ImageList

        ' [0]6.1 SustainabilityAP対応（中国向けBTｰT-0008） 2011/11/21
#Region "BT-0008 SustainabilityAP対応関連"
        ''' <summary>
        ''' Stop / non-stop wording pair.
        ''' </summary>
        Private myStop As String
        Private myNonStop As String
        ''' <summary>
        ''' Interval / no interval wording pair.
        ''' </summary>
        Private myNonIntervalMessage As String
        Private myIntervalMessage As String
#End Region

        ''' <summary>
        ''' "追加"文言ID取得
        ''' </summary>
        ''' <remarks></remarks>
        Private myAddInitial As String

        ''' <summary>
        ''' Quote / no quote wording pair.
        ''' </summary>
        Private myQuoteMessage As String                  '　引用
        Private myUnquoteMessage As String               '　引用禁止
        ' [0]6.1 SustainabilityAP対応(BT-0008 DCスキャンコピー回数制限設定関連)2011/11/30 -----ここから
        Private myCanRegistMessage As String
        ''' <summary>
        ''' myCanNotRegistMessage is the counterpart of myCanRegistMessage, giving the two states of
        ''' the registration-allowed setting.
        ''' </summary>
        Private myCanNotRegistMessage As String
        ' [0]6.1 SustainabilityAP対応(BT-0008 DCスキャンコピー回数制限設定関連)2011/11/30 -----ここまで

        ' [2]ユーザー認証情報の登録数および登録ユーザー数上限変更 2011/04/09
        Public Const USERBOX_LIMIT As Integer = 150

        '[2]TWAIN Scan機能追加 2011/09/07  -----------STR
        Private myAuthServerReConnectLogin As String
        ''' <summary>
        ''' Pairs with myAuthServerReConnectLogin to give the two re-connect options for the
        ''' authentication server.
        ''' </summary>
        Private myAuthServerReConnectTime As String
        '[2]TWAIN Scan機能追加 2011/09/07  -----------END

        '社内管理不具合(0001236) 項目追加 2011/11/02 -----ここから
        Private myOverwriteMessage As String
        ''' <summary>
        ''' myNoOverwriteMessage is the counterpart of myOverwriteMessage, giving overwrite / do not
        ''' overwrite.
        ''' </summary>
        Private myNoOverwriteMessage As String
        '社内管理不具合(0001236) 項目追加 2011/11/02 -----ここまで

        Private myUserTrackBoxDeleteON As Boolean

#End Region


#Region "メソッド"

        ''' <summary>
        ''' Treeの項目　用語リスト
        ''' </summary>
        ''' <remarks></remarks>
        Public Const TreeItem_DeviceInfo As Integer = 0
        ''' <summary>
        ''' Each TreeItem_ constant is a fixed Integer id for one tree entry. The ids are unique but
        ''' not contiguous: the values jump from 31 to 33, from 36 to 38, and from 88 to 92. An
        ''' array sized by the highest id (116) therefore has 117 slots, some of them matched by no
        ''' constant.
        ''' </summary>
        Public Const TreeItem_SystemInfo As Integer = 1
        Public Const TreeItem_InOutputDevice_Setting As Integer = 2
        Public Const TreeItem_CounterInfo As Integer = 3
        Public Const TreeItem_AuthSetting As Integer = 4
        Public Const TreeItem_TrackSetting As Integer = 5
        Public Const TreeItem_UserSetting As Integer = 6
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
        Public Const TreeItem_Scan As Integer = 17
        Public Const TreeItem_FaxRoot As Integer = 18
        Public Const TreeItem_FaxMultiLine2 As Integer = 19
        Public Const TreeItem_SecurityRoot As Integer = 20
        Public Const TreeItem_PowerManageRoot As Integer = 21
        Public Const TreeItem_SleepSetting As Integer = 22
        Public Const TreeItem_WeeklySetting As Integer = 23
        Public Const TreeItem_LearningTimer As Integer = 24
        Public Const TreeItem_OperatingDaySetting As Integer = 25
        Public Const TreeItem_NetworkRoot As Integer = 26
        Public Const TreeItem_Dns As Integer = 27
        Public Const TreeItem_Raw As Integer = 28
        Public Const TreeItem_IpFilterRoot As Integer = 29
        Public Const TreeItem_IpFilterAdmission As Integer = 30
        Public Const TreeItem_IpFilterRejection As Integer = 31
        Public Const TreeItem_Ipp As Integer = 33
        Public Const TreeItem_Ftp As Integer = 34
        Public Const TreeItem_Snmp As Integer = 35
        Public Const TreeItem_Smb As Integer = 36
        Public Const TreeItem_Bonjour As Integer = 38
        Public Const TreeItem_Ldap As Integer = 39

        ''' <summary>
        ''' The five LDAP server ids are consecutive, 40 to 44. Server n maps to
        ''' TreeItem_LdapServer1 + n − 1; for example, server 3 gives 40 + 2 = 42.
        ''' </summary>
        Public Const TreeItem_LdapServer1 As Integer = 40
        Public Const TreeItem_LdapServer2 As Integer = 41
        Public Const TreeItem_LdapServer3 As Integer = 42
        Public Const TreeItem_LdapServer4 As Integer = 43
        Public Const TreeItem_LdapServer5 As Integer = 44

        ''' <summary>
        ''' SMTP, POP, TCP socket and time compensation take the consecutive ids 45 to 48.
        ''' </summary>
        Public Const TreeItem_EMailSmtp As Integer = 45
        Public Const TreeItem_EMailPop As Integer = 46
        Public Const TreeItem_TcpSocket As Integer = 47
        Public Const TreeItem_TimeCompensation As Integer = 48
        ' 2014/10/22 項目追加（SSFC）ここから
        Public Const TreeItem_AuthModeServer As Integer = 49
        ' 2014/10/22 項目追加（SSFC）ここまで
        Public Const TreeItem_NetworkFaxSetting As Integer = 50
        ' [2]SMIME機能追加 2010/04/15
        Public Const TreeItem_SmimeSetting As Integer = 51

        '[2]Eメール暗号化機能追加 2010/06/20
        Public Const TreeItem_EmailSmtpSetting As Integer = 52

        '[2]オフィスアドレス帳編集機能追加 2011/08/04
        Public Const TreeItem_ReferenceGroupSetting As Integer = 53

        ''' <summary>
        ''' The IPv6 address setting id is 54, separate from the IPv6 filter ids 92 to 94 declared
        ''' below.
        ''' </summary>
        Public Const TreeItem_IpV6AddressSetting As Integer = 54
        '[6]r法制度対応（IPsec設定機能追加）
        Public Const TreeItem_IpSecSetting = 55
        '6.0	ファイル共有サーバー設定対応（WebDAV設定機能追加）
        Public Const TreeItem_WebDavServerSetting As Integer = 56
        ''' <summary>
        ''' WebDAV setting, print service and scan service take 57, 59 and 60, alongside
        ''' WebDavServerSetting (56) and WebServiceSetting (58).
        ''' </summary>
        Public Const TreeItem_WebDavSetting As Integer = 57
        '6.0	WebService設定対応
        Public Const TreeItem_WebServiceSetting As Integer = 58
        Public Const TreeItem_PrintServiceSetting As Integer = 59
        Public Const TreeItem_ScanServiceSetting As Integer = 60
        '6.0	ビジネスコネクト対応
        'DPWS拡張対応
        Public Const TreeItem_DpwsExtension As Integer = 62
        '6.4 機能追加対応　プロキシ設定対応
        Public Const TreeItem_ProxySetting1 As Integer = 63
        ''' <summary>
        ''' The three proxy setting ids are consecutive, 63 to 65, so proxy n is
        ''' TreeItem_ProxySetting1 + n − 1; for example, proxy 2 gives 64.
        ''' </summary>
        Public Const TreeItem_ProxySetting2 As Integer = 64
        Public Const TreeItem_ProxySetting3 As Integer = 65

        '6.7 SingleSignOn機能追加対応
        Public Const TreeItem_SingleSignOnSetting As Integer = 66

        ' 0011002	4.0	ローカル認証機能変更要件	2009/12/10
        Public Const TreeItem_AuthDeviceInfo As Integer = 67
        ''' <summary>
        ''' Three ids follow TreeItem_AuthDeviceInfo (67): page name 68, prohibition 69 and LDAP
        ''' server key 70.
        ''' </summary>
        Public Const TreeItem_PageNameSetting As Integer = 68         'ローカル認証通称設定
        Public Const TreeItem_ProhibitionSetting As Integer = 69      '利用禁止
        Public Const TreeItem_AuthLdapServerSetting As Integer = 70    'LDAPサーバーキー設定

        '認証・課金機能対応
        Public Const TreeItem_PrintEasyAuthentication As Integer = 71  'PrintEasyAuthenticationキー設定

        '6.0	ファイル共有サーバー設定対応
        'ボックス認証設定
        Public Const TreeItem_AuthModeServerSetting As Integer = 72

        '6.5	外部サーバー認証対応
        Public Const TreeItem_BoxSetting As Integer = 73          'ボックス設定
        ''' <summary>
        ''' Panel and application key settings take 74 and 75, directly after box setting 73.
        ''' </summary>
        Public Const TreeItem_PanelSetting As Integer = 74          'パネル設定
        Public Const TreeItem_AppKeySetting As Integer = 75          'アプリケーションキー設定

        '6.0	ファイル共有サーバー設定対応
        'リスト設定
        Public Const TreeItem_BoxList As Integer = 76

        'devkit対応
        Public Const TreeItem_AndroidPanel As Integer = 77

        'Faxの送信認証設定対応
        Public Const TreeItem_FaxSendAuth As Integer = 78

        '[3]アプリケーションレジストレーション機能対応 2014/01/30
        Public Const TreeItem_RegApp As Integer = 79
        ''' <summary>
        ''' The registered-application list is 80, and groups 1 to 6 take 81 to 86. Group n is
        ''' therefore 80 + n; for example, Group4 gives 84.
        ''' </summary>
        Public Const TreeItem_RegApp_List As Integer = 80
        Public Const TreeItem_RegApp_Group1 As Integer = 81
        Public Const TreeItem_RegApp_Group2 As Integer = 82
        Public Const TreeItem_RegApp_Group3 As Integer = 83
        Public Const TreeItem_RegApp_Group4 As Integer = 84
        Public Const TreeItem_RegApp_Group5 As Integer = 85
        Public Const TreeItem_RegApp_Group6 As Integer = 86

        '11.0	FAX回線4対応③　やり取りファイル修正対応
        Public Const TreeItem_FaxMultiLine3 As Integer = 87
        ''' <summary>
        ''' Fax line ids cannot be computed from one base. FaxMultiLine2 is 19, while FaxMultiLine3
        ''' and FaxMultiLine4 are 87 and 88.
        ''' </summary>
        Public Const TreeItem_FaxMultiLine4 As Integer = 88

        ' [7]拡張サーバ設定機能対応 2020/08/15
        ' [7]拡張サーバ設定機能対応 TreeItem_ExtensionServer_Setting	 2020/08/15
        ' [7]温度測定情報認証 TreeItem_TempAttestation_Setting	 2021/05/29
        ' [8]拡張サーバ設定機能対応ダウンロード可否設定	 2022/03/04
        ' [7]IPV6対応
        Public Const TreeItem_Ipv6FilterRoot As Integer = 92
        ''' <summary>
        ''' The IPv6 filter root, admission and rejection ids (92 to 94) sit 63 above their IPv4
        ''' counterparts. For example, 29 + 63 = 92 and 31 + 63 = 94.
        ''' </summary>
        Public Const TreeItem_Ipv6FilterAdmission As Integer = 93
        Public Const TreeItem_Ipv6FilterRejection As Integer = 94

        'BT-889対応
        Public Const TreeItem_SoftKeySetting = 95

        'ServicePageJobHistory 2022/03/08

        '1.9 外部サーバー認証設定拡張対応
        Public Const TreeItem_AlternateExternalServer As Integer = 97

        'サービス毎認証設定
        '[9]ｻｰﾋﾞｽ名称の長文対応 2022/10/19
        Public Const TreeItem_LdapICAlternateExternalServer As Integer = 98
        ''' <summary>
        ''' The two alternate external-server variants take 98 and 99, directly after
        ''' TreeItem_AlternateExternalServer (97).
        ''' </summary>
        Public Const TreeItem_PrintEasyAuthAlternateExternalServer As Integer = 99


        '[BT-401]
        Public Const TreeItem_StrengthenAuthSetting As Integer = 100

        ''' <summary>
        ''' The common paper handling id is 101.
        ''' </summary>
        Public Const TreeItem_CommonPaperHandling As Integer = 101

        ''' <summary>
        ''' The LDAP card information write setting id is 102.
        ''' </summary>
        Public Const TreeItem_AuthLdapCardInformationWriteSetting As Integer = 102

        '!6 外部サーバー認証対応 2023/09/11 Start
        Public Const TreeItem_IpFilteringMain As Integer = 103
        ''' <summary>
        ''' Packet filtering is 104, next to the IP filtering main entry at 103.
        ''' </summary>
        Public Const TreeItem_PacketFilteringSetting As Integer = 104


        ''' <summary>
        ''' The server-group ids run from 105 to 109. Their names match the column-collection fields
        ''' declared above, such as myICCServerGroupInfoListColumn.
        ''' </summary>
        Public Const TreeItem_ServerGroupInfo As Integer = 105

        ''' <summary>
        ''' The ICC and simple server groups each have a list id and a per-server id: ICC uses 106
        ''' and 107, simple uses 108 and 109.
        ''' </summary>
        Public Const TreeItem_ICCServerGroupInfoList As Integer = 106
        Public Const TreeItem_ICCServerGroupServerInfoList As Integer = 107
        Public Const TreeItem_SimpleServerGroupInfoList As Integer = 108
        Public Const TreeItem_SimpleServerGroupServerInfoList As Integer = 109
        '!6 外部サーバー認証対応 End

        'VLANユーザー設定
        Public Const TreeItem_AuthInformationVLAN As Integer = 110
        ''' <summary>
        ''' The VLAN user setting is 111, which equals UserSetting (6) + 105.
        ''' </summary>
        Public Const TreeItem_UserSettingVLAN As Integer = 111


        'VLANアドレス帳
        Public Const TreeItem_AddressInfoVLAN As Integer = 112
        ''' <summary>
        ''' VLAN address-book ids add 105 to their plain counterparts for AddressInfo,
        ''' AddressSetting, GroupSetting and ProgramKeySetting. For example, 8 + 105 = 113.
        ''' </summary>
        Public Const TreeItem_AddressSettingVLAN As Integer = 113
        Public Const TreeItem_GroupSettingVLAN As Integer = 114
        Public Const TreeItem_ProgramKeySettingVLAN As Integer = 115
        ''' <summary>
        ''' TreeItem_AuthDeviceInfoVLAN (116) does not follow that offset, since
        ''' TreeItem_AuthDeviceInfo is 67. It has to be looked up by name rather than computed.
        ''' </summary>
        Public Const TreeItem_AuthDeviceInfoVLAN As Integer = 116

#End Region
    End Class

End Namespace
