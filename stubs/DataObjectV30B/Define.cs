// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Define.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Define
{
    [global::System.Serializable]
    public partial class CTsiCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTsiSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string BoxNo = "";
        public string GroupAbbrNo = "";
        public string AbbrNo = "";
        public string TsiInfo = "";
        public string Destination = "";
        public object Index;
    }
}
