// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CServerSetting();
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CCommonMode CommonMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CCommonMode();
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CAuthMode();
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackMode();
    }
    [global::System.Serializable]
    public partial class CAuthUserSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CReferLicence();
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRangeSettings();
    }
    [global::System.Serializable]
    public partial class CIPAddressRange
    {
        public object EndAddress { get; set; }
        public object StartAddress { get; set; }
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRange this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRange)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRange value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeSettings
    {
        public bool IsIPFilterAllow { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRangeListCollection IPAddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CIPAddressRangeListCollection();
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection ActiveDirectoryDomainInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection();
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTrackMode
    {
        public string TrackType { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CAuthUserSetting();
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfo value) { return List.Add(value); }
    }
}
