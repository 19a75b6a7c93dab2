// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device
{
    [global::System.Serializable]
    public partial class CContentSetting
    {
        public string ContentNo { get; set; } = "";
        public string Content { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CContentSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CContentSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CCustomPatternSettingDetail
    {
        public bool IsEnable { get; set; }
        public string Enable { get; set; } = "";
        public string Name { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting_NotGmt
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting_SummerTime
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime SummerTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDevicePartStatus DevicePartStatus { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDevicePartStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CStatusInfo StatusInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CStatusInfo();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPermanentSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting NetworkSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceDetailInfo DeviceDetailInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceDetailInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfoList ExternalCertificateInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfoList();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress Address = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting();
        public bool SourceDeviceIsMonochrome { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox DeviceBox { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox();
    }
    [global::System.Serializable]
    public partial class CDevicePartStatus
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd Hdd { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd();
    }
    [global::System.Serializable]
    public partial class CEmail
    {
        public string SubjectNo { get; set; } = "";
        public string ContentNo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CEnable
    {
    }
    [global::System.Serializable]
    public partial class CExternalCertificateDetails
    {
        public string CertId { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CIssuer Issuer { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CIssuer();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubject Subject { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubject();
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CMultiLinesSetting MultiLinesSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CMultiLinesSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CForwarding Forwarding { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CForwarding();
    }
    [global::System.Serializable]
    public partial class CIfax
    {
    }
    [global::System.Serializable]
    public partial class CInternalWebServer
    {
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CIssuer
    {
        public string CommonName { get; set; } = "";
        public string Organization { get; set; } = "";
        public string OrganizationUnit { get; set; } = "";
        public string CityName { get; set; } = "";
        public string StateName { get; set; } = "";
        public string CountryCode { get; set; } = "";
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
        public string Unit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting AuthDeviceSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting DateTimeSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi Tsi = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSystemPermanentSetting SystemPermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSystemPermanentSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSecurity Security { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CSecurity();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPanel Panel { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPanel();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime DateTimeSetting_SummerTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_SummerTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time DateTimeSetting_Time { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt DateTimeSetting_NotGmt { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDateTimeSetting_NotGmt();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScan Scan = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScan();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax Ifax = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentIfax();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentFax Fax = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CPermanentFax();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CInternalWebServer InternalWebServer = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CInternalWebServer();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf NetworkFaxPermanentInf = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf();
    }
    [global::System.Serializable]
    public partial class CPowerStatus
    {
        public string SubPower { get; set; } = "";
        public string Sleep { get; set; } = "";
        public string LowPower { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CPrintInSending
    {
        public string LongPaperSend { get; set; } = "";
        public string PrintInFaxSending { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CPrinterStatus
    {
        public string State { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CRealTwainDefault
    {
        public string PanelLockTimeOut { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CScan
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrintInSending PrintInSending { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrintInSending();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanFunction ScanFunction { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanFunction();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanDefault ScanDefault { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScanDefault();
        public string CompressMono { get; set; } = "";
        public string CompressJpeg { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSettingListCollection SubjectSettingList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSettingListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.ContentSettingListCollection ContentSettingList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.ContentSettingListCollection();
    }
    [global::System.Serializable]
    public partial class CScanDefault
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSendDetailMode SendDetailMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSendDetailMode();
    }
    [global::System.Serializable]
    public partial class CScanFunction
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CRealTwainDefault RealTwainDefault { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CRealTwainDefault();
    }
    [global::System.Serializable]
    public partial class CScannerStatus
    {
        public string State { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSendDetailMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CEmail Email { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CEmail();
    }
    [global::System.Serializable]
    public partial class CStatusInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrinterStatus PrinterStatus { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPrinterStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScannerStatus ScannerStatus { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CScannerStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemStatus SystemStatus { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemStatus();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPowerStatus PowerStatus { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CPowerStatus();
    }
    [global::System.Serializable]
    public partial class CSubject
    {
        public string CommonName { get; set; } = "";
        public string Organization { get; set; } = "";
        public string OrganizationUnit { get; set; } = "";
        public string CityName { get; set; } = "";
        public string StateName { get; set; } = "";
        public string CountryCode { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSubjectSetting
    {
        public string SubjectNo { get; set; } = "";
        public string SubjectTitle { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSubjectSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CSubjectSettingListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSummerTime
    {
        public string Enable { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting SummerTimeSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting();
        public string Value { get; set; } = "";
        public bool HasSummerTimeDetail { get; set; }
    }
    [global::System.Serializable]
    public partial class CSystemConnection
    {
        public string PrefixSuffix { get; set; } = "";
        public string MobilePrint { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemConnection Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemConnection)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object IsMobilePrint { get; set; }
        public bool IsPrefixSuffix { get; set; }
    }
    [global::System.Serializable]
    public partial class CSystemStatus
    {
        public string ServiceMode { get; set; } = "";
        public string AdminMode { get; set; } = "";
        public string DeviceLock { get; set; } = "";
        public string ProgramUpdate { get; set; } = "";
        public string Interrupt { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CValidDate
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CValidDate)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Second { get; set; } = "";
        public string Minute { get; set; } = "";
        public string Hour { get; set; } = "";
        public string Day { get; set; } = "";
        public string Month { get; set; } = "";
        public string Year { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class ContentSettingListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
}
