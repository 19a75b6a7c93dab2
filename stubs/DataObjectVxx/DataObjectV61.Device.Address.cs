// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public object Language { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CFaxConfiguration();
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CSendConfiguration();
        public object Furigana { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CFaxConfiguration
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CFaxCommonMode FaxCommonMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CFaxCommonMode();
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public string GroupAbbrNo { get; set; } = "";
        public string Name { get; set; } = "";
        public string SendGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.stringCollection AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.stringCollection();
        public string Model { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public object Language { get; set; }
        public object Furigana { get; set; }
        public object SearchKey { get; set; }
        public object WellUse { get; set; }
    }
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CFaxConfiguration();
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address.CSendConfiguration();
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CSendConfiguration
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CAddressInfo AddressInfo { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CAddressInfo();
    }
    [global::System.Serializable]
    public partial class stringCollection : global::System.Collections.CollectionBase
    {
        public string this[int index] { get { return (string)List[index]; } set { List[index] = value; } }
        public int Add(string value) { return List.Add(value); }
    }
}
