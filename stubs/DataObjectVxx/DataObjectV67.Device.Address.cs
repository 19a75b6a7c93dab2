// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public object Language { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CFaxConfiguration();
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CSendConfiguration();
        public object Furigana { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAddressInfo
    {
        public string SmimeData { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CSmimeSetting SmimeSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CSmimeSetting();
    }
    [global::System.Serializable]
    public partial class CCommLine
    {
        public string CommLine { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFaxCommonMode
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CCommLine CommLine { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CCommLine();
    }
    [global::System.Serializable]
    public partial class CFaxConfiguration
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CFaxCommonMode FaxCommonMode { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CFaxCommonMode();
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public object Language { get; set; }
        public object Furigana { get; set; }
        public object SearchKey { get; set; }
        public object WellUse { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.stringCollection AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.stringCollection();
        public string Model { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CReferLicence();
        public string SendGroup { get; set; } = "";
        public string Name { get; set; } = "";
        public string GroupAbbrNo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CFaxConfiguration();
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CSendConfiguration();
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CProgramKey value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CReferGroupSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.Parameter.CUserReferLicenceGroupCollection ReferGroupList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.Parameter.CUserReferLicenceGroupCollection();
    }
    [global::System.Serializable]
    public partial class CReferLicence
    {
        public object UseReferLicence { get; set; }
        public string ReferPossibleLevel { get; set; } = "";
        public object ReferGroupNo { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CReferGroupSetting ReferGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CReferGroupSetting();
    }
    [global::System.Serializable]
    public partial class CSendConfiguration
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAddressInfo AddressInfo { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAddressInfo();
    }
    [global::System.Serializable]
    public partial class CSmimeSetting
    {
        public byte[] CertData { get; set; }
    }
    [global::System.Serializable]
    public partial class stringCollection : global::System.Collections.CollectionBase
    {
        public string this[int index] { get { return (string)List[index]; } set { List[index] = value; } }
        public int Add(string value) { return List.Add(value); }
    }
}
