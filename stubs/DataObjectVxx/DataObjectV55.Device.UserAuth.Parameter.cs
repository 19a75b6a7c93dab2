// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter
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
        public global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CActiveDirectoryDomainInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CAuthenticationServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CAuthenticationServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CAuthenticationServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserReferLicenceGroup
    {
        public string ReferGroupNo { get; set; } = "";
        public object Enable { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserReferLicenceGroupCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CUserReferLicenceGroup this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CUserReferLicenceGroup)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.UserAuth.Parameter.CUserReferLicenceGroup value) { return List.Add(value); }
    }
}
