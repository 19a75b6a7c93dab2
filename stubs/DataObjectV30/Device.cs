// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device
{
    [global::System.Serializable]
    public partial class CAbbrBuddyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrData
    {
    }
    [global::System.Serializable]
    public partial class CConfigCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CConfigData
    {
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_NotGmt Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_NotGmt)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CComDateTime ComDateTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CComDateTime();
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting_SummerTime
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_SummerTime Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_SummerTime)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSummerTime SummerTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSummerTime();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CPermanentSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CNetworkSetting NetworkSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.CDeviceDetailInfo DeviceDetailInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.CDeviceDetailInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfoList ExternalCertificateInfoList;
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CEmail
    {
        public string SubjectNo { get; set; } = "";
        public string ContentNo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrData
    {
    }
    [global::System.Serializable]
    public partial class CInternalWebServer
    {
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CListBuddyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CNetworkSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CNetworkSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CNetworkSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Network.CNtp Ntp;
    }
    [global::System.Serializable]
    public partial class CPanel
    {
        public string Unit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CAuthDeviceSetting AuthDeviceSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CReferLicenceSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsi Tsi;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CDateTimeSetting DateTimeSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_SummerTime DateTimeSetting_SummerTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_SummerTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CDateTimeSetting_Time DateTimeSetting_Time { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CDateTimeSetting_Time();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_NotGmt DateTimeSetting_NotGmt { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDateTimeSetting_NotGmt();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CScan Scan;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CSystemPermanentSetting SystemPermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CSystemPermanentSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CSecurity Security { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CSecurity();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CPanel Panel { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CPanel();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CPermanentIfax Ifax;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CPermanentFax Fax;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CInternalWebServer InternalWebServer;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf NetworkFaxPermanentInf;
    }
    [global::System.Serializable]
    public partial class CPrintInSending
    {
        public string LongPaperSend { get; set; } = "";
        public string PrintInFaxSending { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKeyData
    {
    }
    [global::System.Serializable]
    public partial class CRealTwainDefault
    {
        public string PanelLockTimeOut { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CScan
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CPrintInSending PrintInSending { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CPrintInSending();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CScanFunction ScanFunction { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CScanFunction();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CScanDefault ScanDefault { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CScanDefault();
        public string CompressMono { get; set; } = "";
        public string CompressJpeg { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSubjectSettingListCollection SubjectSettingList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSubjectSettingListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.ContentSettingListCollection ContentSettingList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.ContentSettingListCollection();
        public static char GetPackageHeader() { throw new global::System.NotImplementedException(); }  // TODO
        public object GetPackageDataRecord() { throw new global::System.NotImplementedException(); }  // TODO
        public static char GetPackageSubjectHeader() { throw new global::System.NotImplementedException(); }  // TODO
        public object GetPackageSubjectDataRecord() { throw new global::System.NotImplementedException(); }  // TODO
        public static char GetPackageContentHeader() { throw new global::System.NotImplementedException(); }  // TODO
        public object GetPackageContentDataRecord() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CScanDefault
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSendDetailMode SendDetailMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSendDetailMode();
    }
    [global::System.Serializable]
    public partial class CScanFunction
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CRealTwainDefault RealTwainDefault { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CRealTwainDefault();
    }
    [global::System.Serializable]
    public partial class CSendDetailMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CEmail Email { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CEmail();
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting SummerTimeSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting();
        public string Value { get; set; } = "";
        public bool HasSummerTimeDetail { get; set; }
    }
    [global::System.Serializable]
    public partial class CSystemConnection
    {
        public string PrefixSuffix { get; set; } = "";
        public string MobilePrint { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSystemConnection Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSystemConnection)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object IsMobilePrint { get; set; }
        public bool IsPrefixSuffix { get; set; }
    }
    [global::System.Serializable]
    public partial class CValidDate
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CValidDate Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CValidDate)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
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
