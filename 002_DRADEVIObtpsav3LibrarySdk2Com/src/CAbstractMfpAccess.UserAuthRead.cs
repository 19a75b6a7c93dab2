/*
 * Reads user authentication data from the device into the model under
 * m_Device.DeviceDataB02.Authentication, using OpenAPI XML requests sent through m_Req. Small
 * helpers inspect the stored authentication device settings (biometric or card mode, card types,
 * track type), and the readers use them to decide which requests to build. GetUserAuthSetting
 * fills UserCollection page by page. The per-user readers loop over the users already in
 * UserCollection, so the user list must be read before them. Each request stores its reply in
 * m_Response, a negative reply stores m_Fault before the method returns, and request packets are
 * logged with the AuthKey masked.
 */
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.Windows.Forms;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using AuthDataTypeEnum = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using System.IO;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// MFPアクセス抽象クラス
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// FeliCaタイプカードを使用できるかどうか
        /// </summary>
        /// <returns></returns>
        protected bool IsType1CardFelica()
        {
            // Delegates to the permanent auth device setting, so the answer comes from data
            // already held in m_Device and no request is sent.
            return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFeliCaTypeCard();
        }

        /// <summary>
        /// バイオメトリクスタイプを取得する。
        /// </summary>
        /// <returns></returns>
        protected string GetBioType()
        {
            // Returns the stored biometric device type string as it is, with no check on its
            // value.
            return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
        }

        /// <summary>
        /// 指静脈認証機能種別情報があるか
        /// </summary>
        protected bool isSupportAuthDeviceBiometric()
        {
            // True only when DeviceAuthMethod equals "BiometricAuth" exactly, and the comparison
            // is case-sensitive. Null or empty gives false before Equals is called, so a missing
            // setting does not throw here.
            string strAuthDeviceMethod = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            if (strAuthDeviceMethod == null || strAuthDeviceMethod.Equals(""))
            {
                return false;
            }

            if (strAuthDeviceMethod.Equals("BiometricAuth"))
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// カード認証機能有効
        /// </summary>
        protected bool isSupportAuthDeviceCard()
        {
            // Same check as isSupportAuthDeviceBiometric, but for "CardAuth". Because
            // DeviceAuthMethod is one string, at most one of the two can be true.
            string strAuthDeviceMethod = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            if (strAuthDeviceMethod == null || strAuthDeviceMethod.Equals(""))
            {
                return false;
            }

            if (strAuthDeviceMethod.Equals("CardAuth"))
            {
                return true;
            }
            return false;
        }

        ///<summary>
        /// カード種別情報２があるか
        ///</summary>
        ///<returns></returns>
        protected bool isSupportAuthDeviceCard2()
        {
            // True only in card mode when CardType2 has at least one character. For example,
            // "CardAuth" with CardType2 "" gives false, and "BiometricAuth" gives false whatever
            // CardType2 holds.
            string strAuthDeviceMethod = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            if (strAuthDeviceMethod == null || strAuthDeviceMethod.Equals(""))
            {
                return false;
            }

            if (strAuthDeviceMethod.Equals("CardAuth"))
            {
                // Null is tested before Length, so a missing CardType2 returns false instead of
                // throwing.
                if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 == null ||
                    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.Length == 0)
                {
                    return false;
                }
                return true;
            }
            return false;
        }

        /// <summary>
        /// カード種別情報を取得する。
        /// </summary>
        /// <returns></returns>
        protected string getCardType()
        {
            // Returns CardType only when DeviceAuthMethod is "CardAuth". Null, empty,
            // "BiometricAuth" or any other value gives "". The CardType value itself is returned
            // as stored, without being replaced by "".
            string strAuthDeviceMethod = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            if (strAuthDeviceMethod == null || strAuthDeviceMethod.Equals(""))
            {
                return "";
            }

            if (strAuthDeviceMethod.Equals("BiometricAuth"))
            {
                return "";
            }
            else if (strAuthDeviceMethod.Equals("CardAuth"))
            {
                return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            }
            return "";
        }

        /// <summary>
        /// カード種別情報２を取得する。
        /// </summary>
        /// <returns></returns>
        protected string getCardType2()
        {
            // Mirrors getCardType for CardType2. GetPackageUserAuthDataForCardType2 and
            // GetUserAuthDataForCardType2 treat a null or empty result as nothing to read.
            string strAuthDeviceMethod = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            if (strAuthDeviceMethod == null || strAuthDeviceMethod.Equals(""))
            {
                return "";
            }

            if (strAuthDeviceMethod.Equals("BiometricAuth"))
            {
                return "";
            }
            else if (strAuthDeviceMethod.Equals("CardAuth"))
            {
                return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            }
            return "";
        }

        /// <summary>
        /// カード認証に使用できるかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportTrack()
        {
            // Any TrackType other than "None" counts as usable, including "Password". TrackType
            // must be non-null, because Equals is called on it directly.
            string strAuthMode = m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType;
            if (strAuthMode.Equals("None"))
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// パスワードのみが識別子かどうか
        /// </summary>
        /// <returns></returns>
        protected bool isTrackTypePasswordOnly()
        {
            // Exact, case-sensitive match on "Password". For this same value isSupportTrack still
            // returns true.
            string strAuthMode = m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType;
            if (strAuthMode.Equals("Password"))
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// カードの種類からカードデータ識別情報Enumを取得
        /// </summary>
        /// <param name="sInputCardType"></param>
        /// <returns></returns>
        protected AuthDataTypeEnum GetAuthDataType(string sInputCardType)
        {
            // None is the result for any card type string that matches none of the branches below.
            AuthDataTypeEnum edata = AuthDataTypeEnum.None;
            // Both sides are upper-cased, so "felica", "FELICA" and "Felica" all give
            // FelicaCardUID. The input must not be null, because ToUpper is called on it.
            if (sInputCardType.ToUpper() == "Felica".ToUpper())
            {
                edata = AuthDataTypeEnum.FelicaCardUID;
            }
            else if (sInputCardType.ToUpper() == "Mifare".ToUpper())
            {
                edata = AuthDataTypeEnum.MifareCardUID;
            }
            else if (sInputCardType.ToUpper() == "Hid".ToUpper())
            {
                edata = AuthDataTypeEnum.HitachiHidCardUID;
            }
            else if (sInputCardType.ToUpper() == "FcfGeneral".ToUpper())
            {
                edata = AuthDataTypeEnum.FcfGeneralPurposeCardUID;
            }
            else if (sInputCardType.ToUpper() == "FcfCampus".ToUpper())
            {
                edata = AuthDataTypeEnum.FcfCampusCardUID;
            }
            else if (sInputCardType.ToUpper() == "Ssfc".ToUpper())
            {
                edata = AuthDataTypeEnum.SsfcCardUID;
            }
            else if (sInputCardType.ToUpper() == "MifarePid".ToUpper())
            {
                edata = AuthDataTypeEnum.MifareCsidStationNo;
            }
            else if (sInputCardType.ToUpper() == "LegicPid".ToUpper())
            {
                edata = AuthDataTypeEnum.LegicPidStationNo;
            }
            else if (sInputCardType.ToUpper() == "HidIClass".ToUpper())
            {
                // Every branch except the last compares the whole string, so "HidIClass" is not
                // caught by the earlier "Hid" branch.
                edata = AuthDataTypeEnum.HidIClassCardUIDLowerBit16;
            }
            else if (sInputCardType.ToUpper() == "FelicaPrivate".ToUpper())
            {
                edata = AuthDataTypeEnum.FelicaPlain16ByteCardID;
            }
            else if (sInputCardType.ToUpper() == "Multiple".ToUpper())
            {
                // "Multiple" maps to MultipleCard here. GetPackageUserAuthData sends
                // "ExtraCardType_143" in its place, and that string would map to Custom if passed
                // to this method.
                edata = AuthDataTypeEnum.MultipleCard;
            }
            else if (sInputCardType.ToUpper() == "Android".ToUpper())
            {
                edata = AuthDataTypeEnum.Android;
            }
            else if (sInputCardType.ToUpper().Contains("ExtraCardType".ToUpper()))
            {
                // Reached only through a substring test: any name containing "ExtraCardType" in
                // any case, for example "ExtraCardType_143", becomes Custom. The test comes last,
                // so the exact names above take precedence.
                edata = AuthDataTypeEnum.Custom;
            }

            return edata;
        }

        /// <summary>
        /// ログ出力用に認証キーを伏せた電文を返す。
        /// </summary>
        /// <param name="sPacket">電文</param>
        /// <returns>認証キーを伏せた電文</returns>
        private string MaskAuthKeyForLog(string sPacket)
        {
            // An empty packet or an empty key leaves the text unchanged. This also keeps Replace
            // from receiving an empty search string, which it rejects with an exception.
            if (string.IsNullOrEmpty(sPacket) || string.IsNullOrEmpty(m_AuthKey))
            {
                return sPacket;
            }
            // Every occurrence of the key text is replaced, not only the one inside AuthKey. For
            // example, key "k1" in "<AuthKey>k1</AuthKey>" is logged as
            // "<AuthKey>********</AuthKey>".
            return sPacket.Replace(m_AuthKey, "********");
        }

        /// <summary>
        /// ユーザ認証情報を取得する。
        /// </summary>
        /// <returns>成功／失敗</returns>
        public bool GetUserAuthSetting()
        {
            // Returns true when user management is not supported, so callers treat a skipped read
            // as success.
            if (isSupportUser() == false)
            {
                return true; // 認証機能がない場合は処理スキップ
            }
            //	送信要求電文
            String sRequestPacket = null;
            //	受信応答電文
            String sResponsePacket = null;

            //	通信方式
            int iCommunicationType = 0;

            //	タイムアウト(ms)
            int iTimeout = 1000;
            //for PJP2-83948【マルチカード】ユーザーリスト取得処理の要求数を、装置内HDDの格納最大件数（100件）とする
            int iReqValue = 100;
            // iOffset is added to every requested Start. It becomes 30000 only in the
            // external-server branch below.
            int iOffset = 0;
            // Passed to SetUserList to choose how users are parsed. It is set from the version
            // checks below.
            bool isHigherThanAPISDK7_18 = false;

            try
            {
                // The offset applies when AuthType is "DeviceAndExtServer" and either
                // IsOverVersionCommon(6, 0) is false or IsOverVersionCommon(51, 0) is true. In all
                // other cases the range starts at 1.
                if ("DeviceAndExtServer".Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType) &&
                    (!(IsOverVersionCommon(6, 0)) || IsOverVersionCommon(51, 0)))
                {
                    iOffset = 30000;
                }
                // True only when IsOverVersionCommon(7, 19) holds and IsOverVersionCommon(51, 0)
                // does not, so versions from 51 upward are excluded even though they pass the
                // first check.
                if (IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0))
                {
                    isHigherThanAPISDK7_18 = true;
                }
                // Reads at most PACKAGEDATA_COUNT pages of 100 users. Start is (i - 1) * 100 + 1 +
                // iOffset: page 1 asks for 1 to 100 and page 2 for 101 to 200, or 30001 and 30101
                // when the offset applies.
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    //	OpenAPIリクエスト
                    sRequestPacket = "<AppReqGetUserAuthSetting><OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo><UserListCondition><UserType>User</UserType><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1 + iOffset) + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition><BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword></UserListCondition></AppReqGetUserAuthSetting>";
    
                    // The request is logged only after MaskAuthKeyForLog has replaced the key.
                    myLogger.XmlLog("GetUserAuthSetting_In", MaskAuthKeyForLog(sRequestPacket));

                    // Uses communication type 0 and a 1000 ms timeout. m_Response keeps the latest
                    // reply, so after the loop it holds the last page's reply.
                    sResponsePacket = m_Req.Request("AppReqGetUserAuthSetting", iCommunicationType, iTimeout, sRequestPacket);
                    m_Response = sResponsePacket;

                    myLogger.XmlLog("GetUserAuthSetting_Out", sResponsePacket);

                    //	正常応答の場合
                    if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                    {
                        // SetUserList stores the page into UserCollection and returns the number
                        // of users it took from this reply. The version flags passed here select
                        // the parsing variant.
                        int iGetCount = CMessageUtility.SetUserList(sResponsePacket, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, IsOverVersionCommon(5, 0), m_AppOption, isHigherThanAPISDK7_18);
                        myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "I");

                        // A short page means the list is exhausted. A page of exactly 100 triggers
                        // one more request, which may return zero users, and the loop also ends
                        // after PACKAGEDATA_COUNT pages in any case.
                        if (iGetCount < iReqValue)
                        {
                            break;
                        }
                    }
                    //	異常応答の場合
                    else
                    {
                        // m_Fault keeps the parsed fault for callers, and no further pages are
                        // requested.
                        m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                        myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");

                        // In DeviceAndExtServer mode a negative reply still returns true, so the
                        // read counts as successful with whatever pages were stored before it.
                        if ("DeviceAndExtServer".Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType))
                        {
                            return true;
                        }
                        return false;
                    }
                }
                return true;
            }
            catch (Exception ex)
            {
                // Any exception, whether from the request, a parser or a helper, becomes false.
                return false;
            }
        }

        /// <summary>
        /// 公用ユーザ認証情報を取得する
        /// </summary>
        /// <returns>成功／失敗</returns>
        public bool GetPublicUserAuthSetting()
        {
            // Returns true without a request when a public user cannot be registered.
            if (isSupportPublicUser() == false)
            {
                return true; // 公用ユーザが登録できない場合は処理スキップ
            }
            //	送信要求電文
            String sRequestPacket = null;
            //	受信応答電文
            String sResponsePacket = null;

            //	通信方式
            int iCommunicationType = 0;

            //	タイムアウト(ms)
            int iTimeout = 1000;
            bool isHigherThanAPISDK7_18 = false;

            try
            {
                // This flag depends on m_OapVersion.Major alone: majors from 5 to 50 and from 52
                // upward give true, while 51 and anything below 5 give false. This rule differs
                // from the one in GetUserAuthSetting.
                if ((m_OapVersion.Major >= 5) && !(m_OapVersion.Major == 51))
                {
                    isHigherThanAPISDK7_18 = true;
                }
                else
                {
                    isHigherThanAPISDK7_18 = false;
                }
                //	OpenAPIリクエスト
                sRequestPacket = "<AppReqGetUserAuthSetting><OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo>" + "<UserListCondition><UserType>Public</UserType><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>1</Start><Length>1</Length></OffsetRange></ObtainCondition><BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword></UserListCondition></AppReqGetUserAuthSetting>";

                // Requests only the first public user (Start 1, Length 1), with no paging.
                myLogger.XmlLog("GetPublicUserAuthSetting_In", MaskAuthKeyForLog(sRequestPacket));

                sResponsePacket = m_Req.Request("AppReqGetUserAuthSetting", iCommunicationType, iTimeout, sRequestPacket);
                m_Response = sResponsePacket;

                myLogger.XmlLog("GetPublicUserAuthSetting_Out", sResponsePacket);

                //	正常応答の場合
                if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                {
                    // AuthSetting is passed by ref, so SetPublicUser can replace that object
                    // inside the model, not only change its fields.
                    CMessageUtility.SetPublicUser(sResponsePacket, m_MessageNamespace, ref m_Device.DeviceDataB02.Authentication.AuthSetting, m_AppOption, isHigherThanAPISDK7_18);
                    myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "I");
                }
                //	異常応答の場合
                else
                {
                    m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "E");
                    // Unlike GetUserAuthSetting, a negative reply here returns false in every auth
                    // mode.
                    return false;
                }
                return true;
            }
            catch (Exception ex)
            {
                return false;
            }
        }

        /// <summary>
        /// ユーザ認証データを取得する
        /// (PackageAPI選択式)
        /// </summary>
        /// <returns>成功／失敗</returns>
        public bool GetPackageUserAuthData()
        {
            // Either skip condition, no user support or no auth device, returns true without any
            // request.
            if (isSupportUser() == false)
            {
                return true; // 認証機能がない場合は処理スキップ
            }
            if (isSupportAuthDevice() == false)
            {
                return true; // 認証デバイスがない場合は処理スキップ
            }
            //	送信要求電文
            String sRequestPacket = null;
            //	受信応答電文
            String sResponsePacket = null;
            //	通信方式
            int iCommunicationType = 0;
            //	タイムアウト(ms)
            int iTimeout = 1000;
            //for PJP2-83948【マルチカード】ユーザーリスト取得処理の要求数を、装置内HDDの格納最大件数（100件）とする
            int iReqValue = CERT_IN_HDD;

            string strAuthDeviceMethod = null;
            // strCardType keeps the stored card type for the parser, while strCustomCardType is
            // what goes into the request. The two differ only for "Multiple".
            string strCardType = "";
            string strCustomCardType = "";
            string strCardType1 = "";
            // Stays empty unless the version-four branch fills it, and it is passed to the parser
            // as it is.
            string strBioDeviceType = "";
            string strBioDeviceType1 = "";
            // Filled by GetBioAuthType through its ref parameter.
            int iBioDeviceForSdk = 0;
            bool isHigherThanAPISDK4 = false;

            try
            {
                // Biometric mode is checked before card mode, but since DeviceAuthMethod is one
                // string only one branch can match.
                if (isSupportAuthDeviceBiometric())
                {
                    strAuthDeviceMethod = "BiometricAuth";
                    // On devices that pass IsOverVersionFour, the request carries a
                    // BiometricAuthDeviceType element. Otherwise the older request form is used,
                    // with an empty CardType element.
                    if (IsOverVersionFour())
                    {
                        isHigherThanAPISDK4 = true;
                        strBioDeviceType = GetBioAuthType(ref iBioDeviceForSdk);
                        strBioDeviceType1 = "<BiometricAuthDeviceType>" + strBioDeviceType + "</BiometricAuthDeviceType>";
                    }
                }
                else if (isSupportAuthDeviceCard())
                {
                    strAuthDeviceMethod = "CardAuth";
                    strCardType = getCardType();
                    // "Multiple" is sent as "ExtraCardType_143". Every other card type is sent
                    // unchanged, and a null type concatenates as an empty element.
                    if ("Multiple".Equals(strCardType))
                    {
                        strCustomCardType = "ExtraCardType_143";
                    }
                    else
                    {
                        strCustomCardType = strCardType;
                    }
                    strCardType1 = "<CardType>" + strCustomCardType + "</CardType>";
                }
                else
                {
                    // When the device is in neither biometric nor card mode this returns false,
                    // unlike the two skip checks above, which return true.
                    return false;
                }

                // Pages work as in GetUserAuthSetting, but without an offset and with CERT_IN_HDD
                // users per page, so Start is (i - 1) * CERT_IN_HDD + 1.
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    if (!(strAuthDeviceMethod.Equals("")))
                    {
                        try
                        {
                            //	OpenAPIリクエスト
                            if (isHigherThanAPISDK4)
                            {
                                // Used only in the biometric path on version-four devices. There
                                // strCardType1 is empty, so DeviceAuthMethod is followed only by
                                // BiometricAuthDeviceType.
                                sRequestPacket = "<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey
                                + "</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1)
                                + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition>"
                                + "<DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod>" + strCardType1 + strBioDeviceType1 + "</AppReqGetPackageUserAuthData>";
                            }
                            else
                            {
                                // Used for card mode and for biometric mode on older devices. In
                                // the biometric case strCustomCardType is "", which gives an empty
                                // CardType element.
                                sRequestPacket = "<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey
                                    + "</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1)
                                    + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition>"
                                    + "<DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod><CardType>" + strCustomCardType + "</CardType></AppReqGetPackageUserAuthData>";
                            }

                            myLogger.XmlLog("GetPackageUserAuthData_In", MaskAuthKeyForLog(sRequestPacket));

                            // Each page is a separate request. An exception from this call is
                            // caught by the inner catch and ends the read with false.
                            sResponsePacket = m_Req.Request("AppReqGetPackageUserAuthData", iCommunicationType, iTimeout, sRequestPacket);
                            m_Response = sResponsePacket;

                            myLogger.XmlLog("GetPackageUserAuthData_Out", sResponsePacket);

                            //	正常応答の場合
                            if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                            {
                                myLogger.UserLog(GetMessageResource("GetUserAuthData") + "(" + i + ")", "I");
                                // The parser receives the stored strCardType, for example
                                // "Multiple" rather than "ExtraCardType_143", together with the
                                // biometric device type and UserCollection. It returns the count
                                // that drives the paging.
                                int iGetCount = CMessageUtility.SetUserPackageAuthDataList(strAuthDeviceMethod
                                    , strCardType
                                    , sResponsePacket, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, strBioDeviceType);

                                // A short page ends the loop, as in GetUserAuthSetting.
                                if (iGetCount < iReqValue)
                                {
                                    break;
                                }
                            }
                            //	異常応答の場合
                            else
                            {
                                // A negative reply ends the whole read with false. Pages already
                                // stored in UserCollection are not removed here.
                                m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                return false;
                            }
                        }
                        catch (Exception ex)
                        {
                            // The inner catch returns false directly, so an exception on one page
                            // stops all later pages.
                            return false;
                        }
                    }
                }

                return true;

            }
            catch (Exception ex)
            {
                return false;
            }
        }

        /// <summary>
        /// ユーザ認証データ（カード種別情報２）を取得する。
        /// (PackageAPI選択式)
        /// </summary>
        /// <returns></returns>
        public bool GetPackageUserAuthDataForCardType2()
        {
            if (isSupportUser() == false)
            {
                return true; // 認証機能がない場合は処理スキップ
            }
            if (isSupportAuthDevice() == false)
            {
                return true; // 認証デバイスがない場合は処理スキップ
            }
            // "Felica" is only a starting value. It is replaced by getCardType2 before any request
            // is built.
            string strCardType2 = "Felica";

            //    送信要求電文
            String sRequestPacket = null;
            //    受信応答電文
            String sResponsePacket = null;

            //    通信方式
            int iCommunicationType = 0;

            //    タイムアウト(ms)
            int iTimeout = 1000;

            //for PJP2-83948【マルチカード】ユーザーリスト取得処理の要求数を、装置内HDDの格納最大件数（100件）とする
            int iReqValue = 100;

            string strAuthDeviceMethod = null;
            bool isHigherThanAPISDK4 = false;

            try
            {
                // Only card mode is read. Any other mode, or an empty CardType2, returns true
                // because there is nothing extra to fetch.
                if (isSupportAuthDeviceCard())
                {
                    strAuthDeviceMethod = "CardAuth";
                    strCardType2 = getCardType2();
                    if (strCardType2 == null || strCardType2.Length == 0)
                    {
                        return true;
                    }
                }
                else
                {
                    return true;
                }

                // Pages hold 100 users each, with Start at (i - 1) * 100 + 1.
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    if (!(strAuthDeviceMethod.Equals("")) && strCardType2.Length > 0)
                    {
                        try
                        {
                            //    OpenAPIリクエスト
                            if (isHigherThanAPISDK4)
                            {
                                // Both branches send the same packet: DeviceAuthMethod CardAuth,
                                // with CardType set to the CardType2 value.
                                sRequestPacket = "<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey
                                + "</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1)
                                + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition>"
                                + "<DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod><CardType>" + strCardType2 + "</CardType></AppReqGetPackageUserAuthData>";
                            }
                            else
                            {
                                sRequestPacket = "<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey
                                    + "</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1)
                                    + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition>"
                                    + "<DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod><CardType>" + strCardType2 + "</CardType></AppReqGetPackageUserAuthData>";
                            }

                            myLogger.XmlLog("GetPackageUserAuthDataForCardType2In", MaskAuthKeyForLog(sRequestPacket));

                            // Uses the same package API as GetPackageUserAuthData; only the card
                            // type sent differs.
                            sResponsePacket = m_Req.Request("AppReqGetPackageUserAuthData", iCommunicationType, iTimeout, sRequestPacket);
                            m_Response = sResponsePacket;

                            myLogger.XmlLog("GetPackageUserAuthDataForCardType2_Out", sResponsePacket);

                            //    正常応答の場合
                            if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                            {
                                myLogger.UserLog(GetMessageResource("GetUserAuthData") + "(" + i + ")", "I");
                                // The parser receives CardType2 as the card type and an empty
                                // biometric device type.
                                int iGetCount = CMessageUtility.SetUserPackageAuthDataList(strAuthDeviceMethod
                                    , strCardType2
                                    , sResponsePacket, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, "");

                                // A short page ends the loop, and a full page of 100 asks for the
                                // next one.
                                if (iGetCount < iReqValue)
                                {
                                    break;
                                }
                            }
                            //    異常応答の場合
                            else
                            {
                                // The fault is stored and the read stops, returning false.
                                m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                return false;
                            }
                        }
                        catch (Exception ex)
                        {
                            // An exception on any page returns false immediately.
                            return false;
                        }
                    }
                }

                return true;

            }
            catch (Exception ex)
            {
                return false;
            }
        }

        /// <summary>
        /// ユーザ認証データ（指定された認証デバイスカード）を取得する
        /// (PackageAPI選択式)
        /// </summary>
        /// <param name="strCardType">カード種別情報</param>
        /// <returns>成功／失敗</returns>
        public bool GetPackageUserAuthDataForMultipleCards(string strCardType)
        {
            // The caller supplies the card type to read. Otherwise this follows
            // GetPackageUserAuthDataForCardType2, with CERT_IN_HDD users per page.
            if (isSupportUser() == false)
            {
                return true; // 認証機能がない場合は処理スキップ
            }
            if (isSupportAuthDevice() == false)
            {
                return true; // 認証デバイスがない場合は処理スキップ
            }
            //	送信要求電文
            String sRequestPacket = null;
            //	受信応答電文
            String sResponsePacket = null;

            //	通信方式
            int iCommunicationType = 0;

            //	タイムアウト(ms)
            int iTimeout = 1000;

            //for PJP2-83948【マルチカード】ユーザーリスト取得処理の要求数を、装置内HDDの格納最大件数（100件）とする
            int iReqValue = CERT_IN_HDD;

            string strAuthDeviceMethod = null;
            bool isHigherThanAPISDK4 = false;
            // Log names include the card type. For example, "Felica" gives
            // "GetPackageUserAuthDataForCardType_FelicaIn" and
            // "GetPackageUserAuthDataForCardType_FelicaOut".
            string sLogIn = "GetPackageUserAuthDataForCardType_{0}In";
            string sLogOut = "GetPackageUserAuthDataForCardType_{0}Out";
            try
            {
                // Requires card mode. A null or empty strCardType returns true without sending any
                // request.
                if (isSupportAuthDeviceCard())
                {
                    strAuthDeviceMethod = "CardAuth";
                    if (strCardType == null || strCardType.Length == 0)
                    {
                        return true;
                    }
                }
                else
                {
                    return true;
                }

                // Start is (i - 1) * CERT_IN_HDD + 1, so each page follows on from the previous
                // one.
                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
                    if (!(strAuthDeviceMethod.Equals("")) && strCardType.Length > 0)
                    {
                        try
                        {
                            //	OpenAPIリクエスト
                            if (isHigherThanAPISDK4)
                            {
                                sRequestPacket = "<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey
                                + "</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1)
                                + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition>"
                                + "<DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod><CardType>" + strCardType + "</CardType></AppReqGetPackageUserAuthData>";
                            }
                            else
                            {
                                sRequestPacket = "<AppReqGetPackageUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey
                                    + "</AuthKey></OperatorInfo><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((i - 1) * iReqValue + 1)
                                    + "</Start><Length>" + iReqValue + "</Length></OffsetRange></ObtainCondition>"
                                    + "<DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod><CardType>" + strCardType + "</CardType></AppReqGetPackageUserAuthData>";
                            }

                            myLogger.XmlLog(string.Format(sLogIn, strCardType), MaskAuthKeyForLog(sRequestPacket));

                            sResponsePacket = m_Req.Request("AppReqGetPackageUserAuthData", iCommunicationType, iTimeout, sRequestPacket);
                            m_Response = sResponsePacket;

                            myLogger.XmlLog(string.Format(sLogOut, strCardType), sResponsePacket);

                            //	正常応答の場合
                            if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                            {
                                myLogger.UserLog(GetMessageResource("GetUserAuthData") + "(" + i + ")", "I");
                                // The parser receives the caller's card type unchanged, with an
                                // empty biometric device type.
                                int iGetCount = CMessageUtility.SetUserPackageAuthDataList(strAuthDeviceMethod
                                    , strCardType
                                    , sResponsePacket, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, "");

                                if (iGetCount < iReqValue)
                                {
                                    break;
                                }
                            }
                            //	異常応答の場合
                            else
                            {
                                m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                return false;
                            }
                        }
                        catch (Exception ex)
                        {
                            // An exception on any page returns false and stops the loop.
                            return false;
                        }
                    }
                }
                return true;
            }
            catch (Exception ex)
            {
                return false;
            }
        }

        /// <summary>
        /// ユーザ認証データを取得する PackageAPI対応済
        /// </summary>
        /// <returns>成功／失敗</returns>
        public bool GetUserAuthDataSelect()
        {
            // In PKI mode the authentication data read is skipped and reported as success.
            if (IsPKIModeDev() == true)
            {
                return true;
            }

            // m_SupportApiList decides the path. The package API reads many users per request,
            // while the fallback sends one request per user already in UserCollection.
            if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
            {
                return GetPackageUserAuthData();
            }

            return GetUserAuthData();
        }

        ///<summary>
        /// ユーザ認証データ（カード種別情報２）を取得する。（PackageAPI対応済）
        ///</summary>
        ///<returns></returns>
        public bool GetUserAuthDataSelectForCardType2()
        {
            // Same PKI skip and API choice as GetUserAuthDataSelect, but for CardType2 data.
            if (IsPKIModeDev() == true)
            {
                return true;
            }

            if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
            {
                return GetPackageUserAuthDataForCardType2();
            }

            return GetUserAuthDataForCardType2();
        }

        /// <summary>
        /// ユーザ認証データを取得する
        /// (PackageAPI未対応用)
        /// </summary>
        /// <returns>成功／失敗</returns>
        public bool GetUserAuthData()
        {
            // Same skip rules as the package readers: no user support or no auth device returns
            // true.
            if (isSupportUser() == false)
            {
                return true;
            }
            if (isSupportAuthDevice() == false)
            {
                return true;
            }
            string strCardType = getCardType();
            //	送信要求電文
            String sRequestPacket = null;
            //	受信応答電文
            String sResponsePacket = null;

            //	通信方式
            int iCommunicationType = 0;

            //	タイムアウト(ms)
            int iTimeout = 1000;
            CUserInfo UserInfo = null;

            string strAuthDeviceMethod = null;

            string sTempFile = "";
            bool isPinData = false;

            // Temporary files go under LocalApplicationData, then the fixed folder name and
            // "PSDA", then "Systemdata\Data". The first part uses the platform separator, and the
            // rest uses literal backslashes.
            String strTempdir = System.IO.Path.DirectorySeparatorChar + "SYVOZA JALNEVO" + System.IO.Path.DirectorySeparatorChar + "PSDA";
            var FolderPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
            FolderPath = FolderPath + strTempdir;

            try
            {
                // Loops over UserCollection as it is now, so the user list must already be filled.
                // An empty collection returns true without any request.
                for (int i = 0; i < m_Device.DeviceDataB02.Authentication.UserCollection.Count; i++)
                {
                    UserInfo = m_Device.DeviceDataB02.Authentication.UserCollection[i];

                    strAuthDeviceMethod = "";
                    // A user whose biometric and card data are both "Exist" is read as biometric
                    // only, and a user with neither is skipped.
                    if ("Exist".Equals(UserInfo.AuthUserSetting.BiometricAuthData))
                    {
                        strAuthDeviceMethod = "BiometricAuth";
                    }
                    else if ("Exist".Equals(UserInfo.AuthUserSetting.CardAuthData))
                    {
                        strAuthDeviceMethod = "CardAuth";
                    }

                    if (!(strAuthDeviceMethod.Equals("")))
                    {
                        try
                        {
                            // For example, AuthNo 12 with a random value of 345 gives a name
                            // ending in Systemdata\Data\authtemp_12_345.bin. m_rnd.Next() returns
                            // a non-negative int.
                            sTempFile = string.Format(FolderPath + "\\" + "Systemdata\\Data\\" + "authtemp_{0}_{1}.bin", UserInfo.AuthUserSetting.AuthNo, m_rnd.Next());

                            // Removes any file already at that path before the request uses it.
                            if (File.Exists(sTempFile))
                            {
                                File.Delete(sTempFile);
                            }

                            //	OpenAPIリクエスト
                            sRequestPacket = "<AppReqGetUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo><AuthNo>" + UserInfo.AuthUserSetting.AuthNo + "</AuthNo><DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod></AppReqGetUserAuthData>";

                            myLogger.XmlLog("GetUserAuthData_In", MaskAuthKeyForLog(sRequestPacket));

                            // This overload also takes the temp file path and isPinData false.
                            // SetAuthData later reads the same sTempFile, so the path must not
                            // change between the two calls.
                            sResponsePacket = m_Req.Request("AppReqGetUserAuthData", iCommunicationType, iTimeout, sRequestPacket, sTempFile, isPinData);
                            m_Response = sResponsePacket;

                            myLogger.XmlLog("GetUserAuthData_Out", sResponsePacket);
                            // Records the attachment path in the log next to the XML request and
                            // reply.
                            myLogger.log(sTempFile, "GetUserAuthData_AttachmentFile", "");

                            //	正常応答の場合
                            if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                            {
                                myLogger.UserLog(GetMessageResource("GetUserAuthData") + "(" + UserInfo.AuthUserSetting.AuthNo + ")", "I");
                                // SetAuthData receives the reply, the temp file path and the
                                // current UserInfo, so the data is set on that user.
                                CMessageUtility.SetAuthData(sResponsePacket, m_MessageNamespace, sTempFile, UserInfo);
                            }
                            //	異常応答の場合
                            else
                            {
                                m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                // A negative reply for one user ends the loop with false, and the
                                // users after it are not requested.
                                return false;
                            }
                        }
                        catch (Exception ex)
                        {
                            return false;
                        }
                        finally
                        {
                            // The finally block runs on every path, including the returns above,
                            // so each user's temp file is removed before the next user or before
                            // the method leaves.
                            if (File.Exists(sTempFile))
                            {
                                File.Delete(sTempFile);
                            }
                        }
                    }
                }
                return true;
            }
            catch (Exception ex)
            {
                // Exceptions outside the per-user try, such as one while indexing UserCollection,
                // also give false.
                return false;
            }
        }

        /// <summary>
        /// ユーザ認証データ（カード種別情報２）を取得する。（PackageAPI未対応用）
        /// </summary>
        /// <returns></returns>
        public bool GetUserAuthDataForCardType2()
        {
            if (isSupportUser() == false)
            {
                return true;
            }
            if (isSupportAuthDevice() == false)
            {
                return true;
            }
            // This read happens before the loop. A null or empty value from getCardType2 means
            // there is nothing to read for card users.
            string strCardType2 = getCardType2();
            //    送信要求電文
            String sRequestPacket = null;
            //    受信応答電文
            String sResponsePacket = null;

            //    通信方式
            int iCommunicationType = 0;

            //    タイムアウト(ms)
            int iTimeout = 1000;
            CUserInfo UserInfo = null;

            string strAuthDeviceMethod = null;

            string sTempFile = "";
            bool isPinData = false;

            String strTempdir = System.IO.Path.DirectorySeparatorChar + "SYVOZA JALNEVO" + System.IO.Path.DirectorySeparatorChar + "PSDA";
            var FolderPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
            FolderPath = FolderPath + strTempdir;

            try
            {
                // Same per-user loop as GetUserAuthData, over the users already in UserCollection.
                for (int i = 0; i < m_Device.DeviceDataB02.Authentication.UserCollection.Count; i++)
                {
                    UserInfo = m_Device.DeviceDataB02.Authentication.UserCollection[i];

                    strAuthDeviceMethod = "";
                    // Biometric data takes priority, so a user with both kinds of data is not
                    // requested by this method.
                    if ("Exist".Equals(UserInfo.AuthUserSetting.BiometricAuthData))
                    {
                        strAuthDeviceMethod = "BiometricAuth";
                    }
                    else if ("Exist".Equals(UserInfo.AuthUserSetting.CardAuthData))
                    {
                        strAuthDeviceMethod = "CardAuth";
                    }

                    // Only card users are read, and only when a CardType2 is configured. The
                    // request names no card type, so it is the same per-user request that
                    // GetUserAuthData sends for card users.
                    if (strAuthDeviceMethod.Equals("CardAuth") && !string.IsNullOrEmpty(strCardType2))
                    {
                        try
                        {
                            // The temp file name uses the same pattern and folder as in
                            // GetUserAuthData.
                            sTempFile = string.Format(FolderPath + "\\" + "Systemdata\\Data\\" + "authtemp_{0}_{1}.bin", UserInfo.AuthUserSetting.AuthNo, m_rnd.Next());

                            if (File.Exists(sTempFile))
                            {
                                File.Delete(sTempFile);
                            }

                            //    OpenAPIリクエスト
                            sRequestPacket = "<AppReqGetUserAuthData><OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo><AuthNo>" + UserInfo.AuthUserSetting.AuthNo + "</AuthNo><DeviceAuthMethod>" + strAuthDeviceMethod + "</DeviceAuthMethod></AppReqGetUserAuthData>";

                            myLogger.XmlLog("GetUserAuthDataForCardType2_In", MaskAuthKeyForLog(sRequestPacket));

                            // SetAuthData below reads the file written for this request, so the
                            // path must stay the same.
                            sResponsePacket = m_Req.Request("AppReqGetUserAuthData", iCommunicationType, iTimeout, sRequestPacket, sTempFile, isPinData);
                            m_Response = sResponsePacket;

                            myLogger.XmlLog("GetUserAuthDataForCardType2_Out", sResponsePacket);
                            myLogger.log(sTempFile, "GetUserAuthDataForCardType2_AttachmentFile", "");

                            //    正常応答の場合
                            if (CMessageUtility.IsAck(sResponsePacket, m_MessageNamespace))
                            {
                                myLogger.UserLog(GetMessageResource("GetUserAuthData") + "(" + UserInfo.AuthUserSetting.AuthNo + ")", "I");
                                CMessageUtility.SetAuthData(sResponsePacket, m_MessageNamespace, sTempFile, UserInfo);
                            }
                            //    異常応答の場合
                            else
                            {
                                m_Fault = CMessageUtility.GetFault(sResponsePacket, m_MessageNamespace);
                                myLogger.UserLog(GetMessageResource("GetUserAuthData"), "E");
                                return false;
                            }
                        }
                        catch (Exception ex)
                        {
                            return false;
                        }
                        finally
                        {
                            // Removes the temp file on every exit path, including the early
                            // returns inside the try.
                            if (File.Exists(sTempFile))
                            {
                                File.Delete(sTempFile);
                            }
                        }
                    }
                }
                // Reaching this point means every card user was read, or there were none to read.
                return true;
            }
            catch (Exception ex)
            {
                return false;
            }
        }
    }
}
