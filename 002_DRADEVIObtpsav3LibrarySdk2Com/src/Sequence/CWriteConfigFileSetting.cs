/*
 * Writes a configuration file to the device on a background worker, logging to a "Write" log file.
 * The version check and InitAppReq run before the try, so their failures close the logger and
 * raise completion themselves. Inside the try the job logs in, takes the device lock, reads the
 * support message, waits two seconds and calls SetConfigFile. The finally block then exits the
 * lock, logs out, writes the footer and raises the one completion, carrying any caught exception.
 */
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.ComponentModel;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence
{
    /// <summary>
    /// Sequence Write ConfigFile Setting
    /// </summary>
    public class CWriteConfigFileSetting : CAbstractMfpAccessBG
    {
        /// <summary>
        /// Constructor
        /// </summary>
        public CWriteConfigFileSetting(BackgroundWorker background, string _LogFolder)
            : base(background, _LogFolder, ExecType.TypeConfig)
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
            myLogger.LogHeader(GetMessageResource("BulkConfigFileSetting"), m_Device.HostAddress, m_RegisteredMfpName);

            m_Result = false;

            m_ProgressValue = 1;
            RaiseProgressEvent(m_ProgressValue);
            // A failure here happens before the try, so the logger is closed here and no footer
            // is written.
            if (this.GetOpenApiVersionByHttp() == false)
            {
                this.m_LastErrorApi = "GetOpenApiVersionByHttp";
                myLogger.Close();
                // A failure completion with no exception; the try and its finally are never
                // entered on this path.
                RaiseCompletedEvent(false, "", null, false);
                return;
            }
            if (this.InitAppReq() == false)
            {
                this.m_LastErrorApi = "InitAppReq";
                myLogger.Close();
                RaiseCompletedEvent(false, "", null, false);
                return;
            }
            // Set only by the catch; it stays null when the job ends through a normal or early
            // return.
            Exception caughtException = null;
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
                
                // Blocks this background thread for 2000 ms between the support-message read and
                // the config write.
                System.Threading.Thread.Sleep(2000);
                if (this.SetConfigFile() == false)
                {
                    this.m_LastErrorApi = "SetConfigFile";
                    return;
                }

                m_ProgressValue = 90;
                RaiseProgressEvent(m_ProgressValue);
                m_Result = true;
                return;
            }
            catch (Exception e)
            {
                caughtException = e;
                return;
            }
            finally
            {
                // Runs on every path once the try is entered, including when Login or
                // EnterDeviceLock failed.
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
                // m_Result is true only if the try reached its end after SetConfigFile succeeded.
                RaiseCompletedEvent(m_Result, "", caughtException, false);
            }
        }
        #endregion
    }
}
