// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCommonMode CommonMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCommonMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting PublicUserSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting.EAuthModeSimple SimpleAuthenticateMode { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthAndPrintSetting AuthAndPrintSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthAndPrintSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserAndTrack UserAndTrack { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserAndTrack();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CPrintEasyAuthentication PrintEasyAuthentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CPrintEasyAuthentication();
        public bool IsTrackWithAuthentication { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthDataSearch AuthDataSearch { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthDataSearch();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CStrengthenAuthSetting StrengthenAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CStrengthenAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting ServerGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting TrackSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting();
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData UserAuthData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
}
