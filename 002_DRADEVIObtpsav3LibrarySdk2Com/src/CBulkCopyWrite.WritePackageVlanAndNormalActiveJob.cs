/*
 * Copies address book and authentication data to a device by one of three routes. WritePackageVLAN
 * stages the data with package calls, starts the write, and then polls fields that the registered
 * device report callbacks can set until a result arrives or a countdown runs out.
 * WriteNormal_ActiveJobChk and its VLAN twin write each item with direct calls and finish when the
 * last call returns. All three share the class's progress value, the target and executed counters,
 * m_Device's DeviceData and DeviceDataB02, and m_LastErrorApi, which names the failing step
 * whenever false is returned. Each refreshes its target counts and spreads the progress left below
 * 95 across them before writing, with deletes always placed ahead of the matching writes.
 */
using System;
using System.ComponentModel;
using System.Threading;

using System.Net;


using DRADEVIO.OpenAPISDK.BaseLayer;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.BaseLayer.DevRequest;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box;
using DataObjectConstGlossary = DRADEVIO.bt.psa.v2.DataObject.CConstGlossary;
using CAppOption = DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption;
using System.Net.Sockets;



namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// Sdk2ComLibクラス
    /// </summary>
    public partial class CBulkCopyWrite : CAbstractMfpAccess
    {
        //----------------------------------
        /// <summary>
        /// アドレス帳／認証情報（パッケージ同報）
        /// </summary>
        /// <returns></returns>
        private bool WritePackageVLAN()
        {
            // Every delete and package write below receives this false value; the two direct-write
            // methods pass true instead.
            bool localFlag = false;

            // Runs before the target counts are summed below, and moves progress by a fixed 3
            // before any device work.
            updateTargetCount();
            m_ProgressValue = m_ProgressValue + 3;
            RaiseProgressEvent(m_ProgressValue);

            // The lock is requested for every operation type except VLANCase.Option. A failed lock
            // returns false before the try block is entered, so the callback cleanup in finally
            // does not run for it.
            if (m_eTypeOfOperation != CDevice.VLANCase.Option)
            {
                if (!EnterDeviceLock())
                {
                    m_LastErrorApi = "EnterDeviceLockVLAN";
                    return false;
                }
            }
            // Set after either branch, including the Option case, where no lock call is made.
            m_DeviceLocked = true;

            

            // Five counts are summed here; the direct-write methods also add
            // m_nUserAuthDataTargetCount.
            int nTargetSum = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount;
            // Clamping to 1 keeps the division below from dividing by zero or by a negative sum.
            if(nTargetSum <= 0)
            {
                nTargetSum = 1;
            }
            // m_ProgressValue must be a double, since it later takes m_ProgressValue + dRate, so
            // this is floating division. For example, at progress 3 with 46 targets, dRate = 92 /
            // 46 = 2.0. This per-item share goes to the abbreviation and user package writes.
            double dRate = ( 95 - m_ProgressValue ) / nTargetSum;


            // Declared outside the try so that finally can pass it to DelDevReqCallback. It is
            // still null if the try exits before the description is created.
            DeviceNetDescription deviceNetDescription = null;
            // Cleared only when an auth device write fails. Together with IsOverVersionCommon(5,
            // 5), it later decides whether user auth data is written.
            bool bSdkPrg = true;
            try
            {
                m_FileID = 0;

                #region  ステップ1

                // The licence setting is written only when its flag is set, and before anything
                // else in the try; a failure returns false and finally still runs.
                if(m_WriteReferLicence == true)
                {
                    if (!WriteDevicePermanentSetting_ReferLicence())
                    {
                        m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                        return false;
                    }
                }


                m_ProgressValue = m_ProgressValue + 3;
                RaiseProgressEvent(m_ProgressValue);

                #endregion




                // Authentication settings are replaced before any address data is deleted. Every
                // failing call in this block returns false, except the auth device write, which
                // only clears bSdkPrg.
                if (m_WriteAuthentication == true)
                {

                    // The mode check below reads m_Device.DeviceDataB02, so this read must come
                    // first.
                    if (!GetDevicePermanentSetting_AuthenticationVLAN())
                    {
                        m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                        return false;
                    }

                    //認証種別あり変更不可
                    if (CAuthSetting.EAuthModeSimple.Disabled != m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode)
                    {
                        // Any simple authentication mode other than Disabled stops the copy. The
                        // conflict is logged and false is returned before any authentication
                        // setting is written.
                        m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                        myLogger.UserLog(GetMessageResource("ConflictAuthMode"), "E");
                        return false;
                    }

                    // Its result is ignored, so a failed deletion does not stop the write that
                    // follows.
                    DeleteExternalAuthServerListVLAN();
                    if (!WriteDevicePermanentSetting_AuthenticationVLAN())
                    {
                        m_LastErrorApi = "WriteDevicePermanentSetting_AuthenticationVLAN";
                        return false;
                    }
                    // Read back after the write, so the steps below work from the device's
                    // settings as they now stand.
                    if (!GetDevicePermanentSetting_AuthenticationVLAN())
                    {
                        m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                        return false;
                    }

                    // When printer job store mode conflicts with track mode, the auth device
                    // setting in DeviceData is replaced with the one from DeviceDataB02.
                    // IsPrinterJobStoreMode is then turned off on it, and that setting is the one
                    // written.
                    if (true == IsConflictPrinterJobModeAndTrackMode())
                    {
                        m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                        m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;

                        // When the card type check fails, the auth device write is skipped
                        // entirely and bSdkPrg stays true.
                        if (true == CheckCardTypeMatch_Multiple())
                        {
                            if (!WriteDevicePermanentSetting_AuthDeviceVLAN())
                            {
                                m_LastErrorApi = "WriteDevicePermanentSetting_AuthDeviceVLAN";
                                // A failed write is not fatal here. It only clears bSdkPrg, which
                                // can later skip the user auth data upload unless the version
                                // check passes.
                                bSdkPrg = false;
                            }
                            else
                            {
                                // A failed read-back after a successful write, by contrast, ends
                                // the method with false.
                                if (!GetDevicePermanentSetting_AuthDeviceVLAN())
                                {
                                    m_LastErrorApi = "GetDevicePermanentSetting_AuthDeviceVLAN";
                                    return false;
                                }
                            }
                        }
                    }
                    else
                    {
                        // Any exception in this branch is swallowed, for example a
                        // NullReferenceException when DeviceAuthMethod is null, and the method
                        // carries on with the user deletion.
                        try
                        {
                            // Only the exact strings "BiometricAuth" and "CardAuth" lead to the
                            // auth device write, because Equals compares case-sensitively; every
                            // other method leaves the setting untouched.
                            if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") ||
                                m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
                            {
                                if (true == CheckCardTypeMatch_Multiple())
                                {
                                    if (!WriteDevicePermanentSetting_AuthDeviceVLAN())
                                    {
                                        m_LastErrorApi = "WriteDevicePermanentSetting_AuthDeviceVLAN";
                                        bSdkPrg = false;
                                    }
                                    else
                                    {
                                        if (!GetDevicePermanentSetting_AuthDeviceVLAN())
                                        {
                                            m_LastErrorApi = "GetDevicePermanentSetting_AuthDeviceVLAN";
                                            return false;
                                        }
                                    }
                                }
                            }
                        }
                        catch (Exception) { }
                    }

                    // All per-user auth settings are removed before the public user is written;
                    // either failure returns false.
                    if (!DeleteUserAuthSettingAllVLAN())
                    {
                        m_LastErrorApi = "DeleteUserAuthSettingAllVLAN";
                        return false;
                    }

                    if (!WritePublicUserVLAN())
                    {
                        m_LastErrorApi = "WritePublicUserVLAN";
                        return false;
                    }
                }



                // Deletion runs in the order program keys, groups, abbreviations, which is the
                // reverse of the write order used later.
                if (m_WriteAddress == true)
                {
                    if (!DeleteProgramKeyAllVLAN(localFlag))
                    {
                        m_LastErrorApi = "DeleteProgramKeyAllVLAN";
                        return false;
                    }
                    if (!DeleteGroupAbbrAllVLAN(localFlag))
                    {
                        m_LastErrorApi = "DeleteGroupAbbrAllVLAN";
                        return false;
                    }
                    if (!DeleteAbbrAllVLAN(localFlag))
                    {
                        m_LastErrorApi = "DeleteAbbrAllVLAN";
                        return false;
                    }
                }

                // Passed with each callback registration and again on removal in finally; the
                // address comes from m_HostAddress.
                deviceNetDescription = new DeviceNetDescription();
                deviceNetDescription.IPAddress = toIpAddress(m_HostAddress);

                //--------------------------------------
                m_ReceivedRptCallback = false;
                // Both flags are reset before the callbacks are registered, so the wait loop and
                // the final return cannot read values left over from an earlier run.
                m_PackageWriteResult = false;

                // A new manager is created for each run and set to null in finally.
                m_DevReqManager = DevReqManagerFactory.CreateInstance();
                m_DevReqManager.SetCallBackTimeout(600000); //SSLだとかなり遅くなるので

                // The SSL choice sets both the manager's mode and m_CurrentCallbackPort. That port
                // is reused for removal in finally and in the timeout log.
                if (m_Req.UseSSL == true)
                {
                    m_DevReqManager.IsSSL = true;
                    m_CurrentCallbackPort = m_CallBackPortSsl;
                }
                else
                {
                    m_DevReqManager.IsSSL = false;
                    m_CurrentCallbackPort = m_CallBackPort;
                }

                // Builds the certificate path under the local application data folder. On Windows
                // this gives <LocalAppData>\DRADEVIO\PSDA\Systemdata\Data\syoumei.p12.
                string strAdding = System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "DRADEVIO" + System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "PSDA";
                string dirDocument = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
                dirDocument = dirDocument + strAdding;

                m_DevReqManager.CertificateFile = string.Format("{0}" + "\\Systemdata\\Data\\syoumei.p12", dirDocument);

                
                // Status and result reports both go to DevRptCallBack on the same port. They are
                // registered before WriteStartByPackageVLAN, so reports about that write already
                // have a handler.
                m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataStatus", new DevRptHandler(DevRptCallBack), deviceNetDescription, m_CurrentCallbackPort);
                m_DevReqManager.AddDevReqCallback("DevRptSetPackageDataResult", new DevRptHandler(DevRptCallBack), deviceNetDescription, m_CurrentCallbackPort);
                //--------------------------------------

                #region  ステップ2

                if (m_WriteAddress == true)
                {
                    #region  ステップ3
                    if (!WriteDeviceInfoDetail_SystemConnection())
                    {
                        m_LastErrorApi = "WriteAbbrByPackage";
                        return false;
                    }
                                        

                    // m_nAbbrExecutedCount is passed by reference so the call can advance the
                    // shared counter, and dRate gives it the per-item progress share.
                    if (!WriteAbbrByPackageVLAN(ref m_nAbbrExecutedCount, localFlag, dRate))
                    {
                        m_LastErrorApi = "WriteAbbrByPackageVLAN";
                        return false;
                    }

                    m_ProgressValue = m_ProgressValue + 3;
                    RaiseProgressEvent(m_ProgressValue);

                    // Groups are written after abbreviations, and program keys after groups,
                    // mirroring the deletion order in reverse.
                    if (!WriteGroupAbbrByPackageVLAN(localFlag))
                    {
                        m_LastErrorApi = "WriteGroupAbbrByPackageVLAN";
                        return false;
                    }

                    m_ProgressValue = m_ProgressValue + 3;
                    RaiseProgressEvent(m_ProgressValue);

                    if(!WriteProgramKeyByPackageVLAN(localFlag))
                    {
                        m_LastErrorApi = "WriteProgramKeyByPackageVLAN";
                        return false;
                    }


                        // S/MIME data for abbreviations and then for program keys is written
                        // whenever address data is written, after both entry types are in place.
                        if (!WriteAbbrSmimeByPackageVLAN(localFlag))
                        {
                            m_LastErrorApi = "WriteAbbrSmimeByPackageVLAN";
                            return false;
                        }

                        if (!WriteProgramKeySmimeByPackageVLAN(localFlag))
                        {
                            m_LastErrorApi = "WriteAbbrSmimeByPackageVLAN";
                            return false;
                        }

                        m_ProgressValue = m_ProgressValue + 3;
                        RaiseProgressEvent(m_ProgressValue);
                    #endregion

                }

                // User data is written after address data and before the start call.
                if (m_WriteAuthentication == true)
                {
                    m_ProgressValue = m_ProgressValue + 3;
                    RaiseProgressEvent(m_ProgressValue);


                    if (!WriteUserByPackageVLAN(ref m_nUserExecutedCount, dRate))
                    {
                        m_LastErrorApi = "WriteUserByPackageVLAN";
                        return false;
                    }

                    // The single | evaluates IsOverVersionCommon(5, 5) even when bSdkPrg is
                    // already true. Auth data is written when no auth device write failed or the
                    // version check passes. For example, a failed auth device write on a device
                    // that passes the 5.5 check still uploads auth data.
                    if( (bSdkPrg == true) | (IsOverVersionCommon(5, 5) == true))
                    {
                        // 認証データ
                        if (true == CheckCardTypeMatch_Multiple())
                        {
                            if (!WriteUserAuthDataByPackageVLAN())
                            {
                                m_LastErrorApi = "WriteUserByPackageVLAN";
                                return false;
                            }
                        }

                        // WithAuthData2
                        bool threeWayFlag = m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;
                        // The second auth data set needs the major part of m_OapVersion to be at
                        // least 5 and the three-way setting in DeviceData to be on. For example,
                        // version 5.0 with the setting off skips it.
                        if( (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major >= 5) && (threeWayFlag == true))
                        {
                            if (!WriteUserAuthDataByPackageWithAuthData2VLAN())
                            {
                                m_LastErrorApi = "WriteUserByPackageVLAN";
                                return false;
                            }
                        }
                    }

                    m_ProgressValue = m_ProgressValue + 3;
                    RaiseProgressEvent(m_ProgressValue);
                }


                #region  ステップ5

                // Starts the package write. From here the outcome is read only from
                // m_ReceivedRptCallback and m_PackageWriteResult.
                if (!WriteStartByPackageVLAN(localFlag))
                {
                    m_LastErrorApi = "WriteStartByPackageVLAN";
                    return false;
                }

                // rateCounter bounds the loop and divides the progress left up to 98.
                int rateCounter = 7200;
                // For example, at progress 50, dRate = 48 / 7200 ≈ 0.0067 per pass.
                dRate = ( 98 - m_ProgressValue) / rateCounter;

                // The countdown ends the wait after 100 passes, well before i reaches 7200.
                // Progress therefore rises by at most 100 × dRate (about 0.67 in the example), and
                // the wait lasts about 100 × 3 s = 300 s.
                m_CountDownValue = 100;
                for (int i = 1; i <= rateCounter; i++)
                {
                    // The flag is checked before each sleep, so a report that has already arrived
                    // ends the wait at once without another progress step.
                    if (m_ReceivedRptCallback == true)
                    {
                        break;
                    }

                    m_ProgressValue = m_ProgressValue + dRate;
                    RaiseProgressEvent(m_ProgressValue);
                    m_CountDownValue--;

                    // On timeout the port is logged and the loop ends. The method then returns
                    // m_PackageWriteResult, which is still false unless it was set after the reset
                    // above.
                    if (m_CountDownValue <= 0)
                    {
                        myLogger.UserLog(GetMessageResource("TimeoutError") + " Port:" + m_CurrentCallbackPort.ToString(), "E");
                        break;
                    }

                    // Each pass sleeps 3000 ms.
                    Thread.Sleep(100 * 30);
                }

                #endregion ステップ5

                // Returns the outcome carried by the report fields, not true: success of every
                // staging step alone does not make this method succeed.
                return m_PackageWriteResult;
                #endregion  ステップ2
            }
            catch (Exception ex)
            {
                // Any exception thrown in the try is logged by its message, and false is returned
                // once finally has run.
                m_LastErrorApi = "WritePackageVLAN";
                myLogger.UserLog(ex.Message, "E");
            }
            finally
            {
                #region  SDKへのパッチ
                // finally runs after every return inside the try, including returns that happen
                // before the callbacks were registered. Removal may therefore be attempted with a
                // null description; every exception it raises is swallowed, so cleanup never
                // replaces the method's result.
                try
                {
                    if (m_DevReqManager != null)
                    {
                        try
                        {
                            m_DevReqManager.DelDevReqCallback("DevRptSetPackageDataStatus", deviceNetDescription, m_CurrentCallbackPort);
                            m_DevReqManager.DelDevReqCallback("DevRptSetPackageDataResult", deviceNetDescription, m_CurrentCallbackPort);
                        }
                        catch (Exception)
                        {
                        }
                    }
                }
                catch (Exception)
                {
                }
                #endregion  SDKへのパッチ
                // Dropped after each run, so no manager outlives this package write.
                m_DevReqManager = null;
            }

            // Reached only when the try block threw and the catch logged it.
            // m_LastErrorApi then names this method.
            return false;
        }


        //----------------------------------
        /// <summary>
        /// 認証情報のみ
        /// </summary>
        /// <returns></returns>
        private bool WriteNormal_ActiveJobChk()
        {
            // Every delete and write below gets true, unlike the false used by the package method.
            bool localFlag = true;


            updateTargetCount();
            m_ProgressValue = m_ProgressValue + 3;
            RaiseProgressEvent(m_ProgressValue);


            // Six counts, including user auth data targets. Only an exact 0 is clamped to 1,
            // unlike the package method's check for <= 0.
            int nTargetSum = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount + m_nUserAuthDataTargetCount;
            if(nTargetSum == 0)
            {
                nTargetSum = 1;
            }
            // For example, at progress 3 with 23 targets, dRate = 92 / 23 = 4.0. This share is
            // passed to the address, track, user and auth data writes.
            double dRate = (95 - m_ProgressValue) / nTargetSum;

            // Cleared only by a failed auth device write in step 7; it then gates the auth data
            // upload together with the 5.5 version check.
            bool bSdkPrg = true;

            // The licence setting is written first, when its flag is set.
            if(m_WriteReferLicence == true)
            {
                if (!WriteDevicePermanentSetting_ReferLicence())
                {
                    m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                    return false;
                }
            }

            // This first read and mode check run before any address deletion, so a conflicting
            // auth mode returns false with no address entry removed.
            if (m_WriteAuthentication)
            {
                #region  ステップ「主装置へ接続(認証)」

                // 機器の恒久設定（認証）
                if (!GetDevicePermanentSetting_Authentication())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    return false;
                }

                //認証種別あり変更不可
                if (CAuthSetting.EAuthModeSimple.Disabled != m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode)
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    myLogger.UserLog(GetMessageResource("ConflictAuthMode"), "E");
                    return false;
                }
                // The internal web server setting is read here and again in step 7; a failure at
                // either point returns false.
                if (!GetDevicePermanentSetting_InternalWebServer())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                    return false;
                }

                #endregion    ステップ「主装置へ接続(認証)」
            }





            // Each address type is deleted, then written back with its ForUpdate call, which
            // advances the matching executed counter through ref.
            if (m_WriteAddress)
            {
                #region ステップ3

                // 個別アドレス削除
                if (!DeleteProgramKeyAll(localFlag))
                {
                    m_LastErrorApi = "DeleteProgramKeyAll";
                    return false;
                }

                // グループアドレス削除
                if (!DeleteGroupAbbrAll(localFlag))
                {
                    m_LastErrorApi = "DeleteGroupAbbrAll";
                    return false;
                }

                // 短縮アドレス削除
                if (!DeleteAbbrAll(localFlag))
                {
                    m_LastErrorApi = "DeleteAbbrAll";
                    return false;
                }

                // 短縮アドレス登録
                if (!WriteAbbrForUpdate(ref m_nAbbrExecutedCount, localFlag, dRate))
                {
                    m_LastErrorApi = "WriteAbbrForUpdate";
                    return false;
                }

                // グループアドレス登録
                if (!WriteGroupAbbrForUpdate(ref m_nGroupAbbrExecutedCount, localFlag, dRate))
                {
                    m_LastErrorApi = "WriteGroupAbbrForUpdate";
                    return false;
                }

                // 個別アドレス登録
                if (!WriteProgramKeyForUpdate(ref m_nProgramKeyExecutedCount, localFlag, dRate))
                {
                    m_LastErrorApi = "WriteProgramKeyForUpdate";
                    return false;
                }


                // S/MIME progress is counted in this local variable, shared by both calls below;
                // the count is not kept anywhere after the method returns.
                int nSMIMEDone = 0;
                    // 短縮Smime登録,削除

                    if (!WriteAbbrSmime(ref nSMIMEDone, localFlag, dRate))
                    {
                        m_LastErrorApi = "WriteAbbrSmime";
                        return false;
                    }

                    // 個別Smime登録
                    if (!WriteProgramKeySmime(ref nSMIMEDone, localFlag, dRate))
                    {
                        m_LastErrorApi = "WriteProgramKeySmime";
                        return false;
                    }
                #endregion
            }


            // The auth setting is read again after the address writes. A mode that is no longer
            // Disabled now logs ConflictData rather than ConflictAuthMode.
            if (m_WriteAuthentication)
            {
                #region ステップ7

                if (!GetDevicePermanentSetting_Authentication())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    return false;
                }

                //認証種別あり変更不可
                if (CAuthSetting.EAuthModeSimple.Disabled != m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode)
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    myLogger.UserLog(GetMessageResource("ConflictData"), "E");
                    return false;
                }


                if (!GetDevicePermanentSetting_InternalWebServer())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                    return false;
                }

                // 外部認証サーバ削除
                DeleteExternalAuthServerList();

                // 認証の恒久設定
                if (!WriteDevicePermanentSetting_Authentication())
                {
                    m_LastErrorApi = "WriteDevicePermanentSetting_Authentication";
                    return false;
                }
                // The auth and web server settings are both read back after the write, so the auth
                // device logic below works from the device's settings.
                if (!GetDevicePermanentSetting_Authentication())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_Authentication";
                    return false;
                }
                if (!GetDevicePermanentSetting_InternalWebServer())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_InternalWebServer";
                    return false;
                }

                // The auth device handling matches WritePackageVLAN but uses the non-VLAN calls: a
                // failed write clears bSdkPrg, and a failed read-back returns false.
                if (true == IsConflictPrinterJobModeAndTrackMode())
                {
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;

                    if (true == CheckCardTypeMatch_Multiple())
                    {
                        if (!WriteDevicePermanentSetting_AuthDevice())
                        {
                            m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                            bSdkPrg = false;
                        }
                        else
                        {
                            if (!GetDevicePermanentSetting_AuthDevice())
                            {
                                m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                return false;
                            }
                        }
                    }
                }
                else
                {
                    try
                    {
                        // An exception here, such as one caused by a null DeviceAuthMethod, is
                        // swallowed and the user deletion still runs.
                        if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") ||
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")
                            )
                        {
                            if (true == CheckCardTypeMatch_Multiple())
                            {
                                if (!WriteDevicePermanentSetting_AuthDevice())
                                {
                                    m_LastErrorApi = "WriteDevicePermanentSetting_AuthDevice";
                                    bSdkPrg = false;
                                }
                                else
                                {
                                    if (!GetDevicePermanentSetting_AuthDevice())
                                    {
                                        m_LastErrorApi = "GetDevicePermanentSetting_AuthDevice";
                                        return false;
                                    }
                                }
                            }
                        }
                    }
                    catch (Exception) { }
                }

                //アイテム別認証設定の削除、一旦リセットしないと動かない
                //（既存のユーザーが存在している状態でControl ファイルにてユーザー一括登録を実施した場合、既存のユーザーID、PasswordでのManageable Login確認ができない不具合解消）
                //（この影響でこの後の プロパティ「認証OPTION」の取得に失敗し OpenData::action_getProperty Authentication Error_DeviceError 内部エラー が発生する）
                if (!DeleteUserAuthSettingAll())
                {
                    m_LastErrorApi = "DeleteUserAuthSettingAll";
                    return false;
                }

                //掃除を入れる
                if (!DeleteTrackSettingAll())
                {
                    // Track settings are cleared before the public user and the new track settings
                    // are written; the VLAN method has no track step.
                    m_LastErrorApi = "DeleteTrackSettingAll";
                    return false;
                }



                //Publicユーザーの登録
                if (!WritePublicUser())
                {
                    m_LastErrorApi = "WritePublicUser";
                    return false;
                }


                //アイテム別認証設定
                if (!WriteTrackSettingForUpdate(ref m_nTrackExecutedCount, dRate))
                {
                    // Track settings are written before user auth settings and share the same
                    // dRate.
                    m_LastErrorApi = "WriteTrackSettingForUpdate";
                    return false;
                }

                // ﾕｰｻﾞｰ認証設定
                if (!WriteUserAuthSettingForCopy(ref m_nUserExecutedCount, dRate))
                {
                    m_LastErrorApi = "WriteUserAuthSettingForUpdate";
                    return false;
                }


                // As in the package method, | evaluates both sides. Auth data for every biometric
                // option (AllBio) is written when the card type check passes.
                if( (bSdkPrg == true) | (IsOverVersionCommon(5, 5)) )
                {
                    if (true == CheckCardTypeMatch_Multiple())
                    {
                        if (!WriteUserAuthData(CAppOption.BioOptionEnum.AllBio, ref m_nUserAuthDataExecutedCount, dRate))
                        {
                            m_LastErrorApi = "WriteUserAuthSettingForUpdate";
                            return false;
                        }
                    }
                }


                // Reached only after every auth step has succeeded.
                return true;
                #endregion    ステップ7
            }

            // Covers runs without authentication, where the address writes alone decide the
            // result.
            return true;
        }

        //----------------------------------
        /// <summary>
        /// 認証情報のみ
        /// </summary>
        /// <returns></returns>
        private bool WriteNormal_ActiveJobChkVLAN()
        {
            // Passed as true to every address delete and write, as in the non-VLAN direct method.
            bool localFlag = true;

            updateTargetCount();
            m_ProgressValue = m_ProgressValue + 3;
            RaiseProgressEvent(m_ProgressValue);


            // The same six counts as the non-VLAN direct method; only an exact 0 is clamped.
            int nTargetSum = m_nAbbrTargetCount + m_nGroupAbbrTargetCount + m_nProgramKeyTargetCount + m_nTrackTargetCount + m_nUserTargetCount + m_nUserAuthDataTargetCount;
            if(nTargetSum == 0)
            {
                nTargetSum = 1;
            }
            // For example, at progress 3 with 46 targets, dRate = 2.0 per item.
            double dRate = (95 - m_ProgressValue) / nTargetSum;

            bool bSdkPrg = true;
            if(m_WriteReferLicence == true)
            {
                if (!WriteDevicePermanentSetting_ReferLicence())
                {
                    m_LastErrorApi = "WriteDevicePermanentSetting_ReferLicence";
                    return false;
                }
            }

            // The VLAN precheck reads only the auth setting; no internal web server read happens
            // on this path.
            if (m_WriteAuthentication)
            {
                #region  ステップ「主装置へ接続(認証)」

                // 機器の恒久設定（認証）
                if (!GetDevicePermanentSetting_AuthenticationVLAN())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }

                //認証種別あり変更不可
                if (CAuthSetting.EAuthModeSimple.Disabled != m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode)
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    myLogger.UserLog(GetMessageResource("ConflictAuthMode"), "E");
                    return false;
                }

                #endregion    ステップ「主装置へ接続(認証)」
            }





            // Deletion runs in the order program keys, groups, abbreviations; the writes then run
            // in reverse order through the VLAN ForUpdate calls.
            if (m_WriteAddress)
            {
                #region ステップ3

                // 個別アドレス削除
                if (!DeleteProgramKeyAllVLAN(localFlag))
                {
                    m_LastErrorApi = "DeleteProgramKeyAllVLAN";
                    return false;
                }

                // グループアドレス削除
                if (!DeleteGroupAbbrAllVLAN(localFlag))
                {
                    m_LastErrorApi = "DeleteGroupAbbrAllVLAN";
                    return false;
                }

                // 短縮アドレス削除
                if (!DeleteAbbrAllVLAN(localFlag))
                {
                    m_LastErrorApi = "DeleteAbbrAllVLAN";
                    return false;
                }



                // 短縮アドレス登録
                if (!WriteAbbrForUpdateVLAN(ref m_nAbbrExecutedCount, localFlag, dRate))
                {
                    m_LastErrorApi = "WriteAbbrForUpdateVLAN";
                    return false;
                }

                // グループアドレス登録
                if (!WriteGroupAbbrForUpdateVLAN(ref m_nGroupAbbrExecutedCount, localFlag, dRate))
                {
                    m_LastErrorApi = "WriteGroupAbbrForUpdateVLAN";
                    return false;
                }

                // 個別アドレス登録
                if (!WriteProgramKeyForUpdateVLAN(ref m_nProgramKeyExecutedCount, localFlag, dRate))
                {
                    m_LastErrorApi = "WriteProgramKeyForUpdateVLAN";
                    return false;
                }

                // Shared by both S/MIME calls and discarded when the method returns.
                int nSMIMEDone = 0;

                // 短縮Smime登録,削除
                    if (!WriteAbbrSmimeVLAN(ref nSMIMEDone, localFlag, dRate))
                    {
                        m_LastErrorApi = "WriteAbbrSmimeVLAN";
                        return false;
                    }


                    // 個別Smime登録
                    if (!WriteProgramKeySmimeVLAN(ref nSMIMEDone, localFlag, dRate))
                    {
                        m_LastErrorApi = "WriteProgramKeySmimeVLAN";
                        return false;
                    }

                #endregion ステップ3
            }

            // Re-checked after the address writes; a conflicting mode at this point is logged as
            // ConflictData.
            if (m_WriteAuthentication)
            {
                #region ステップ7

                if (!GetDevicePermanentSetting_AuthenticationVLAN())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }

                //認証種別あり変更不可
                if (CAuthSetting.EAuthModeSimple.Disabled != m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode)
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    myLogger.UserLog(GetMessageResource("ConflictData"), "E");
                    return false;
                }



                // 外部認証サーバ削除
                DeleteExternalAuthServerListVLAN();

                // 認証の恒久設定
                if (!WriteDevicePermanentSetting_AuthenticationVLAN())
                {
                    m_LastErrorApi = "WriteDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }
                if (!GetDevicePermanentSetting_AuthenticationVLAN())
                {
                    m_LastErrorApi = "GetDevicePermanentSetting_AuthenticationVLAN";
                    return false;
                }


                // The same conflict handling as in the other two methods, using the VLAN auth
                // device calls.
                if (true == IsConflictPrinterJobModeAndTrackMode())
                {
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy();
                    m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = false;

                    if (true == CheckCardTypeMatch_Multiple())
                    {
                        if (!WriteDevicePermanentSetting_AuthDeviceVLAN())
                        {
                            m_LastErrorApi = "WriteDevicePermanentSetting_AuthDeviceVLAN";
                            bSdkPrg = false;
                        }
                        else
                        {
                            if (!GetDevicePermanentSetting_AuthDeviceVLAN())
                            {
                                m_LastErrorApi = "GetDevicePermanentSetting_AuthDeviceVLAN";
                                return false;
                            }
                        }
                    }
                }
                else
                {
                    try
                    {
                        if (m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth") ||
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")
                            )
                        {
                            if (true == CheckCardTypeMatch_Multiple())
                            {
                                if (!WriteDevicePermanentSetting_AuthDeviceVLAN())
                                {
                                    m_LastErrorApi = "WriteDevicePermanentSetting_AuthDeviceVLAN";
                                    bSdkPrg = false;
                                }
                                else
                                {
                                    if (!GetDevicePermanentSetting_AuthDeviceVLAN())
                                    {
                                        m_LastErrorApi = "GetDevicePermanentSetting_AuthDeviceVLAN";
                                        return false;
                                    }
                                }
                            }
                        }
                    }
                    catch (Exception) { }
                }

                //アイテム別認証設定の削除、一旦リセットしないと動かない
                if (!DeleteUserAuthSettingAllVLAN())
                {
                    m_LastErrorApi = "DeleteUserAuthSettingAllVLAN";
                    return false;
                }

                //Publicユーザーの登録
                if (!WritePublicUserVLAN())
                {
                    m_LastErrorApi = "WritePublicUserVLAN";
                    return false;
                }

                // ﾕｰｻﾞｰ認証設定
                if (!WriteUserAuthSettingForCopyVLAN(ref m_nUserExecutedCount, dRate))
                {
                    // In the VLAN path, user auth settings follow the public user directly, with
                    // no track setting reset or write.
                    m_LastErrorApi = "WriteUserAuthSettingForUpdateVLAN";
                    return false;
                }


                // Auth data is written when no auth device write failed or IsOverVersionCommon(5,
                // 5) holds, and only if the card type check passes.
                if( (bSdkPrg == true) | (IsOverVersionCommon(5, 5) == true) )
                {
                    if (true == CheckCardTypeMatch_Multiple())
                    {
                        if (!WriteUserAuthDataVLAN(CAppOption.BioOptionEnum.AllBio, ref m_nUserAuthDataExecutedCount, dRate))
                        {
                            m_LastErrorApi = "WriteUserAuthSettingForUpdateVLAN";
                            return false;
                        }
                    }
                }

                #endregion    ステップ7
            }
            // Returned both after a full auth run and when authentication is not being written.
            return true;
        }

    }

}
