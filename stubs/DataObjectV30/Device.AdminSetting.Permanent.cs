// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent
{
    [global::System.Serializable]
    public partial class CReferLicenceSetting
    {
        public global::System.Collections.ArrayList ReferLicenceGroupList { get; set; } = new global::System.Collections.ArrayList();
    }
}
