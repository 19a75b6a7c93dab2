/*
 * Moves per-user authentication data (card keys or biometric data) and the public-user setting
 * between the in-memory device model and the device, using XML requests sent through
 * m_Req.Request. The writer walks m_Device.DeviceData's user collection and works out a method,
 * card type and byte size for each user. For each Add or Edit user it puts the key in a temporary
 * attachment file, sends one request and deletes the file. The readers fill
 * m_Device.DeviceDataB02's user collection, either with one request per user and an attachment, or
 * in pages of up to ten requests that CMessageUtility.SetUserPackageAuthDataList stores. All
 * requests share m_AuthKey, m_NetworkType and m_MessageNamespace, leave the last reply in
 * m_Response and try to set m_Fault on a rejected reply. Rejections and exceptions end a call with
 * false, except for per-page errors in GetPackageUserAuthDataForCardType2VLAN, which are
 * swallowed.
 */
using System;
using System.IO;
using System.Management;
using System.Xml.Serialization;

using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com {
    public abstract partial class CAbstractMfpAccess {

        //ユーザー認証データ設定
        public bool WriteUserAuthDataVLAN(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.BioOptionEnum bioAuthDataArea, ref int executedCount, double dProgressValue = 0) {

            // A device without user support, or without an auth device, is treated as success with
            // nothing written.
            if (!isSupportUser()) {
                return (true);
            }
            if (!isSupportAuthDevice()) {
                return (true);
            }

            // 機器認証の認証デバイスタイプを取得する
            CAuthDeviceSetting.AuthDataTypeEnum authDataType = this.GetAuthDataType();

            string strPath = null;
            string Req = null;
            // The same timeout and retry values are passed unchanged to every request this method
            // sends.
            int timeout = 0;
            int retry = 1000;
            CUserInfo user = null;
            string strAuthDataSetting = null;
            string TmpFile = null;
            // attachment is switched on just before each send, because every auth-data request
            // here carries the key file.
            bool attachment = false;
            // strCardType is declared outside the loop, as is intLegth. A switch case that does
            // not set one of them leaves the previous user's value in place.
            string strCardType = "";
            // acceptedCount grows only after an acknowledged reply, so the user whose request was
            // rejected is never part of it.
            int acceptedCount = 0;

            // Temporary attachment files go under the local application data folder, in
            // DRADEVIO\PSDA and then Systemdata\data. For example, AuthNo 12 with suffix 345 gives
            // authtemp_12345.bin there, because the format puts no separator between the two
            // numbers.
            string m_strFolderName = Path.DirectorySeparatorChar + "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
            string m_strApplicationPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
            m_strApplicationPath += m_strFolderName;

            //生体認証デバイス
            int intLegth = 0;
            // Stays empty until a biometric user is reached on a version-four device. Card
            // requests strip the empty element later, so the value only matters for biometric
            // users.
            string strBiometricAuthDeviceType = "";
            bool versionFour = false;
            // The version check is done once, before the loop, and decides the request layout and
            // whether a biometric device type is sent.
            if (IsOverVersionFour())
            {
                // versionFour selects the longer request layout, which adds
                // BiometricAuthDeviceType and the optional area element. It also makes biometric
                // users ask GetBioAuthType for the device type.
                versionFour = true;
            }
            try {
                // Users are written one request each, in collection order.
                for (int i = 0; i <= m_Device.DeviceData.Authentication.UserCollection.Count - 1; i++) {
                    user = m_Device.DeviceData.Authentication.UserCollection[i];

                    // ラテン文字以外が入力されているかをチェック
                    if (!isSupportedLatin(user)) {
                        // A user with non-Latin input is skipped with a warning. The remaining
                        // users are still written.
                        m_DispWarning = true;
                        myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAuth"), user.AuthUserSetting.UserName), "I");
                        continue;
                    }

                    // 生体認証
                    if (versionFour)
                    {
                        // On version four every user gets BiometricAuthDeviceType set, card users
                        // too. GetBioAuthType may also change intLegth through its ref argument
                        // before the switch below sets it again.
                        user.UserAuthData.BiometricAuthDeviceType = GetBioAuthType(ref intLegth);
                    }

                    // 認証デバイスタイプの取得
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType()) {
                        // カードタイプが登録外カードの時カードタイプ強制セット
                        authDataType = CAuthDeviceSetting.AuthDataTypeEnum.ExtraCardType117;
                    } else {
                        // authDataType carries over between iterations, so each conversion starts
                        // from the previous user's result rather than from the device value.
                        authDataType = ConvertAuthDataType(authDataType, user.UserAuthData.AuthDataType);
                    }

                    // Only users marked Add or Edit are sent. Unchanged and deleted entries are
                    // passed over.
                    if (user.UserAuthData.EditFlag == CEnumDefine.EEditFlag.Add || user.UserAuthData.EditFlag == CEnumDefine.EEditFlag.Edit) {

                        // A user with no data for the chosen type is passed over with no request
                        // and is not counted.
                        if (user.HasAuthData(authDataType)) {
                            // Reset for each user. A type the switch does not list then leaves it
                            // empty, and the check after the switch skips that user.
                            strAuthDataSetting = "";
                            switch (authDataType) {
                                case CAuthDeviceSetting.AuthDataTypeEnum.Bio:
                                    strAuthDataSetting = "BiometricAuth";
                                    strCardType = "";
                                    // 376 is set first. On version four, GetBioAuthType receives
                                    // it by reference and may replace it along with the device
                                    // type it returns.
                                    intLegth = 376;
                                    if (versionFour)
                                    {
                                        strBiometricAuthDeviceType = GetBioAuthType(ref intLegth); 
                                    }
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Felica:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "Felica";
                                    intLegth = 16;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Mifare:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "Mifare";
                                    intLegth = 16;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Hid:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "Hid";
                                    intLegth = 16;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.MifarePID:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "MifarePid";
                                    intLegth = 16;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.LegicPID:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "LegicPid";
                                    intLegth = 16;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.FelicaLiteS:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "Ssfc";
                                    intLegth = 64;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.FelicaAes:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "FcfGeneral";
                                    intLegth = 64;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.FelicaAesCampus:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "FcfCampus";
                                    intLegth = 64;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Hitag:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "HidIClass";
                                    intLegth = 16;
                                    break;
                                // Multiple sets no length of its own, so intLegth keeps whatever
                                // the previous user or GetBioAuthType left in it. The size written
                                // later then comes from that value or from the attachment builder.
                                case CAuthDeviceSetting.AuthDataTypeEnum.Multiple:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "Multiple";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.FelicaPrivate:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "FelicaPrivate";
                                    intLegth = 16;
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Android:
                                    strAuthDataSetting = "CardAuth";
                                    strCardType = "Android";
                                    // Android data has no fixed size, so the byte count is taken
                                    // from the hex text. For example, 40 characters give 20 bytes.
                                    intLegth = ((user.UserAuthData.AuthData.Length) / 2);
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.ExtraCardType117:
                                    strAuthDataSetting = "CardAuth";
                                    // The card type name is taken from the device's card setting,
                                    // so an extra type is sent under exactly the name configured
                                    // there.
                                    strCardType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
                                    // This 512 is overwritten below, because for extra card types
                                    // the size is always taken from the length of the data.
                                    intLegth = 512;
                                    break;
                            }
                            //紐つき情報が空(ログインID有効のみ登録で、パスワード無し)の場合以外、及び認証キーが空では無い場合。
                            if (!strAuthDataSetting.Equals("") && (user.UserAuthData.AuthData != null && user.UserAuthData.AuthData.Length > 0)) {
                                // DataSizeをセット
                                //登録外カードの場合はカードデータからサイズを取る
                                if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType()) {
                                    // ExtraCardType_117 data carries no checksum here, so its
                                    // character count is used as the byte count. Other extra card
                                    // types are hex text, where the length is halved.
                                    if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_117")) {
                                        //checksumを除くのでデータの文字数がバイト数になる
                                        intLegth = user.UserAuthData.AuthData.Length;
                                    } else {
                                        intLegth = ((user.UserAuthData.AuthData.Length) / 2);
                                    }
                                } else {
                                    // Card data is hex text, two characters per byte, so it is
                                    // padded with 'F' up to twice the fixed byte length for the
                                    // card type. For example, a Felica key of 10 characters
                                    // becomes 32 characters for 16 bytes. Extra card types skip
                                    // the padding because their size comes from the data itself.
                                    user.UserAuthData.AuthData = user.UserAuthData.AuthData.PadRight(intLegth * 2, 'F');
                                }

                                // From device version 5.5, the multiple-reader type is sent under
                                // the name ExtraCardType_143. strCardType keeps that name for the
                                // later users in this loop.
                                if (IsOverVersionCommon(5, 5)) {
                                    if (strCardType == "Multiple") {
                                        strCardType = "ExtraCardType_143";
                                    }
                                }

                                // A random suffix keeps attachment file names apart for users with
                                // the same AuthNo.
                                TmpFile = string.Format(m_strApplicationPath + "\\Systemdata\\data\\authtemp_{0}{1}.bin", user.AuthUserSetting.AuthNo, m_rnd.Next());
                               
                                //2017/4/5ExternalCard対応
                                if (strCardType.Equals("ExtraCardType_117")) {
                                    //添付ファイルを作成する Size変更あり
                                    CMessageUtility.MakeAttachDataFileExtraCardType_117(TmpFile, user.UserAuthData.AuthData, ref intLegth);
                                } else {
                                    //添付ファイルを作成する
                                    CMessageUtility.MakeAttachDataFile(TmpFile, user.UserAuthData.AuthData, ref intLegth);
                                }

                                // 認証データをセットする電文を組み立てる
                                if (versionFour)
                                {
                                    // strArea is rebuilt for each user and stays empty unless the
                                    // caller chose Area2.
                                    string strArea = "";
                                    // SecondArea is added only when Area2 is chosen. Without it
                                    // the element is left out of the request.
                                    if (bioAuthDataArea == DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.BioOptionEnum.Area2) strArea = "<AuthDataArea>SecondArea</AuthDataArea>";
                                    // Placeholder {7}, the area element, comes before
                                    // AuthDataSize. {6} is intLegth after the attachment builder
                                    // may have changed it. For a Felica user on version four, the
                                    // request carries CardAuth, Felica, an empty biometric element
                                    // that is stripped below, and size 16 unless the builder
                                    // changed it.
                                    Req = string.Format("<AppReqSetUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AuthNo>{2}</AuthNo><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><BiometricAuthDeviceType>{5}</BiometricAuthDeviceType>{7}<AuthDataSize>{6}</AuthDataSize><NetworkType>{8}</NetworkType></AppReqSetUserAuthData>",
                                        m_AuthKey, m_LockKey, user.AuthUserSetting.AuthNo, strAuthDataSetting, strCardType, strBiometricAuthDeviceType, intLegth, strArea, m_NetworkType);
                                }
                                else
                                { 
                                    // Devices below version four get no BiometricAuthDeviceType
                                    // and no area element, so bioAuthDataArea has no effect for
                                    // them.
                                    Req = string.Format("<AppReqSetUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AuthNo>{2}</AuthNo><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><AuthDataSize>{5}</AuthDataSize><NetworkType>{6}</NetworkType></AppReqSetUserAuthData>",
                                        m_AuthKey, m_LockKey, user.AuthUserSetting.AuthNo, strAuthDataSetting, strCardType, intLegth, m_NetworkType);
                                }
                                // 認証タイプによってメッセージを変更する
                                if (authDataType == CAuthDeviceSetting.AuthDataTypeEnum.Bio) {
                                    // Both request templates always contain CardType, and the
                                    // version-four one also contains BiometricAuthDeviceType. The
                                    // element that does not apply is removed; for biometric data
                                    // the empty CardType is stripped, and for cards the empty
                                    // biometric element is stripped.
                                    Req = Req.Replace("<CardType></CardType>", "");
                                } else {
                                    // 生体認証
                                    Req = Req.Replace("<BiometricAuthDeviceType></BiometricAuthDeviceType>", "");
                                }

                                attachment = true;
                                myLogger.XmlLog("WriteUserAuthDataVLAN_In", Req);
                                // The temporary key file is sent with the request. The returned
                                // string is the reply that IsAck and GetFault read below.
                                strPath = this.m_Req.Request("AppReqSetUserAuthData", timeout, retry, Req, TmpFile, attachment);
                                m_Response = strPath;
                                myLogger.XmlLog("WriteUserAuthDataVLAN_Out", strPath);
                                myLogger.log(TmpFile, "WriteUserAuthDataVLAN_AttachmentFile", "");

                                // 添付ファイルを削除する
                                try {
                                    // The file is removed before the reply is judged, so accepted
                                    // and rejected users are handled alike here.
                                    if (File.Exists(TmpFile)) {
                                        File.Delete(TmpFile);
                                    }
                                } catch (Exception) { }   // 失敗しても待ち無し

                                // IsAck reads the reply using m_MessageNamespace. Only when it
                                // succeeds is the user counted and logged as set.
                                if (CMessageUtility.IsAck(strPath, m_MessageNamespace)) {
                                    // Counts only users the device acknowledged. Skipped users and
                                    // users with no data are not counted.
                                    acceptedCount++;
                                    myLogger.UserLog(string.Format(GetMessageResource("SetUserAuthData"), user.AuthUserSetting.UserName), "I");
                                } else {
                                    try {
                                        // If GetFault throws, m_Fault keeps whatever it held
                                        // before this call.
                                        m_Fault = CMessageUtility.GetFault(strPath, m_MessageNamespace);
                                    } catch (Exception) { }

                                    string strErrorDetails = "";
                                    if (m_Fault != null) {
                                        // With no fault object, the bracketed details in the log
                                        // line stay empty.
                                        strErrorDetails = m_Fault.detail.Result.ErrorDetails;
                                    }
                                    // The resource text takes the user name as {0}. The appended
                                    // "({1})" adds the device's error details, logged at level E.
                                    myLogger.UserLog(string.Format(GetMessageResource("SetUserAuthData") + "({1})", user.AuthUserSetting.UserName, strErrorDetails), "E");

                                    // The first rejected user stops the whole batch. Users earlier
                                    // in the list stay written on the device, and executedCount
                                    // reports how many were written.
                                    return (false);
                                }
                            }
                        }
                    }
                }
                // Also reached when no user is marked Add or Edit, or when the collection is
                // empty; executedCount is then 0.
                return (true);
            } catch (Exception) {
                // Any exception, including one from building the attachment file, ends the batch
                // with false. executedCount still counts the users accepted before it.
                return (false);
            } finally {
                // executedCount is set here so that it holds the number of accepted users even
                // when the loop ends through an exception or an early false.
                executedCount = acceptedCount;
                try {
                    // The inner delete handles each user's file. This one covers only the last
                    // TmpFile, for example when an exception came between creating it and the
                    // inner delete.
                    if (TmpFile != null && File.Exists(TmpFile)) {
                        File.Delete(TmpFile);
                    }
                } catch (Exception) { }
            }

        }

        //公開ユーザ設定
        public bool WritePublicUserVLAN() {
            // Success is returned without a request when the device lacks public-user support or
            // the auth mode has no public user.
            if (!isSupportPublicUser()) {
                // 本体が対応していないので、スルー
                return (true);
            }

            // The auth mode is read from DeviceDataB02, while the setting sent below comes from
            // DeviceData.
            if (!m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser) {
                //認証モードに公開ユーザが無い場合
                return (true);
            }

            string strPath = null;
            string Req = null;
            int timeout = 0;
            const int retry = 1000;
            bool autoRegist = false;
            bool overWrite = true;
            CUserInfo user = null;
            string strAuthUserSetting = null;
            bool versionFlag = false;

            try {
                // A fresh CUserInfo only carries the setting into GetAuthUserSettingMessage. It is
                // not added to any collection in this method.
                user = new CUserInfo();
                // A copy is sent so that the FaxOnly downgrade below does not change the stored
                // public-user setting.
                user.AuthUserSetting = m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.Copy();
                // UserType is forced to Public on the copy, whatever the stored setting holds.
                user.AuthUserSetting.UserType = "Public";

                //4.1以前(バージョンは4.0)のとき、FunctionLimitは"FaxOnbly"をサポートしていない
                if (m_OapVersion.Major < 4) versionFlag = true;
                else if (m_OapVersion.Major == 4 & m_OapVersion.Minor < 2) versionFlag = true;
                // versionFlag is true for any major version below 4 and for 4.0 and 4.1. On 4.1 a
                // FaxOnly value is sent as Off, while on 4.2 or 5.0 it is sent unchanged.
                if (versionFlag && user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                {
                    user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                }

                // The returned XML fragment is inserted as {4}, between LockKey and NetworkType.
                strAuthUserSetting = CMessageUtility.GetAuthUserSettingMessage(user.AuthUserSetting, m_MessageNamespace, false);

                // Auto and OverWrite are sent as "false" and "true". bool.ToString gives "False"
                // and "True", and ToLower lowercases them.
                Req = string.Format("<AppReqSetUserAuthSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition><LockKey>{3}</LockKey>{4}<NetworkType>{5}</NetworkType></AppReqSetUserAuthSetting>",
                    m_AuthKey, autoRegist.ToString().ToLower(), overWrite.ToString().ToLower(), m_LockKey, strAuthUserSetting, m_NetworkType);
                myLogger.XmlLog("WritePublicUserVLAN_In", Req);
                // Unlike the auth-data writes, this request has no attachment.
                strPath = this.m_Req.Request("AppReqSetUserAuthSetting", timeout, retry, Req);
                m_Response = strPath;
                myLogger.XmlLog("WritePublicUserVLAN_Out", strPath);
                if (CMessageUtility.IsAck(strPath, m_MessageNamespace)) {
                    myLogger.UserLog(GetMessageResource("RegistPublicUserSetting"), "I");
                } else {
                    try {
                        m_Fault = CMessageUtility.GetFault(strPath, m_MessageNamespace);
                    } catch (Exception) { }
                    string strErrorDetails = "";
                    if (m_Fault != null) {
                        strErrorDetails = m_Fault.detail.Result.ErrorDetails;
                    }
                    // Only a generic error is logged here; the fault detail is read but not shown.
                    myLogger.UserLog(GetMessageResource("RegistPublicUserSetting"), "E");

                    return (false);
                }

                return (true);
            } catch (Exception) {
                // Any exception while building or sending the request returns false with no log
                // entry.
                return (false);
            }
        }

        /// <summary>
        /// 複数カードリーディング
        /// </summary>
        /// <param name="strCardType">複数カードリーディングに設定する各カード名</param>
        /// <returns></returns>
        public bool GetPackageUserAuthDataForMultipleCardsVLAN(string strCardType) {
            // The card type argument is only checked after the user and auth-device support
            // checks, so an unsupported device returns true even for a null type.
            if (!isSupportUser()) {
                return (true);
            }
            if (!isSupportAuthDevice()) {
                return (true);
            }

            string strPath = null;
            string Req = null;

            int timeout = 0;
            const int retry = 1000;
            // CERT_IN_HDD, a class constant, sets both the page length and the step between page
            // offsets.
            const int m_intObtainLength = CERT_IN_HDD;   // 一括になんか設定する時に //ServiceMFP.Sendで1秒に100回ログだす遅延が起きるのでそれを防ぐ。

            string strAuthDataSetting = null;

            // The card type is built into the log names, so each card type's requests and replies
            // are logged under their own labels.
            string strlog = "GetPackageUserAuthDataForCardType_{0}In";
            string strlog2 = "GetPackageUserAuthDataForCardType_{0}Out";

            //生体認証は使用しない FALSEで固定
            bool versionFour = false;

            try {
                // 認証デバイスタイプの取得
                if (this.isSupportAuthDeviceCard()) {
                    // strAuthDataSetting is only ever CardAuth here, so this reader never reads
                    // biometric data.
                    strAuthDataSetting = "CardAuth";
                    // An empty or null card type returns success with nothing read.
                    if (strCardType == null || strCardType.Length == 0) { return (true); } //見つからなかったらreturn
                } else {
                    return (true);              //タイプが取れなかったらスルー。
                }

                // Page i starts at offset (i-1)*length+1. With a length of 100, page 3 covers 201
                // to 300, so at most 1000 entries are read.
                for (int i = 1; i <= 10; i++) {   //繰り返し10回
                    // 紐つき情報が空(ログインID有効のみ登録で、パスワード無し)の場合は空。
                    if (!strAuthDataSetting.Equals("") && strCardType.Length > 0) {
                        try {
                            if (versionFour)
                            {
                                Req = string.Format("<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><NetworkType>{5}</NetworkType></AppReqGetPackageUserAuthData>",
                                    this.m_AuthKey, (((i - 1) * m_intObtainLength) + 1), m_intObtainLength, strAuthDataSetting, strCardType,m_NetworkType);
                            }
                            else
                            {
                                Req = string.Format("<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><NetworkType>{5}</NetworkType></AppReqGetPackageUserAuthData>",
                                    this.m_AuthKey, (((i - 1) * m_intObtainLength) + 1), m_intObtainLength, strAuthDataSetting, strCardType, m_NetworkType);

                            }
                            myLogger.XmlLog(string.Format(strlog, strCardType), Req);
                            // No attachment is passed. SetUserPackageAuthDataList parses the page
                            // from the reply string itself.
                            strPath = this.m_Req.Request("AppReqGetPackageUserAuthData", timeout, retry, Req);
                            m_Response = strPath;
                            myLogger.XmlLog(string.Format(strlog2, strCardType), strPath);

                            // 取得結果を確認して、該当ユーザを登録する
                            if (CMessageUtility.IsAck(strPath, m_MessageNamespace)) {
                                // The log adds the page number i, from 1 to 10, not the offset.
                                // Entries are stored under the caller's card type, with an empty
                                // biometric device type.
                                myLogger.UserLog(string.Format(GetMessageResource("GetUserAuthData") + "({0})", i), "I");
                                // A page shorter than the requested length is the last one, so
                                // reading stops. A full page means more may follow.
                                if (CMessageUtility.SetUserPackageAuthDataList(strAuthDataSetting, strCardType, strPath, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, "") < m_intObtainLength) {
                                    break;
                                }
                            } else {
                                // GetFault is not guarded here. If it throws, the catch below
                                // returns false all the same.
                                m_Fault = CMessageUtility.GetFault(strPath, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                // A rejected page ends the read with false. Pages already stored
                                // stay in the collection.
                                return (false);
                            }
                        } catch (Exception) {
                            // A failed page ends the read with false.
                            return (false);
                        }
                    }
                } //10回繰り返し続き

                // Reached after a short page or after ten full pages. In the second case, entries
                // beyond the tenth page are not read.
                return (true);
            } catch (Exception) {
                return (false);
            }
        }

        //ユーザー認証データ取得
        public bool GetUserAuthDataVLAN() {
            if (!isSupportUser()) {
                return (true);
            }
            if (!isSupportAuthDevice()) {
                return (true);
            }


            // 認証デバイスタイプを取得してメンバーに保存する
            getCardType();

            string strPath = null;
            string Req = null;

            int timeout = 0;
            int retry = 1000;

            CUserInfo user = null;
            string strAuthDataSetting = null;

            // Starts empty, so File.Exists in the finally block is false if building the first
            // file name fails.
            string TmpFile = "";

            // attachment stays false for these requests. TmpFile is still passed, and SetAuthData
            // later reads from that path.
            bool attachment = false;
            string m_strFolderName = Path.DirectorySeparatorChar + "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
            string m_strApplicationPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
            m_strApplicationPath += m_strFolderName;

            try {
                // Users come from DeviceDataB02's collection. Their BiometricAuthData and
                // CardAuthData flags decide which users are asked for.
                for (int i = 0; i <= m_Device.DeviceDataB02.Authentication.UserCollection.Count - 1; i++) {
                    user = m_Device.DeviceDataB02.Authentication.UserCollection[i];

                    // 登録されていないなら抜ける
                    strAuthDataSetting = "";
                    // Biometric is checked first, so a user flagged Exist for both gets only
                    // biometric data requested. "Exist".Equals gives false for a null flag, so a
                    // null flag counts as no data.
                    if ("Exist".Equals(user.AuthUserSetting.BiometricAuthData)) {
                        strAuthDataSetting = "BiometricAuth";
                    } else if ("Exist".Equals(user.AuthUserSetting.CardAuthData)) {
                        strAuthDataSetting = "CardAuth";
                    }

                    if (!strAuthDataSetting.Equals("")) {

                        try {
                            // Here AuthNo and the suffix are joined by an underscore, under
                            // Systemdata\Data. For example, AuthNo 12 with suffix 345 gives
                            // authtemp_12_345.bin.
                            TmpFile = string.Format(m_strApplicationPath + "\\Systemdata\\Data\\authtemp_{0}_{1}.bin", user.AuthUserSetting.AuthNo, m_rnd.Next());

                            // 取得した添付ファイルの格納先を作る前にファイルを削除する
                            if (File.Exists(TmpFile)) {
                                File.Delete(TmpFile);
                            }

                            // The request names only AuthNo and the method. No card type or size
                            // is sent.
                            Req = string.Format("<AppReqGetUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><AuthNo>{1}</AuthNo><DeviceAuthMethod>{2}</DeviceAuthMethod><NetworkType>{3}</NetworkType></AppReqGetUserAuthData>",
                                m_AuthKey, user.AuthUserSetting.AuthNo, strAuthDataSetting,m_NetworkType);
                            myLogger.XmlLog("GetUserAuthDataVLAN_In", Req);
                            strPath = this.m_Req.Request("AppReqGetUserAuthData", timeout, retry, Req, TmpFile, attachment);
                            m_Response = strPath;
                            myLogger.XmlLog("GetUserAuthDataVLAN_Out", strPath);
                            myLogger.log(TmpFile, "GetUserAuthData_AttachmentFile", "");

                            //取得結果を確認して、該当ユーザを登録する
                            if (CMessageUtility.IsAck(strPath, m_MessageNamespace)) {
                                // The log line ends with the user's AuthNo in brackets.
                                myLogger.UserLog(string.Format(GetMessageResource("GetUserAuthData") + "({0})", user.AuthUserSetting.AuthNo), "I");
                                // The reply attachment is read into the user before the finally
                                // block deletes it.
                                CMessageUtility.SetAuthData(strPath, m_MessageNamespace, TmpFile, user);
                            } else {
                                m_Fault = CMessageUtility.GetFault(strPath, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                // The finally block below still deletes the attachment before this
                                // false is returned.
                                return (false);
                            }
                        } catch (Exception) {
                            // An exception for one user ends the whole read with false. Users read
                            // earlier keep the data already set on them.
                            return (false);
                        } finally {
                            // 添付ファイルを削除する
                            if (File.Exists(TmpFile)) {
                                File.Delete(TmpFile);
                            }
                        }
                    }
                }
                // Also true when no user has an Exist flag, since then no request is sent.
                return (true);
            } catch (Exception) {
                return (false);
            }

        }

        //ユーザー認証データ一括取得
        public bool GetPackageUserAuthDataVLAN() {
            if (!isSupportUser()) {
                return (true);
            }
            if (!isSupportAuthDevice()) {
                return (true);
            }

            string strPath = null;
            string Req = null;

            int timeout = 0;
            int retry = 1000;
            // The same page length as the other package readers, held here in a local rather than
            // a const.
            int m_intObtainLength = CERT_IN_HDD;

            string strAuthDataSetting = null;
            string strCardType = "";
            string strCardTypeExtraCardType_143 = "";
            string strCardTypeMessage = "";
            string strBioMessage = "";
            // Empty unless the biometric path runs on version four. It is passed to
            // SetUserPackageAuthDataList for every page.
            string strBiometricAuthDeviceType = "";
            // intStartIndex is only the ref argument that GetBioAuthType needs.
            int intStartIndex = 0;
            bool versionFour;
            versionFour = false;
           

            try {

                // 認証デバイスタイプの取得
                if (this.isSupportAuthDeviceBiometric()) {
                    // Biometric support is checked before card support, so a device with both is
                    // read as biometric only.
                    strAuthDataSetting = "BiometricAuth";
                    // The biometric device type is sent only from version four, and only in the
                    // version-four request layout.
                    if (IsOverVersionFour()) {
                        // 生体認証
                        versionFour = true;
                        strBiometricAuthDeviceType = GetBioAuthType(ref intStartIndex); 
                        strBioMessage = string.Format("<BiometricAuthDeviceType>{0}</BiometricAuthDeviceType>", strBiometricAuthDeviceType);
                    }
                } else if (this.isSupportAuthDeviceCard()) {
                    strAuthDataSetting = "CardAuth";
                    // strCardType keeps the device's own name for storing results, while the
                    // request uses strCardTypeExtraCardType_143. For Multiple, the request says
                    // ExtraCardType_143 but the entries are stored under Multiple. This rename
                    // does not depend on the device version.
                    strCardType = this.getCardType();

                    // 複数カードリーダー
                    if ("Multiple".Equals(strCardType)) {
                        strCardTypeExtraCardType_143 = "ExtraCardType_143";
                    } else {
                        strCardTypeExtraCardType_143 = strCardType;
                    }
                    strCardTypeMessage = string.Format("<CardType>{0}</CardType>", strCardTypeExtraCardType_143);
                } else {
                    // Unlike the support checks above, having neither a biometric nor a card
                    // device returns false.
                    return (false);
                }

                //10回繰り返し100件ずつ取得し1000件
                for (int i = 1; i <= 10; i++) {
                    // 紐つき情報が空(ログインID有効のみ登録で、パスワード無し)の場合は空。
                    if (!strAuthDataSetting.Equals("")) {
                        try {
                            if (versionFour)
                            {
                                // Only one of the CardType and biometric fragments is non-empty,
                                // depending on which auth device was found.
                                Req = string.Format("<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition><DeviceAuthMethod>{3}</DeviceAuthMethod>{4}{5}<NetworkType>{6}</NetworkType></AppReqGetPackageUserAuthData>",
                                    this.m_AuthKey, (((i - 1) * m_intObtainLength) + 1), m_intObtainLength, strAuthDataSetting, strCardTypeMessage, strBioMessage, m_NetworkType);
                            }
                            else
                            {
                                // Card devices always use this layout, since versionFour is only
                                // set on the biometric path. Below version four, a biometric read
                                // also uses it, with an empty CardType element and no biometric
                                // device type.
                                Req = string.Format("<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><NetworkType>{5}</NetworkType></AppReqGetPackageUserAuthData>",
                                    this.m_AuthKey, (((i - 1) * m_intObtainLength) + 1), m_intObtainLength, strAuthDataSetting, strCardTypeExtraCardType_143, m_NetworkType);

                            }
                            myLogger.XmlLog("GetPackageUserAuthDataVLAN_In", Req);
                            strPath = this.m_Req.Request("AppReqGetPackageUserAuthData", timeout, retry, Req);
                            m_Response = strPath;
                            myLogger.XmlLog("GetPackageUserAuthDataVLAN_Out", strPath);

                            if (CMessageUtility.IsAck(strPath, m_MessageNamespace)) {
                                myLogger.UserLog(string.Format(GetMessageResource("GetUserAuthData") + "({0})", i), "I");

                                // A short page means the end of the data. At most 10 pages are
                                // read, for example 1000 entries at 100 per page.
                                if (CMessageUtility.SetUserPackageAuthDataList(strAuthDataSetting, strCardType, strPath, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, strBiometricAuthDeviceType) < m_intObtainLength) {
                                    break;
                                }
                            } else {
                                // A rejected page ends the read with false. Pages already stored
                                // stay in the collection.
                                m_Fault = CMessageUtility.GetFault(strPath, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                return (false);
                            }
                        } catch (Exception) {
                            // A failed page ends the read with false.
                            return (false);
                        }
                    }
                }
                // Returns true once paging stops without a rejection, including when the first
                // page is already short.
                return (true);
            } catch (Exception) {
                return (false);
            }
        }

        /// <summary>
        /// カードタイプ２用の機器認証データを取ります
        /// UserCollection にデータが格納されるので注意。
        /// </summary>
        public bool GetPackageUserAuthDataForCardType2VLAN() {
            if (!isSupportUser()) {
                return (true);
            }
            if (!isSupportAuthDevice()) {
                return (true);
            }

            string strPath = null;
            string Req = null;

            int timeout = 0;
            const int retry = 1000;
            const int m_intObtainLength = CERT_IN_HDD;   // 一括になんか設定する時に //ServiceMFP.Sendで1秒に100回ログだす遅延が起きるのでそれを防ぐ。

            string strAuthDataSetting = null;
            string strCardType2 = "Felica";   //ext_Java API バックアップユーティリティを読んで、Feliver使ってるのでデフォルトを「Felica」にしている。

            bool versionFour = false;
            try {
                // 認証デバイスタイプの取得
                if (this.isSupportAuthDeviceCard()) {
                    strAuthDataSetting = "CardAuth";
                    strCardType2 = this.getCardType2();
                    // The Felica default is replaced by getCardType2. An empty result returns
                    // success with nothing read.
                    if (strCardType2 == null || strCardType2.Length == 0) { return (true); } //見つからなかったらreturn
                } else {
                    return (true);              //タイプが取れなかったらスルー。
                }

                // Offsets follow the same pattern as the other package readers: (i-1) times the
                // page length plus one, over at most ten pages.
                for (int i = 1; i <= 10; i++) {   //繰り返し10回

                    // 紐つき情報が空(ログインID有効のみ登録で、パスワード無し)の場合は空。
                    if (!strAuthDataSetting.Equals("") && strCardType2.Length > 0) {
                        try {

                            if (versionFour)
                            {
                                Req = string.Format("<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><NetworkType>{5}</NetworkType></AppReqGetPackageUserAuthData>",
                                    this.m_AuthKey, (((i - 1) * m_intObtainLength) + 1), m_intObtainLength, strAuthDataSetting, strCardType2, m_NetworkType);
                            }
                            else
                            {
                                Req = string.Format("<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><NetworkType>{5}</NetworkType></AppReqGetPackageUserAuthData>",
                                    this.m_AuthKey, (((i - 1) * m_intObtainLength) + 1), m_intObtainLength, strAuthDataSetting, strCardType2, m_NetworkType);

                            }
                            myLogger.XmlLog("GetPackageUserAuthDataForCardType2VLAN_In", Req);
                            strPath = this.m_Req.Request("AppReqGetPackageUserAuthData", timeout, retry, Req);
                            m_Response = strPath;
                            myLogger.XmlLog("GetPackageUserAuthDataForCardType2VLAN_Out", strPath);

                            // 取得結果を確認して、該当ユーザを登録する
                            if (CMessageUtility.IsAck(strPath, m_MessageNamespace)) {
                                // Results are stored under the card type from getCardType2, with
                                // an empty biometric device type.
                                myLogger.UserLog(string.Format(GetMessageResource("GetUserAuthData") + "({0})", i), "I");
                                // A page shorter than requested ends the loop. A full page asks
                                // for the next offset.
                                if (CMessageUtility.SetUserPackageAuthDataList(strAuthDataSetting, strCardType2, strPath, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, "") < m_intObtainLength) {
                                    break;
                                }
                            } else {
                                // GetFault is not guarded. If it throws, the empty catch below
                                // swallows it, and the loop asks for the next page instead of
                                // returning false.
                                m_Fault = CMessageUtility.GetFault(strPath, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                return (false);
                            }
                        } catch (Exception) {
                            // 無いもしない
                        }
                    }
                } //10回繰り返し続き

                // Because of the empty catch, a page that threw is skipped, so true can come back
                // after some pages failed.
                return (true);
            } catch (Exception) {
                return (false);
            }

        }
    }
}
