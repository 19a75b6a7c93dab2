// Stand-in for DRADEVIO.bt.psa.v2.DataObjectV23 data objects: namespace DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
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
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public string Model { get; set; } = "";
        public string SendGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.stringCollection AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.stringCollection();
        public string Name { get; set; } = "";
        public string GroupAbbrNo { get; set; } = "";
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
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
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
