// Stand-in for the older data objects: the key under which a list is handed between plugins
// (clipboard, file results): its type's full name, as the V719 data objects answer it.

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV40.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV401.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV41.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV42.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV421.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV512s.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV512s.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV53.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV54.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV55.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV60.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV60.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV612.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV62.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV62.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV63.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV63.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV64.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV65.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV70.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV70.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV711.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV711.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV74.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV74.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV77.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth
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

namespace DRADEVIO.bt.psa.v4.DataObjectV79.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV79.Device.UserAuth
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
