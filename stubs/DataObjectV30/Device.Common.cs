// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common
{
    [global::System.Serializable]
    public partial class CEnumDefine
    {
        public enum EEditFlag
        {
            AddAuthenticationServer,
            Deleted,
            Delete,
            Update,
            NoUpdate,
            New,
        }
    }
}
