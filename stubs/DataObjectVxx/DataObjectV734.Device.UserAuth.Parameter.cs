// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.Parameter
{
    [global::System.Serializable]
    public partial class CUserReferLicenceGroup
    {
        public string ReferGroupNo { get; set; } = "";
        public object Enable { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserReferLicenceGroupCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.Parameter.CUserReferLicenceGroup this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.Parameter.CUserReferLicenceGroup)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.Parameter.CUserReferLicenceGroup value) { return List.Add(value); }
    }
}
