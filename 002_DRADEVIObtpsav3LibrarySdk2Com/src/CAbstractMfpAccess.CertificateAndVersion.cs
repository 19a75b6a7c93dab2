/*
 * Sends administrator requests to a device and checks version- and model-dependent support. It
 * covers moving user boxes to Public ownership, reading, detailing, writing and deleting external
 * certificates, reading and writing the SystemConnection detail setting, and filtering a user list
 * by two-line auth data. Every request follows the same path: build an XML string from m_AuthKey
 * (plus m_LockKey for changes), log it, send it through m_Req.Request, store the reply in
 * m_Response, then parse it on an Ack or store the parsed fault in m_Fault and return false. Reads
 * fill m_Device.DeviceDataB02, while writes and deletes take their entries from
 * m_Device.DeviceData. The version gates all read m_OapVersion, and the table lookups need
 * setEnableNdsoverTcpips and setEnableEightDigits to have filled their maps first.
 */
using System;
using System.Text.RegularExpressions;

using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;

using Version = DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version;

using SecureConn = DRADEVIO.bt.psa.v3.Library.HttpConnect.HttpSecuredConnection;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com {
    public abstract partial class CAbstractMfpAccess {
        #region                                             プライベート関数
        /// <summary>
        /// 自動BOXの個人からパブリックへの変更
        /// </summary>
        /// <param name="oUserBoxList">ユーザBOXの一覧情報</param>
        public bool ChangeBoxTypeToPublic(ref int executedCount , CUserBoxList oUserBoxList, double dProgressValue = 0)
        {
            // This early return comes before the try, so its finally never runs and the caller's
            // executedCount keeps whatever value it had. The result is true, so an unsupported
            // device reads as success with no request sent.
            if (isSupportUser() == false)
            {
                return true;
            }
            String sResponse = null;
            String RequestData = null;

            //リトライ回数
            int Count = 0;
            //リトライ間隔
            int Interval = 1000;

            // This counts only Ack'd requests and is copied to executedCount in finally, so the
            // caller gets the partial count on a Nack, on an exception or on success.
            int executed = 0;

            CBoxInfo oBoxInfo = null;
            String sTrackID = "";

            try
            {
                // For an empty list max is -1, so the loop never runs and the method returns true
                // with executedCount 0. A null list throws inside the try and returns false.
                int max = oUserBoxList.Count - 1;
                for (int i = 0; i <= max; i++)
                {
                    oBoxInfo = oUserBoxList[i];
                    //Privateは、TrackIDを1に変換して送る必要がある
                    if (oBoxInfo.BoxAttribute.Attribute == "Private")
                    {
                        sTrackID = "1";
                    }
                    else
                    {
                        // Every box in the list is sent, whatever its attribute. Only Private
                        // boxes get TrackID "1". All others keep their own TrackID.
                        sTrackID = oBoxInfo.TrackID;
                    }
                    // The operator is sent as Admin and the new owner is the fixed Public user on
                    // server index 1. The box password element is left empty.
                    RequestData = string.Format("<AppReqChangeUserBoxOwner><OperatorInfo><AuthKey>{0}</AuthKey><UserType>Admin</UserType></OperatorInfo><LockKey>{1}</LockKey><NewOwnerInfo><UserType>Public</UserType><UserName>Public</UserName><ServerIndex>1</ServerIndex><DirectServerName/><TrackID>{2}</TrackID></NewOwnerInfo><BoxInfo><BoxID>{3}</BoxID><Password/></BoxInfo></AppReqChangeUserBoxOwner>", m_AuthKey, m_LockKey, sTrackID, oBoxInfo.BoxID);

                    myLogger.XmlLog("ChangeBoxTypeToPublic_In", RequestData);
                    // m_Response is overwritten on every pass, so after a failure it holds the
                    // reply for the box that failed.
                    sResponse = m_Req.Request("AppReqChangeUserBoxOwner", Count, Interval, RequestData);
                    m_Response = sResponse;
                    myLogger.XmlLog("ChangeBoxTypeToPublic_Out", sResponse);

                    // Processing stops at the first Nack. For example, with three boxes where the
                    // second is refused, executedCount becomes 1, m_Fault holds that reply's fault
                    // and the third box is never sent.
                    if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse , m_MessageNamespace))
                    {
                        executed++;
                    }
                    else
                    {
                        m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                        return false;
                    }
                }
                return true;
            }
            catch (Exception e)
            {
                // An exception returns false but leaves m_Fault untouched, so callers cannot tell
                // it apart from a Nack by m_Fault alone.
                return false;
            }
            finally
            {
                // This runs on every exit from the try, including the returns inside the loop.
                executedCount = executed;
            }
        }


        /// <summary>
        /// 自動BOXのグループからパブリックへの変更
        /// </summary>
        /// <param name="oUserBoxList">ユーザBOXの一覧情報</param>
        public bool ChangeBoxTypeGroupToPublic(ref int executedCount, CUserBoxList oUserBoxList, double dProgressValue = 0)
        {
            // As in ChangeBoxTypeToPublic, an unsupported device returns true before the try and
            // executedCount is not assigned.
            if (isSupportUser() == false)
            {
                return true;
            }
            String sResponse = null;
            String RequestData = null;

            //リトライ回数
            int Count = 0;
            //リトライ間隔
            int Interval = 1000;

            int executed = 0;

            CBoxInfo oBoxInfo = null;
            String sTrackID = "";

            try
            {
                int max = oUserBoxList.Count - 1;
                for (int i = 0; i <= max; i++)
                {
                    oBoxInfo = oUserBoxList[i];
                    // Boxes whose attribute is not "Group" are skipped without a request and are
                    // not counted. A list with no Group boxes returns true with executedCount 0.
                    if (oBoxInfo.BoxAttribute.Attribute == "Group")
                    {
                        // Group boxes are always sent with TrackID "1", unlike the Public
                        // conversion, which keeps the box's own TrackID for non-Private boxes.
                        sTrackID = "1";
                        RequestData = string.Format("<AppReqChangeUserBoxOwner><OperatorInfo><AuthKey>{0}</AuthKey><UserType>Admin</UserType></OperatorInfo><LockKey>{1}</LockKey><NewOwnerInfo><UserType>Public</UserType><UserName>Public</UserName><ServerIndex>1</ServerIndex><DirectServerName/><TrackID>{2}</TrackID></NewOwnerInfo><BoxInfo><BoxID>{3}</BoxID><Password/></BoxInfo></AppReqChangeUserBoxOwner>", m_AuthKey, m_LockKey, sTrackID, oBoxInfo.BoxID);

                        myLogger.XmlLog("ChangeBoxTypeGroupToPublic_In", RequestData);
                        sResponse = m_Req.Request("AppReqChangeUserBoxOwner", Count, Interval, RequestData);
                        m_Response = sResponse;
                        myLogger.XmlLog("ChangeBoxTypeGroupToPublic_Out", sResponse);

                        if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse , m_MessageNamespace))
                        {
                            executed++;
                        }
                        else
                        {
                            m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                            return false;
                        }
                    }
                }
                // This is reached only when every Group box was Ack'd.
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
            finally
            {
                executedCount = executed;
            }
        }

        /// <summary>
        /// SysOidを元にVLANが使用できる機種かどうかを判定
        /// </summary>
        /// <param name="strOid">SysOID</param>
        /// <returns></returns>
        public static bool IsVLANSupportedDevice(string strOid)
        {
            bool result = false;
            try
            {
                // Each table entry is used as a regular expression, and the scan stops at the
                // first entry that matches.
                for (int i = 0, max = VLANSupportSysOIDTable.Length - 1; i <= max; i++)
                {
                    // The entry is wrapped in ^ and $, so it must match the whole OID and not just
                    // a part of it. Regex metacharacters in the table entry keep their meaning.
                    if (Regex.IsMatch(strOid, "^" + VLANSupportSysOIDTable[i] + "$"))
                    {
                        result = true;
                    }

                    if (result)
                    {
                        break;
                    }
                }
            }
            catch (Exception cex)
            { };

            // A null strOid makes Regex.IsMatch throw. The empty catch swallows that, so the
            // result is false.
            return result;
        }

        /// <summary>
        /// FAXが機器に搭載され、かつFAXに多回線が搭載されているかどうかをチェック
        /// </summary>
        /// <returns>
        /// true： FAX、FAX2、FAX3、FAX4、のうち、少なくとも2つのFAXが搭載されている。
        /// false： FAX、FAX2、FAX3、FAX4、のうち、1以下のFAXが搭載されている。
        /// </returns>
        private bool CheckFaxMultiLineSupport(CDevice _Device)
        {
            // For example, a device with Fax and Fax3 but not Fax2 or Fax4 gives a count of 2 and
            // returns true. A device with only Fax gives 1 and returns false.
            int iFaxCount = 0;
            CSupportFunction oSupportFunction = _Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction;
            if (oSupportFunction.IsSupportFax) { iFaxCount++; }                     //FAX搭載
            if (oSupportFunction.IsSupportFax2nd) { iFaxCount++; }                  //FAX2搭載
            if (oSupportFunction.IsSupportFax3rd) { iFaxCount++; }                  //FAX3搭載
            if (oSupportFunction.IsSupportFax4th) { iFaxCount++; }                  //FAX4搭載
            //FAXが機器に搭載され、かつFAXに多回線が搭載されているかどうか
            //多回線を持っているFAX（搭載されたFAX）が1以下かどうかで判断
            if (iFaxCount >= 2)
            { return true; }
            else
            { return false; }
        }

        /// <summary>
        /// 外部認証暗号設定処理を取得する
        /// </summary>
        /// <param name="sType">認証情報のタイプ</param>
        /// <returns>取得結果</returns>
        public bool GetExternalCertificateInfo(String sType)
        {
            // A missing API returns true, so callers treat an unsupported device as a successful
            // read with nothing added.
            if (!m_SupportApiList.Contains("AppReqGetExternalCertificateInfo"))
            {
                // APIをサポートしてない場合は何もしない
                return true;
            }
            // The remote panel certificate types are read only from OAP 5.00 on. Below that the
            // call returns true without a request.
            if (sType.Equals("RemotePanelRoot") || sType.Equals("RemotePanelIntermediate"))
            {
                if (!IsOverVersionCommon(5, 00))
                {
                    return true;
                }
            }

            String sResponse = null;
            String RequestData = null;
            int Count = 0;
            int Interval = 0;
            try
            {
                String subJob = "";
                // subJob only picks the message used in the user log for the success or failure
                // line. An unknown sType still sends the request, with the generic message.
                switch (sType)
                {
                    case "Entity":
                        subJob = GetMessageResource("GetExternalCertificateInfo_Entity");
                        break;
                    case "Intermediate":
                        subJob = GetMessageResource("GetExternalCertificateInfo_Intermediate");
                        break;
                    case "Root":
                        subJob = GetMessageResource("GetExternalCertificateInfo_Root");
                        break;
                    case "Untrusted":
                        subJob = GetMessageResource("GetExternalCertificateInfo_Untrusted");
                        break;
                    case "RemotePanelRoot":
                        subJob = GetMessageResource("GetExternalCertificateInfo_RemotePanelRoot");
                        break;
                    case "RemotePanelIntermediate":
                        subJob = GetMessageResource("GetExternalCertificateInfo_RemotePanelIntermediate");
                        break;
                    default:
                        subJob = GetMessageResource("GetExternalCertificateInfo");
                        break;
                }
                // The version in the request is taken from m_OapVersion. The obtain condition asks
                // for an offset list starting at entry 1 with length 100, so this variant asks for
                // at most 100 certificates per type.
                RequestData = string.Format("<AppReqGetExternalCertificateInfo><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><Version><Major>{1}</Major><Minor>{2}</Minor></Version><CertType>{3}</CertType><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>1</Start><Length>100</Length></OffsetRange></ObtainCondition></AppReqGetExternalCertificateInfo>", m_AuthKey, ((Version)m_OapVersion).Major, ((Version)m_OapVersion).Minor, sType);

                myLogger.XmlLog("GetExternalCertificateInfo_In", RequestData);
                sResponse = m_Req.Request("AppReqGetExternalCertificateInfo", Count, Interval, RequestData);
                m_Response = sResponse;
                myLogger.XmlLog("GetExternalCertificateInfo_Out", sResponse);

                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                {
                    myLogger.UserLog(subJob, "I");
                    // The parsed entries are written into DeviceDataB02's
                    // ExternalCertificateInfoList by ref, using the device's date and time
                    // setting. A parse failure returns false even though the device Ack'd, and it
                    // leaves m_Fault unchanged.
                    if (!DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.SetExternalCertificateInfo(sResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.ExternalCertificateInfoList, sType, m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting))
                    {
                        return false;
                    }
                }
                else
                {
                    // On a Nack the failure line is logged before the fault is parsed, so the log
                    // entry exists even if GetFault throws.
                    myLogger.UserLog(subJob, "E");
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    return false;
                }
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
            finally
            {
            }
        }
        /// <summary>
        /// This matches GetExternalCertificateInfo step for step. The only difference is that it
        /// asks for an offset range of length 300 instead of 100.
        /// </summary>
        public bool GetExternalCertificateInfo_HeliosL(String sType) {
             if ( !m_SupportApiList.Contains("AppReqGetExternalCertificateInfo") ) {
                  // APIをサポートしてない場合は何もしない
                  return true;
             }
             if ( sType.Equals("RemotePanelRoot") || sType.Equals("RemotePanelIntermediate") ) {
                if ( !IsOverVersionCommon(5, 00) ) {
                    return true;
                }
            }
            
             String sResponse = null;
             String RequestData = null;
             int Count = 0;
             int Interval = 0;
             try {
                 String subJob = "";
                 switch (sType) {
                     case "Entity": 
                         subJob = GetMessageResource("GetExternalCertificateInfo_Entity");
                         break;
                     case "Intermediate": 
                         subJob = GetMessageResource("GetExternalCertificateInfo_Intermediate");
                         break;
                     case "Root": 
                         subJob = GetMessageResource("GetExternalCertificateInfo_Root");
                         break;
                     case "Untrusted":
                         subJob = GetMessageResource("GetExternalCertificateInfo_Untrusted");
                         break; 
                     case "RemotePanelRoot":
                         subJob = GetMessageResource("GetExternalCertificateInfo_RemotePanelRoot");
                         break;
                     case "RemotePanelIntermediate":
                         subJob = GetMessageResource("GetExternalCertificateInfo_RemotePanelIntermediate");
                         break;
                     default:
                         subJob = GetMessageResource("GetExternalCertificateInfo");
                         break;
                 }
                 // The length is 300 here. Otherwise this request is identical to the 100-entry
                 // version.
                 RequestData = string.Format("<AppReqGetExternalCertificateInfo><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><Version><Major>{1}</Major><Minor>{2}</Minor></Version><CertType>{3}</CertType><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>1</Start><Length>300</Length></OffsetRange></ObtainCondition></AppReqGetExternalCertificateInfo>", m_AuthKey, ((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major, ((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Minor, sType);
                 myLogger.XmlLog("GetExternalCertificateInfo_In", RequestData);
                 sResponse = m_Req.Request("AppReqGetExternalCertificateInfo", Count, Interval, RequestData);
                 m_Response = sResponse;
                 myLogger.XmlLog("GetExternalCertificateInfo_Out", sResponse);
            
                 if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse , m_MessageNamespace)) {
                     myLogger.UserLog(subJob, "I");
                     if (!DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.SetExternalCertificateInfo(sResponse, m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.ExternalCertificateInfoList, sType, m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting)) {
                         return false;
                     }
                 } else {
                     myLogger.UserLog(subJob, "E");
                     m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse , m_MessageNamespace);
                     return false;
                 }
                 return true;
             } catch (Exception e) {
                 return false;
             } finally {
             }
        }
        /// <summary>
        /// 証明書詳細取得処理を取得する
        /// </summary>
        public bool GetExternalCertificateDetails()
        {
            // As with the other certificate calls, a missing API returns true and sends nothing.
            if (!m_SupportApiList.Contains("AppReqGetExternalCertificateDetails"))
            {
                // APIをサポートしてない場合は何もしない
                return true;
            }
            String sResponse = null;
            String RequestData = null;
            int Count = 0;
            int Interval = 0;
            int i;
            try
            {
                // This loops over the list that GetExternalCertificateInfo filled in
                // DeviceDataB02, so it must run after that call. On an empty list it returns true
                // with no requests.
                int lastIndex = m_Device.DeviceDataB02.DeviceAdminSetting.ExternalCertificateInfoList.Count - 1;
                for (i = 0; i <= lastIndex; ++i)
                {
                    String sCertId = m_Device.DeviceDataB02.DeviceAdminSetting.ExternalCertificateInfoList[i].CertId;
                    // One request is sent per certificate, keyed by that entry's CertId.
                    RequestData = string.Format("<AppReqGetExternalCertificateDetails><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><Version><Major>{1}</Major><Minor>{2}</Minor></Version><CertId>{3}</CertId></AppReqGetExternalCertificateDetails>", m_AuthKey, ((Version)m_OapVersion).Major, ((Version)m_OapVersion).Minor, sCertId);
                    myLogger.XmlLog("GetExternalCertificateDetails_In", RequestData);
                    sResponse = m_Req.Request("AppReqGetExternalCertificateDetails", Count, Interval, RequestData);
                    m_Response = sResponse;
                    myLogger.XmlLog("GetExternalCertificateDetails_Out", sResponse);

                    if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                    {
                       myLogger.UserLog(GetMessageResource("GetExternalCertificateDetails"), "I");
                       // The details are written into entry i itself. Entries before a failure
                       // keep their details, and later ones stay without them.
                       if (!DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.SetExternalCertificateDetails(sResponse, m_MessageNamespace, m_Device.DeviceDataB02.DeviceAdminSetting.ExternalCertificateInfoList[i]))
                       {
                            return false;
                       }
                         
                     }
                    else
                    {
                       myLogger.UserLog(GetMessageResource("GetExternalCertificateDetails"), "E");
                       m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                       // The first Nack ends the loop. m_Fault and m_Response describe that
                       // certificate.
                       return false;
                    }
                }
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
            finally
            {
            }
        }
        /// <summary>
        /// 外部認証暗号設定書込み処理を取得する
        /// </summary>
        public bool SetExternalCertificate(ref int executedCount)
        {
            // A device without this API returns true before the try, so executedCount is left
            // unassigned.
            if (!m_SupportApiList.Contains("AppReqSetExternalCertificate"))
            {
                // APIをサポートしてない場合は何もしない
                return true;
            }
            //ハードディスク搭載機の場合は1つ追加可能
            int max = 0;
            // This caps how many Add entries are written in one call. Below 6.02 the cap is
            // CERT_IN_HDD with box support and otherwise CERT_IN_NONHDD. From 6.02 on it uses the
            // HELIOSL constants.
            if (!IsOverVersionCommon(6, 02))
            {
                if (isSupportBox())
                {
                    max = CERT_IN_HDD;
                }
                else
                {
                    max = CERT_IN_NONHDD;
                }
            }
            else
            {
                if (isSupportBox())
                {
                    max = CERT_IN_HDD_HELIOSL;
                }
                else
                {
                    max = CERT_IN_NONHDD_HELIOSL;
                }
            }

            String sResponse = null;
            String RequestData = null;
            int Count = 0;
            // Count and Interval are passed through to m_Req.Request, like the retry count and
            // interval in the box methods.
            int Interval = CERT_IN_HDD;
            CExternalCertificateInfo oExCert = null;
            String sFilePath = null;
            Boolean blnExistsFile = false;
            int nSize = 0;
            int executed = 0;
            int cntExternalCertificateInfo = 0;
            byte[] bufCertRawData = null;
            // The base directory is the user's local application data folder plus \DRADEVIO\PSDA.
            // The temporary attachment files are created below it.
            String sUserProfHomeString = System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "DRADEVIO" + System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "PSDA";
            String sDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
            sDirectory += sUserProfHomeString;
            try
            {
                // The entries to write come from DeviceData, not from the DeviceDataB02 list that
                // the read methods fill.
                int lastIndex = m_Device.DeviceData.DeviceAdminSetting.ExternalCertificateInfoList.Count - 1;
                for (int i = 0; i <= lastIndex; ++i)
                {
                    oExCert = m_Device.DeviceData.DeviceAdminSetting.ExternalCertificateInfoList[i];
                    if (oExCert.EditFlag == CEnumDefine.EEditFlag.Add)
                    {
                        // Once executed reaches the cap, the method returns true, and any Add
                        // entries after that point are left unsent without an error. With a cap of
                        // N, the (N+1)th successful or skipped Add entry is never processed.
                        if (max <= executed)
                        {
                            return true;
                        }
                        // This is a 1-based ordinal of Add entries, used only in the log messages.
                        // It also counts entries that are later skipped for having no raw data.
                        cntExternalCertificateInfo++;
                        bufCertRawData = oExCert.CertRawData;
                        // Add entries with null or empty raw data are passed over silently. They
                        // send nothing and do not count toward executed.
                        if (bufCertRawData != null)
                        {
                            if (bufCertRawData.Length > 0)
                            {
                                if (oExCert.CertType == "RemotePanelRoot" || oExCert.CertType == "RemotePanelIntermediate")
                                {
                                    // Below OAP 5.00 a remote panel certificate is logged as not
                                    // written, yet it still counts toward executed and therefore
                                    // toward the cap.
                                    if (!IsOverVersionCommon(5, 00))
                                    {
                                        myLogger.UserLog(string.Format(GetMessageResource("WithoutWriteExCert"), cntExternalCertificateInfo), "I");
                                        executed++;
                                        continue;
                                    }
                                }
                                // The random suffix from m_rnd lets two entries with the same
                                // CertId get different file names.
                                sFilePath = string.Format(sDirectory + "\\Systemdata\\data\\Excerttemp_{0}{1}.bin", oExCert.CertId, m_rnd.Next());
                                try
                                {
                                // The raw bytes are written to the temporary file, and nSize comes
                                // back by ref to fill CertSize in the request.
                                DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.MakeAttachDataFile(sFilePath, bufCertRawData, ref nSize);
                                RequestData = string.Format("<AppReqSetExternalCertificate><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><CertType>{2}</CertType><CertSize>{3}</CertSize></AppReqSetExternalCertificate>", m_AuthKey, m_LockKey, oExCert.CertType, nSize);
                                // 添付ファイルのパスを設定
                                blnExistsFile = true;

                                myLogger.XmlLog("SetExternalCertificate_In", RequestData);
                                // This overload sends the request with sFilePath attached, because
                                // blnExistsFile is true.
                                sResponse = m_Req.Request("AppReqSetExternalCertificate", Count, Interval, RequestData, sFilePath, blnExistsFile);
                                m_Response = sResponse;
                                myLogger.XmlLog("SetExternalCertificate_Out", sResponse);
                                myLogger.log(sFilePath, "SetExternalCertificate_AttachmentFile", "");
                                }
                                finally
                                {
                                //ここでファイルを削除
                                try
                                {
                                    //ファイルが存在していれば削除
                                    if (System.IO.File.Exists(sFilePath))
                                    {
                                        // The inner finally deletes the temporary file even if the
                                        // request throws. A failed delete is ignored, so it cannot
                                        // hide the request's own outcome.
                                        System.IO.File.Delete(sFilePath);
                                    }
                                }
                                catch (Exception e) { }
                                }

                                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                                {
                                    executed++;
                                    myLogger.UserLog(string.Format(GetMessageResource("WriteExCert"), cntExternalCertificateInfo), "I");
                                }
                                else
                                {
                                    //ルート証明書等のエラー情報を追加
                                    String errorDetails = "";
                                    try
                                    {
                                        // If the fault cannot be parsed, m_Fault is set to null so
                                        // that the check below does not read a stale fault from an
                                        // earlier call.
                                        m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                                    }
                                    catch (Exception ex) { m_Fault = null; }
                                    //Fault情報の取得
                                    if (m_Fault != null)
                                    {
                                        errorDetails = m_Fault.detail.Result.ErrorDetails;
                                    }
                                    // The resource text takes the ordinal as {0}, and "({1})"
                                    // appends the error details. For example, a refusal of the
                                    // third Add entry logs the WriteExCert message for 3, followed
                                    // by the device's ErrorDetails in parentheses, or by "()" when
                                    // no fault was parsed.
                                    myLogger.UserLog(string.Format(GetMessageResource("WriteExCert") + "({1})", cntExternalCertificateInfo, errorDetails), "E");
                                    return false;
                                }
                            }
                        }
                    }
                }
                return true;
            }
            catch (Exception ex)
            {
                // 予期しない例外
                String message = ex.Message;
                // Unexpected exceptions are logged with the same ordinal format, using the
                // exception message as the detail.
                myLogger.UserLog(string.Format(GetMessageResource("WriteExCert") + "({1})", cntExternalCertificateInfo, message), "E");
                return false;
            }
            finally
            {
                // executedCount includes the remote panel entries that were skipped below 5.00,
                // not only the certificates that were actually written.
                executedCount = executed;
            }
        }

        /// <summary>
        /// 外部認証暗号設定書込み処理を削除する
        /// </summary>
        public bool DeleteExternalCertificate(ref int executedCount, double dProgressValue = 0)
        {
            // If this API is not supported, the method returns true before the try and
            // executedCount keeps the caller's value.
            if (!m_SupportApiList.Contains("AppReqDeleteExternalCertificate"))
            {
                // APIをサポートしてない場合は何もしない
                return true;
            }
            String sResponse = null;
            String RequestData = null;
            int Count = 0;
            int Interval = CERT_IN_HDD;
            CExternalCertificateInfo oExCert = null;
            int executed = 0;
            try
            {
                int lastIndex = m_Device.DeviceData.DeviceAdminSetting.ExternalCertificateInfoList.Count - 1;
                for (int i = 0; i <= lastIndex; ++i)
                {
                    oExCert = m_Device.DeviceData.DeviceAdminSetting.ExternalCertificateInfoList[i];
                    // Only entries flagged Edit are sent for deletion, by CertId. Entries with any
                    // other flag are passed over.
                    if (oExCert.EditFlag == CEnumDefine.EEditFlag.Edit)
                    {
                        // The progress value grows and the event is raised before each request, so
                        // progress also advances for a deletion that then fails.
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);
                        RequestData = string.Format("<AppReqDeleteExternalCertificate><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><CertId>{2}</CertId></AppReqDeleteExternalCertificate>", m_AuthKey, m_LockKey, oExCert.CertId);
                        myLogger.XmlLog("DeleteExternalCertificate_In", RequestData);
                        sResponse = m_Req.Request("AppReqDeleteExternalCertificate", Count, Interval, RequestData);
                        m_Response = sResponse;
                        myLogger.XmlLog("DeleteExternalCertificate_Out", sResponse);

                        if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                        {
                            executed++;
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteExCert"), oExCert.CertId), "I");
                        }
                        else
                        {
                            // Processing stops at the first refusal. executedCount keeps the
                            // number of deletions Ack'd before it.
                            m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                            myLogger.UserLog(string.Format(GetMessageResource("DeleteExCert"), oExCert.CertId), "E");
                            return false;
                        }
                    }
                }
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
            finally
            {
                executedCount = executed;
            }
        }
        
        private void setEnableNdsoverTcpips()
        {
            // Each supported version string is stored as both key and value, so
            // IsSupportNdsoverTcpip can test membership with ContainsKey. Until this runs, that
            // method's table fallback finds nothing.
            String[] ar = tblSupportedNdsoverTcpipVersion;
            String str;
            Int32 index;
            Int32 total = ar.Length;
            for (index = 0; index < total; index += 1)
            {
                str = ar[index];
                m_EnableNdsoverTcp[str] = str;
            }

        }

        /// <summary>
        /// NDSoverTCP/IPのサポートの有無
        /// </summary>
        /// <returns>true: サポートされる /
        ///          false: サポートされない</returns>
        protected bool IsSupportNdsoverTcpip()
        {
            // These checks accept every major 4 or 5, major 6 with a minor below 4, and exactly
            // 3.25 or 3.45. For example, 6.02 returns true here, while 6.04 goes on to the table
            // lookup.
            if (((Version)m_OapVersion).Major == 4 && ((Version)m_OapVersion).Major < 51) {
                return true;
            } else if (((Version)m_OapVersion).Major == 5 && ((Version)m_OapVersion).Major < 51) {
                return true;
            } else if (((Version)m_OapVersion).Major == 6 && ((Version)m_OapVersion).Major < 51 && ((Version)m_OapVersion).Minor < 4) {
                return true;
            } else if (((Version)m_OapVersion).Major == 3 && (((Version)m_OapVersion).Minor == 25 || ((Version)m_OapVersion).Minor == 45)) {
                return true;
            }

            // The key is built from the integers without padding. For example, major 6 with minor
            // 4 gives "6.4", so table entries must be written in the same form to match.
            string rStr = Convert.ToString(((Version)m_OapVersion).Major) + "." + Convert.ToString(((Version)m_OapVersion).Minor);
            if (m_EnableNdsoverTcp.ContainsKey(rStr)) {
                return true;
            }

            return false;
        }

        /// <summary>
        /// OapVersion が 3Xである
        /// </summary>
        /// <returns></returns>
        protected bool IsOverVersionThree()
        {
            // This is true for major 3 and every later major, not only for 3.x.
            if (((Version)m_OapVersion).Major > 2)
            {
                return true;
            }

            return false;
        }

        /// <summary>
        /// OapVersion が 4Xである
        /// </summary>
        /// <returns></returns>
        protected bool IsOverVersionFour()
        {
            // This is true for major 4 and every later major.
            if (((Version)m_OapVersion).Major > 3)
            {
                return true;
            }

            return false;
        }

        /// <summary>
        /// 同じ機種で生体情報タイプが固定でない場合のタイプ判定およびData型を返す
        /// </summary>
        /// <param name="nSize"></param>
        /// <returns>生体情報タイプ(文字列)</returns>
        protected String GetBioAuthType(ref int nSize)
        {
            // The device type is read from DeviceDataB02's biometric settings, so the admin
            // settings must be loaded before this is called.
            String sBioAuthType = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
                                        //生体情報指紋認証デバイス

            // 基本的に、属性を気にする必要があるのは5X以上の機種。
            if (sBioAuthType == "Au101")
            {
                // The type and size come in fixed pairs: Au101 gives 376 and Au102 gives 536. Any
                // other value, including null, is replaced by Au101 with 376, so the caller always
                // gets a known pair.
                nSize = 376;
            }
            else if (sBioAuthType == "Au102")
            {
                nSize = 536;
            }
            else
            {
                // ここにくることはありえない
                sBioAuthType = "Au101";
                nSize = 376;
            }
            return sBioAuthType;
        }

        private void setEnableEightDigits()
        {
            // This fills m_EnableEightDigits for the exact-match path of IsSupportEightDigits. The
            // wildcard path reads tblEnableEightDigits directly, so it works even if this has not
            // run.
            foreach (String str in tblEnableEightDigits) {
                m_EnableEightDigits[str] = str;
            }
        }

        /// <summary>
        /// ジョブへのUseIDの 8桁対応実装の有無
        /// </summary>
        /// <returns>true: 対応機種 /
        ///          false: 未対応機種、または判定テーブルに情報がない機種</returns>
        protected bool IsSupportEightDigits(String sSysOid)
        {
            // A null or empty OID is reported as not supported, without looking at either table.
            if (String.IsNullOrEmpty(sSysOid)) {
                return false;
            }

            // An argument that contains "*" is treated as a regular expression and tested against
            // every table entry instead of being looked up as an exact key.
            if (sSysOid.IndexOf("*") != -1) {
                bool result = false;
                int index;
                int total = tblEnableEightDigits.Length;
                for (index = 0; index < total; index += 1) {
                    // Here the argument is the pattern and the table entry is the input, the
                    // reverse of IsVLANSupportedDevice. The pattern is not anchored, so a match
                    // anywhere in an entry counts.
                    if (Regex.IsMatch(tblEnableEightDigits[index], sSysOid)) {
                        result = true;
                        break;
                    }
                }

                return result;
            }

            // Without a wildcard, only an exact key in m_EnableEightDigits qualifies.
            if (m_EnableEightDigits.ContainsKey(sSysOid)) {
                return true;
            }

            return false;
        }

        /// <summary>
        /// OapVersion 機能拡充のバージョンアップチェック用
        /// </summary>
        /// <param name="nMajor"></param>
        /// <param name="nMinor"></param>
        /// <returns></returns>
        protected bool IsOverVersionCommon(int nMajor, int nMinor)
        {
            // A higher major always passes and a lower major always fails. Only an equal major
            // goes on to compare minors, and how it does so depends on the major and on the number
            // of digits in each minor.
            if (((Version)m_OapVersion).Major >= nMajor)
            {
                if (((Version)m_OapVersion).Major == nMajor)
                {
                    // ７系の場合
                    if (((Version)m_OapVersion).Major == 6)
                    {
                        // For major 6 the minors are compared as plain integers. For example,
                        // IsOverVersionCommon(6, 02) passes for 6.2 and above and fails for 6.1.
                        if (((Version)m_OapVersion).Minor >= nMinor)
                        {
                            return true;
                        }
                        return false;
                    }

                    //項目の桁数が一緒かどうか調べる
                    if (nMinor.ToString().Length == ((Version)m_OapVersion).Minor.ToString().Length)
                    {
                        if (((Version)m_OapVersion).Minor >= nMinor)
                        {
                            return true;
                        }
                    }
                    else if (nMinor.ToString().Length > ((Version)m_OapVersion).Minor.ToString().Length)
                    {
                        // When the device minor has fewer digits, it is scaled by
                        // PACKAGEDATA_COUNT before the comparison.
                        if ((((Version)m_OapVersion).Minor * PACKAGEDATA_COUNT) >= nMinor)
                        {
                            return true;
                        }
                    }
                    else if (nMinor.ToString().Length > ((Version)m_OapVersion).Minor.ToString().Length)
                    {
                        if (((Version)m_OapVersion).Minor >= (nMinor * PACKAGEDATA_COUNT))
                        {
                            return true;
                        }
                    }
                    else if (nMinor.ToString().Length < ((Version)m_OapVersion).Minor.ToString().Length)
                    {
                        // When the device minor has more digits, nMinor is scaled instead. With
                        // nMinor 0 the scaled value is 0, so every non-negative minor passes. For
                        // example, (5, 00) passes for 5.10.
                        if (((Version)m_OapVersion).Minor >= (nMinor * PACKAGEDATA_COUNT))
                        {
                            return true;
                        }
                    }
                }
                else
                {
                    // This branch is for a major above the one asked for, which passes whatever
                    // its minor.
                    return true;
                }
            }
            return false;
        }

        /// <summary>
        /// Major-only form: true when the OAP major version is nMajor or higher.
        /// </summary>
        protected bool IsOverVersionCommon(int nMajor)
        {
            // With nMinor 0, every branch for an equal major compares the device minor against 0,
            // so the result depends in effect on the major alone.
            return IsOverVersionCommon(nMajor, 0);
        }

        /// <summary>
        /// 詳細情報取得機能拡充　設定取得処理を実行
        /// </summary>
        public bool GetDeviceInfoDetail_SystemConnection()
        {
            // Below OAP 4.1 the setting is not read, and true is returned so that callers
            // continue.
            if (!IsOverVersionCommon(4, 1))
            {
                // 機種対応なし
                return true;
            }
            String sResponse = null;
            String RequestData = String.Format("<AppReqGetDeviceInfoDetail><RequestItem>SystemConnection</RequestItem><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>", m_AuthKey);
            int Count = 0;
            int Interval = 0;

            try
            {
                myLogger.XmlLog("GetDeviceInfoDetail_SystemConnection_In", RequestData);
                sResponse = m_Req.Request("AppReqGetDeviceInfoDetail", Count, Interval, RequestData);
                myLogger.XmlLog("GetDeviceInfoDetail_SystemConnection_Out", sResponse);
                m_Response = sResponse;

                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                {
                    // The parsed setting goes into DeviceDataB02's SystemConnection by ref. After
                    // an Ack the method returns true, whatever SetSystemConnectionSetting does
                    // with the reply.
                    DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.SetSystemConnectionSetting(sResponse, m_MessageNamespace, ref (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection));
                }
                else
                {
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    return false;
                }
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
            finally
            {
            }
        }

        /// <summary>
        /// 詳細情報取得機能拡充　更新処理を実行
        /// </summary>
        public bool WriteDeviceInfoDetail_SystemConnection()
        {
            // This uses the same 4.1 gate as the read. Older devices return true without a
            // request.
            if (!IsOverVersionCommon(4, 1))
            {
                return true;
            }
            String sResponse = null;
            String RequestData = null;
            int Count = 0;
            int Interval = 0;
            String sSettingData = null;

            try
            {
                // The setting is taken from DeviceData, not from the DeviceDataB02 copy that the
                // read fills, and it is serialized into XML using the message namespace.
                sSettingData = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetSystemConnectionMessage(m_Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection, m_MessageNamespace);
                // The serialized setting is placed after RequestItem inside the request, together
                // with the lock key that the change needs.
                RequestData = string.Format("<AppReqSetDeviceInfoDetail><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>SystemConnection</RequestItem>{2}</AppReqSetDeviceInfoDetail>", m_AuthKey, m_LockKey, sSettingData);

                myLogger.XmlLog("WriteDeviceInfoDetail_SystemConnection_In", RequestData);
                sResponse = m_Req.Request("AppReqSetDeviceInfoDetail", Count, Interval, RequestData);
                m_Response = sResponse;
                myLogger.XmlLog("WriteDeviceInfoDetail_SystemConnection_Out", sResponse);

                if (!DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                {
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    return false;
                }
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
            finally
            {
            }
        }

        /// <summary>
        /// パスワード認証もしくは カード認証(2ライン)をサポートする機種の場合は、そのまま返す。
        /// </summary>
        /// <param name="oSource"></param>
        public CUserInfoCollection isSupportAuthDevice2Lines(CUserInfoCollection oSource)
        {
            // This empty collection is the result whenever the source has users but none with
            // two-line auth data, and also when an exception is caught.
            CUserInfoCollection oReturn = new CUserInfoCollection();
            Boolean blnFlg = false;
            
            try
            {
                // nullやCountが0orlessの場合はそのまま返す
                if (oSource == null || oSource.Count == 0)
                {
                    // Null and empty inputs are returned as they are, so a null input gives null
                    // and not the empty collection.
                    return oSource;
                }

                foreach (CUserInfo cUser in oSource)
                {
                    // The first user whose auth data type is Password2Line or Card2Line ends the
                    // scan, and the whole source collection is returned unchanged, including users
                    // of other types.
                    if (cUser.UserAuthData.AuthDataType == CUserAuthData.AuthDataTypeEnum.Password2Line)
                    {
                        blnFlg = true;
                        break;
                    }
                    if (cUser.UserAuthData.AuthDataType == CUserAuthData.AuthDataTypeEnum.Card2Line)
                    {
                        blnFlg = true;
                        break;
                    }
                }

                if (blnFlg == true)
                {
                    return oSource;
                }
            }
            catch (Exception ex)
            {
            }
          
            // A user with null UserAuthData throws inside the try, and that case also ends here
            // with the empty collection.
            return oReturn;
        }
        #endregion
    }
}
