// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CSendConfiguration();
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public string GroupAbbrNo { get; set; } = "";
        public string Name { get; set; } = "";
        public string SendGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.stringCollection AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.stringCollection();
        public string Model { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CSendConfiguration();
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class stringCollection : global::System.Collections.CollectionBase
    {
        public string this[int index] { get { return (string)List[index]; } set { List[index] = value; } }
        public int Add(string value) { return List.Add(value); }
    }
}
