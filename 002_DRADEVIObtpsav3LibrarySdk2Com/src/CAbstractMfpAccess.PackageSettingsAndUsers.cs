/*
 * Reads several groups of settings from the device as package data and fills the device model held
 * in m_Device.DeviceDataB02. It also deletes or registers user accounts on the device in batches.
 * Each read builds an AppReqSyncGetPackageData XML string from m_AuthKey, m_LockKey and an offset
 * window. It hands that string to GetDataByPackage, which fills in the response text and a
 * temporary attachment file under m_DataFolder. A CMessageUtility CSV parser then copies the data
 * into the model, and the temporary file is deleted. The user methods split a collection into
 * batches of PACKAGEDATA_COUNT entries, send one package per batch, and add up the per-batch
 * executedCount values.
 */
using System;
using System.Linq;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using System.IO;
using System.Windows.Forms;
using System.Diagnostics.Eventing.Reader;
using System.Management;
using B02 = DRADEVIO.bt.psa.v3.DataObjectV30B;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// 認証設定のインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_AuthenticationSetting()
        {
            // 通信メッセージ
            string strReqMsg = "";
            // strResMsg and attachFile are passed by ref to GetDataByPackage; the CSV parsers
            // below then read the response text and the attachment path it leaves in them.
            string strResMsg = "";
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // Devices without box support have nothing to import, so this counts as success.
            if (isSupportBox() == false)
            {
                // On this path no request is sent, no temporary file name is built, nothing is
                // logged and the model is left as it was.
                return true;
            }
            // Everything from the host lookup to the version step runs inside this try. Any
            // exception, including one from ConvHost, is logged as an error and becomes false, and
            // the finally block removes the attachment on every exit.
            try
            {
                // hostIP is used only to build the temporary file name. Combined with
                // m_rnd.Next(), it gives names that differ between hosts and between calls.
                string hostIP="";
                // NW設定から、本機のIPを取得
                hostIP = ConvHost(m_HostAddress);

                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\AuthenticationSetting{0}_{1}.bin", hostIP, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>AuthenticationSetting</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, 1, countInterval);

                // 送信、および結果取得
                if (GetDataByPackage(strReqMsg, ERequest_Itmes.AuthenticationSetting, ref strResMsg, ref attachFile))
                {
                    // The same response and attachment are parsed twice, once for authentication
                    // and once for the external server. Either parse failing makes the whole read
                    // fail.
                    if (CMessageUtility.SetAuthentication_CSV(strResMsg, ref attachFile,
                        ref this.m_Device.DeviceDataB02.Authentication.AuthSetting) == false
                        || CMessageUtility.SetExternalServer_CSV(strResMsg, ref attachFile,
                        ref this.m_Device.DeviceDataB02.Authentication.AuthSetting) == false)
                    {
                        // A parse failure returns without a log entry of its own; the finally
                        // block still removes the attachment.
                        return false;
                    }
                    //取得成功ログ
                    this.myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "I");
                }
                else
                {
                    //取得失敗ログ
                    this.myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "E");
                    // The finally block runs after this return, so the attachment is deleted even
                    // though the request was not acknowledged.
                    return false;
                }
                // The file is removed as soon as both parsers are done, before the version step.
                // The same check in finally then finds nothing and skips the second delete.
                if (File.Exists(attachFile))
                {
                    File.Delete(attachFile);
                }

                // MFPCは本項目をサポートしていない
                // MFPBでは、情報がないと間違えた認証設定となるため、情報があった場合でも強制でNONEに設定する。
                if (!IsOverVersionCommon(51, 2))
                {
                    // This line runs only after both parses succeeded, and it writes to
                    // DeviceAdminSetting rather than to the AuthSetting that was just parsed. When
                    // IsOverVersionCommon(51, 2) returns true, the parsed value is kept.
                    this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "None";
                }
            }
            catch (Exception ex)
            {
                //取得失敗ログ
                this.myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "E");
                // The exception object is not used. The log text is the same as for a failed
                // request, so the log alone does not show which of the two happened.
                return false;
            }
            finally
            {
                if (File.Exists(attachFile))
                {
                    // A File.Exists check guards each delete, so a missing file, for example when
                    // the name was never built because ConvHost threw, causes no second exception
                    // here.
                    File.Delete(attachFile);
                }
            }
            // True is reached only when the request was acknowledged, both CSV parses returned
            // true and the version step ran without an exception.
            return true;
        }

        /// <summary>
        ///連携しているサーバーを参照するライセンス種別設定取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_ReferLicenceSetting()
        {
            // When IsVenusKronos is false, nothing is read from the device. The model is replaced
            // with 20 default groups numbered 1 to 20, each with level "0".
            if (!IsVenusKronos(this.SysOID))
            {
                // Setting the field to null and then assigning a new instance drops the previous
                // setting object, so groups from an earlier read are not kept.
                this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = null;
                this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = new B02.Device.AdminSetting.Permanent.CReferLicenceSetting();
                // The loop runs from 1 to 20 inclusive. For example, i = 7 gives ReferGroupName
                // "ReferGroup7" and ReferGroupNo "7".
                for (int i = 1; i <= 20; i++)
                {
                    // A fresh group object is created on each pass, so the fields set below never
                    // carry over from the previous number.
                    B02.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup wReferLicenceGroup = new B02.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();
                    wReferLicenceGroup.ReferGroupName = "ReferGroup" + i.ToString();
                    wReferLicenceGroup.ReferGroupNo = i.ToString();
                    wReferLicenceGroup.ReferPossibleLevel = "0";
                    // A copy of the group is added to the list instead of wReferLicenceGroup
                    // itself.
                    this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Add(wReferLicenceGroup.Copy());
                }
            }
            else
            {
                // Only devices at or above IsOverVersionCommon(51, 3) are queried. Older ones get
                // the same 20 default groups as in the branch above.
                if (this.IsOverVersionCommon(51, 3))
                {
                    // 通信メッセージ
                    string strReqMsg = "";
                    string strResMsg = "";
                    // 一時ファイル
                    string attachFile = "";
                    // リモート台数
                    int allcount = 0;
                    // 通信間隔
                    int countInterval = CERT_IN_HDD;

                    // Unlike the authentication read, this try writes no log entries on success or
                    // failure. Failures show up only in the return value and in m_Fault.
                    try
                    {
                        // 一時ファイル名設定
                        attachFile = String.Format(m_DataFolder + "\\ReferLicenceSetting{0}.bin", m_rnd.Next());
                        // Request.XMLを設定
                        strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>ReferLicenceSetting</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                        m_AuthKey, m_LockKey, 1, countInterval);
                        // 送信、および結果取得
                        if (GetDataByPackage(strReqMsg, ERequest_Itmes.ReferLicenceSetting, ref strResMsg, ref attachFile))
                        {
                            // SetReferLicenceData_CSV returns a negative value on a parse failure
                            // and otherwise the number of entries read. The records are requested
                            // from offset 1 up to countInterval entries.
                            allcount = CMessageUtility.SetReferLicenceData_CSV(strResMsg, ref attachFile,
                                this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
                            // Returning here leaves the attachment to the finally block, because
                            // the delete below is skipped.
                            if (allcount < 0)
                            {
                                return false;
                            }
                            // 取得件数が指定値より少ない場合は、全て取得できたと判断し処理を終了
                            if (allcount < countInterval)
                            {
                                // For example, with countInterval 100 and 37 entries read, 37 <
                                // 100 and the method returns true. When 100 or more are read, no
                                // second window is requested: control falls through to the delete
                                // and reaches the final return true, so both cases report success.
                                return true;
                            }
                        }
                        else
                        {
                            // The nested try only protects GetFault. An exception thrown there is
                            // not passed on to the outer catch.
                            try
                            {
                                // Reading the fault is best effort. If the response cannot be
                                // parsed, it is ignored and the method still returns false.
                                m_Fault = CMessageUtility.GetFault(strResMsg, m_MessageNamespace);
                            }
                            catch (Exception ex) { }
                            // m_Fault keeps whatever GetFault produced, or its earlier value if
                            // GetFault threw.
                            return false;
                        }
                        if (File.Exists(attachFile))
                        {
                            File.Delete(attachFile);
                        }
                    }
                    catch (Exception ex)
                    {
                        // The exception is dropped without a log entry, and finally still removes
                        // the attachment.
                        return false;
                    }
                    finally
                    {
                        if (File.Exists(attachFile))
                        {
                            File.Delete(attachFile);
                        }
                    }
                }
                else
                {
                    // These lines build the same default table as the first branch, so callers get
                    // 20 groups whichever of the two default paths is taken.
                    this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = null;
                    this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = new B02.Device.AdminSetting.Permanent.CReferLicenceSetting();
                    for (int i = 1; i <= 20; i++)
                    {
                        B02.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup wReferLicenceGroup = new B02.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup();
                        wReferLicenceGroup.ReferGroupName = "ReferGroup" + i.ToString();
                        wReferLicenceGroup.ReferGroupNo = i.ToString();
                        wReferLicenceGroup.ReferPossibleLevel = "0";
                        this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Add(wReferLicenceGroup.Copy());
                    }
                }
            }
           
            // Only the branch that queries the device can return false. Both default branches end
            // here with true.
            return true;
        }

        /// <summary>
        /// 設定の認証デバイス設定のインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_AuthDevieSetting()
        {
            // 通信メッセージ
            string strReqMsg = "";
            string strResMsg = "";
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // ConvHost is called before the try here, so an exception from it goes to the caller
            // instead of being turned into false.
            string hostIP = string.Empty;
            hostIP = ConvHost(m_HostAddress);
            
            // The request below asks for AuthDeviceSetting with BackUp Off. The other reads in
            // this group send BackUp On.
            try
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\AuthDevieSetting{0}_{1}.bin", hostIP, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>AuthDeviceSetting</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>Off</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                m_AuthKey, m_LockKey, 1, countInterval);

                // 送信、および結果取得
                if (GetDataByPackage(strReqMsg, ERequest_Itmes.AuthDevieSetting, ref strResMsg, ref attachFile))
                {
                    // Both outcomes here are logged as "I". When the request fails, an error is
                    // logged and the method returns false.
                    if (CMessageUtility.SetAuthDevice_CSV(strResMsg, ref attachFile, ref this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) == false)
                    {
                        // SetAuthDevice_CSV receives the model field by ref, so the parser can
                        // replace the whole AuthDeviceSetting object rather than only fill it in.
                        this.myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "I");
                        return false;
                    }
                    else
                    {
                        this.myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "I");
                    }
                }
                else
                {
                    // Request failure and exception both log "E" with the same resource text.
                    this.myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "E");
                    return false;
                }
            }
            catch (Exception ex)
            {
                this.myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "E");
                return false;
            }
            finally
            {
                // This is the only delete in this method. Every exit, including the successful
                // one, relies on the finally block.
                if (File.Exists(attachFile))
                {
                    File.Delete(attachFile);
                }
            }
            // True means the request was acknowledged and SetAuthDevice_CSV returned true.
            return true;
        }

        /// <summary>
        /// スキャン設定のインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_ScanSetting()
        {
            // 通信メッセージ
            string strReqMsg = "";
            string strResMsg = "";
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // As in the auth device read, ConvHost runs outside the try, so its exceptions are not
            // caught by this method.
            string hostIP = string.Empty;
            hostIP = ConvHost(m_HostAddress);
            // All three scan parsers read the same response and attachment and write into the same
            // PermanentSetting.Scan object passed by ref.
            try
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\ScanSetting{0}_{1}.bin", hostIP, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>ScanSetting</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, 1, countInterval);

                // 送信、および結果取得
                if (GetDataByPackage(strReqMsg, ERequest_Itmes.ScanSetting, ref strResMsg, ref attachFile))
                {
                    // The checks are joined with the non-short-circuit &, so all three parses
                    // run; this fails only when all three parses fail.
                    if (CMessageUtility.SetScanData_CSV(strResMsg, ref attachFile, ref this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan) == false
                        & CMessageUtility.SetEmailTitle_CSV(strResMsg, ref attachFile, ref this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan) == false
                        & CMessageUtility.SetEmailContent_CSV(strResMsg, ref attachFile, ref this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan) == false)
                    {
                        // This return is reached only when SetScanData_CSV, SetEmailTitle_CSV and
                        // SetEmailContent_CSV all returned false.
                        return false;
                    }
                }
                else
                {
                    // A failed request returns false with no log entry, unlike the authentication
                    // reads.
                    return false;
                }
                if (File.Exists(attachFile))
                {
                    File.Delete(attachFile);
                }
            }
            catch (Exception ex)
            {
                // The exception is dropped without a log entry. The attachment is still removed by
                // finally.
                return false;
            }
            finally
            {
                if (File.Exists(attachFile))
                {
                    File.Delete(attachFile);
                }
            }
            // Reached when the request succeeded and at least one of the three parsers returned
            // true.
            return true;
        }

        /// <summary>
        /// 外部サーバ参照用証明書のインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_ExternalCertificateDetails()
        {
            // 通信メッセージ
            string strReqMsg = "";
            // The loop below sends PACKAGEDATA_COUNT requests, so the record range covered is
            // PACKAGEDATA_COUNT times CERT_IN_HDD entries starting at offset 1.
            string strResMsg = "";
            // ループ回数
            int DataCount = PACKAGEDATA_COUNT;
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // Each pass asks for the next window of countInterval records. For example, with
            // countInterval 100 the second pass starts at (2-1)*100+1 = 101. There are always
            // exactly PACKAGEDATA_COUNT requests, and no check for the end of the data.
            for (int i = 1; i <= DataCount; i++)
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\ExternalCertificateDetails{0}_{1}.bin", i, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>ExternalCertificateDetails</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, (i - 1) * countInterval + 1, countInterval);

                // 送信、および結果取得
                try
                {
                    // The response and attachment are not parsed here. Each window's file is
                    // produced by GetDataByPackage and then deleted without being read by this
                    // method.
                    if (!GetDataByPackage(strReqMsg, ERequest_Itmes.ExternalCertificateDetails, ref strResMsg, ref attachFile))
                    {
                        // Returning from inside the try still runs finally, so the current
                        // window's file is removed. Files from earlier windows were deleted at the
                        // end of their own passes.
                        return false;
                    }
                }
                finally
                {
                    // This delete runs on every pass, whether the request succeeded, failed or
                    // threw. An exception still reaches the caller because there is no catch.
                    if (File.Exists(attachFile))
                    {
                        File.Delete(attachFile);
                    }
                }
            }
            // True means GetDataByPackage returned true for every one of the PACKAGEDATA_COUNT
            // windows.
            return true;
        }

        /// <summary>
        /// 外部サーバ参照用証明書登録のインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_ExternalCertificate()
        {
            // 通信メッセージ
            string strReqMsg = "";
            // The strings below differ from the certificate details read only in the RequestItem
            // name, the ERequest_Itmes value and the temporary file prefix.
            string strResMsg = "";
            // ループ回数
            int DataCount = PACKAGEDATA_COUNT;
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // This uses the same fixed offset window loop as the certificate details read, here
            // for the certificates themselves.
            for (int i = 1; i <= DataCount; i++)
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\ExternalCertificate{0}_{1}.bin", i, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>ExternalCertificate</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, (i - 1) * countInterval + 1, countInterval);

                // 送信、および結果取得
                try
                {
                    // Nothing is parsed here either; the call is made only for its result and for
                    // what GetDataByPackage does internally.
                    if (!GetDataByPackage(strReqMsg, ERequest_Itmes.ExternalCertificate, ref strResMsg, ref attachFile))
                    {
                        return false;
                    }
                }
                finally
                {
                    // Because the delete is in finally, a failing window stops the loop without
                    // leaving its attachment behind.
                    if (File.Exists(attachFile))
                    {
                        File.Delete(attachFile);
                    }
                }
            }
            // True means every window request was acknowledged.
            return true;
        }

        /// <summary>
        /// すべてのインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_All()
        {
            // 通信メッセージ
            string strReqMsg = "";
            // The file prefix "All" plus the pass number i and a random number keeps each window's
            // temporary file name separate.
            string strResMsg = "";
            // ループ回数
            int DataCount = PACKAGEDATA_COUNT;
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // This uses the same fixed offset window loop for the "All" package. The responses are
            // not parsed into the model here.
            for (int i = 1; i <= DataCount; i++)
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\All{0}_{1}.bin", i, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>All</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, (i - 1) * countInterval + 1, countInterval);

                // 送信、および結果取得
                try
                {
                    // The first window that fails ends the loop, so later windows are not
                    // requested.
                    if (!GetDataByPackage(strReqMsg, ERequest_Itmes.All, ref strResMsg, ref attachFile))
                    {
                        return false;
                    }
                }
                finally
                {
                    // The delete runs through finally on success, failure or exception alike.
                    if (File.Exists(attachFile))
                    {
                        File.Delete(attachFile);
                    }
                }
            }
            // True means all PACKAGEDATA_COUNT windows were acknowledged.
            return true;
        }

        /// <summary>
        /// 認証関連のインポート取得
        /// </summary>
        /// <returns>取得成功かどうか</returns>
        public bool GetDataByPackage_AutheticationAll()
        {
            // 通信メッセージ
            string strReqMsg = "";
            // This loop has no try or finally, unlike the certificate and "All" loops, so
            // exceptions from GetDataByPackage go straight to the caller.
            string strResMsg = "";
            // ループ回数
            int DataCount = PACKAGEDATA_COUNT;
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // This uses the same fixed offset window loop for the authentication package. Nothing
            // is parsed into the model here.
            for (int i = 1; i <= DataCount; i++)
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\AutheticationAll{0}_{1}.bin", i, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>AutheticationAll</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, (i - 1) * countInterval + 1, countInterval);

                // 送信、および結果取得
                if (!GetDataByPackage(strReqMsg, ERequest_Itmes.AutheticationAll, ref strResMsg, ref attachFile))
                {
                    // On this return the current window's attachment is not deleted by this
                    // method, because the delete below only runs after a successful request.
                    return false;
                }
                if (File.Exists(attachFile))
                {
                    // The file is removed only after a successful request, before the next
                    // window's name is built.
                    File.Delete(attachFile);
                }
            }
            // True means every AutheticationAll window request was acknowledged.
            return true;
        }


        /// <summary>
        /// アドレス帳インポート
        /// </summary>
        /// <returns></returns>
        public bool GetDataByPackage_AddressAll()
        {
            // 通信メッセージ
            string strReqMsg = "";
            // This follows the same pattern as the AutheticationAll read: a fixed number of
            // windows, no parsing and no try or finally.
            string strResMsg = "";
            // ループ回数
            int DataCount = PACKAGEDATA_COUNT;
            // 通信間隔
            int countInterval = CERT_IN_HDD;
            // 一時ファイル
            string attachFile = "";
            // This uses the same fixed offset window loop for the address book. Nothing is parsed
            // into the model here.
            for (int i = 1; i <= DataCount; i++)
            {
                // 一時ファイル名設定
                attachFile = String.Format(m_DataFolder + "\\AddressAll{0}_{1}.bin", i, m_rnd.Next());

                // Request.XMLを設定
                strReqMsg = String.Format("<AppReqSyncGetPackageData><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><RequestItem>AddressAll</RequestItem><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{2}</Start><Length>{3}</Length></OffsetRange></ObtainCondition><BackUp>On</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword><FileFormat>Csv</FileFormat></AppReqSyncGetPackageData>",
                                                m_AuthKey, m_LockKey, (i - 1) * countInterval + 1, countInterval);

                // 送信、および結果取得
                if (!GetDataByPackage(strReqMsg, ERequest_Itmes.AddressAll, ref strResMsg, ref attachFile))
                {
                    // As in the AutheticationAll loop, a failed request returns before the current
                    // attachment is deleted.
                    return false;
                }
                if (File.Exists(attachFile))
                {
                    File.Delete(attachFile);
                }
            }
            // True means every AddressAll window request was acknowledged.
            return true;
        }



        /// <summary>
        /// インポートのセット
        /// </summary>
        /// <returns>セットが成功成否(True:成功/False;失敗)</returns>
        public bool SetDataByPackage(string _MESSAGE, ERequest_Itmes _RequestItem, ref string _Responce, ref string _ResFile)
        {
            // strReqMsg receives the device's response, not the request, in this method.
            string strReqMsg = null;

            // _MESSAGE is the request XML itself, not a path, despite the variable name. It is
            // passed straight to the request call.
            string strReqMsgFilePath = _MESSAGE;
            // context 0 and timeout 1000 are passed unchanged to m_Req.Request.
            // Fnc_DeleteUser_byPackage uses the same two values.
            int context = 0;
            int timeout = 1000;
            try
            {
                // The log tag is built from the enum name. For example, ERequest_Itmes.ScanSetting
                // gives "SetDataByPackage_ScanSetting_In" here and the matching "_Out" tag after
                // the call.
                myLogger.XmlLog("SetDataByPackage_" + Enum.GetName(typeof(ERequest_Itmes), _RequestItem) + "_In", strReqMsgFilePath);

                // _ResFile is passed to the request call as the attachment path. This method does
                // not reassign or delete that file, so the caller owns it.
                strReqMsg = m_Req.Request("AppReqSyncSetPackageData", context, timeout, strReqMsgFilePath, _ResFile, true);
                // m_Response keeps the last raw response on the instance for other members,
                // alongside the copy returned through _Responce.
                m_Response = strReqMsg;

                // Response結果取得
                _Responce = strReqMsg;

                myLogger.XmlLog("SetDataByPackage_" + Enum.GetName(typeof(ERequest_Itmes), _RequestItem) + "_Out", strReqMsg);

                // 取得結果の判定
                if (CMessageUtility.IsAck(strReqMsg, m_MessageNamespace) == true)
                {
                    // On an acknowledgement m_Fault is not touched and keeps any value from an
                    // earlier call.
                    return true;
                }
                else
                {
                    // The fault is parsed from the same response that was logged above.
                    m_Fault = CMessageUtility.GetFault(strReqMsg, m_MessageNamespace);
                    return false;
                }
            }
            catch (Exception ex)
            {
                // The exception is dropped without a log entry. _Responce keeps whatever was
                // assigned before the exception, or its value from the caller.
                return false;
            }
        }

        /// <summary>
        /// 複数データ一括削除
        /// </summary>
        /// <returns>削除成否(True:成功/False;失敗)</returns>
        public bool DeleteUser_byPackage(ref int executedCount, CUserInfoCollection _UserInfoCollection, bool IsAll = false)
        {
            // wCollection holds copies of the selected users for the batch being built, so
            // clearing it never touches the caller's collection.
            CUserInfoCollection wCollection = null;                                 //登録・削除用
            int Count = 0;                                                          //取得・削除カウント
            int ResultCount = 0;                                                    //実行結果カウント
            // bFunc starts true and turns false once any batch fails. Later batches are still
            // sent.
            bool bFunc = true;                                                      //戻り値
            try
            {
                wCollection = new CUserInfoCollection();                            // 複数ユーザー保持
                for (int i = 0; i < _UserInfoCollection.Count; i++)                 // 複数ユーザー登録・削除
                {
                    // nullデータが入ってこないのが前提
                    if (IsAll)
                    {
                        // With IsAll, every entry is selected whatever its EditFlag is.
                        wCollection.Add(_UserInfoCollection[i].Copy());
                        Count++;
                    }
                    else
                    {
                        // Without IsAll, only entries marked EEditFlag.Delete are sent. Others are
                        // skipped and do not count toward the batch size.
                        if (_UserInfoCollection[i].EditFlag == CEnumDefine.EEditFlag.Delete)
                        {
                            wCollection.Add(_UserInfoCollection[i].Copy());
                            Count++;
                        }
                    }

                    //一回のApp通信の数を超えていたら登録・削除
                    if (Count >= PACKAGEDATA_COUNT)
                    {
                        //SDK送受信オジェクト確保
                        if (!Fnc_DeleteUser_byPackage(ref executedCount, wCollection, IsAll))
                        {
                            // The counter and buffer are reset whether the batch succeeded or not.
                            // For example, with PACKAGEDATA_COUNT 100 and 250 selected entries,
                            // batches of 100, 100 and a final 50 are sent.
                            Count = 0;
                            wCollection.Clear();
                            // executedCount is overwritten by every batch call, so it has to be
                            // added here right away. For example, batches that process 100, 100
                            // and 37 accounts give a total of 237.
                            ResultCount += executedCount;
                            bFunc = false;
                        }
                        else
                        {
                            Count = 0;
                            wCollection.Clear();
                            // On success, executedCount is added in the same way as on failure.
                            ResultCount += executedCount;
                        }
                    }
                }

                //残っていたら実施
                if (wCollection.Count > 0)
                {
                    // This sends whatever is left after the last full batch. With an empty
                    // selection nothing is sent and the total stays 0.
                    if (!Fnc_DeleteUser_byPackage(ref executedCount, wCollection, IsAll))
                    {
                        ResultCount += executedCount;
                        // A failed last batch still adds its partial count before the method
                        // reports false.
                        bFunc = false;
                    }
                    else
                    {
                        ResultCount += executedCount;
                    }
                }

                // 合計したカウントをセット
                executedCount = ResultCount;
            }
            catch (Exception ex)
            {
                // If an exception occurs, executedCount is not replaced by the total and holds
                // whatever the last batch call left in it.
                return false;
            }
            // The total is returned through executedCount, and bFunc is false when any batch
            // failed.
            return bFunc;
        }

        /// <summary>
        /// 複数データ一括削除
        /// </summary>
        /// <returns>削除成否(True:成功/False;失敗)</returns>
        public bool Fnc_DeleteUser_byPackage(ref int executedCount, CUserInfoCollection _UserInfoCollection, bool IsAll = false)
        {
            // パブリックユーザが非サポートである場合は行わない
            if (!isSupportUser())
            {
                // With no user support, nothing is sent and executedCount keeps the caller's
                // value, yet the batch counts as successful.
                return true;
            }

            // 通信メッセージ
            string strReqMsg = null;
            string strResMsg = null;
            // 一時ファイル
            string attachFile = null;

            // countInterval here holds the user count returned by MakeUserPackageData_Citrin, not
            // a window size as in the read methods.
            int countInterval = 0;

            // 処理成功フラグ
            bool bFunc = true;

            // The request object is filled in field by field and then serialized to XML.
            CAppReqSetPackageData ReqData = new CAppReqSetPackageData();
            // The attachment path comes from getAttachFileName. The finally block deletes it on
            // every exit path once the try has been entered.
            attachFile = getAttachFileName("tmppkgdu0");
            string startupLog = CResourceUtility.GetResourceMessage("DeleteUserAuthSettingMsg");
            // TotalCount and startupLog are computed but not used by the code shown here.
            string TotalCount = "/" + System.Convert.ToString(_UserInfoCollection.Count);
            
            try
            {
                ReqData.OperatorInfo.AuthKey = m_AuthKey;
                ReqData.LockKey = m_LockKey;
                // UserAuth as the RequestItem together with OperationEnum.Delete makes this
                // package a user deletion request.
                ReqData.RequestItem = CAppReqSetPackageData.RequestItemEnum.UserAuth;
                ReqData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                ReqData.ReportInfo.Address = this.m_MyAddress;
                ReqData.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                ReqData.Operation = CAppReqSetPackageData.OperationEnum.Delete;
                // The attachment is sent in CSV form, matching the Csv format declared here.
                ReqData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;                      // デバイスコピーは１項目ごとのCSVファイルになる
                ReqData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                // ReportInfo is set to null after its fields are filled in. The values above are
                // therefore not part of the serialized request.
                ReqData.ReportInfo = null;
                // m_FileID is incremented on every request, so each package sent through this
                // instance carries a different FileID.
                m_FileID++;
                ReqData.FileID = m_FileID;

                strReqMsg = CXmlSerializeUtility.GetSerializedXml(ReqData, typeof(CAppReqSetPackageData), m_MessageNamespace);
                // The serializer emits the asynchronous element name. Renaming it turns the
                // message into the synchronous request that is sent below.
                strReqMsg = strReqMsg.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

                // SetHDDStatusInMessageHeader runs after the XML is built. The next step,
                // MakeUserPackageData_Citrin, writes the users into attachFile using the OAP major
                // and minor version and the product name, and its return value is kept as the
                // processed count.
                SetHDDStatusInMessageHeader();

                // メッセージと添付ファイルの作成

                countInterval = CMessageUtility.MakeUserPackageData_Citrin(((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major.ToString(), ((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Minor.ToString(), this.m_ProductName, attachFile, _UserInfoCollection);

                // 処理ログ
                myLogger.XmlLog("DeleteUserAuthSetting_In", strReqMsg);

                // リクエスト送信
                strResMsg = m_Req.Request("AppReqSyncSetPackageData", 0, 1000, strReqMsg, attachFile, true);

                // 処理ログ
                myLogger.XmlLog("DeleteUserAuthSetting_Out", strResMsg);
                // m_Response holds the raw response for other members, as in SetDataByPackage.
                m_Response = strResMsg;

                // Only the attachment path is logged. The file itself is deleted in finally.
                myLogger.log(attachFile, "DeleteUserAuthSetting_AttachmentFile", "");

                if (CMessageUtility.IsAck(strResMsg, m_MessageNamespace) == true)
                {
                    // executedCount is written here only when the package builder reported a
                    // positive count. If it reported zero or less, the caller's value stays as it
                    // was before the call.
                    if (countInterval > 0)
                    {
                        //処理したユーザ数を取得
                        executedCount = countInterval;
                    }
                    //成功ログ
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting") + ":" + GetMessageResource("Delete")), "I");

                    // The finally block deletes the attachment after this return.
                    return true;
                }
                else
                {
                    // m_Fault is replaced on each failed batch and is then read right below for
                    // the per-entry results.
                    m_Fault = CMessageUtility.GetFault(strResMsg, m_MessageNamespace);
                    //失敗ログ
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting") + ":" + GetMessageResource("Delete")), "E");
                    // On a fault the count is rebuilt from the per-entry error list. Only entries
                    // whose code equals "Success", ignoring case, are counted, so a partly failed
                    // batch still reports the accounts that were deleted.
                    executedCount = 0;

                    // A fault with no error list leaves executedCount at 0.
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        // For example, five entries with three "Success" codes give executedCount
                        // 3, and the other two are logged with their IDs.
                        for (int j = 0; j < m_Fault.ErrorList.Count; j++)
                        {
                            // Codes are compared without regard to case. Any code other than
                            // Success is logged with its ID.
                            if (!m_Fault.ErrorList[j].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                //失敗のコードのみログを残す
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[j].ID + ": Code=" + m_Fault.ErrorList[j].SetErrorCode, "E");
                            }
                            else
                            {
                                //成功回数カウント
                                executedCount = executedCount + 1;
                            }
                        }
                    }

                    // false is returned even when some entries succeeded. The caller adds the
                    // partial count and marks the overall result as failed.
                    return false;
                }
            }
            catch (Exception ex)
            {
                //失敗ログ
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting") + ":" + GetMessageResource("Delete")), "E");
                // Any exception resets the count to 0, so a batch that threw adds nothing to the
                // caller's total.
                executedCount = 0;
                return false;
            }
            finally
            {
                if (File.Exists(attachFile))
                {
                    // The attachment is removed on every exit from the try, including the
                    // exception path.
                    File.Delete(attachFile);
                }
            }
        }

        /// <summary>
        /// 認証パーソナル用セット
        /// </summary>
        /// <returns>処理結果(True;成功/False:失敗)</returns>
        public bool RegistUserAuthSetting_byPackage(ref int executedCount, CUserInfoCollection _UserInfoCollection, bool IsAll = false)
        {
            // This is the registration counterpart of DeleteUser_byPackage: the same batching and
            // summing of executedCount, but it sends each batch through
            // Fnc_RegistUserAuthSetting_byPackage.
            CUserInfoCollection wCollection = null;                                 //登録・削除用
            int Count = 0;                                                          //取得・削除カウント
            int ResultCount = 0;                                                    //実行結果カウント
            bool bFunc = true;                                                      //戻り値
            try
            {
                wCollection = new CUserInfoCollection();                            // 複数ユーザー保持
                for (int i = 0; i < _UserInfoCollection.Count; i++)                 // 複数ユーザー登録・削除
                {
                    // nullデータが入ってこないのが前提
                    if (IsAll)
                    {
                        // With IsAll, every entry is copied into the batch whatever its flag is.
                        wCollection.Add(_UserInfoCollection[i].Copy());
                        Count++;
                    }
                    else
                    {
                        // Without IsAll, only entries marked EEditFlag.Edit are sent. Entries
                        // flagged Delete or anything else are skipped.
                        if (_UserInfoCollection[i].EditFlag == CEnumDefine.EEditFlag.Edit)
                        {
                            wCollection.Add(_UserInfoCollection[i].Copy());
                            Count++;
                        }
                    }

                    //一回のApp通信の数を超えていたら登録・削除
                    if (Count >= PACKAGEDATA_COUNT)
                    {
                        //SDK送受信オジェクト確保
                        if (!Fnc_RegistUserAuthSetting_byPackage(ref executedCount, wCollection, IsAll))
                        {
                            // As in the delete path, a failed batch resets the buffer and adds its
                            // count so that the following batches still run.
                            Count = 0;
                            wCollection.Clear();
                            ResultCount = ResultCount + executedCount;
                            bFunc = false;
                        }
                        else
                        {
                            Count = 0;
                            wCollection.Clear();
                            ResultCount = ResultCount + executedCount;
                        }
                    }
                }

                //残っていたら実施
                if (wCollection.Count > 0)
                {
                    // The remainder batch holds fewer than PACKAGEDATA_COUNT entries and is sent
                    // only when it is not empty.
                    if (!Fnc_RegistUserAuthSetting_byPackage(ref executedCount, wCollection, IsAll))
                    {
                        ResultCount = ResultCount + executedCount;
                        bFunc = false;
                    }
                    else
                    {
                        ResultCount = ResultCount + executedCount;
                    }
                }

                // 合計したカウントをセット
                executedCount = ResultCount;
            }
            catch (Exception ex)
            {
                // The catch returns before the IsAll override below, so an exception gives false
                // even when IsAll is set.
                return false;
            }
            //全データ削除のみ認証無し時に結果エラーが返るため、成功を返す
            if (IsAll)
            {
                // The override discards any batch failure recorded in bFunc, but executedCount
                // still holds the summed counts, so partial results remain visible.
                bFunc = true;
            }
            return bFunc;
        }
    }

}
