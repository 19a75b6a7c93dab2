/*
 * Sends locally edited data to the device as XML requests that each carry a temporary attachment
 * file: authentication data for users, and certificate data for address book entries and for
 * program keys. All three write methods follow the same path: return true at once when the device
 * lacks the feature, walk the collection in order, keep only entries whose EditFlag is Unknown or
 * Edited and that have data, write that data to a temporary file, build and log the request with
 * its keys masked, send it with m_Req.Request, delete the file and check the response for an
 * acknowledgement. They share m_AuthKey, m_LockKey, m_Req, m_rnd, m_Response and m_Fault with the
 * rest of the class. The per-user write stops at the first rejected user, while the certificate
 * writes log each rejection and go on. ConvertAuthDataType maps a user's type onto the
 * device-setting type, and MaskKeysForLog hides key values before requests are logged.
 */
using System;
using System.IO;
using Microsoft.Win32;
using System.Security.Cryptography;
using System.Windows.Forms;
using System.Security.AccessControl;
using System.Security.Principal;
using System.Text.RegularExpressions;
using System.Resources;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// Sdk2com 抽象クラス
    /// </summary>    
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// Translates the user-side auth data type into the device-setting enum by pairing members
        /// that share the same name. WriteUserAuthData calls it once per user when the device is
        /// not set to an extra card type. The result then picks the request fields in that method's
        /// switch.
        /// </summary>
        public DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum ConvertAuthDataType(
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum oDeviceType,
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum oUserDeviceType
            )
        {
            // NotUse is the starting value and stays the result for any user type without a case
            // below. In WriteUserAuthData, NotUse leaves deviceAuthMethod empty, so that user is
            // never sent.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.NotUse;
            switch (oUserDeviceType)
            {
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Biometric:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Biometric;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.FcfCampus:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FcfCampus;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.FcfGeneral:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FcfGeneral;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Felica:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Felica;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.FelicaPrivate:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FelicaPrivate;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Mifare:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Mifare;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Hid:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Hid;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.MifarePid:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.MifarePid;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.LegicPid:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.LegicPid;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Ssfc:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Ssfc;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.HidIClass:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.HidIClass;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Multiple:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Multiple;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.Android:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Android;
                    break;
                case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum.ExtraCardType:
                    authDataType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ExtraCardType;
                    break;
                // Unlisted values fall through here and keep NotUse.
                default:
                    break;
            }

            return authDataType;
        }

        /// <summary>
        /// ユーザーデータを連結する。共通処理。
        /// </summary>
        /// <param name="executedCount">連結対象ユーザー数</param>
        /// <param name="dProgressValue">プログレス値</param>
        /// <returns>処理結果(True:成功，False:失敗)</returns>
        public bool WriteUserAuthData(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.BioOptionEnum bioAuthDataArea, ref int executedCount, double dProgressValue = 0.0f)
        {          
            // These early exits return true without assigning executedCount, so the caller's value
            // stays as it was passed in. Only the try block below sets the count.
            if (!this.isSupportUser())
            {
                return true;
            }

            // 連結実績があっても、一応、個々のメソッド内で判断させる。
            if (!this.isSupportAuthDevice())
            {
                return true;
            }

            // Only a starting value. Inside the loop it is replaced for every user before the
            // HasAuthData check and the switch read it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum oDeviceType = GetAuthDataType();

            String base64Req = null;
            String base64Resp = null;
            // Holds the size sent as AuthDataSize. The switch sets it per type, the extra-card and
            // padding steps may change it, and GetBioAuthType and the attachment helpers take it
            // by ref and may change it too. It is not reset between users. The Multiple case
            // assigns no size, so it keeps whatever value the earlier steps left.
            int offld = 0;
            int timeOut = 1000;
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo oUser = null;
            String deviceAuthMethod = null;
            String attachFilePath = null;
            Boolean isAttached = false;
            int authNo = 0;
            string cardType = "";
            // Not reset per user. In the Biometric case it keeps the last value GetBioAuthType
            // returned, and it stays empty when isSupportBiometria10 is false.
            string bioAuthDeviceType = "";
            bool isSupportBiometria10 = false;
            int executed = 0;

            // Temporary attachment files go under the per-user local application data folder, in
            // the DRADEVIO\PSDA subfolder.
            String SpecialFolder = Convert.ToString(Path.DirectorySeparatorChar) + "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
            // The temporary attachment files for all users are built under this folder plus a
            // Systemdata\data subpath.
            string localAppFolder = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
            localAppFolder += SpecialFolder;

            // Decided once per call. It controls three things: the per-user
            // BiometricAuthDeviceType refresh, the bio device lookup in the Biometric case, and
            // which XML template is used.
            if (this.IsOverVersionFour())
            {
                isSupportBiometria10 = true;
            }

            try
            {
                // k is the last index, and the loop runs inclusively from 0 to k. An empty
                // collection gives k = -1, so nothing is sent and the method returns true with
                // executedCount 0.
                int k = this.m_Device.DeviceData.Authentication.UserCollection.Count - 1;
                for (int j = 0; j <= k; j++)
                {
                    oUser = this.m_Device.DeviceData.Authentication.UserCollection[j];

                    // A user who fails isSupportedLatin is skipped with an information log and
                    // m_DispWarning set. Such a user is not counted and does not make the method
                    // return false.
                    if (!isSupportedLatin(oUser))
                    {
                        this.m_DispWarning = true;
                        string warningMessage = string.Format(GetMessageResource("NotSupportLatinAuth"), oUser.AuthUserSetting.UserName);
                        this.myLogger.UserLog(warningMessage, "I");
                        continue;                  
                    }

                    if (isSupportBiometria10)
                    {
                        // Writes the bio device type back onto the user's own data before anything
                        // is sent. Because offld goes in by ref, this call may change it.
                        oUser.UserAuthData.BiometricAuthDeviceType = GetBioAuthType(ref offld);
                    }

                    // The extra-card setting is device-wide. When it is on, every user is sent as
                    // ExtraCardType whatever their own AuthDataType. When it is off, the user's
                    // type is mapped through ConvertAuthDataType.
                    bool isExtraCard = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType();
                    if (isExtraCard)
                    {
                        oDeviceType = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ExtraCardType;
                    }
                    else
                    {                                                                   
                        oDeviceType = ConvertAuthDataType(oDeviceType, oUser.UserAuthData.AuthDataType);
                    }

                    // Only users whose auth data is flagged Unknown or Edited are sent. Users with
                    // any other flag are left as they are and are not counted.
                    if ((oUser.UserAuthData.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Unknown) ||
                         (oUser.UserAuthData.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited))              
                    {
                        // A user with no data of the chosen type is skipped. The skip neither
                        // counts as a success nor fails the method.
                        if (!oUser.HasAuthData(oDeviceType, ""))
                        {
                            // ICカードがないのに連結しようとすると不正リクエストを応答してくるので何もしないでいる。
                            continue;
                        }
                        // 登録
                        deviceAuthMethod = "";
                        // deviceAuthMethod was reset to "" just above. Any type without a case,
                        // such as NotUse, therefore leaves it empty, and the guard after the
                        // switch skips that user.
                        switch (oDeviceType)
                        {                        
                            // Biometric sends no card type. Its fixed size may be replaced by
                            // GetBioAuthType, which also supplies the device type string when
                            // isSupportBiometria10 is true.
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Biometric:
                                deviceAuthMethod = "BiometricAuth";                              
                                cardType = "";
                                offld = 376;
                                if (isSupportBiometria10)
                                {
                                    bioAuthDeviceType = GetBioAuthType(ref offld);                                   
                                }
                                break;
                            // Each card case sends its own name as CardType and a fixed size. The
                            // padding step later uses that size to stretch AuthData to twice as
                            // many characters.
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Felica:
                                deviceAuthMethod = "CardAuth";
                                cardType = "Felica";
                                offld = 16;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Mifare:
                                deviceAuthMethod = "CardAuth";
                                cardType = "Mifare";
                                offld = 16;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Hid:
                                deviceAuthMethod = "CardAuth";
                                cardType = "Hid";
                                offld = 16;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.MifarePid:
                                deviceAuthMethod = "CardAuth";
                                cardType = "MifarePid";
                                offld = 16;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.LegicPid:
                                deviceAuthMethod = "CardAuth";
                                cardType = "LegicPid";
                                offld = 16;
                                break;
                            // These three card types use the larger fixed size. For example, a
                            // 50-character AuthData is padded to 128 characters with AuthDataSize
                            // 64.
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Ssfc:
                                deviceAuthMethod = "CardAuth";
                                cardType = "Ssfc";
                                offld = 64;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FcfGeneral:
                                deviceAuthMethod = "CardAuth";
                                cardType = "FcfGeneral";
                                offld = 64;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FcfCampus:
                                deviceAuthMethod = "CardAuth";
                                cardType = "FcfCampus";
                                offld = 64;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.HidIClass:
                                deviceAuthMethod = "CardAuth";
                                cardType = "HidIClass";
                                offld = 16;
                                break;
                            // Multiple sets no size here. offld therefore carries over from
                            // GetBioAuthType or from the previous user.
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Multiple:
                                deviceAuthMethod = "CardAuth";
                                cardType = "Multiple";
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FelicaPrivate:
                                deviceAuthMethod = "CardAuth";
                                cardType = "FelicaPrivate";
                                offld = 16;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Android:
                                deviceAuthMethod = "CardAuth";
                                cardType = "Android";
                                // Android takes its size from the data itself, half the character
                                // count. A 40-character AuthData gives offld 20, and padding to 40
                                // characters then changes nothing.
                                offld = oUser.UserAuthData.AuthData.Length / 2;
                                break;
                            case DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ExtraCardType:
                                deviceAuthMethod = "CardAuth";
                                // The card type name comes from the device setting. The 512 set
                                // here is always replaced below, because the extra-card branch
                                // there tests the same setting that chose this case.
                                cardType = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
                                offld = 512;
                                break;
                        }

                        // A request is built only when the switch chose a method and the user
                        // actually has AuthData. Otherwise the user is passed over silently.
                        if (!deviceAuthMethod.Equals("") && oUser.UserAuthData.AuthData != null && oUser.UserAuthData.AuthData.Length > 0)
                        {
                            if (this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType())
                            {
                                // ExtraCardType_117 uses the full character count as its size, and
                                // the other extra types use half. A 32-character AuthData gives 32
                                // for _117 and 16 for the rest. Extra-card data is not padded.
                                if (this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_117"))
                                {
                                    offld = oUser.UserAuthData.AuthData.Length;
                                }
                                else
                                {
                                    offld = oUser.UserAuthData.AuthData.Length / 2;
                                }
                            }
                            else
                            {
                                // Pads with 'F' so that the data fills offld * 2 characters. This
                                // changes the user's stored AuthData in place. For example, Felica
                                // (offld 16) turns 20 characters into 32. PadRight never
                                // truncates, so data that is already longer is sent as it stands.
                                oUser.UserAuthData.AuthData = oUser.UserAuthData.AuthData.PadRight(offld * 2, 'F');
                            }

                            // This runs after padding, so a Multiple user is padded with the
                            // carried-over offld. Only the CardType text sent to the device
                            // changes, to ExtraCardType_143, and only when IsOverVersionCommon(5,
                            // 5) returns true.
                            if (this.IsOverVersionCommon(5, 5) && cardType == "Multiple")
                            {
                                cardType = "ExtraCardType_143";
                            }

                            // The file name combines AuthNo with a value from m_rnd, so successive
                            // users and calls get distinct temporary files.
                            attachFilePath = String.Format(localAppFolder + "\\Systemdata\\data\\authtemp_{0}{1}.bin", oUser.AuthUserSetting.AuthNo, m_rnd.Next());

                            // ExtraCardType_117 data is written by its own helper. Both helpers
                            // take offld by ref, so the AuthDataSize placed in the request is
                            // whatever they leave in it.
                            if (cardType.Equals("ExtraCardType_117"))
                            {
                                CMessageUtility.MakeAttachDataFileExtraCardType_117(attachFilePath, oUser.UserAuthData.AuthData, ref offld);
                            }
                            else
                            {
                                CMessageUtility.MakeAttachDataFile(attachFilePath, oUser.UserAuthData.AuthData, ref offld);
                            }

                            // XML要求文字列作成
                            if (isSupportBiometria10)
                            {
                                // Stays empty unless bioAuthDataArea is SecondArea. Its text is
                                // inserted at placeholder {7}, between BiometricAuthDeviceType and
                                // AuthDataSize.
                                string areaTag = "";
                                if (bioAuthDataArea == DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.BioOptionEnum.SecondArea)
                                {
                                    areaTag = "<AuthDataArea>SecondArea</AuthDataArea>";
                                }
                                // This template carries both CardType and BiometricAuthDeviceType.
                                // Whichever of the two is empty for this user is stripped just
                                // below.
                                base64Req = string.Format("<AppReqSetUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AuthNo>{2}</AuthNo><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><BiometricAuthDeviceType>{5}</BiometricAuthDeviceType>{7}<AuthDataSize>{6}</AuthDataSize></AppReqSetUserAuthData>", this.m_AuthKey, this.m_LockKey, oUser.AuthUserSetting.AuthNo, deviceAuthMethod, cardType, bioAuthDeviceType, offld,areaTag);
                            }
                            else
                            {
                                // The older template has no BiometricAuthDeviceType or area
                                // element, so bioAuthDataArea has no effect on this path.
                                base64Req = String.Format(
                                        "<AppReqSetUserAuthData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AuthNo>{2}</AuthNo><DeviceAuthMethod>{3}</DeviceAuthMethod><CardType>{4}</CardType><AuthDataSize>{5}</AuthDataSize></AppReqSetUserAuthData>",
                                        m_AuthKey,
                                        m_LockKey,
                                        oUser.AuthUserSetting.AuthNo,
                                        deviceAuthMethod,
                                        cardType,
                                        offld);
                            }
                            // Replace removes only an element with no content. A biometric request
                            // therefore loses its empty CardType, and a card request loses an
                            // empty BiometricAuthDeviceType. On the older template the second
                            // Replace finds nothing to remove.
                            if (oDeviceType == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Biometric)
                            {
                                base64Req = base64Req.Replace("<CardType></CardType>", "");
                            }
                            else
                            {
                                base64Req = base64Req.Replace("<BiometricAuthDeviceType></BiometricAuthDeviceType>", "");
                            }

                            isAttached = true;
                            // AuthKey and LockKey are masked in the logged request. The response
                            // is logged as received.
                            this.myLogger.XmlLog("WriteUserAuthData_In", MaskKeysForLog(base64Req));
                            // The response is also stored in m_Response, so the last reply stays
                            // available to the rest of the class after the loop.
                            base64Resp = m_Req.Request("AppReqSetUserAuthData", authNo, timeOut, base64Req, attachFilePath, isAttached);
                            this.m_Response = base64Resp;
                            this.myLogger.XmlLog("WriteUserAuthData_Out", base64Resp);
                            this.myLogger.log(attachFilePath, "WriteUserAuthData_AttachmentFile", "");

                            // The temporary file is deleted whatever the response was. Errors
                            // while deleting are swallowed, so a locked or missing file does not
                            // fail the write.
                            try
                            {
                                if (File.Exists(attachFilePath))
                                {
                                    File.Delete(attachFilePath);
                                }
                            }
                            catch (Exception)
                            {
                            }

                            //レスポンスの検査
                            if (CMessageUtility.IsAck(base64Resp, m_MessageNamespace))
                            {
                                // Success
                                executed++;
                               // Only acknowledged users are counted, and each is logged by name.
                               this.myLogger.UserLog(string.Format(GetMessageResource("SetUserAuthData"), oUser.AuthUserSetting.UserName), "I");
                            }
                            else
                            {
                                // Errors while reading the fault are swallowed, so the failure is
                                // still logged below, with empty details when m_Fault is null.
                                try
                                {
                                    m_Fault = CMessageUtility.GetFault(base64Resp, m_MessageNamespace);
                                }
                                catch (Exception)
                                {
                                }

                                // Fail
                                string errorString = String.Empty;
                                if (m_Fault != null)
                                {
                                    errorString = m_Fault.detail.Result.ErrorDetails;
                                }
                                this.myLogger.UserLog(string.Format(GetMessageResource("SetUserAuthData") + "({1})", oUser.AuthUserSetting.UserName, errorString), "E");
                                // The first rejected user ends the whole method with false. Users
                                // after it are not sent, and the finally block still reports the
                                // successes so far through executedCount.
                                return false;
                            }
                        }
                    }
                   
                }
            }
            catch (Exception)                
            {
                // Any exception in the loop, for example from file writing or the request, turns
                // into false without a log entry here.
                return false;
            }
            finally
            {
                // Runs on every exit from the try, including the early false returns. The caller
                // therefore always gets the number of acknowledged users.
                executedCount = executed;
            }
             return true;
        }

        /// <summary>
        /// 拡張連絡先に保持しているSMIMEを連結する。一括連結対応。
        /// </summary>
        /// <param name="executedCount">連結対象拡張連絡先数</param>
        /// <param name="dProgressValue">プログレス値</param>
        /// <param name="bActiveJobChk">ジョブステータス使用</param>
        /// <returns>処理結果(True:成功，False:失敗)</returns>
        public bool WriteAbbrSmime(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0.0f)
        {
            // When address entries or S/MIME setting are not supported, this returns true and
            // sends nothing. executedCount is left as passed.
            if (!this.isSupportAbbr())
            {
                return true;
            }

            if (!this.isSupportSetSmime())
            {
                return true;
            }

            String base64Resp = null;
            String base64Req = null;
            int authNo = 0;
            int timeOut = 1000;
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr abbr = null;
            String attachFilePath = null;
            Boolean isAttached = false;
            // Never set in this method except through MakeAttachDataFile's ref argument. The
            // CertSize in each request is therefore whatever that helper leaves, and it carries
            // over between entries.
            int offld = 0;
            int executed = 0;

            String SpecialFolder = Convert.ToString(Path.DirectorySeparatorChar) + "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
            string localAppFolder = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
            localAppFolder += SpecialFolder;

            try
            {
                // Walks the whole address collection by index. An empty collection sends nothing
                // and returns true with a count of 0.
                int k = this.m_Device.DeviceData.Address.AbbrCollection.Count - 1;
                for (int j = 0; j <= k; j++)
                {
                    abbr = this.m_Device.DeviceData.Address.AbbrCollection[j];

                    // 新規変更があれば
                    if ((abbr.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Unknown) ||
                            ((abbr.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited) &&
                            (abbr.SendConfiguration.AddressInfo.CertEditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited))
                         )
                    {
                        // Reached for entries flagged Unknown, or for Edited entries whose
                        // CertEditFlag is also Edited. An entry edited only in other fields does
                        // not resend its certificate.
                        var cert = abbr.SendConfiguration.AddressInfo.CertificationData;
                        // Entries without certificate bytes are skipped without logging or
                        // counting.
                        if (cert != null && cert.Length > 0)
                        {
                            // AbbrNo plus a random number from m_rnd keeps temporary file names
                            // apart between entries and calls.
                            attachFilePath = String.Format(localAppFolder + "\\Systemdata\\data\\abbrcerttemp_{0}{1}.bin", abbr.AbbrNo, m_rnd.Next());

                            // 公開鍵/署名 書込。
                            CMessageUtility.MakeAttachDataFile(attachFilePath, cert, ref offld);

                            //XML要求文字列作成
                            if (bActiveJobChk == true)
                            {
                                // With bActiveJobChk the request carries ActiveJobCheck and no
                                // LockKey. Without it, the request carries LockKey instead. Only
                                // these two elements differ between the templates.
                                base64Req = string.Format(
                                          "<AppReqSetSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ActiveJobCheck>{1}</ActiveJobCheck><AddressType>Abbr</AddressType><AddressNo>{2}</AddressNo><CertSize>{3}</CertSize></AppReqSetSMime>",
                                          m_AuthKey,
                                          "true", //ActiveJobCheckはbool型のためC#関数のToStringの値(大文字)ではなくXML要求には小文字で連結する
                                          abbr.AbbrNo,
                                          offld);
                            }
                            else
                            {
                                base64Req = string.Format(
                                          "<AppReqSetSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AddressType>Abbr</AddressType><AddressNo>{2}</AddressNo><CertSize>{3}</CertSize></AppReqSetSMime>",
                                          m_AuthKey,
                                          m_LockKey,
                                          abbr.AbbrNo,
                                          offld);

                            }
                                //リクエスト送信            
                                isAttached = true;

                            // Keys are masked for the log, and the unmasked request is what gets
                            // sent.
                            this.myLogger.XmlLog("WriteAbbrSmime_In", MaskKeysForLog(base64Req));
                                base64Resp = m_Req.Request("AppReqSetSMime", authNo, timeOut, base64Req, attachFilePath, isAttached);
                            this.m_Response = base64Resp;
                            this.myLogger.XmlLog("WriteAbbrSmime_Out", base64Resp);
                            this.myLogger.log(attachFilePath, "WriteAbbrSmime_AttachmentFile", "");

                                // The file is removed after every send, successful or not. Any
                                // delete error is ignored.
                                try
                                {
                                    if (File.Exists(attachFilePath))
                                    {
                                        File.Delete(attachFilePath);
                                    }
                                }
                                catch (Exception)
                                {
                                }

                                //レスポンスの検査
                                if (CMessageUtility.IsAck(base64Resp, m_MessageNamespace))
                                {
                                    // Success
                                    executed++;
                                 // Counted and logged by entry number only when the device
                                 // acknowledges.
                                 this.myLogger.UserLog(string.Format(GetMessageResource("WriteAbbrSmime"), abbr.AbbrNo), "I");
                                }
                                else
                                {
                                    try
                                    {
                                        m_Fault = CMessageUtility.GetFault(base64Resp, m_MessageNamespace);
                                    }
                                    catch
                                    {
                                    }

                                    // Fail

                                    String errorString = String.Empty;
                                    if (m_Fault != null)
                                    {
                                        errorString = m_Fault.detail.Result.ErrorDetails;
                                    }
                                 // A rejection is logged and the loop moves on. Rejected entries
                                 // leave the return value at true, so only executedCount shows how
                                 // many succeeded.
                                 this.myLogger.UserLog(string.Format(GetMessageResource("WriteAbbrSmime") + "({1})", abbr.AbbrNo, errorString), "E");
                                }
                            }
                            }
                        }
            }
            catch (Exception ex)
            {
                // Any exception stops the loop, is logged with the current entry's number and the
                // exception message, and returns false.
                var errorString = ex.Message;
                this.myLogger.UserLog(string.Format(GetMessageResource("WriteAbbrSmime") + "({1})", abbr.AbbrNo, errorString), "E");
                                return false;
            }
            finally
            {
                // Always reports the number of acknowledged entries, including when an exception
                // ended the loop.
                executedCount = executed;
            }

            return true;
        }

        /// <summary>
        /// プログラムキーに保持しているSMIMEを連結する。
        /// </summary>
        /// <param name="executedCount">連結対象プログラムキー数</param>
        /// <param name="dProgressValue">プログレス値</param>
        /// <param name="bActiveJobChk">ジョブステータス使用</param>
        /// <returns>処理結果(True:成功，False:失敗)</returns>
        public bool WriteProgramKeySmime(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0.0f)
        {
            // When program keys or S/MIME for them are not supported, this returns true, sends
            // nothing and leaves executedCount as passed.
            if (!this.isSupportProgramKey())
            {
                return true;
            }

            if (!this.isSupportSetSmimeForProramKey())
            {
                return true;
            }

            String base64Resp = null;
            String base64Req = null;
            int authNo = 0;
            int timeOut = 1000;
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey programKey = null;
            String attachFilePath = null;
            Boolean isAttached = false;
            // As in WriteAbbrSmime, CertSize comes only from MakeAttachDataFile's ref argument and
            // carries over between keys.
            int offld = 0;
            int executed = 0;

            String SpecialFolder = Convert.ToString(Path.DirectorySeparatorChar) + "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
            string localAppFolder = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
            localAppFolder += SpecialFolder;

            try
            {
                int k = this.m_Device.DeviceData.Address.ProgramKeyCollection.Count - 1;
                for (int j = 0; j <= k; j++)
                {
                    programKey = this.m_Device.DeviceData.Address.ProgramKeyCollection[j];

                    // 新規変更があれば
                    if ((programKey.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Unknown) ||
                         (programKey.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited))
                    {
                        // Unlike the address entries, any Unknown or Edited program key resends
                        // its certificate. CertEditFlag is not checked here.
                        var cert = programKey.SendConfiguration.AddressInfo.CertificationData;
                        if (cert != null && cert.Length > 0)
                        {
                            // The temporary file name combines KeyNo with a random number.
                            attachFilePath = String.Format(localAppFolder + "\\Systemdata\\data\\progrcerttemp_{0}{1}.bin", programKey.KeyNo, m_rnd.Next());

                            // 公開鍵/署名 書込。
                            CMessageUtility.MakeAttachDataFile(attachFilePath, cert, ref offld);

                            //XML要求文字列作成
                            if (bActiveJobChk == true)
                            {
                                // Same split as for address entries: ActiveJobCheck without
                                // LockKey, or LockKey without ActiveJobCheck, with AddressType set
                                // to ProgramKey.
                                base64Req = string.Format(
                                          "<AppReqSetSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ActiveJobCheck>{1}</ActiveJobCheck><AddressType>ProgramKey</AddressType><AddressNo>{2}</AddressNo><CertSize>{3}</CertSize></AppReqSetSMime>",
                                          m_AuthKey,
                                          "true", //ActiveJobCheckはbool型のためC#関数のToStringの値(大文字)ではなくXML要求には小文字で連結する
                                          programKey.KeyNo,
                                          offld);
                            }
                            else
                            {
                                base64Req = string.Format(
                                          "<AppReqSetSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AddressType>ProgramKey</AddressType><AddressNo>{2}</AddressNo><CertSize>{3}</CertSize></AppReqSetSMime>",
                                          m_AuthKey,
                                          m_LockKey,
                                          programKey.KeyNo,
                                          offld);

                            }
                            //リクエスト送信 
                            isAttached = true;

                            this.myLogger.XmlLog("WriteProgramKeySmime_In", MaskKeysForLog(base64Req));
                            // The response is also kept in m_Response for the rest of the class.
                            base64Resp = m_Req.Request("AppReqSetSMime", authNo, timeOut, base64Req, attachFilePath, isAttached);
                            this.m_Response = base64Resp;
                            this.myLogger.XmlLog("WriteProgramKeySmime_Out", base64Resp);
                            this.myLogger.log(attachFilePath, "WriteProgramKeySmime_AttachmentFile", "");

                            // The temporary file is deleted regardless of the outcome, and delete
                            // failures are swallowed.
                            try
                            {
                                if (File.Exists(attachFilePath))
                                {
                                    File.Delete(attachFilePath);
                                }
                            }
                            catch (Exception)
                            {
                            }

                            //レスポンスの検査
                            if (CMessageUtility.IsAck(base64Resp, m_MessageNamespace))
                            {
                                // Success
                                executed++;                               
                                // Only acknowledged keys are counted.
                                this.myLogger.UserLog(string.Format(GetMessageResource("WriteProgramKeySmime"),programKey.KeyNo), "I");
                            }
                            else
                            {
                                try
                                {
                                    m_Fault = CMessageUtility.GetFault(base64Resp, m_MessageNamespace);
                                }
                                catch
                                {
                                }

                                // Fail

                                String errorString = String.Empty;
                                if (m_Fault != null)
                                {
                                    errorString = m_Fault.detail.Result.ErrorDetails;
                                }
                              // A rejected key is logged and the loop continues, so the method can
                              // return true with fewer keys counted than were sent.
                              this.myLogger.UserLog(string.Format(GetMessageResource("WriteProgramKeySmime") + "({1})", programKey.KeyNo, errorString), "E");
                            }
                        }
                    }
                }
            }
            catch (Exception)
            {
                // Exceptions end the loop and return false without a log entry here. The count so
                // far is still set in finally.
                return false;
            }
            finally
            {
                executedCount = executed;
            }
            return true;
        }

        /// <summary>ログ出力用に認証キーとロックキーを伏せる</summary>
        private static String MaskKeysForLog(String xml)
        {
            // Null or empty input is returned unchanged, so callers can log whatever they built.
            if (String.IsNullOrEmpty(xml))
            {
                return xml;
            }
            // The backreference makes the closing tag match the opening one, and [^<]* takes the
            // whole text content. For example, <AuthKey>abc</AuthKey> becomes
            // <AuthKey>****</AuthKey>, and an empty <LockKey></LockKey> also becomes
            // <LockKey>****</LockKey>. Other elements are left untouched.
            return Regex.Replace(xml, "<(AuthKey|LockKey)>[^<]*</\\1>", "<$1>****</$1>");
        }


    }

}
