// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter
{
    [global::System.Serializable]
    public partial class CAbbrNoList : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
}
