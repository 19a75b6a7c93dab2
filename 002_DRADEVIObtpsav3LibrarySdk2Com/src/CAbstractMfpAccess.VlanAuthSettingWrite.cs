/*
 * Sends a device's VLAN-variant settings as XML requests: abbreviated-dial entries, program-key
 * S/MIME certificates, authentication and auth-device settings, and bulk deletion of user auth
 * settings and of the external auth server list. Each public method builds a request string from
 * m_AuthKey, either m_LockKey or an ActiveJobCheck flag, and m_NetworkType. It logs the request,
 * sends it through m_Req.Request and stores the reply in m_Response. It judges the reply with
 * CMessageUtility.IsAck, and on a non-ack it parses the fault into m_Fault and writes an error
 * log. These methods read the key, namespace and version fields but never set them, so those
 * fields must already hold values when any method is called.
 */
using System;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// CAbstractMfpAccess オブジェクト。
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {
        #region 公開メソッド

        /// <summary>
        /// 宛先情報(短縮)一覧書込み処理(仮想LAN版)
        /// </summary>
        /// <returns>true 成功 false 失敗</returns>
        /// <param name="executedCount">実行数</param>
        /// <param name="bActiveJobChk">Active Job Check要フラグ</param>
        /// <param name="dProgressValue">進捗値</param>
        public bool WriteAbbrForUpdateVLAN(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // This early return comes before the try, so the finally block does not run and the
            // caller's executedCount keeps whatever value it had.
            if (isSupportAbbr() == false)
            {
                // 短縮をサポートしない場合は処理しない。
                return true;
            }

            // ローカル変数格納
            string sResponse = null;
            string sMessage = null;
            int iRefTimeOutCount = 0;
            // With a count of 0, this value goes unchanged into every Request call in this method;
            // how the two are used is decided inside m_Req.
            int iRefTimeOutWait = 1000;
            // bool.ToString gives "True" or "False", so the ToLower calls below write "false" into
            // Auto and "true" into OverWrite on every request.
            bool bAuto = false;
            bool bCreateCondition = true;
            DataObjectV30B.Device.Address.CAbbr cCAbbr = null;
            string sAbbrs = null;

            // Counts only entries that were acked and not flagged as failed by an active job; the
            // finally block copies it to executedCount even when the method returns false.
            int iCountSuccess = 0;

            // Counts only entries that passed the send-mode check, so skipped entries never
            // trigger the pause below.
            int iSleep = 0;

            ESupportedSendMode SendMode = ESupportedSendMode.NOTSUPPORT;

            try
            {
                // Only entries whose EditFlag is NO_CHANGE are sent; entries with any other flag
                // are passed over without a request.
                for (int ii = 0; ii < m_Device.DeviceData.Address.AbbrCollectionVLAN.Count; ii++)
                {
                    // The number offset below is applied to the object returned by Copy, not to
                    // the collection element that was read.
                    cCAbbr = m_Device.DeviceData.Address.AbbrCollectionVLAN[ii].Copy();

                    // IPFaxT38 entries are skipped on the three listed device families when the
                    // version is below 7.4 or at or above 51.0. For example, version 7.3 matches
                    // the first clause and 51.2 matches the second, but 7.5 sends the entry.
                    if (cCAbbr.WhatIsMySendMode() == "IPFaxT38" && (IsOverVersionCommon(7, 4) == false || IsOverVersionCommon(51, 0) == true) && (this.m_Device.IsSparrow_2_AIO_Device() == true || this.m_Device.IsDenebDevice() == true || this.m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() == true))
                    {
                        continue; // skip
                    }

                    // An entry already marked as failing during job execution is logged as an
                    // error and skipped, with no request sent and no success counted.
                    if (cCAbbr.IsWriteFailDuringJobExecution == true)
                    {
                        // The resource text takes the name as {0}; the appended "({1})" takes the
                        // literal key text "GeneralDuringJobExist", not a resource lookup.
                        myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", cCAbbr.Name, "GeneralDuringJobExist"), "E");
                        continue;
                    }

                    if (cCAbbr.EditFlag == CEnumDefine.EEditFlag.NO_CHANGE)
                    {
                        // Adds 2000 to the stored number, so "5" becomes "2005". A non-numeric
                        // value throws, which ends the whole loop in the outer catch with false.
                        cCAbbr.AbbrNo = (Convert.ToInt32(cCAbbr.AbbrNo) + 2000).ToString();
                        // An unsupported send mode sets the shared m_DispWarning flag and skips
                        // the entry. Latin-character cases are logged at level "I" and all others
                        // at level "W".
                        SendMode = isSupportedSendMode(cCAbbr);
                        if (SendMode != ESupportedSendMode.OK)
                        {
                            m_DispWarning = true;

                            if (SendMode == ESupportedSendMode.NOTSUPPORT_LATINCHAR)
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAbbr"), cCAbbr.Name), "I");
                            }
                            else
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), cCAbbr.Name), "W");
                            }
                            continue;
                        }

                        // 進捗情報を通知
                        m_ProgressValue += dProgressValue;
                        // Raised once for each entry that reaches sending. With the default
                        // dProgressValue of 0, the event still fires but the value does not move.
                        RaiseProgressEvent(m_ProgressValue);

                        iSleep++;
                        // With 20 entries sent, the 20th waits 700 ms before its message is built,
                        // and so does the 40th, and so on.
                        if (iSleep % 20 == 0)
                        {
                            System.Threading.Thread.Sleep(700);
                        }

                        // メッセージ生成
                        sAbbrs = CMessageUtility.GetAbbrMessageVLAN(cCAbbr, m_MessageNamespace, m_IncludePKIDevice, this.m_Device.SysObjectId);

                        // From version 5.0 the entry is wrapped in AppReqSetAbbrList with
                        // ArraySize 1; older versions put it inline in AppReqSetAbbr. The same
                        // version test chooses the request name further down, so both tests must
                        // stay in step.
                        if (IsOverVersionCommon(5, 0))
                        {
                            // When active-job checking is requested, an ActiveJobCheck element set
                            // to true is sent in place of the LockKey element.
                            if (bActiveJobChk)
                            {
                                sMessage = string.Format("<AppReqSetAbbrList><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition><ActiveJobCheck>{3}</ActiveJobCheck><AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList><NetworkType>{6}</NetworkType></AppReqSetAbbrList>",
                                                            m_AuthKey,
                                                            bAuto.ToString().ToLower(),
                                                            bCreateCondition.ToString().ToLower(),
                                                            "true",
                                                            1,
                                                            sAbbrs,
                                                            m_NetworkType);
                            }
                            else
                            {
                                sMessage = string.Format("<AppReqSetAbbrList><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition><LockKey>{3}</LockKey><AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList><NetworkType>{6}</NetworkType></AppReqSetAbbrList>",
                                                            m_AuthKey,
                                                            bAuto.ToString().ToLower(),
                                                            bCreateCondition.ToString().ToLower(),
                                                            m_LockKey,
                                                            1,
                                                            sAbbrs,
                                                            m_NetworkType);
                            }
                        }
                        else
                        {
                            if (bActiveJobChk)
                            {
                                sMessage = string.Format("<AppReqSetAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition><ActiveJobCheck>{3}</ActiveJobCheck>{4}<NetworkType>{5}</NetworkType></AppReqSetAbbr>",
                                                            m_AuthKey,
                                                            bAuto.ToString().ToLower(),
                                                            bCreateCondition.ToString().ToLower(),
                                                            "true",
                                                            sAbbrs,
                                                            m_NetworkType);
                            }
                            else
                            {
                                sMessage = string.Format("<AppReqSetAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition><LockKey>{3}</LockKey>{4}<NetworkType>{5}</NetworkType></AppReqSetAbbr>",
                                                            m_AuthKey,
                                                            bAuto.ToString().ToLower(),
                                                            bCreateCondition.ToString().ToLower(),
                                                            m_LockKey,
                                                            sAbbrs,
                                                            m_NetworkType);
                            }
                        }

                        // 登録を行う。
                        myLogger.XmlLog("WriteAbbrForUpdateVLAN_In", sMessage);

                        if (IsOverVersionCommon(5, 0))
                        {
                            sResponse = m_Req.Request("AppReqSetAbbrList", iRefTimeOutCount, iRefTimeOutWait, sMessage);
                        }
                        else
                        {
                            sResponse = m_Req.Request("AppReqSetAbbr", iRefTimeOutCount, iRefTimeOutWait, sMessage);
                        }

                        // m_Response is overwritten on each entry, so after the loop it holds only
                        // the last reply.
                        m_Response = sResponse;

                        myLogger.XmlLog("WriteAbbrForUpdateVLAN_Out", sResponse);

                        // 終了情報の判断を行う
                        if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                        {
                            // An ack can still mark this entry as failed because of an active job.
                            // The lookup uses AbbrNo after the +2000 offset, so it matches the
                            // number that was sent.
                            if (CMessageUtility.CheckFailedAbbrForActiveJob(sResponse, m_MessageNamespace, cCAbbr.AbbrNo) == true)
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", cCAbbr.Name, "GeneralDuringJobExist"), "E");
                            }
                            else
                            {
                                iCountSuccess++;
                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr"), cCAbbr.Name), "I");
                                //正常終了
                            }

                        }
                        else
                        {
                            // 異常終了
                            // レスポンスデータを保管しておく

                            try
                            {
                                // Fault parsing errors are swallowed. m_Fault is then cleared,
                                // so no detail from an earlier call is logged.
                                m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                            }
                            catch (Exception)
                            {
                                m_Fault = null;
                            }
                            
                            string errorDetails = "";
                            if (m_Fault != null)
                            {
                                errorDetails = m_Fault.detail.Result.ErrorDetails;
                            }
                            myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", cCAbbr.Name, errorDetails), "E");
                            // The first rejected entry stops the loop, and later entries are never
                            // sent. executedCount still receives the successes counted so far.
                            return false;
                        }
                    }
                }
                // Reached after all entries have been handled. Skipped and job-flagged entries do
                // not make the result false.
                return true;

                // 成功の場合に処理実行数をカウントアップ
            }
            catch (Exception)
            {
                // Any exception from parsing, message building or the request ends the method with
                // false.
                return false;
            }
            finally
            {
                // Runs on every exit from the try, so the caller always sees how many entries
                // succeeded.
                executedCount = iCountSuccess;
            }
        }


        /// <summary>
        /// プログラムキーSMime設定書込み処理(仮想LAN版)
        /// </summary>
        /// <returns>true 成功 false 失敗</returns>
        /// <param name="executedCount">実行数</param>
        /// <param name="bActiveJobChk">Active Job Check要フラグ</param>
        /// <param name="dProgressValue">進捗値</param>
        public bool WriteProgramKeySmimeVLAN(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // プログラムキーに対応したモデルでない場合は何も実行しない
            if (isSupportProgramKey() == false)
            {
                // This return and the S/MIME check below both come before the try, so
                // executedCount is left as the caller passed it.
                return true;
            }

            // S/MimeをサポートしていなければProgrameKeyのS/Mime情報は設定しない。
            if (isSupportSetSmimeForProramKey() == false)
            {
                return true;
            }

            // 未設定の場合には何も実行しない。
            // 削除は行わない。

            // ローカル変数格納
            string sResponse = null;
            string sMessage = null;
            int iRefTimeOutCount = 0;
            int iRefTimeOutWait = 1000;
            DataObjectV30B.Device.Address.CProgramKey ccProgramKey = null;
            string attachFilePath = null;
            bool bAttach = false;
            int AttachFileSize = 0;

            int iCountSuccess = 0;

            string CertData = null;
            // Two fixed folder names that are joined below the local application data folder to
            // form the base path for temporary certificate files.
            const string dir1 = @"DRADEVIO";
            const string dir2 = @"PSDA";
            string sep = Convert.ToString(System.IO.Path.DirectorySeparatorChar);
            string FilenamePath = sep + dir1 + sep + dir2;
            string BasePath = Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
            // For example, with sep "\" this is the LocalApplicationData path followed by the two
            // fixed folders.
            string ApplicationLocalPath = BasePath + FilenamePath;

            try
            {
                // Walks the whole program key collection. Only NEW and NO_CHANGE keys are
                // considered, and any other EditFlag is skipped.
                for (int index = 0; index < m_Device.DeviceData.Address.ProgramKeyCollection.Count; index++)
                {
                    // The +400 key number offset below is applied to this copy rather than to the
                    // collection element.
                    ccProgramKey = m_Device.DeviceData.Address.ProgramKeyCollection[index].Copy();

                    // 新規 or 変更なし
                    if ((ccProgramKey.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NEW) ||
                        (ccProgramKey.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NO_CHANGE)
                        )
                    {
                        // 添付ファイルのパスを作成(暗号化など特殊な加工はしない。PKCS#7オブジェクトのバイナリデータのまま)
                        ccProgramKey.KeyNo = (Convert.ToInt32(ccProgramKey.KeyNo) + 400).ToString();
                        // KeyNo already carries the +400 offset, so "3" becomes "403". Keys with
                        // null or empty certificate data get no request and no count.
                        CertData = ccProgramKey.SendConfiguration.AddressInfo.CertificationData;
                        if (CertData != null && CertData.Length > 0)
                        {
                            // The name joins the offset key number and a random int. For example,
                            // key "403" and random 12345 give progrcerttemp_40312345.bin under the
                            // fixed Systemdata\data subfolder.
                            attachFilePath = string.Format(ApplicationLocalPath + @"\Systemdata\data\progrcerttemp_{0}{1}.bin", ccProgramKey.KeyNo, m_rnd.Next());
                            // Writes the certificate data to the file and returns its size through
                            // the ref argument; that size is sent as CertSize.
                            CMessageUtility.MakeAttachDataFile(attachFilePath, CertData, ref AttachFileSize);

                            // メッセージを生成する。
                            if (bActiveJobChk)
                            {
                                // Active-job mode sends an ActiveJobCheck element set to true in
                                // place of LockKey, as in the abbreviation writer.
                                sMessage = string.Format("<AppReqSetSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><ActiveJobCheck>{1}</ActiveJobCheck><AddressType>ProgramKey</AddressType><AddressNo>{2}</AddressNo><CertSize>{3}</CertSize><NetworkType>{4}</NetworkType></AppReqSetSMime>",
                                                         m_AuthKey, "true",
                                                         ccProgramKey.KeyNo, AttachFileSize, m_NetworkType);
                            }
                            else
                            {
                                sMessage = string.Format("<AppReqSetSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AddressType>ProgramKey</AddressType><AddressNo>{2}</AddressNo><CertSize>{3}</CertSize><NetworkType>{4}</NetworkType></AppReqSetSMime>",
                                                         m_AuthKey, m_LockKey,
                                                         ccProgramKey.KeyNo, AttachFileSize, m_NetworkType);

                            }

                            // Tells Request to send attachFilePath with the message. It stays true
                            // once set, which does not matter here because every send in this
                            // method has a file.
                            bAttach = true;

                            // 登録を行う。
                            myLogger.XmlLog("WriteProgramKeySmimeVLAN_In", sMessage);
                            // The request name, the offset key number and the file size have to
                            // describe the same file that is passed here.
                            sResponse = m_Req.Request("AppReqSetSMime", iRefTimeOutCount, iRefTimeOutWait, sMessage, attachFilePath, bAttach);

                            m_Response = sResponse;

                            myLogger.XmlLog("WriteProgramKeySmimeVLAN_Out", sResponse);

                            // 添付ファイルを削除する
                            myLogger.log(attachFilePath, "WriteProgramKeySmimeVLAN_AttachmentFile", "");
                            // The temporary file is removed right after the request, before the
                            // reply is judged, so it is gone whether the write succeeded or not;
                            // errors while deleting are ignored.
                            try
                            {
                                if (System.IO.File.Exists(attachFilePath))
                                {
                                    System.IO.File.Delete(attachFilePath);
                                }
                            }
                            catch (Exception)
                            {
                            }

                            // 終了情報の判断を行う
                            if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                            {
                                //正常終了
                                iCountSuccess++;
                                // The log entry shows the offset key number, not the stored one.
                                myLogger.UserLog(string.Format(GetMessageResource("WriteProgramKeySmime"), ccProgramKey.KeyNo), "I");
                            }
                            else
                            {
                                // 異常終了
                                // レスポンスデータを保管しておく

                                try
                                {
                                    m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                                }
                                catch (Exception)
                                {

                                }

                                string errorDetails = "";
                                if (m_Fault != null)
                                {
                                    errorDetails = m_Fault.detail.Result.ErrorDetails;
                                }
                                // Unlike the abbreviation writer, a rejected key is only logged
                                // and the loop moves on to the next key.
                                myLogger.UserLog(string.Format(GetMessageResource("WriteProgramKeySmime") + "({1})", ccProgramKey.KeyNo, errorDetails), "E");
                            }
                        }
                    }
                }
                // Returns true even when some keys were rejected; executedCount tells the caller
                // how many were acked.
                return true;

                // 成功の場合に処理実行数をカウントアップ
            }
            catch (Exception)
            {
                // On an exception, removes the temporary file of the key being processed at that
                // moment, if one was created.
                try
                {
                    if (attachFilePath != null && System.IO.File.Exists(attachFilePath))
                    {
                        System.IO.File.Delete(attachFilePath);
                    }
                }
                catch (Exception)
                {
                }
                return false;
            }
            finally
            {
                // Reports the acked count on every exit from the try, including the exception
                // path.
                executedCount = iCountSuccess;
            }
        }


        /// <summary>
        /// 外部認証サーバーリスト削除処理(仮想LAN版)
        /// </summary>
        /// <returns>true 成功 false 失敗</returns>
        public bool DeleteExternalAuthServerListVLAN()
        {

            // ローカル変数格納
            string sResponse = null;
            string sMessage = null;
            int iRefTimeOutCount = 0;
            // Unlike the list writers, which pass 1000, both count and wait are 0 for this
            // request.
            int iRefTimeOutWait = 0;
            string sAuthMessage = null;

            try
            {
                // The utility produces the AuthSetting fragment that requests deletion of the
                // external server list.
                sAuthMessage = CMessageUtility.GetAuthSettingDeleteExternalServerListMessage(m_MessageNamespace);

                // Always sends LockKey; this method has no active-job option.
                sMessage = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>Authentication</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                                         m_AuthKey, m_LockKey,
                                         sAuthMessage
                                         );

                // Puts NetworkType in as the last child of AuthSetting by replacing the closing
                // tag; every occurrence is replaced. If the fragment has no </AuthSetting>, no
                // NetworkType is added.
                sMessage = sMessage.Replace("</AuthSetting>", "<NetworkType>" + m_NetworkType + "</NetworkType></AuthSetting>");

                // Shares its log tags with the authentication writer below, so both requests show
                // up under the same names.
                myLogger.XmlLog("WriteDevicePermanentSetting_AuthenticationVLAN_In", sMessage);
                sResponse = m_Req.Request("AppReqSetDevicePermanentSetting", iRefTimeOutCount, iRefTimeOutWait, sMessage);

                m_Response = sResponse;

                myLogger.XmlLog("WriteDevicePermanentSetting_AuthenticationVLAN_Out", sResponse);

                // 終了情報の判断を行う
                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    //正常終了
                    myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "I");
                }
                else
                {
                    // 異常終了
                    // レスポンスデータを保管しておく
                    m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    // GetFault is not guarded here; if it throws, the outer catch still returns
                    // false.
                    myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }


        /// <summary>
        /// 認証設定書込み処理(仮想LAN版)
        /// </summary>
        /// <returns>true 成功 false 失敗</returns>
        public bool WriteDevicePermanentSetting_AuthenticationVLAN()
        {

            // ローカル変数格納
            string sResponse = null;
            string sMessage = null;
            int iRefTimeOutCount = 0;
            int iRefTimeOutWait = 0;
            string sAuthMessage = null;

            // OAPIが4.2未満
            bool isLessHeliosOAPI = false;

            // OAPIが6.4以上
            bool isGreaterOAPIVersion64 = false;

            // OAPIが6.9以上
            bool isGreaterOAPIVersion69 = false;

            // OAPIが7.19以上               
            bool isGreaterOAPIVersion719 = false;

            // OAPIが7.34以上               
            bool isGreaterOAPIVersion734 = false;

            // The downgrades below change m_Device's authentication settings in place before
            // serializing, so the altered values remain in the device data after the call.
            try
            {
                // OAPIのバージョンを判定する
                if (m_OapVersion.Major < 4)
                {
                    isLessHeliosOAPI = true;
                }
                else if (m_OapVersion.Major == 4 & m_OapVersion.Minor < 2)
                {
                    // Sets the flag for versions 4.0 and 4.1 only; 4.2 and later 4.x versions are
                    // added just below.
                    isLessHeliosOAPI = true;
                }

                // FunctionLimitの場合FaxOnlyは送信できない
                if (isLessHeliosOAPI && m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                {
                    // The FaxOnly rewrite uses only the narrower range below 4.2, because it runs
                    // before the flag is widened.
                    m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput = "Off";
                }
                // From here on the flag covers every version below 5.0. For example, at 4.5
                // FaxOnly is kept, but DeviceAndServer still becomes Device.
                if (m_OapVersion.Major < 5)
                {
                    isLessHeliosOAPI = true;
                }

                // DeviceAndServerが不可の場合、Deviceに変換する
                if (m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndServer")
                {
                    if (isLessHeliosOAPI)
                    {
                        // DefaultAuthType is left as it is in this case, because it is cleared
                        // only in the else branch for other auth types.
                        m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device";
                    }
                }
                else
                {
                    // For any AuthType other than DeviceAndServer, DefaultAuthType is cleared so
                    // that it is not serialized.
                    m_Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = null;
                }

                // ActiveDirectoryの再利用時間が60分超過場合は60分に制御します
                if (isLessHeliosOAPI & !string.IsNullOrEmpty(m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime))
                {
                    // Caps the Active Directory ticket time on versions below 5.0. "90" becomes
                    // "60", "45" is kept, and non-numeric text is left unchanged.
                    int ticketTime = 0;
                    if (int.TryParse(m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime, out ticketTime))
                    {
                        if (ticketTime > 60)
                        {
                            m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = "60";
                        }
                    }
                }
                // Matches only major 5 with minor exactly 211; any other 5.x version skips this
                // rewrite.
                if (this.m_OapVersion.Major == 5 && this.m_OapVersion.Minor == 211)
                {
                    // 認証タイプがDeviceAndExtServer,DeviceAndServer,Serverならば、Deviceにします。
                    // OAPI 5.21.1の内部仕様です。
                    if ((m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndServer") ||
                        (m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndExtServer") ||
                        (m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "Server"))
                    {
                        // Runs after the DefaultAuthType decision, so a DeviceAndServer input on
                        // this version keeps its DefaultAuthType while its AuthType becomes
                        // Device.
                        m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device";
                    }
                }


                // Each of these three flags is true from its version up to, but not including,
                // 51.0. At 7.20 all three are true, and at 51.0 all three are false.
                isGreaterOAPIVersion64 = IsOverVersionCommon(6, 4) && !IsOverVersionCommon(51, 0);
                isGreaterOAPIVersion69 = IsOverVersionCommon(6, 9) & !IsOverVersionCommon(51, 0);
                isGreaterOAPIVersion719 = IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0);
                
                // IDP認証の場合に、課金停止通知を無効にします。
                isGreaterOAPIVersion734 = IsOverVersionCommon(7, 34);
                // The 7.34 flag has no upper bound, unlike the three flags above.
                if (isGreaterOAPIVersion734)
                {
                    // For IdP auth whose type is neither DeviceAndServer nor Server,
                    // CloudNotification is cleared. A null AuthType throws on Equals and ends in
                    // the catch with false.
                    if (m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting == true &&
                       (!m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer")) &&
                       (!m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server")))
                    {
                        m_Device.DeviceData.Authentication.AuthSetting.AuthMode.BillingCounter.CloudNotification = null;
                    }
                }

                // メッセージを生成する。
                sAuthMessage = CMessageUtility.GetAuthSettingMessage(m_Device.DeviceData.Authentication.AuthSetting,
                    m_MessageNamespace, IsSupportNdsoverTcpip(), m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting, isGreaterOAPIVersion64, isGreaterOAPIVersion69, isGreaterOAPIVersion719, isGreaterOAPIVersion734, false);

                // Uses the same envelope as the deletion request above, with LockKey always
                // included and RequestItem set to Authentication.
                sMessage = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>Authentication</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                                         m_AuthKey, m_LockKey,
                                         sAuthMessage
                                         );

                // Same closing-tag replacement as in the deletion request, so NetworkType ends up
                // inside AuthSetting.
                sMessage = sMessage.Replace("</AuthSetting>", "<NetworkType>" + m_NetworkType + "</NetworkType></AuthSetting>");

                myLogger.XmlLog("WriteDevicePermanentSetting_AuthenticationVLAN_In", sMessage);
                sResponse = m_Req.Request("AppReqSetDevicePermanentSetting", iRefTimeOutCount, iRefTimeOutWait, sMessage);

                m_Response = sResponse;

                myLogger.XmlLog("WriteDevicePermanentSetting_AuthenticationVLAN_Out", sResponse);

                // 終了情報の判断を行う
                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    //正常終了
                    myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "I");
                }
                else
                {
                    // 異常終了
                    // レスポンスデータを保管しておく
                    m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    // An unguarded GetFault that throws still leads to false through the outer
                    // catch.
                    myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// 認証デバイス詳細設定書込み処理(仮想LAN版)
        /// </summary>
        public bool WriteDevicePermanentSetting_AuthDeviceVLAN()
        {
            // OAPIのバージョンを判定する
            if (m_OapVersion.Major < 3)
            {
                // Versions below 3.0 report success without sending anything.
                return true;
            }

            // ローカル変数格納
            string sResponse = null;
            string sMessage = null;
            int iRefTimeOutCount = 0;
            int iRefTimeOutWait = 0;
            string sAuthDeviceMessage = null;

            // The three-way function setting is passed to the message builder as its
            // showEventLogValue argument.
            bool showEventLogValue = this.m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;

            try
            {
                // カードタイプがNoSupport (未知デバイス含む) の場合、書き込まない
                if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType == CAuthDeviceSetting.AuthDataTypeEnum.NoSupport)
                {
                    // An unknown or unsupported card type counts as success, and nothing is
                    // written.
                    return true;
                }

                // メッセージを生成する。
                sAuthDeviceMessage = CMessageUtility.GetAuthDeviceSettingMessage(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting,
                    m_MessageNamespace, showEventLogValue);

                // Unlike the authentication requests, NetworkType here is a direct child of the
                // request element, placed after the fragment.
                sMessage = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>AuthDevice</RequestItem>{2}<NetworkType>{3}</NetworkType></AppReqSetDevicePermanentSetting>",
                                         m_AuthKey, m_LockKey, sAuthDeviceMessage, m_NetworkType);

                myLogger.XmlLog("WriteDevicePermanentSetting_AuthDeviceVLAN_In", sMessage);
                sResponse = m_Req.Request("AppReqSetDevicePermanentSetting", iRefTimeOutCount, iRefTimeOutWait, sMessage);

                m_Response = sResponse;

                myLogger.XmlLog("WriteDevicePermanentSetting_AuthDeviceVLAN_Out", sResponse);

                // 終了情報の判断を行う
                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    //正常終了
                    myLogger.UserLog(GetMessageResource("WriteAuthDeviceSetting"), "I");
                }
                else
                {
                    // 異常終了
                    // レスポンスデータを保管しておく
                    m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    // The error is logged before the fault is checked, so even a rejection that is
                    // accepted below leaves an "E" entry.
                    myLogger.UserLog(GetMessageResource("WriteAuthDeviceSetting"), "E");
                    // CardTypeはConfigFileでのみ更新できる為
                    // このエラーの場合は、正常終了とする
                    if (!"CardType can be only updatable by ConfigFile".Equals(m_Fault.detail.Result.ErrorDescription))
                    {
                        return false;
                    }

                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// ユーザー認証設定一括削除書込み処理(仮想LAN版)
        /// </summary>
        /// <returns>true 成功 false 失敗</returns>
        public bool DeleteUserAuthSettingAllVLAN()
        {
            // ユーザー認証対応モデル以外では未実行
            if (isSupportUser() == false) return true;

            // ローカル変数格納
            string sResponse = null;
            string sMessage = null;
            int iRefTimeOutCount = 0;
            int iRefTimeOutWait = 1000;

            try
            {
                // Setting AllItem to true asks for every user auth setting to be deleted in one
                // request, and LockKey is always sent.
                sMessage = string.Format("<AppReqDeleteUserAuthSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AllItem>true</AllItem><NetworkType>{2}</NetworkType></AppReqDeleteUserAuthSetting>",
                                         m_AuthKey, m_LockKey, m_NetworkType);

                myLogger.XmlLog("DeleteUserAuthSettingAllVLAN_In", sMessage);
                sResponse = m_Req.Request("AppReqDeleteUserAuthSetting", iRefTimeOutCount, iRefTimeOutWait, sMessage);

                m_Response = sResponse;

                myLogger.XmlLog("DeleteUserAuthSettingAllVLAN_Out", sResponse);

                // 終了情報の判断を行う
                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    //正常終了
                    myLogger.UserLog(GetMessageResource("DeleteUserAll"), "I");
                }
                else
                {
                    // 異常終了
                    // レスポンスデータを保管しておく
                    m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteUserAll"), "E");
                    // Unlike the list writers, there is no count here; a single rejection makes
                    // the whole operation return false.
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }
        #endregion  公開メソッド

    }
}
