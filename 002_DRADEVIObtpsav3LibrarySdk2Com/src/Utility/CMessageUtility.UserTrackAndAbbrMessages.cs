/*
 * Turns device messages into data objects and back. The three user-info setters deserialize an
 * authentication-user XML into a CUserInfo, then reconcile its boolean and string function-limit
 * fields in one direction or the other. SetTrackInfo deserializes a track setting and moves
 * non-boolean function values into their second fields. The Get*Message methods serialize
 * address-book and group entries to XML after pruning fields. setUserFunctionLimitType1 fills the
 * booleans from the strings, setUserFunctionLimitType2 fills the strings from the booleans, and
 * one CAppOption flag per direction decides how the black-only value maps. Every builder returns
 * an empty string when serialization throws.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using System;
using System.IO;
using System.Xml;
using System.Xml.Serialization;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// デバイス間でやりとりするメッセージのヘルパークラス
    /// </summary>
    public partial class CMessageUtility
    {
        #region "public method"
        #region "ProcessDetailSettingAuthenticationDetailSet"
        #region "PKI以外" 

        /// <summary>
        /// メッセージから認証ユーザー情報のセットを行う
        /// </summary>
        /// <param name="xmlMessage">入力メッセージ</param>
        /// <param name="MessageNamespace">メッセージの名前空間（指定が無い場合はNullを指定）</param>
        /// <param name="UserInfo">取得データ格納先（参照渡し）</param>
        /// <returns>true:正常 false:異常</returns>
        public static bool SetUserInfo(string xmlMessage, string MessageNamespace, ref CUserInfo UserInfo, CAppOption oAppOption)
        {
            XmlSerializer ser = null;
            object info = null;
            // 認証ユーザー情報をデシリアライズ
            ser = new XmlSerializer(typeof(CAuthUserSetting));
            // The raw XML is parsed straight into CAuthUserSetting. A malformed message makes
            // Deserialize throw InvalidOperationException, which is not caught here, so false
            // comes back only when deserialization yields null.
            info = ser.Deserialize(new StringReader(xmlMessage));
            if (info != null)           // シリアライズに成功したとき
            {
                // The deserialized setting replaces the previous AuthUserSetting outright, and
                // both the UserInfo wrapper and the new setting receive the Append edit flag.
                UserInfo.AuthUserSetting = (CAuthUserSetting)info;
                UserInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;
                UserInfo.AuthUserSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;
                // sGetMessage refers to the same string as xmlMessage, so all three checks search
                // the same text.
                string sGetMessage = xmlMessage;
                // Each of the three checks is a plain substring search on the raw XML, not an
                // element lookup: if the name appears anywhere, even inside a value, the
                // deserialized flag is kept. When the name is absent, the flag ends up true. For
                // example, a message with no ColorPrint text at all yields ColorPrint.IsPrint =
                // true even if deserialization left it false.
                if (xmlMessage.IndexOf("ColorPrint") == -1)
                {
                    // メッセージにデフォルトのチェック該当要素がない場合には、現行相当にするためにデフォルト値にする
                    if (UserInfo.AuthUserSetting.ColorPrint.IsPrint == false)
                    {
                        UserInfo.AuthUserSetting.ColorPrint.IsPrint = true;
                    }
                }
                if (sGetMessage.IndexOf("BwPrint") == -1)
                {
                    // メッセージにデフォルトのチェック該当要素がない場合には、現行相当にするためにデフォルト値にする
                    if (UserInfo.AuthUserSetting.BwPrint.IsPrint == false)
                    {
                        UserInfo.AuthUserSetting.BwPrint.IsPrint = true;
                    }
                }
                if (sGetMessage.IndexOf("ColorSend") == -1)
                {
                    // メッセージにデフォルトのチェック該当要素がない場合には、現行相当にするためにデフォルト値にする
                    if (UserInfo.AuthUserSetting.ColorSend.IsSend == false)
                    {
                        UserInfo.AuthUserSetting.ColorSend.IsSend = true;
                    }
                }
                // setUserFunctionLimitType2 runs here, so EnableCopy2 and the other string fields
                // are rebuilt from the booleans that came with the message, and any string values
                // the message carried for them are overwritten.
                setUserFunctionLimitType2(ref UserInfo, oAppOption);
                return true;
            }
            return false;
        }

        /// <summary>
        /// メッセージから認証ユーザー情報のセットを行う
        /// </summary>
        /// <param name="xmlMessage">入力メッセージ</param>
        /// <param name="MessageNamespace">メッセージの名前空間（指定が無い場合はNullを指定）</param>
        /// <param name="UserInfo">取得データ格納先（参照渡し）</param>
        /// <returns>true:正常 false:異常</returns>
        public static bool SetUserInfo2(string xmlMessage, string MessageNamespace, ref CUserInfo UserInfo, CAppOption oAppOption)
        {
            XmlSerializer ser = null;
            object info = null;
            // 認証ユーザー情報をデシリアライズ

            ser = new XmlSerializer(typeof(CAuthUserSetting));
            // Same parse and Append marking as SetUserInfo, but no substring defaulting follows,
            // because setUserFunctionLimitType1 below sets all three print and send flags true
            // regardless of the message.
            info = ser.Deserialize(new StringReader(xmlMessage));
            if (info != null)           // シリアライズに成功したとき
            {
                UserInfo.AuthUserSetting = (CAuthUserSetting)info;
                UserInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;
                UserInfo.AuthUserSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;

                // setUserFunctionLimitType1 reads EnableCopy2 and the other string fields into the
                // booleans. The strings in the message are therefore the source, and the booleans
                // sent with it are overwritten.
                setUserFunctionLimitType1(ref UserInfo, oAppOption);

                // When IsAu102() holds, BiometricAuthData becomes "NoExist" in both branches.
                // ToUpper is applied before the comparison, so "biodata1" also counts as BIODATA1;
                // in that case BiometricAuthData2 is set to "NoExist" as well. With any other
                // BulkFunctionBioType, BiometricAuthData2 keeps the value deserialized from the
                // message.
                if (UserInfo.UserAuthData.IsAu102())
                {
                    if (oAppOption.BulkFunctionBioType.ToUpper().Equals("BIODATA1"))
                    {
                        UserInfo.AuthUserSetting.BiometricAuthData = "NoExist";
                        UserInfo.AuthUserSetting.BiometricAuthData2 = UserInfo.AuthUserSetting.BiometricAuthData;
                    }
                    else
                    {
                        UserInfo.AuthUserSetting.BiometricAuthData = "NoExist";
                        UserInfo.AuthUserSetting.BiometricAuthData2 = UserInfo.AuthUserSetting.BiometricAuthData2;
                    }
                }
                return true;
            }
            return false;
        }
        #endregion
        #region "PKI" 
        /// <summary>
        /// メッセージから認証ユーザー情報のセットを行う
        /// </summary>
        /// <param name="xmlMessage">入力メッセージ</param>
        /// <param name="MessageNamespace">メッセージの名前空間（指定が無い場合はNullを指定）</param>
        /// <param name="UserInfo">取得データ格納先（参照渡し）</param>
        /// <returns>true:正常 false:異常</returns>
        public static bool SetPublicUserInfo(string xmlMessage, string MessageNamespace, ref CUserInfo UserInfo, CAppOption oAppOption, bool IsMinervaZeusPulugin)
        {
            XmlSerializer ser = null;
            object info = null;
            // 認証ユーザー情報をデシリアライズ
            ser = new XmlSerializer(typeof(CAuthUserSetting));
            // Parsing, Append marking and the three substring defaults match SetUserInfo; only the
            // conversion step below differs.
            info = ser.Deserialize(new StringReader(xmlMessage));
            if (info != null)           // シリアライズに成功したとき
            {
                UserInfo.AuthUserSetting = (CAuthUserSetting)info;
                UserInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;
                UserInfo.AuthUserSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;
                string sGetMessage = xmlMessage;
                if (xmlMessage.IndexOf("ColorPrint") == -1)
                {
                    // メッセージにデフォルトのチェック該当要素がない場合には、現行相当にするためにデフォルト値にする
                    if (UserInfo.AuthUserSetting.ColorPrint.IsPrint == false)
                    {
                        UserInfo.AuthUserSetting.ColorPrint.IsPrint = true;
                    }
                }
                if (sGetMessage.IndexOf("BwPrint") == -1)
                {
                    // メッセージにデフォルトのチェック該当要素がない場合には、現行相当にするためにデフォルト値にする
                    if (UserInfo.AuthUserSetting.BwPrint.IsPrint == false)
                    {
                        UserInfo.AuthUserSetting.BwPrint.IsPrint = true;
                    }
                }
                if (sGetMessage.IndexOf("ColorSend") == -1)
                {
                    // メッセージにデフォルトのチェック該当要素がない場合には、現行相当にするためにデフォルト値にする
                    if (UserInfo.AuthUserSetting.ColorSend.IsSend == false)
                    {
                        UserInfo.AuthUserSetting.ColorSend.IsSend = true;
                    }
                }
                // IsMinervaZeusPulugin picks the direction. True runs setUserFunctionLimitType1,
                // which forces the three print and send flags true and rebuilds the booleans from
                // the string fields. False runs setUserFunctionLimitType2, which keeps the
                // booleans and rebuilds the strings. The substring defaults just applied therefore
                // only change the outcome on the false path.
                if (IsMinervaZeusPulugin)
                {
                    setUserFunctionLimitType1(ref UserInfo, oAppOption);
                }
                else
                {
                    setUserFunctionLimitType2(ref UserInfo, oAppOption);

                }
                return true;
            }
            return false;
        }

        #endregion
        #region "共通処理"

        /// <summary>
        /// 認証ユーザー情報に対する既定値を、情報の欠落のある XML をデシリアライズした 情報に対して、既定値の登録を行う。
        /// </summary>
        /// <param name="UserInfo"></param>
        /// <param name="oAppOption"></param>
        private static void setUserFunctionLimitType1(ref CUserInfo UserInfo, CAppOption oAppOption)
        {
            // ユーザー認証情報のプリント／スキャン制限情報の入力が無い場合は、初期値を Yes と設定する
            // （もともと AuthuserSetting でこの値は持っていない）
            UserInfo.AuthUserSetting.ColorPrint.IsPrint = true;
            UserInfo.AuthUserSetting.BwPrint.IsPrint = true;
            UserInfo.AuthUserSetting.ColorSend.IsSend = true;

            // 読み込んだ認証ユーザー情報のファンクション許可情報について キャラクター属性を追加しながら、古い型デバイス用の設定に変換を行う。
            CFunctionLimit FunctionLimit = UserInfo.AuthUserSetting.FunctionLimit;
            // Each boolean is derived from its string counterpart through
            // getConvertFunctionLimitType2ToType1. With BulkFunctionConvertBluckOnlyIsTrue false,
            // EnableCopy2 = "BlackOnly" gives IsEnableCopy = false, so a black-only permission is
            // dropped; with the option true it becomes true. Null or unrecognized strings give
            // false.
            FunctionLimit.IsEnableCopy = getConvertFunctionLimitType2ToType1(oAppOption.BulkFunctionConvertBluckOnlyIsTrue, FunctionLimit.EnableCopy2);
            FunctionLimit.IsEnableScan = getConvertFunctionLimitType2ToType1(oAppOption.BulkFunctionConvertBluckOnlyIsTrue, FunctionLimit.EnableScan2);
            FunctionLimit.IsEnableFaxSend = getConvertFunctionLimitType2ToType1(oAppOption.BulkFunctionConvertBluckOnlyIsTrue, FunctionLimit.EnableFaxSend2);
            FunctionLimit.IsEnablePrint = getConvertFunctionLimitType2ToType1(oAppOption.BulkFunctionConvertBluckOnlyIsTrue, FunctionLimit.EnablePrint2);
            FunctionLimit.IsEnablePrintSend = getConvertFunctionLimitType2ToType1(oAppOption.BulkFunctionConvertBluckOnlyIsTrue, FunctionLimit.EnablePrintSend2);
        }
        /// <summary>
        /// 認証ユーザー情報に対する既定値を、情報の欠落のある XML をデシリアライズした 情報に対して、既定値の登録を行う。
        /// </summary>
        /// <param name="UserInfo"></param>
        /// <param name="oAppOption"></param>
        private static void setUserFunctionLimitType2(ref CUserInfo UserInfo, CAppOption oAppOption)
        {
            // 読み込んだ認証ユーザー情報のファンクション許可情報について キャラクター属性を追加しながら、新型デバイス用の設定に変換を行う。
            CFunctionLimit FunctionLimit = UserInfo.AuthUserSetting.FunctionLimit;
            // The reverse mapping: a true boolean becomes "All" or "BlackOnly" depending on
            // BulkFunctionConvertTrueIsColor, and false becomes "Off". The two mappings are not
            // inverses. For example, "BlackOnly" read with BulkFunctionConvertBluckOnlyIsTrue true
            // becomes true, and that true written back with BulkFunctionConvertTrueIsColor true
            // becomes "All".
            FunctionLimit.EnableCopy2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, FunctionLimit.IsEnableCopy);
            FunctionLimit.EnableScan2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, FunctionLimit.IsEnableScan);
            FunctionLimit.EnableFaxSend2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, FunctionLimit.IsEnableFaxSend);
            FunctionLimit.EnablePrint2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, FunctionLimit.IsEnablePrint);
            FunctionLimit.EnablePrintSend2 = getConvertFunctionLimitType1ToType2(oAppOption.BulkFunctionConvertTrueIsColor, FunctionLimit.IsEnablePrintSend);
        }
        /// <summary>
        ///新型デバイス用設定を、古い型デバイス用の設定に変換する。
        /// </summary>
        /// <param name="bBulkFunctionConvertBluckOnlyIsTrue"></param>
        /// <param name="originalValue"></param>
        /// <returns></returns>
        static private bool getConvertFunctionLimitType2ToType1(bool bBulkFunctionConvertBluckOnlyIsTrue, string originalValue)
        {
            // Matching is exact and case-sensitive, and a null originalValue falls to default. So
            // "all", null and any unknown text all read as not permitted. Only "BlackOnly" depends
            // on the option flag.
            switch (originalValue)
            {
                case "All":
                    return true;
                case "BlackOnly":
                    return bBulkFunctionConvertBluckOnlyIsTrue;
                case "Off":
                    return false;
                default:
                    return false;
            }
        }
        /// <summary>
        /// 古い型デバイス設定を、新型デバイス用の設定に変換する。
        /// </summary>
        /// <param name="bBulkFunctionConvertTrueIsColor"></param>
        /// <param name="originalValue"></param>
        /// <returns></returns>
        static private string getConvertFunctionLimitType1ToType2(bool bBulkFunctionConvertTrueIsColor, bool originalValue)
        {

            // A true input yields one of two strings chosen by the option. For example, true with
            // the option false returns "BlackOnly". False returns "Off" whatever the option says.
            if (originalValue)
            {
                if (bBulkFunctionConvertTrueIsColor)
                {
                    return "All";
                }
                else
                {
                    return "BlackOnly";
                }
            }
            else
            {
                return "Off";
            }
        }
        #endregion
        #endregion
        #region "ProcessDetailSettingAuthenticationTrackSet"
        #region "PKI以外" 
        /// <summary>
        /// メッセージからトラック情報のセットを行う
        /// </summary>
        /// <param name="xmlMessage">入力メッセージ</param>
        /// <param name="MessageNamespace">メッセージの名前空間（指定が無い場合はNullを指定）</param>
        /// <param name="TrackInfo">取得データ格納先（参照渡し）</param>
        /// <returns>true:正常 false:異常</returns>
        public static bool SetTrackInfo(string xmlMessage, string MessageNamespace, ref CTrackInfo TrackInfo)
        {
            //メッセージから属性情報（プリント／スキャンの可否）のセットを行う（ファンクション許可情報をデフォルトに再設定する）
            TrackInfo.TrackSetting.FunctionLimit.SetDefault();

            XmlSerializer ser = null;
            object info = null;
            // トラック情報をデシリアライズ
            ser = new XmlSerializer(typeof(CTrackSetting));
            // The deserialized CTrackSetting replaces TrackSetting as a whole. TrackSetting must
            // already be non-null on entry because SetDefault is called on its FunctionLimit
            // first. Malformed XML throws from Deserialize rather than returning false.
            info = ser.Deserialize(new StringReader(xmlMessage));
            if (info != null)           // シリアライズに成功したとき
            {
                TrackInfo.TrackSetting = (CTrackSetting)info;
                TrackInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Append;

                // 受信したメッセージからファンクション定義を新型に変更する
                ConvertTrackFunction(ref TrackInfo.TrackSetting.FunctionLimit);
                return true;
            }
            return false;
        }
        /// <summary>
        /// 古い型連携用メッセージを新形連携用メッセージに変更する
        /// </summary>
        /// <param name="oTarget">受け取った形式のファンクション定義メッセージ</param>
        private static void ConvertTrackFunction(ref CFunctionLimit oTarget)
        {
            // All five fields follow one rule. A value Boolean.TryParse accepts, such as "true" or
            // " False ", is left as it is. Anything else is copied into the matching second field,
            // and the original is replaced with Boolean.TrueString, "True". For example,
            // EnablePrint = "BlackOnly" becomes EnablePrint2 = "BlackOnly" and EnablePrint =
            // "True". A null field also fails TryParse, so its second field becomes null and the
            // field itself becomes "True".
            bool checkBoolean = false;
            if (!Boolean.TryParse(oTarget.EnablePrint, out checkBoolean))
            {
                oTarget.EnablePrint2 = oTarget.EnablePrint;
                oTarget.EnablePrint = Boolean.TrueString;
            }

            if (!Boolean.TryParse(oTarget.EnablePrintSend, out checkBoolean))
            {
                oTarget.EnablePrintSend2 = oTarget.EnablePrintSend;
                oTarget.EnablePrintSend = Boolean.TrueString;
            }

            if (!Boolean.TryParse(oTarget.EnableScan, out checkBoolean))
            {
                oTarget.EnableScan2 = oTarget.EnableScan;
                oTarget.EnableScan = Boolean.TrueString;
            }

            if (!Boolean.TryParse(oTarget.EnableCopy, out checkBoolean))
            {
                oTarget.EnableCopy2 = oTarget.EnableCopy;
                oTarget.EnableCopy = Boolean.TrueString;
            }

            if (!Boolean.TryParse(oTarget.EnableFaxSend, out checkBoolean))
            {
                oTarget.EnableFaxSend2 = oTarget.EnableFaxSend;
                oTarget.EnableFaxSend = Boolean.TrueString;
            }
        }
        #endregion
        #endregion

        #region "ProcessDetailAbbrList"
        #region "PKI以外" 
        /// <summary>
        /// アドレスブック(AbbrList)情報からメッセージを作成する
        /// </summary>
        /// <param name="abbr">アドレスブック情報</param>
        /// <param name="MessageNamespace">メッセージの名前空間</param>
        /// <returns>メッセージ</returns>
        /// <remarks>オプション：DetailAbbrList（AbbrList用）</remarks>
        public static string GetAbbrMessage(CAbbr target, string MessageNamespace, bool IncludePKIDevice, string sSysObjID, string sMarketArea)
        {
            // target is modified in place, not copied. The upper-cased host or address, the
            // cleared SMB credentials and a replaced SearchKey all stay on the caller's object
            // after return. This switch runs outside the try, so a null Host or Address throws to
            // the caller instead of producing an empty string.
            string sendModeType = target.SendConfiguration.AddressInfo.SendMode;
            switch (sendModeType)
            {
                case "Smb":
                    target.SendConfiguration.AddressInfo.SmbMode.Host = target.SendConfiguration.AddressInfo.SmbMode.Host.ToUpper();

                    // User and Password are set to null only when IncludePKIDevice is true and
                    // IsCitrineS(sSysObjID) is false; in every other combination the credentials
                    // are kept.
                    if (!IsCitrineS(sSysObjID) && IncludePKIDevice)
                    {
                        target.SendConfiguration.AddressInfo.SmbMode.User = null;
                        target.SendConfiguration.AddressInfo.SmbMode.Password = null;
                    }
                    break;
                case "Ftp":
                    target.SendConfiguration.AddressInfo.FtpServerMode.Address = target.SendConfiguration.AddressInfo.FtpServerMode.Address.ToUpper();
                    break;
            }
            try
            {
                // For any sMarketArea other than the exact string "Japan", a search key that
                // IsContainJapanAreaSearchKey accepts is replaced by "Other" before serialization.
                if (sMarketArea != "Japan" && IsContainJapanAreaSearchKey(target.SearchKey))
                {
                    target.SearchKey = "Other";
                }
                string serializedMessage;
                // The Replace calls remove empty SmimeData and CertificationData elements from the
                // text. They match only the exact self-closing form with one space before the
                // slash, so an element with content or attributes stays. Any exception during
                // serialization is swallowed and yields an empty string.
                serializedMessage = CXmlSerializeUtility.GetSerializedXml(target, typeof(CAbbr), MessageNamespace).Replace("<SmimeData />", "").Replace("<CertificationData />", "");

                //　メッセージ取得失敗
                if (serializedMessage == "")
                {
                    return "";
                }
                return serializedMessage;
            }
            catch (Exception)// out
            {
            }
            return "";
        }
        #endregion
        #endregion
        #region "ProcessDetailAbbrListVLAN"
        #region "PKI以外" 

        /// <summary>
        /// アドレスブック(AbbrList)情報からメッセージを作成する
        /// </summary>
        /// <param name="abbr">アドレスブック情報</param>
        /// <param name="MessageNamespace">メッセージの名前空間</param>
        /// <returns>メッセージ</returns>
        /// <remarks>オプション：DetailAbbrList（AbbrList用）</remarks>

        public static string GetAbbrMessageVLAN(CAbbr target, string MessageNamespace, bool IncludePKIDevice, string sSysObjID)
        {
            // These two assignments also change the caller's CAbbr, since target is not copied.
            // With IPAddressFaxMode and FaxConfiguration set to null, the Replace calls strip any
            // empty placeholders for them, along with empty SmimeData and CertificationData, from
            // the serialized text. Unlike GetAbbrMessage, host names and search keys are left
            // untouched here.
            target.SendConfiguration.AddressInfo.IPAddressFaxMode = null;
            target.FaxConfiguration = null;
            try
            {
                string serializedMessage = CXmlSerializeUtility.GetSerializedXml(target, typeof(CAbbr), MessageNamespace).Replace("<SmimeData />", "").Replace("<CertificationData />", "").Replace("<FaxConfiguration />", "").Replace("<IPAddressFaxMode />", "");

                return serializedMessage;

            }
            catch (Exception)// out
            {
            }
            return "";
        }
        #endregion
        #endregion
        #region "ProcessDetailAbbrMaintenanceAppend"
        #region "PKI以外" 

        /// <summary>
        /// アドレスブック(Abbr)情報からメッセージを作成する
        /// </summary>
        /// <param name="abbr">アドレスブック情報</param>
        /// <param name="MessageNamespace">メッセージの名前空間</param>
        /// <returns>メッセージ</returns>
        /// <remarks>オプション：DetailAbbrMaintenanceAppend（AbbrMaintanence用）</remarks>
        public static string GetAbbrMessageForMaintenanceAppend(CAbbr abbr, string MessageNamespace, bool IsPkiMode, string sSysObjID)
        {
            // Every destination part is cleared on the copy, then only the part matching SendMode
            // is taken back from abbr, so the message carries the details of a single destination
            // type.
            CAbbr target = abbr.Copy();

            string serializedMessage;

            try
            {
                // The block clears every destination-specific part of AddressInfo, the
                // notification and email info, the four FaxConfiguration parts and ReferLicence.
                // It also forces EnableCommunicationSetting to the string "false".
                // FaxConfiguration must be non-null on the copy for the four fax assignments to
                // succeed; otherwise the catch returns an empty string.
                target.SendConfiguration.AddressInfo.AbbrNo = null;
                target.SendConfiguration.AddressInfo.BoxMode = null;
                target.SendConfiguration.AddressInfo.EmailMode = null;
                target.SendConfiguration.AddressInfo.FaxMode = null;
                target.SendConfiguration.AddressInfo.FtpServerMode = null;
                target.SendConfiguration.AddressInfo.GroupAbbrNo = null;
                target.SendConfiguration.AddressInfo.IfaxMode = null;
                target.SendConfiguration.AddressInfo.IPAddressFaxMode = null;
                target.SendConfiguration.AddressInfo.SipFaxMode = null;
                target.SendConfiguration.AddressInfo.SmbMode = null;
                target.SendConfiguration.AddressInfo.SmimeData = null;
                target.SendConfiguration.AddressInfo.WebDavMode = null;
                target.SendConfiguration.AddressInfo.IPFaxT38 = null;

                target.SendConfiguration.NotificationMode = null;
                target.SendConfiguration.EmailInfo = null;

                target.EnableCommunicationSetting = "false";

                target.FaxConfiguration.FaxCommonMode = null;
                target.FaxConfiguration.FaxSendMode = null;
                target.FaxConfiguration.IfaxMode = null;
                target.FaxConfiguration.NetworkFaxMode = null;

                target.ReferLicence = null;

                // Only the case that matches SendMode exactly restores its part from abbr; any
                // other value, including null, leaves everything cleared. Email, Smb, Box, Ftp and
                // WebDav take the mode object from abbr as it is. Several fax parts and IPFaxT38
                // go through Copy() before being adjusted.
                string sendModeType = target.SendConfiguration.AddressInfo.SendMode;
                switch (sendModeType)
                {
                    case "Email":

                        target.SendConfiguration.AddressInfo.EmailMode = abbr.SendConfiguration.AddressInfo.EmailMode;
                        break;

                    case "Smb":

                        target.SendConfiguration.AddressInfo.SmbMode = abbr.SendConfiguration.AddressInfo.SmbMode;
                        // The SMB host is upper-cased. User and Password are cleared only when
                        // IsPkiMode is true and IsCitrineS(sSysObjID) is false, the same rule
                        // GetAbbrMessage applies with IncludePKIDevice.
                        target.SendConfiguration.AddressInfo.SmbMode.Host = target.SendConfiguration.AddressInfo.SmbMode.Host.ToUpper();

                        if (!IsCitrineS(sSysObjID) && IsPkiMode)
                        {
                            target.SendConfiguration.AddressInfo.SmbMode.User = null;
                            target.SendConfiguration.AddressInfo.SmbMode.Password = null;
                        }
                        break;


                    case "Box":

                        target.SendConfiguration.AddressInfo.BoxMode = abbr.SendConfiguration.AddressInfo.BoxMode;

                        break;

                    case "Ifax":

                        target.SendConfiguration.AddressInfo.IfaxMode = abbr.SendConfiguration.AddressInfo.IfaxMode;
                        // The fax part is restored only when abbr has both FaxConfiguration and
                        // IfaxMode. In that case IsIfaxCapability is set true when Capability
                        // exists, and FaxCommonMode is taken from abbr in the same step. An Ifax
                        // entry whose abbr lacks IfaxMode therefore sends no common fax settings
                        // either.
                        if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.IfaxMode != null)
                        {
                            target.FaxConfiguration.IfaxMode = abbr.FaxConfiguration.IfaxMode.Copy();
                            if (target.FaxConfiguration.IfaxMode.Capability != null)
                            {
                                target.FaxConfiguration.IfaxMode.Capability.IsIfaxCapability = true;
                            }
                            target.FaxConfiguration.FaxCommonMode = abbr.FaxConfiguration.FaxCommonMode;
                        }

                        break;

                    case "Fax":

                        target.SendConfiguration.AddressInfo.FaxMode = abbr.SendConfiguration.AddressInfo.FaxMode;

                        // Empty Enable and Side strings are replaced with "false" and "In"; null
                        // values are left alone, since both checks require non-null. InOutSide
                        // itself must be non-null here, or the catch returns an empty string.
                        // Because Enable is never empty after this step, the InOutSide removal
                        // further down cannot apply to the Fax case.
                        if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.FaxCommonMode != null)
                        {
                            target.FaxConfiguration.FaxCommonMode = abbr.FaxConfiguration.FaxCommonMode.Copy();
                            if (target.FaxConfiguration.FaxCommonMode.InOutSide.Enable != null && target.FaxConfiguration.FaxCommonMode.InOutSide.Enable.Equals(string.Empty))
                            {
                                target.FaxConfiguration.FaxCommonMode.InOutSide.Enable = "false";
                            }
                            if (target.FaxConfiguration.FaxCommonMode.InOutSide.Side != null && target.FaxConfiguration.FaxCommonMode.InOutSide.Side.Equals(string.Empty))
                            {
                                target.FaxConfiguration.FaxCommonMode.InOutSide.Side = "In";
                            }
                        }
                        break;

                    case "Ftp":

                        target.SendConfiguration.AddressInfo.FtpServerMode = abbr.SendConfiguration.AddressInfo.FtpServerMode;
                        target.SendConfiguration.AddressInfo.FtpServerMode.Address = target.SendConfiguration.AddressInfo.FtpServerMode.Address.ToUpper();

                        break;

                    case "WebDav":

                        target.SendConfiguration.AddressInfo.WebDavMode = abbr.SendConfiguration.AddressInfo.WebDavMode;

                        break;

                    case "SipFax":

                        target.SendConfiguration.AddressInfo.SipFaxMode = abbr.SendConfiguration.AddressInfo.SipFaxMode;
                        // NetworkFaxMode and FaxCommonMode are restored independently, each only
                        // when abbr has it; IPAddressFax below follows the same rule.
                        if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.NetworkFaxMode != null)
                        {
                            target.FaxConfiguration.NetworkFaxMode = abbr.FaxConfiguration.NetworkFaxMode.Copy();
                        }
                        if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.FaxCommonMode != null)
                        {
                            target.FaxConfiguration.FaxCommonMode = abbr.FaxConfiguration.FaxCommonMode.Copy();
                        }
                        break;

                    case "IPAddressFax":

                        target.SendConfiguration.AddressInfo.IPAddressFaxMode = abbr.SendConfiguration.AddressInfo.IPAddressFaxMode;
                        if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.NetworkFaxMode != null)
                        {
                            target.FaxConfiguration.NetworkFaxMode = abbr.FaxConfiguration.NetworkFaxMode.Copy();
                        }
                        if (abbr.FaxConfiguration != null && abbr.FaxConfiguration.FaxCommonMode != null)
                        {
                            target.FaxConfiguration.FaxCommonMode = abbr.FaxConfiguration.FaxCommonMode.Copy();
                        }
                        break;

                    case "IPFaxT38":
                        target.SendConfiguration.AddressInfo.IPFaxT38 = abbr.SendConfiguration.AddressInfo.IPFaxT38.Copy();
                        // TransmissionMethod decides which sub-method survives. Exactly
                        // "DirectMethod" keeps DirectMethod and drops SipServerMethod; any other
                        // value keeps SipServerMethod and drops DirectMethod. IPFaxT38 and its
                        // TransmissionMethod must be non-null in abbr, or the catch returns an
                        // empty string.
                        if (target.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod.Equals("DirectMethod"))
                        {
                            target.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod = null;
                        }
                        else
                        {
                            target.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod = null;
                        }
                        break;
                }

                // When a remaining common fax mode has Enable equal to the empty string, the whole
                // InOutSide element is dropped from the message. For example, this happens for an
                // IPAddressFax entry copied with Enable = "". A null Enable does not match, so
                // InOutSide is kept in that case.
                if (target.FaxConfiguration != null)
                {
                    if (target.FaxConfiguration.FaxCommonMode != null)
                    {
                        if (target.FaxConfiguration.FaxCommonMode.InOutSide != null)
                        {
                            if (string.Empty.Equals(target.FaxConfiguration.FaxCommonMode.InOutSide.Enable))
                            {
                                target.FaxConfiguration.FaxCommonMode.InOutSide = null;
                            }
                        }
                    }
                }

                // ImageType is compared case-insensitively, so "NotSet" and "NOTSET" both become
                // "Icon". A null ImageType throws, and the method returns an empty string.
                if (target.SendConfiguration.AddressInfo.ImageType.ToLower().Equals("Notset".ToLower()))
                {
                    target.SendConfiguration.AddressInfo.ImageType = "Icon";
                }

                // Any exception here or in the steps above is caught and turned into an empty
                // string, the same result as a serializer that returns empty text.
                serializedMessage = CXmlSerializeUtility.GetSerializedXml(target, typeof(CAbbr), MessageNamespace);

                //　メッセージ取得失敗
                if (serializedMessage == "")
                {
                    return "";
                }

            }
            catch (Exception) // out
            {
                return "";
            }

            return serializedMessage;

        }

        #endregion
		#endregion
		#region "ProcessDetailAbbrMaintenanceAppendVLAN"
		#region "PKI以外" 
		/// <summary>
		/// アドレスブック(Abbr)情報からメッセージを作成する
		/// </summary>
		/// <param name="abbr">アドレスブック情報</param>
		/// <param name="MessageNamespace">メッセージの名前空間</param>
		/// <returns>メッセージ</returns>
		/// <remarks>オプション：DetailAbbrMaintenanceAppend（AbbrMaintanence用）</remarks>
		public static string GetAbbrMessageForMaintenanceAppendVLAN(CAbbr abbr, string MessageNamespace, bool IsPkiMode, string sSysObjID)
        {
            // The clearing matches GetAbbrMessageForMaintenanceAppend, but afterwards only Email
            // and Smb destinations are restored. Every fax part, Box, Ftp, WebDav and the rest
            // stay cleared, and no InOutSide or IPFaxT38 adjustment is made.
            CAbbr target = abbr.Copy();

            string serializedMessage;

            try
            {
                target.SendConfiguration.AddressInfo.AbbrNo = null;
                target.SendConfiguration.AddressInfo.BoxMode = null;
                target.SendConfiguration.AddressInfo.EmailMode = null;
                target.SendConfiguration.AddressInfo.FaxMode = null;
                target.SendConfiguration.AddressInfo.FtpServerMode = null;
                target.SendConfiguration.AddressInfo.GroupAbbrNo = null;
                target.SendConfiguration.AddressInfo.IfaxMode = null;
                target.SendConfiguration.AddressInfo.IPAddressFaxMode = null;
                target.SendConfiguration.AddressInfo.SipFaxMode = null;
                target.SendConfiguration.AddressInfo.SmbMode = null;
                target.SendConfiguration.AddressInfo.SmimeData = null;
                target.SendConfiguration.AddressInfo.WebDavMode = null;
                target.SendConfiguration.AddressInfo.IPFaxT38 = null;
                target.SendConfiguration.NotificationMode = null;
                target.SendConfiguration.EmailInfo = null;
                target.EnableCommunicationSetting = "false";
                target.FaxConfiguration.FaxCommonMode = null;
                target.FaxConfiguration.FaxSendMode = null;
                target.FaxConfiguration.IfaxMode = null;
                target.FaxConfiguration.NetworkFaxMode = null;
                target.ReferLicence = null;

                string sendModeType = target.SendConfiguration.AddressInfo.SendMode;
                switch (sendModeType)
                {
                    case "Email":
                        target.SendConfiguration.AddressInfo.EmailMode = abbr.SendConfiguration.AddressInfo.EmailMode;
                        break;
                    case "Smb":
                        target.SendConfiguration.AddressInfo.SmbMode = abbr.SendConfiguration.AddressInfo.SmbMode;
                        target.SendConfiguration.AddressInfo.SmbMode.Host = target.SendConfiguration.AddressInfo.SmbMode.Host.ToUpper();

                        // The empty branch keeps the SMB credentials whenever
                        // IsCitrineS(sSysObjID) is true. Otherwise they are cleared only when
                        // IsPkiMode is true, matching the non-VLAN builder.
                        if (IsCitrineS(sSysObjID)) { }
                        else
                        {
                            if (IsPkiMode)
                            {
                                target.SendConfiguration.AddressInfo.SmbMode.User = null;
                                target.SendConfiguration.AddressInfo.SmbMode.Password = null;
                            }
                        }
                        break;
                }
                // Same case-insensitive NotSet-to-Icon rule as the non-VLAN builder; a null
                // ImageType leads to an empty result through the catch.
                if (target.SendConfiguration.AddressInfo.ImageType.ToLower().Equals("Notset".ToLower()))
                {
                    target.SendConfiguration.AddressInfo.ImageType = "Icon";
                }

                serializedMessage = CXmlSerializeUtility.GetSerializedXml(target, typeof(CAbbr), MessageNamespace);

                //　メッセージ取得失敗
                if (serializedMessage == "")
                {
                    return "";
                }

            }
            catch (Exception) // out
            {
                return "";
            }

            return serializedMessage;

        }

        #endregion
        #endregion   
        
		#region "ProcessDetailGroupAbbrList"
		#region "PKI以外" 
		/// <summary>
		/// グループアドレス情報からメッセージを作成する
		/// </summary>
		/// <param name="GroupAbbr">グループアドレス情報</param>
		/// <param name="MessageNamespace">メッセージの名前空間</param>
		/// <returns>メッセージ</returns>
		/// <remarks>オプション：DetailGroupAbbrList（GroupAbbrList用）</remarks>
		public static string GetGroupAbbrMessage(CGroupAbbr GroupAbbr, string MessageNamespace)
        {
            string serializedMessage = null;

            CGroupAbbr saveCopy = GroupAbbr.Copy();
            try
            {
                // If serialization throws, or LoadXml rejects its output, the outer catch returns
                // an empty string.
                serializedMessage = CXmlSerializeUtility.GetSerializedXml(saveCopy, typeof(CGroupAbbr), MessageNamespace);

                XmlDocument activeXmlDoc = new XmlDocument();
                XmlNodeList targetNodeList = null;
                XmlNode parent = null;
                XmlElement addElement = null;
                activeXmlDoc.LoadXml(serializedMessage);
                XmlNamespaceManager manager = new XmlNamespaceManager(activeXmlDoc.NameTable);
                manager.AddNamespace("m", MessageNamespace);
                try
                {
                    // All AbbrNo elements are counted, and an ArraySize element holding that count
                    // is inserted as the first child of the first AbbrNo's parent. For example,
                    // three AbbrNo entries produce <ArraySize>3</ArraySize> ahead of them. With
                    // none, nothing is added.
                    targetNodeList = activeXmlDoc.SelectNodes("//AbbrNo");
                    if (targetNodeList.Count > 0)
                    {
                        parent = targetNodeList[0].ParentNode;
                        addElement = activeXmlDoc.CreateElement("ArraySize");
                        addElement.InnerText = targetNodeList.Count.ToString();
                        parent.InsertBefore(addElement, parent.FirstChild);
                    }
                    // Only the inner XML of the GroupAbbr element is returned, so the root tag is
                    // dropped and its children form the message. If this step or the insertion
                    // throws, for example when no GroupAbbr element is found, the inner catch
                    // leaves serializedMessage as the full serialized text from before the edit.
                    serializedMessage = activeXmlDoc.SelectSingleNode("//GroupAbbr").InnerXml;
                }
                catch (Exception)// out
                {
                }

                return serializedMessage;
            }
            catch (Exception)// out
            {
            }
            return "";
        }
        #endregion
        #endregion
        #endregion
    }
}
