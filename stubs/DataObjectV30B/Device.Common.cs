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
        public string ReusableTime = "";
        public string ReusableTimeV2 = "";
    }
    [global::System.Serializable]
    public partial class CAlternativeServerSetting
    {
        public bool IsEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CDetail Detail;
    }
    [global::System.Serializable]
    public partial class CDetail
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting;
        public string AlternativeServerSelect = "";
    }
    [global::System.Serializable]
    public partial class CEnumDefine
    {
        public enum EEditFlag
        {
            New,
            ADD_OR_EDIT,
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
            Del,
            NoUpdate,
            Insert,
            InputUpdate,
            Modified,
            IsNotEdit,
            e_Set,
            NewAdd,
            kNew,
            kKeepOrNone,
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
            // An entry to be written as it is: the bulk copy counts NONE entries, sends the Update
            // ones and packages the NON ones, so the three are one value.
            NON = Update,
            NONE = Update,
            // The maintenance job counts Append and Update entries, the OpenAPI 51.x writer selects New and Change
            // ones and packages them as ADD and CHANGE: one value each.
            Append = New,
            ADD = New,
            Change = Update,
            CHANGE = Update,
        }
        public enum MarketAreaType
        {
            JPN,
            JAPAN,
            OTHER,
        }
        // The send modes as WhatIsMySendMode answers them (an address's send mode), which the library also compares with literals ("IPFaxT38", "IPAddressFax").
        public static class SendModeType
        {
            public const string S_MIME = "S_MIME";
            public const string Internet_fax = "Internet_fax";
            public const string Lan_fax = "Lan_fax";
            public const string FTP = "Ftp";
            public const string SMB = "Smb";
            public const string E_MAIL = "Email";
            public const string IFAX = "Ifax";
            public const string PS = "PS";
            public const string STORE_PATH = "STORE_PATH";
            public const string WEBDAV = "WebDav";
            public const string FAX = "Fax";
            public const string IPFax = "IPAddressFax";
            public const string IPFAX_T38 = "IPFaxT38";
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
        public string Password = "";
        public string DomainName = "";
    }
    [global::System.Serializable]
    public partial class CServerSetting
    {
        public object ServerReconnectSetting;
        public string DefaultServer = "";
        public object SearchAttributeAuthPermission;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting AlternativeServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CLdapUser LdapUser = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CLdapUser();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList AuthenticationServerInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
        public object DefaultActiveDirectoryDomain;
        public object AuthenticationWithPassword;
        public object NdsContext;
        public object NdsTree;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList ActiveDirectoryDomainInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryDomainInfoList();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CActiveDirectoryTicket ActiveDirectoryTicket = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CActiveDirectoryTicket();
        public bool DefaultServerModifyFlag;
        public object NtlmDomain;
        public object ActiveDirectoryDomain;
        public string SearchRange = "";
        public string SearchRange2 = "";
        public string SearchRange3 = "";
        public string SearchBase2 = "";
        public string SearchBase3 = "";
        public object ServerType;
    }
    [global::System.Serializable]
    public partial class CTsi
    {
        public string Enable = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiConfiguration2 TsiConfiguration2 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiConfiguration2();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection TsiList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection();
        public string AbbrNo = "";
        public string Destination = "";
        public string BoxNo = "";
        public string GroupAbbrNo = "";
        public string TsiInfo = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsi)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CTsiConfiguration2
    {
        public string Enable = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection TsiList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CTsiListCollection();
    }
    [global::System.Serializable]
    public partial class CTsiListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting value) { return List.Add(value); }
    }
}
