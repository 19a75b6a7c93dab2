/*
 * Fetches device settings over a request channel, writes two kinds of them back, and answers
 * capability questions from what was fetched. Each fetch builds an XML request string carrying
 * m_AuthKey, logs it, sends it through m_Req.Request, stores the raw reply in m_Response and logs
 * the reply. An acknowledged reply is then parsed by a CMessageUtility helper into part of
 * m_Device.DeviceDataB02; any other reply has its fault parsed into m_Fault. The two write methods
 * instead read from m_Device.DeviceData and add m_LockKey to a set request. The protected support
 * predicates read the DeviceDataB02 objects that these fetches hand to their parsers, plus
 * m_OapVersion and m_SupportApiList, so their answers depend on which fetches have already run.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System.Resources;
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    #region << 共通アクセス >>

    /// <summary>
    /// MFPアクセス共通
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {
        #region <<Deviceオブジェクト情報の取得>>

        /// <summary>
        /// SupportFunction情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfo_SupportFunction()
        {
            string res = null;
            // string.Format inserts m_AuthKey into the XML text as it stands, and only the
            // SupportFunction item is requested.
            string requestBody = string.Format("<AppReqGetDeviceInfo><RequestItem>SupportFunction</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfo>",
                m_AuthKey);
            // wLen and service are never changed in this method, so both reach m_Req.Request as
            // zero.
            int wLen = 0;
            int service = 0;
            try
            {
                // The request is logged under an _In tag before sending and the reply under the
                // matching _Out tag, so an _In entry with no _Out entry marks a request that
                // threw.
                myLogger.XmlLog("GetDeviceInfo_SupportFunction_In", requestBody);

                // The first argument repeats the root element name of the body string.
                res = m_Req.Request("AppReqGetDeviceInfo", wLen, service, requestBody);
                // m_Response is set before the ack check, so the raw reply stays available to
                // callers whether the method ends in success, a fault or a parse failure.
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfo_SupportFunction_Out", res);

                // IsAck chooses between parsing the payload and reading a fault; only the fault
                // path writes m_Fault.
                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // SetSupportFunction fills the SupportFunction object it is given; when it
                    // returns false the method fails without writing m_Fault, which may then still
                    // hold an earlier call's fault.
                    if (!CMessageUtility.SetSupportFunction(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction))
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);

                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                // Any exception from logging, sending or parsing is discarded and reported only as
                // false; m_Fault keeps its previous value, and so does m_Response if the request
                // itself threw.
                return false;
            }
        }

        /// <summary>
        /// オプション情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfo_Option()
        {
            string res = null;
            // The request has the same shape as in GetDeviceInfo_SupportFunction, but asks for the
            // Option item.
            string requestBody = string.Format("<AppReqGetDeviceInfo><RequestItem>Option</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfo>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDeviceInfo_Option_In", requestBody);

                res = m_Req.Request("AppReqGetDeviceInfo", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfo_Option_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // The LoadingOption object handed to SetOption here is the one that
                    // isSupportBox, SetHDDStatusInMessageHeader and the HDD checks in
                    // isSupportedSendMode later read through LoadingOption.Hdd.IsInstalled.
                    if (!CMessageUtility.SetOption(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption))
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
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
        /// マーケットエリアの取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfoDetail_MarketArea()
        {
            string res = null;
            // This request uses the AppReqGetDeviceInfoDetail root, and the same name is passed to
            // m_Req.Request below.
            string requestBody = string.Format("<AppReqGetDeviceInfoDetail><RequestItem>MarketArea</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDeviceInfoDetail_MarketArea_In", requestBody);

                res = m_Req.Request("AppReqGetDeviceInfoDetail", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfoDetail_MarketArea_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // Market-area data goes into DeviceGeneralInfo, the same object
                    // GetDeviceInfoDetail_System later hands to SetProductName.
                    if (!CMessageUtility.SetMarketArea(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo))
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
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
        /// システム情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfoDetail_System()
        {
            string res = null;
            string requestBody = string.Format("<AppReqGetDeviceInfoDetail><RequestItem>System</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDeviceInfoDetail_System_In", requestBody);

                res = m_Req.Request("AppReqGetDeviceInfoDetail", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfoDetail_System_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // The parsed ProductName is copied into m_ProductName only when SetProductName
                    // succeeds; on a parse failure m_ProductName keeps its previous value and the
                    // method returns false.
                    if (CMessageUtility.SetProductName(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo))
                    {
                        m_ProductName = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.ProductName;
                    }
                    else
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);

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
        /// センサー情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfoDetail_Sensor()
        {
            string res = null;
            string requestBody = string.Format("<AppReqGetDeviceInfoDetail><RequestItem>Sensor</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDeviceInfoDetail_Sensor_In", requestBody);

                res = m_Req.Request("AppReqGetDeviceInfoDetail", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfoDetail_Sensor_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // The result of SetSensorColorSpace is not checked, so any acknowledged reply
                    // makes this method return true.
                    CMessageUtility.SetSensorColorSpace(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo);
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);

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
        /// WebDav構成情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfoDetail_WebDav()
        {
            // When IsOverVersionCommon(3, 2) is false, the method returns true without sending
            // anything or touching NetworkSetting, so the result cannot tell a skipped fetch from
            // a successful one.
            if (!IsOverVersionCommon(3, 2))
            {
                return true;
            }
            string res = null;
            string requestBody = string.Format("<AppReqGetDeviceInfoDetail><RequestItem>WebDav</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDeviceInfoDetail_WebDav_In", requestBody);

                res = m_Req.Request("AppReqGetDeviceInfoDetail", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfoDetail_WebDav_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // As in the sensor fetch, the parser's outcome is not checked and an
                    // acknowledged reply always gives true.
                    CMessageUtility.SetWebDavSettingEnable(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting);
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);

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
        /// NTP構成情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDeviceInfoDetail_Ntp()
        {
            string res = null;
            string requestBody = string.Format("<AppReqGetDeviceInfoDetail><RequestItem>Ntp</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDeviceInfoDetail_Ntp_In", requestBody);

                res = m_Req.Request("AppReqGetDeviceInfoDetail", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDeviceInfoDetail_Ntp_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("GetDeviceInfoDetail_Ntp"), "I");
                    CMessageUtility.SetNtpSetting(res, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp);
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetDeviceInfoDetail_Ntp"), "E");
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);

                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetDeviceInfoDetail_Ntp"), "E");
                return false;
            }
        }
        /// <summary>
        /// NTP構成情報の書き込み
        /// </summary>
        /// <returns></returns>
        public bool WriteDeviceInfoDetail_Ntp()
        {
            string res = null;
            string requestBody = null;
            int wLen = 0;
            int service = 0;
            String setDeviceInfoDetailM = null;
            try
            {
                // The values written come from m_Device.DeviceData, not from the DeviceDataB02
                // copy that GetDeviceInfoDetail_Ntp fills. Because the payload is built inside the
                // try, an exception from GetNtpSettingMessage also gives false.
                setDeviceInfoDetailM = CMessageUtility.GetNtpSettingMessage(m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp, m_MessageNamespace);
                // The set request carries m_LockKey as well as m_AuthKey, and the payload from
                // GetNtpSettingMessage is appended after the RequestItem element.
                requestBody = string.Format("<AppReqSetDeviceInfoDetail><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>Ntp</RequestItem>{2}</AppReqSetDeviceInfoDetail>",
                    m_AuthKey,
                    m_LockKey,
                    setDeviceInfoDetailM
                    );
                myLogger.XmlLog("WriteDeviceInfoDetail_Ntp_In", requestBody);

                res = m_Req.Request("AppReqSetDeviceInfoDetail", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("WriteDeviceInfoDetail_Ntp_Out", res);

                // An acknowledged reply to a write is not parsed; only the success is logged.
                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("WriteDeviceInfoDetail_Ntp"), "I");
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("WriteDeviceInfoDetail_Ntp"), "E");
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("WriteDeviceInfoDetail_Ntp"), "E");
                return false;
            }
        }
        #endregion

        #region <<パーマネント情報の取得>>

        /// <summary>
        /// セキュリティ情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDevicePermanentSetting_Security()
        {
            string res = null;
            // Permanent-setting requests put RequestItem after OperatorInfo, the reverse of the
            // device-info requests above.
            string requestBody = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>Security</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_Security_In", requestBody);

                res = m_Req.Request("AppReqGetDevicePermanentSetting", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDevicePermanentSetting_Security_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // The reply is parsed into PermanentSetting.Security, and a parse failure
                    // returns false without touching m_Fault.
                    if (!CMessageUtility.SetSecuritySetting(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security))
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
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
        /// System情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDevicePermanentSetting_System()
        {
            string res = null;
            string requestBody = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>System</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_System_In", requestBody);

                res = m_Req.Request("AppReqGetDevicePermanentSetting", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDevicePermanentSetting_System_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // This fills SystemPermanentSetting, which is a separate object from the
                    // DeviceGeneralInfo that GetDeviceInfoDetail_System fills.
                    if (!CMessageUtility.SetSystemSetting(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting))
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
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
        /// ライセンス情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetDevicePermanentSetting_ReferLicence()
        {
            // When IsSupportReferLicence is false (major version below 3), the request is skipped
            // and true is reported.
            if (!IsSupportReferLicence())
            {
                return true;
            }

            string res = null;
            string requestBody = string.Format("<AppReqGetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><RequestItem>ReferLicence</RequestItem></AppReqGetDevicePermanentSetting>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_ReferLicence_In", requestBody);

                res = m_Req.Request("AppReqGetDevicePermanentSetting", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetDevicePermanentSetting_ReferLicence_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // The parser's result is not checked.
                    CMessageUtility.SetReferLicenceSetting(res, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
                }
                else
                {
                    // Fault parsing has its own try, so an unreadable fault reply is swallowed and
                    // m_Fault keeps its previous value.
                    try
                    {
                        m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
                    }
                    catch (Exception)
                    { }
                }
                // Both an acknowledged reply and a fault reply reach this line, so true only means
                // no exception escaped; a refusal by the device shows only in m_Fault and
                // m_Response.
                return true;
            }
            catch (Exception)
            {
                // Only exceptions from logging, from the request itself or from
                // SetReferLicenceSetting reach this catch and give false.
                return false;
            }
        }
        /// <summary>
        /// ライセンス情報の書き込み
        /// </summary>
        /// <returns></returns>
        public bool WriteDevicePermanentSetting_ReferLicence()
        {
            // On devices below major version 3, nothing is written and true is returned.
            if (!IsSupportReferLicence())
            {
                return true;
            }
            string res = null;
            string requestBody = null;
            int wLen = 0;
            int service = 0;
            string setPermanentM = null;

            // These three checks return true without sending when there is no setting, no group
            // list, or an empty group list; for example, a list with Count 0 sends nothing.
            if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting == null)
            {
                return true;
            }
            if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList == null)
            {
                return true;
            }
            if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Count == 0)
            {
                return true;
            }

            try
            {
                // As in WriteDeviceInfoDetail_Ntp, the payload is built from m_Device.DeviceData
                // and not from DeviceDataB02.
                setPermanentM = CMessageUtility.GetReferLicenceSettingMessage(m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting, m_MessageNamespace);
                requestBody = string.Format("<AppReqSetDevicePermanentSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>ReferLicence</RequestItem>{2}</AppReqSetDevicePermanentSetting>",
                    m_AuthKey,
                    m_LockKey,
                    setPermanentM
                    );
                myLogger.XmlLog("WriteDevicePermanentSetting_ReferLicence_In", requestBody);

                res = m_Req.Request("AppReqSetDevicePermanentSetting", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("WriteDevicePermanentSetting_ReferLicence_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("WriteReferLicenceSetting"), "I");
                }
                else
                {
                    // A refused write stores the fault and logs E, yet the method still returns
                    // true below.
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("WriteReferLicenceSetting"), "E");
                }

                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }

        #endregion

        #region <<認証方法対応情報の取得>>

        /// <summary>
        /// 認証方法対応情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetAuthCapability()
        {
            string res = null;
            // This request carries no OperatorInfo or AuthKey; the body is a fixed empty element.
            string requestBody = "<AppReqGetAuthCapability />";
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetAuthCapability_In", requestBody);

                res = m_Req.Request("AppReqGetAuthCapability", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetAuthCapability_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // The capability data goes into Authentication.AuthCapability on
                    // DeviceDataB02.
                    if (!CMessageUtility.SetAuthCapability(res, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.AuthCapability))
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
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

        #region <<Device機能情報の取得>>

        /// <summary>
        /// アドレス帳設定情報の取得
        /// </summary>
        /// <returns></returns>
        public bool GetAbbrConfiguration()
        {
            string res = null;
            // The body has OperatorInfo but no RequestItem; the root element name alone selects
            // the data.
            string requestBody = string.Format("<AppReqGetAbbrConfiguration><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetAbbrConfiguration>",
                m_AuthKey);
            int wLen = 0;
            int service = 0;
            try
            {
                myLogger.XmlLog("GetAbbrConfiguration_In", requestBody);

                res = m_Req.Request("AppReqGetAbbrConfiguration", wLen, service, requestBody);
                m_Response = res;

                myLogger.XmlLog("GetAbbrConfiguration_Out", res);

                if (CMessageUtility.IsAck(res, m_MessageNamespace))
                {
                    // m_Device.IsVLANEnable is passed alongside the Address object. That Address
                    // object is the one isSupportAbbr, isSupportGroupAbbr and isSupportProgramKey
                    // later read through its AbbrConfiguration, GroupAbbrConfiguration and
                    // ProgramKeyConfiguration members.
                    if (!CMessageUtility.SetAddressConfiguration(res, m_MessageNamespace, m_Device.DeviceDataB02.Address, m_Device.IsVLANEnable))
                    {
                        // Unlike most fetches here, every failure path (parse failure, fault and
                        // exception) writes an E user-log entry, and success writes I.
                        myLogger.UserLog(GetMessageResource("GetAbbrConfiguration"), "E");
                        return false;
                    }
                    myLogger.UserLog(GetMessageResource("GetAbbrConfiguration"), "I");
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(res, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("GetAbbrConfiguration"), "E");

                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(GetMessageResource("GetAbbrConfiguration"), "E");

                return false;
            }
        }
        #endregion

        #region << 共通APIでの使用OpenAPIパブリック関数 >>

        #region << 機種の情報を取得する >>

        /// <summary>
        /// 対象機種の場合、メッセージヘッダ用にHDDの装着状態を設定する
        /// </summary>
        protected void SetHDDStatusInMessageHeader()
        {
            // HasHDD is reached through the CMessageUtility type and not an instance, so the value
            // set here is shared by all users of CMessageUtility. When IsCitrineSAIO is false it
            // is left unchanged. The value comes from LoadingOption, so GetDeviceInfo_Option has
            // to run first for it to reflect the device.
            if (IsCitrineSAIO(m_Device.SysObjectId))
            {
                CMessageUtility.HasHDD = m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled;
            }
        }
        #endregion


        #region << サポートしているかどうかの判定 >>

        /// <summary>
        /// アドレス帳設定がサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportAbbr()
        {
            // Convert.ToBoolean turns the Support value into a bool; unlike isSupportGroupAbbr and
            // isSupportProgramKey, no empty-value check comes before the conversion.
            return Convert.ToBoolean(m_Device.DeviceDataB02.Address.AbbrConfiguration.Support);
        }

        /// <summary>
        /// Smime情報の取得がサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportGetSmime()
        {
            // A null API list reads as unsupported and does not throw.
            if (m_SupportApiList == null)
            {
                return false;
            }

            // Contains looks for the exact request name in m_SupportApiList.
            return m_SupportApiList.Contains("AppReqGetSMime");
        }
        /// <summary>
        /// プログラム用の公開鍵/共通鍵を取得しているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportGetSmimeForProramKey()
        {
            // API-list support is checked first, so a null list gives false whatever the version.
            if (!this.isSupportGetSmime())
            {
                return false;
            }

            // The version is folded as Major*100+Minor: 3.2 gives 302 and passes, 3.1 gives 301
            // and fails, and 4.0 gives 400 and passes. This differs from the scaling used for
            // WebDav in isSupportedSendMode.
            if ((m_OapVersion.Major * 100) + m_OapVersion.Minor >= 302)
            {
                return true;
            }

            return false;
        }

        /// <summary>
        /// Smime情報の登録がサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportSetSmime()
        {
            if (m_SupportApiList == null)
            {
                return false;
            }
            return m_SupportApiList.Contains("AppReqSetSMime");
        }

        /// <summary>
        /// プログラム用の公開鍵/共通鍵を登録しているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportSetSmimeForProramKey()
        {
            if (!this.isSupportSetSmime())
            {
                return false;
            }

            // This is the same version gate as in isSupportGetSmimeForProramKey, but it sits
            // behind isSupportSetSmime.
            if ((m_OapVersion.Major * 100) + m_OapVersion.Minor >= 302)
            {
                return true;
            }

            return false;
        }

        /// <summary>
        /// Smime情報の削除がサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportDeleteSmime()
        {
            if (m_SupportApiList == null)
            {
                return false;
            }
            return m_SupportApiList.Contains("AppReqDeleteSMime");
        }

        /// <summary>
        /// このデバイスがBOX機能をサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportBox()
        {
            // The result is true only when the HDD in LoadingOption is marked installed, as read
            // from the object GetDeviceInfo_Option hands to SetOption.
            return (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled);
        }

        /// <summary>
        /// このデバイスがインターネットFaxをサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportInternetFax()
        {
            // This reads the SupportFunction object that GetDeviceInfo_SupportFunction hands to
            // SetSupportFunction.
            return (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax);
        }

        /// <summary>
        /// デバイスがライセンス対応をサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool IsSupportReferLicence()
        {
            // Only the major version counts: 3.0 and 4.5 give true, and 2.9 gives false.
            if ((m_OapVersion.Major) >= 3)
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// デバイスがパネルパターンをサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool IsSupportPanelPattern()
        {
            // Majors 5 through 50 give true; for example, 4 and 51 both give false.
            if ((m_OapVersion.Major) >= 5 && (m_OapVersion.Major) < 51)
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// ユーザーのパスワードにLatin文字が含まれる場合、対応するOpenAPIバージョンかどうかを判定する
        /// </summary>
        /// <param name="user">CUserInfo オブジェクト</param>
        /// <returns></returns>
        protected bool isSupportedLatin(CUserInfo user)
        {
            // Only a password flagged as containing Latin characters is checked against the
            // version; any other user is accepted.
            if (user.IsLatinPass)
            {
                if (!IsOverVersionFour())
                {
                    return false;
                }
            }
            return true;
        }

        /// <summary>
        /// 部門のトラックパスワードがこのデバイスに設定可能かどうかを判定する
        /// </summary>
        /// <param name="track">CTrackInfo オブジェクト</param>
        /// <returns></returns>
        protected bool isSupportedLatin(CTrackInfo track)
        {
            // When m_Device.IsOpenAPIVer5 is true, any track password is accepted; otherwise it
            // must pass CValidUtility.IsV4TrackPassword.
            if (m_Device.IsOpenAPIVer5)
            {
                return true;
            }
            if (!CValidUtility.IsV4TrackPassword(track.TrackSetting.TrackPassword))
            {
                return false;
            }
            return true;
        }
        /// <summary>
        /// アドレス帳対象のSendModeがiOpenAPI取得可能な条件を満たしているか判別する
        /// </summary>
        /// <param name="abbr">CAbbrオブジェクト</param>
        /// <returns>SendModeの取得可否の判定結果(ESupportedSendModeのインスタンス)</returns>
        protected ESupportedSendMode isSupportedSendMode(CAbbr abbr)
        {
            // The mode string is matched case-sensitively against the cases below; an unmatched
            // value, including null, goes to default and is treated as supported.
            string sendMode = abbr.SendConfiguration.AddressInfo.SendMode;
            //EMail宛先取得判断
            switch (sendMode)
            {
                //メール宛先の場合
                case "Email":
                    return ESupportedSendMode.OK;
                //FTP宛先の場合
                case "Ftp":
                    // Any one of the three Latin flags triggers the version check; with no Latin
                    // flag, FTP is always OK.
                    if (abbr.SendConfiguration.AddressInfo.FtpServerMode.IsLatinFolderPath || abbr.SendConfiguration.AddressInfo.FtpServerMode.IsLatinUserId || abbr.SendConfiguration.AddressInfo.FtpServerMode.IsLatinPass)
                    {
                        if (!IsOverVersionFour())
                        {
                            return ESupportedSendMode.NOTSUPPORT_LATINCHAR;
                        }
                    }
                    return ESupportedSendMode.OK;
                //SMB宛先の場合
                case "Smb":
                    if (abbr.SendConfiguration.AddressInfo.SmbMode.IsLatinPass)
                    {
                        if (!IsOverVersionFour())
                        {
                            return ESupportedSendMode.NOTSUPPORT_LATINCHAR;
                        }
                    }
                    return ESupportedSendMode.OK;
                //FAX宛先の場合
                case "Fax":
                    // Fax needs either fax support or prefix/suffix connection support. It is then
                    // refused when IsOthersMarketArea2 holds with a FalconBK3 or Falcon3 device,
                    // or when IsOthersChinaMarketArea2 holds with a Falcon25And3 device.
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax
                    || m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
                    {
                        if (!m_Device.IsOthersMarketArea2() || (!m_Device.IsFalconBK3Device() && !m_Device.IsFalcon3Device()))
                        {
                            if (!m_Device.IsOthersChinaMarketArea2() || (!m_Device.IsFalcon25And3Device()))
                            {
                                return ESupportedSendMode.OK;
                            }
                        }
                    }
                    // A break leaves the switch and reaches the final NOTSUPPORT return.
                    break;
                //インターネットFAX宛先の場合
                case "Ifax":
                    // Internet fax needs both Ifax support and an installed HDD, then applies the
                    // same market and device exclusions as Fax.
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIfax
                    && m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
                    {
                        if (!m_Device.IsOthersMarketArea2() || (!m_Device.IsFalconBK3Device() && !m_Device.IsFalcon3Device()))
                        {
                            if (!m_Device.IsOthersChinaMarketArea2() || (!m_Device.IsFalcon25And3Device()))
                            {
                                return ESupportedSendMode.OK;
                            }
                        }
                    }
                    break;
                //SipFAX宛先の場合
                case "SipFax":
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter)
                    {
                        // Even with SIP adapter support, the mode is refused while
                        // IsOverVersionCommon(7, 1) is true and IsOverVersionCommon(51, 0) is
                        // false; without SIP support it falls through to NOTSUPPORT.
                        if (IsOverVersionCommon(7, 1) && !IsOverVersionCommon(51, 0))
                        {
                            return ESupportedSendMode.NOTSUPPORT;
                        }
                        return ESupportedSendMode.OK;
                    }
                    break;
                //IPアドレスFAX宛先の場合
                case "IPAddressFax":
                    // Sparrow and SparrowBK devices are excluded here, before the same market
                    // checks as Fax.
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportIpAddressFax
                        && !m_Device.IsSparrowDevice()
                        && !m_Device.IsSparrowBKDevice())
                    {
                        if (!m_Device.IsOthersMarketArea2() || (!m_Device.IsFalconBK3Device() && !m_Device.IsFalcon3Device()))
                        {
                            if (!m_Device.IsOthersChinaMarketArea2() || (!m_Device.IsFalcon25And3Device()))
                            {
                                return ESupportedSendMode.OK;
                            }
                        }
                    }
                    break;
                //ボックス宛先(外部制御え用)の場合
                case "Box":
                    // Box, BoxBody and BoxFiery share one rule: they are supported only with an
                    // installed HDD.
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
                    {
                        return ESupportedSendMode.OK;
                    }
                    break;
                //ボックス宛先の場合(プレスキャンではBoxには送らない)
                case "BoxBody":
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
                    {
                        return ESupportedSendMode.OK;
                    }
                    break;
                //Fiery連係ボックス宛先の場合
                case "BoxFiery":
                    if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
                    {
                        return ESupportedSendMode.OK;
                    }
                    break;

                //WEBDAV宛先の場合 
                case "WebDav":
                    // A single-digit minor is multiplied by 10: 3.2 gives 300+20=320 and passes,
                    // and 3.1 gives 310 and fails. A two-digit minor is used as it stands, so 3.10
                    // also gives 310 and 3.20 gives 320.
                    int versionH = m_OapVersion.Major * 100;
                    int versionL = 0;
                    if (m_OapVersion.Minor <= 9)
                    {
                        versionL = (m_OapVersion.Minor * 10);
                    }
                    else
                    {
                        versionL = m_OapVersion.Minor;
                    }

                    if (versionH + versionL >= 320)
                    {
                        // Only after the version gate are Latin characters in the folder path,
                        // user ID or password checked against IsOverVersionFour.
                        if (abbr.SendConfiguration.AddressInfo.WebDavMode.IsLatinFolderPath || abbr.SendConfiguration.AddressInfo.WebDavMode.IsLatinUserId || abbr.SendConfiguration.AddressInfo.WebDavMode.IsLatinPass)
                        {
                            if (!IsOverVersionFour())
                            {
                                return ESupportedSendMode.NOTSUPPORT_LATINCHAR;
                            }
                        }
                        return ESupportedSendMode.OK;
                    }
                    break;
                //IPFaxT38の場合
                case "IPFaxT38":
                    // IPFaxT38 always returns from inside its case. The version window is checked
                    // first, then the market and device exclusions, which include the
                    // Sparrow_2_AIO, Deneb and HeliosRENNEVO_IPFaxT38_Unsupported checks.
                    if (IsOverVersionCommon(7, 4) && !IsOverVersionCommon(51, 0))
                    {
                        if ((m_Device.IsOthersMarketArea2() && (m_Device.IsFalconBK3Device() || m_Device.IsFalcon3Device())) ||
                            (m_Device.IsOthersChinaMarketArea2() && (m_Device.IsFalcon25And3Device())) ||
                            (m_Device.IsSparrow_2_AIO_Device() || m_Device.IsDenebDevice() || m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()))
                        {
                            return ESupportedSendMode.NOTSUPPORT;
                        }
                        return ESupportedSendMode.OK;
                    }
                    else
                    {
                        return ESupportedSendMode.NOTSUPPORT;
                    }
                default:
                    return ESupportedSendMode.OK;
            }

            // いずれの判断にも該当しない場合
            return ESupportedSendMode.NOTSUPPORT;
        }

        /// <summary>
        /// グループアドレス帳がサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportGroupAbbr()
        {
            // The && short-circuits, so an empty Support string yields false without reaching
            // Convert.ToBoolean, which throws FormatException on an empty string.
            return (m_Device.DeviceDataB02.Address.GroupAbbrConfiguration.Support.CompareTo("") != 0 && Convert.ToBoolean(m_Device.DeviceDataB02.Address.GroupAbbrConfiguration.Support));
        }

        /// <summary>
        /// プログラムキーがサポートしているかどうか
        /// </summary>
        /// <returns></returns>
        protected bool isSupportProgramKey()
        {
            // This applies the same empty-string guard as isSupportGroupAbbr, here to
            // ProgramKeyConfiguration.
            return (m_Device.DeviceDataB02.Address.ProgramKeyConfiguration.Support.CompareTo("") != 0 && Convert.ToBoolean(m_Device.DeviceDataB02.Address.ProgramKeyConfiguration.Support));
        }

        #endregion

        #endregion
    }
    #endregion
}
