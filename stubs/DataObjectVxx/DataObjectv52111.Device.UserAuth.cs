// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CTrackMode();
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackMode
    {
        public string TrackType { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
}
