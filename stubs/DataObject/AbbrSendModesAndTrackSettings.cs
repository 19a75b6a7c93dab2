// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects: what plugin 004's import from another device
// (v2.Library.DeviceImportLib, which hands its entries over in this v2 format) carries: address entries
// (name, send mode and the v2 send modes' addresses) and departments (name, password, ID) of the device read.
// Plain data holders.

namespace DRADEVIO.bt.psa.v2.DataObject
{
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection();
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth
{
    public partial class CTrackSetting
    {
        public string TrackName { get; set; } = "";
        public string TrackPassword { get; set; } = "";
        public string TrackInfo { get; set; } = "";
        public string TrackID { get; set; } = "";
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.Address
{
    public partial class CAbbr
    {
        public string Name { get; set; } = "";
        public string Furigana { get; set; } = "";
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CSendConfiguration();
    }
    [global::System.Serializable]
    public partial class CSendConfiguration
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.Parameter.CAddressInfo AddressInfo { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.Parameter.CAddressInfo();
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.Address.Parameter
{
    [global::System.Serializable]
    public partial class CAddressInfo
    {
        public string SendMode { get; set; } = "";
        public CEmailMode EmailMode { get; set; } = new CEmailMode();
        public CFaxMode FaxMode { get; set; } = new CFaxMode();
        public CIfaxMode IfaxMode { get; set; } = new CIfaxMode();
        public CSmbMode SmbMode { get; set; } = new CSmbMode();
        public CFtpServerMode FtpServerMode { get; set; } = new CFtpServerMode();
    }
    [global::System.Serializable]
    public partial class CEmailMode
    {
        public string ToInfo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFaxMode
    {
        public string PhoneNumber { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CIfaxMode
    {
        public string ToInfo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSmbMode
    {
        public string Host { get; set; } = "";
        public string Folder { get; set; } = "";
        public string User { get; set; } = "";
        public string Password { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFtpServerMode
    {
        public string Address { get; set; } = "";
        public string Folder { get; set; } = "";
        public string PortNo { get; set; } = "";
        public string User { get; set; } = "";
        public string Password { get; set; } = "";
    }
}
