// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthUserSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.Address.CReferLicence();
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CAuthUserSetting();
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CUserInfo value) { return List.Add(value); }
    }
}
