/*
 * Writes prepared settings to a device as one package run, then waits for the device to report how
 * the run ended. Both write methods, the plain one and the VLAN one, follow the same path. They
 * count the items to send, optionally register licence and authentication settings, and clear the
 * existing entries. They then register DevRptCallBack for the package status and result reports,
 * send the address and authentication packages, start the run and poll. DevRptCallBack runs
 * whenever a report arrives and shares m_ReceivedRptCallback, m_PackageWriteResult,
 * m_CountDownValue and the executed counters with the polling loop. A failing step stores a call
 * name in m_LastErrorApi and returns false, and the finally block tries to remove both callbacks
 * and then drops the request manager.
 */
using System;
using System.IO;

using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.BaseLayer.DevRequest;

using DataObjBulk30B = DRADEVIO.bt.psa.v3.DataObjectV30B;

using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public partial class CBulkCopyWrite : CAbstractMfpAccess
    {
        #region PackageWriteOnlineOnly

        /// <summary>
        /// Runs the non-VLAN package write and returns m_PackageWriteResult, which is true only
        /// when a final report with Success arrives before the wait ends; each earlier failing step
        /// returns false instead. The order is fixed: authentication settings are written and
        /// re-read, existing users, tracks, program keys, groups and addresses are cleared (each
        /// only under its flag), the report callbacks are registered, the packages are sent, and
        /// only then does WriteStartByPackage begin the run whose result is awaited.
        /// </summary>
        private bool WritePackage_ActiveJobChk()
        {
            bool chk = true;

            // Runs before the target counters are summed below, and DevRptCallBack later subtracts
            // reported errors from these same counters.
            updateTargetCount();
            // Each finished stage adds a fixed 3 to the progress value; only the per-item writers
            // and the wait loop use the computed shares.
            m_ProgressValue += 3;
            RaiseProgressEvent(m_ProgressValue);

            // ファイル数カウント
            int bulkCount = this.m_nAbbrTargetCount + this.m_nGroupAbbrTargetCount + this.m_nProgramKeyTargetCount + this.m_nTrackTargetCount + this.m_nUserTargetCount;
            // With nothing to write the run still goes through every stage, and forcing the count
            // to 1 keeps the division below from dividing by zero.
            if (bulkCount <= 0)
            {
                // 書き込むデータがない場合もここまで進む
                bulkCount = 1;
            }
            // The share of the progress bar up to 95 that each item gets, passed to the per-item
            // writers; with the progress value at 6 and 89 items it is (95 - 6) / 89 = 1 per item.
            double progress = (95 - m_ProgressValue) / bulkCount;

            // Stays null until just before the callbacks are registered; the finally block passes
            // it to the callback deletions whatever point the run reached.
            DeviceNetDescription di = null;
            // Cleared only when writing the device authentication setting fails, and later
            // combined with the version check to decide whether user authentication data packages
            // are sent.
            bool bIsAuthChanged = true;

            try
            {
                // Reset to 0 at the start of every run, before any package step.
                this.m_FileID = 0;

                // 保守メニュー　契約情報登録
                if (m_WriteReferLicence)
                {
                    // WEB255は未対応
                    if (!WriteDevicePermanentSetting_ReferLicence())
                    {
                        // Each failure return leaves a call name in m_LastErrorApi for the caller
                        // to report, and nothing written before the failure is undone.
                        m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                        return false;
                    }
                }

                // 3%経過
                m_ProgressValue += 3;
                RaiseProgressEvent(m_ProgressValue);

                // The authentication stage reads the current settings, rejects simple
                // authentication, writes and re-reads them, adjusts the device authentication
                // setting, and clears users and tracks before writing the public user.
                if (m_WriteAuthentication)
                {
                    // 認証系設定読み込み
                    if (!GetDevicePermanentSetting_Authentication())
                    {
                        m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                        return false;
                    }

                    // 調査の結果、現状は複合機認証拡張（外部アプリ認証/強化認証）しか使用できないので、
                    // 機器認証方法/外部アプリ認証設定が簡易認証の場合はエラーを出力し、以後の処理は行わない。
                    // 複合機認証拡張（SOAPI_DeviceAdminSetting：SetMFPAuthenticationExtSetting）
                    if ((this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode) == DataObjBulk30B.Device.UserAuth.CAuthSetting.EAuthModeSimple.None)
                    {
                    }
                    else
                    {
                        // Any simple authentication mode other than None stops the run here; the
                        // conflict message is logged and the stored name is that of the read call.
                        m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                        myLogger.UserLog(GetMessageResource("ConflictAuthMode"), "E");
                        return false;
                    }

                    // 内蔵Web設定読み込み
                    if (!GetDevicePermanentSetting_InternalWebServer())
                    {
                        // The internal web server settings are read before the authentication
                        // write and again after it.
                        m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                        return false;
                    }

                    // 認証本線再チェック
                    DeleteExternalAuthServerList();

                    // 認証局情報登録
                    if (!WriteDevicePermanentSetting_Authentication())
                    {
                        m_LastErrorApi = "WriteDevicePermanentSetting_Authentication";
                        return false;
                    }
                    // 認証系設定読み込み
                    if (!GetDevicePermanentSetting_Authentication())
                    {
                        m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                        return false;
                    }

                    // Both settings are read again after the write, so the conflict check and the
                    // authentication method test below see the values the device now holds.
                    if (!GetDevicePermanentSetting_InternalWebServer())
                    {
                        m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                        return false;
                    }

                    // In the conflict case the device authentication setting is rebuilt from
                    // DeviceDataB02 and written with printer job store mode turned off.
                    if (IsConflictPrinterJobModeAndTrackMode())
                    {
                        // Copy replaces the whole DeviceData setting with the one held in
                        // DeviceDataB02, so the flag cleared on the next line goes out together
                        // with the B02 values.
                        this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                        this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;
                        if (CheckCardTypeMatch_Multiple())
                        {
                            if (!WriteDevicePermanentSetting_AuthDevice())
                            {
                                // 機器認証設定
                                m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                                // A failed write does not stop the run: the name is recorded, the
                                // re-read is skipped, and bIsAuthChanged stays false for the
                                // version test before the user authentication data packages.
                                bIsAuthChanged = false;
                                // ここでは、エラーを返却せず、次の認証方法取得の処理を行う。
                            }
                            else if (!GetDevicePermanentSetting_AuthDevice())
                            {
                                this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                // Only a failed re-read after a successful write aborts the run.
                                return false;
                            }
                        }
                    }
                    else
                    {
                        // ログイン省略モードで実行したとき
                        try
                        {
                            // Only the biometric and card methods rewrite the device
                            // authentication setting here. A null DeviceAuthMethod throws on
                            // Equals, and the empty catch below swallows that and any other
                            // exception from this block, so an exception here never stops the run.
                            if (this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")
                                || this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
                            {
                                if (CheckCardTypeMatch_Multiple())
                                {
                                    if (!WriteDevicePermanentSetting_AuthDevice())
                                    {
                                        // 機器認証設定
                                        m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                                        bIsAuthChanged = false;
                                        // ここでは、エラーを返却せず、次の認証方法取得の処理を行う。
                                    }
                                    else if (!GetDevicePermanentSetting_AuthDevice())
                                    {
                                        this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                        return false;
                                    }
                                }
                            }
                        }
                        catch (Exception)
                        {
                        }
                    }

                    // ユーザー登録
                    if (!DeleteUserAuthSettingAll())
                    {
                        // Users and tracks are cleared before their packages are written later in
                        // this run.
                        m_LastErrorApi = "DeleteUserAuthSettingAll";
                        return false;
                    }
                    // JOBアカウント登録
                    if (!DeleteTrackSettingAll())
                    {
                        m_LastErrorApi = "DeleteTrackSettingAll";
                        return false;
                    }
                    // 公開ユーザ登録
                    if (!WritePublicUser())
                    {
                        m_LastErrorApi = "WritePublicUser";
                        return false;
                    }
                }

                // オンアドレス初期化
                if (m_WriteAddress)
                {
                    // プログラム登録（blank上書き）
                    if (!DeleteProgramKeyAll(chk))
                    {
                        // Program keys, then groups, then addresses are cleared, in that order,
                        // before the address packages are written.
                        m_LastErrorApi = "DeleteProgramKeyAll";
                        return false;
                    }

                    // グループ登録（blank上書き）
                    if (!DeleteGroupAbbrAll(chk))
                    {
                        m_LastErrorApi = "DeleteGroupAbbrAll";
                        return false;
                    }

                    // アドレス初期化（blank上書き）
                    if (!DeleteAbbrAll(chk))
                    {
                        m_LastErrorApi = "DeleteAbbrAll";
                        return false;
                    }
                }

                // The description carries the same converted host address that DevRptCallBack
                // compares incoming reports against.
                di = new DeviceNetDescription();
                di.IPAddress = toIpAddress(m_HostAddress);
                // The flag and the result are cleared before the callbacks are registered, so a
                // final report from an earlier run can neither end this wait nor decide its result.
                this.m_ReceivedRptCallback = false;
                this.m_PackageWriteResult = false;
                // A new request manager is created for every run, and the finally block sets the
                // field back to null.
                this.m_DevReqManager = DRADEVIO.OpenAPISDK.BaseLayer.DevRequest.DevReqManagerFactory.CreateInstance();
                m_DevReqManager.SetCallBackTimeout(600000);
                // The callback port chosen here is kept in m_CurrentCallbackPort, which the
                // finally block passes when removing the callbacks, so it has to match the port
                // used at registration.
                if (m_Req.UseSSL)
                {
                    m_DevReqManager.IsSSL = true;
                    this.m_CurrentCallbackPort = this.m_CallBackPortSsl;
                }
                else
                {
                    m_DevReqManager.IsSSL = false;
                    this.m_CurrentCallbackPort = this.m_CallBackPort;
                }

                //証明書ファイルのパスを設定
                string exePath = Convert.ToString(Path.DirectorySeparatorChar) +
                    "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) +
                    "PSDA";
                // The certificate path is the local application data folder, then DRADEVIO and
                // PSDA, then Systemdata\Data\syoumei.p12.
                string appPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
                appPath += exePath;
                m_DevReqManager.CertificateFile =
                    String.Format(@"{0}\Systemdata\Data\syoumei.p12", appPath);

                //Add コールバック
                m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataStatus", new DevRptHandler(this.DevRptCallBack), di, this.m_CurrentCallbackPort);
                // Both report names go to DevRptCallBack and are registered before any package is
                // sent, so reports sent during the writes and after the start call reach the
                // shared fields.
                m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataResult", new DevRptHandler(this.DevRptCallBack), di, this.m_CurrentCallbackPort);

                // アドレス書込み
                if (m_WriteAddress)
                {
                    // Receives the per-item progress share and the executed counter by reference;
                    // DevRptCallBack later overwrites that counter from the device's result
                    // report.
                    if (!WriteAbbrByPackage(ref m_nAbbrExecutedCount, chk, progress))
                    {
                        m_LastErrorApi = "WriteAbbrByPackage";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    // The group and program key writes take only the flag, so their progress comes
                    // from the fixed steps around them.
                    if (!WriteGroupAbbrByPackage(chk))
                    {
                        m_LastErrorApi = "WriteGroupAbbrByPackage";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    if (!WriteProgramKeyByPackage(chk))
                    {
                        m_LastErrorApi = "WriteProgramKeyByPackage";
                        return false;
                    }

                    if (!WriteAbbrSmimeByPackage(chk))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackage";
                        return false;
                    }

                    if (!WriteProgramKeySmimeByPackage(chk))
                    {
                        m_LastErrorApi = "WriteUserByPackage";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);
                }

                //アドレス、認証設定共通
                if (m_WriteAuthentication)
                {
                    // DevAccessControlShutdownWebは、Packageデータに対応していない為、個別処理

                    // JOBアカウント書込み
                    if (!WriteTrackByPackage(ref this.m_nTrackExecutedCount, progress))
                    {
                        m_LastErrorApi = "WriteTrackByPackage";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    // ユーザ情報書込み
                    if (!WriteUserByPackage(ref this.m_nUserExecutedCount, progress))
                    {
                        m_LastErrorApi = "WriteUserByPackage";
                        return false;
                    }

                    // The single | evaluates IsOverVersionCommon(5, 5) even when bIsAuthChanged is
                    // already true, and the authentication data packages are sent when either is
                    // true.
                    if (bIsAuthChanged | IsOverVersionCommon(5, 5))
                    {
                        // CheckCardTypeMatch_Multiple gates only the first authentication data
                        // write; the second depends only on the version and the three-way setting.
                        if (CheckCardTypeMatch_Multiple())
                        {
                            if (!WriteUserAuthDataByPackage())
                            {
                                m_LastErrorApi = "WriteUserByPackage";
                                return false;
                            }
                        }

                        bool bThreeWayFunction = this.m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;
                        // The & operator evaluates both sides, and the second authentication data
                        // package is sent only when the major version is at least 5 and the
                        // three-way function setting is on.
                        if ((((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major >= 5) & bThreeWayFunction)
                        {
                            if (!WriteUserAuthDataByPackageWithAuthData2())
                            {
                                m_LastErrorApi = "WriteUserByPackage";
                                return false;
                            }
                        }
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);
                }

                //アドレス帳または認証送信
                if (!WriteStartByPackage(chk))
                {
                    // Starts the device-side run for all sent packages; its outcome arrives later
                    // as a DevRptSetPackageDataResult report handled by DevRptCallBack.
                    m_LastErrorApi = "WriteStartByPackage";
                    return false;
                }


                //*****「DevRptSetPackageDataResult」イベント発生待ち*****
                int waitTime = 7200;
                // The share of the bar up to 98 added on each wait tick; at a progress value of 50
                // that is (98 - 50) / 7200, about 0.0067 per tick.
                progress = (98 - m_ProgressValue) / waitTime;

                // m_CountDownValue counts idle ticks. At 3 s per tick, no status reports means a
                // timeout after about 100 × 3 = 300 s, while each status report resets it to 100.
                // The loop bound of 7200 ticks caps the whole wait at about 21600 s.
                m_CountDownValue = 100;
                for (int i = 1; i <= waitTime; i++)
                {
                    // Set by DevRptCallBack only when the report for the last file arrives,
                    // together with m_PackageWriteResult.
                    if (this.m_ReceivedRptCallback == true)
                    {
                        break;
                    }

                    this.m_ProgressValue += progress;
                    RaiseProgressEvent(m_ProgressValue);

                    m_CountDownValue = m_CountDownValue - 1;

                    // Reached when 100 ticks in a row pass without a status report.
                    if (m_CountDownValue <= 0)
                    {
                        // 進捗表示欄に書き込んではまだ駄目らしい
                        myLogger.UserLog(GetMessageResource("TimeoutError") + " Port:" + m_CurrentCallbackPort.ToString(), "E");
                        // On timeout the loop ends, and the method returns m_PackageWriteResult,
                        // which stays false when no final report arrived.
                        break;
                    }
                    // 処理中断抑止
                    System.Threading.Thread.Sleep(3000);

                }
                // Whether the loop ended through the flag or through the timeout, the value
                // returned is the one DevRptCallBack left in m_PackageWriteResult.
                return m_PackageWriteResult;
            }
            catch (System.Exception ex)
            {
                // Any exception after a step has started is logged, m_LastErrorApi names this
                // method, and false is returned.
                m_LastErrorApi = "WritePackage_ActiveJobChk";
                // Only the exception message is logged, and the finally block still removes the
                // callbacks.
                myLogger.UserLog(ex.Message, "E");
                return false;
            }
            finally
            {
                // Runs on every return path, including early failures, and any exception from
                // removing the callbacks is swallowed so that it cannot replace the method's
                // result.
                try
                {
                    // 機器からは上り続けるかもしれないので、Delの例外は画面までは上げない
                    if (this.m_DevReqManager != null)
                    {
                        try
                        {
                            //Del コールバック
                            m_DevReqManager.DelDevReqCallback(
                                "DevRptSetPackageDataStatus", di, this.m_CurrentCallbackPort);
                            m_DevReqManager.DelDevReqCallback(
                                "DevRptSetPackageDataResult", di, this.m_CurrentCallbackPort);

                        }
                        catch (System.Exception)
                        {
                        }
                    }
                }
                catch (System.Exception)
                {
                }
                // Cleared after the removal attempt, so the next run always starts with a new
                // manager.
                this.m_DevReqManager = null;
            }
        }
        /// <summary>
        /// Runs the VLAN package write with the same sequence, waiting rules and result as
        /// WritePackage_ActiveJobChk, but through the VLAN counterparts of each call. It has no
        /// internal web server read, no track deletion and no track package, and in the
        /// authentication stage the fixed progress step comes before the user write. It uses the
        /// same report fields, the same request manager field and the same DevRptCallBack as the
        /// non-VLAN method, so starting either one resets the state the other waits on.
        /// </summary>
        private bool WritePackage_ActiveJobChkVLAN()
        {
            bool chk = true;

            updateTargetCount();
            this.m_ProgressValue += 3;
            RaiseProgressEvent(m_ProgressValue);

            // ファイル数カウント
            int bulkCount = this.m_nAbbrTargetCount + this.m_nGroupAbbrTargetCount + this.m_nProgramKeyTargetCount + this.m_nTrackTargetCount + this.m_nUserTargetCount;
            if (bulkCount <= 0)
            {
                // 書き込むデータがない場合もここまで進む
                bulkCount = 1;
            }
            // The per-item share up to 95; with the progress value at 6 and 89 items it is 1 per
            // item, the same as in the non-VLAN method.
            double progress = (95 - this.m_ProgressValue) / bulkCount;

            DeviceNetDescription di = null;
            // Cleared only when the VLAN device authentication write fails, and later used in the
            // test before the user authentication data packages.
            bool bIsAuthChanged = true;

            try
            {
                m_FileID = 0;

                // 保守メニュー　契約情報登録
                if (m_WriteReferLicence)
                {
                    // WEB255は未対応
                    if (!WriteDevicePermanentSetting_ReferLicence())
                    {
                        m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                        return false;
                    }
                }

                // 3%経過
                this.m_ProgressValue += 3;
                RaiseProgressEvent(m_ProgressValue);

                if (m_WriteAuthentication)
                {
                    // 認証系設定読み込み
                    if (!GetDevicePermanentSetting_AuthenticationVLAN())
                    {
                        // The stored names in this method carry the VLAN suffix of the call that
                        // failed.
                        m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                        return false;
                    }

                    // 調査の結果、現状は複合機認証拡張（外部アプリ認証/強化認証）しか使用できないので、
                    // 機器認証方法/外部アプリ認証設定が簡易認証の場合はエラーを出力し、以後の処理は行わない。
                    // 複合機認証拡張（SOAPI_DeviceAdminSetting：SetMFPAuthenticationExtSetting）
                    if ((this.m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode) == DataObjBulk30B.Device.UserAuth.CAuthSetting.EAuthModeSimple.None)
                    {
                    }
                    else
                    {
                        // Any simple authentication mode other than None ends the VLAN run here,
                        // after the conflict message is logged.
                        this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                        this.myLogger.UserLog(GetMessageResource("ConflictAuthMode"), "E");
                        return false;
                    }

                    // 認証本線再チェック
                    this.DeleteExternalAuthServerListVLAN();

                    // 認証局情報登録
                    if (!this.WriteDevicePermanentSetting_AuthenticationVLAN())
                    {
                        // The authentication write here is followed by one re-read, with no
                        // internal web server read before or after it.
                        this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthenticationVLAN";
                        return false;
                    }
                    // 認証系設定読み込み
                    if (!this.GetDevicePermanentSetting_AuthenticationVLAN())
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                        return false;
                    }

                    // As in the non-VLAN method, the conflict case writes the B02 device
                    // authentication setting with printer job store mode turned off.
                    if (IsConflictPrinterJobModeAndTrackMode())
                    {
                        this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                        this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;
                        if (CheckCardTypeMatch_Multiple())
                        {
                            if (!this.WriteDevicePermanentSetting_AuthDeviceVLAN())
                            {
                                // 機器認証設定
                                this.m_LastErrorApi = "WriteDevicePermanentSetting_AuthDeviceVLAN";
                                // A failed VLAN write is recorded but not returned, and it leaves
                                // bIsAuthChanged false for the later version test.
                                bIsAuthChanged = false;
                                // ここでは、エラーを返却せず、次の認証方法取得の処理を行う。
                            }
                            else if (!this.GetDevicePermanentSetting_AuthDeviceVLAN())
                            {
                                this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDeviceVLAN";
                                return false;
                            }
                        }
                    }
                    else
                    {
                        // 実機テストで判明した問題
                        // ログイン省略モードで実行したとき
                        try
                        {
                            // Exceptions in this block, including one from a null
                            // DeviceAuthMethod, are swallowed by the empty catch below.
                            if (this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")
                                || this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
                            {
                                if (CheckCardTypeMatch_Multiple())
                                {
                                    if (!WriteDevicePermanentSetting_AuthDeviceVLAN())
                                    {
                                        // 機器認証設定
                                        m_LastErrorApi = "WriteDevicePermanentSetting_AuthDeviceVLAN";
                                        bIsAuthChanged = false;
                                        // ここでは、エラーを返却せず、次の認証方法取得の処理を行う。
                                    }
                                    else if (!GetDevicePermanentSetting_AuthDeviceVLAN())
                                    {
                                        this.m_LastErrorApi = "GetDevicePermanentSetting_AuthDeviceVLAN";
                                        return false;
                                    }

                                }
                            }
                        }
                        catch (Exception)
                        {
                        }
                    }

                    // ユーザー登録
                    if (!this.DeleteUserAuthSettingAllVLAN())
                    {
                        // Users are cleared here, but there is no track clearing step in the VLAN
                        // sequence.
                        this.m_LastErrorApi = "DeleteUserAuthSettingAllVLAN";
                        return false;
                    }
                    // 公開ユーザ登録
                    if (!WritePublicUserVLAN())
                    {
                        m_LastErrorApi = "WritePublicUserVLAN";
                        return false;
                    }

                }

                // オンアドレス初期化
                if (m_WriteAddress)
                {
                    // プログラム登録（blank上書き）
                    if (!DeleteProgramKeyAllVLAN(chk))
                    {
                        // The same clearing order as the non-VLAN method: program keys, then
                        // groups, then addresses.
                        m_LastErrorApi = "DeleteProgramKeyAllVLAN";
                        return false;
                    }
                    // グループ登録（blank上書き）
                    if (!DeleteGroupAbbrAllVLAN(chk))
                    {
                        m_LastErrorApi = "DeleteGroupAbbrAllVLAN";
                        return false;
                    }
                    // アドレス初期化（blank上書き）
                    if (!DeleteAbbrAllVLAN(chk))
                    {
                        m_LastErrorApi = "DeleteAbbrAllVLAN";
                        return false;
                    }
                }

                // Built from the same converted host address that DevRptCallBack compares reports
                // against.
                di = new DeviceNetDescription();
                di.IPAddress = toIpAddress(m_HostAddress);
                // The flag and the result are cleared before the callbacks are registered, so a
                // final report from an earlier run can neither end this wait nor decide its result.
                m_ReceivedRptCallback = false;
                m_PackageWriteResult = false;
                // The factory is called by its short name through the using directive for
                // DevRequest, the same factory the non-VLAN method names in full.
                m_DevReqManager = DevReqManagerFactory.CreateInstance();
                m_DevReqManager.SetCallBackTimeout(600000);
                // ルーチン対応用変更
                if (m_Req.UseSSL)
                {
                    m_DevReqManager.IsSSL = true;
                    // The chosen port must stay the same until the finally block removes the
                    // callbacks with it.
                    m_CurrentCallbackPort = m_CallBackPortSsl;
                }
                else
                {
                    m_DevReqManager.IsSSL = false;
                    m_CurrentCallbackPort = m_CallBackPort;
                }

                //証明書ファイルのパスを設定
                string exePath = Convert.ToString(Path.DirectorySeparatorChar) +
                    "DRADEVIO" + Convert.ToString(Path.DirectorySeparatorChar) +
                    "PSDA";
                string appPath = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
                appPath += exePath;
                m_DevReqManager.CertificateFile =
                    String.Format(@"{0}\Systemdata\Data\syoumei.p12", appPath);

                //Add コールバック
                m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataStatus", new DevRptHandler(this.DevRptCallBack), di, m_CurrentCallbackPort);
                // Registered before any VLAN package is sent, so reports about the writes and
                // about the start reach DevRptCallBack.
                m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataResult", new DevRptHandler(this.DevRptCallBack), di, m_CurrentCallbackPort);

                // アドレス書込み
                if (m_WriteAddress)
                {
                    // Receives the progress share and the executed counter by reference, and
                    // DevRptCallBack later overwrites that counter from the reported error count.
                    if (!WriteAbbrByPackageVLAN(ref m_nAbbrExecutedCount, chk, progress))
                    {
                        m_LastErrorApi = "WriteAbbrByPackageVLAN";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    if (!WriteGroupAbbrByPackageVLAN(chk))
                    {
                        m_LastErrorApi = "WriteGroupAbbrByPackageVLAN";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);

                    if (!WriteProgramKeyByPackageVLAN(chk))
                    {
                        m_LastErrorApi = "WriteProgramKeyByPackageVLAN";
                        return false;
                    }

                    if (!WriteAbbrSmimeByPackageVLAN(chk))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeByPackageVLAN";
                        return false;
                    }

                    if (!WriteProgramKeySmimeByPackageVLAN(chk))
                    {
                        m_LastErrorApi = "WriteUserByPackageVLAN";
                        return false;
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);
                }

                //アドレス、認証設定共通
                if (m_WriteAuthentication)
                {
                    // DevAccessControlShutdownWebは、Packageデータに対応していない為、個別処理

                    this.m_ProgressValue += 3;
                    // This fixed step comes before the user write because the VLAN sequence has no
                    // track write.
                    RaiseProgressEvent(m_ProgressValue);

                    // ユーザ情報書込み
                    if (!this.WriteUserByPackageVLAN(ref m_nUserExecutedCount, progress))
                    {
                        m_LastErrorApi = "WriteUserByPackageVLAN";
                        return false;
                    }

                    // Both sides of | are evaluated, and the authentication data packages go out
                    // when either is true.
                    if (bIsAuthChanged | IsOverVersionCommon(5, 5))
                    {
                        if (CheckCardTypeMatch_Multiple())
                        {
                            if (!WriteUserAuthDataByPackageVLAN())
                            {
                                m_LastErrorApi = "WriteUserByPackageVLAN";
                                return false;
                            }
                        }

                        bool bThreeWayFunction = this.m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;
                        // & evaluates both operands, and both the major version of at least 5 and
                        // the three-way setting are needed for the second package.
                        if ((((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major >= 5) & bThreeWayFunction)
                        {
                            if (!WriteUserAuthDataByPackageWithAuthData2VLAN())
                            {
                                m_LastErrorApi = "WriteUserByPackageVLAN";
                                return false;
                            }
                        }
                    }

                    this.m_ProgressValue += 3;
                    RaiseProgressEvent(m_ProgressValue);
                }

                //アドレス帳または認証送信
                if (!WriteStartByPackageVLAN(chk))
                {
                    // Starts the device-side run; the final result arrives as a report to
                    // DevRptCallBack.
                    m_LastErrorApi = "WriteStartByPackageVLAN";
                    return false;
                }


                //*****「DevRptSetPackageDataResult」イベント発生待ち*****
                int waitTime = 7200;
                // The per-tick share up to 98, spread over the 7200-tick limit.
                progress = (98 - this.m_ProgressValue) / waitTime;

                // As in the non-VLAN method, 100 idle ticks of 3 s, about 300 s, without a status
                // report end the wait, and each status report restarts the count.
                m_CountDownValue = 100;
                for (int i = 1; i <= waitTime; i++)
                {
                    // Set by DevRptCallBack when the report for the last file arrives.
                    if (m_ReceivedRptCallback == true)
                    {
                        break;
                    }

                    this.m_ProgressValue += progress;

                    RaiseProgressEvent(m_ProgressValue);

                    m_CountDownValue = m_CountDownValue - 1;

                    if (m_CountDownValue <= 0)
                    {
                        // 進捗表示欄に書き込んではまだ駄目らしい
                        myLogger.UserLog(GetMessageResource("TimeoutError") + " Port:" + m_CurrentCallbackPort.ToString(), "E");
                        // On timeout the loop ends, and the method returns m_PackageWriteResult,
                        // which stays false when no final report arrived.
                        break;
                    }
                    // 処理中断抑止
                    System.Threading.Thread.Sleep(3000);

                }
                // Returns whatever m_PackageWriteResult holds when the loop ends, which is false
                // if no final report came.
                return m_PackageWriteResult;
            }
            catch (System.Exception ex)
            {
                // Any exception after a step has started is logged, m_LastErrorApi names this
                // method, and false is returned.
                m_LastErrorApi = "WritePackage_ActiveJobChkVLAN";
                // Logs only the exception message before returning false.
                myLogger.UserLog(ex.Message, "E");
                return false;
            }
            finally
            {
                // Runs on every exit path, and exceptions from removing the callbacks are
                // swallowed.
                try
                {
                    // 機器からは上り続けるかもしれないので、Delの例外は画面までは上げない
                    if (m_DevReqManager != null)
                    {
                        try
                        {
                            //Del コールバック
                            m_DevReqManager.DelDevReqCallback(
                                "DevRptSetPackageDataStatus", di, m_CurrentCallbackPort);

                            m_DevReqManager.DelDevReqCallback(
                                "DevRptSetPackageDataResult", di, m_CurrentCallbackPort);
                        }
                        catch (System.Exception)
                        {
                        }
                    }
                }
                catch (System.Exception)
                {
                }
                // Cleared so that the next run creates a new manager.
                m_DevReqManager = null;
            }
        }

        /// <summary>
        /// Handles both registered report kinds for both write methods. Reports from other
        /// addresses are ignored. A result report for FILEID_LAST sets the final flag and result.
        /// Other result reports log per-item errors and set executed counters. Status reports
        /// restart the wait countdown, and exceptions are logged here rather than passed to the
        /// caller.
        /// </summary>
        private void DevRptCallBack(object sender, DevReqCallbackArg e)
        {
            // A placeholder that is replaced by the parsed report whenever a result report is
            // handled.
            CDevRptSetPackageDataResult resRpt = new CDevRptSetPackageDataResult();
            int iErrCount = 0;

            try
            {
                // Uses the same address conversion that built the DeviceNetDescription at
                // registration, so only reports from this run's device are handled.
                if (e.DeviceInfo.IPAddress.Equals(toIpAddress(m_HostAddress)) == true)
                {
                    if (e.OpenAPIMsgName.Equals("DevRptSetPackageDataResult"))
                    {
                        // The report XML is parsed with m_MessageNamespace into a typed result
                        // holding the file ID, the request item and the per-entry errors.
                        resRpt = CMessageUtility.SetDevRptSetPackageDataResult(e.OpenAPIMessage.OuterXml, m_MessageNamespace);

                        // Only the report for the last file ends the wait; reports for earlier
                        // files only log and update counters.
                        if (resRpt.FileID == FILEID_LAST)
                        {
                            // 最後に来るレスポンスで終了判定する
                            m_ReceivedRptCallback = true;
                            // Only a Success result makes the run succeed, and any other result
                            // overwrites the value with false.
                            if (resRpt.ResultInfo.Result == CResultInfo.ResultEnum.Success)
                            {
                                m_PackageWriteResult = true;
                            }
                            else
                            {
                                m_PackageWriteResult = false;
                            }
                            // The return skips the per-item logging below, so the last file's
                            // report is not counted against any item.
                            return;
                        }

                        string logKind;
                        // エラーが起きた場合、ログは出力済みであるので、実行結果のみ画面に表示する
                        if (resRpt.ResultInfo.Result == CResultInfo.ResultEnum.Success)
                        {
                            logKind = "I";
                        }
                        else
                        {
                            logKind = "E";
                        }

                        // Each case logs a summary for its item and one error line per failed
                        // entry; only some cases also update executed counters.
                        switch (resRpt.RequestItem)
                        {
                            case CDevRptSetPackageDataResult.RequestItemEnum.Abbr:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("Abbr")), logKind);

                                // A null error list counts as zero errors, so the executed count
                                // equals the target count.
                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        // The resource text gets the entry ID as argument 0, and
                                        // the appended "({1})" shows the device's error code.
                                        myLogger.UserLog(String.Format(GetMessageResource("RegistAbbr") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }
                                // Overwrites the counter the writer updated by reference; for
                                // example, 120 targets with 3 listed errors give 117.
                                m_nAbbrExecutedCount = this.m_nAbbrTargetCount - iErrCount;

                                break;

                            // S/MIME address results are logged but change no executed counter.
                            case CDevRptSetPackageDataResult.RequestItemEnum.AbbrSmime:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("AbbrSmime")), logKind);
                                //ID必須

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("WriteAbbrSmime") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }

                                break;

                            // Biometric and card authentication data results use the same resource
                            // texts and change no executed counter.
                            case CDevRptSetPackageDataResult.RequestItemEnum.BiometricAuthData:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("UserAuthData")), logKind);

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("SetUserAuthData") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }

                                break;

                            // Handled exactly like the biometric case above, with the same
                            // messages.
                            case CDevRptSetPackageDataResult.RequestItemEnum.CardAuthData:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("UserAuthData")), logKind);

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("SetUserAuthData") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }

                                break;

                            case CDevRptSetPackageDataResult.RequestItemEnum.GroupAbbr:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("GroupAbbr")), logKind);

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("RegistGroupAbbr") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }
                                // Groups executed are the group target minus the listed errors.
                                m_nGroupAbbrExecutedCount = this.m_nGroupAbbrTargetCount - iErrCount;
                                break;

                            case CDevRptSetPackageDataResult.RequestItemEnum.ProgramKey:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("ProgramKey")), logKind);

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("RegistProgramKey") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }
                                // Program keys executed are the program key target minus the
                                // listed errors.
                                m_nProgramKeyExecutedCount = this.m_nProgramKeyTargetCount - iErrCount;
                                break;

                            // S/MIME program key results are logged only, with no counter update.
                            case CDevRptSetPackageDataResult.RequestItemEnum.ProgramSmime:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("ProgramKeySmime")), logKind);
                                //ID必須

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("WriteProgramKeySmime") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }

                                break;

                            case CDevRptSetPackageDataResult.RequestItemEnum.Track:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("TrackSetting")), logKind);

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("RegistTrackSetting") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }
                                // Tracks executed are the track target minus the listed errors.
                                m_nTrackExecutedCount = this.m_nTrackTargetCount - iErrCount;
                                break;

                            case CDevRptSetPackageDataResult.RequestItemEnum.UserAuth:
                                myLogger.UserLog(String.Format(GetMessageResource("SetPackageDataResult"), GetMessageResource("UserSetting")), logKind);

                                if (resRpt.ResultInfo.SetErrorList == null)
                                {
                                    iErrCount = 0;
                                }
                                else
                                {
                                    iErrCount = resRpt.ResultInfo.SetErrorList.Length;
                                    foreach (CSetErrorInfo setErrorInfo in resRpt.ResultInfo.SetErrorList)
                                    {
                                        myLogger.UserLog(String.Format(GetMessageResource("RegistUserAuthSetting") + "({1})", setErrorInfo.ID, setErrorInfo.SetErrorCode), "E");
                                    }
                                }
                                // Users executed are the user target minus the listed errors.
                                m_nUserExecutedCount = this.m_nUserTargetCount - iErrCount;
                                break;

                            // Any other request item is ignored without logging.
                            default:
                                break;
                        }
                    }
                    else if (e.OpenAPIMsgName.Equals("DevRptSetPackageDataStatus"))
                    {
                        // A status report restarts the 100-tick countdown, giving the polling loop
                        // about another 300 s before it times out.
                        m_CountDownValue = 100;
                    }
                }
            }
            catch (System.Exception ex)
            {
                // The full exception text is logged and nothing is thrown back, so the final flag
                // stays unset and the wait ends by timeout unless a later final report arrives.
                myLogger.UserLog("DevRptCallBackException" + ex.ToString(), "E");
            }
        }
        #endregion

    }
}
