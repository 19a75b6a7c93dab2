/*
 * Defines the tags, counts and field positions used to lay out package data as text, and builds
 * the header line for each kind of data. CCommon holds only constants, nested enums and one static
 * array. These are the header tags, the HeaderTable list of them, the DataTypeEnum kinds, and one
 * enum per kind whose members number that kind's fields from 0. DataHeader maps a DataTypeEnum
 * value to a tag and a maximum count. It then renders them as one tab-joined line with GetLine, or
 * as the tag alone with GetLine_Citrin.
 */
using System.Text;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData
{
    /// <summary>
    /// Nothing here is per instance, so the public constructor creates an object with no state;
    /// members are reached through the type name.
    /// </summary>
    public class CCommon
    {
        public CCommon()
        {

        }

        //テーブルの最後に付加する文字列(旧互換対応値)を定義
        public const string END_SEPRATE = "@End";

        /// <summary>
        /// ヘッダー
        /// ※DataTypeの定義と書き方は同じ
        /// ※順序はDataTypeに定義されている順番
        /// </summary>
        public const string USERAUTH_HEADER = "#UserAuth";
        /// <summary>
        /// These tags are const, so their text is copied into every compiled caller, other
        /// assemblies included, and changing one only reaches a caller once that caller is rebuilt.
        /// </summary>
        public const string USERAUTHDATA_BIO_HEADER = "#UserAuthData";
        public const string USERAUTHDATA_CARD_HEADER = "#CardAuthData";
        public const string TRACK_HEADER = "#Track";
        public const string ABBR_HEADER = "#Abbr";
        public const string GROUP_HEADER = "#Group";
        public const string PROGRAM_HEADER = "#Program";
        public const string ABBR_SMIME_HEADER = "#AbbrSMIME";
        public const string PRGM_SMIME_HEADER = "#ProgramSMIME";
        public const string PHOTO_HEADER = "#Photo";
        public const string DEVICEINFO_HEADER = "#DeviceInfo";
        public const string LOGSTATUS_HEADER = "#LogStatus";
        public const string ABBR_CONFIG_HEADER = "#AbbrConfig";
        public const string PROGRAM_CONFIG_HEADER = "#ProgramConfig";
        public const string COPY_PROGRAM_CONFIG_HEADER = "#CopyProgramConfig";
        public const string PROGRAMPAGE_NAME_HEADER = "#ProgramPageName";
        public const string DATE_HEADER = "#Date";
        public const string AUTHSETTING_HEADER = "#AuthSetting";
        public const string REFERLICENCE_HEADER = "#ReferLicence";
        public const string AUTHDEVICE_HEADER = "#AuthDevice";
        public const string SCAN_HEADER = "#Scan";
        public const string AUTHCOUNTER_HEADER = "#AuthCounter";
        public const string TRACKCOUNTER_HEADER = "#TrackCounter";
        public const string EXCERTINFO_HEADER = "#ExternalCertInfo";
        public const string EXCERTINFO_DETAIL_HEADER = "#ExternalCertDetail";
        public const string EMAIL_SUBJECT_HEADER = "#Subject";
        public const string EMAIL_CONTENT_HEADER = "#Content";
        public const string EXTERNALSERVER_HEADER = "#ExternalServer";

        /// <summary>
        /// Holds 28 tags in the order of the constants above, which is not the DataTypeEnum order.
        /// Index 2 is #CardAuthData and index 3 is #Track, while DataTypeEnum.Track is 2, so
        /// casting an enum value to an index does not find its tag. The literal #Abbreviate and
        /// #SMIME tags set by DataHeader are not in the table. The array is a public static field,
        /// so an element a caller replaces is replaced for every other user.
        /// </summary>
        public static string[] HeaderTable = new string[]
        {
            USERAUTH_HEADER,
            USERAUTHDATA_BIO_HEADER,
            USERAUTHDATA_CARD_HEADER,
            TRACK_HEADER,
            ABBR_HEADER,
            GROUP_HEADER,
            PROGRAM_HEADER,
            ABBR_SMIME_HEADER,
            PRGM_SMIME_HEADER,
            PHOTO_HEADER,
            DEVICEINFO_HEADER,
            LOGSTATUS_HEADER,
            ABBR_CONFIG_HEADER,
            PROGRAM_CONFIG_HEADER,
            COPY_PROGRAM_CONFIG_HEADER,
            PROGRAMPAGE_NAME_HEADER,
            DATE_HEADER,
            AUTHSETTING_HEADER,
            REFERLICENCE_HEADER,
            AUTHDEVICE_HEADER,
            SCAN_HEADER,
            AUTHCOUNTER_HEADER,
            TRACKCOUNTER_HEADER,
            EXCERTINFO_HEADER,
            EXCERTINFO_DETAIL_HEADER,
            EMAIL_SUBJECT_HEADER,
            EMAIL_CONTENT_HEADER,
            EXTERNALSERVER_HEADER
        };

        //データ種類
        public enum DataTypeEnum
        {
            /// <summary>
            /// Values are explicit from 0 to 31, so inserting or reordering members does not
            /// renumber the rest. Every value has a case in the DataHeader constructor. Several
            /// kinds share a tag there: AuthData and UserAuth_Bio both give #UserAuthData, and
            /// AbbrSmime and ProgramSmime both give #SMIME.
            /// </summary>
            UserAuth = 0,       //認証用データ
            AuthData = 1,       //多要素認証用テーブル（多要素認証のみここから分離しました）
            Track = 2,          //トラック情報
            Abbr = 3,             //短縮情報(2000件)
            GroupAbbr = 4,        //グループ情報(100件)
            ProgramKey = 5,       //プログラム情報(400件)
            AbbrSmime = 6,      //短縮S/MIME情報(2000件)
            ProgramSmime = 7,   //プログラムS/MIME情報(400件)
            Abbr_Citrin = 8,     //短縮情報
            AbbrSmime_Citrin = 9, //短縮S/MIME情報
            ProgramSmime_Citrin = 10,//プログラムS/MIME情報
            UserAuth_Bio = 11,       //認証用データ(生体認証用)
            UserAuth_Card = 12,      //認証用データ(カード認証用)
            Photo = 13, //ユーザー登録写真情報
            DeviceInfo = 14,        //デバイス自身の設置情報
            LogStatus = 15,         //監査ログ拡張
            AbbrConfig = 16,        //短縮仕様
            ProgramConfig = 17,     //プログラム仕様
            CopyProgramConfig = 18, // コピープログラム仕様
            ProgramPageName = 19,   //プログラム名称
            DateInfo = 20,           //日時情報
            AuthSetting = 21,       //認証動作設定
            ReferLicence = 22,       //参照権限用リーダーライセンス情報
            AuthDevice = 23,         //認証デバイス情報
            Scan = 24,              //スキャン
            AuthCounter = 25,        //認証カウンタ情報
            TrackCounter = 26,       //トラックカウンタ情報
            ExternalCertInfo = 27,   //外部サーバー証明書情報
            ExternalCertDetail = 28, //外部サーバー証明書詳細情報
            EmailTitle = 29,         //メール標準件名情報
            EmailContent = 30,       //メール標準本文情報
            ExServer = 31,           //認証外部サーバー情報
        };

        /// <summary> 短縮仕様フィールド名表現の列挙型 </summary>
        public enum eABBR_CONFIG_DATAS
        {
            /// <summary>
            /// Members take implicit values 0 to 5 in declaration order. The same holds for every
            /// field enum below, so inserting or reordering a member changes the number of each
            /// member after it.
            /// </summary>
            AbbrSupport = 0,
            AbbrMaxValue,
            AbbrUserEdit,
            GroupSupport,
            GroupMaxValue,
            GroupUserEdit,
        }

        /// <summary> 短縮フィールド名表現の列挙型 </summary>
        public enum eABBR_DATAS
        {
            /// <summary>
            /// Sixty-nine members numbered 0 to 68 by position: AbbrNo is 0, FaxPhoneNumber is 25,
            /// SmimeData is 30 and Compression_JpegGray is 68.
            /// </summary>
            AbbrNo = 0,
            Name,
            SearchKey,
            WellUse,
            SendMode,
            UseReferLicence,
            ReferPossibleLevel,
            ReferGroupNo,
            EMailTo,
            FTPUser,
            FTPChangePassFlg,
            FTPPassword,
            FTPFolder,
            FTPAddress,
            FTPPortNo,
            FTPProxy,
            FTPAnonymous,
            FTPPassive,
            SMBHost,
            SMBUser,
            SMBChangePassFlg,
            SMBPassword,
            SMBFolder,
            BoxName,
            BoxID,
            FaxPhoneNumber,
            IfaxTo,
            SipFaxPhoneNumber,
            IPAddressFaxHost,
            IPAddressFaxPortNo,
            SmimeData,
            FaxCapability,
            FaxCommLineAuto,
            FaxCommLineLine,
            FaxOverseas,
            FaxECM,
            FaxV34Modem,
            FaxCheck,
            NetworkFaxModel,
            IfaxCapability,
            Resol200_100,
            Resol200_200,
            Resol400_400,
            Resol600_600,
            FaxOriginalWidth1,
            FaxOriginalWidth2,
            FaxOriginalWidth3,
            Compression_Mh,
            Compression_Mr,
            Compression_Mmr,
            WebDavUser,
            WebDavChangePassFlg,
            WebDavPassword,
            WebDavFolder,
            WebDavAddress,
            WebDavPortNo,
            WebDavProxy,
            WebDavSsl,
            IPFaxT38LineSetting,
            IPFaxT38TransmissionMethod,
            IPFaxT38IPAddressURI,
            IPFaxT38PortNumber,
            IPFaxT38SipUserName,
            IPFaxT38ConnectionMode,
            AddressKind,
            ImageType,
            IconID,
            Compression_JpegColor,
            Compression_JpegGray
        };

        /// <summary> 短縮S/MIMEフィールド名表現の列挙型 </summary>
        public enum eABBR_SMIME_DATAS
        {
            /// <summary>
            /// Same names and positions as ePRGM_SMIME_DATAS, AddressType at 0 through CertData at
            /// 3, so a value from either picks the same position.
            /// </summary>
            AddressType = 0,
            AddressNo,
            CertSize,
            CertData
        }

        /// <summary> 認証カウンタデータフィールド名表現の列挙型 </summary>
        public enum eAUTHCOUNTER_DATAS
        {
            /// <summary>
            /// Positions 2 to 9 pair a type list with its count for total, copy, print and scan/fax
            /// in that order. The layout matches eTRACKCOUNTER_DATAS from position 2 on, and only
            /// positions 0 and 1 differ in name.
            /// </summary>
            AuthNo = 0,             //LONG
            UserType,               //BOOL
            TotalCounterTypeList,   //denied-ok
            TotalCounterCount,      //0-x
            CopyCounterTypeList,    //denied-ok
            CopyCounterCount,       //0-x
            PrintCounterTypeList,   //denied-ok
            PrintCounterCount,      //0-x
            ScanFaxCounterTypeList, //denied-ok
            ScanFaxCounterCount,    //0-x
        }

        /// <summary> 認証装置情報フィールド名表現の列挙型 </summary>
        public enum eAUTHDEVICE_DATAS
        {
            /// <summary>
            /// Twenty-three members numbered 0 to 22. The card reader settings run from SsfcRoomNo
            /// at 3 to HidClassStartPosition at 18, and BioAuthDeviceType is 22.
            /// </summary>
            DeviceAurhMethod = 0,
            CardActionSetting,
            CardType,
            SsfcRoomNo,
            SsfcFloorNo,
            SsfcBuildingNo,
            SsfcAreaNo,
            SsfcSecurityLevel,
            SsfcDiscriminationCode,
            SsfcCompanyCode,
            LegicPidIdStamp,
            LegicPidPidLength,
            Mifarekey1,
            Mifarekey2,
            MifareBlockNo,
            MifareKeyNo,
            HidClassIdBlockNumber,
            HidClassIdLength,
            HidClassStartPosition,
            BioActionSetting,
            BioAlarmSound,
            BioSecurityLevel,
            BioAuthDeviceType,
        }

        /// <summary> 認証設定フィールド名表現の列挙型 </summary>
        public enum eAUTH_SETTING_DATAS
        {
            /// <summary>
            /// Thirty-two members, LimitAction at 0 through ReconnectionTime at 31; Copy, for
            /// example, is 11.
            /// </summary>
            LimitAction = 0,
            NoAuthPrintOn,
            NoAuthPullScanOn,
            LogOutSetting,
            LogOutDisplaySetting,
            AuthType,
            ListOn,
            AssignedAuthUser,
            PublicUser,
            PublicUserDefaultLogin,
            BoxAdmin,
            Copy,
            Scan,
            PrintSend,
            Fax,
            Box,
            Print,
            ScanToUsb,
            AddressManualInput,
            WebBrowser,
            EnableHomeAddress,
            SendAddressLimit,
            TrackType,
            ColorManage,
            ReusableTime,
            AuthAndPrintEnable,
            PublicUserJob,
            AuthAndPrintAction,
            AuthDefaultAction,
            TempSaveAuthData,
            ReconnectionAuthServer,
            ReconnectionTime
        }

        /// <summary> コピープログラム仕様フィールド名表現の列挙型 </summary>
        public enum eCOPY_PROGRAM_CONFIG_DATAS
        {
            CopyProgramSupport = 0,
            CopyProgramMaxValue,
        }

        /// <summary> 日時設定フィールド名表現の列挙型 </summary>
        public enum eDATE_DATAS
        {
            /// <summary>
            /// Thirteen members. Year to Minute take 1 to 5, the three time zone fields 6 to 8, and
            /// NtpPortNumber is 12.
            /// </summary>
            DateType = 0,
            Year,
            Month,
            Day,
            Hour,
            Minute,
            TimeZoneGmtDirection,
            TimeZoneHour,
            TimeZoneMinute,
            SummerTimeEnable,
            SummerTimeValue,
            NtpServerAddress,
            NtpPortNumber,
        };

        /// <summary> デバイス情報フィールド名表現の列挙型 </summary>
        public enum eDEVICEINFO_DATAS
        {
            /// <summary>
            /// Fifty-four members numbered 0 to 53; SupportFax is 12, Felica is 38 and Multiple is
            /// 53.
            /// </summary>
            ProductName = 0,
            ProductID,
            DeviceID,
            Company,
            DuplexInstalled,
            DuplexType,
            AdfInstalled,
            AdfType,
            KeyMode,
            SupportScan,
            SupportPrint,
            SupportCopy,
            SupportFax,
            SupportFax2,
            SupportSipAdapter,
            SupportIfax,
            SupportIpAddressFax,
            SupportUsbHostBoard,
            MyPanel,
            MyAddress,
            CompactXps,
            HddExist,
            HddStatus,
            PrinterStatus,
            ScannerStatus,
            ServiceMode,
            AdminMode,
            DeviceLock,
            ProgramUpdate,
            Interrupt,
            SubPower,
            Sleep,
            LowPower,
            ApiList,
            EnhancedSecurityMode,
            PasswordRules,
            Area,
            PaperSizeUnit,
            Felica,
            Mifare,
            Hid,
            MifarePid,
            LegicPid,
            Ssfc,
            FcfGeneral,
            FcfCampus,
            HidIClass,
            TouchCardCac,
            TouchCardPiv,
            FelicaNec,
            FelicaPrivate,
            microSDCardExist,
            microSDCardStatus,
            Multiple
        }

        /// <summary> 本文本文情報フィールド名表現の列挙型 </summary>
        public enum eEMAILCONTENT_DATAS
        {
            /// <summary>
            /// An index at 0 followed by its text at 1, the same layout as eEMAILSUBJECT_DATAS.
            /// </summary>
            ContentNo = 0,
            Content,
        }

        /// <summary> 件名本文情報フィールド名表現の列挙型 </summary>
        public enum eEMAILSUBJECT_DATAS
        {
            SubjectNo = 0,
            SubjectTitle,
        }

        /// <summary> 外部サーバー(認証用のみ)フィールド名表現の列挙型 </summary>
        public enum eEXSERVER_SETTING_DATAS
        {
            /// <summary>
            /// Sixteen members numbered 0 to 15; the LDAP fields run from LdapServerAddress at 8 to
            /// LdapSearchAttribute at 15.
            /// </summary>
            DefaultServer = 0,
            AuthServerIndex,
            AuthServerName,
            AuthServerType,
            ActiveDirectoryDomain,
            NtlmDomain,
            NdsTree,
            NdsContext,
            LdapServerAddress,
            LdapSslOn,
            LdapPortNo,
            LdapSslPortNo,
            LdapAuthMethod,
            LdapTimeOut,
            LdapSearchBase,
            LdapSearchAttribute
        }

        /// <summary> 外部証明書詳細情報フィールド名表現の列挙型 </summary>
        public enum eEXTERNALCERTDETAIL_DATAS
        {
            /// <summary>
            /// Thirteen members numbered 0 to 12. CertId is 0 here but 1 in
            /// eEXTERNALCERTINFO_DATAS, so a position taken from one certificate enum does not
            /// address the same field in the other.
            /// </summary>
            CertId = 0,
            IssuerName,
            IssuerOrganization,
            IssuerOrganizationUnit,
            IssuerCityName,
            IssuerStateName,
            IssuerCountryCode,
            SubjectName,
            SubjectOrganization,
            SubjectOrganizationCity,
            SubjectCityName,
            SubjectStateName,
            SubjectCountryCode,
        }

        /// <summary> 外部証明書情報フィールド名表現の列挙型 </summary>
        public enum eEXTERNALCERTINFO_DATAS
        {
            /// <summary>
            /// Sixteen members. The validity start takes 4 to 9 and the validity end 10 to 15, each
            /// split into year, month, day, hour, minute and second.
            /// </summary>
            CertType = 0,
            CertId,
            Issuer,
            Subject,
            ValidStartYear,
            ValidStartMonth,
            ValidStartDay,
            ValidStartHour,
            ValidStartMinute,
            ValidStartSecond,
            ValidEndYear,
            ValidEndMonth,
            ValidEndDay,
            ValidEndHour,
            ValidEndMinute,
            ValidEndSecond,
        }

        /// <summary> グループフィールド名表現の列挙型 </summary>
        public enum eGROUP_DATAS
        {
            /// <summary>
            /// Ten members numbered 0 to 9; AbbrNoList is 6.
            /// </summary>
            GroupNo = 0,
            Name,
            SendGroup,
            UseReferLicence,
            ReferGroupNo,
            ReferPossibleLevel,
            AbbrNoList,
            AddressKind,
            ImageType,
            IconID
        };

        /// <summary> 認証ログ情報フィールド名表現の列挙型 </summary>
        public enum eLOGSTATUS_DATAS
        {
            /// <summary>
            /// A single member at 0.
            /// </summary>
            AuditLog = 0,
        }

        //実行種類
        public enum eOperation
        {
            /// <summary>
            /// Values are explicit, so Add, Change and Delete stay 0, 1 and 2 even if members are
            /// reordered.
            /// </summary>
            Add = 0,
            Change = 1,
            Delete = 2,
        }

        /// <summary> 写真情報フィールド名表現の列挙型 </summary>
        public enum ePHOTO_DATAS
        {
            /// <summary>
            /// Five members. AddressKind sits at 1, so AddressNo is 2 here but 1 in the two S/MIME
            /// enums, which otherwise share these names.
            /// </summary>
            AddressType = 0,
            AddressKind,
            AddressNo,
            PhotoSize,
            PhotoData
        }

        /// <summary> プログラムS/MIMEフィールド名表現の列挙型 </summary>
        public enum ePRGM_SMIME_DATAS
        {
            AddressType = 0,
            AddressNo,
            CertSize,
            CertData
        }

        /// <summary> プログラムフィールド名表現の列挙型 </summary>
        public enum ePROGRAMKEY_DATAS
        {
            /// <summary>
            /// Blank lines and group comments do not restart numbering. ProgramKeyNo is 0,
            /// IPAddressFax_PortNo 28, JobName 53, Resolution 76, Notification 136 and Sharpness
            /// 161, giving 162 positions in all. A member inserted in any group shifts every later
            /// position.
            /// </summary>
            ProgramKeyNo = 0,
            Name,
            SendGroup,
            SendMode,
            UseReferLicence,
            ReferPossibleLevel,
            ReferGroupNo,
            EMailTo,
            FTPUser,
            FTPChangePassFlg,
            FTPPassword,
            FTPFolder,
            FTPAddress,
            FTPPortNo,
            FTPProxy,
            FTPAnonymous,
            FTPPassive,
            SMBHost,
            SMBUser,
            SMBChangePassFlg,
            SMBPassword,
            SMBFolder,
            BoxName,
            BoxID,
            FaxPhoneNumber,
            IfaxTo,
            SipFaxPhoneNumber,
            IPAddressFaxHost,
            IPAddressFax_PortNo,

            /// <summary>
            /// AbbrNo and GroupAbbrNo take 29 and 30, which pushes SmimeData to 31 here against 30
            /// in eABBR_DATAS. Fields with the same name in the two enums therefore sit at
            /// different positions.
            /// </summary>
            AbbrNo,      // 短縮ID
            GroupAbbrNo, // グループID
            SmimeData,
            FaxCapability,
            FaxCommLineAuto,
            FaxCommLineLine,
            FaxOverseas,
            FaxECM,
            FaxV34Modem,
            FaxCheck,
            NetworkFaxModel,
            IfaxCapability,
            Resol200_100,
            Resol200_200,
            Resol400_400,
            Resol600_600,
            FaxOriginalWidth1,
            FaxOriginalWidth2,
            FaxOriginalWidth3,
            Compression_Mh,
            Compression_Mr,
            Compression_Mmr,
            EnableScanSetting,
            EnableCommunicationSetting,
            JobName,

            //送信カラー設定
            ColorInfoAuto,

            //カラーモード
            ColorInfoMode,

            //画像濃度設定
            AutoExpo,
            Brightness,
            Density,
            MonochromeDensity,
            BackGroundDensity,
            DuplexMode,
            CoverAndDuplex,
            DividedReading,
            Thick,
            NoImageAreaErase,
            FullRangeImage,
            DoneStamp,

            //原稿に関する情報
            OriginalOrientation,
            OriginalImage,
            OriginalSize_Auto,
            OriginalSize_SizeCode,
            OriginalSize_Dimension_X,
            OriginalSize_Dimension_Y,
            OriginalSize_FeedDirection,
            SpecialOriginModeType,

            //スキャン時の解像度
            Resolution,

            //ファイルに関する情報
            FileFormat,
            PdfMergeType,

            //出力ページモード
            OutputPageMode,

            //スキャン・出力に関する情報
            Zoom_Auto,
            Zoom_X,
            Zoom_Y,
            OriginalErase_FrameErase,
            OriginalErase_Center,
            OriginalErase_Top,
            OriginalErase_Bottom,
            OriginalErase_Right,
            OriginalErase_Left,
            Bind_Auto,
            Bind_Direction,
            BookCopy_Enable,
            BookCopy_BookCopyType,
            BookCopy_Bind,

            //日付・時刻スタンプ設定
            Stamp_Enable,
            Stamp_Only1stPage,
            Stamp_TypeSelect,
            Stamp_Type,
            Stamp_DownloadFileID,
            Stamp_Position,
            Stamp_Horizontal_Enable,
            Stamp_Horizontal_Direction,
            Stamp_Horizontal_Value,
            Stamp_Vertical_Enable,
            Stamp_Vertical_Direction,
            Stamp_Vertical_Value,
            Stamp_CharacterSize,
            Stamp_Color,

            //日付スタンプ設定
            DateStamp_Enable,
            DateStamp_Only1stPage,
            DateStamp_DateType,
            DateStamp_TimeType,
            DateStamp_CharacterPoint,
            DateStamp_Position,
            DateStamp_Horizontal_Enable,
            DateStamp_Horizontal_Direction,
            DateStamp_Horizontal_Value,
            DateStamp_Vertical_Enable,
            DateStamp_Vertical_Direction,
            DateStamp_Vertical_Value,
            DateStamp_Color,

            //ページスタンプ設定
            PageStamp_Enable,
            PageStamp_Type,
            PageStamp_StartPage,
            PageStamp_StartChapter,
            PageStamp_Position,
            PageStamp_Horizontal_Enable,
            PageStamp_Horizontal_Direction,
            PageStamp_Horizontal_Value,
            PageStamp_Vertical_Enable,
            PageStamp_Vertical_Direction,
            PageStamp_Vertical_Value,
            PageStamp_Color,
            PageStamp_CharacterPoint,

            //ヘッダー/フッター設定
            HeaderFooterStamp_Enable,
            HeaderFooterStamp_HeaderFooterID,

            // 送信結果通知設定群
            Notification,

            //E-mail通信設定
            EmailModeTo,
            EmailInfoSubjectNo, // 件名情報No
            EmailInfoContentsNo, // 本文情報No

            //通信設定
            Fcode,
            TxSUB,
            PasswordSend,
            TxPWD,
            Timer_Enable,
            TimeAccessValue_Hour,
            TimeAccessValue_Minute,
            WebDavUser,
            WebDavChangePassFlg,
            WebDavPassword,
            WebDavFolder,
            WebDavAddress,
            WebDavPortNo,
            WebDavProxy,
            WebDavSsl,
            /// <summary>
            /// These are 155 and 156 here but 67 and 68 in eABBR_DATAS.
            /// </summary>
            Compression_JpegColor,
            Compression_JpegGray,

            //原稿設置方向規定
            GroundAdjustmentMode,

            //日付スタンプ・ページスタンプ拡張文字列
            PageUnit,
            DateStamp_CharacterType,
            PageStamp_CharacterType,

            //鮮鋭度
            Sharpness
        };

        /// <summary> プログラムページ名称フィールド名表現の列挙型 </summary>
        public enum ePROGRAMPAGE_NAME_DATAS
        {
            /// <summary>
            /// Three members numbered 0 to 2.
            /// </summary>
            ProgramKeyPerPage = 0,
            ProgramPageIndex,
            ProgramPageName
        };

        /// <summary> プログラム仕様フィールド名表現の列挙型 </summary>
        public enum ePROGRAM_CONFIG_DATAS
        {
            /// <summary>
            /// Support, MaxValue and UserEdit appear twice: for programs at 0 to 2 and for
            /// Temporary at 3 to 5, mirroring the Abbr and Group halves of eABBR_CONFIG_DATAS.
            /// </summary>
            ProgramSupport = 0,
            ProgramMaxValue,
            ProgramUserEdit,
            TemporarySupport,
            TemporaryMaxValue,
            TemporaryUserEdit,
        };

        /// <summary> 参照権限用リーダーライセンスフィールド名表現の列挙型 </summary>
        public enum eREFERLICENCE_DATAS
        {
            /// <summary>
            /// Three members numbered 0 to 2.
            /// </summary>
            ReferGroupNo = 0,
            ReferGroupName,
            ReferPossibleLevel
        }

        /// <summary> トラック情報フィールド名表現の列挙型 </summary>
        public enum eTRACK_DATAS
        {
            /// <summary>
            /// Seventeen members numbered 0 to 16. The limit fields from BoxNumberLimitOn at 4 to
            /// ColorSend at 14 appear in the same order in eUSER_DATAS at 15 to 25.
            /// </summary>
            ChangePassFlg = 0,      // パスワード変更指示
            Password,               // パスワード
            TrackID,                // トラックID
            TrackName,              // トラック名称
            BoxNumberLimitOn,       // BOXページ上限管理
            BoxNumberLimit,         // BOXの累計ページ数の上限値
            TotalPrintLimitOn,      // 積算カウント値上限管理
            TotalPrintLimit,        // 積算カウントの上限値
            BwPrintLimitOn,         // 白黒プリント上限管理
            BwPrintPrint,           // 白黒プリント
            BwPrintLimit,           // 白黒プリントの上限値
            ColorPrintLimitOn,      // カラープリント上限
            ColorPrintPrint,        // カラープリント
            ColorPrintLimit,        // カラープリントの上限値
            ColorSend,              // カラー送信の可否
            TrackType,              //トラック情報種別
            TrackInfo
        };

        /// <summary> トラックカウンタフィールド名表現の列挙型 </summary>
        public enum eTRACKCOUNTER_DATAS
        {
            TrackID = 0,
            TrackType,  //多要素対応(現状はBoolで運用)
            TotalCounterTypeList,
            TotalCounterCount,
            CopyCounterTypeList,
            CopyCounterCount,
            PrintCounterTypeList,
            PrintCounterCount,
            ScanFaxCounterTypeList,
            ScanFaxCounterCount
        }

        /// <summary> 認証用データフィールド名表現の列挙型 </summary>
        public enum eUESR_AUTH_DATAS_BIO
        {
            /// <summary>
            /// Identical names and positions to eUESR_AUTH_DATAS_CARD, so the two enums select the
            /// same position for each field.
            /// </summary>
            UserNo = 0,
            DeviceAuthMethod,
            CardType,
            AuthDataSize,
            AuthData,
            BiometricAuthDeviceType
        }

        /// <summary> 認証用データフィールド名表現の列挙型 </summary>
        public enum eUESR_AUTH_DATAS_CARD
        {
            UserNo = 0,
            DeviceAuthMethod,
            CardType,
            AuthDataSize,
            AuthData,
            BiometricAuthDeviceType
        }

        /// <summary> ユーザー認証情報フィールド名表現の列挙型 </summary>
        public enum eUSER_DATAS
        {
            /// <summary>
            /// Thirty-five members, AuthNo at 0 through EnablePrintColorJobLimit at 34; Password is
            /// 5 and TrackID is 7.
            /// </summary>
            AuthNo = 0,
            UserType,               // 共通
            Address,                // 共通
            UserName,               // 共通
            ChangePassFlg,          // Authからデータコピー
            Password,               // Authからデータコピー
            ServerName,             // Authからデータコピー
            TrackID,                // Authからデータコピー
            TrackName,              // Authからデータコピー
            EnablePrint,            // Authからデータコピー
            EnablePrintSend,        // Authからデータコピー
            EnableScan,             // Authからデータコピー
            EnableCopy,             // Authからデータコピー
            EnableFaxSend,          // Authからデータコピー
            EnableBox,              // Authからデータコピー
            BoxNumberLimitOn,       // BOXページ上限管理
            BoxNumberLimit,         // BOXの累計ページ数の上限値
            TotalPrintLimitOn,      // 積算カウント値上限管理
            TotalPrintLimit,        // 積算カウントの上限値
            BwPrintLimitOn,         // 白黒プリント上限管理
            BwPrintPrint,           // 白黒プリント
            BwPrintLimit,           // 白黒プリントの上限値
            ColorPrintLimitOn,      // カラープリント上限
            ColorPrintPrint,        // カラープリント
            ColorPrintLimit,        // カラープリントの上限値
            ColorSend,              // カラー送信の可否
            EnableReferLevel,       // Authからデータコピー
            ReferLevel,             // Authからデータコピー
            EnableReferGroup,       // Authからデータコピー
            ReferGroupNoList,       // Authからデータコピー
            ReferGroupEnableList,   // Authからデータコピー
            EnableScanToUsb,         // Authからデータコピー
            EnableAddressManualInput, // Authからデータコピー
            IconID, // Authからデータコピー
            EnablePrintColorJobLimit // Authからデータコピー
        }

        /// <summary> スキャン設定フィールド名表現の列挙型 </summary>
        public enum eSCAN_DATAS
        {
            /// <summary>
            /// Ten members numbered 0 to 9; ScanToUsb is 9.
            /// </summary>
            LongPaperSend = 0,
            PrintInFaxSending,
            TwainPanelLockTimeOut,
            ScanEmailSubjectNo,
            ScanEmailContentNo,
            CompressMono,
            CompressJpeg,
            CompactPdfQuality,
            PrefixSuffixDefaultNo,
            ScanToUsb
        }
    }

    /// <summary>
    /// データヘッダークラス
    /// </summary>
    public class DataHeader
    {
        /// <summary> データ種類 </summary>
        public string DataType;
        /// <summary> 最大件数 </summary>
        public string MaxCount;

        /// <summary>
        /// テキスト1行分の文字列取得
        /// </summary>
        /// <returns></returns>
        public string GetLine()
        {
            // Joins the tag and the count with one tab: DataHeader(ProgramKey) gives
            // "#Program\t400" and DataHeader(DeviceInfo) gives "#DeviceInfo\t0". If both fields
            // are null, the null parts append nothing and the line is a lone tab.
            System.Text.StringBuilder str = new StringBuilder();

            str.Append(this.DataType + "\t");
            str.Append(this.MaxCount);

            return str.ToString();
        }

        /// <summary>
        /// Citrin互換のためのDataTypeだけが入った文字列を取得する
        /// </summary>
        /// <returns></returns>
        public string GetLine_Citrin()
        {
            // Returns the tag alone, or null when the constructor matched no case.
            return this.DataType;
        }

        /// <summary>
        /// デフォルトコンストラクタ
        /// </summary>
        private DataHeader()
        {
        }

        /// <summary>
        /// データタイプを自動設定する
        /// </summary>
        /// <param name="_dataType"></param>
        public DataHeader(CCommon.DataTypeEnum _dataType)
        {
            // Every DataTypeEnum member has a case; an integer cast to the enum outside 0 to 31
            // matches none and leaves both fields null. The private parameterless constructor
            // makes this the only way to build a header, though both fields stay public and
            // writable afterwards.
            switch (_dataType)
            {
                // MaxCount is held as text, not a number. It is 2000, 1000, 100 or 400 for the
                // first eight kinds and "0" for all the rest.
                case CCommon.DataTypeEnum.Abbr:
                    // A literal tag that is not among the CCommon constants or in HeaderTable.
                    DataType = "#Abbreviate";
                    MaxCount = "2000";      //今後の拡張は未定
                    break;
                // #SMIME is shared with ProgramSmime, so the tag alone cannot tell the two apart;
                // only MaxCount 2000 against 400 differs.
                case CCommon.DataTypeEnum.AbbrSmime:
                    DataType = "#SMIME";
                    MaxCount = "2000";      //今後の拡張は未定
                    break;
                // AuthData reuses the bio tag, so its header differs from UserAuth_Bio only by
                // MaxCount, 1000 against 0.
                case CCommon.DataTypeEnum.AuthData:
                    DataType = CCommon.USERAUTHDATA_BIO_HEADER;
                    MaxCount = "1000";      //今後の拡張は未定
                    break;
                case CCommon.DataTypeEnum.GroupAbbr:
                    DataType = CCommon.GROUP_HEADER;
                    MaxCount = "100";       //今後の拡張は未定
                    break;
                case CCommon.DataTypeEnum.ProgramKey:
                    DataType = CCommon.PROGRAM_HEADER;
                    MaxCount = "400"; //今後の拡張未定
                    break;
                case CCommon.DataTypeEnum.ProgramSmime:
                    DataType = "#SMIME";
                    MaxCount = "400"; //今後の拡張未定
                    break;
                case CCommon.DataTypeEnum.Track:
                    DataType = CCommon.TRACK_HEADER;
                    MaxCount = "1000";      //拡張の可能性まだあり
                    break;
                case CCommon.DataTypeEnum.UserAuth:
                    DataType = CCommon.USERAUTH_HEADER;
                    MaxCount = "1000"; //拡張の可能性まだあり
                    break;

                //下記はCitrin用にCSVを変換するときに使用する
                case CCommon.DataTypeEnum.Abbr_Citrin:
                    // The Citrin kinds take their tags from CCommon for data that the cases above
                    // tag differently, for example #Abbr here against #Abbreviate for Abbr, and
                    // #AbbrSMIME against #SMIME.
                    DataType = CCommon.ABBR_HEADER;
                    MaxCount = "0"; //使用しない
                    break;
                case CCommon.DataTypeEnum.AbbrSmime_Citrin:
                    DataType = CCommon.ABBR_SMIME_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ProgramSmime_Citrin:
                    DataType = CCommon.PRGM_SMIME_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.UserAuth_Bio:
                    DataType = CCommon.USERAUTHDATA_BIO_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.UserAuth_Card:
                    DataType = CCommon.USERAUTHDATA_CARD_HEADER;
                    MaxCount = "0";
                    break;

                //下記は新MFPのみしか使用しない
                case CCommon.DataTypeEnum.Photo:
                    // From here on each kind takes the CCommon tag of the same name with count
                    // "0", so their lines all end in a tab followed by 0.
                    DataType = CCommon.PHOTO_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.DeviceInfo:
                    DataType = CCommon.DEVICEINFO_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.LogStatus:
                    DataType = CCommon.LOGSTATUS_HEADER;
                    MaxCount = "0";
                    break;

                case CCommon.DataTypeEnum.AbbrConfig:
                    DataType = CCommon.ABBR_CONFIG_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ProgramConfig:
                    DataType = CCommon.PROGRAM_CONFIG_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.CopyProgramConfig:
                    DataType = CCommon.COPY_PROGRAM_CONFIG_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ProgramPageName:
                    DataType = CCommon.PROGRAMPAGE_NAME_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.DateInfo:
                    DataType = CCommon.DATE_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.AuthSetting:
                    DataType = CCommon.AUTHSETTING_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ReferLicence:
                    DataType = CCommon.REFERLICENCE_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.AuthDevice:
                    DataType = CCommon.AUTHDEVICE_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.Scan:
                    DataType = CCommon.SCAN_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.AuthCounter:
                    DataType = CCommon.AUTHCOUNTER_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.TrackCounter:
                    DataType = CCommon.TRACKCOUNTER_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ExternalCertInfo:
                    DataType = CCommon.EXCERTINFO_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ExternalCertDetail:
                    DataType = CCommon.EXCERTINFO_DETAIL_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.EmailTitle:
                    DataType = CCommon.EMAIL_SUBJECT_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.EmailContent:
                    DataType = CCommon.EMAIL_CONTENT_HEADER;
                    MaxCount = "0";
                    break;
                case CCommon.DataTypeEnum.ExServer:
                    DataType = CCommon.EXTERNALSERVER_HEADER;
                    MaxCount = "0";
                    break;
            }
        }
    }
}
