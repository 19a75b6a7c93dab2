// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects: namespace DRADEVIO.bt.psa.v2.DataObject.Device.Common.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v2.DataObject.Device.Common
{
    [global::System.Serializable]
    public partial class CEnumDefine
    {
        public enum EEditFlag
        {
            Deleted,
            Delete,
            Update,
            Edited,
        }
    }
}
