// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common
{
    [global::System.Serializable]
    public partial class CAbbrNo
    {
    }
    [global::System.Serializable]
    public partial class CActiveDirectoryTicket
    {
        public string ReusableTime { get; set; } = "";
        public string ReusableTimeV2 { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAlternativeServerSetting
    {
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CDetail Detail { get; set; }
    }
    [global::System.Serializable]
    public partial class CDetail
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting { get; set; }
        public string AlternativeServerSelect { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CEnumDefine
    {
        public enum EEditFlag
        {
            New,
            ADD_OR_EDIT,
            Append,
            Delete,
            Update,
            AddAuthenticationServer,
            DELETE,
            Set,
            EditData,
            Edit,
            Sending,
            Add,
            Changed,
            NEW,
            NoChange,
            none,
            add,
            change,
            ADD,
            Change,
            Noouch,
            Del,
            NoUpdate,
            Insert,
            InputUpdate,
            NON,
            Modified,
            IsNotEdit,
            e_Set,
            NewAdd,
            CHANGE,
            kNew,
            kKeepOrNone,
            NONE,
            AddUpdate,
            UPDATE,
            INSERT,
            Edited,
            Registered,
            PATCH_ADD,
            Nochange,
            Modify,
            NEW_IF_NOT_EXIST,
            NOCHANGE,
            EDIT,
            Unknown,
            BlobEdited_AttributeEdited,
            Overwrite,
            NO_CHANGE,
            Flash_Change,
            UpdateDelete,
            ADDITION,
            Entry,
            OVERWRITING,
            FlagOn,
            Eddit,
            Mod,
            Remake,
            update,
        }
        public enum MarketAreaType
        {
            JPN,
            JAPAN,
            OTHER,
        }
        public static class SendModeType
        {
            public const string S_MIME = "S_MIME";
            public const string Internet_fax = "Internet_fax";
            public const string Lan_fax = "Lan_fax";
            public const string FTP = "FTP";
            public const string SMB = "SMB";
            public const string E_MAIL = "E_MAIL";
            public const string IFAX = "IFAX";
            public const string PS = "PS";
            public const string STORE_PATH = "STORE_PATH";
            public const string WEBDAV = "WEBDAV";
            public const string FAX = "FAX";
            public const string IPFax = "IPFax";
            public const string IPFAX_T38 = "IPFAX_T38";
            public const string SMime = "SMime";
            public const string IPFaxT38 = "IPFaxT38";
        }
        public static class AuthServerType
        {
            public const string E_Type_SecureWSD = "E_Type_SecureWSD";
            public const string E_Type_NDS_over_TCP = "E_Type_NDS_over_TCP";
            public const string NdsOverTcp = "NdsOverTcp";
            public const string SPNEGO = "SPNEGO";
            public const string Ntlm = "Ntlm";
            public const string Nds = "Nds";
            public const string Ldap = "Ldap";
            public const string ActiveDirectory = "ActiveDirectory";
        }
    }
    [global::System.Serializable]
    public partial class CForwarding
    {
    }
    [global::System.Serializable]
    public partial class CLdapUser
    {
        public string Password { get; set; } = "";
        public string DomainName { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public object ServerReconnectSetting { get; set; }
        public string DefaultServer { get; set; } = "";
        public object SearchAttributeAuthPermission { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting AlternativeServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CLdapUser LdapUser { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CLdapUser();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
        public object DefaultActiveDirectoryDomain { get; set; }
        public object AuthenticationWithPassword { get; set; }
        public object NdsContext { get; set; }
        public object NdsTree { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList ActiveDirectoryDomainInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CActiveDirectoryTicket ActiveDirectoryTicket { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CActiveDirectoryTicket();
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
    public partial class CTsi
    {
        public string Enable { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiConfiguration2 TsiConfiguration2 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiConfiguration2();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection TsiList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection();
        public string AbbrNo { get; set; } = "";
        public string Destination { get; set; } = "";
        public string BoxNo { get; set; } = "";
        public string GroupAbbrNo { get; set; } = "";
        public string TsiInfo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CTsiConfiguration2
    {
        public string Enable { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection TsiList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection();
    }
    [global::System.Serializable]
    public partial class CTsiListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting value) { return List.Add(value); }
    }
}
