// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthAndPrintSetting
    {
        public string AuthAndPrintAction { get; set; } = "";
        public object PublicUserJob { get; set; }
        public object AuthDefaultAction { get; set; }
        public object AuthAndPrintEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CServerSetting();
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CCommonMode CommonMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CCommonMode();
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CUserAndTrack UserAndTrack { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CUserAndTrack();
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CAuthAndPrintSetting AuthAndPrintSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CAuthAndPrintSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.CAuthMode();
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public object IsLogoutDisplaySetting { get; set; }
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection ActiveDirectoryDomainInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection();
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserAndTrack
    {
        public object ColorManage { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CAuthUserSetting();
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
}
