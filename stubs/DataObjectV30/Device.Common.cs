// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common
{
    [global::System.Serializable]
    public partial class CActiveDirectoryTicket
    {
        public string ReusableTimeV2 { get; set; } = "";
        public string ReusableTime { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAlternativeServerSetting
    {
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CDetail Detail { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CDetail();
    }
    [global::System.Serializable]
    public partial class CDetail
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting();
        public string AlternativeServerSelect { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CEnumDefine
    {
        public enum EEditFlag
        {
            AddAuthenticationServer,
            Update,
            Delete,
            Deleted,
            NoUpdate,
        }
    }
    [global::System.Serializable]
    public partial class CForwarding
    {
        public bool IsLinkedToAbbr(object p0) { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CLdapUser
    {
        public string Password { get; set; } = "";
        public string DomainName { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CServerGroupInfoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public string DefaultServer { get; set; } = "";
        public object ServerReconnectSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CAlternativeServerSetting AlternativeServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CAlternativeServerSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit;
        public object SearchAttributeAuthPermission { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CLdapUser LdapUser { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CLdapUser();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CAuthenticationServerInfoList AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
        public object DefaultActiveDirectoryDomain { get; set; }
        public object AuthenticationWithPassword { get; set; }
        public object NdsContext { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList ActiveDirectoryDomainInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CActiveDirectoryTicket ActiveDirectoryTicket { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CActiveDirectoryTicket();
        public object NdsTree { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerGroupInfoListCollection ServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerGroupInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CIccServerGroupServerInfoListCollection IccServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CIccServerGroupServerInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CIccServerGroupInfoListCollection IccServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CIccServerGroupInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CSimpleServerGroupServerInfoListCollection SimpleServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CSimpleServerGroupServerInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CSimpleServerGroupInfoListCollection SimpleServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CSimpleServerGroupInfoListCollection();
        public bool DefaultServerModifyFlag { get; set; }
        public object NtlmDomain { get; set; }
        public object ActiveDirectoryDomain { get; set; }
        public string SearchRange { get; set; } = "";
        public string SearchRange2 { get; set; } = "";
        public string SearchRange3 { get; set; } = "";
        public string SearchBase2 { get; set; } = "";
        public string SearchBase3 { get; set; } = "";
        public object ServerType { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTsi
    {
        public string Enable { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsiConfiguration2 TsiConfiguration2 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsiConfiguration2();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsiListCollection TsiList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsiListCollection();
        public bool IsLinkedToAbbr(object p0) { throw new global::System.NotImplementedException(); }  // TODO
        public string AbbrNo { get; set; } = "";
        public string Destination { get; set; } = "";
        public string BoxNo { get; set; } = "";
        public string GroupAbbrNo { get; set; } = "";
        public string TsiInfo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsi Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsi)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CTsiConfiguration2
    {
        public string Enable { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsiListCollection TsiList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsiListCollection();
        public bool IsLinkedToAbbr(string p0) { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CTsiListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsi this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsi)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CTsi value) { return List.Add(value); }
    }
}
