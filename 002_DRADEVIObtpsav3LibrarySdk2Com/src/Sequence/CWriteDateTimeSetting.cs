/*
 * Applies one date/time change, described by a CDateTimeSettingOperation, to a device on a
 * background worker and reads the result back, logging to a "Write" log file. After the version
 * check, InitAppReq, Login and the device lock, IsOverVersionCommon(51, 1) picks the path. When it
 * holds, the current settings are read by package, edited in m_Device.DeviceData, written in one
 * package write and then read back. Otherwise each item is written with its own call, and then the
 * date/time setting and the NTP detail are read back. The finally block exits the lock, logs out,
 * writes the footer and raises the one completion.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.ComponentModel;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence
{
    /// <summary>
    /// Sequence Write DateTime Setting
    /// </summary>
    public class CWriteDateTimeSetting : CAbstractMfpAccessBG
    {
        /// <summary>
        /// The requested change. Operation picks SetNtp, ToPc, Manual or SummerTime, and the other
        /// members supply the time, GMT, summer-time and NTP values. Execute only reads it.
        /// </summary>
        private CDateTimeSettingOperation m_Operation;

        /// <summary>
        /// Constructor
        /// </summary>
        public CWriteDateTimeSetting(CDateTimeSettingOperation _Operation, BackgroundWorker background, string _LogFolder)
            : base(background, _LogFolder, ExecType.TypeDate)
        {
            m_Operation = _Operation;
        }

        #region CAbstractMfpAccessBG member
        /// <summary>
        /// Main method
        /// </summary>
        public override void Execute()
        {
            // Unlike the read jobs, the version and InitAppReq checks sit inside the try here, so
            // a failure there still runs the finally block, which raises the completion.
            m_LogFileName = CLogUtility.GetLogfileName(this.HostAddress, "Write");
            myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
            myLogger.LogHeader(GetMessageResource("MultiDateSetting"), m_Device.HostAddress, m_RegisteredMfpName);
            m_Result = false;

            m_ProgressValue = 1;
            RaiseProgressEvent(m_ProgressValue);
            // Set only by the catch and handed to the single completion raised in the finally
            // block.
            Exception completedError = null;
            try
            {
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

                // A failure here or earlier still runs ExitDeviceLock and Logout in the finally
                // block.
                if (this.EnterDeviceLock() == false)
                {
                    this.m_LastErrorApi = "EnterDeviceLock";
                    return;
                }

                if (IsOverVersionCommon(51, 1))
                {
                    // The values this read leaves in DeviceDataB02 are the ones copied into
                    // DeviceData just below.
                    if (this.GetDataByPackage_DateTimeSetting() == false)
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_DateTime";
                        return;
                    }
                    // Seeds DeviceData's date/time and network settings from the values just read,
                    // so the edits below start from the device's current settings.
                    CDeviceAdminSetting deviceAdminSetting = m_Device.DeviceData.DeviceAdminSetting;
                    deviceAdminSetting.PermanentSetting.DateTimeSetting = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.Copy();
                    deviceAdminSetting.NetworkSetting = m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Copy();

                    // Passed to the package write. It becomes true only for SetNtp, which also
                    // edits the NTP server and port.
                    bool bFlagGetData = false;

                    if ((CDateTimeSettingOperation.DateTimeSettingOperationEnum.SetNtp == m_Operation.Operation) ||
                        (CDateTimeSettingOperation.DateTimeSettingOperationEnum.ToPc == m_Operation.Operation))
                    {
                        // Both SetNtp and ToPc set the clock from the local time of
                        // this PC when the job runs, not when it was queued.
                        DateTime dt = DateTime.Now;
                        // Update(dt) fills the clock fields from dt. The GMT direction from
                        // DateTimeGmt is applied only when chekedGmt is true.
                        m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.Update(dt);
                        //Update GMT
                        if(m_Operation.chekedGmt == true)
                        {
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.UpdateGmtDirection(m_Operation.DateTimeGmt);
                        }
                    }
                    else if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.Manual == m_Operation.Operation)
                    {
                        // Manual sets the clock from the caller's DateTimeforManual; as in the
                        // branch above, the GMT direction changes only when chekedGmt is true.
                        m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.Update(m_Operation.DateTimeforManual);
                        //Update GMT
                        if (m_Operation.chekedGmt == true)
                        {
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.UpdateGmtDirection(m_Operation.DateTimeGmt);
                        }
                    }
                    else if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.SummerTime == m_Operation.Operation)
                    {
                        // The switch and the hour are stored as their ToString text in Enable and
                        // Value.
                        m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.Enable = m_Operation.SwitchForSummertime.ToString();
                        m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.Value = m_Operation.anHourSummertime.ToString();
                    }
                    // This step does not depend on Operation. For example, Manual with
                    // SetSummerTime true writes both the new time and the summer-time switch and
                    // hour in the one package write. Only Enable and Value are set here, not
                    // SummerTimeSetting.
                    if (m_Operation.SetSummerTime == true)
                    {
                        CDeviceAdminSetting deviceSummerTimeSetting;
                        deviceSummerTimeSetting = m_Device.DeviceData.DeviceAdminSetting;
                        deviceSummerTimeSetting.PermanentSetting.DateTimeSetting.SummerTime.Enable = m_Operation.SwitchForSummertime.ToString();
                        deviceSummerTimeSetting.PermanentSetting.DateTimeSetting.SummerTime.Value = m_Operation.anHourSummertime.ToString();
                    }
                    bFlagGetData = false;
                    if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.SetNtp == m_Operation.Operation)
                    {
                        bFlagGetData = true;
                        // On this path, only SetNtp changes the NTP server address and port.
                        m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.ServerAddress = m_Operation.ServerAddress;
                        m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.PortNo = m_Operation.PortNumber;
                    }
                    if (this.GetDataByPackage_DeviceInfo() == false)
                    {
                        this.m_LastErrorApi = "GetDataByPackage_DeviceInfo";
                        return;
                    }
                    // Set timedate.
                    if(this.WriteDevicePermanentSetting_DateTime_byPackage(bFlagGetData) == false)
                    {
                        this.m_LastErrorApi = "WriteDevicePermanentSetting_DateTime";
                        return;
                    }
                    // Reads back after the write, so DeviceDataB02 holds what the device reports
                    // now; a failure here records the same API name as the first read.
                    if (this.GetDataByPackage_DateTimeSetting() == false)
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_DateTime";
                        return;
                    }
                }
                else
                {
                    // On this path SetNtp writes the NTP detail and, optionally, the GMT
                    // direction, and does not go through the permanent date/time writes below.
                    if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.SetNtp == m_Operation.Operation)
                    {
                        if (this.GetDeviceInfoDetail_Ntp() == false)
                        {
                            this.m_LastErrorApi = "GetDeviceInfoDetail_Ntp";
                            return;
                        }
                        // If the device already has auto time setting on, its polling time is
                        // kept. Otherwise auto time setting is turned on with PollingTime "24".
                        if (m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting == true)
                        {
                            m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting = m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting;
                            m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.PollingTime = m_Device.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp.PollingTime;
                        }
                        else
                        {
                            m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting = true;
                            m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp.PollingTime = "24";
                        }
                        // Writes the auto-time flag and polling time just set in DeviceData.
                        if (this.WriteDeviceInfoDetail_Ntp() == false)
                        {
                            this.m_LastErrorApi = "WriteDeviceInfoDetail_Ntp";
                            return;
                        }

                        //Update GMT
                        if (m_Operation.chekedGmt == true)
                        {
                            // The GMT direction is set and written with its own call, only when
                            // chekedGmt is true.
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.UpdateGmtDirection(m_Operation.DateTimeGmt);
                            if (this.WriteDevicePermanentSetting_DateTime_Gmt() == false)
                            {
                                this.m_LastErrorApi = "WriteDevicePermanentSetting_DateTime_Gmt";
                                return;
                            }
                        }            
                    }
                    else
                    {
                        if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.ToPc == m_Operation.Operation)
                        {
                            DateTime dt = DateTime.Now;
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.Update(dt);
                            //Update GMT
                            if (m_Operation.chekedGmt == true)
                            {
                                m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.UpdateGmtDirection(m_Operation.DateTimeGmt);
                            }
                        }
                        else if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.Manual == m_Operation.Operation)
                        {
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.Update(m_Operation.DateTimeforManual);
                            //Update GMT
                            if (m_Operation.chekedGmt == true)
                            {
                                m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.UpdateGmtDirection(m_Operation.DateTimeGmt);
                            }
                        }
                        else if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.SummerTime == m_Operation.Operation)
                        {
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.Enable = m_Operation.SwitchForSummertime.ToString();
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.Value = m_Operation.anHourSummertime.ToString();
                        }

                        // The write call follows the operation. SummerTime uses the summer-time
                        // write; ToPc and Manual use
                        // WriteDevicePermanentSetting_DateTime_Pc_Manual, which receives
                        // chekedGmt.
                        if (CDateTimeSettingOperation.DateTimeSettingOperationEnum.SummerTime == m_Operation.Operation)
                        {
                            if (this.WriteDevicePermanentSetting_DateTime_SummerTime() == false)
                            {
                                this.m_LastErrorApi = "WriteDevicePermanentSetting_DateTime";
                                return;
                            }
                        }
                        else if ((CDateTimeSettingOperation.DateTimeSettingOperationEnum.ToPc == m_Operation.Operation) ||
                            (CDateTimeSettingOperation.DateTimeSettingOperationEnum.SetNtp == m_Operation.Operation) ||
                            (CDateTimeSettingOperation.DateTimeSettingOperationEnum.Manual == m_Operation.Operation))
                        {
                            if (this.WriteDevicePermanentSetting_DateTime_Pc_Manual(m_Operation.chekedGmt) == false)
                            {
                                this.m_LastErrorApi = "WriteDevicePermanentSetting_DateTime";
                                return;
                            }
                        }
                        // Applied after the main write and independent of Operation; it also
                        // copies SummerTimeSetting from the caller. With Operation SummerTime and
                        // SetSummerTime both true, the summer-time write runs twice, the second
                        // time with these values.
                        if (m_Operation.SetSummerTime == true)
                        {
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.Enable = m_Operation.SwitchForSummertime.ToString();
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.Value = m_Operation.anHourSummertime.ToString();
                            m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting.SummerTime.SummerTimeSetting
                                = m_Operation.SummerTimeDetailSetting.Copy();
                            if (this.WriteDevicePermanentSetting_DateTime_SummerTime() == false)
                            {
                                this.m_LastErrorApi = "WriteDevicePermanentSetting_DateTime";
                                return;
                            }
                        }
                    }

                    // On this path, progress is first reported here, after all writes; the package
                    // path reports nothing between 1 and 90.
                    m_ProgressValue = 10;
                    RaiseProgressEvent(m_ProgressValue);
                    // Reads the date/time setting and then the NTP detail back after the writes.
                    if (this.GetDevicePermanentSetting_DateTime() == false)
                    {
                        this.m_LastErrorApi = "GetDevicePermanentSetting_DateTime";
                        return;
                    }
                    m_ProgressValue = 40;
                    RaiseProgressEvent(m_ProgressValue);

                    if (this.GetDeviceInfoDetail_Ntp() == false)
                    {
                        this.m_LastErrorApi = "GetDeviceInfoDetail_Ntp";
                        return;
                    }
                }
                m_ProgressValue = 90;
                RaiseProgressEvent(m_ProgressValue);
                // m_Result becomes true only after the read-back succeeds on either path.
                m_Result = true;
                return;
            }
            catch (Exception e)
            {
                completedError = e;
                return;
            }
            finally
            {
                // Runs on every path, including when the lock was never taken or Login never
                // happened.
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
                // Raises one completion per run, with m_Result and any caught exception.
                RaiseCompletedEvent(m_Result, "", completedError, false);
            }
        }
        #endregion
    }
}
