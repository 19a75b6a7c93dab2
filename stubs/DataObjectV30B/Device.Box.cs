// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box
{
    [global::System.Serializable]
    public partial class CBoxAttribute
    {
        public string Attribute = "";
    }
    [global::System.Serializable]
    public partial class CBoxInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxAttribute BoxAttribute = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxAttribute();
        public string TrackID = "";
        public object Name;
        public object BoxID;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CUserBoxList : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CBoxInfo value) { return List.Add(value); }
    }
}
