// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.Parameter
{
    [global::System.Serializable]
    public partial class CUserReferLicenceGroup
    {
        public string ReferGroupNo { get; set; } = "";
        public object Enable { get; set; }
    }
}
