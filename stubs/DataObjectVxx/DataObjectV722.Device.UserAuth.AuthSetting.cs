// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: the V722 authentication setting (CAuthSetting and its server lists).
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CServerSetting();
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CCommonMode CommonMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CCommonMode();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CAuthMode();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CServerGroupSetting ServerGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CServerGroupSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CTrackMode();
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRangeSettings();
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
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRange this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRange)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRange value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeSettings
    {
        public bool IsIPFilterAllow { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRangeListCollection IPAddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CIPAddressRangeListCollection();
    }
    [global::System.Serializable]
    public partial class CServerGroupSetting
    {
        public string DefaultServerGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CAuthenticationServerInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CServerGroupInfoCollection ServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupServerInfoCollection IccServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupServerInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupInfoCollection IccServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoCollection SimpleServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupInfoCollection SimpleServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupInfoCollection();
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection ActiveDirectoryDomainInfoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoCollection();
    }
    [global::System.Serializable]
    public partial class CTrackMode
    {
        public string TrackType { get; set; } = "";
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter
{
    [global::System.Serializable]
    public partial class CActiveDirectoryDomainInfo
    {
        public object Index { get; set; }
        public object Entry { get; set; }
        public object ActiveDirectoryDomain { get; set; }
    }
    [global::System.Serializable]
    public partial class CActiveDirectoryDomainInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CAuthenticationServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CAuthenticationServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CAuthenticationServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CIccServerGroupServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CServerGroupInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo value) { return List.Add(value); }
    }
}
