/*
 * Reads and writes a multifunction device's permanent administrator settings (authentication, date
 * and time, TSI, fax, network fax and internet fax) through XML requests sent with m_Req.Request,
 * and adds helpers that check the authentication settings. Each request method builds a request
 * string with m_AuthKey (writes also carry m_LockKey), logs it, sends it, keeps the raw reply in
 * m_Response and uses CMessageUtility.IsAck to decide the outcome. Reads parse an ACK reply into
 * m_Device.DeviceDataB02. Writes build their body from m_Device.DeviceData, and on a non-ACK reply
 * the fault is stored in m_Fault. WriteTsiSetting compares DeviceData against the DeviceDataB02
 * lists that GetDevicePermanentSetting_Tsi fills, so that read has to run first. The request
 * methods return false when an exception is thrown inside their try block; some device faults are
 * tolerated and still return true.
 */
using System;
using System.Security.Cryptography;
using System.IO;

using DRADEVIO.OpenAPISDK;
using DRADEVIO.OpenAPISDK.BaseLayer;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        #region 認証

        /// <summary>
        /// 外部認証サーバの削除
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool DeleteExternalAuthServerList()
        {

            string aResponse = null;
            string aRequest = null;
            // Retry count and interval are both 0 here and are passed unchanged to m_Req.Request;
            // only WriteTsiSetting passes a nonzero interval.
            int aRetry = 0;
            int aInterval = 0;
            string aMsg = null;

            // Message building, sending and parsing all sit inside this try, so any exception from
            // them ends in the catch below instead of reaching the caller.
            try
            {
                // The whole external server list is cleared in one request; there is no per-server
                // removal here.
                aMsg = CMessageUtility.GetAuthSettingDeleteExternalServerListMessage(m_MessageNamespace);

                // Values go into the request through string.Format without escaping; RequestItem
                // Authentication tells the receiver which part of the permanent settings the body
                // in aMsg belongs to.
                aRequest = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>Authentication</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey, m_LockKey, aMsg);
                // The _In and _Out tag pairs let a logged request be matched with its logged
                // reply.
                myLogger.XmlLog("WriteDevicePermanentSetting_Authentication_In", aRequest);

                // The first argument names the operation and the last is the full request XML; the
                // returned string is the raw reply that the checks below parse.
                aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);
                // m_Response is kept for the caller in every method, and m_Fault is set only when
                // the reply is not an ACK.
                m_Response = aResponse;

                // The reply is logged before it is checked, so a fault reply also ends up in the
                // XML log.
                myLogger.XmlLog("WriteDevicePermanentSetting_Authentication_Out", aResponse);
                // IsAck alone decides success; the reply is not parsed any further on the ACK
                // path.
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "I");
                }
                else
                {
                    // GetFault extracts the fault from the reply so the caller can read the reason
                    // after false is returned.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("SetAuthPermanentSetting");
                    // The same resource key is used for the success and error entries; only the
                    // level passed as "I" or "E" differs.
                    myLogger.UserLog(resource, "E");
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // An exception returns false without setting m_Fault, so m_Fault keeps whatever an
                // earlier call left in it.
                return false;
            }
        }

        /// <summary>
        /// 認証データ取得(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool GetDevicePermanentSetting_AuthDevice()
        {
            // Devices with interface major version below 3 are skipped and reported as success
            // without any request.
            if (m_OapVersion.Major < 3)
            {
                // This early return sends nothing and leaves m_Response and m_Fault unchanged from
                // earlier calls.
                return true;
            }

            string aResponse = null;

            // Read requests carry only the auth key and no lock key, and this one is built before
            // the try block.
            string aRequest = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>AuthDevice</RequestItem></AppReqGetDevicePermanentSetting>",
                    m_AuthKey);
            int aRetry = 0;         //リトライ回数
            int aInterval = 0;      //リトライ間隔

            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_AuthDevice_In", aRequest);

                //応答メッセージ取得
                aResponse = m_Req.Request("AppReqGetDevicePermanentSetting", aRetry, aInterval, aRequest);
                // The raw reply is stored before it is checked, so m_Response holds it on both the
                // ACK and the fault path.
                m_Response = aResponse;

                //応答内容のログ出力
                myLogger.XmlLog("GetDevicePermanentSetting_AuthDevice_Out", aResponse);

                //ACK応答の場合は返却されてくるデータを「デバイス情報」にセット
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "I");

                    //応答内容をセットする
                    if (!CMessageUtility.SetAuthDevice(aResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting))
                    {
                        // SetAuthDevice fills the AuthDeviceSetting held in DeviceDataB02 through
                        // a ref parameter; a parse failure returns false here with no user error
                        // entry.
                        return false;
                    }
                }
                else
                {
                    // The fault is recorded, but the method still returns true, so a caller can
                    // only tell this case apart from success through m_Fault or m_Response.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("GetAuthDeviceSetting");
                    myLogger.UserLog(resource, "E");
                    //認証端末設定の取得失敗は、足切りしないので返却はDT
                    return true;
                }

                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// 認証データ設定(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool WriteDevicePermanentSetting_AuthDevice()
        {
            // Same version gate as the read: below major version 3 nothing is sent and true is
            // returned.
            if (m_OapVersion.Major < 3)
            {
                return true;
            }

            string aResponse = null;
            string aRequest = null;
            int aRetry = 0;
            int aInterval = 0;
            string aMsg = null;
            // Passed into the message builder so the auth device message reflects the three-way
            // function setting.
            bool winAuthSetting = m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;

            try
            {
                // 認証デバイス種別が「外部」に設定されている場合はチェックを行わない
                if (CAuthDeviceSetting.AuthDataTypeEnum.External == m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType)
                {
                    return true;
                }

                // The body is built from the pending AuthDeviceSetting in DeviceData together with
                // the three-way flag read above.
                aMsg = CMessageUtility.GetAuthDeviceSettingMessage(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting, m_MessageNamespace, winAuthSetting);

                aRequest = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>AuthDevice</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey, m_LockKey, aMsg);
                myLogger.XmlLog("WriteDevicePermanentSetting_AuthDevice_In", aRequest);

                // The write waits for the device's reply; the outcome is judged only after the
                // reply is logged below.
                aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                myLogger.XmlLog("WriteDevicePermanentSetting_AuthDevice_Out", aResponse);
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("WriteAuthDeviceSetting"), "I");
                }
                else
                {
                    // m_Fault is set before the special case below is checked, so it stays set
                    // even when that case returns true.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("WriteAuthDeviceSetting");
                    myLogger.UserLog(resource, "E");

                    // 日本版では、cardTypeがConfigFileから決まるのでその上で認証デバイスのCardType設定する場合、以下を許容する
                    if ("CardType can be only updatable by ConfigFile".Equals(m_Fault.detail.Result.ErrorDescription))
                    {
                        // True is returned with m_Fault still holding the device's fault.
                        return true;
                    }

                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        #endregion

        #region DateTime

        /// <summary>
        /// 日時設定(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool GetDevicePermanentSetting_DateTime()
        {
            string aResponse = null;

            // RequestItem DateTime selects the date and time part of the permanent settings for
            // this read.
            string aRequest = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>DateTime</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int aRetry = 0;       //リトライ回数
            int aInterval = 0;    //リトライ間隔

            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_DateTime_In", aRequest);

                //応答メッセージ取得
                aResponse = m_Req.Request("AppReqGetDevicePermanentSetting", aRetry, aInterval, aRequest);
                // m_Response is set before the ACK check, as in the other reads.
                m_Response = aResponse;

                //応答内容のログ出力
                myLogger.XmlLog("GetDevicePermanentSetting_DateTime_Out", aResponse);

                //ACK応答の場合は返却されてくるデータを「デバイス情報」にセット
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合

                    //応答内容をセットする
                    if (!CMessageUtility.SetDateTime(aResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting))
                    {
                        // A parse failure after an ACK logs an error and fails, unlike a device
                        // fault, which is tolerated below.
                        myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "E");
                        return false;
                    }

                    // The success entry is written only after parsing succeeds, unlike the other
                    // reads, which log success before parsing.
                    myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "I");

                    // Summer time detail is marked present only for interface major version 5 or
                    // later with a non-empty setting type, so older devices never report detail
                    // even if the reply carries a type.
                    if (m_OapVersion.Major < 5
                           || String.IsNullOrEmpty(m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.SummerTimeSetting.SettingType))
                    {
                        //  NotGmt + NotSummerTime の場合
                        m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.HasSummerTimeDetail = false;
                    }
                    else
                    {
                        // The flag is assigned on both branches, so a value left from an earlier
                        // read is always overwritten.
                        m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.HasSummerTimeDetail = true;
                    }

                }
                else
                {
                    // A date and time fault is recorded and logged, but true is returned so the
                    // caller carries on.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("GetDateTimeSetting");
                    myLogger.UserLog(resource, "E");
                    //日時取得失敗は、足切りしないので返却はDT
                    return true;
                }

                return true;
            }
            catch (Exception)
            {
                // Unlike most catch blocks in this file, this one writes a user error entry before
                // returning false.
                myLogger.UserLog(GetMessageResource("GetDateTimeSetting"), "E");
                return false;
            }
        }

        /// <summary>
        /// 日時設定(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool WriteDevicePermanentSetting_DateTime()
        {
            string aResponse = null;
            string aRequest = null;
            int aRetry = 0;
            int aInterval = 0;

            string aMsg = null;
            try
            {
                // The whole pending DateTimeSetting from DeviceData is turned into one message;
                // the three narrower writes below send only parts of it.
                aMsg = CMessageUtility.GetDateTimeSettingMessage(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting, m_MessageNamespace);

                aRequest = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>DateTime</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey, m_LockKey, aMsg);
                myLogger.XmlLog("WriteDevicePermanentSetting_DateTime_In", aRequest);

                // Same operation and RequestItem as the narrower date and time writes; only the
                // body in aMsg differs.
                aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                myLogger.XmlLog("WriteDevicePermanentSetting_DateTime_Out", aResponse);
                if (!CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // This write logs the request and response XML but writes no user log entry on
                    // either outcome.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    // False is returned right after the fault is stored.
                    return false;
                }

                // True means only that the device acknowledged the write; DeviceDataB02 is not
                // updated here.
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Writes only the summer time part of the pending date and time setting; it logs success
        /// on ACK, and on a fault or an exception it writes a user error entry and returns false.
        /// </summary>
        public bool WriteDevicePermanentSetting_DateTime_SummerTime()
        {
            string aResponse = null;
            string aRequest = null;
            int aRetry = 0;
            int aInterval = 0;

            string aMsg = null;
            StringWriter sw = new StringWriter();
            try
            {
                // The summer time part is copied into the dedicated SummerTime holder first, so
                // the message carries only that section; changing the main setting after this call
                // does not reach this request.
                m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_SummerTime.SummerTime =
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime;

                // The message builder receives the dedicated holder, which by now contains the
                // summer time just assigned from DateTimeSetting.
                aMsg = CMessageUtility.GetDateTimeSettingMessage_SummerTime(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_SummerTime, m_MessageNamespace);
                // RequestItem stays DateTime, the same as the full date and time write.
                aRequest = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>DateTime</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey, m_LockKey, aMsg);

                aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);
                // As in every method here, the reply is stored before the ACK check.
                m_Response = aResponse;

                // Unlike the other writes, the summer time, GMT and PC/manual writes send without
                // an XML log of request or response.
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("WriteDateTime_SummerTime"), "I");
                }
                else
                {
                    // The fault is stored first, then the error entry is written.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("WriteDateTime_SummerTime");
                    myLogger.UserLog(resource, "E");
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // A failure in message building or sending is logged here at error level before
                // false is returned.
                myLogger.UserLog(GetMessageResource("WriteDateTime_SummerTime"), "E");
                return false;
            }
        }

        /// <summary>
        /// Writes only the GMT offset, building the DateTime body inline from the pending TimeZone2
        /// direction, hour and minute instead of through a CMessageUtility builder.
        /// </summary>
        public bool WriteDevicePermanentSetting_DateTime_Gmt()
        {
            string aResponse = null;
            string aRequest = null;
            int aRetry = 0;
            int aInterval = 0;

            string aMsg = null;
            StringWriter sw = new StringWriter();
            try
            {
                // The three parts are read as strings and passed on as they are, with no parsing
                // or range check here.
                string aGmtDirection = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.TimeZone2.GmtDirection;
                string aGmtHour = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.TimeZone2.Hour;
                string aGmtMinute = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.TimeZone2.Minute;

                // Values are placed into the XML without escaping, so they must already be valid
                // element text.
                aMsg = string.Format("<DateTime xmlns:m=\"{0}\"><Time><TimeZone2><GmtDirection>{1}</GmtDirection><Hour>{2}</Hour><Minute>{3}</Minute></TimeZone2></Time></DateTime>", m_MessageNamespace, aGmtDirection, aGmtHour, aGmtMinute);


                // The inline body is wrapped in the same DateTime write envelope with the auth and
                // lock keys.
                aRequest = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>DateTime</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey, m_LockKey, aMsg);

                aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("WriteDateTime_Gmt"), "I");
                }
                else
                {
                    // The error entry is written before the fault is read, so if GetFault throws,
                    // the catch writes a second error entry.
                    myLogger.UserLog(GetMessageResource("WriteDateTime_Gmt"), "E");
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // Any exception during building or sending is logged as an error and reported as
                // false.
                myLogger.UserLog(GetMessageResource("WriteDateTime_Gmt"), "E");
                return false;
            }
        }

        /// <summary>
        /// Writes the device clock value; isGmt chooses between sending the full pending
        /// ComDateTime and sending only its date and time parts without GMT and summer time data.
        /// </summary>
        public bool WriteDevicePermanentSetting_DateTime_Pc_Manual(bool isGmt)
        {
            string aResponse = null;
            string aRequest = null;
            int aRetry = 0;
            int aInterval = 0;

            string aMsg = null;
            StringWriter sw = new StringWriter();


            try
            {
                // With isGmt the whole ComDateTime is copied; otherwise only year, month, day,
                // hour and minute are copied, so other fields of the NotGmt holder keep their
                // earlier values.
                if (isGmt)
                {
                    // The Time holder's ComDateTime is replaced by the pending one, so every field
                    // of the pending ComDateTime goes to the message builder below.
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_Time.ComDateTime =
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime;

                    // The message is built from the Time holder, not from DateTimeSetting itself.
                    aMsg = CMessageUtility.GetDateTimeSettingMessage_Time(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_Time, m_MessageNamespace);

                }
                else
                {
                    // Only these five fields are assigned, one by one, into the NotGmt holder, and
                    // the message is then built from that holder.
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_NotGmt.ComDateTime.Year = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year;
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_NotGmt.ComDateTime.Month = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month;
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_NotGmt.ComDateTime.Day = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day;
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_NotGmt.ComDateTime.Hour = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Hour;
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_NotGmt.ComDateTime.Minute = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Minute;
                    // The builder whose name ends in NoGmt_NoST is given the NotGmt holder.
                    aMsg = CMessageUtility.GetDateTimeSettingMessage_NoGmt_NoST(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting_NotGmt, m_MessageNamespace);

                }
                // Both branches share this envelope and RequestItem DateTime; only aMsg differs.
                aRequest = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>DateTime</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey, m_LockKey, aMsg);
                aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                // The result is judged only by IsAck, and the same resource key is logged for
                // either branch of isGmt.
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("WriteDateTimeSetting"), "I");
                }
                else
                {
                    // m_Fault is set before the error entry is written, as in most writes here.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("WriteDateTimeSetting"), "E");
                    return false;
                }



                return true;
            }
            catch (Exception)
            {
                // Exceptions from either branch are logged at error level here and reported as
                // false.
                myLogger.UserLog(GetMessageResource("WriteDateTimeSetting"), "E");
                return false;
            }
        }

        #endregion

        #region TSI

        /// <summary>
        /// TSI(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool WriteTsiSetting()
        {
            // sparrow系espon SFP機の場合は無視 #4155
            if (CDevice.IsSparrow_1_2_SFP_Device(m_Device.SysObjectId))
            {
                // For devices matched by IsSparrow_1_2_SFP_Device, true is returned with no
                // request sent.
                return true;
            }

            string aResponse = null;
            string aRequest = null;
            int aRetry = 0;
            // This is the only request in the file with a nonzero interval (1000); the retry count
            // stays 0.
            int aInterval = 1000;
            string aMsg = null;
            // The loop index is declared here so both loops below reuse it.
            int i = 0;

            try
            {
                // Items are compared by index against the copy read from the device, so
                // DeviceDataB02's list must hold at least as many entries as DeviceData's; a
                // shorter list throws here and the catch returns false.
                int aCnt = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Count - 1;
                // Worked bounds: a list of 3 entries gives aCnt 2 and visits i 0, 1 and 2; an
                // empty list gives -1, so the body never runs.
                for (i = 0; i <= aCnt; i++)
                {
                    // Only entries that differ from the value last read are sent, one request per
                    // entry, so an unchanged list sends nothing and still returns true.
                    if (!m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList[i].Equals(m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi.TsiList[i]))
                    {

                        // 設定メッセージの取得
                        aMsg = CMessageUtility.GetTsiSettingMessage(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList[i], m_MessageNamespace);

                        // リクエストメッセージの取得
                        aRequest = string.Format("<AppReqSetDevicePermanentSetting><RequestItem>Tsi</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey>{2}</AppReqSetDevicePermanentSetting>",
                                                m_AuthKey, m_LockKey, aMsg);

                        // The same log tags are reused for each changed entry, so several request
                        // and response pairs can appear under one name.
                        myLogger.XmlLog("WriteTsiSetting_In", aRequest);

                        // リクエスト
                        aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);

                        myLogger.XmlLog("WriteTsiSetting_Out", aResponse);

                        // m_Response is overwritten for each entry, so after the loops it holds
                        // only the last reply.
                        m_Response = aResponse;

                        // The first rejected entry stops the whole loop; entries already written
                        // stay written on the device, and later entries and the second list are
                        // not sent.
                        if (!CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                        {
                            m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                            // The fault of the first rejected entry is kept in m_Fault, and no
                            // later entry is sent.
                            return false;
                        }

                    }

                }

                // The second list is written only after every changed entry of the first list was
                // acknowledged, and it follows the same index comparison rule against
                // DeviceDataB02.
                int aCnt2 = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList.Count - 1;
                // Same inclusive bound as above: Count 2 gives aCnt2 1 and visits i 0 and 1.
                for (i = 0; i <= aCnt2; i++)
                {
                    if (!m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList[i].Equals(m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList[i]))
                    {

                        // 設定メッセージの取得
                        aMsg = CMessageUtility.GetTsi2SettingMessage(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList[i], m_MessageNamespace);

                        // リクエストメッセージの取得
                        aRequest = string.Format("<AppReqSetDevicePermanentSetting><RequestItem>Tsi</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey>{2}</AppReqSetDevicePermanentSetting>",
                                                m_AuthKey, m_LockKey, aMsg);

                        myLogger.XmlLog("WriteTsiSetting_In", aRequest);

                        // リクエスト
                        aResponse = m_Req.Request("AppReqSetDevicePermanentSetting", aRetry, aInterval, aRequest);

                        myLogger.XmlLog("WriteTsiSetting_Out", aResponse);

                        m_Response = aResponse;

                        if (!CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                        {
                            m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                            return false;
                        }

                    }

                }

                // True covers both lists fully acknowledged and the case where nothing differed,
                // so nothing was sent.
                return true;
            }
            catch (Exception)
            {
                // An exception, including an index past the end of the DeviceDataB02 lists,
                // returns false; entries sent before it stay written.
                return false;
            }
        }

        /// <summary>
        /// TSI(永久)
        /// </summary>
        public bool GetDevicePermanentSetting_Tsi()
        {
            // sparrow系espon SFP機の場合は無視 #4155
            if (CDevice.IsSparrow_1_2_SFP_Device(m_Device.SysObjectId))
            {
                // Same device check as the TSI write, so for these devices neither the TSI read
                // nor the TSI write sends anything.
                return true;
            }

            string aResponse = null;

            string aRequest = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>Tsi</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int aRetry = 0;         //リトライ回数
            int aInterval = 0;      //リトライ間隔

            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_Tsi_In", aRequest);

                //応答メッセージ取得
                aResponse = m_Req.Request("AppReqGetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                //応答内容のログ出力
                myLogger.XmlLog("GetDevicePermanentSetting_Tsi_Out", aResponse);

                //ACK応答の場合は返却されてくるデータを「デバイス情報」にセット
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("GetTsiSetting"), "I");

                    //応答内容をセットする
                    if (!CMessageUtility.SetTsi(aResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi))
                    {
                        // A parse failure after an ACK returns false without writing a user error
                        // log entry.
                        return false;
                    }
                }
                else
                {
                    // Unlike the date and time read, a TSI fault is treated as a failure and
                    // returns false.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("GetTsiSetting");
                    myLogger.UserLog(resource, "E");
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // No user log entry is written for an exception here.
                return false;
            }
        }
        #endregion

        #region FAX

        /// <summary>
        /// FAX(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool GetDevicePermanentSetting_Fax()
        {
            string aResponse = null;

            string aRequest = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>Fax</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int aRetry = 0;         //リトライ回数
            int aInterval = 0;      //リトライ間隔

            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_Fax_In", aRequest);

                //応答メッセージ取得
                aResponse = m_Req.Request("AppReqGetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                //応答内容のログ出力
                myLogger.XmlLog("GetDevicePermanentSetting_Fax_Out", aResponse);

                //ACK応答の場合は返却されてくるデータを「デバイス情報」にセット
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("GetFaxSetting"), "I");

                    //応答内容をセットする
                    if (!CMessageUtility.SetFax(aResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax))
                    {
                        return false;
                    }
                }
                else
                {
                    // A fax read fault returns false, unlike the network fax read below, which
                    // tolerates it.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("GetFaxSetting");
                    myLogger.UserLog(resource, "E");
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
        /// FAX(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool GetDevicePermanentSetting_NetworkFax()
        {
            // Hdd　がない場合、処理終了 Sparrow系は支払いプログラムがないが、ローカルにある設定を読み込む。
            // #4155
            if (!m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
                && !m_Device.IsSparrow_2_AIO_Device())
            {
                return true;
            }

            string aResponse = null;

            // RequestItem NetworkFax; the fax and internet fax reads also log under the
            // GetFaxSetting resource.
            string aRequest = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>NetworkFax</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int aRetry = 0;         //リトライ回数
            int aInterval = 0;      //リトライ間隔

            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_NetworkFax_In", aRequest);

                //応答メッセージ取得
                aResponse = m_Req.Request("AppReqGetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                //応答内容のログ出力
                myLogger.XmlLog("GetDevicePermanentSetting_NetworkFax_Out", aResponse);

                //ACK応答の場合は返却されてくるデータを「デバイス情報」にセット
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("GetFaxSetting"), "I");

                    //応答内容をセットする
                    if (!CMessageUtility.SetNetworkFax(aResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf))
                    {
                        return false;
                    }

                    // パーミッションのチェックに必要な情報なので、取得結果を機能情報にセットする
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeIPAddressFax)
                    {
                        // Each support flag is assigned on both branches, so a true left from an
                        // earlier read is cleared when the new reply says otherwise.
                        m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax = true;
                    }
                    else
                    {
                        m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax = false;
                    }
                    // The SIP support flag follows IsFaxTypeSipFax in the same way as the IP
                    // address fax flag above.
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax)
                    {
                        m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = true;
                    }
                    else
                    {
                        m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = false;
                    }

                }
                else
                {
                    // A network fax fault is recorded, but true is returned; the support flags
                    // keep their earlier values because they are set only on ACK.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("GetFaxSetting");
                    myLogger.UserLog(resource, "E");
                    //FAX取得失敗は、足切りしないので返却はDT
                    return true;
                }

                return true;
            }
            catch (Exception)
            {
                // An exception, including one raised while setting the support flags, returns
                // false.
                return false;
            }
        }
        #endregion

        #region IFax
        /// <summary>
        /// IFax(永久)
        /// </summary>
        /// <returns>OpenAPIライブラリ連携状態</returns>
        public bool GetDevicePermanentSetting_IFax()
        {
            // Devices without internet fax support are skipped and counted as success.
            if (!isSupportInternetFax())
            {
                // When isSupportInternetFax returns false, nothing is sent and true is returned.
                return true;
            }

            string aResponse = null;

            // RequestItem here is spelled Ifax, not IFax.
            string aRequest = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>Ifax</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int aRetry = 0;         //リトライ回数
            int aInterval = 0;      //リトライ間隔

            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_IFax_In", aRequest);

                //応答メッセージ取得
                aResponse = m_Req.Request("AppReqGetDevicePermanentSetting", aRetry, aInterval, aRequest);
                m_Response = aResponse;

                //応答内容のログ出力
                myLogger.XmlLog("GetDevicePermanentSetting_IFax_Out", aResponse);

                //ACK応答の場合は返却されてくるデータを「デバイス情報」にセット
                if (CMessageUtility.IsAck(aResponse, m_MessageNamespace))
                {
                    // ACK応答の場合
                    myLogger.UserLog(GetMessageResource("GetFaxSetting"), "I");

                    //応答内容をセットする
                    if (!CMessageUtility.SetIFax(aResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Ifax))
                    {
                        return false;
                    }
                }
                else
                {
                    // Unlike the network fax read, an internet fax fault returns false.
                    m_Fault = CMessageUtility.GetFault(aResponse, m_MessageNamespace);
                    string resource = GetMessageResource("GetFaxSetting");
                    myLogger.UserLog(resource, "E");
                    //IFax取得失敗は足切りＮＧ
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }
        #endregion

        #region 汎用メソッド
        /// <summary>
        /// 認証方式でユーザの設定が可能かどうかのチェックを行います。
        /// </summary>
        /// <returns>true:OK、false:NG</returns>
        protected bool isSupportUser()
        {
            // Only these four exact, case-sensitive mode strings allow user settings; any other
            // value returns false, and a null AuthType throws.
            String authType = m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType;

            // String.Equals is ordinal here, so "device" or "Device " does not match.
            if (authType.Equals("Device"))
            {
                return true;
            }
            else if (authType.Equals("Server"))
            {
                return true;
            }
            else if (authType.Equals("DeviceAndServer"))
            {
                return true;
            }
            else if (authType.Equals("DeviceAndExtServer"))
            {
                return true;
            }
            // Any other AuthType value reaches this line and returns false.
            return false;
        }

        /// <summary>
        /// 認証方式で公用端末ログイン設定が可能かどうかのチェックを行います。
        /// </summary>
        /// <returns>true:OK、false:NG</returns>
        protected bool isSupportPublicUser()
        {
            bool result = false;

            try
            {
                // The mode is read inside the try, so a null in the path from m_Device to
                // AuthSetting ends in the catch as not allowed.
                CAuthSetting.EAuthModeSimple simple = m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode;
                // Public user login is allowed only for modes other than CARD, NONE, DEVICE and
                // EXT_SERVER; an exception while reading the mode counts as not allowed.
                switch (simple)
                {
                    case CAuthSetting.EAuthModeSimple.CARD:
                        result = false;
                        break;
                    case CAuthSetting.EAuthModeSimple.NONE:
                        result = false;
                        break;
                    case CAuthSetting.EAuthModeSimple.DEVICE:
                        result = false;
                        break;
                    case CAuthSetting.EAuthModeSimple.EXT_SERVER:
                        result = false;
                        break;
                    default:
                        // Every other value of EAuthModeSimple, including values added to the enum
                        // later, allows public user login.
                        result = true;
                        break;
                }
            }
            catch (Exception)
            {
                result = false;
            }

            return result;
        }

        /// <summary>
        /// 認証方式と認証デバイス種別で認証デバイスの設定が可能かどうかのチェックを行います。
        /// </summary>
        /// <returns>true:OK、false:NG</returns>
        protected bool isSupportAuthDevice()
        {
            // result is never changed below, so every path that reaches the final return yields
            // false.
            bool result = false;

            // 拡張モード時はチェックを行わない
            if ("DeviceAndExtServer" == m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType)
            {
                return false;
            }

            // The authentication method comes from DeviceDataB02, the setting last read from the
            // device.
            String deviceAuthMethod = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // A null or empty method, or one other than BiometricAuth or CardAuth, returns false.
            if ((null != deviceAuthMethod) && ("" != deviceAuthMethod))
            {
                if (deviceAuthMethod.Equals("BiometricAuth"))
                {

                    // The device-side biometric type, read from DeviceDataB02.
                    String deviceBiometricAuthDeviceType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;

                    // The requested biometric type, read from the pending DeviceData.
                    String BiometricAuthDeviceType = m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;

                    // The requested biometric type comes from DeviceData and the device's type
                    // from DeviceDataB02; an empty request accepts any device type.
                    if ((null == BiometricAuthDeviceType) || ("".Equals(BiometricAuthDeviceType)))
                    {
                        // 指定がない場合は、チェックしない
                        return true;
                    }

                    // A null device-side biometric type throws here when a type was requested.
                    if (!deviceBiometricAuthDeviceType.Equals(BiometricAuthDeviceType))
                    {
                        // Worked case: a requested type that differs from the device's type
                        // returns false; the same string returns true below.
                        return false;
                    }
                    return true;
                }
                else if (deviceAuthMethod.Equals("CardAuth"))
                {
                    // Card authentication is accepted with no further check of the card settings.
                    return true;
                }
            }
            // Reached when the method is null, empty or neither BiometricAuth nor CardAuth.
            return result;
        }
        
        /// <summary>
        /// 認証デバイス種別を確認する場合に使用
        /// </summary>
        /// <returns></returns>
        protected CAuthDeviceSetting.AuthDataTypeEnum GetAuthDataType()
        {
            // These getters read DeviceDataB02, the values last read from the device, not the
            // values pending a write.
            return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType;
        }

        /// <summary>
        /// 認証デバイス種別(拡張)を確認する場合に使用
        /// </summary>
        /// <returns></returns>
        protected CAuthDeviceSetting.AuthDataTypeEnum GetAuthDataType2()
        {
            // The extended data type is read from the same DeviceDataB02 AuthDeviceSetting as
            // GetAuthDataType.
            return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType2;
        }

        /// <summary>
        /// カード認証設定を確認する場合に使用
        /// </summary>
        /// <returns></returns>
        protected CCardAuthSetting GetCardAuthSetting()
        {
            // Returns the CardAuthSetting object held in DeviceDataB02 as it is, with no check or
            // conversion.
            return m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting;
        }

        #endregion

    }
}
