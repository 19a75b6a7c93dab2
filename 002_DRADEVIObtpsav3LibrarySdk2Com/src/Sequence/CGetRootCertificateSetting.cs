/*
 * Reads the device's certificate settings on a background worker without a device lock, logging to
 * a "Load" log file. After the version check, InitAppReq and Login, it reads the support message,
 * the date/time setting, the loading option and the security setting. It then reads the external
 * certificate lists for Root, Intermediate, Entity and Untrusted in that order, and finally the
 * certificate details. IsOverVersionCommon(6, 2) decides which list reader is used. The loggedIn
 * flag and the captured exception let the finally block log out when needed, write the footer and
 * raise exactly one completion on every path.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.ComponentModel;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence
{
    /// <summary>
    /// Sequence Get Root Certificate Setting
    /// </summary>
    public class CGetRootCertificateSetting : CAbstractMfpAccessBG
    {
        /// <summary>
        /// コンストラクタ
        /// </summary>
        public CGetRootCertificateSetting(BackgroundWorker background, string _LogFolder)
            : base(background, _LogFolder, ExecType.TypeCert)
        {
        }
        #region CAbstractMfpAccessBG member
        /// <summary>
        /// Main method
        /// </summary>
        public override void Execute()
        {
            m_LogFileName = CLogUtility.GetLogfileName(this.HostAddress, "Load");
            myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
            myLogger.LogHeader(GetMessageResource("BulkCertificateSetting"), m_Device.HostAddress, m_RegisteredMfpName);
            m_Result = false;

            m_ProgressValue = 1;
            RaiseProgressEvent(m_ProgressValue);
            // Set only after Login succeeds, so a failed version check, InitAppReq or Login never
            // leads to Logout.
            bool loggedIn = false;
            // Holds an exception caught below, so the single completion in the finally block can
            // carry it; it stays null on ordinary failures.
            Exception error = null;
            try
            {
                // These two checks run inside the try, so a failure here writes the failure
                // footer, closes the logger and raises one completion from the finally block.
                if (this.GetOpenApiVersionByHttp() == false)
                {
                    this.m_LastErrorApi = "GetOpenApiVersionByHttp";
                    return;
                }
                if (this.InitAppReq() == false)
                {
                    this.m_LastErrorApi = "InitAppReq";
                    return;
                }
                if (this.Login() == false)
                {
                    this.m_LastErrorApi = "Login";
                    return;
                }
                loggedIn = true;

                m_ProgressValue = 10;
                RaiseProgressEvent(m_ProgressValue);

                if (this.GetSupportMessage() == false)
                {
                    this.m_LastErrorApi = "GetSupportMessage";
                    return;
                }

                if (this.GetDevicePermanentSetting_DateTime() == false)
                {
                    this.m_LastErrorApi = "GetDevicePermanentSetting_DateTime";
                    return;
                }

                m_ProgressValue = 15;
                RaiseProgressEvent(m_ProgressValue);

                //Get loading option
                if (this.GetDeviceInfo_Option() == false)
                {
                    this.m_LastErrorApi = "GetLoadingOption";
                    return;
                }

                m_ProgressValue = 20;
                RaiseProgressEvent(m_ProgressValue);

                if (this.GetDevicePermanentSetting_Security() == false)
                {
                    // The security-setting read and all four list reads below record the same
                    // name, "GetExternalCertificateInfo", in m_LastErrorApi.
                    this.m_LastErrorApi = "GetExternalCertificateInfo";
                    return;
                }

                m_ProgressValue = 30;
                RaiseProgressEvent(m_ProgressValue);

                // When IsOverVersionCommon(6, 2) is false, the lists come from
                // GetExternalCertificateInfo, otherwise from GetExternalCertificateInfo_HeliosL.
                // Both branches ask for the same four kinds in the same order and report 40, 50
                // and 60 after the first three.
                if(IsOverVersionCommon(6, 2) == false)
                {
                    if (this.GetExternalCertificateInfo("Root") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 40;
                    RaiseProgressEvent(m_ProgressValue);
                    if (this.GetExternalCertificateInfo("Intermediate") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 50;
                    RaiseProgressEvent(m_ProgressValue);
                    if (this.GetExternalCertificateInfo("Entity") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 60;
                    RaiseProgressEvent(m_ProgressValue);
                    if (this.GetExternalCertificateInfo("Untrusted") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    // 70 here and 80 below are overwritten before any progress event, so listeners
                    // see 60 followed by 90.
                    m_ProgressValue = 70;
                }
                else
                {
                    if (this.GetExternalCertificateInfo_HeliosL("Root") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 40;
                    RaiseProgressEvent(m_ProgressValue);
                    if (this.GetExternalCertificateInfo_HeliosL("Intermediate") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 50;
                    RaiseProgressEvent(m_ProgressValue);
                    if (this.GetExternalCertificateInfo_HeliosL("Entity") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 60;
                    RaiseProgressEvent(m_ProgressValue);
                    if (this.GetExternalCertificateInfo_HeliosL("Untrusted") == false)
                    {
                        this.m_LastErrorApi = "GetExternalCertificateInfo";
                        return;
                    }
                    m_ProgressValue = 70;
                }

                m_ProgressValue = 80;

                m_ProgressValue = 90;
                RaiseProgressEvent(m_ProgressValue);
                if (this.GetExternalCertificateDetails() == false)
                {
                    this.m_LastErrorApi = "GetExternalCertificateDetails";
                    return;
                }
                m_ProgressValue = 95;
                RaiseProgressEvent(m_ProgressValue);

                // This job takes no device lock; an early return after Login is logged out in the
                // finally block.
                loggedIn = false;
                // loggedIn was cleared just above, so if this Logout throws, the finally block
                // does not call Logout again and the exception reaches completion with m_Result
                // still false.
                this.Logout();
                m_Result = true;
                return;
            }
            catch (Exception e)
            {
                // The exception is only stored here; completion is raised once, in the finally
                // block.
                error = e;
                return;
            }
            finally
            {
                if (loggedIn)
                {
                    // A failing Logout during cleanup is swallowed, so the footer and the
                    // completion still happen.
                    try { this.Logout(); } catch (Exception) { }
                }
                if (myLogger != null)
                {
                    // The footer text follows m_Result, and logger errors are swallowed so
                    // completion is still raised.
                    try
                    {
                        if (m_Result == true)
                        {
                            myLogger.LogFooter(m_SuccessMessage);
                        }
                        else
                        {
                            myLogger.LogFooter(m_FailureMessage);
                        }
                        myLogger.Close();
                    }
                    catch (Exception) { }
                }
                // Every return in the try and the catch passes through here, so callers get
                // exactly one completion, with m_Result true only after the details read and the
                // Logout succeed.
                RaiseCompletedEvent(m_Result, "", error, false);
            }
        }
        #endregion
    }
}
