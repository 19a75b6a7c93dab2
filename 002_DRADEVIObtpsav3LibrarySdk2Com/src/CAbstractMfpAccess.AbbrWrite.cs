/*
 * Sends pending address-book edits held in m_Device.DeviceData.Address to the device as XML
 * requests through m_Req.Request, either one request per edited entry or one request for a whole
 * set. Each method first checks device support and returns true without sending when support is
 * missing. It then builds a message carrying m_AuthKey plus either an ActiveJobCheck flag or
 * m_LockKey, logs the outgoing and returned XML, stores the raw reply in m_Response and tests it
 * with CMessageUtility.IsAck. Per-entry methods pick entries by edit flag, advance the shared
 * m_ProgressValue and return a success count through a ref parameter.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using System.IO;
using System.Threading;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine;
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// Data access layer for MFP (COM Version).
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {

        /// <summary>
        /// It presents the abbreviation of the given set.
        /// <param name="executedCount">The count which is execused of the registration number</param>
        /// <param name="bActiveJobChk">Whether checking is necessary or not(new job presence or absence)</param>
        /// <param name="dProgressValue">It template it and the progress value</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        /// </summary>
        public bool WriteAbbrForAppend(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {

            // Whether it is support:SDK1 compatibility check
            if (!isSupportAbbr())
            {
                // Without abbreviation support the method reports success and leaves executedCount
                // untouched, because the try/finally that assigns it is never entered.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            // rqId 0 and rqTm 1000 are passed unchanged to every request this method sends.
            int rqTm = 1000;
            // These flags go into the CreateCondition element as lowercase "true"/"false". The
            // append path sends Auto=true and OverWrite=false, the reverse of
            // WriteGroupAbbrForUpdate.
            bool autoFlg = true;
            bool overWriteFlg = false;
            CAbbr addrInfo = null;
            string listAddrInfo = null;
            // executedCountTmp counts supported Append entries only to pace the requests (see the
            // sleep below). The value returned through executedCount comes from retryCounter
            // instead.
            int executedCountTmp = 0;
            // retryCounter counts entries whose registration was acknowledged without an
            // active-job failure; the finally block copies it into executedCount.
            int retryCounter = 0;
            ESupportedSendMode be = ESupportedSendMode.NOTSUPPORT;

            // Holds the multi-line fax check result, which is recomputed for every Append entry
            // rather than once per call.
            bool needSetting = false;

            try
            {
                // 個々のアドレスの通信処理
                for (int i = (m_Device.DeviceData.Address.AbbrCollection.Count - 1), j = 0; j <= i; j++)
                {

                    // The bound i is taken once as Count - 1. An empty collection gives i = -1, so
                    // no iterations run and the method returns true with executedCount 0.
                    addrInfo = m_Device.DeviceData.Address.AbbrCollection[j];
                    // Only Append entries not already marked as failed during job execution are
                    // sent. Every other entry is skipped without raising progress.
                    if (!addrInfo.IsWriteFailDuringJobExecution && addrInfo.EditFlag == EEditFlag.Append)
                    {
                        //Faxへの送信モードでライン設定が[ライン未使用]の場合[ライン1]に設定する

                        // ①1-Line Fax対応可否取得
                        needSetting = CheckFaxMultiLineSupport(m_Device);

                        // On the three device families tested here the IP fax line setting is left
                        // as loaded. On every other device it is normalised before the entry is
                        // sent.
                        if (!(m_Device.IsSparrow_2_AIO_Device() || m_Device.IsDenebDevice() || m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()))
                        {
                            // When the device supports multiple fax lines, an IPFax entry with
                            // "LineNotUsed" is moved to "Line1". When it does not, any IPFax entry
                            // is forced to "LineNotUsed". Entries of other send modes are left
                            // alone in both cases.
                            if (needSetting)
                            {
                                if (m_Device.DeviceData.Address.AbbrCollection[j].WhatIsMySendMode().Equals(CEnumDefine.SendModeType.IPFax))
                                {
                                    //アドレスデータの解析
                                    if (m_Device.DeviceData.Address.AbbrCollection[j].SendConfiguration.AddressInfo.IPFaxT38.LineSetting == "LineNotUsed")
                                    {
                                        //エラー防止のため、[ライン1]に変更する。
                                        m_Device.DeviceData.Address.AbbrCollection[j].SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "Line1";
                                    }
                                }
                            }
                            else
                            {
                                // ライン設定する必要がない機種なので、ライン設定を強制的に未設定にするように変更を入れる。
                                // ここの処理は中に入れないケースも存在するけど、IPFax以外の時はライン設定が未設定になっているから問題なし。
                                if (m_Device.DeviceData.Address.AbbrCollection[j].WhatIsMySendMode().Equals(CEnumDefine.SendModeType.IPFax))
                                {
                                    //アドレスデータの解析
                                    m_Device.DeviceData.Address.AbbrCollection[j].SendConfiguration.AddressInfo.IPFaxT38.LineSetting = "LineNotUsed";
                                }
                            }
                        }

                        // Progress advances by dProgressValue for every Append entry, before the
                        // support check, so unsupported and skipped entries still move it. With
                        // dProgressValue 0.5 and four Append entries, m_ProgressValue rises by
                        // 2.0.
                        m_ProgressValue = m_ProgressValue + dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // SDK->MFPに渡す前に宛先情報をチェック
                        be = isSupportedSendMode(addrInfo);

                        // OK means the send mode is supported. Any other value only logs a
                        // warning and sets m_DispWarning, and the loop goes on to the next entry.
                        if (be == ESupportedSendMode.OK)
                        {
                            //Sleep:Busyの影響でエラーが出るのでエラーを防ぐためにSleepを挟む。
                            executedCountTmp = executedCountTmp + 1;
                            // The thread sleeps 700 ms after the 20th, 40th, 60th and so on
                            // supported entry. The count is taken before the Box skip below, so
                            // skipped Box entries still count toward each 20.
                            if ((executedCountTmp % 20) == 0)
                            {
                                System.Threading.Thread.Sleep(700);
                            }
                            //メールアドレスが入っている場合
                            if (addrInfo.WhatIsMySendMode().ToString().Equals("IPAddressFax") & IsOverVersionCommon(7, 4))
                            {
                                // From version 7.4, an IPAddressFax host containing "@" is
                                // rewritten by EmailToHost before the message is built. The send
                                // mode is compared by its enum name as a string.
                                if (addrInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host.Contains("@"))
                                {
                                    addrInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host = CMessageUtility.EmailToHost(addrInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host);
                                }
                            }

                            //「日本仕向け以外でJapanエリア検索キーの場合」、Otherに変更
                            if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea != "Japan")
                            {
                                // Outside the Japan market area, a search key that
                                // IsContainJapanAreaSearchKey recognises is replaced with "Other".
                                // The change is made on the entry in the shared collection, so it
                                // remains after this call.
                                if (CMessageUtility.IsContainJapanAreaSearchKey(addrInfo.SearchKey))
                                {
                                    addrInfo.SearchKey = "Other";
                                }
                            }
                            // Box entries on a Sparrow 2 AIO device at version 7.7 or later are
                            // skipped with no request. They are not counted in retryCounter and do
                            // not make the method fail.
                            if (addrInfo.WhatIsMySendMode().ToString().Equals("Box") && m_Device.IsSparrow_2_AIO_Device() && IsOverVersionCommon(7, 7))
                            {
                                continue;
                            }

                            //一括登録
                            addrInfo.AbbrNo = "0";
                            // AbbrNo was just reset to "0", so the message is built with that
                            // value; after an ACK it is replaced by the number the device returns.
                            listAddrInfo = CMessageUtility.GetAbbrMessageForMaintenanceAppend(addrInfo, m_MessageNamespace, m_IncludePKIDevice, m_Device.SysObjectId);
                            // メッセージ作成
                            if (IsOverVersionCommon(5, 0))
                            {
                                //アクティブジョブチェックの有無によって分ける
                                if (bActiveJobChk)
                                {
                                    // From version 5.0 the list request is used with ArraySize
                                    // fixed at 1, so each entry still travels in its own request.
                                    // A message carries either ActiveJobCheck true or m_LockKey,
                                    // never both.
                                    strMsg = string.Format("<AppReqSetAbbrList>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<ActiveJobCheck>{3}</ActiveJobCheck>" + "<AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList>" + "</AppReqSetAbbrList>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), "true", 1, listAddrInfo);
                                }
                                else
                                {
                                    // Without the active job check, m_LockKey takes the place of
                                    // ActiveJobCheck, using whatever value the field holds at this
                                    // moment.
                                    strMsg = string.Format("<AppReqSetAbbrList>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<LockKey>{3}</LockKey>" + "<AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList>" + "</AppReqSetAbbrList>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), m_LockKey, 1, listAddrInfo);
                                }
                            }
                            else
                            {
                                if (bActiveJobChk)
                                {
                                    // Before version 5.0 the single-entry AppReqSetAbbr is used,
                                    // and the entry XML sits directly under the root instead of
                                    // inside AbbrList.
                                    strMsg = string.Format("<AppReqSetAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<ActiveJobCheck>{3}</ActiveJobCheck>" + "{4}" + "</AppReqSetAbbr>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), "true", listAddrInfo);
                                }
                                else
                                {
                                    strMsg = string.Format("<AppReqSetAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<LockKey>{3}</LockKey>" + "{4}" + "</AppReqSetAbbr>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), m_LockKey, listAddrInfo);
                                }
                            }

                            // The outgoing XML is logged before sending, so it is on record even
                            // if Request throws.
                            myLogger.XmlLog("WriteAbbrForAppend_In", strMsg);

                            // リクエスト送信
                            if (IsOverVersionCommon(5, 0))
                            {
                                // The request name must match the root element chosen above; both
                                // follow the same IsOverVersionCommon(5, 0) test.
                                rt = this.m_Req.Request("AppReqSetAbbrList", rqId, rqTm, strMsg);
                            }
                            else
                            {
                                rt = this.m_Req.Request("AppReqSetAbbr", rqId, rqTm, strMsg);
                            }
                            // m_Response keeps only the latest raw reply; each later request in
                            // the loop overwrites it.
                            m_Response = rt;

                            myLogger.XmlLog("WriteAbbrForAppend_Out", rt);

                            // 正常終了
                            if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                            {
                                // An ACK can still report that this entry was refused because of
                                // an active job. That case is logged as an error but neither stops
                                // the loop nor raises the count. The check is made against AbbrNo,
                                // which is still "0" here.
                                if (CMessageUtility.CheckFailedAbbrForActiveJob(rt, m_MessageNamespace, addrInfo.AbbrNo))
                                {
                                    // The resource text receives the entry name as {0}, and the
                                    // appended "({1})" is filled with the literal
                                    // "GeneralDuringJobExist".
                                    myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", addrInfo.Name, "GeneralDuringJobExist"), "E");
                                }
                                else
                                {
                                    myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr"), addrInfo.Name), "I");
                                    // Only acknowledged entries without the active-job failure are
                                    // counted.
                                    retryCounter = retryCounter + 1;
                                }
                                // The number from the reply is written back onto the entry in both
                                // ACK branches, including the active-job failure case.
                                addrInfo.AbbrNo = CMessageUtility.GetAbbrNo(rt, m_MessageNamespace);
                            }
                            else
                            {
                                // 異常終了
                                try
                                {
                                    // A fault that cannot be parsed is ignored so the failure can
                                    // still be logged. In that case m_Fault is cleared, so no
                                    // detail from an earlier request is logged.
                                    m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                                }
                                catch (System.Exception)
                                {
                                    m_Fault = null;
                                }
                                string strResult = "";
                                if (m_Fault != null)
                                {
                                    // The ErrorDetails of the parsed fault goes into the log
                                    // message; when there is no fault, the parentheses stay empty.
                                    strResult = m_Fault.detail.Result.ErrorDetails;
                                }

                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", addrInfo.Name, strResult), "E");
                                // The first rejected entry ends the method, and later Append
                                // entries are not sent. The finally block still reports the
                                // entries registered so far, e.g. 3 when the fourth sent entry is
                                // rejected.
                                return false;
                            }
                        }
                        else
                        {
                            // An unsupported entry sets m_DispWarning and is skipped. NOTSUPPORT
                            // is logged at level W and NOTSUPPORT_LATINCHAR at level I; any other
                            // non-OK value only sets the flag.
                            m_DispWarning = true;
                            if (be == ESupportedSendMode.NOTSUPPORT)
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"), addrInfo.Name), "W");
                            }
                            else if (be == ESupportedSendMode.NOTSUPPORT_LATINCHAR)
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAbbr"), addrInfo.Name), "I");
                            }
                        }
                    }
                }
                // Reaching here means each Append entry was sent, skipped or logged as unsupported
                // without a rejected reply.
                return true;
            }
            catch (System.Exception ex)
            {
                // Any exception, including one from message building or Request, becomes false; it
                // is not logged here.
                return false;
            }
            finally
            {
                // The finally runs on every exit from the try, so executedCount reflects the
                // acknowledged registrations even after a false return or an exception.
                executedCount = retryCounter;
            }
        }

        /// <summary>
        /// It presents the abbreviation of the given set by the package.
        /// </summary>
        /// <param name="executedCount">The count which is execused of the registration number</param>
        /// <param name="bActiveJobChk">Whether checking is necessary or not(new job presence or absence)</param>
        /// <param name="dProgressValue">It template it and the progress value</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool WriteAbbrByPackage(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // Whether it is support:SDK1 compatibility check
            if (!isSupportAbbr())
            {
                // Same support gate as the other abbreviation methods: success is returned and
                // executedCount is left untouched.
                return true;
            }

            // 変数定義
            string xmlBaseString = null;
            string rt = null;
            int rqId = 0;
            int rqTm = 1000;
            // Nothing in this method raises executedCountTmp, so executedCount comes back as 0
            // whenever the try block is entered.
            int executedCountTmp = 0;
            // True makes Request send attachFileName together with the XML.
            bool blnAttach = true;
            // The request is built as an object and serialized, unlike the string-formatted
            // messages of the per-entry methods.
            CAppReqSetPackageData xmlMsgClass = new CAppReqSetPackageData();
            // Path of the CSV attachment; the finally block deletes it again.
            string attachFileName = getAttachFileName("tmppkga0"); // 添付ファイル名

            try
            {
                // メッセージ作成
                xmlMsgClass.OperatorInfo.AuthKey = this.m_AuthKey;
                // With the active job check, LockKey is set to null and ActiveJobCheck to true.
                // Otherwise the lock key is sent and ActiveJobCheck is false.
                if (bActiveJobChk == true)
                {
                    xmlMsgClass.LockKey = null;
                    xmlMsgClass.ActiveJobCheck = true;
                }
                else
                {
                    xmlMsgClass.LockKey = this.m_LockKey;
                    xmlMsgClass.ActiveJobCheck = false;
                }
                xmlMsgClass.RequestItem = CAppReqSetPackageData.RequestItemEnum.Abbr;
                // ReportInfo is switched on and given this host's m_MyAddress and
                // m_CurrentCallbackPort.
                xmlMsgClass.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                xmlMsgClass.ReportInfo.Address = this.m_MyAddress;
                xmlMsgClass.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                // The package requests an Add operation on CSV data, with StartFlag Off.
                xmlMsgClass.Operation = CAppReqSetPackageData.OperationEnum.Add;
                xmlMsgClass.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                xmlMsgClass.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                // m_FileID is shared instance state that grows by one on every package call, e.g.
                // 4 before the call gives FileID 5 in this message.
                this.m_FileID = this.m_FileID + 1;
                xmlMsgClass.FileID = this.m_FileID;
                // Serialization happens after all fields are set; a later change to xmlMsgClass
                // would not reach the message text.
                xmlBaseString = CXmlSerializeUtility.GetSerializedXml(xmlMsgClass, xmlMsgClass.GetType(), m_MessageNamespace);
                // Runs after serializing and before the request is sent.
                SetHDDStatusInMessageHeader();

                // Writes the whole AbbrCollection, together with the OAP version, product name and
                // market area, into the attachment file. It runs before Request so that the file
                // exists when it is attached.
                CMessageUtility.MakeAbbrPackageData(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, attachFileName, m_Device.DeviceData.Address.AbbrCollection, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea);

                myLogger.XmlLog("WriteAbbrByPackage_In", xmlBaseString);

                // リクエスト送信
                rt = this.m_Req.Request("AppReqSetPackageData", rqId, rqTm, xmlBaseString, attachFileName, blnAttach);
                m_Response = rt;

                myLogger.XmlLog("WriteAbbrByPackage_Out", rt);
                // The attachment path is passed to the logger under its own tag, after the reply
                // has been logged.
                myLogger.log(attachFileName, "WriteAbbrByPackage_AttachmentFile", "");

                // 正常終了
                if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                {
                    // The message is made from two resource lookups: the package operation and the
                    // Abbr item.
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("Abbr")), "I");
                }
                else
                {
                    // 異常終了
                    if (CMessageUtility.SetWriteFailedStatusForAbbrForPackage(rt, m_MessageNamespace, ref m_Device.DeviceData.Address.AbbrCollection) == false)
                    {
                        // Reached only when SetWriteFailedStatusForAbbrForPackage returns false.
                        // When it returns true for a rejected reply, the method falls through and
                        // returns true, with the collection passed to it by ref.
                        m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                        myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("Abbr")), "E");
                        return false;
                    }
                }

                return true;
            }
            catch (System.Exception ex)
            {
                // Exceptions give false, and the finally still removes the attachment.
                return false;
            }
            finally
            {
                executedCount = executedCountTmp;
                // The temporary file is removed on every exit from the try. A failed delete is
                // swallowed so that it cannot change the result.
                if (File.Exists(attachFileName))
                {
                    try
                    {
                        File.Delete(attachFileName);
                    }
                    catch (System.Exception e)
                    {
                    }
                }
            }
        }

        /// <summary>
        /// It deletes the abbreviation of the given set.
        /// </summary>
        /// <param name="executedCount">The count which is execused of the registration number</param>
        /// <param name="bActiveJobChk">Whether checking is necessary or not(new job presence or absence)</param>
        /// <param name="dProgressValue">It template it and the progress value</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool DeleteAbbr(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // Whether it is support:SDK1 compatibility check
            if (!isSupportAbbr())
            {
                // Same support gate: true, with executedCount untouched.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;
            CAbbr addrInfo = null;

            // Counts acknowledged deletions; the finally block copies the count to executedCount.
            int executedCountTmp = 0;
            try
            {
                // 個々のアドレスの通信処理
                for (int i = (m_Device.DeviceData.Address.AbbrCollection.Count - 1), j = 0; j <= i; j++)
                {
                    // Entries are chosen by EditFlag Delete, and the device entry is identified
                    // only by addrInfo.AbbrNo.
                    addrInfo = m_Device.DeviceData.Address.AbbrCollection[j];
                    if ((addrInfo.EditFlag == EEditFlag.Delete))
                    {
                        // Progress rises once per Delete entry, whether the deletion succeeds or
                        // not.
                        m_ProgressValue = m_ProgressValue + dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // メッセージ作成
                        //アクティブジョブチェックの有無によって分ける
                        if (bActiveJobChk)
                        {
                            // AllItem false limits the deletion to the one AbbrNo; DeleteAbbrAll
                            // sends the same request name with AllItem true.
                            strMsg = string.Format("<AppReqDeleteAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<ActiveJobCheck>{1}</ActiveJobCheck>" + "<AllItem>false</AllItem>" + "<AbbrNo>{2}</AbbrNo>" + "</AppReqDeleteAbbr>", m_AuthKey, "true", addrInfo.AbbrNo);
                        }
                        else
                        {
                            strMsg = string.Format("<AppReqDeleteAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<LockKey>{1}</LockKey>" + "<AllItem>false</AllItem>" + "<AbbrNo>{2}</AbbrNo>" + "</AppReqDeleteAbbr>", m_AuthKey, m_LockKey, addrInfo.AbbrNo);
                        }

                        myLogger.XmlLog("DeleteAbbr_In", strMsg);
                        // リクエスト送信
                        rt = this.m_Req.Request("AppReqDeleteAbbr", rqId, rqTm, strMsg);
                        // Only the reply to the latest deletion is kept.
                        m_Response = rt;
                        myLogger.XmlLog("DeleteAbbr_Out", rt);

                        // 正常終了
                        if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                        {
                            // Only acknowledged deletions raise the count.
                            executedCountTmp = executedCountTmp + 1;
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbr"), addrInfo.AbbrNo), "I");
                        }
                        else
                        {
                            // On a non-ACK, SetWriteFailedStatusForAbbr receives the collection
                            // and this entry. A true result logs an error and continues with the
                            // next entry; a false result parses the fault and ends the method with
                            // false.
                            if (CMessageUtility.SetWriteFailedStatusForAbbr(rt, m_MessageNamespace, ref m_Device.DeviceData.Address.AbbrCollection, addrInfo) == false)
                            {
                                // 異常終了
                                m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                                myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbr"), addrInfo.AbbrNo), "E");
                                return false;
                            }
                            else
                            {
                                // This branch logs the RegistAbbr message with the entry name and
                                // the literal "GeneralDuringJobExist".
                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", addrInfo.Name, "GeneralDuringJobExist"), "E");
                            }
                        }
                    }
                }
                // True even when some entries were marked as failed by
                // SetWriteFailedStatusForAbbr; only the count shows the difference.
                return true;
            }
            catch (System.Exception ex)
            {
                return false;
            }
            finally
            {
                // Assigned on every exit from the try, including exceptions.
                executedCount = executedCountTmp;
            }
        }
       /// <summary>
       /// It deletes the s/mime of the given set.
       /// <param name="executedCount">The count which is execused of the registration number</param>
       /// <param name="bActiveJobChk">Whether checking is necessary or not(new job presence or absence)</param>
       /// <param name="dProgressValue">It template it and the progress value</param>
       /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
       /// </summary>
        public bool DeleteAbbrSmime(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            // Whether it is support:SDK1 compatibility check
            if (!isSupportAbbr())
            {
                // First gate: abbreviation support.
                return true;
            }

            //s/mime対応機種のみ実行する
            if (!isSupportDeleteSmime())
            {
                // Second gate: without isSupportDeleteSmime the method also returns true with no
                // requests and leaves executedCount unchanged.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;
            CAbbr addrInfo = null;

            int executedCountTmp = 0;
            try
            {
                // 個々のアドレスの通信処理
                for (int i = (m_Device.DeviceData.Address.AbbrCollection.Count - 1), j = 0; j <= i; j++)
                {
                    addrInfo = m_Device.DeviceData.Address.AbbrCollection[j];
                    // Selection uses the address info's CertEditFlag, independent of the entry's
                    // EditFlag.
                    if (addrInfo.SendConfiguration.AddressInfo.CertEditFlag == EEditFlag.Delete)
                    {
                        m_ProgressValue = m_ProgressValue + dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // メッセージ作成
                        //アクティブジョブチェックの有無によって分ける
                        if (bActiveJobChk)
                        {
                            // AddressType is fixed to Abbr, and AddressNo carries the entry's
                            // AbbrNo.
                            strMsg = string.Format("<AppReqDeleteSMime>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<ActiveJobCheck>{1}</ActiveJobCheck>" + "<AddressType>Abbr</AddressType>" + "<AddressNo>{2}</AddressNo>" + "</AppReqDeleteSMime>", m_AuthKey, "true", addrInfo.AbbrNo);
                        }
                        else
                        {
                            strMsg = string.Format("<AppReqDeleteSMime>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<LockKey>{1}</LockKey>" + "<AddressType>Abbr</AddressType>" + "<AddressNo>{2}</AddressNo>" + "</AppReqDeleteSMime>", m_AuthKey, m_LockKey, addrInfo.AbbrNo);
                        }

                        myLogger.XmlLog("DeleteAbbrSmime_In", strMsg);
                        // リクエスト送信
                        rt = this.m_Req.Request("AppReqDeleteSMime", rqId, rqTm, strMsg);
                        m_Response = rt;
                        myLogger.XmlLog("DeleteAbbrSmime_Out", rt);

                        // 正常終了
                        if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                        {
                            // Counts acknowledged certificate deletions only.
                            executedCountTmp = executedCountTmp + 1;
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbrSmime"), addrInfo.AbbrNo), "I");
                        }
                        else
                        {
                            // Failure handling matches DeleteAbbr: a true result continues the
                            // loop, a false result sets m_Fault and returns false.
                            if (CMessageUtility.SetWriteFailedStatusForAbbr(rt, m_MessageNamespace, ref m_Device.DeviceData.Address.AbbrCollection, addrInfo) == false)
                            {
                                // 異常終了
                                m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                                myLogger.UserLog(string.Format(GetMessageResource("DeleteAbbrSmime"), addrInfo.AbbrNo), "E");
                                return false;
                            }
                            else
                            {
                                myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", addrInfo.Name, "GeneralDuringJobExist"), "E");
                            }
                        }
                    }
                }
                return true;
            }
            catch (System.Exception ex)
            {
                return false;
            }
            finally
            {
                // Copied on every exit from the try, so a false return still reports the deletions
                // done so far.
                executedCount = executedCountTmp;
            }
        }


        /// <summary>
        /// Delete all Abbr
        /// </summary>
        /// <param name="bActiveJobChk">bool Whether checking is necessary or not(new job presence or absence)</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool DeleteAbbrAll(bool bActiveJobChk)
        {
            // Whether it is support:SDK1 compatibility check
            if (!isSupportAbbr())
            {
                // Same abbreviation support gate; this method has no count parameter to leave
                // untouched.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;

            try
            {
                // メッセージ作成
                //アクティブジョブチェックの有無によって分ける
                if (bActiveJobChk)
                {
                    // A single request with AllItem true and no AbbrNo. The collection is not
                    // walked, so no progress event is raised.
                    strMsg = string.Format("<AppReqDeleteAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<ActiveJobCheck>true</ActiveJobCheck>" + "<AllItem>true</AllItem>" + "</AppReqDeleteAbbr>", m_AuthKey);
                }
                else
                {
                    strMsg = string.Format("<AppReqDeleteAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<LockKey>{1}</LockKey>" + "<AllItem>true</AllItem>" + "</AppReqDeleteAbbr>", m_AuthKey, m_LockKey);
                }

                myLogger.XmlLog("DeleteAbbrAll_In", strMsg);
                // リクエスト送信
                rt = this.m_Req.Request("AppReqDeleteAbbr", rqId, rqTm, strMsg);
                m_Response = rt;
                myLogger.XmlLog("DeleteAbbrAll_Out", rt);

                // 正常終了
                if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("DeleteAbbrAll"), "I");
                    // After an ACK, the reply and m_Device (by ref) go to GetFailedAbbrForAll,
                    // after the success line is logged.
                    CMessageUtility.GetFailedAbbrForAll(rt, m_MessageNamespace, ref m_Device);
                }
                else
                {
                    // 異常終了
                    m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                    // GetFault is called here without the inner try/catch of the append methods.
                    // If it throws, the outer catch returns false and m_Fault keeps its earlier
                    // value.
                    myLogger.UserLog(GetMessageResource("DeleteAbbrAll"), "E");
                    return false;
                }

                return true;
            }
            catch (System.Exception ex)
            {
                // Any exception from building, sending or reply handling becomes false.
                return false;
            }
        }

        /// <summary>
        /// The delete all group Abbreviations.
        /// </summary>
        /// <param name="bActiveJobChk">bool Whether checking is necessary or not(new job presence or absence)</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool DeleteGroupAbbrAll(bool bActiveJobChk)
        {

            // Whether it is support:SDK1 compatibility check
            if (!isSupportGroupAbbr())
            {
                // Gated by isSupportGroupAbbr rather than isSupportAbbr.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;

            try
            {
                // メッセージ作成
                //アクティブジョブチェックの有無によって分ける
                if (bActiveJobChk)
                {
                    // Same shape as DeleteAbbrAll but for group addresses; an ACK needs no
                    // follow-up beyond the log line.
                    strMsg = string.Format("<AppReqDeleteGroupAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<ActiveJobCheck>true</ActiveJobCheck>" + "<AllItem>true</AllItem>" + "</AppReqDeleteGroupAbbr>", m_AuthKey);
                }
                else
                {
                    strMsg = string.Format("<AppReqDeleteGroupAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<LockKey>{1}</LockKey>" + "<AllItem>true</AllItem>" + "</AppReqDeleteGroupAbbr>", m_AuthKey, m_LockKey);
                }

                myLogger.XmlLog("DeleteGroupAbbrAll_In", strMsg);
                // リクエスト送信
                rt = this.m_Req.Request("AppReqDeleteGroupAbbr", rqId, rqTm, strMsg);
                // The raw reply is kept in m_Response for callers to inspect.
                m_Response = rt;
                myLogger.XmlLog("DeleteGroupAbbrAll_Out", rt);

                // 正常終了
                if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("DeleteGroupAbbrAll"), "I");
                }
                else
                {
                    // 異常終了
                    m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteGroupAbbrAll"), "E");
                    // A non-ACK returns false after m_Fault is set from the reply.
                    return false;
                }

                return true;
            }
            catch (System.Exception ex)
            {
                return false;
            }
        }

      

        /// <summary>
        /// Delete all program keys.
        /// </summary>
        /// <param name="bActiveJobChk">Whether checking is necessary or not(new job presence or absence)</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool DeleteProgramKeyAll(bool bActiveJobChk)
        {
            // Whether it is support:SDK1 compatibility check
            if (!isSupportProgramKey())
            {
                // Gated by isSupportProgramKey.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;

            try
            {
                // メッセージ作成
                //アクティブジョブチェックの有無によって分ける
                if (bActiveJobChk)
                {
                    // This message also carries RequestItem ProgramKey, placed ahead of
                    // OperatorInfo.
                    strMsg = string.Format("<AppReqDeleteProgramKey>" + "<RequestItem>ProgramKey</RequestItem>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<ActiveJobCheck>true</ActiveJobCheck>" + "<AllItem>true</AllItem>" + "</AppReqDeleteProgramKey>", m_AuthKey);
                }
                else
                {
                    strMsg = string.Format("<AppReqDeleteProgramKey>" + "<RequestItem>ProgramKey</RequestItem>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<LockKey>{1}</LockKey>" + "<AllItem>true</AllItem>" + "</AppReqDeleteProgramKey>", m_AuthKey, m_LockKey);
                }

                myLogger.XmlLog("DeleteProgramKeyAll_In", strMsg);
                // リクエスト送信
                rt = this.m_Req.Request("AppReqDeleteProgramKey", rqId, rqTm, strMsg);
                m_Response = rt;
                myLogger.XmlLog("DeleteProgramKeyAll_Out", rt);

                // 正常終了
                if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("DeleteProgramKeyAll"), "I");
                }
                else
                {
                    // 異常終了
                    m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteProgramKeyAll"), "E");
                    // A non-ACK returns false after m_Fault is set from the reply.
                    return false;
                }

                return true;
            }
            catch (System.Exception ex)
            {
                return false;
            }
        }

        /// <summary>
        /// It presents the group abbreviation (updates) of the given set.
        /// </summary>
        /// <param name="executedCount">The count which is execused of the registration number</param>
        /// <param name="bActiveJobChk">Whether checking is necessary or not(new job presence or absence)</param>
        /// <param name="dProgressValue">It template it and the progress value</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool WriteGroupAbbrForUpdate(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {

            // Whether it is support:SDK1 compatibility check
            if (!isSupportGroupAbbr())
            {
                // Gated by group abbreviation support; executedCount is untouched on this early
                // return.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;
            // Update sends Auto false and OverWrite true. Unlike the append method, it keeps the
            // entry's GroupAbbrNo as loaded instead of resetting it to "0".
            bool autoFlg = false;
            bool overWriteFlg = true;
            CGroupAbbr addrInfo = null;
            string listAddrInfo = null;
            int executedCountTmp = 0;
            int executedCountTmp2 = 0;
            try
            {
                // 個々のアドレスの通信処理
                for (int i = (m_Device.DeviceData.Address.GroupAbbrCollection.Count - 1), j = 0; j <= i; j++)
                {
                    addrInfo = m_Device.DeviceData.Address.GroupAbbrCollection[j];
                    // Only entries flagged Update are sent, and each one advances progress.
                    if (addrInfo.EditFlag == EEditFlag.Update)
                    {
                        m_ProgressValue = m_ProgressValue + dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);
                        executedCountTmp2 = executedCountTmp2 + 1;
                        //グループアドレス送信
                        listAddrInfo = CMessageUtility.GetGroupAbbrMessage(addrInfo, m_MessageNamespace);

                        // メッセージ作成
                        //アクティブジョブチェックの有無によって分ける
                        if (bActiveJobChk)
                        {
                            // The group entry XML from GetGroupAbbrMessage sits directly under the
                            // root, one group per request.
                            strMsg = string.Format("<AppReqSetGroupAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<ActiveJobCheck>true</ActiveJobCheck>" + "{3}" + "</AppReqSetGroupAbbr>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), listAddrInfo);
                        }
                        else
                        {
                            strMsg = string.Format("<AppReqSetGroupAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<LockKey>{3}</LockKey>" + "{4}" + "</AppReqSetGroupAbbr>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), m_LockKey, listAddrInfo);
                        }

                        myLogger.XmlLog("WriteGroupAbbrForUpdate_In", strMsg);

                        // リクエスト送信
                        rt = this.m_Req.Request("AppReqSetGroupAbbr", rqId, rqTm, strMsg);
                        m_Response = rt;
                        myLogger.XmlLog("WriteGroupAbbrForUpdate_Out", rt);

                        // 正常終了
                        if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                        {
                            // Counts acknowledged updates; the finally block copies the count out.
                            executedCountTmp = executedCountTmp + 1;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistGroupAbbr"), addrInfo.Name), "I");
                        }
                        else
                        {
                            // 異常終了
                            try
                            {
                                m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                            }
                            catch (System.Exception)
                            {
                                m_Fault = null;
                            }
                            string strResult = "";
                            if (m_Fault != null)
                            {
                                strResult = m_Fault.detail.Result.ErrorDetails;
                            }

                            // A rejected update is logged with the fault detail and the loop goes
                            // on, so later updates are still sent and the method returns true.
                            myLogger.UserLog(string.Format(GetMessageResource("RegistGroupAbbr") + "({1})", addrInfo.Name, strResult), "E");
                        }
                    }
                }
                return true;
            }
            catch (System.Exception ex)
            {
                return false;
            }
            finally
            {
                // Assigned on every exit from the try.
                executedCount = executedCountTmp;
            }
        }

        /// <summary>
        /// It presents the group abbreviation of the given set.
        /// </summary>
        /// <param name="executedCount">The count which is execused of the registration number</param>
        /// <param name="dProgressValue">It template it and the progress value</param>
        /// <returns>The processing result (true is when it succeeds, false is when it fails)</returns>
        public bool WriteGroupAbbrForAppend(ref int executedCount, double dProgressValue = 0)
        {
            // Whether it is support:SDK1 compatibility check
            if (!isSupportGroupAbbr())
            {
                // Gated by group abbreviation support.
                return true;
            }

            // 変数定義
            string rt = null;
            string strMsg = null;
            int rqId = 0;
            int rqTm = 1000;
            // Auto true and OverWrite false, as in WriteAbbrForAppend.
            bool autoFlg = true;
            bool overWriteFlg = false;
            CGroupAbbr addrInfo = null;
            string listAddrInfo = null;

            int executedCountTmp = 0;
            int executedCountTmp2 = 0;
            try
            {
                // 個々のアドレスの通信処理
                for (int i = (m_Device.DeviceData.Address.GroupAbbrCollection.Count - 1), j = 0; j <= i; j++)
                {
                    addrInfo = m_Device.DeviceData.Address.GroupAbbrCollection[j];
                    // Append entries have GroupAbbrNo reset to "0" before their message is built.
                    if (addrInfo.EditFlag == EEditFlag.Append)
                    {
                        m_ProgressValue = m_ProgressValue + dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);
                        executedCountTmp2 = executedCountTmp2 + 1;
                        //グループアドレスを一時的に登録したNoを削除
                        addrInfo.GroupAbbrNo = "0";

                        //グループアドレス送信
                        listAddrInfo = CMessageUtility.GetGroupAbbrMessage(addrInfo, m_MessageNamespace);

                        // メッセージ作成
                        strMsg = string.Format("<AppReqSetGroupAbbr>" + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" + "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" + "<LockKey>{3}</LockKey>" + "{4}" + "</AppReqSetGroupAbbr>", m_AuthKey, autoFlg.ToString().ToLower(), overWriteFlg.ToString().ToLower(), m_LockKey, listAddrInfo);

                        // There is no bActiveJobChk parameter here: the message always carries
                        // m_LockKey and never ActiveJobCheck.
                        myLogger.XmlLog("WriteGroupAbbrForAppend_In", strMsg);

                        // リクエスト送信
                        rt = this.m_Req.Request("AppReqSetGroupAbbr", rqId, rqTm, strMsg);
                        m_Response = rt;

                        myLogger.XmlLog("WriteGroupAbbrForAppend_Out", rt);

                        // 正常終了
                        if (CMessageUtility.IsAck(rt, m_MessageNamespace))
                        {
                            // Counts acknowledged group registrations.
                            executedCountTmp = executedCountTmp + 1;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistGroupAbbr"), addrInfo.Name), "I");
                        }
                        else
                        {
                            // 異常終了
                            try
                            {
                                m_Fault = CMessageUtility.GetFault(rt, m_MessageNamespace);
                            }
                            catch (System.Exception)
                            {
                                m_Fault = null;
                            }
                            string strResult = "";
                            if (m_Fault != null)
                            {
                                strResult = m_Fault.detail.Result.ErrorDetails;
                            }

                            myLogger.UserLog(string.Format(GetMessageResource("RegistGroupAbbr") + "({1})", addrInfo.Name, strResult), "E");
                            // Unlike the update method, the first rejected group ends the method
                            // with false, and later Append groups are not sent.
                            return false;
                        }
                    }
                }
                return true;
            }
            catch (System.Exception ex)
            {
                return false;
            }
            finally
            {
                // Reports the groups registered before any failure or exception.
                executedCount = executedCountTmp;
            }
        }
    }
}
