using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using System;
using System.Collections.Specialized;
using System.Reflection;
using FileHandling = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger.CLogUtility;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// Reads address book and settings from a device. Execute builds a list of public method names
    /// and calls each by reflection in list order. Case3 runs a second VLAN list after the first.
    /// </summary>
    public class CGetAddress : CAbstractMfpAccess
    {
        /// <summary>
        /// Behavior varies depending on AddressVLAN.
        /// </summary>
        private StringCollection m_AppNameList = new StringCollection();
        /// <summary>
        /// List to be executed only for AddressVLAN.
        /// </summary>
        private StringCollection m_VLANRequestsList = new StringCollection();
        /// <summary>
        /// Variables to be used for API method names for controlling exceptions
        /// </summary>
        private string m_CurrentApiName;
        /// <summary>
        /// Type of operation selection
        /// </summary>
        private CDevice.VLANCase m_eTypeOfOperation;

        public CGetAddress(String logFolder, CDevice.VLANCase TypeOfOperation)
            : base(logFolder)
        {
            // m_Result starts false so an early return is reported as failure.
            m_eTypeOfOperation = TypeOfOperation;
            m_Result = false;
            m_LastErrorApi = "";
        }

        public override void Execute()
        {
            bool isDeviceLock = false;
            // The log file name is fixed before the logger is created so the header and footer go
            // to the same "Load" file for this host.
            m_LogFileName = FileHandling.GetLogfileName(HostAddress, "Load");
            try
            {
                myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
                myLogger.LogHeader(CAbstractMfpAccess.GetMessageResource("BulkMaintenance"), m_Device.HostAddress, m_RegisteredMfpName);
                m_ProgressValue = 0;
                RaiseProgressEvent(m_ProgressValue);

                // Each early return sets m_LastErrorApi to the step name and leaves m_Result
                // false. The finally then writes a failure footer.
                if (!GetOpenApiVersionByHttp())
                {
                    m_LastErrorApi = "GetOpenApiVersionByHttp";
                    return;
                }

                if (!InitAppReq())
                {
                    m_LastErrorApi = "InitAppReq";
                    return;
                }

                try
                {
                    // Device connection
                    if (!Login())
                    {
                        m_LastErrorApi = "Login";
                        return;
                    }
                    try
                    {
                        //Defines the list of method names to be executed
                        if (IsOverVersionCommon(51, 1))
                        {
                            if (!EnterDeviceLock())
                            {
                                m_LastErrorApi = "DeviceLock";
                                return;
                            }
                            isDeviceLock = true;
                            GetDataByPacket();
                        }
                        else
                        {
                            // Obtaining device information (setting values for models that do not support VLAN Cases 1-3 such as bulk repeaters)
                            if (!m_eTypeOfOperation.Equals(CDevice.VLANCase.None))
                            {
                                GetDeviceInfoDetail_SupportVLAN();
                            }

                            //Common acquisition process
                            GetCommonData();

                            //Address Acquisition Processing
                            switch (m_eTypeOfOperation)
                            {
                                // None and Case1 read addresses the non-VLAN way. Case2 uses only
                                // the VLAN reads. Case3 does both, with the VLAN reads kept in a
                                // separate list that runs last.
                                case CDevice.VLANCase.None:
                                case CDevice.VLANCase.Case1:
                                    GetAddressData();
                                    break;
                                case CDevice.VLANCase.Case2:
                                    GetAddressDataVLAN();
                                    break;
                                case CDevice.VLANCase.Case3:
                                    GetAddressData();
                                    GetAddressDataVLANBoth();
                                    break;
                            }

                        }

                        Type type = GetType();
                        MethodInfo methodInfo = null;
                        object objResult = null;
                        // Progress step per listed method, shared by the main list and the Case3
                        // VLAN list. Example: starting at 0 with 10 names in total, each step adds
                        // 98 / 10 = 9.8.
                        double w = (98 - m_ProgressValue) / (m_AppNameList.Count + m_VLANRequestsList.Count);
                        for (int i = 0; i <= m_AppNameList.Count - 1; i++)
                        {
                            m_ProgressValue += w; RaiseProgressEvent(m_ProgressValue);
                            m_CurrentApiName = m_AppNameList[i];
                            // Type.GetMethod(string) finds public methods only. A name with no
                            // public method of that name is skipped, with no progress refund and
                            // no error.
                            methodInfo = type.GetMethod(m_CurrentApiName);

                            if (methodInfo != null)
                            {
                                objResult = methodInfo.Invoke(this, null);
                                // A method returning null leaves m_Result as the previous method
                                // set it. The first such call keeps the false set in the
                                // constructor.
                                if (objResult != null) m_Result = Convert.ToBoolean(objResult);

                                if (!m_Result)
                                {
                                    switch (m_eTypeOfOperation)
                                    {
                                        case CDevice.VLANCase.None:
                                        case CDevice.VLANCase.Case1:
                                            m_LastErrorApi = m_CurrentApiName;
                                            return;
                                        case CDevice.VLANCase.Case2:
                                            m_LastErrorApi = m_CurrentApiName;
                                            m_ResultVLAN = false;
                                            return;
                                        // For Case3 a failure records the API name but keeps
                                        // running the remaining names. m_Result therefore ends up
                                        // as the value from the last method that returned one.
                                        case CDevice.VLANCase.Case3:
                                            m_LastErrorApi = m_CurrentApiName;
                                            break;
                                    }
                                }
                            }
                        }

                        // The VLAN list runs only when the main list ended with m_Result true. A
                        // false result returns here and skips the VLAN steps.
                        if (m_Result == true)
                        {
                            // Executed only for models with dual VLAN support (Case3)
                            if (m_eTypeOfOperation.Equals(CDevice.VLANCase.Case3))
                            {
                                for (int i = 0; i <= m_VLANRequestsList.Count - 1; i++)
                                {
                                    m_ProgressValue += w; RaiseProgressEvent(m_ProgressValue);
                                    m_CurrentApiName = m_VLANRequestsList[i];
                                    methodInfo = type.GetMethod(m_CurrentApiName);
                                    if (methodInfo != null)
                                    {
                                        objResult = methodInfo.Invoke(this, null);
                                        if (objResult != null) m_ResultVLAN = Convert.ToBoolean(objResult);

                                        // m_ResultVLAN starts unset by this class and is only
                                        // assigned by a VLAN method's return. The first failing
                                        // VLAN call stops the run and leaves it false.
                                        if (!m_ResultVLAN)
                                        {
                                            m_LastErrorApi = m_CurrentApiName;
                                            return;
                                        }
                                    }
                                }
                            }
                        }
                        else
                        {
                            return;
                        }

                        // m_ResultVLAN becomes true only when every earlier step reached this
                        // point. Any early return leaves it as last set, so Case2 and Case3 report
                        // failure.
                        switch (m_eTypeOfOperation)
                        {
                            case CDevice.VLANCase.Case2:
                                m_ResultVLAN = true;
                                break;
                            case CDevice.VLANCase.Case3:
                                m_ResultVLAN = true;
                                break;
                        }

                        // Set confirmation value for forced completion
                        if (m_ProgressValue < 98)
                        {
                            m_ProgressValue = 98;
                        }
                        RaiseProgressEvent(98);
                    }
                    catch (Exception)
                    {
                        m_Result = false;
                        m_ResultVLAN = false;
                        m_LastErrorApi = m_CurrentApiName;
                    }
                    finally
                    {
                        // Device lock is released before logout so the lock is not left held by
                        // the session. It is released only when EnterDeviceLock succeeded, so a
                        // failed lock attempt never calls ExitDeviceLock.
                        if (isDeviceLock)
                        {
                            ExitDeviceLock();
                        }
                        Logout();
                    }
                }
                catch (Exception)
                {
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                // myLogger is null when creating the logger failed. In that case no footer is
                // written and Close is not called.
                if (myLogger != null)
                {
                    try
                    {
                        // Footer choice follows the operation type. Case2 reports only the VLAN
                        // result. Case3 writes two footers, the common result first and then the
                        // VLAN result.
                        switch (m_eTypeOfOperation)
                        {
                            case CDevice.VLANCase.None:
                            case CDevice.VLANCase.Case1:
                                if (m_Result)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                break;
                            case CDevice.VLANCase.Case2:
                                if (m_ResultVLAN)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                break;
                            case CDevice.VLANCase.Case3:
                                if (m_Result)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                if (m_ResultVLAN)
                                {
                                    myLogger.LogFooter(m_SuccessMessage);
                                }
                                else
                                {
                                    myLogger.LogFooter(m_FailureMessage);
                                }
                                break;
                        }
                        myLogger.Close();
                    }
                    catch (Exception)
                    {
                    }
                }
            }
        }
        /// <summary>
        /// Packet read order used for devices passing the version check. No VLAN list is added, so
        /// Case3 has no VLAN steps here.
        /// </summary>
        private void GetDataByPacket()
        {
            m_AppNameList.Add("GetDataByPackage_DeviceInfo");
            m_AppNameList.Add("GetDataByPackage_LogStatus");
            m_AppNameList.Add("GetDataByPackage_ScanSetting");
            m_AppNameList.Add("GetDataByPackage_AddressConfiguration");
            m_AppNameList.Add("GetDataByPackage_ProgramKeyConfiguration");
            m_AppNameList.Add("GetDataByPackage_Abbr");
            m_AppNameList.Add("GetDataByPackage_AbbrSmime");
            m_AppNameList.Add("GetDataByPackage_GroupAbbr");
            m_AppNameList.Add("GetDataByPackage_ProgramKey");
            m_AppNameList.Add("GetDataByPackage_ProgramSmime");
        }
        /// <summary>
        /// OpenAPI common acquisition process
        /// </summary>
        /// <remarks>If you need to add a list of methods here, consider joining the address acquisition process for both VLANs after this process.</remarks>
        private void GetCommonData()
        {
            m_AppNameList.Add("GetSupportMessage");													//Get firmware version information
            m_AppNameList.Add("GetLogStatus");														//Get log authentication status
            m_AppNameList.Add("GetDeviceInfo_SupportFunction");										//Get device supported functions
            m_AppNameList.Add("GetDeviceInfo_Option");												//Obtaining optional information for devices
            m_AppNameList.Add("GetDeviceInfoDetail_MarketArea");									//Get device sales area information
            m_AppNameList.Add("GetDevicePermanentSetting_Security");                                //Get device security settings
            m_AppNameList.Add("GetDevicePermanentSetting_ReferLicence");                            //Get usage limit settings for device option functions
            m_AppNameList.Add("GetDevicePermanentSetting_Tsi");                                     //Device TSI Information Acquisition Process
            m_AppNameList.Add("GetDevicePermanentSetting_Fax");										//Device Fax Related Information Acquisition Processing
            m_AppNameList.Add("GetAbbrConfiguration");												//Initialization process in preparation for address information acquisition (normal ABBR)
            m_AppNameList.Add("GetProgramKeyConfiguration");                                        //Initialization process in preparation for address information acquisition (program key)
            m_AppNameList.Add("GetDeviceInfoDetail_SystemConnection");                              //Get device connection status

            // When OpenAPI Ver.5.211 is used, UserBoxList acquisition is not performed.
            if(((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major != 5 || ((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Minor != 211)
            {
            m_AppNameList.Add("GetUserBoxList");                                                    //Get user box list
            }
        }
        /// <summary>
        /// Address acquisition process for common (no VLAN) devices
        /// </summary>
        private void GetAddressData()
        {
            m_AppNameList.Add("GetAbbr");															//Device Abbreviation Acquisition Process
            m_AppNameList.Add("GetAbbrSmime");														//Device S/MIME Abbreviation Acquisition Process
            m_AppNameList.Add("UpdateAbbrTsiForwardLinkInfo");				                        //Update Abbreviation TSI Information Registered for Transfer Linkage
        }
        /// <summary>
        /// Address acquisition process for VLAN device
        /// </summary>
        private void GetAddressDataVLAN()
        { 
            m_AppNameList.Add("GetAbbrMaintenanceVLAN");											//Device abbreviation acquisition process (supports VLAN Case1-3)
            m_AppNameList.Add("GetAbbrSmimeMaintenanceVLAN");                                       //S/MIME abbreviation acquisition process on the device (support for VLAN Case1-3)
            m_AppNameList.Add("UpdateAbbrTsiForwardLinkInfoMaintenanceVLAN");				        //Update abbreviation TSI information registered for transfer linkage (supports for VLAN Case1-3)
        }
        /// <summary>
        ///The list to be executed only for VLAN dual support models
        /// </summary>
        private void GetAddressDataVLANBoth()
        {
            m_VLANRequestsList.Add("GetAbbrMaintenanceVLAN");											//Device abbreviation acquisition process (supports VLAN Case1-3)
            m_VLANRequestsList.Add("GetAbbrSmimeMaintenanceVLAN");                                       //S/MIME abbreviation acquisition process on the device (support for VLAN Case1-3)
            m_VLANRequestsList.Add("UpdateAbbrTsiForwardLinkInfoMaintenanceVLAN");				        //Update abbreviation TSI information registered for transfer linkage (supports for VLAN Case1-3)
        }
    }
}
