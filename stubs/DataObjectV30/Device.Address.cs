// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public string GroupAbbrNo { get; set; } = "";
        public string Name { get; set; } = "";
        public string SendGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.CAbbrNoList AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.CAbbrNoList();
        public string Model { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class stringCollection : global::System.Collections.CollectionBase
    {
        public string this[int index] { get { return (string)List[index]; } set { List[index] = value; } }
        public int Add(string value) { return List.Add(value); }
    }
}
