// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common
{
    [global::System.Serializable]
    public partial class CEnumDefine
    {
        public enum EEditFlag
        {
            Delete,
            Del,
            AddAuthenticationServer,
        }
    }
}
