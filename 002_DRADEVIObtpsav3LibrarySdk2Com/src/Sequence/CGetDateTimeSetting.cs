/*
 * Reads the device's date/time and NTP settings on a background worker, logging to a "Load" log
 * file and reporting progress and one completion event. After the version check, InitAppReq and
 * Login, IsOverVersionCommon(51, 1) chooses the path. When it holds, the job takes the device lock
 * and reads everything by package. Otherwise it reads the permanent date/time setting and the NTP
 * detail with no lock and logs out itself. On success it records on m_Device whether the device
 * counts as IsOpenAPIVer5. The finally block writes the log footer, undoes the lock and raises
 * completion unless the catch already has.
 */
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.ComponentModel;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence
{
    /// <summary>
    /// Sequence Get DateTime Setting
    /// </summary>
    public class CGetDateTimeSetting : CAbstractMfpAccessBG
    {
        /// <summary>
        /// Constructor
        /// </summary>
        public CGetDateTimeSetting(BackgroundWorker background, string _LogFolder)
            : base(background, _LogFolder, ExecType.TypeDate)
        {
        }
        #region CAbstractMfpAccessBG member
        /// <summary>
        /// Main method
        /// </summary>
        public override void Execute()
        {
            // The log file name is built from the host address and "Load". The header carries the
            // host, the registered name and the "MultiDateSetting" resource text.
            m_LogFileName = CLogUtility.GetLogfileName(this.HostAddress, "Load");
            myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
            myLogger.LogHeader(GetMessageResource("MultiDateSetting"), m_Device.HostAddress, m_RegisteredMfpName);

            // bFlagDeviceLock tells the finally block whether to call ExitDeviceLock and Logout.
            // bCompletedRaised stops the finally block from raising a second completion after the
            // catch has raised one.
            bool bFlagDeviceLock = false;
            bool bCompletedRaised = false;

            // Stays false on every early return, so the footer and the completion report failure.
            m_Result = false;

            m_ProgressValue = 1;
            RaiseProgressEvent(m_ProgressValue);

            try
            {
                // An early exit here raises no completion of its own; the finally block raises
                // the one completion with m_Result false.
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

                // Likewise an early return after this raises no completion of its own; the
                // finally block reports the failure.
                if (this.Login() == false)
                {
                    this.m_LastErrorApi = "Login";
                    return;
                }

                m_ProgressValue = 10;
                RaiseProgressEvent(m_ProgressValue);

                if (IsOverVersionCommon(51, 1))
                {
                    if (this.EnterDeviceLock() == false)
                    {
                        this.m_LastErrorApi = "DeviceLock";
                        // The lock was not taken, so bFlagDeviceLock is still false and the
                        // finally block will not log out; this call does it instead.
                        this.Logout();
                        return;
                    }
                    // From here on, any return or exception reaches ExitDeviceLock and Logout in
                    // the finally block, which is why the next failure returns without calling
                    // Logout.
                    bFlagDeviceLock = true;
                    m_ProgressValue = 40;
                    RaiseProgressEvent(m_ProgressValue);

                    if (this.GetDataByPackage_DateTimeSetting() == false)
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_DateTime";
                        return;
                    }
                    m_ProgressValue = 90;
                    RaiseProgressEvent(m_ProgressValue);
                    m_Result = true;
                }
                else
                {
                    // Without the lock the finally block never logs out, so each failure below and
                    // the success path call Logout themselves.
                    if (this.GetDevicePermanentSetting_DateTime() == false)
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_DateTime";
                        this.Logout();
                        return;
                    }
                    m_ProgressValue = 40;
                    RaiseProgressEvent(m_ProgressValue);

                    if (this.GetDeviceInfoDetail_Ntp() == false)
                    {
                        this.m_LastErrorApi = "GetDeviceInfoDetail_Ntp";
                        this.Logout();
                        return;
                    }
                    m_ProgressValue = 90;
                    RaiseProgressEvent(m_ProgressValue);
                    this.Logout();
                    m_Result = true;
                }
                // IsOpenAPIVer5 is true only when IsOverVersionCommon(5, 0) holds and
                // IsOverVersionCommon(51, 1) does not; if both hold, or neither, it is false. It
                // is set only on success, so a failed read leaves the previous value in place.
                if (m_Result)
                {
                    if (IsOverVersionCommon(5, 0))
                    {
                        if (!IsOverVersionCommon(51, 1))
                        {
                            m_Device.IsOpenAPIVer5 = true;
                        }
                        else
                        {
                            m_Device.IsOpenAPIVer5 = false;
                        }
                    }
                    else
                    {
                        m_Device.IsOpenAPIVer5 = false;
                    }
                }
                return;
            }
            catch (Exception e)
            {
                // Reports failure with the exception regardless of m_Result, and marks the
                // completion as raised so the finally block does not report again.
                RaiseCompletedEvent(false, "", e, false);
                bCompletedRaised = true;
                return;
            }
            finally
            {
                if (myLogger != null)
                {
                    // Errors while writing the footer or closing the logger are swallowed, so
                    // unlocking, logout and completion still run.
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
                if (bFlagDeviceLock == true)
                {
                    this.ExitDeviceLock();
                    this.Logout();
                }
                if (!bCompletedRaised)
                {
                    RaiseCompletedEvent(m_Result, "", null, false);
                }
            }
        }
        #endregion
    }
}
