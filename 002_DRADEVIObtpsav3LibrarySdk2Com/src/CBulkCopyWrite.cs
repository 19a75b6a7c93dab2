/*
 * Copies a source device's saved settings onto a target device as one bulk write job, reporting
 * progress and writing a log with a per-category summary. Execute reads the OpenAPI version,
 * initialises the app request and logs in, then, on the newer path, locks the device. It then
 * queues read methods by name in m_appNameList (through GetDataByPacket or GetCommonData) and runs
 * them through reflection. Next it converts m_Device's data in place for the target's version and
 * model, and picks a write routine from the operation type and device lock needs. Finally, nested
 * finally blocks release the lock, log out and write the footer from the target/executed counters.
 */
using System;
using System.Collections.Specialized;
using System.Reflection;
using System.Windows.Forms;
using System.Xml.Serialization;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.OpenAPISDK.BaseLayer.DevRequest;
using Version = DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public partial class CBulkCopyWrite : CAbstractMfpAccess
    {
        /// <summary>
        /// The four write flags choose which setting groups are written. m_WriteAddress and
        /// m_WriteAuthentication also decide which summary blocks the footer prints. On the older
        /// path, m_WriteAuthentication or m_WriteReferLicence force a device lock in
        /// checkDeviceLockRequire.
        /// </summary>
        private bool m_WriteAuthentication;
        private bool m_WriteAddress;
        private bool m_WriteReferLicence;
        private bool m_WriteCustomPattern;
        /// <summary>
        /// Set only by checkDeviceLockRequire, on the path below version 51.1. It selects the plain
        /// write routines when true and the _ActiveJobChk variants when false.
        /// </summary>
        private bool m_DeviceLockRequire;
        /// <summary>
        /// True only between a successful EnterDeviceLock and the matching ExitDeviceLock. Both
        /// finally blocks in Execute test it, and resetting it after the first release keeps the
        /// second finally from unlocking again.
        /// </summary>
        private bool m_DeviceLocked;
        /// <summary>
        /// Name of the method the reflection loop is running; it is copied into m_LastErrorApi when
        /// that method reports failure.
        /// </summary>
        private string m_CurrentApiName;
        /// <summary>
        /// Target/executed pairs that the footer prints together with their difference as the NG
        /// count; for example, 10 abbr targets and 8 executed give 2. They are only read in the
        /// code shown here.
        /// </summary>
        private int m_nAbbrTargetCount;
        private int m_nAbbrExecutedCount;
        private int m_nGroupAbbrTargetCount;
        private int m_nGroupAbbrExecutedCount;
        private int m_nProgramKeyTargetCount;
        private int m_nProgramKeyExecutedCount;
        private int m_nUserTargetCount;
        private int m_nUserExecutedCount;
        private int m_nUserAuthDataTargetCount;
        private int m_nUserAuthDataExecutedCount;
        private int m_nTrackTargetCount;
        private int m_nTrackExecutedCount;
        private DRADEVIO.bt.psa.v3.DataObjectV30B.CDevice m_SourceDevice;
        /// <summary>
        /// Selects both the read list and the write routine. Save and Duplication share one path,
        /// IpChange takes the VLAN path, and DuplicationIpChange runs both, normal first.
        /// </summary>
        private CDevice.VLANCase m_eTypeOfOperation;
        private int m_CountDownValue;
        private bool m_ReceivedRptCallback;
        private bool m_PackageWriteResult;
        private const int CALLBACK_TIMEOUT = 600;
        private DevReqManager m_DevReqManager;

        /// <summary>
        /// Ordered names of the public read methods Execute invokes by reflection. It is filled
        /// before the loop, and each entry should return bool, because its result is converted with
        /// Convert.ToBoolean.
        /// </summary>
        private StringCollection m_appNameList = new StringCollection();
        /// <summary>
        /// Only stores the options; no device access happens until Execute. m_Result starts false,
        /// so any early exit from Execute is logged as a failure.
        /// </summary>
        public CBulkCopyWrite
            (DRADEVIO.bt.psa.v3.DataObjectV30B.CDevice sourceDevice,
            string logFolder, bool writeAuthentication, bool writeAddress,
            bool writeReferLicence, bool writeCustomPattern,
            CDevice.VLANCase TypeOfOperation)
            : base(logFolder)
        {
            m_SourceDevice = sourceDevice;
            m_WriteAuthentication = writeAuthentication;
            m_WriteAddress = writeAddress;
            m_WriteReferLicence = writeReferLicence;
            m_WriteCustomPattern = writeCustomPattern;
            m_Result = false;
            m_LastErrorApi = "";
            m_DeviceLockRequire = false;
            m_DeviceLocked = false;
            m_eTypeOfOperation = TypeOfOperation;
        }
        public override void Execute()
        {
            // myLogger is created inside the try, so if its construction throws it stays unset and
            // the footer finally skips logging on the null check.
            m_LogFileName = CLogUtility.GetLogfileName(HostAddress, "Write");
            try
            {
                myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
                myLogger.LogHeader(GetMessageResource("BulkCopy"), m_Device.HostAddress, m_RegisteredMfpName);
                m_ProgressValue = 0;
                RaiseProgressEvent(m_ProgressValue);
                // Each setup step that fails records its name in m_LastErrorApi and returns. That
                // leaves m_Result false and skips the 96 and 99 progress reports, while the
                // enclosing finally blocks still run.
                if (!GetOpenApiVersionByHttp())
                {
                    m_LastErrorApi = "GetOpenApiVersionByHttp";
                    return;
                }
                // Progress is raised to at least 4 after the version read, and each queued read
                // adds 2 more.
                if (m_ProgressValue < 4)
                {
                    m_ProgressValue = 4;
                }
                RaiseProgressEvent(m_ProgressValue);
                if (!InitAppReq())
                {
                    m_LastErrorApi = "InitAppReq";
                    return;
                }
                else
                {
                    try
                    {
                        // Logout sits in the finally of the try that begins after a successful
                        // Login, so a failed login returns without calling Logout.
                        if (!Login())
                        {
                            m_LastErrorApi = "Login";
                            return;
                        }
                        try
                        {
                            // When IsOverVersionCommon(51, 1) holds, the device is locked before
                            // any read and GetAuthCapability is queued first. Otherwise
                            // GetCommonData queues the reads and no lock is taken here.
                            if (IsOverVersionCommon(51, 1))
                            {
                                if (!EnterDeviceLock())
                                {
                                    m_LastErrorApi = "DeviceLock";
                                    return;
                                }
                                m_DeviceLocked = true;
                                m_appNameList.Add("GetAuthCapability");

                                // List order is execution order. IpChange queues only the VLAN
                                // capability read, with no packaged reads. DuplicationIpChange
                                // queues the packaged reads and then the VLAN capability read.
                                switch (this.m_eTypeOfOperation)
                                {
                                    case CDevice.VLANCase.kCaseSave:
                                    case CDevice.VLANCase.kCaseDuplication:
                                        this.GetDataByPacket();
                                        break;
                                    case CDevice.VLANCase.kCaseIpChange:
                                        this.m_appNameList.Add("GetAuthCapabilityVLAN");
                                        break;
                                    case CDevice.VLANCase.kCaseDuplicationIpChange:
                                        this.GetDataByPacket();
                                        this.m_appNameList.Add("GetAuthCapabilityVLAN");
                                        break;
                                }

                            }
                            else
                            {
                                GetCommonData();
                            }

                            // Type.GetMethod(string) finds only public methods, so a misspelled or
                            // non-public name returns null and is skipped with no error. A method
                            // returning null leaves bResult at its previous value, which is false
                            // before any call has succeeded, so that stops the run. With 12 queued
                            // names, progress goes 4 → 28.
                            Type t = this.GetType();
                            MethodInfo method = null;
                            Object result = null;
                            bool bResult = false;
                            for (int count = 0; count < m_appNameList.Count; count++)
                            {
                                m_ProgressValue += 2;
                                RaiseProgressEvent(m_ProgressValue);
                                m_CurrentApiName = m_appNameList[count];
                                method = t.GetMethod(m_CurrentApiName);
                                if (method != null)
                                {
                                    result = method.Invoke(this, null);
                                    if (result != null)
                                    {
                                        bResult = Convert.ToBoolean(result);
                                    }
                                    if (bResult == false)
                                    {
                                        m_LastErrorApi = m_CurrentApiName;
                                        return;
                                    }
                                }
                            }
                            // blRes starts false, and every return inside the following try leaves
                            // m_Result false. The finally below still releases the lock.
                            bool blRes = false;
                            try
                            {
                                if (this.m_eTypeOfOperation == CDevice.VLANCase.kCaseSave
                                    || this.m_eTypeOfOperation == CDevice.VLANCase.kCaseDuplication)
                                {
                                    // 通常の設定保存時
                                    this.maskNotSupportAbbr();
                                }
                                else
                                {
                                    //VLAN設定保存時 or IP変更時
                                    this.maskNotSupportAbbrVLAN();
                                }
                                // Group abbreviation masking runs for every operation type, after
                                // the operation-specific abbreviation mask.
                                this.maskNotSupportGroupAbbr();

                                //V3へのデータ変換対応/////////////////////////////////////////////
                                // SMIME仕様変更
                                updateForSmime();

                                //V3 data to V4  or V4 or V5 data 
                                updateForVersion();

                                // Used later as an argument to the V5-to-V4 function limit
                                // conversion and to keep Zeus monochrome sources out of the
                                // monochrome-to-colour step.
                                bool isSourceDeviceZeusMono = Utility.CVersionConvertUtility.IsMonochrome(m_OapVersion
                                    , this.m_Device.IsZusMnrvMonoMachine);
                                // The target's ThreeWayFunctionSetting, together with the major
                                // version, picks the conversion direction. Major 6 with the flag
                                // off takes the first branch, Major 51 with the flag on takes the
                                // second, and Major 6 with the flag on or Major 51 with the flag
                                // off takes neither.
                                bool bAuthEnabledTarget = this.m_Device.DeviceData.Authentication.ThreeWayFunctionSetting;

                                //V4以上 or V4 or V5 data - > V5 data
                                if (((Version)m_OapVersion).Major >= 5 && ((Version)m_OapVersion).Major < 51
                                    && (!bAuthEnabledTarget))
                                {
                                    //サーバ認証機能停止時
                                    this.updateFuriganaForV4ToV5();
                                    this.updateTrackFunctionLimitV4toV5();
                                    // Passed by ref so the converter replaces the FunctionLimit
                                    // value held in the device data itself.
                                    ConvertServerFunctionLimitV4ToV5(
                                        ref this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit);
                                    ConvertAuthDefaultActionV4toV5();
                                    ConvertNoAuthPrintOnV4ToV5(
                                        ref this.m_Device.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn);
                                }
                                // ExE2以降8060以降 or Zeus5.2nd(v51)以降 or V5 data - > V4 or V4以上 
                                else if ((((Version)m_OapVersion).Major < 5 || ((Version)m_OapVersion).Major >= 51)
                               && (bAuthEnabledTarget))
                                {
                                    //サーバ認証機能稼働時
                                    this.deleteUserNotSupportedByV4();
                                    this.updateBioDataForV5toV4();
                                    this.updateUserFunctionLimitV5toV4();
                                    this.updateTrackFunctionLimitV5toV4();
                                    // The V5-to-V4 function limit conversion also receives whether
                                    // the source is a Zeus monochrome machine.
                                    ConvertServerFunctionLimitV5ToV4(
                                        ref this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit,
                                        isSourceDeviceZeusMono);
                                    ConvertNoAuthPrintOnV5ToV4(
                                        ref this.m_Device.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn);
                                }
                                //Monochrom - > ZeusYellow or ZeusMagenta or ZeusYellowMagenta or ZeusYellowMagentaBlack or ZeusYellowBlack or ZeusMagentaBlack
                                //Monochrom - > Citrine or Citrine2 or GTG or 後継 
                                if (this.m_Device.DeviceData.SourceDeviceIsMonochrome
                                    && !isSourceDeviceZeusMono
                                    && this.m_Device.IsOpenAPIVer5)
                                {
                                    // Runs only when the source data came from a monochrome device
                                    // that is not a Zeus monochrome machine and the target uses
                                    // OpenAPI version 5.
                                    updateFunctionLimitForV5ColorFromMonochrome();
                                }

                                // A combined device-and-server auth type is reduced to device
                                // auth, and each user's AuthNo is shifted down into the device
                                // range. AuthNo values that are not numeric, or that fall outside
                                // both ranges, are left as they are.
                                if (this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer"))
                                {
                                    this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device";

                                    int UserAuthNo = 0;
                                    foreach (
                                        DataObjectV30B.Device.UserAuth.CUserInfo UserInfo
                                        in m_Device.DeviceData.Authentication.UserCollection)
                                    {

                                        UserAuthNo = 0;
                                        if (Int32.TryParse(UserInfo.AuthUserSetting.AuthNo, out UserAuthNo))
                                        {
                                            // 16773120 to 16774119 map to 0 to 999; for example,
                                            // 16773125 becomes 5.
                                            if (UserAuthNo > 16773119 && UserAuthNo < 16774120)
                                            {
                                                UserInfo.AuthUserSetting.AuthNo = Convert.ToString(UserAuthNo - 16773120);
                                            }
                                            //ServerAuth数  - > DeviceAuth数
                                            else if (UserAuthNo > 29999 && UserAuthNo < 31001)
                                            {
                                                // 30000 to 31000 map to 0 to 1000; for example,
                                                // 30042 becomes 42.
                                                UserInfo.AuthUserSetting.AuthNo = Convert.ToString(UserAuthNo - 30000);
                                            }
                                        }
                                    }
                                }
                                //書き込みデータがMono機からのデータのまま、Monoに書くときの処理
                                this.updateForMonochrome();
                                updateFunctionLimitForV5Monochrom();
                                updateForMonochromeZeusRENNEVO();

                                //VLAN_Device is Source.
                                if (VLANDeviceSource)
                                {
                                    // When the source is a VLAN device, the MaxEntry limit in
                                    // DeviceData is replaced by its VLAN limit.
                                    this.m_Device.DeviceData.Authentication.AuthCapability.MaxEntry = this.m_Device.DeviceData.Authentication.AuthCapability.MaxEntryVLAN;
                                }

                                if (this.m_eTypeOfOperation.Equals(CDevice.VLANCase.kCaseIpChange))
                                {
                                    // For IpChange, the same replacement is made on DeviceDataB02,
                                    // the second data set the object holds.
                                    this.m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry = this.m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN;
                                }

                                // A false result logs AuthAsingOver and aborts the write. The
                                // finally still releases the lock, and m_Result stays false.
                                if (!updateForAsing())
                                {
                                    myLogger.UserLog(GetMessageResource("AuthAsingOver"), "E");
                                    blRes = false;
                                    return;
                                }

                                // These model-specific adjustments run in a fixed order after the
                                // general conversions and before any write routine is chosen.
                                this.UpdateForZeusSZX0();

                                //ExE ｰ＞ Venus15書き込みを納める
                                this.ConvertToVenus15();


                                updateFunctionLimitZeus5_2nd();
                                //ZeusMonochrom 5th書き込み対応
                                UpdateCardTypeForMnvZeus5th();
                                //Zeus Sch
                                this.UpdateForZuesS();

                                // Devices at 51.1 or later always finish with updateForCitrine and
                                // WriteToCitrin. SysObjectId model checks happen only at exactly
                                // version 51.2.
                                if (IsOverVersionCommon(51, 1))
                                {
                                    if (((Version)m_OapVersion).Major == 51
                                        && ((Version)m_OapVersion).Minor == 2)
                                    {
                                        if (IsMonochromeCitrine(m_Device.SysObjectId))
                                        {
                                            updateForMonochromeCitrine();
                                        }

                                        // For Citrine S, writing authentication requires
                                        // EnableChangeAuthSetting, or the job stops with
                                        // NotSupport. Address writing is switched off, which also
                                        // removes the address summary from the footer, since the
                                        // footer reads m_WriteAddress.
                                        if (IsCitrineS(m_Device.SysObjectId))
                                        {
                                            if (m_WriteAuthentication)
                                            {
                                                if (!this.EnableChangeAuthSetting())
                                                {
                                                    myLogger.UserLog(GetMessageResource("NotSupport"), "E");
                                                    blRes = false;
                                                    return;
                                                }

                                                updateForCitrineS();
                                            }
                                            if (m_WriteAddress)
                                            {
                                                m_WriteAddress = false;
                                            }
                                        }
                                        // Citrine S AIO has the same authentication gate, but
                                        // keeps address writing enabled.
                                        if (IsCitrineSAIO(m_Device.SysObjectId) && m_WriteAuthentication)
                                        {
                                            if (!this.EnableChangeAuthSetting())
                                            {
                                                myLogger.UserLog(GetMessageResource("NotSupport"), "E");
                                                blRes = false;
                                                return;
                                            }

                                            updateForCitrineSAIO();
                                        }
                                    }
                                    updateForCitrine();
                                    blRes = WriteToCitrin();
                                }
                                else
                                {
                                    // On the older path, the lock requirement selects the routine
                                    // family: plain writes when a lock is needed, and
                                    // _ActiveJobChk variants otherwise.
                                    checkDeviceLockRequire();
                                    if (m_DeviceLockRequire)
                                    {
                                        // Package writes need the AppReqSetPackageData API in the
                                        // supported list, a host address that is not IPv6, and
                                        // isSupportBox.
                                        if (m_SupportApiList.Contains("AppReqSetPackageData")
                                            && (!IsV6Address(toIpAddress(HostAddress)))
                                            && (isSupportBox()))
                                        {
                                            // Version 5.211 uses the normal writes even when
                                            // package writes are available.
                                            if (((Version)m_OapVersion).Major == 5
                                                && ((Version)m_OapVersion).Minor == 211)
                                            {
                                                switch (this.m_eTypeOfOperation)
                                                {
                                                    case CDevice.VLANCase.kCaseSave:
                                                    case CDevice.VLANCase.kCaseDuplication:
                                                        blRes = WriteNormal();
                                                        break;
                                                    case CDevice.VLANCase.kCaseIpChange:
                                                        blRes = WriteNormalVLAN();
                                                        break;
                                                    case CDevice.VLANCase.kCaseDuplicationIpChange:
                                                        blRes = WriteNormal();
                                                        blRes = WriteNormalVLAN();
                                                        break;
                                                }
                                            }
                                            else
                                            {
                                                switch (this.m_eTypeOfOperation)
                                                {
                                                    case CDevice.VLANCase.kCaseSave:
                                                    case CDevice.VLANCase.kCaseDuplication:
                                                        blRes = WritePackage();
                                                        break;
                                                    case CDevice.VLANCase.kCaseIpChange:
                                                        blRes = WritePackageVLAN();
                                                        break;
                                                    case CDevice.VLANCase.kCaseDuplicationIpChange:
                                                        blRes = WritePackage();
                                                        blRes = WritePackageVLAN();
                                                        break;
                                                }
                                            }
                                        }
                                        else
                                        {
                                            switch (this.m_eTypeOfOperation)
                                            {
                                                case CDevice.VLANCase.kCaseSave:
                                                case CDevice.VLANCase.kCaseDuplication:
                                                    blRes = WriteNormal();
                                                    break;
                                                case CDevice.VLANCase.kCaseIpChange:
                                                    blRes = WriteNormalVLAN();
                                                    break;
                                                case CDevice.VLANCase.kCaseDuplicationIpChange:
                                                    blRes = WriteNormal();
                                                    blRes = WriteNormalVLAN();
                                                    break;
                                            }
                                        }
                                    }
                                    else
                                    {
                                        // Same selection rules as above, with the _ActiveJobChk
                                        // variants because no device lock is required.
                                        if (m_SupportApiList.Contains("AppReqSetPackageData")
                                            && (!IsV6Address(toIpAddress(HostAddress)))
                                            && (isSupportBox()))
                                        {
                                            if (((Version)m_OapVersion).Major == 5
                                                && ((Version)m_OapVersion).Minor == 211)
                                            {
                                                switch (this.m_eTypeOfOperation)
                                                {
                                                    case CDevice.VLANCase.kCaseSave:
                                                    case CDevice.VLANCase.kCaseDuplication:
                                                        blRes = WriteNormal_ActiveJobChk();
                                                        break;
                                                    case CDevice.VLANCase.kCaseIpChange:
                                                        blRes = WriteNormal_ActiveJobChkVLAN();
                                                        break;
                                                    case CDevice.VLANCase.kCaseDuplicationIpChange:
                                                        blRes = WriteNormal_ActiveJobChk();
                                                        blRes = WriteNormal_ActiveJobChkVLAN();
                                                        break;
                                                }
                                            }
                                            else
                                            {
                                                switch (this.m_eTypeOfOperation)
                                                {
                                                    case CDevice.VLANCase.kCaseSave:
                                                    case CDevice.VLANCase.kCaseDuplication:
                                                        blRes = WritePackage_ActiveJobChk();
                                                        break;
                                                    case CDevice.VLANCase.kCaseIpChange:
                                                        blRes = WritePackage_ActiveJobChkVLAN();
                                                        break;
                                                    case CDevice.VLANCase.kCaseDuplicationIpChange:
                                                        blRes = WritePackage_ActiveJobChk();
                                                        blRes = WritePackage_ActiveJobChkVLAN();
                                                        break;
                                                }
                                            }
                                        }
                                        else
                                        {
                                            switch (this.m_eTypeOfOperation)
                                            {
                                                case CDevice.VLANCase.kCaseSave:
                                                case CDevice.VLANCase.kCaseDuplication:
                                                    blRes = WriteNormal_ActiveJobChk();
                                                    break;
                                                case CDevice.VLANCase.kCaseIpChange:
                                                    blRes = WriteNormal_ActiveJobChkVLAN();
                                                    break;
                                                case CDevice.VLANCase.kCaseDuplicationIpChange:
                                                    blRes = WriteNormal_ActiveJobChk();
                                                    blRes = WriteNormal_ActiveJobChkVLAN();
                                                    break;
                                            }
                                        }
                                    }
                                }
                            }
                            catch (Exception)
                            {
                                // Any exception from conversion or writing counts as a failure;
                                // the finally below still releases the lock.
                                blRes = false;
                            }
                            finally
                            {
                                // The lock is released as soon as writing ends, before progress
                                // moves to 96 and before Logout in the outer finally.
                                if (m_DeviceLocked)
                                {
                                    ExitDeviceLock();
                                    m_DeviceLocked = false;
                                }
                            }
                            // Progress is raised to at least 96 once the write stage completes,
                            // whatever its result.
                            if (m_ProgressValue < 96)
                            {
                                m_ProgressValue = 96;
                            }
                            RaiseProgressEvent(m_ProgressValue);
                            // This is the only assignment of m_Result in Execute, so success is
                            // reported only when the write stage completes.
                            m_Result = blRes;


                        }
                        catch (Exception)
                        {
                        }
                        finally
                        {
                            // Logout runs after any held device lock has been released, so
                            // the lock is released while the session is still valid.
                            if (m_DeviceLocked)
                            {
                                ExitDeviceLock();
                                m_DeviceLocked = false;
                            }
                            Logout();
                        }
                    }
                    catch (Exception)
                    {
                    }
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                // The footer is written even after early returns. myLogger is null only when
                // logger creation failed.
                if (myLogger != null)
                {
                    try
                    {
                        if (m_Result)
                        {
                            myLogger.LogFooter(m_SuccessMessage);
                        }
                        else
                        {
                            myLogger.LogFooter(m_FailureMessage);
                            // Each link of the fault detail chain is checked, so the error details
                            // are printed only when every part is present.
                            if (m_Fault != null)
                            {
                                if (m_Fault.detail != null)
                                {
                                    if (m_Fault.detail.Result != null)
                                    {
                                        myLogger.LogFooter(m_Fault.detail.Result.ErrorDetails);
                                    }
                                }
                            }
                        }
                        // Writes an empty line between the result message and the summary blocks.
                        myLogger.LogFooter("");
                        // Printed only while m_WriteAddress is still true; the Citrine S branch
                        // clears it.
                        if (m_WriteAddress)
                        {
                            myLogger.LogFooter(GetMessageResource("AddressSetting"));
                            myLogger.LogFooter(CLogUtility.LogFormat(
                                GetMessageResource("Result"), GetMessageResource("Abbr"),
                                GetMessageResource("GroupAbbr"), GetMessageResource("ProgramKey")));
                            myLogger.LogFooter(CLogUtility.LogFormat(
                                GetMessageResource("TargetCount"),
                                m_nAbbrTargetCount, m_nGroupAbbrTargetCount, m_nProgramKeyTargetCount));
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("OKCount"),
                                m_nAbbrExecutedCount, m_nGroupAbbrExecutedCount, m_nProgramKeyExecutedCount));
                            // NG is target minus executed per category; for example, 5 group abbr
                            // targets with 5 executed gives 0.
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("NGCount"),
                                m_nAbbrTargetCount - m_nAbbrExecutedCount,
                                m_nGroupAbbrTargetCount - m_nGroupAbbrExecutedCount,
                                m_nProgramKeyTargetCount - m_nProgramKeyExecutedCount));
                        }
                        // The authentication block prints only track and user counts; the user
                        // auth data counters are not printed here.
                        if (m_WriteAuthentication)
                        {
                            myLogger.LogFooter(GetMessageResource("AuthSetting"));
                            myLogger.LogFooter(CLogUtility.LogFormat(
                                GetMessageResource("Result"),
                                GetMessageResource("TrackSetting"), GetMessageResource("UserSetting")));
                            myLogger.LogFooter(CLogUtility.LogFormat(GetMessageResource("TargetCount"),
                                m_nTrackTargetCount, m_nUserTargetCount));
                            myLogger.LogFooter(CLogUtility.LogFormat(
                                GetMessageResource("OKCount"), m_nTrackExecutedCount, m_nUserExecutedCount));
                            myLogger.LogFooter(CLogUtility.LogFormat(
                                GetMessageResource("NGCount"),
                                m_nTrackTargetCount - m_nTrackExecutedCount,
                                m_nUserTargetCount - m_nUserExecutedCount));
                        }
                        // The logger is closed inside the try, so an exception while writing the
                        // footer skips Close and is swallowed.
                        myLogger.Close();
                    }
                    catch (Exception)
                    {
                    }
                }
            }
            // Reached only when Execute did not return early, so 99 marks a run that got through
            // every stage.
            RaiseProgressEvent(99);
        }
        /// <summary>
        /// Queues the packaged reads used on the 51.1-and-later path. Execute adds
        /// GetAuthCapability before calling this, so that read runs first.
        /// </summary>
        private void GetDataByPacket()
        {
            m_appNameList.Add("GetDataByPackage_DeviceInfo");
            m_appNameList.Add("GetDataByPackage_LogStatus");
            m_appNameList.Add("GetDataByPackage_ReferLicenceSetting");
            m_appNameList.Add("GetDataByPackage_AddressConfiguration");
            m_appNameList.Add("GetDataByPackage_ProgramKeyConfiguration");
            m_appNameList.Add("GetDataByPackage_Abbr");
            m_appNameList.Add("GetDataByPackage_GroupAbbr");
            m_appNameList.Add("GetDataByPackage_ProgramKey");

            // When IsOverVersionCommon(51, 2) holds, two more authentication reads are queued
            // after the program key read.
            if (IsOverVersionCommon(51, 2))
            {
                m_appNameList.Add("GetDataByPackage_AuthDevieSetting");
                m_appNameList.Add("GetDataByPackage_UserAuthDataSelect");
            }
        }

        /// <summary>
        /// Builds the read list for the path below 51.1: fixed device info reads first, then reads
        /// chosen by the operation type, then the fax and connection reads. IpChange reads its
        /// capability through GetAuthCapabilityVLANDestinationConfirm instead of GetAuthCapability.
        /// </summary>
        private void GetCommonData()
        {
            m_appNameList.Add("GetSupportMessage");
            m_appNameList.Add("GetLogStatus");
            m_appNameList.Add("GetDeviceInfo_SupportFunction");
            m_appNameList.Add("GetDeviceInfo_Option");
            m_appNameList.Add("GetDeviceInfoDetail_Sensor");
            m_appNameList.Add("GetDevicePermanentSetting_NetworkFax");
            m_appNameList.Add("GetDeviceInfoDetail_MarketArea");
            m_appNameList.Add("GetDeviceInfoDetail_System");
            m_appNameList.Add("GetDevicePermanentSetting_Security");
            m_appNameList.Add("GetDevicePermanentSetting_System");


            switch (this.m_eTypeOfOperation)
            {
                case CDevice.VLANCase.kCaseSave:
                case CDevice.VLANCase.kCaseDuplication:
                    m_appNameList.Add("GetAuthCapability");
                    m_appNameList.Add("GetDevicePermanentSetting_Authentication");
                    m_appNameList.Add("GetDevicePermanentSetting_AuthDevice");
                    // Devices for which IsSparrow_1_2_SFP_Device is true skip the abbreviation and
                    // program key reads in every operation type.
                    if (!m_Device.IsSparrow_1_2_SFP_Device())
                    {
                        m_appNameList.Add("GetAbbrConfiguration");
                        m_appNameList.Add("GetProgramKeyConfiguration");
                    }
                    break;
                case CDevice.VLANCase.kCaseIpChange:
                    m_appNameList.Add("GetAuthCapabilityVLANDestinationConfirm");
                    m_appNameList.Add("GetDevicePermanentSetting_AuthenticationVLAN");
                    m_appNameList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");
                    if (!m_Device.IsSparrow_1_2_SFP_Device())
                    {
                        m_appNameList.Add("GetAbbrConfiguration");
                        m_appNameList.Add("GetProgramKeyConfiguration");
                    }
                    break;
                case CDevice.VLANCase.kCaseDuplicationIpChange:
                    m_appNameList.Add("GetAuthCapability");
                    m_appNameList.Add("GetDevicePermanentSetting_Authentication");
                    m_appNameList.Add("GetDevicePermanentSetting_AuthDevice");
                    m_appNameList.Add("GetAuthCapabilityVLAN");
                    m_appNameList.Add("GetDevicePermanentSetting_AuthenticationVLAN");
                    m_appNameList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");
                    if (!m_Device.IsSparrow_1_2_SFP_Device())
                    {
                        m_appNameList.Add("GetAbbrConfiguration");
                        m_appNameList.Add("GetProgramKeyConfiguration");
                    }
                    break;
            }

            m_appNameList.Add("GetDevicePermanentSetting_IFax");
            m_appNameList.Add("GetDeviceInfoDetail_WebDav");
            m_appNameList.Add("GetDeviceInfoDetail_SystemConnection");
            m_appNameList.Add("GetDevicePermanentSetting_Fax");

        }

        /// <summary>
        /// Resets the flag, then sets it when the version falls outside the window where
        /// IsOverVersionCommon(6, 9) holds and IsOverVersionCommon(51, 0) does not. Inside that
        /// window, writing authentication or the refer licence requires the lock. An address-only
        /// write requires it only when the prefix/suffix or mobile print setting differs between
        /// DeviceData and DeviceDataB02. With identical settings and no other writes, the flag
        /// stays false and the _ActiveJobChk variants run.
        /// </summary>
        private void checkDeviceLockRequire()
        {
            m_DeviceLockRequire = false;
            if (IsOverVersionCommon(6, 9) && (!IsOverVersionCommon(51, 0)))
            {
                if (m_WriteAuthentication || m_WriteReferLicence)
                {
                    m_DeviceLockRequire = true;
                    return;
                }
                else if (m_WriteAddress)
                {
                    bool PrefixSuf_Change = false;
                    bool MobilePrint_Change = false;
                    if (m_Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix
                        != m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
                    {
                        PrefixSuf_Change = true;
                    }
                    if (m_Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsMobilePrint != m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsMobilePrint)
                    {
                        MobilePrint_Change = true;
                    }
                    if (PrefixSuf_Change || MobilePrint_Change)
                    {
                        m_DeviceLockRequire = true;
                        return;
                    }
                }

            }
            else
            {
                m_DeviceLockRequire = true;
            }
        }

        /// <summary>
        /// Sets CertEditFlag to kKeepOrNone on every abbreviation and program key whose EditFlag is
        /// kNew or kKeepOrNone; entries with any other EditFlag are left unchanged.
        /// </summary>
        private void updateForSmime()
        {
            string sCertInfo = null;
            int friendlyNameLen;

            foreach (DataObjectV30B.Device.Address.CAbbr tmpAbbr in m_Device.DeviceData.Address.AbbrCollection)
            {
                if (tmpAbbr.EditFlag == CEnumDefine.EEditFlag.kNew || tmpAbbr.EditFlag == CEnumDefine.EEditFlag.kKeepOrNone)
                {
                    sCertInfo = tmpAbbr.SendConfiguration.AddressInfo.CertificationData;
                    if (sCertInfo != null)
                    {
                        friendlyNameLen = 0;
                        friendlyNameLen = sCertInfo.Length;
                    }
                    tmpAbbr.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.kKeepOrNone;
                }
            }

            // The same rule applies to program keys, using their own send address info.
            foreach (DataObjectV30B.Device.Address.CProgramKey tmpProg in m_Device.DeviceData.Address.ProgramKeyCollection)
            {
                if (tmpProg.EditFlag == CEnumDefine.EEditFlag.kNew || tmpProg.EditFlag == CEnumDefine.EEditFlag.kKeepOrNone)
                {
                    sCertInfo = tmpProg.SendConfiguration.AddressInfo.CertificationData;
                    if (sCertInfo != null)
                    {
                        friendlyNameLen = 0;
                        friendlyNameLen = sCertInfo.Length;
                    }
                    tmpProg.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.kKeepOrNone;
                }
            }
        }
    }
}
