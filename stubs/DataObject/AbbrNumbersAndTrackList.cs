// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects: what plugin 001 reads and writes there
// (address entries pasted from the clipboard, departments and authentication templates of the v2 format).
// Plain data holders.

namespace DRADEVIO.bt.psa.v2.DataObject.Device.Address
{
    public partial class CAbbr
    {
        public string AbbrNo { get; set; } = "";
        public string SearchKey { get; set; } = "";
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CTrackSetting
    {
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackSetting TrackSetting { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackSetting();
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public enum EAuthModeSimple
        {
            None,
            UserAndFunctionSet,
            AccountInputUser,
            AccountInputMode,
            FunctionSetMode,
        }
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CAuthSetting.EAuthModeSimple SimpleAuthenticateMode { get; set; }
    }
}
