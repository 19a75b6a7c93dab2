/*
 * Replaces the external certificates on a device on a background worker, logging to a "Write" log
 * file. The version check and InitAppReq run before the try, and on failure they finish the job
 * themselves. Inside the try the job logs in, takes the device lock, and reads the support message
 * and the loading option. It then deletes certificates before setting new ones. The finally block
 * exits the lock, logs out, writes the footer and raises the one completion.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.ComponentModel;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence
{
    /// <summary>
    /// Sequence Write Root Certificate Setting
    /// </summary>
    public class CWriteRootCertificateSetting : CAbstractMfpAccessBG
    {
        /// <summary>
        /// Constructor
        /// </summary>
        public CWriteRootCertificateSetting(BackgroundWorker background, string _LogFolder)
            : base(background, _LogFolder, ExecType.TypeCert)
        {
        }
        #region CAbstractMfpAccessBG member
        /// <summary>
        /// Main method
        /// </summary>
        public override void Execute()
        {
            m_LogFileName = CLogUtility.GetLogfileName(this.HostAddress, "Write");
            myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
            myLogger.LogHeader(GetMessageResource("BulkCertificateSetting"), m_Device.HostAddress, m_RegisteredMfpName);
            m_Result = false;

            m_ProgressValue = 1;
            RaiseProgressEvent(m_ProgressValue);
            // A failure here skips the try, so the footer is written and the logger closed here.
            if (this.GetOpenApiVersionByHttp() == false)
            {
                this.m_LastErrorApi = "GetOpenApiVersionByHttp";
                myLogger.LogFooter(m_FailureMessage);
                myLogger.Close();
                RaiseCompletedEvent(false, "", null, false);
                return;
            }
            if (this.InitAppReq() == false)
            {
                this.m_LastErrorApi = "InitAppReq";
                myLogger.LogFooter(m_FailureMessage);
                myLogger.Close();
                RaiseCompletedEvent(false, "", null, false);
                return;
            }
            // Set only by the catch and passed to the completion raised in the finally block.
            Exception error = null;
            try
            {
                if (this.Login() == false)
                {
                    this.m_LastErrorApi = "Login";
                    return;
                }

                if (this.EnterDeviceLock() == false)
                {
                    this.m_LastErrorApi = "EnterDeviceLock";
                    return;
                }

                m_ProgressValue = 10;
                RaiseProgressEvent(m_ProgressValue);

                if (this.GetSupportMessage() == false)
                {
                    this.m_LastErrorApi = "GetSupportMessage";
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

                // Counters passed by reference to the delete and set calls, which may update them.
                // The delete call also receives the current progress value, which is 15 at this
                // point.
                int nDeleteCertNum = 0;
                int nSetCertNum = 0;
                // Deleting comes first; if it fails, no certificate is set.
                if (this.DeleteExternalCertificate(ref nDeleteCertNum, m_ProgressValue) == false)
                {
                    this.m_LastErrorApi = "DeleteExternalCertificate";
                    return;
                }
                if (this.SetExternalCertificate(ref nSetCertNum) == false)
                {
                    this.m_LastErrorApi = "SetExternalCertificate";
                    return;
                }
                // Reports m_ProgressValue as it stands after the delete and set calls, before the
                // jump to 90.
                RaiseProgressEvent(m_ProgressValue);

                m_ProgressValue = 90;
                RaiseProgressEvent(m_ProgressValue);

                m_Result = true;
                return;
            }
            catch (Exception e)
            {
                error = e;
                return;
            }
            finally
            {
                // Runs on every path once the try is entered, including a failed Login or
                // EnterDeviceLock.
                this.ExitDeviceLock();
                this.Logout();
                if (myLogger != null)
                {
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
                // m_Result is true only if both certificate steps succeeded and the try reached
                // its end.
                RaiseCompletedEvent(m_Result, "", error, false);
            }
        }
        #endregion
    }
}
