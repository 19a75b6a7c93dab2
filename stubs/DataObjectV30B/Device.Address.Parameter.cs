// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter
{
    [global::System.Serializable]
    public partial class CAbbrNoList : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CTimeAccessValue
    {
        public string Hour = "";
        public string Minute = "";
    }
    [global::System.Serializable]
    public partial class CTimer
    {
        public string Enable = "";
        public bool IsEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimeAccessValue TimeAccessValue = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimeAccessValue();
    }
}
