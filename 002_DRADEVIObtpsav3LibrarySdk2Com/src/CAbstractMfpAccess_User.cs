/*
 * Writes the user authentication settings held in m_Device.DeviceData to the device as XML request
 * messages. Each method returns true on success and false on a rejected reply or any exception.
 * Three per-user writers walk the user collection, pick users by edit flag and adjust each setting
 * for the API version. They send one AppReqSetUserAuthSetting per user, stop at the first
 * rejection and advance the shared m_ProgressValue once per user sent. WriteUserByPackage writes
 * the whole collection into a temporary CSV attachment for a single AppReqSetPackageData request.
 * WritePublicUser sends the public user alone. Each method keeps the last reply in m_Response and,
 * on rejection, tries to store the parsed fault in m_Fault.
 */
using System;
using System.IO;
using System.Xml.Serialization;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// KM.NET.SDK経由でMFP操作を行う、共通動作クラス
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// ユーザ認証情報書き込み時、既存ユーザの更新を行う
        /// </summary>
        /// <param name="executedCount">[O]書き込み対象設定数</param>
        /// <param name="dProgressValue">プログレスバー用</param>
        /// <returns>成功または失敗の結果が返り、成功はtrue、失敗はfalse</returns>
        public bool WriteUserAuthSettingForUpdate(ref int executedCount, double dProgressValue = 0)
        {
            // When the device does not support user settings, the method reports success and sends
            // nothing. This return comes before the try block, so the finally clause does not run
            // and the caller's executedCount keeps whatever value it had.
            if (!isSupportUser())
            {
                return true;
            }

            // These request settings are shared by every message in the loop. timeout and waitTime
            // go unchanged to m_Req.Request. create and overWrite become the lowercase text of the
            // Auto and OverWrite elements, so each message carries "<Auto>false</Auto>" and
            // "<OverWrite>true</OverWrite>".
            string xml = null;
            string response = null;
            int timeout = 0;
            int waitTime = 1000;
            bool create = false;		//新規作成（Ａｕｔｏ）：Off固定
            bool overWrite = true;		//上書き（ＯｖｅｒＷｒｉｔｅ）：On固定

            CUserInfo user = null;     // ユーザ
            string userMessageBody = null;
            // successCount counts acknowledged users only. The finally block copies it into
            // executedCount on every path through the try. For example, if the first two Update
            // users are acknowledged and the third is rejected, the method returns false and the
            // caller still sees 2.
            int successCount = 0;
            CUserInfo compareUserInfo = null;
            int userNo = 0;
            bool bTrack = false;
            CTrackInfo trackInfo = null;
            bool forAddress = false;

            try
            {
                // The loop walks DeviceData's users by index. bTrack is reloaded from
                // DeviceDataB02's IsTrackWithAuthentication on every pass, because the track
                // checks below may switch it off for one user and that must not carry over to the
                // next.
                for (int no = 0; no < m_Device.DeviceData.Authentication.UserCollection.Count; no++)
                {
                    //先にAppReqSetUserAuthSettingでトラックに値をセットしない指定になっているか確認しておく
                    //登録に失敗しても、トラック指定する場合としない場合の２種のファイルを作成してしまうため
                    bTrack = m_Device.DeviceDataB02.Authentication.AuthSetting.IsTrackWithAuthentication;
                    user = m_Device.DeviceData.Authentication.UserCollection[no];
                    // Only users flagged Update are written here. Users with any other flag get no
                    // progress, logging or request.
                    if (user.EditFlag == CEnumDefine.EEditFlag.Update)
                    {
                        // A user that isSupportedLatin rejects is skipped, not failed.
                        // m_DispWarning is raised, an informational line names the user, and the
                        // loop moves on without advancing progress or counting the user.
                        if (!isSupportedLatin(user))
                        {
                            m_DispWarning = true;
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAuth"), user.AuthUserSetting.UserName), "I");
                            continue;
                        }
                        // Progress advances by dProgressValue once per user actually attempted,
                        // before its request is sent, so a user that later fails has still moved
                        // the bar. With the default of 0 nothing is added, but the event still
                        // fires.
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        //パスワード値の比較
                        if (int.TryParse(user.AuthUserSetting.AuthNo, out userNo))
                        {
                            // When AuthNo parses as an integer, the user with that number is
                            // looked up in DeviceDataB02. If that user's password equals the one
                            // about to be sent, the outgoing password is set to null, so an
                            // unchanged password reaches the message builder as null. A
                            // non-numeric AuthNo, or a number with no match, leaves the password
                            // as it is.
                            compareUserInfo = m_Device.DeviceDataB02.Authentication.UserCollection.ItemByAuthNo(userNo);
                            if (compareUserInfo != null)
                            {
                                if (compareUserInfo.AuthUserSetting.Password.Equals(user.AuthUserSetting.Password))
                                {
                                    user.AuthUserSetting.Password = null;
                                }
                            }
                        }

                        // Track assignment stays on only when tracking with authentication is
                        // enabled, the user names a track, and DeviceDataB02 has a track by that
                        // name. A null, empty or unknown TrackName turns bTrack off for this user
                        // only. The result is the third argument to GetAuthUserSettingMessage.
                        if (user.AuthUserSetting.TrackName == null || user.AuthUserSetting.TrackName.Length == 0)
                        {
                            bTrack = false;
                        }
                        else
                        {
                            trackInfo = m_Device.DeviceDataB02.Authentication.TrackCollection.ItemByTrackName(user.AuthUserSetting.TrackName);
                            if (bTrack == true && trackInfo == null)
                            {
                                bTrack = false;
                            }
                        }

                        //機能制限の宛先手動出力
                        forAddress = false;
                        // A "FaxOnly" manual address input is downgraded to "Off" only for OAP
                        // versions below 4.2. Versions 3.x, 4.0 and 4.1 take this path; 4.2 and
                        // 5.0 do not. Any other value is sent as it is.
                        if (m_OapVersion.Major < 4)
                        {
                            forAddress = true;
                        }
                        else if (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2)
                        {
                            forAddress = true;
                        }
                        if (forAddress)
                        {
                            if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                            {
                                user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                            }
                        }

                        //管理者
                        if (!IsOverVersionCommon(7, 19) || IsOverVersionCommon(51, 0))
                        {
                            // This branch runs when IsOverVersionCommon(7, 19) is false or
                            // IsOverVersionCommon(51, 0) is true, and only the single IsAdmin flag
                            // is kept. If the admin type was edited, IsAdmin becomes true when the
                            // authority equals "AdminAll". It also becomes true when the authority
                            // equals "AdminIndividual" and all three of the authentication,
                            // security and network detail flags are set. In every other edited
                            // case it becomes false.
                            if (user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType == true)
                            {
                                if (user.AuthUserSetting.EmpowermentAuthority.Equals("AdminAll"))
                                {
                                    user.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                }
                                else if (user.AuthUserSetting.EmpowermentAuthority.Equals("AdminIndividual"))
                                {
                                    if (user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication &&
                                        user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity &&
                                        user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                                    {
                                        user.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                    }
                                    else
                                    {
                                        user.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                    }
                                }
                                else
                                {
                                    user.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                }
                            }
                            // These four fields are cleared for every user on this version path,
                            // whether or not the admin type was edited. As a result, the detailed
                            // admin fields never reach the message builder here.
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                        }
                        else
                        {
                            // Between those two versions the opposite choice is made. An edited
                            // admin type keeps AdminEx and drops the plain Admin value, while an
                            // unedited one keeps Admin and drops every AdminEx field. Either way,
                            // the message carries only one of the two forms.
                            if (user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType == true)
                            {
                                user.AuthUserSetting.EmpowermentAuthority.Admin = null;
                            }
                            else
                            {
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                            }
                        }

                        // The user body is built from the adjusted setting and bTrack. It is then
                        // wrapped, by plain string concatenation, with m_AuthKey in OperatorInfo,
                        // the fixed create condition and the current m_LockKey.
                        userMessageBody = CMessageUtility.GetAuthUserSettingMessage(user.AuthUserSetting, m_MessageNamespace, bTrack);
                        xml = "<AppReqSetUserAuthSetting>" +
                              "<OperatorInfo>" + "<AuthKey>" + m_AuthKey + "</AuthKey>" + "</OperatorInfo>" +
                              "<CreateCondition>" +
                              "<Auto>" + create.ToString().ToLower() + "</Auto>" +
                              "<OverWrite>" + overWrite.ToString().ToLower() + "</OverWrite>" +
                              "</CreateCondition>" +
                              "<LockKey>" + m_LockKey + "</LockKey>" +
                              userMessageBody +
                              "</AppReqSetUserAuthSetting>";

                        myLogger.XmlLog("WriteUserAuthSettingForUpdate_In", xml);
                        // Each user costs one request. The raw reply is kept in m_Response and
                        // logged together with the outgoing XML under this method's tags.
                        response = m_Req.Request("AppReqSetUserAuthSetting", timeout, waitTime, xml);
                        m_Response = response;
                        myLogger.XmlLog("WriteUserAuthSettingForUpdate_Out", response);
                        // Only an acknowledgement counts as success. The first reply that is not
                        // one ends the whole method with false, so later users in the collection
                        // are not written at all.
                        if (CMessageUtility.IsAck(response, m_MessageNamespace))
                        {
                            successCount++;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting"), user.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            // When fault parsing throws, the fault is cleared, and the error log
                            // then shows an empty string.
                            try
                            {
                                m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                            }
                            catch (Exception)
                            {
                                //m_Faultをnullにする
                                m_Fault = null;
                            }

                            string errorDetail = "";
                            if (m_Fault != null)
                            {
                                // The error detail is read from the parsed fault's
                                // detail.Result.ErrorDetails and stays an empty string when no
                                // fault is available.
                                errorDetail = m_Fault.detail.Result.ErrorDetails;
                            }
                            // "({1})" is appended to the resource text, so the user name is
                            // argument 0 and the error detail, argument 1, appears in parentheses
                            // at the end. A detail of ABC, for example, ends the line with
                            // "(ABC)".
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting") + "({1})", user.AuthUserSetting.UserName, errorDetail), "E");

                            return false;
                        }
                    }
                }
                // The method reaches this point when every Update user was either skipped or
                // acknowledged. An empty collection, or one with no Update users, also ends here
                // with true and an executedCount of 0.
                return true;
            }
            catch (Exception)
            {
                // Any exception from the data model, the message helpers or the request ends the
                // write with false. The users acknowledged before the exception are still reported
                // through executedCount.
                return false;
            }
            finally
            {
                executedCount = successCount;
            }
        }
        /// <summary>
        /// ユーザ認証情報書き込み時、既存ユーザの更新を行う（コピー用）
        /// </summary>
        /// <param name="executedCount">[O]書き込み対象設定数</param>
        /// <param name="dProgressValue">プログレスバー用</param>
        /// <returns>成功または失敗の結果が返り、成功はtrue、失敗はfalse</returns>
        public bool WriteUserAuthSettingForCopy(ref int executedCount, double dProgressValue = 0)
        {
            // This method follows the same path as WriteUserAuthSettingForUpdate: Update-flagged
            // users only, Auto false and OverWrite true, and a stop at the first rejection. It
            // differs in two places: the track lookup source and the handling of a fault reply
            // that fails to parse. An unsupported device returns true here and leaves
            // executedCount untouched.
            if (!isSupportUser())
            {
                return true;
            }

            string xml = null;
            string response = null;
            int timeout = 0;
            int waitTime = 1000;
            bool create = false;		//新規作成（Ａｕｔｏ）：Off固定
            bool overWrite = true;		//上書き（ＯｖｅｒＷｒｉｔｅ）：On固定

            CUserInfo user = null;     // ユーザ
            string userMessageBody = null;
            int successCount = 0;
            CUserInfo compareUserInfo = null;
            int userNo = 0;
            bool bTrack = false;
            CTrackInfo trackInfo = null;
            bool forAddress = false;

            try
            {
                // Selection is again by EditFlag Update, so New users in the same collection are
                // ignored by this method.
                for (int no = 0; no < m_Device.DeviceData.Authentication.UserCollection.Count; no++)
                {
                    //先にAppReqSetUserAuthSettingでトラックに値をセットしない指定になっているか確認しておく
                    //登録に失敗しても、トラック指定する場合としない場合の２種のファイルを作成してしまうため
                    bTrack = m_Device.DeviceDataB02.Authentication.AuthSetting.IsTrackWithAuthentication;
                    user = m_Device.DeviceData.Authentication.UserCollection[no];
                    if (user.EditFlag == CEnumDefine.EEditFlag.Update)
                    {
                        // A Latin-incompatible user is handled as in the update writer: the
                        // warning flag is raised, an informational line is logged, and the user is
                        // neither sent nor counted.
                        if (!isSupportedLatin(user))
                        {
                            m_DispWarning = true;
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAuth"), user.AuthUserSetting.UserName), "I");
                            continue;
                        }
                        // Progress moves once per user about to be sent, before the reply is
                        // known.
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        //パスワード値の比較
                        if (int.TryParse(user.AuthUserSetting.AuthNo, out userNo))
                        {
                            // The password is compared with DeviceDataB02's user of the same
                            // number and cleared to null when the two are equal. A non-numeric
                            // AuthNo skips the comparison.
                            compareUserInfo = m_Device.DeviceDataB02.Authentication.UserCollection.ItemByAuthNo(userNo);
                            if (compareUserInfo != null)
                            {
                                if (compareUserInfo.AuthUserSetting.Password.Equals(user.AuthUserSetting.Password))
                                {
                                    user.AuthUserSetting.Password = null;
                                }
                            }
                        }

                        if (user.AuthUserSetting.TrackName == null || user.AuthUserSetting.TrackName.Length == 0)
                        {
                            bTrack = false;
                        }
                        else
                        {
                            // Here the track name is resolved against DeviceData's own
                            // TrackCollection, the same data set the users come from. A track
                            // present there but absent from DeviceDataB02 therefore keeps bTrack
                            // on, as long as tracking with authentication is enabled.
                            trackInfo = m_Device.DeviceData.Authentication.TrackCollection.ItemByTrackName(user.AuthUserSetting.TrackName);
                            if (bTrack == true && trackInfo == null)
                            {
                                bTrack = false;
                            }
                        }

                        //機能制限の宛先手動出力
                        forAddress = false;
                        // The same below-4.2 rule applies: 4.1 turns "FaxOnly" into "Off", while
                        // 4.2 leaves it.
                        if (m_OapVersion.Major < 4)
                        {
                            forAddress = true;
                        }
                        else if (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2)
                        {
                            forAddress = true;
                        }
                        if (forAddress)
                        {
                            if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                            {
                                user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                            }
                        }

                        //管理者
                        if (!IsOverVersionCommon(7, 19) || IsOverVersionCommon(51, 0))
                        {
                            // The admin fields are shaped by the same version test as in the
                            // update writer. On this path IsAdmin is recomputed for an edited
                            // admin type, and the AdminEx fields are always cleared.
                            if (user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType == true)
                            {
                                if (user.AuthUserSetting.EmpowermentAuthority.Equals("AdminAll"))
                                {
                                    user.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                }
                                else if (user.AuthUserSetting.EmpowermentAuthority.Equals("AdminIndividual"))
                                {
                                    if (user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication &&
                                        user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity &&
                                        user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                                    {
                                        user.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                    }
                                    else
                                    {
                                        user.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                    }
                                }
                                else
                                {
                                    user.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                }
                            }
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                        }
                        else
                        {
                            // Otherwise, an edited admin type drops Admin and keeps AdminEx, and
                            // an unedited one keeps Admin and clears AdminEx.
                            if (user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType == true)
                            {
                                user.AuthUserSetting.EmpowermentAuthority.Admin = null;
                            }
                            else
                            {
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                            }
                        }

                        // The body and wrapper match the update writer's, with Auto "false" and
                        // OverWrite "true".
                        userMessageBody = CMessageUtility.GetAuthUserSettingMessage(user.AuthUserSetting, m_MessageNamespace, bTrack);
                        xml = "<AppReqSetUserAuthSetting>" +
                              "<OperatorInfo>" + "<AuthKey>" + m_AuthKey + "</AuthKey>" + "</OperatorInfo>" +
                              "<CreateCondition>" +
                              "<Auto>" + create.ToString().ToLower() + "</Auto>" +
                              "<OverWrite>" + overWrite.ToString().ToLower() + "</OverWrite>" +
                              "</CreateCondition>" +
                              "<LockKey>" + m_LockKey + "</LockKey>" +
                              userMessageBody +
                              "</AppReqSetUserAuthSetting>";
                        // The log tags in this method still read WriteUserAuthSettingForUpdate_In
                        // and _Out, so its entries appear under those names.
                        myLogger.XmlLog("WriteUserAuthSettingForUpdate_In", xml);
                        response = m_Req.Request("AppReqSetUserAuthSetting", timeout, waitTime, xml);
                        m_Response = response;
                        myLogger.XmlLog("WriteUserAuthSettingForUpdate_Out", response);
                        // An acknowledgement adds to successCount and logs the user at info level.
                        // Any other reply leads to the error path and an immediate false.
                        if (CMessageUtility.IsAck(response, m_MessageNamespace))
                        {
                            successCount++;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting"), user.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            try
                            {
                                m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                            }
                            catch (Exception)
                            {
                                //何もしない  m_Faultはnullのまま
                            }

                            string errorDetail = "";
                            if (m_Fault != null)
                            {
                                errorDetail = m_Fault.detail.Result.ErrorDetails;
                            }
                            // The user name fills argument 0 and the error detail, argument 1, is
                            // appended in parentheses.
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting") + "({1})", user.AuthUserSetting.UserName, errorDetail), "E");

                            return false;
                        }
                    }
                }
                // True means every Update user in the collection was skipped or acknowledged.
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // The finally block reports the acknowledged count whether the loop finished, hit
                // a rejection or threw.
                executedCount = successCount;
            }
        }
        /// <summary>
        /// ユーザ認証情報書き込み時、新規ユーザの追加のみ行い、既存ユーザの更新は行わない
        /// </summary>
        /// <param name="executedCount">[O]書き込み対象設定数</param>
        /// <param name="dProgressValue">プログレスバー用</param>
        /// <returns>成功または失敗の結果が返り、成功はtrue、失敗はfalse</returns>
        public bool WriteUserAuthSettingForAppend(ref int executedCount, double dProgressValue = 0)
        {
            // This method adds users flagged New and sends nothing for existing ones. An
            // unsupported device gets true with executedCount untouched.
            if (!isSupportUser())
            {
                return true;
            }

            string xml = null;
            string response = null;
            int timeout = 0;
            int waitTime = 1000;
            // Auto is sent as "true" and OverWrite as "false", the reverse of the update and copy
            // writers.
            bool create = true;		//新規作成（Ａｕｔｏ）：On固定
            bool overWrite = false;		//上書き（ＯｖｅｒＷｒｉｔｅ）：Off固定

            CUserInfo user = null;     // ユーザ
            string userMessageBody = null;
            // No compareUserInfo or userNo is needed here because new users get no password
            // comparison, so passwords are sent as stored.
            int successCount = 0;
            bool bTrack = false;
            CTrackInfo trackInfo = null;
            bool forAddress = false;

            try
            {
                for (int no = 0; no < m_Device.DeviceData.Authentication.UserCollection.Count; no++)
                {
                    //先にAppReqSetUserAuthSettingでトラックに値をセットしない指定になっているか確認しておく
                    //登録に失敗しても、トラック指定する場合としない場合の２種のファイルを作成してしまうため
                    bTrack = m_Device.DeviceDataB02.Authentication.AuthSetting.IsTrackWithAuthentication;
                    user = m_Device.DeviceData.Authentication.UserCollection[no];
                    // Only users flagged New are sent; Update users are ignored by this method.
                    if (user.EditFlag == CEnumDefine.EEditFlag.New)
                    {
                        if (!isSupportedLatin(user))
                        {
                            m_DispWarning = true;
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAuth"), user.AuthUserSetting.UserName), "I");
                            continue;
                        }
                        // Progress advances once per New user that passes the Latin check, before
                        // its request is sent.
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // AuthNo is forced to "0" before the message is built. On acknowledgement
                        // it is replaced with the number read from the reply, so a rejected user
                        // keeps "0" in the in-memory data.
                        user.AuthUserSetting.AuthNo = "0";

                        if (user.AuthUserSetting.TrackName == null || user.AuthUserSetting.TrackName.Length == 0)
                        {
                            bTrack = false;
                        }
                        else
                        {
                            // When the track check does not switch tracking off, a user-select
                            // TrackMode in DeviceDataB02 marks the setting IsSynchronizedTrack.
                            // Because the test is "bTrack and no track found", tracking that is
                            // already off reaches the else branch even for an unknown track name,
                            // so the flag can be set in that case too.
                            trackInfo = m_Device.DeviceDataB02.Authentication.TrackCollection.ItemByTrackName(user.AuthUserSetting.TrackName);
                            if (bTrack == true && trackInfo == null)
                            {
                                bTrack = false;
                            }
                            else
                            {
                                if (m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.IsUserSelect())
                                {
                                    user.AuthUserSetting.IsSynchronizedTrack = true;
                                }
                            }
                        }

                        //機能制限の宛先手動出力
                        forAddress = false;
                        // The same below-4.2 "FaxOnly" to "Off" downgrade is applied to each new
                        // user.
                        if (m_OapVersion.Major < 4)
                        {
                            forAddress = true;
                        }
                        else if (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2)
                        {
                            forAddress = true;
                        }
                        if (forAddress)
                        {
                            if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                            {
                                user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                            }
                        }

                        //管理者
                        if (!IsOverVersionCommon(7, 19) || IsOverVersionCommon(51, 0))
                        {
                            // Admin fields follow the same two version paths as in the update
                            // writer: a single IsAdmin flag with AdminEx cleared, or one of Admin
                            // and AdminEx kept depending on IsEditAdminType.
                            if (user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType == true)
                            {
                                if (user.AuthUserSetting.EmpowermentAuthority.Equals("AdminAll"))
                                {
                                    user.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                }
                                else if (user.AuthUserSetting.EmpowermentAuthority.Equals("AdminIndividual"))
                                {
                                    if (user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication &&
                                        user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity &&
                                        user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                                    {
                                        user.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                    }
                                    else
                                    {
                                        user.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                    }
                                }
                                else
                                {
                                    user.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                }
                            }
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                            user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                        }
                        else
                        {
                            if (user.AuthUserSetting.EmpowermentAuthority.IsEditAdminType == true)
                            {
                                user.AuthUserSetting.EmpowermentAuthority.Admin = null;
                            }
                            else
                            {
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                                user.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                            }
                        }

                        // bTrack, after the checks above, decides whether track data goes into the
                        // body of the create request.
                        userMessageBody = CMessageUtility.GetAuthUserSettingMessage(user.AuthUserSetting, m_MessageNamespace, bTrack);
                        xml = "<AppReqSetUserAuthSetting>" +
                              "<OperatorInfo>" + "<AuthKey>" + m_AuthKey + "</AuthKey>" + "</OperatorInfo>" +
                              "<CreateCondition>" +
                              "<Auto>" + create.ToString().ToLower() + "</Auto>" +
                              "<OverWrite>" + overWrite.ToString().ToLower() + "</OverWrite>" +
                              "</CreateCondition>" +
                              "<LockKey>" + m_LockKey + "</LockKey>" +
                              userMessageBody +
                              "</AppReqSetUserAuthSetting>";
                        // These log tags are specific to the append writer.
                        myLogger.XmlLog("WriteUserAuthSettingForAppend_In", xml);
                        response = m_Req.Request("AppReqSetUserAuthSetting", timeout, waitTime, xml);
                        m_Response = response;
                        myLogger.XmlLog("WriteUserAuthSettingForAppend_Out", response);
                        if (CMessageUtility.IsAck(response, m_MessageNamespace))
                        {
                            // GetAuthNo reads the new authentication number out of the
                            // acknowledgement and stores it on the user, so later code working on
                            // this collection sees the number the device reported.
                            user.AuthUserSetting.AuthNo = CMessageUtility.GetAuthNo(response, m_MessageNamespace);
                            successCount++;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting"), user.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            try
                            {
                                m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                            }
                            catch (Exception)
                            {
                                //何もしない  m_Faultはnullのまま
                            }

                            string errorDetail = "";
                            if (m_Fault != null)
                            {
                                // The error detail stays empty when no fault object is available.
                                errorDetail = m_Fault.detail.Result.ErrorDetails;
                            }
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting") + "({1})", user.AuthUserSetting.UserName, errorDetail), "E");

                            // The first rejected new user ends the method with false, and the
                            // remaining New users are not sent.
                            return false;
                        }
                    }
                }
                // True means every New user was skipped or acknowledged, including the case where
                // there are none.
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // executedCount receives the number of acknowledged new users on every path
                // through the try.
                executedCount = successCount;
            }
        }
        
        /// <summary>
        /// ユーザ認証情報をパッケージデータで装置に書き込む
        /// </summary>
        /// <param name="executedCount">[O]書き込み対象設定数</param>
        /// <param name="dProgressValue">プログレスバー用</param>
        /// <returns>成功または失敗の結果が返る(true：成功、false：失敗)</returns>
        public bool WriteUserByPackage(ref int executedCount, double dProgressValue = 0)
        {
            // An unsupported device gets true with nothing sent and no temporary file created.
            if (!isSupportUser())
            {
                return true;
            }

            string xml = null;
            string response = null;
            int timeout = 0;
            int waitTime = 1000;
            int successCount = 0;
            bool overWrite = true;		//上書き（ＯｖｅｒＷｒｉｔｅ）：On固定

            // The request object describes the package upload. Only its serialized XML becomes the
            // message body, while the user rows travel in the attachment file.
            CAppReqSetPackageData appreqsetpackagedata = new CAppReqSetPackageData();
            // getAttachFileName builds the temporary attachment path from "tmppkgu0". The finally
            // block deletes that file if it exists, on success, rejection and exception alike.
            string savefilepath = getAttachFileName("tmppkgu0");
            bool forAddress = false;
            bool forAdmin = false;
            bool forAdminVer7_19 = false;
            try
            {
                //認証キーを設定
                appreqsetpackagedata.OperatorInfo.AuthKey = m_AuthKey;
                //ロック情報を設定
                appreqsetpackagedata.LockKey = m_LockKey;
                //取得対象
                appreqsetpackagedata.RequestItem = CAppReqSetPackageData.RequestItemEnum.UserAuth;
                //コンプリートレポート送信先
                {
                    // Completion reporting is switched on and pointed at the address and port held
                    // in m_MyAddress and m_CurrentCallbackPort.
                    appreqsetpackagedata.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                    appreqsetpackagedata.ReportInfo.Address = m_MyAddress;
                    appreqsetpackagedata.ReportInfo.PortNo = m_CurrentCallbackPort;
                }
                //取得動作の設定
                appreqsetpackagedata.Operation = CAppReqSetPackageData.OperationEnum.Add;
                //対象ファイル形式
                appreqsetpackagedata.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                //開始フラグ：Off
                appreqsetpackagedata.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                //ファイルID
                m_FileID++;
                // m_FileID is incremented before use, so each package request from this instance
                // carries a new number; if it held 4, this request sends 5.
                appreqsetpackagedata.FileID = m_FileID;

                // The header XML is serialized here, before the user adjustments below. Those
                // adjustments only change what goes into the attachment, not this message.
                xml = CXmlSerializeUtility.GetSerializedXml(appreqsetpackagedata, typeof(CAppReqSetPackageData), m_MessageNamespace);

                //宛先手動入力（V4.1以下の処理）
                forAddress = false;
                forAdmin = false;
                forAdminVer7_19 = false;
                //KM.NETのバージョン確認
                if (m_OapVersion.Major < 4)
                {
                    // Below OAP 4.2 the "FaxOnly" to "Off" downgrade is applied to every user in
                    // the collection, whatever its edit flag, because the whole collection is
                    // passed to the package builder.
                    forAddress = true;
                }
                else if (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2)
                {
                    forAddress = true;
                }

                if (forAddress)
                {
                    foreach (CUserInfo user in m_Device.DeviceData.Authentication.UserCollection)
                    {
                        if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                        {
                            user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                        }
                    }
                }
                
                //認証番号
                int lAuthNo = 0;
                foreach (CUserInfo user in m_Device.DeviceData.Authentication.UserCollection)
                {
                    lAuthNo = 0;
                    // Before API version 6.0, or from 51.0 on, an authentication number that
                    // parses as an integer from 30000 to 31000 is shifted down by 30000 before the
                    // package is built, so 30005 is written as 5. Numbers that don't parse are left
                    // unchanged.
                    if ((!IsOverVersionCommon(6, 0) | IsOverVersionCommon(51, 0)) && int.TryParse(user.AuthUserSetting.AuthNo, out lAuthNo))
                    {
                        // Both ends of the range are inclusive: 29999 and 31001 stay as they are,
                        // while 31000 becomes 1000. The bitwise | in the version test evaluates
                        // both version checks every time.
                        if (lAuthNo > 29999 &&
                            lAuthNo < 31001)
                        {
                            user.AuthUserSetting.AuthNo = Convert.ToString(lAuthNo - 30000);
                        }
                    }
                }
                SetHDDStatusInMessageHeader();

                // forAdminVer7_19 is set when IsOverVersionCommon(6, 13) holds and
                // IsOverVersionCommon(51, 0) does not. forAdmin is set when IsOverVersionCommon(7,
                // 19) holds without 51.0. Both flags are passed to MakeUserPackageData with the
                // collection.
                if (IsOverVersionCommon(6, 13) & !IsOverVersionCommon(51, 0))
                {
                    forAdminVer7_19 = true;
                }
               
                if (IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0))
                {
                    forAdmin = true;
                }

                //ユーザ情報をパッケージデータファイルに出力
                CMessageUtility.MakeUserPackageData(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName,
                    savefilepath, m_Device.DeviceData.Authentication.UserCollection, forAdminVer7_19, forAdmin);
                // MakeUserPackageData has just written the file at savefilepath from the OAP major
                // and minor version text, m_ProductName, the user collection and the two admin
                // flags. That file is attached to the request, with overWrite true, and logged by
                // path.
                myLogger.XmlLog("WriteUserByPackage_In", xml);
                response = m_Req.Request("AppReqSetPackageData", timeout, waitTime, xml, savefilepath, overWrite);
                m_Response = response;
                myLogger.XmlLog("WriteUserByPackage_Out", response);
                myLogger.log(savefilepath, "WriteUserByPackage_AttachmentFile", "");
                // One acknowledgement covers the whole package, so there is no per-user result.
                // Both the info line and the error line name the user-setting package, not any
                // user.
                if (CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "I");
                }
                else
                {
                    // GetFault is not guarded here, so a reply that cannot be parsed as a fault
                    // throws into the outer catch, which also returns false.
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "E");
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // Nothing in this method adds to successCount, so the value copied here is the one
                // set at its declaration.
                executedCount = successCount;

                // 一時ファイル削除
                if (File.Exists(savefilepath))
                {
                    // The temporary package file is removed even when the request failed or threw,
                    // so no attachment is left behind by this method.
                    File.Delete(savefilepath);
                }
            }
        }

        /// <summary>
        /// 装置にパブリックユーザを登録する。
        /// </summary>
        /// <returns>成功または失敗の結果が返る(true：成功、false：失敗)</returns>
        public bool WritePublicUser()
        {
            // An unsupported device gets a success result with nothing sent. When DeviceDataB02's
            // authentication mode does not use a public user, the method also returns true without
            // a request.
            if (!isSupportPublicUser())
            {
                return true;
            }

            if (!m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser)
            {
                //パブリックユーザを利用しない場合は登録処理を行わない。
                return true;
            }

            string xml = null;
            string response = null;
            int timeout = 0;
            int waitTime = 1000;
            bool create = false;		//新規作成（Ａｕｔｏ）：Off固定
            bool overWrite = true;		//上書き（ＯｖｅｒＷｒｉｔｅ）：On固定

            CUserInfo user = null;     // ユーザ
            string userMessageBody = null;

            bool forAddress = false;

            try
            {
                //パブリックユーザのインスタンスを取得し、AuthUserSettingにパブリックユーザの情報をコピーする。
                user = new CUserInfo();
                // The public setting comes from DeviceData's PublicUserSetting through Copy() and
                // is placed in a fresh CUserInfo. The UserType "Public" and the FaxOnly change
                // below are applied to that copied result.
                user.AuthUserSetting = m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.Copy();
                //ユーザタイプをパブリックユーザに設定
                user.AuthUserSetting.UserType = "Public";

                //機能制限の宛先手動出力
                forAddress = false;
                // Only the below-4.2 "FaxOnly" to "Off" downgrade applies to the public user;
                // there is no password comparison, track lookup or admin field handling.
                if (m_OapVersion.Major < 4)
                {
                    forAddress = true;
                }
                else if (m_OapVersion.Major == 4 && m_OapVersion.Minor < 2)
                {
                    forAddress = true;
                }
                if (forAddress)
                {
                    if (user.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                    {
                        user.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                    }
                }

                // Track data is always excluded for the public user through the false third
                // argument. The message carries Auto "false" and OverWrite "true", as for updates.
                userMessageBody = CMessageUtility.GetAuthUserSettingMessage(user.AuthUserSetting, m_MessageNamespace, false);
                xml = "<AppReqSetUserAuthSetting>" +
                      "<OperatorInfo>" + "<AuthKey>" + m_AuthKey + "</AuthKey>" + "</OperatorInfo>" +
                      "<CreateCondition>" +
                      "<Auto>" + create.ToString().ToLower() + "</Auto>" +
                      "<OverWrite>" + overWrite.ToString().ToLower() + "</OverWrite>" +
                      "</CreateCondition>" +
                      "<LockKey>" + m_LockKey + "</LockKey>" +
                      userMessageBody +
                      "</AppReqSetUserAuthSetting>";

                myLogger.XmlLog("WritePublicUser_In", xml);
                response = m_Req.Request("AppReqSetUserAuthSetting", timeout, waitTime, xml);
                m_Response = response;
                myLogger.XmlLog("WritePublicUser_Out", response);
                // An acknowledgement logs the public user registration at info level. On rejection
                // m_Fault is refreshed when the reply parses, an error line is logged, and the
                // method returns false.
                if (CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("RegistPublicUserSetting"), "I");
                }
                else
                {
                    try
                    {
                        m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    }
                    catch (Exception)
                    {
                        //何もしない  m_Faultはnullのまま
                    }

                    string errorDetail = "";
                    if (m_Fault != null)
                    {
                        errorDetail = m_Fault.detail.Result.ErrorDetails;
                    }
                    myLogger.UserLog(GetMessageResource("RegistPublicUserSetting"), "E");

                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // Any exception while copying, building or sending ends with false. With no count
                // to report and no file to remove, the method has no finally block.
                return false;
            }
        }
    }
}
