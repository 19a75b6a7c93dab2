/*
 * Holds the connection side of the device access class: per-instance endpoint settings and
 * credentials, a one-time build of the shared table of VLAN-capable system OIDs, and the request
 * methods that open, use and close a session with the device. GetOpenApiVersionByHttp reads the
 * device description to learn the protocol version, SSL flag and port, and sets version flags on
 * m_Device. InitAppReq then builds m_Req from those values, and every request method sends its XML
 * through m_Req. Login stores m_AuthKey, which all later requests embed, and EnterDeviceLock
 * stores m_LockKey for ExitDeviceLock. Each request method saves the raw reply in m_Response,
 * catches exceptions and returns false rather than throwing.
 */
using System;
using System.Threading;
using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Net;
using System.Net.Sockets;
using System.IO;
using System.Xml;
using System.Xml.Serialization;
using System.Security.Cryptography.X509Certificates;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.NetworkUtil;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.BaseLayer.Discovery;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        #region Field

        /// <summary>
        /// Both callback ports are read from CSetting once, when each instance is created, so later
        /// setting changes do not reach existing instances.
        /// </summary>
        protected int     m_CallBackPort    =  CSetting.GetDevReqPort();
        protected int     m_CallBackPortSsl =  CSetting.GetDevReqPortSSL();
        /// <summary>
        /// Default only: GetOpenApiVersionByHttp overwrites it when the device description has a
        /// PortNo, and InitAppReq passes it to AppRequest.
        /// </summary>
        protected int     m_Port            =  50001;
        /// <summary>
        /// Milliseconds, so 300000 is five minutes. It is copied into m_Req.Timeout in InitAppReq
        /// and has no effect on the 10000 ms description fetches.
        /// </summary>
        protected int     m_TimeOut         =  300000;

        protected string m_NetworkType       = "NW2";


        protected string m_AdminPassword = "";
        protected string m_OapUserName   = "";
        protected string m_OapPassword   = "";

        /// <summary>
        /// Starts empty, so GetLogStatus skips its request until GetSupportMessage has filled this
        /// list from an acknowledged reply.
        /// </summary>
        protected StringCollection m_SupportApiList = new StringCollection();
        /// <summary>
        /// Set by GetLogStatus from the device reply. The LogStatusString getter can also turn an
        /// empty value into "Full" from m_Fault.
        /// </summary>
        protected string m_LogStatusString = "";
        /// <summary>
        /// Resolved under SpecialFolder with a Windows-style relative path.
        /// </summary>
        protected string m_DataFolder = System.IO.Path.Combine(SpecialFolder, "Systemdata\\data");
        protected string m_SysOID = string.Empty;
        #endregion

        private string[] mySysOidTblIsTaigaY   = { "1.3.6.1.4.1.18334.1.1.1.2.1.86.2.*", "1.3.6.1.4.1.18334.1.1.1.2.1.87.2.*",
                                                   "1.3.6.1.4.1.18334.1.2.1.2.1.86.2.*", "1.3.6.1.4.1.18334.1.2.1.2.1.87.2.*" };

        public bool bNW1AuthCorrect = true;
        public bool bNW2AuthCorrect = true;
        private static readonly object s_VlanListLock = new object();
        private static bool s_VlanListAdded = false;
        public List<string> VLANEnabledDeviceList = new List<string>();
        private string[] mySysOidTblIsCitrineS = { "1.3.6.1.4.1.18334.1.1.1.1.1.31.1.*" }; //S Citrine
        private string[] mySysOidTblIsCitrineSGeneric = { "1.3.6.1.4.1.18334.1.2.1.1.1.31.1.*" }; 
        private string[] mySysOidTblIsCitrineSAIO = { "1.3.6.1.4.1.18334.1.1.1.2.1.117.2.*",
                                              "1.3.6.1.4.1.18334.1.2.1.2.1.117.2.*" };  // S Citrine AIO 
        private string[] mySysOidTblIsZeus5_2nd = { "1.3.6.1.4.1.18334.1.1.1.2.1.119.2.2", "1.3.6.1.4.1.18334.1.1.1.2.1.120.2.2",
                                              "1.3.6.1.4.1.18334.1.1.1.2.1.121.2.2", "1.3.6.1.4.1.18334.1.2.1.2.1.119.2.2", 
                                              "1.3.6.1.4.1.18334.1.2.1.2.1.120.2.2", "1.3.6.1.4.1.18334.1.2.1.2.1.121.2.2" }; // New Zeus5
        private string[] mySysOidTblIsZeus5_1st = { "1.3.6.1.4.1.18334.1.1.1.2.1.119.2.1", "1.3.6.1.4.1.18334.1.1.1.2.1.120.2.1",
                                              "1.3.6.1.4.1.18334.1.1.1.2.1.121.2.1", "1.3.6.1.4.1.18334.1.2.1.2.1.119.2.1", 
                                              "1.3.6.1.4.1.18334.1.2.1.2.1.120.2.1", "1.3.6.1.4.1.18334.1.2.1.2.1.121.2.1" }; // Old  Zeus5

        /// <summary>
        /// Appends every model-specific OID table to the shared static VLANSupportSysOIDTable, in a
        /// fixed order. Each call appends again, so a second call would duplicate every entry. The
        /// private constructor guards it with s_VlanListLock and s_VlanListAdded so it runs once
        /// per process.
        /// </summary>
        public static void AddVLANSysOID_to_List()
        {
            // j walks the new tail slots and x walks the source table. x is reset before each
            // block.
            int j = 0, x = 0;

            //Assigning IT5-42 VLAN Enable Sys OID
            x = 0;

            // Keeps the current array so its contents can be copied into the larger replacement.
            string[] vlanSysOIDTable = VLANSupportSysOIDTable;

            // The "- 1 + 1" cancels out, so the new length is the old length plus the table
            // length. For example, an old length of 5 plus 3 IT5_42 entries gives 8.
            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + IT5_42_SysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable != null)
                Array.Copy(vlanSysOIDTable, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + IT5_42_SysOIDTable.Length - 1 + 1, vlanSysOIDTable.Length));

            // Fills the last IT5_42_SysOIDTable.Length slots. With the example above, j runs 5..7
            // while x runs 0..2, so no earlier entry is overwritten.
            for (j = VLANSupportSysOIDTable.Length - IT5_42_SysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = IT5_42_SysOIDTable[x];
                x += 1;
            }

            //Assigning Eagle VLAN Enable Sys OID
            x = 0;
            // Same snapshot, grow and fill-tail step as the IT5_42 block. The tables that follow
            // repeat it, each adding its entries after all earlier ones.
            string[] vlanSysOIDTable1 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + EagleSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable1 != null)
                Array.Copy(vlanSysOIDTable1, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + EagleSysOIDTable.Length - 1 + 1, vlanSysOIDTable1.Length));
            for (j = VLANSupportSysOIDTable.Length - EagleSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = EagleSysOIDTable[x];
                x += 1;
            }

            //Assigning Sparrow VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable2 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + SparrowSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable2 != null)
                Array.Copy(vlanSysOIDTable2, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + SparrowSysOIDTable.Length - 1 + 1, vlanSysOIDTable2.Length));
            for (j = VLANSupportSysOIDTable.Length - SparrowSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = SparrowSysOIDTable[x];
                x += 1;
            }

            //Assigning DenebRENNEVO VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable3 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + DenebRENNEVOSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable3 != null)
                Array.Copy(vlanSysOIDTable3, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + DenebRENNEVOSysOIDTable.Length - 1 + 1, vlanSysOIDTable3.Length));
            for (j = VLANSupportSysOIDTable.Length - DenebRENNEVOSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = DenebRENNEVOSysOIDTable[x];
                x += 1;
            }

            //Assigning EagleBK VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable4 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + EagleBKSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable4 != null)
                Array.Copy(vlanSysOIDTable4, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + EagleBKSysOIDTable.Length - 1 + 1, vlanSysOIDTable4.Length));
            for (j = VLANSupportSysOIDTable.Length - EagleBKSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = EagleBKSysOIDTable[x];
                x += 1;
            }

            //Assigning SparrowBK VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable5 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + SparrowBKSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable5 != null)
                Array.Copy(vlanSysOIDTable5, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + SparrowBKSysOIDTable.Length - 1 + 1, vlanSysOIDTable5.Length));
            for (j = VLANSupportSysOIDTable.Length - SparrowBKSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = SparrowBKSysOIDTable[x];
                x += 1;
            }

            //Assigning HeliosRENNEVO VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable6 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + HeliosRENNEVOSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable6 != null)
                Array.Copy(vlanSysOIDTable6, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + HeliosRENNEVOSysOIDTable.Length - 1 + 1, vlanSysOIDTable6.Length));
            for (j = VLANSupportSysOIDTable.Length - HeliosRENNEVOSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = HeliosRENNEVOSysOIDTable[x];
                x += 1;
            }

            //Assigning MinervaWELTANEX VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable7 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + MinervaWELTANEXSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable7 != null)
                Array.Copy(vlanSysOIDTable7, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + MinervaWELTANEXSysOIDTable.Length - 1 + 1, vlanSysOIDTable7.Length));
            for (j = VLANSupportSysOIDTable.Length - MinervaWELTANEXSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = MinervaWELTANEXSysOIDTable[x];
                x += 1;
            }

            //Assigning SparrowH VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable8 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + SparrowHSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable8 != null)
                Array.Copy(vlanSysOIDTable8, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + SparrowHSysOIDTable.Length - 1 + 1, vlanSysOIDTable8.Length));
            for (j = VLANSupportSysOIDTable.Length - SparrowHSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = SparrowHSysOIDTable[x];
                x += 1;
            }

            //Assigning Falcon VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable9 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + FalconSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable9 != null)
                Array.Copy(vlanSysOIDTable9, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + FalconSysOIDTable.Length - 1 + 1, vlanSysOIDTable9.Length));
            for (j = VLANSupportSysOIDTable.Length - FalconSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = FalconSysOIDTable[x];
                x += 1;
            }

            //Assigning FalconBK VLAN Enable Sys OID
            x = 0;
            string[] vlanSysOIDTable10 = VLANSupportSysOIDTable;

            VLANSupportSysOIDTable = new string[VLANSupportSysOIDTable.Length + FalconBKSysOIDTable.Length - 1 + 1];
            if (vlanSysOIDTable10 != null)
                Array.Copy(vlanSysOIDTable10, VLANSupportSysOIDTable, Math.Min(VLANSupportSysOIDTable.Length + FalconBKSysOIDTable.Length - 1 + 1, vlanSysOIDTable10.Length));
            for (j = VLANSupportSysOIDTable.Length - FalconBKSysOIDTable.Length; j <= VLANSupportSysOIDTable.Length - 1; j++)
            {
                VLANSupportSysOIDTable[j] = FalconBKSysOIDTable[x];
                x += 1;
            }

            x = 0;
            
        }

        /// <summary>
        /// Looks up a localized text by key in MessageResource. A missing key yields an empty
        /// string rather than an exception, so callers can log its result directly.
        /// </summary>
        public static string GetMessageResource(string id)
        {
            if (MessageResource.Contains(id))
            {
                return Convert.ToString(MessageResource[id]);
            }
            else
            {
                return "";
            }
        }

        /// <summary>
        /// Reports progress for m_HostAddress to any subscriber. Values above 100 are clamped to
        /// 100, and lower values, including negatives, pass through unchanged.
        /// </summary>
        protected void RaiseProgressEvent(double progressValue)
        {
            if (progressValue > 100)
            {
                progressValue = 100;
            }
            // The null-conditional call makes this a no-op when nothing is subscribed to
            // OnProgressEvent.
            OnProgressEvent?.Invoke(m_HostAddress, progressValue);
        }


        #region Constructor
        /// <summary>
        /// Chains to the private constructor first, so the protocol version (3.0), the null logger,
        /// the device object and the VLAN table already exist before the log folder, messages and
        /// local address are set here.
        /// </summary>
        public CAbstractMfpAccess(string _LogFolder) : this()
        {
            m_LogFolder = _LogFolder;
            
            m_SuccessMessage = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger.CResourceUtility.GetResourceMessage("Log.Success");

            m_FailureMessage = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger.CResourceUtility.GetResourceMessage("Log.failure");

            CTcpUtil ipUtil = new CTcpUtil();

            // m_MyAddress comes from the local network interface found by CTcpUtil.
            ipUtil.GetLocalGatewayAndSubnet();
            m_MyAddress = ipUtil.IPAddress;
            // Blocks the constructor for 0 to 999 ms, depending on the current millisecond, which
            // also shifts the tick count that seeds the generator below.
            Thread.Sleep(DateTime.Now.Millisecond);
            // Taking Ticks modulo int.MaxValue keeps the seed within int range. Without it,
            // Convert.ToInt32 would throw an overflow on the 64-bit tick count.
            m_rnd = new Random(System.Convert.ToInt32(DateTime.Now.Ticks % 2147483647));
              
            m_EnableNdsoverTcp = new Hashtable();
            // Both hashtables are created empty and then filled by their set methods, so later
            // lookups never find a null table.
            setEnableNdsoverTcpips();

            m_EnableEightDigits = new Hashtable();
            setEnableEightDigits();

            NW2AsDestinationSupported = true;
        }

        /// <summary>
        /// Sets defaults shared by every construction path. The protocol version starts at 3.0
        /// until GetOpenApiVersionByHttp reads the real one.
        /// </summary>
        private CAbstractMfpAccess()
        {
            m_OapVersion = new ExVersion();
            m_OapVersion.Major = 3;
            m_OapVersion.Minor = 0;
            myLogger = new CNullLogger();
            m_Device = new CDevice();
            // The lock and flag are static, so of all instances built concurrently only one runs
            // AddVLANSysOID_to_List, and the others wait until the table is complete.
            lock (s_VlanListLock)
            {
                if (!s_VlanListAdded)
                {
                    AddVLANSysOID_to_List();
                    s_VlanListAdded = true;
                }
            }
        }
        #endregion

        #region Public Property
        public CDevice TargetDevice
        {
            get { return m_Device; }
            set { m_Device = value; }
        }

        public string RegisteredMfpName
        {
            set { m_RegisteredMfpName = value; }
            get { return m_RegisteredMfpName; }
        }

        public string LogFileName
        {
            get { return m_LogFileName; }
        }

        public bool Result
        {
            get { return m_Result; }
        }

        public bool ResultVLAN
        {
            get { return m_ResultVLAN; }
        }

        public X509Certificate Certificate
        {
            get { return m_Certificate; }
        }

        public bool DispWarning
        {
            get { return m_DispWarning; }
            set { m_DispWarning = value; }
        }

        public byte[] ConfigFile
        {
            get { return m_ConfigFileName; }
            set { m_ConfigFileName = value; }
        }

        public string LogStatusString
        {
            // If no status was read and the last fault reports GeneralOverInspectLogLimit, the
            // getter reports "Full". It stores that value, so the getter keeps reporting "Full"
            // afterwards even if m_Fault changes.
            get
            {
                // Each link in the chain is checked for null before ErrorDetails is compared, so a
                // missing fault or missing detail simply leaves the stored value.
                if ("".Equals(m_LogStatusString) && m_Fault != null && m_Fault.detail != null
                    && m_Fault.detail.Result != null && "GeneralOverInspectLogLimit".Equals(m_Fault.detail.Result.ErrorDetails))
                {
                    m_LogStatusString = "Full";
                }
                return m_LogStatusString;
            }
        }

        public string LastErrorApi
        {
            get { return m_LastErrorApi; }
        }

        public string HostAddress
        {
            set{ m_HostAddress = value; }
            get{ return m_HostAddress; }
        }
        

        public string AdminPassword
        {
            set{ m_AdminPassword = value; }
            get{ return m_AdminPassword; }
        }

        public string OapUserName
        {
            set{ m_OapUserName = value; }
            get{ return m_OapUserName; }
        }

        public string OapPassword
        {
            set { m_OapPassword = value; }
            get { return m_OapPassword; }
        }

        public bool AbortWithAuditLogNearFull 
        {
            get { return m_AbortWithAuditLogNearFull; }
            set { m_AbortWithAuditLogNearFull = value; } 
        }
        
        public DRADEVIO.bt.psa.v3.DataObjectV30B.CDevice.VLANCase TypeOfOperation
        {
            get { return m_TypeOfOperation; }
            set { m_TypeOfOperation = value; }
        }

        public bool IncludePKIDevice
        {
            get { return m_IncludePKIDevice; }
            set { m_IncludePKIDevice = value; }
        }

        public CFault Fault
        {
            get { return m_Fault; }
        }

        public string ErrorDetail
        {
            get { return this.m_ErrorDetail; }
        }

        public bool CommunicatedBySsl
        {
            get {return m_Ssl; }
        }

        #region CAppOption
        /// <summary>アプリケーションオプション情報</summary>
        public CAppOption AppOption
        {
            // Created on first read, so this getter never returns null unless null was explicitly
            // assigned through the setter.
            get
            {
                if (m_AppOption == null)
                {
                    m_AppOption = new CAppOption();
                }

                return m_AppOption;
            }
            set
            {
                m_AppOption = value;
            }
        }

        #endregion

        #endregion

        #region Public Method
        /// <summary>
        /// Builds the request channel from the current host, port, SSL flag, credentials and
        /// version. It must run after GetOpenApiVersionByHttp for the discovered values to be used.
        /// It returns false without building anything when no host is set.
        /// </summary>
        public bool InitAppReq()
        {
            if (m_HostAddress == null || "".Equals(m_HostAddress))
            {
                return false;
            }
           
            // Every later request method dereferences m_Req. Called before this, they hit a null
            // reference, which their catch blocks turn into false.
            m_Req = new AppRequest(m_HostAddress, m_Port, m_Ssl,
                                 m_OapUserName, m_OapPassword, m_OapVersion);
            m_Req.Timeout = m_TimeOut;
            m_Req.KeepAlive = true;
            // The namespace is derived from the version, so with version 3.0 it ends in
            // "OpenAPI-3-0". IsAck and the extract helpers compare replies against it.
            m_MessageNamespace = string.Format("http://www.dradevio.com/service/OpenAPI-{0}-{1}",
                                m_OapVersion.Major, m_OapVersion.Minor);

            return true;
        }

        /// <summary>
        /// Fetches the device description over HTTP with a 10 second timeout and copies the
        /// version, SSL flag and port into this object. It then derives model flags on m_Device and
        /// fetches the description again to read the authentication device list. Any exception is
        /// logged as an error and returns false, but values already copied before the failure
        /// remain set.
        /// </summary>
        public bool GetOpenApiVersionByHttp()
        {
            DeviceDescription deviceDescription = new DeviceDescription();
            string fmt = "http://{0}/OpenAPI/DeviceDescription/";
            string fmt_IPv6 = "http://[{0}]/OpenAPI/DeviceDescription/";
            XmlDocument xmlDevCap = new XmlDocument();
            XmlNode node = null;
            try
            {
                // IPv6 literals must be bracketed in a URL, so a separate format string is used
                // for them.
                if (IsV6Address(HostAddress))
                {
                    xmlDevCap = DeviceDescription.GetDeviceCapabilityByHttp(string.Format(fmt_IPv6, m_HostAddress), 10000);
                }
                else
                {
                    xmlDevCap = DeviceDescription.GetDeviceCapabilityByHttp(string.Format(fmt, m_HostAddress), 10000);
                }

                if (xmlDevCap == null)
                {
                    myLogger.UserLog(GetMessageResource("GetISOpenApiVersion"), "E");
                    return false;
                }

                node = xmlDevCap.SelectSingleNode("/Configuration/Version/Major/text()");
                // Each value is applied only when its node is present, so missing nodes keep the
                // current value (for example the default port 50001).
                if (node != null) m_OapVersion.Major = Convert.ToInt16(node.Value);

                node = xmlDevCap.SelectSingleNode("/Configuration/Version/Minor/text()");
                if (node != null) m_OapVersion.Minor = Convert.ToInt16(node.Value);

                node = xmlDevCap.SelectSingleNode("/Configuration/OpenApiConfiguration/Ssl/text()");
                if (node != null) m_Ssl = Convert.ToBoolean(node.Value);

                node = xmlDevCap.SelectSingleNode("/Configuration/OpenApiConfiguration/PortNo/text()");
                if (node != null) m_Port = Convert.ToInt32(node.Value);

                // Both flags are cleared first, so a version outside the ranges below leaves them
                // false rather than keeping values from an earlier device.
                m_Device.IsOpenAPIVer5 = false;
                m_Device.IsOpenAPIVer4AndCitrine = false;
                // Major 5 to 50 marks the Ver5 flag. For example, Major 7 sets IsOpenAPIVer5 and
                // IsOverPoseidon, while Major 51 sets only IsOpenAPIVer4AndCitrine.
                if ((m_OapVersion.Major > 4) && (m_OapVersion.Major <51))
                {
                    m_Device.IsOpenAPIVer5 = true;
                }
                if ((m_OapVersion.Major == 4) || (m_OapVersion.Major==51))
                {
                    m_Device.IsOpenAPIVer4AndCitrine = true;
                }

                if ((m_OapVersion.Major >= 6) && (m_OapVersion.Major < 51))
                {
                    m_Device.IsOverPoseidon = true;
                }
                else
                {
                    m_Device.IsOverPoseidon = false;
                }

                // Recomputed because the version may have changed. The value InitAppReq set
                // earlier would otherwise no longer match the replies.
                m_MessageNamespace = string.Format("http://www.dradevio.com/service/OpenAPI-{0}-{1}",
                                    m_OapVersion.Major, m_OapVersion.Minor);

                //Get Auth device list
                if (IsV6Address(HostAddress))
                {
                    // The second fetch sends an explicit browser user-agent string. A null result
                    // just skips the authentication list and still returns true.
                    xmlDevCap = DeviceDescription.GetDeviceCapabilityByHttp(string.Format(fmt_IPv6, m_HostAddress), 10000, "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.1)");
                }
                else
                {
                    xmlDevCap = DeviceDescription.GetDeviceCapabilityByHttp(string.Format(fmt, m_HostAddress), 10000, "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.1)");
                }

                if (xmlDevCap != null)
                {
                    System.Xml.XmlNamespaceManager xNSMgr = null;
                    xNSMgr = new XmlNamespaceManager(xmlDevCap.NameTable);
                    // The authentication list lives in the UPnP device namespace, so XPath needs
                    // this prefix mapping to match it.
                    xNSMgr.AddNamespace("ab", "urn:schemas-upnp-org:device-1-0");

                    node = xmlDevCap.SelectSingleNode("//ab:AuthenticationDeviceList", xNSMgr);
                    if (node != null)
                    {
                        string tempName = null;
                        int i = 0;

                        // The inner query starts with "//", so it searches the whole document.
                        // Item(i) therefore picks the i-th Product in document order, paired with
                        // the i-th device by the counter.
                        foreach (XmlNode nodeEle in node.SelectNodes("//ab:AuthenticationDeviceList/ab:AuthenticationDevice", xNSMgr))
                        {
                            node = nodeEle.SelectNodes("//ab:AuthenticationDevice/ab:Product/text()", xNSMgr).Item(i);
                            i++;
                            if (node != null)
                            {
                                tempName = node.Value;
                                if (tempName != null && tempName.Length > 0)
                                {
                                    // Each non-empty product name overwrites the previous one, so
                                    // the last listed device with a name is what remains.
                                    m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.LoadAuthDeviceName = tempName;
                                }
                            }
                        }
                    }
                }

                myLogger.UserLog(GetMessageResource("GetISOpenApiVersion"), "I");
                return true;
            }
            catch (Exception)
            {
                try
                {
                    if (myLogger != null) myLogger.UserLog(GetMessageResource("GetISOpenApiVersion"), "E");
                }
                catch (Exception) {
                    // nothing to do
                }
            }
            return false;
        }

        /// <summary>
        /// Sends an administrator login with a 60 second session timeout and stores the returned
        /// auth key and the channel's certificate. It returns true only for an acknowledged reply
        /// that also carries a non-empty key.
        /// </summary>
        public bool Login()
        {
            string response = null;

            string msgFormat = "<AppReqLogin><OperatorInfo><UserType>Admin</UserType><Password>{0}</Password></OperatorInfo><TimeOut>{1}</TimeOut></AppReqLogin>";

            // The password is XML-escaped so characters such as < or & cannot break the request
            // markup.
            string msg = string.Format(msgFormat, System.Security.SecurityElement.Escape(m_AdminPassword), 60);

            int id = 0;
            int offset = 0;

            try
            {
                // Cleared first, so a failed or thrown login leaves an empty key rather than one
                // from an earlier session.
                m_AuthKey = "";
                response = m_Req.Request("AppReqLogin", id, offset, msg);
                m_Response = response;

                if (CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    m_AuthKey = CMessageUtility.ExtractAuthKey(m_Response, m_MessageNamespace);
                    m_Certificate = m_Req.Certificate;
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("Login"), "E");
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);

                    return false;
                }

                if (m_AuthKey == null || "".Equals(m_AuthKey))
                {
                    myLogger.UserLog(GetMessageResource("Login"), "E");

                    return false;
                }

                myLogger.UserLog(GetMessageResource("Login"), "I");

                return true;

            }
            catch (Exception)
            {
                // Exceptions are swallowed without a log entry or a fault, so m_Fault may still
                // hold an older fault.
                return false;
            }
        }

        /// <summary>
        /// Sends a logout using the current auth key. It returns true whenever the request does not
        /// throw, without checking whether the reply is an acknowledgement, and does not clear
        /// m_AuthKey.
        /// </summary>
        public bool Logout()
        {
            string response = null;
            string msgFormat = "<AppReqLogout><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqLogout>";

            string msg = string.Format(msgFormat, m_AuthKey);

            int id = 0;
            int offset = 0;

            try
            {
                response = m_Req.Request("AppReqLogout", id, offset, msg);
                m_Response = response;

                myLogger.UserLog(GetMessageResource("Logout"), "I");
                return true;

            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Asks the device which request types it supports, for the current auth key and version.
        /// On acknowledgement it replaces m_SupportApiList. On a negative reply the previous list
        /// is kept and the fault is stored.
        /// </summary>
        public bool GetSupportMessage()
        {
            string response = null;
            string msg = null;

            int id = 0;
            int offset = 0;

            try
            {
                msg = string.Format("<AppReqGetSupportMessage><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><Version><Major>{1}</Major><Minor>{2}</Minor></Version></AppReqGetSupportMessage>", m_AuthKey, m_OapVersion.Major, m_OapVersion.Minor);

                // Request and reply are both written to the XML log, which Login and Logout do not
                // do.
                myLogger.XmlLog("GetSupportMessage_In", msg);

                response = m_Req.Request("AppReqGetSupportMessage", id, offset, msg);
                m_Response = response;

                myLogger.XmlLog("GetSupportMessage_Out", response);

                if (CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("GetSupportFunction"), "I");
                    m_SupportApiList = new StringCollection();
                    CMessageUtility.SetSupportMessage(m_Response, m_MessageNamespace, m_SupportApiList);
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetSupportFunction"), "E");
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    return false;
                }
                return true;

            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Reads the audit log status and decides whether the caller should continue. If the device
        /// never listed AppReqGetLogStatus, it returns true without sending anything.
        /// </summary>
        public bool GetLogStatus()
        {
            if (!m_SupportApiList.Contains("AppReqGetLogStatus"))
            {
                return true;
            }

            string response = null;
            string msg = null;

            int id = 0;
            int offset = 0;

            try
            {
                msg = string.Format("<AppReqGetLogStatus><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><Version><Major>{1}</Major><Minor>{2}</Minor></Version></AppReqGetLogStatus>", m_AuthKey, m_OapVersion.Major, m_OapVersion.Minor);

                myLogger.XmlLog("GetLogStatus_In", msg);

                response = m_Req.Request("AppReqGetLogStatus", id, offset, msg);
                m_Response = response;

                myLogger.XmlLog("GetLogStatus_Out", response);

                // The status is stored before the acknowledgement check, so m_LogStatusString
                // reflects even a negative reply's content.
                string status = CMessageUtility.GetLosStatus(m_Response, m_MessageNamespace);

                m_LogStatusString = status;

                if (CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    // "Full" always fails. "NearFull" fails only when AbortWithAuditLogNearFull is
                    // set, otherwise it logs a warning and falls through to the final return true.
                    // Any other status logs info and returns true.
                    if ("Full".Equals(status))
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatusFull"), "E");
                        return false;
                    }
                    else if (m_AbortWithAuditLogNearFull && "NearFull".Equals(status))
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatusNearFull"), "E");
                        return false;
                    }
                    else if ("NearFull".Equals(status))
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatusNearFull"), "W");
                    }
                    else
                    {
                        myLogger.UserLog(GetMessageResource("GetLogStatus"), "I");
                        return true;
                    }
                }
                else
                {
                    myLogger.UserLog(GetMessageResource("GetLogStatus"), "E");
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    return false;
                }
                return true;

            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Requests a download lock with a 60 second timeout, using the current auth key, and
        /// stores the returned lock key. It returns true only for an acknowledged reply with a
        /// non-empty key.
        /// </summary>
        public bool EnterDeviceLock()
        {
            string response = null;
            string msgFormat = "<AppReqEnterDeviceLock><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockType>DownloadLock</LockType><PackageEntryFlg>Package</PackageEntryFlg>"
                            + "<TimeOut>{1}</TimeOut></AppReqEnterDeviceLock>";

            string msg = string.Format(msgFormat, m_AuthKey, 60);

            int id = 0;
            int offset = 0;

            try
            {
                // Cleared first, so ExitDeviceLock never sends a key left from an earlier lock
                // after this call fails.
                m_LockKey = "";
                response = m_Req.Request("AppReqEnterDeviceLock", id, offset, msg);
                m_Response = response;

                if (CMessageUtility.IsAck(response, m_MessageNamespace))
                {
                    m_LockKey = CMessageUtility.ExtractLockKey(m_Response, m_MessageNamespace);
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(response, m_MessageNamespace);
                    // The device's error detail is appended in parentheses to the localized
                    // message, so it is visible in the user log.
                    myLogger.UserLog(string.Format(GetMessageResource("EnterDeviceLock") + "({0})", m_Fault.detail.Result.ErrorDetails), "E");
                    
                    return false;
                }

                if (m_LockKey == null || "".Equals(m_LockKey))
                {
                    myLogger.UserLog(GetMessageResource("EnterDeviceLock"), "E");
                    return false;
                }

                myLogger.UserLog(GetMessageResource("EnterDeviceLock"), "I");
                return true;

            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Releases the lock obtained by EnterDeviceLock, sending both the auth key and the lock
        /// key. Like Logout, it returns true whenever the request does not throw, without
        /// inspecting the reply.
        /// </summary>
        public bool ExitDeviceLock()
        {
            string response = null;
            string msgFormat = "<AppReqExitDeviceLock><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey></AppReqExitDeviceLock>";

            string msg = string.Format(msgFormat, m_AuthKey, m_LockKey);

            int id = 0;
            int offset = 0;

            try
            {
                response = m_Req.Request("AppReqExitDeviceLock", id, offset, msg);
                m_Response = response;

                myLogger.UserLog(GetMessageResource("ExitDeviceLock"), "I");

                return true;

            }
            catch (Exception)
            {
                return false;
            }
        }
        #endregion 

    }
}
