// Stand-in for the older data objects: the key under which a list is handed between plugins
// (clipboard, file results): its type's full name, as the V719 data objects answer it.

namespace DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth
{
    public partial class CTrackInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
    public partial class CUserInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}
