// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo
{
    [global::System.Serializable]
    public partial class CAdf
    {
        public string Installed { get; set; } = "";
        public string Type { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDeviceGeneralInfo
    {
        public string MarketArea { get; set; } = "";
        public string ProductName { get; set; } = "";
        public string Oem { get; set; } = "";
        public string ExternalIfMode { get; set; } = "";
        public string ProductID { get; set; } = "";
        public string Company { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDuplex
    {
        public string Installed { get; set; } = "";
        public string Type { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CHdd
    {
        public string Installed { get; set; } = "";
        public string Exist { get; set; } = "";
        public string Status { get; set; } = "";
        public bool IsInstalled { get; set; }
    }
    [global::System.Serializable]
    public partial class CLoadingOption
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd Hdd { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd();
        public string BiometricAuthenticationDevice { get; set; } = "";
        public string CardAuthenticationDevice { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType EnableCardType { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CDuplex Duplex { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CDuplex();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CAdf Adf { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CAdf();
    }
    [global::System.Serializable]
    public partial class CSupportFunction
    {
        public string CopyInfo { get; set; } = "";
        public string Print { get; set; } = "";
        public string Scan { get; set; } = "";
        public string Fax { get; set; } = "";
        public string Fax2 { get; set; } = "";
        public string SipAdapter { get; set; } = "";
        public string Ifax { get; set; } = "";
        public string IpAddressFax { get; set; } = "";
        public bool IsSupportFax3rd { get; set; }
        public string Fax3 { get; set; } = "";
        public bool IsSupportFax4th { get; set; }
        public string Fax4 { get; set; } = "";
        public bool IsAllowIPFilterSetting { get; set; }
        public string AllowIPFilterSetting { get; set; } = "";
        public bool IsMultiLanSupport { get; set; }
        public string MultiLanSupport { get; set; } = "";
        public bool IsSupportFax2nd { get; set; }
        public bool IsSupportIpAddressFax { get; set; }
        public bool IsSupportSipAdapter { get; set; }
        public bool IsSupportIfax { get; set; }
        public bool IsSupportFax { get; set; }
        public string UsbHostBoard { get; set; } = "";
    }
}
