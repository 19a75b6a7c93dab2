// Stand-in for the older data objects: the key under which a list is handed between plugins
// (clipboard, file results): its type's full name, as the V719 data objects answer it.

namespace DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}
