// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter
{
    [global::System.Serializable]
    public partial class CReferLicenceGroup
    {
        public object ReferPossibleLevel { get; set; }
        public object ReferGroupNo { get; set; }
        public object ReferGroupName { get; set; }
    }
}
