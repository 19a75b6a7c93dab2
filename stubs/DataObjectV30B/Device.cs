// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device
{
    [global::System.Serializable]
    public partial class CContentSetting
    {
        public string ContentNo = "";
        public string Content = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CContentSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CContentSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CCustomPatternSettingDetail
    {
        public bool IsEnable;
        public string Enable = "";
        public string Name = "";
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting_NotGmt
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting_SummerTime
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime SummerTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDevicePartStatus DevicePartStatus = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDevicePartStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CStatusInfo StatusInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CStatusInfo();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPermanentSetting PermanentSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPermanentSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting NetworkSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceDetailInfo DeviceDetailInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceDetailInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfoList ExternalCertificateInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfoList();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress Address = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication Authentication = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting DeviceAdminSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting();
        public bool SourceDeviceIsMonochrome;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox DeviceBox = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox();
    }
    [global::System.Serializable]
    public partial class CDevicePartStatus
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd Hdd = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd();
    }
    [global::System.Serializable]
    public partial class CEmail
    {
        public string SubjectNo = "";
        public string ContentNo = "";
    }
    [global::System.Serializable]
    public partial class CEnable
    {
    }
    [global::System.Serializable]
    public partial class CExternalCertificateDetails
    {
        public string CertId = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CIssuer Issuer = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CIssuer();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubject Subject = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubject();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CExternalCertificateDetails Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CExternalCertificateDetails)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CExternalCertificateInfoListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CFax
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CMultiLinesSetting MultiLinesSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CMultiLinesSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CForwarding Forwarding = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CForwarding();
    }
    [global::System.Serializable]
    public partial class CIfax
    {
    }
    [global::System.Serializable]
    public partial class CInternalWebServer
    {
        public bool IsEnable;
    }
    [global::System.Serializable]
    public partial class CIssuer
    {
        public string CommonName = "";
        public string Organization = "";
        public string OrganizationUnit = "";
        public string CityName = "";
        public string StateName = "";
        public string CountryCode = "";
    }
    [global::System.Serializable]
    public partial class CNetworkSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CNetworkSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CNetworkSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.CNtp Ntp = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.CNtp();
    }
    [global::System.Serializable]
    public partial class CPanel
    {
        public string Unit = "";
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting AuthDeviceSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting DateTimeSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi Tsi = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSystemPermanentSetting SystemPermanentSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSystemPermanentSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSecurity Security = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSecurity();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPanel Panel = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPanel();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime DateTimeSetting_SummerTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time DateTimeSetting_Time = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt DateTimeSetting_NotGmt = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScan Scan = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScan();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax Ifax = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentFax Fax = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentFax();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CInternalWebServer InternalWebServer = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CInternalWebServer();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf NetworkFaxPermanentInf = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf();
    }
    [global::System.Serializable]
    public partial class CPowerStatus
    {
        public string SubPower = "";
        public string Sleep = "";
        public string LowPower = "";
    }
    [global::System.Serializable]
    public partial class CPrintInSending
    {
        public string LongPaperSend = "";
        public string PrintInFaxSending = "";
    }
    [global::System.Serializable]
    public partial class CPrinterStatus
    {
        public string State = "";
    }
    [global::System.Serializable]
    public partial class CRealTwainDefault
    {
        public string PanelLockTimeOut = "";
    }
    [global::System.Serializable]
    public partial class CScan
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrintInSending PrintInSending = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrintInSending();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanFunction ScanFunction = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanFunction();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanDefault ScanDefault = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanDefault();
        public string CompressMono = "";
        public string CompressJpeg = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSettingListCollection SubjectSettingList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSettingListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.ContentSettingListCollection ContentSettingList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.ContentSettingListCollection();
    }
    [global::System.Serializable]
    public partial class CScanDefault
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSendDetailMode SendDetailMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSendDetailMode();
    }
    [global::System.Serializable]
    public partial class CScanFunction
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CRealTwainDefault RealTwainDefault = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CRealTwainDefault();
    }
    [global::System.Serializable]
    public partial class CScannerStatus
    {
        public string State = "";
    }
    [global::System.Serializable]
    public partial class CSendDetailMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CEmail Email = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CEmail();
    }
    [global::System.Serializable]
    public partial class CStatusInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrinterStatus PrinterStatus = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrinterStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScannerStatus ScannerStatus = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScannerStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemStatus SystemStatus = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPowerStatus PowerStatus = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPowerStatus();
    }
    [global::System.Serializable]
    public partial class CSubject
    {
        public string CommonName = "";
        public string Organization = "";
        public string OrganizationUnit = "";
        public string CityName = "";
        public string StateName = "";
        public string CountryCode = "";
    }
    [global::System.Serializable]
    public partial class CSubjectSetting
    {
        public string SubjectNo = "";
        public string SubjectTitle = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CSubjectSettingListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSummerTime
    {
        public string Enable = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting SummerTimeSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting();
        public string Value = "";
        public bool HasSummerTimeDetail;
    }
    [global::System.Serializable]
    public partial class CSystemConnection
    {
        public string PrefixSuffix = "";
        public string MobilePrint = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemConnection Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemConnection)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object IsMobilePrint;
        public bool IsPrefixSuffix;
    }
    [global::System.Serializable]
    public partial class CSystemStatus
    {
        public string ServiceMode = "";
        public string AdminMode = "";
        public string DeviceLock = "";
        public string ProgramUpdate = "";
        public string Interrupt = "";
    }
    [global::System.Serializable]
    public partial class CValidDate
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Second = "";
        public string Minute = "";
        public string Hour = "";
        public string Day = "";
        public string Month = "";
        public string Year = "";
    }
    [global::System.Serializable]
    public partial class ContentSettingListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
}
