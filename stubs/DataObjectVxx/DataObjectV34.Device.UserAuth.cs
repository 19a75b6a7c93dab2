// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CServerSetting();
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CAuthMode();
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection ActiveDirectoryDomainInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection();
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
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
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CAuthUserSetting();
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
}
