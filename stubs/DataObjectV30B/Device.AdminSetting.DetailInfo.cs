// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo
{
    [global::System.Serializable]
    public partial class CAdf
    {
        public string Installed = "";
        public string Type = "";
    }
    [global::System.Serializable]
    public partial class CDeviceGeneralInfo
    {
        public string MarketArea = "";
        public string ProductName = "";
        public string Oem = "";
        public string ExternalIfMode = "";
        public string ProductID = "";
        public string Company = "";
    }
    [global::System.Serializable]
    public partial class CDuplex
    {
        public string Installed = "";
        public string Type = "";
    }
    [global::System.Serializable]
    public partial class CHdd
    {
        public string Installed = "";
        public string Exist = "";
        public string Status = "";
        // The flag form of Installed ("true"/"false"), as the device reports it.
        public bool IsInstalled { get { return Installed == "true"; } set { Installed = value ? "true" : "false"; } }
    }
    [global::System.Serializable]
    public partial class CLoadingOption
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd Hdd = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CHdd();
        public string BiometricAuthenticationDevice = "";
        public string CardAuthenticationDevice = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType EnableCardType = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CDuplex Duplex = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CDuplex();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CAdf Adf = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CAdf();
    }
    /// <summary>The device's functions as its device info names them; IsSupportFax, IsSupportFax2nd and IsSupportIfax follow the Fax, Fax2 and Ifax answers ("true").</summary>
    [global::System.Serializable]
    public partial class CSupportFunction
    {
        public string CopyInfo = "";
        public string Print = "";
        public string Scan = "";
        public string Fax = "";
        public string Fax2 = "";
        public string SipAdapter = "";
        public string Ifax = "";
        public string IpAddressFax = "";
        public bool IsSupportFax3rd;
        public string Fax3 = "";
        public bool IsSupportFax4th;
        public string Fax4 = "";
        public bool IsAllowIPFilterSetting;
        public string AllowIPFilterSetting = "";
        public bool IsMultiLanSupport;
        public string MultiLanSupport = "";
        public bool IsSupportFax2nd { get { return string.Equals(Fax2, "true", global::System.StringComparison.OrdinalIgnoreCase); } }
        public bool IsSupportIpAddressFax;
        public bool IsSupportSipAdapter;
        public bool IsSupportIfax { get { return string.Equals(Ifax, "true", global::System.StringComparison.OrdinalIgnoreCase); } }
        public bool IsSupportFax { get { return string.Equals(Fax, "true", global::System.StringComparison.OrdinalIgnoreCase); } }
        public string UsbHostBoard = "";
    }
}
