/*
 * Partial class members that push address book changes for the VLAN collections to a device as XML
 * requests, one entry per request except for the two delete-all calls. Each per-entry method walks
 * a collection on m_Device.DeviceData.Address and picks entries by an edit flag. For each entry it
 * advances the shared m_ProgressValue, raises a progress event, builds a body carrying either an
 * ActiveJobCheck flag or m_LockKey, and logs it with keys masked. It then sends the body through
 * m_Req.Request, keeps the reply in m_Response and tests it with CMessageUtility.IsAck. Success
 * counts go back through a ref parameter set in finally blocks, and any exception yields false.
 */
using System;

using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// アドレス帳書き込み処理【アドレス(短縮(ワンタッチ,グループ))のみサポート】
        /// </summary>
        /// <param name="executedCount"> 書き込みと実行した件数</param>
        /// <param name="dProgressValue"> 実行ごとに加算していくプログレスの値</param>
        public bool WriteAbbrForAppendVLAN(
            ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // When the device does not support abbreviated addresses the method reports success
            // without sending anything, and executedCount keeps the caller's value because the try
            // block and its finally are never reached.
            if (!isSupportAbbr())
            {
                return true;
            }

            string request = null;
            string sBody = null;
            // Retry count and timeout are passed unchanged to m_Req.Request for every entry sent
            // by this method.
            int retryCount = 0;
            int timeOutSec = 1000;
            // Auto true and OverWrite false go into every CreateCondition built here; together
            // with AbbrNo being reset to "0" further down, the entry number used afterwards is the
            // one read back from the reply after an ack.
            bool auto = true;
            bool overWrite = false;
            CAbbr abbr = null;
            string messageBody = null;
            // executedCnt counts entries that passed the support check and drives the pacing
            // pause; lastExecutedCnt counts only acked entries without a during-job failure, and
            // it is the value the caller receives.
            int executedCnt = 0;
            int lastExecutedCnt = 0;
            ESupportedSendMode result = ESupportedSendMode.NOTSUPPORT;
            bool bFaxMultiLineSupported = false;

            try
            {
                // Entries are visited in collection order, and the loop keeps going after
                // warnings, so one unsupported entry does not block the rest.
                for (int i = 0; i < m_Device.DeviceData.Address.AbbrCollectionVLAN.Count; i++)
                {
                    abbr = m_Device.DeviceData.Address.
                        AbbrCollectionVLAN[i];

                    // Entries already marked as failed during a running job, and entries whose
                    // edit flag is not ADDITION, are skipped before any progress is reported for
                    // them.
                    if (abbr.IsWriteFailDuringJobExecution == true)
                        continue;
                    if (abbr.EditFlag != CEnumDefine.EEditFlag.ADDITION)
                        continue;

                    // Multi-line fax support is checked for each entry that gets this far, before
                    // the device-model branches decide how the IP fax T.38 line setting is
                    // adjusted.
                    bFaxMultiLineSupported = CheckFaxMultiLineSupport(m_Device);

                    // The first three device checks take precedence and leave the line setting as
                    // it is. Otherwise, with multi-line support, a T.38 entry set to "LineNotUsed"
                    // is moved to "Line1"; without it, every T.38 entry is forced to
                    // "LineNotUsed". For example an entry on "Line2" keeps that line on a
                    // multi-line device but is rewritten to "LineNotUsed" on a device without
                    // multi-line support.
                    if (m_Device.IsSparrow_2_AIO_Device())
                    {
                    }
                    else if (m_Device.IsDenebDevice())
                    {
                    }
                    else if (m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device())
                    {
                    }
                    else if (bFaxMultiLineSupported == true)
                    {
                        if (m_Device.DeviceData.Address.AbbrCollectionVLAN[i].WhatIsMySendMode() == CEnumDefine.SendModeType.IPFAX_T38 &&
                            m_Device.DeviceData.Address.AbbrCollectionVLAN[i].SendConfiguration.AddressInfo.IPFaxT38.LineSetting == "LineNotUsed")
                        {
                            m_Device.DeviceData.Address.AbbrCollectionVLAN[i].SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "Line1";
                        }

                    }
                    else
                    {
                        if (m_Device.DeviceData.Address.AbbrCollectionVLAN[i].WhatIsMySendMode() == CEnumDefine.SendModeType.IPFAX_T38)
                        {
                            m_Device.DeviceData.Address.AbbrCollectionVLAN[i].SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "LineNotUsed";
                        }
                    }

                    // Progress advances for every entry that reaches this point, whether it is
                    // later written or rejected by the support check; with the default
                    // dProgressValue of 0 the value stays the same but an event is still raised.
                    m_ProgressValue += dProgressValue;

                    //進捗更新（プログレス表示の一番進む箇所）
                    RaiseProgressEvent(m_ProgressValue);

                    //本体の設定値が、委託元の設定値に違反していないかどうかのチェック
                    result = this.isSupportedSendMode(abbr);

                    //委託元のプロファイル設定値に対応出来ている場合(アドレス帳書き込みにて対応できている場合)
                    if (result == ESupportedSendMode.OK)
                    {
                        // Every 20th entry that passes the check waits 700 ms before its request
                        // is built, so entries 20, 40, 60 and so on are each preceded by the
                        // pause, and a run of fewer than 20 entries never pauses.
                        executedCnt++;
                        if ((executedCnt % 20) == 0)
                        {
                            System.Threading.Thread.Sleep(700);
                        }

                        // AbbrNo is reset to "0" for the request; after an ack the number found in
                        // the reply replaces it through GetAbbrNo.
                        abbr.AbbrNo = "0";
                        // Outside the Japan market area, a search key that CMessageUtility
                        // recognizes as a Japan-area key is replaced with "Other" before the
                        // message is built, so the entry is sent with that generic key.
                        if ((m_Device.WhatIsMyMarketArea() != CEnumDefine.MarketAreaType.JAPAN) &&
                            CMessageUtility.IsContainJapanAreaSearchKey(abbr.SearchKey))
                        {
                            abbr.SearchKey = "Other";
                        }
                        // The entry body is built from the entry, the message namespace, the PKI
                        // flag and the device's SysObjectId, and is inserted into the request
                        // below as it stands.
                        messageBody = CMessageUtility.GetAbbrMessageForMaintenanceAppendVLAN(
                            abbr, m_MessageNamespace, m_IncludePKIDevice, m_Device.SysObjectId);

                        // When IsOverVersionCommon(5, 0) holds, the entry is wrapped in
                        // AppReqSetAbbrList with an ArraySize of 1; otherwise a single
                        // AppReqSetAbbr is sent. In both forms bActiveJobChk picks an
                        // ActiveJobCheck element set to true in place of the LockKey element, so
                        // the two are never sent together.
                        if (IsOverVersionCommon(5, 0))
                        {
                            if (bActiveJobChk)
                            {
                                sBody = String.Format("<AppReqSetAbbrList><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                    "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                    "<ActiveJobCheck>{3}</ActiveJobCheck>" +
                                    "<AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList>" +
                                    "<NetworkType>{6}</NetworkType>" +
                                    "</AppReqSetAbbrList>",
                                    m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                                    "true", 1, messageBody, m_NetworkType);
                            }
                            else
                            {
                                sBody = String.Format("<AppReqSetAbbrList><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                    "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                    "<LockKey>{3}</LockKey>" +
                                    "<AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList>" +
                                    "<NetworkType>{6}</NetworkType>" +
                                    "</AppReqSetAbbrList>",
                                    m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                                    m_LockKey, 1, messageBody, m_NetworkType);
                            }
                        }
                        else
                        {
                            if (bActiveJobChk)
                            {
                                sBody = String.Format("<AppReqSetAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                    "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                    "<ActiveJobCheck>{3}</ActiveJobCheck>{4}" +
                                    "<NetworkType>{5}</NetworkType>" +
                                    "</AppReqSetAbbr>",
                                    m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                                    "true", messageBody, m_NetworkType);
                            }
                            else
                            {
                                sBody = String.Format("<AppReqSetAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                    "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                    "<LockKey>{3}</LockKey>{4}" +
                                    "<NetworkType>{5}</NetworkType>" +
                                    "</AppReqSetAbbr>",
                                    m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                                    m_LockKey, messageBody, m_NetworkType);
                            }
                        }

                        // The outgoing body is logged with the auth and lock keys masked, while
                        // the reply is logged as received.
                        myLogger.XmlLog("WriteAbbrForAppendVLAN_In", MaskKeysInLogBody(sBody));
                        // The request name must match the root element chosen above, so the same
                        // version check is repeated here.
                        if (IsOverVersionCommon(5, 0))
                        {
                            request = m_Req.Request("AppReqSetAbbrList", retryCount, timeOutSec, sBody);
                        }
                        else
                        {
                            request = m_Req.Request("AppReqSetAbbr", retryCount, timeOutSec, sBody);
                        }

                        // The raw reply is kept in m_Response whether it turns out to be an ack or
                        // a fault.
                        m_Response = request;
                        myLogger.XmlLog("WriteAbbrForAppendVLAN_Out", request);

                        // An ack can still report that the entry was not registered because a job
                        // is running; that case is logged as an error but the loop goes on, and
                        // only the other acked entries add to lastExecutedCnt.
                        if (CMessageUtility.IsAck(request, m_MessageNamespace))
                        {
                            //ジョブ実行中登録失敗エラー時の対応
                            if (CMessageUtility.CheckFailedAbbrForActiveJob(request, m_MessageNamespace, abbr.AbbrNo))
                            {
                                // The resource text takes the entry name as {0}, and the "{1}"
                                // appended in parentheses takes the fixed detail key.
                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "(" + "{1}" + ")", abbr.Name, "GeneralDuringJobExist"), "E");
                            }
                            else
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr"), abbr.Name), "I");
                                lastExecutedCnt++;
                            }

                            // After either outcome of the ack branch the number is read back from
                            // the reply onto the entry, and continue skips the warning handling
                            // below.
                            abbr.AbbrNo = CMessageUtility.GetAbbrNo(request, m_MessageNamespace);
                            continue;
                        }
                        else
                        {
                            // A fault that cannot be parsed is ignored so the failure can still be
                            // logged; m_Fault is then cleared and no reason is shown.
                            try
                            {
                                m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                            }
                            catch
                            {
                                m_Fault = null;
                            }

                            // With no parsed fault the detail stays empty, so the log shows the
                            // entry name followed by empty parentheses.
                            string strErrInfo = "";
                            if (m_Fault != null)
                            {
                                strErrInfo = m_Fault.detail.Result.ErrorDetails;
                            }
                            myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "(" + "{1}" + ")", abbr.Name, strErrInfo), "E");
                            // A non-ack stops the whole run: later entries are not sent, false is
                            // returned, and the finally block still reports the count of entries
                            // acked so far.
                            return false;
                        }
                    }

                    //委託元プロファイル設定値違反(または対応個所が少ないために書き込めなかった場合も含む)
                    m_DispWarning = true;
                    // After m_DispWarning is set, only two results are logged, NOTSUPPORT as a
                    // warning and NOTSUPPORT_LATINCHAR as information; any other non-OK result
                    // only sets the flag.
                    if (result == ESupportedSendMode.NOTSUPPORT)
                    {
                        myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), abbr.Name), "W");
                    }
                    else if (result == ESupportedSendMode.NOTSUPPORT_LATINCHAR)
                    {
                        myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAbbr"), abbr.Name), "I");
                    }
                }
                // Reaching this point means every selected entry was either acked or passed over
                // with a warning.
                return true;

            }
            catch (Exception)
            {
                // Any exception from message building, the request or reply parsing ends the run
                // with false; the finally block still hands back lastExecutedCnt.
                return false;
            }
            finally
            {
                executedCount = lastExecutedCnt;
            }

        }

        /// <summary>
        /// アドレス消去(短縮) 【VLAN用】
        /// </summary>
        public bool DeleteAbbrVLAN(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // Without abbreviated-address support nothing is deleted and true is returned before
            // executedCount is touched.
            if (!isSupportAbbr())
            {
                return true;
            }

            // Retry count and timeout are passed unchanged to m_Req.Request for each deletion.
            string request = null;
            string sBody = null;
            int retryCount = 0;
            int timeOutSec = 1000;
            int cnt = 0;
            CAbbr abbr = null;
            try
            {
                // Only entries whose edit flag is DELETE are sent, one AppReqDeleteAbbr per entry
                // with AllItem set to false.
                for (int i = 0; i < m_Device.DeviceData.Address.AbbrCollectionVLAN.Count; i++)
                {
                    abbr = m_Device.DeviceData.Address.
                        AbbrCollectionVLAN[i];

                    if (abbr.EditFlag != CEnumDefine.EEditFlag.DELETE)
                        continue;

                    // The entry number is shifted by 2000 and the shifted value replaces AbbrNo on
                    // abbr before it is sent and logged, for example "5" becomes "2005". A
                    // non-numeric AbbrNo makes Convert.ToInt32 throw, which ends the run with
                    // false, while a null one converts to 0 and becomes "2000".
                    abbr.AbbrNo = (Convert.ToInt32(abbr.AbbrNo) + 2000).ToString();

                    // Progress is raised for each selected entry before its request is sent, so it
                    // also advances for entries that later fail.
                    m_ProgressValue += dProgressValue;

                    //進捗更新（プログレス表示の一番進む箇所）
                    RaiseProgressEvent(m_ProgressValue);

                    // bActiveJobChk decides whether the request asks the device to check for
                    // active jobs or carries m_LockKey instead.
                    if (bActiveJobChk)
                    {
                        sBody = String.Format("<AppReqDeleteAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<ActiveJobCheck>{1}</ActiveJobCheck>" +
                            "<AllItem>false</AllItem>" +
                            "<AbbrNo>{2}</AbbrNo>" +
                            "<NetworkType>{3}</NetworkType>" +
                            "</AppReqDeleteAbbr>",
                            m_AuthKey, "true", abbr.AbbrNo, m_NetworkType);
                    }
                    else
                    {
                        sBody = String.Format("<AppReqDeleteAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<LockKey>{1}</LockKey>" +
                            "<AllItem>false</AllItem>" +
                            "<AbbrNo>{2}</AbbrNo>" +
                            "<NetworkType>{3}</NetworkType>" +
                            "</AppReqDeleteAbbr>",
                            m_AuthKey, m_LockKey, abbr.AbbrNo, m_NetworkType);
                    }
                    myLogger.XmlLog("DeleteAbbrVLAN_In", MaskKeysInLogBody(sBody));

                    request = m_Req.Request("AppReqDeleteAbbr", retryCount, timeOutSec, sBody);
                    m_Response = request;
                    myLogger.XmlLog("DeleteAbbrVLAN_Out", request);

                    // Only acked deletions add to cnt, which is what the caller receives through
                    // executedCount.
                    if (CMessageUtility.IsAck(request, m_MessageNamespace))
                    {
                        cnt++;
                        myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbr"), abbr.AbbrNo), "I");
                    }
                    else
                    {
                        // On a non-ack the reply, the collection by reference and the entry go to
                        // SetWriteFailedStatusForAbbr. When it returns true the failure is logged
                        // as a during-job error and the loop moves on; when it returns false the
                        // fault is parsed into m_Fault and the run stops with false.
                        if (CMessageUtility.SetWriteFailedStatusForAbbr(request, m_MessageNamespace, ref m_Device.DeviceData.Address.AbbrCollectionVLAN, abbr) == false)
                        {
                            // GetFault is not wrapped here, so a reply that cannot be parsed
                            // throws into the outer catch, which also returns false.
                            m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbr"), abbr.AbbrNo), "E");
                            return false;
                        }
                        myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "(" + "{1}" + ")", abbr.Name, "GeneralDuringJobExist"), "E");
                    }
                }
                return true;
            }
            catch (Exception)
            {
                // Any exception ends the run with false; entries after the failing one are not
                // sent.
                return false;
            }
            finally
            {
                // Runs on every exit from the try block, so the caller always learns how many
                // deletions were acked.
                executedCount = cnt;
            }
        }

        /// <summary>
        /// アドレス消去(短縮のS/MIME証明書)
        /// </summary>
        /// <param name="executedCount"> 書き込みと実行した件数</param>
        /// <param name="dProgressValue"> 実行ごとに加算していくプログレスの値</param>
        public bool DeleteAbbrSmimeVLAN(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // True is returned with nothing sent unless both abbreviated addresses and S/MIME
            // certificate deletion are supported.
            if (!isSupportAbbr() || !isSupportDeleteSmime())
            {
                return true;
            }

            string request = null;
            string sBody = null;
            int retryCount = 0;
            int timeOutSec = 1000;
            int cnt = 0;
            CAbbr abbr = null;
            try
            {
                for (int i = 0; i < m_Device.DeviceData.Address.AbbrCollectionVLAN.Count; i++)
                {
                    abbr = m_Device.DeviceData.Address.
                        AbbrCollectionVLAN[i];

                    // Selection uses the certificate edit flag inside the send configuration, not
                    // the entry's own EditFlag, so certificate removal is driven independently of
                    // entry deletion.
                    if (abbr.SendConfiguration.AddressInfo.CertEditFlag != CEnumDefine.EEditFlag.DELETE)
                        continue;

                    // Same 2000 offset as for entry deletion, for example "7" becomes "2007", sent
                    // as AddressNo with AddressType Abbr.
                    abbr.AbbrNo = (Convert.ToInt32(abbr.AbbrNo) + 2000).ToString();

                    m_ProgressValue += dProgressValue;

                    //進捗更新（プログレス表示の一番進む箇所）
                    RaiseProgressEvent(m_ProgressValue);

                    // bActiveJobChk again picks between the ActiveJobCheck element and the LockKey
                    // element.
                    if (bActiveJobChk)
                    {
                        sBody = String.Format("<AppReqDeleteSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<ActiveJobCheck>{1}</ActiveJobCheck>" +
                            "<AddressType>Abbr</AddressType>" +
                            "<AddressNo>{2}</AddressNo>" +
                            "<NetworkType>{3}</NetworkType>" +
                            "</AppReqDeleteSMime>",
                            m_AuthKey, "true", abbr.AbbrNo, m_NetworkType);
                    }
                    else
                    {
                        sBody = String.Format("<AppReqDeleteSMime><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<LockKey>{1}</LockKey>" +
                            "<AddressType>Abbr</AddressType>" +
                            "<AddressNo>{2}</AddressNo>" +
                            "<NetworkType>{3}</NetworkType>" +
                            "</AppReqDeleteSMime>",
                            m_AuthKey, m_LockKey, abbr.AbbrNo, m_NetworkType);
                    }
                    myLogger.XmlLog("DeleteAbbrSmimeVLAN_In", MaskKeysInLogBody(sBody));

                    request = m_Req.Request("AppReqDeleteSMime", retryCount, timeOutSec, sBody);
                    m_Response = request;
                    myLogger.XmlLog("DeleteAbbrSmimeVLAN_Out", request);

                    // Acked certificate deletions add to cnt; non-acks follow the same two-way
                    // handling as entry deletion, continuing only when SetWriteFailedStatusForAbbr
                    // returns true.
                    if (CMessageUtility.IsAck(request, m_MessageNamespace))
                    {
                        cnt++;
                        myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbrSmime"), abbr.AbbrNo), "I");
                    }
                    else
                    {
                        if (CMessageUtility.SetWriteFailedStatusForAbbr(request, m_MessageNamespace, ref m_Device.DeviceData.Address.AbbrCollectionVLAN, abbr) == false)
                        {
                            m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbrSmime"), abbr.AbbrNo), "E");
                            return false;
                        }
                        myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "(" + "{1}" + ")", abbr.Name, "GeneralDuringJobExist"), "E");
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // Runs on every exit from the try block, so the count of acked certificate
                // deletions is always reported.
                executedCount = cnt;
            }
        }

        /// <summary>
        /// アドレス全消去（グループ）
        /// </summary>
        public bool DeleteGroupAbbrAllVLAN(bool bActiveJobChk)
        {
            // Uses the group support check; without it nothing is sent and true is returned.
            if (!isSupportGroupAbbr())
            {
                return true;
            }

            string request = null;
            string sBody = null;
            int retryCount = 0;
            int timeOutSec = 1000;

            try
            {
                //アドレス帳　ロックキーあり・なし対応
                if (bActiveJobChk)
                {
                    // One request with AllItem true covers all group entries, so there is no loop,
                    // progress event or count here.
                    sBody = String.Format("<AppReqDeleteGroupAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                        "<ActiveJobCheck>true</ActiveJobCheck>" +
                        "<AllItem>true</AllItem>" +
                        "<NetworkType>{1}</NetworkType>" +
                        "</AppReqDeleteGroupAbbr>",
                        m_AuthKey, m_NetworkType);
                }
                else
                {
                    sBody = String.Format("<AppReqDeleteGroupAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                        "<LockKey>{1}</LockKey>" +
                        "<AllItem>true</AllItem>" +
                        "<NetworkType>{2}</NetworkType>" +
                        "</AppReqDeleteGroupAbbr>",
                        m_AuthKey, m_LockKey, m_NetworkType);
                }
                // As in the per-entry methods, the keys are masked only in the logged copy, not in
                // the body that is sent.
                myLogger.XmlLog("DeleteGroupAbbrAllVLAN_In", MaskKeysInLogBody(sBody));

                request = m_Req.Request("AppReqDeleteGroupAbbr", retryCount, timeOutSec, sBody);
                m_Response = request;
                myLogger.XmlLog("DeleteGroupAbbrAllVLAN_Out", request);

                // On an ack success is only logged; unlike DeleteAbbrAllVLAN, the reply is not
                // passed on for further processing.
                if (CMessageUtility.IsAck(request, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("DeleteGroupAbbrAll"), "I");
                }
                else
                {
                    // GetFault is not wrapped here, so an unparsable reply throws into the catch
                    // below, which also returns false.
                    m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteGroupAbbrAll"), "E");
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
        /// アドレス全消去（短縮）
        /// </summary>
        public bool DeleteAbbrAllVLAN(bool bActiveJobChk)
        {
            // Without abbreviated-address support nothing is sent and true is returned.
            if (!isSupportAbbr())
            {
                return true;
            }

            string request = null;
            string sBody = null;
            int retryCount = 0;
            int timeOutSec = 1000;

            try
            {
                //アドレス帳　ロックキーあり・なし対応
                if (bActiveJobChk)
                {
                    // Same shape as the group delete-all, but against AppReqDeleteAbbr with
                    // AllItem true.
                    sBody = String.Format("<AppReqDeleteAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                        "<ActiveJobCheck>true</ActiveJobCheck>" +
                        "<AllItem>true</AllItem>" +
                        "<NetworkType>{1}</NetworkType>" +
                        "</AppReqDeleteAbbr>",
                        m_AuthKey, m_NetworkType);
                }
                else
                {
                    sBody = String.Format("<AppReqDeleteAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                        "<LockKey>{1}</LockKey>" +
                        "<AllItem>true</AllItem>" +
                        "<NetworkType>{2}</NetworkType>" +
                        "</AppReqDeleteAbbr>",
                        m_AuthKey, m_LockKey, m_NetworkType);
                }
                myLogger.XmlLog("DeleteAbbrAllVLAN_In", MaskKeysInLogBody(sBody));

                request = m_Req.Request("AppReqDeleteAbbr", retryCount, timeOutSec, sBody);
                m_Response = request;
                myLogger.XmlLog("DeleteAbbrAllVLAN_Out", request);

                if (CMessageUtility.IsAck(request, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("DeleteAbbrAll"), "I");
                    // Even after an ack the reply goes to GetFailedAbbrForAll together with
                    // m_Device by reference, so that helper can update the device data from the
                    // reply.
                    CMessageUtility.GetFailedAbbrForAll(request, m_MessageNamespace, ref m_Device);
                }
                else
                {
                    // GetFault is not wrapped here; a reply it cannot parse throws into the catch
                    // below, which returns false.
                    m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteAbbrAll"), "E");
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
        /// アドレス帳書き込み処理【アドレス(グループ)のみサポート】
        /// </summary>
        /// <param name="executedCount"> 書き込みと実行した件数</param>
        /// <param name="dProgressValue"> 実行ごとに加算していくプログレスの値</param>
        public bool WriteGroupAbbrForUpdateVLAN(
            ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // Without group support nothing is sent, true is returned and executedCount keeps the
            // caller's value.
            if (!isSupportGroupAbbr())
            {
                return true;
            }

            string request = null;
            string sBody = null;
            int retryCount = 0;
            int timeOutSec = 1000;
            // Auto false and OverWrite true go into every CreateCondition of this method, and the
            // offset number computed below is sent as it stands, unlike the append path, which
            // resets it to "0".
            bool auto = false;
            bool overWrite = true;
            CGroupAbbr groupAbbr = null;
            string messageBody = null;
            int lastExecutedCnt = 0;
            int executedCnt = 0;

            try
            {
                // Each group entry is copied with Copy() before use, and the offset and message
                // are built from that copy; only entries whose edit flag is OVERWRITING are sent.
                for (int i = 0; i < m_Device.DeviceData.Address.GroupAbbrCollection.Count; i++)
                {
                    groupAbbr = m_Device.DeviceData.Address.
                        GroupAbbrCollection[i].Copy();

                    if (groupAbbr.EditFlag != CEnumDefine.EEditFlag.OVERWRITING)
                        continue;

                    // Group numbers are shifted by 100, for example "3" becomes "103"; a
                    // non-numeric number makes Convert.ToInt32 throw and the run ends with false.
                    groupAbbr.GroupAbbrNo = (Convert.ToInt32(groupAbbr.GroupAbbrNo) + 100).ToString();

                    // Progress is raised for each selected entry before its request is sent, so it
                    // advances whether or not the device acks.
                    m_ProgressValue += dProgressValue;

                    //進捗更新（プログレス表示の一番進む箇所）
                    RaiseProgressEvent(m_ProgressValue);

                    executedCnt++;

                    messageBody = CMessageUtility.GetGroupAbbrMessage(
                        groupAbbr, m_MessageNamespace);

                    // bActiveJobChk picks between the ActiveJobCheck element and the LockKey
                    // element, as in the other request builders.
                    if (bActiveJobChk)
                    {
                        sBody = String.Format("<AppReqSetGroupAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                            "<ActiveJobCheck>true</ActiveJobCheck>{3}" +
                            "<NetworkType>{4}</NetworkType>" +
                            "</AppReqSetGroupAbbr>",
                            m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                            messageBody, m_NetworkType);
                    }
                    else
                    {
                        sBody = String.Format("<AppReqSetGroupAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                            "<LockKey>{3}</LockKey>{4}" +
                            "<NetworkType>{5}</NetworkType>" +
                            "</AppReqSetGroupAbbr>",
                            m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                            m_LockKey, messageBody, m_NetworkType);
                    }
                    myLogger.XmlLog("WriteGroupAbbrForUpdateVLAN_In", MaskKeysInLogBody(sBody));

                    request = m_Req.Request("AppReqSetGroupAbbr", retryCount, timeOutSec, sBody);
                    m_Response = request;
                    myLogger.XmlLog("WriteGroupAbbrForUpdateVLAN_Out", request);

                    // Acked entries add to lastExecutedCnt. A non-ack is logged with any error
                    // detail and the loop goes on, so this method still returns true when some
                    // entries failed, and only the count shows how many were written.
                    if (CMessageUtility.IsAck(request, m_MessageNamespace))
                    {
                        lastExecutedCnt++;
                        myLogger.UserLog(string.Format(GetMessageResource("RegistGroupAbbr"), groupAbbr.Name), "I");
                    }
                    else
                    {
                        // A reply that GetFault cannot parse is swallowed here so the failure is
                        // still logged and the remaining entries are still sent.
                        try
                        {
                            m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                        }
                        catch
                        {
                        }

                        // With no fault available the detail stays empty, so the log shows the
                        // group name followed by empty parentheses.
                        string strErrInfo = "";
                        if (m_Fault != null)
                        {
                            strErrInfo = m_Fault.detail.Result.ErrorDetails;
                        }
                        myLogger.UserLog(string.Format(GetMessageResource("RegistGroupAbbr") + "(" + "{1}" + ")", groupAbbr.Name, strErrInfo), "E");
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // Runs on every exit from the try block, so the caller always receives the number
                // of acked group entries.
                executedCount = lastExecutedCnt;
            }
        }

        /// <summary>
        /// アドレス帳書き込み処理【プログラム(通常)のみサポート】
        /// </summary>
        /// <param name="executedCount"> 書き込みと実行した件数</param>
        /// <param name="dProgressValue"> 実行ごとに加算していくプログレスの値</param>
        public bool WriteProgramKeyForUpdateVLAN(
            ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // Without program key support nothing is sent, true is returned and executedCount
            // keeps the caller's value.
            if (!isSupportProgramKey())
            {
                return true;
            }

            string request = null;
            string sBody = null;
            int retryCount = 0;
            int timeOutSec = 1000;
            bool auto = false;
            bool overWrite = true;
            CProgramKey programKey = null;
            string messageBody = null;
            int lastExecutedCnt = 0;
            int executedCnt = 0;

            try
            {
                // Follows the group update: each entry is copied, only OVERWRITING ones are sent,
                // and a non-ack does not stop the loop.
                for (int i = 0; i < m_Device.DeviceData.Address.
                    ProgramKeyCollection.Count; i++)
                {
                    programKey = m_Device.DeviceData.Address.
                        ProgramKeyCollection[i].Copy();
                    if (programKey.EditFlag !=
                        CEnumDefine.EEditFlag.OVERWRITING)
                        continue;

                    // Program key numbers are shifted by 400, for example "12" becomes "412"; a
                    // non-numeric number throws and the run ends with false.
                    programKey.KeyNo =
                        (Convert.ToInt32(programKey.KeyNo)+400).ToString();

                    m_ProgressValue += dProgressValue;

                    //進捗更新（プログレス表示の一番進む箇所）
                    RaiseProgressEvent(m_ProgressValue);

                    executedCnt++;

                    // When IsOverVersionCommon(7, 11) holds, a "MixedOrigin" special origin mode
                    // is sent as "None"; an entry with no ScanConfiguration passes through
                    // untouched. The change is made on the copy before the message is built from
                    // it.
                    if (IsOverVersionCommon(7, 11))
                    {
                        if (programKey.ScanConfiguration != null && programKey.ScanConfiguration.SpecialOriginModeType == "MixedOrigin")
                        {
                            programKey.ScanConfiguration.SpecialOriginModeType = "None";
                        }
                    }

                    messageBody = CMessageUtility.GetProgramKeyMessage(
                            programKey, m_MessageNamespace);

                    if (bActiveJobChk)
                    {
                        // Unlike the other bodies, this one starts with a RequestItem element
                        // naming ProgramKey ahead of OperatorInfo.
                        sBody = String.Format("<AppReqSetProgramKey><RequestItem>ProgramKey</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                            "<ActiveJobCheck>true</ActiveJobCheck>{3}" +
                            "<NetworkType>{4}</NetworkType>" +
                            "</AppReqSetProgramKey>",
                            m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                            messageBody, m_NetworkType);
                    }
                    else
                    {
                        sBody = String.Format("<AppReqSetProgramKey><RequestItem>ProgramKey</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                            "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                            "<LockKey>{3}</LockKey>{4}" +
                            "<NetworkType>{5}</NetworkType>" +
                            "</AppReqSetProgramKey>",
                            m_AuthKey, auto.ToString().ToLower(), overWrite.ToString().ToLower(),
                            m_LockKey, messageBody, m_NetworkType);
                    }
                    myLogger.XmlLog("WriteProgramKeyForUpdateVLAN_In", MaskKeysInLogBody(sBody));

                    request = m_Req.Request("AppReqSetProgramKey", retryCount, timeOutSec, sBody);
                    m_Response = request;
                    myLogger.XmlLog("WriteProgramKeyForUpdateVLAN_Out", request);

                    // Acked entries add to lastExecutedCnt; a non-ack is logged as an error with
                    // any fault detail and the loop moves on, so the method can return true with
                    // some program keys unwritten.
                    if (CMessageUtility.IsAck(request, m_MessageNamespace))
                    {
                        lastExecutedCnt++;
                        myLogger.UserLog(string.Format(GetMessageResource("RegistProgramKey"), programKey.Name), "I");
                    }
                    else
                    {
                        // A reply that GetFault cannot parse is swallowed so the failure is still
                        // logged and the loop continues.
                        try
                        {
                            m_Fault = CMessageUtility.GetFault(request, m_MessageNamespace);
                        }
                        catch
                        {
                        }

                        string strErrInfo = "";
                        if (m_Fault != null)
                        {
                            strErrInfo = m_Fault.detail.Result.ErrorDetails;
                        }
                        myLogger.UserLog(string.Format(GetMessageResource("RegistProgramKey") + "(" + "{1}" + ")", programKey.Name, strErrInfo), "E");
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // Runs on every exit from the try block, so the caller always receives the number
                // of acked program keys.
                executedCount = lastExecutedCnt;
            }
        }

        /// <summary>
        /// ログ出力用に認証キー・ロックキーを伏せる
        /// </summary>
        private string MaskKeysInLogBody(string body)
        {
            // Null or empty bodies come back unchanged.
            if (string.IsNullOrEmpty(body))
                return body;
            // Every occurrence of the auth key, then of the lock key, is replaced with eight
            // asterisks. Null or empty keys are skipped, because string.Replace throws on an empty
            // search string and on null.
            if (!string.IsNullOrEmpty(m_AuthKey))
                body = body.Replace(m_AuthKey, "********");
            if (!string.IsNullOrEmpty(m_LockKey))
                body = body.Replace(m_LockKey, "********");
            // Returns a new string only for logging; the body passed to m_Req.Request keeps the
            // real keys.
            return body;
        }
    }
}
