// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrConfiguration
    {
        public string Support { get; set; } = "";
        public string MaxValue { get; set; } = "";
        public string UserEdit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrConfiguration AbbrConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbrConfiguration GroupAbbrConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbrConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyConfiguration ProgramKeyConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection AbbrCollection;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKeyCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection AbbrCollectionVLAN;
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public string GroupAbbrNo { get; set; } = "";
        public string Name { get; set; } = "";
        public string SendGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.CAbbrNoList AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.Parameter.CAbbrNoList();
        public string Model { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferLicence();
        public void SetDefault(bool p0) { throw new global::System.NotImplementedException(); }  // TODO
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrConfiguration
    {
        public string Support { get; set; } = "";
        public string MaxValue { get; set; } = "";
        public string UserEdit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public void SetDefault(bool p0) { throw new global::System.NotImplementedException(); }  // TODO
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CProgramKey value) { return List.Add(value); }
        public int GetSmimeDataCount() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CProgramKeyConfiguration
    {
        public string Support { get; set; } = "";
        public string MaxValue { get; set; } = "";
        public string UserEdit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CReferGroupSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferGroupCollection ReferGroupList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferGroupCollection();
        public object EnableReferGroup { get; set; }
        public bool IsEnableReferGroup { get; set; }
    }
    [global::System.Serializable]
    public partial class CReferLevelSetting
    {
        public object EnableReferLevel { get; set; }
        public string ReferLevel { get; set; } = "";
        public bool IsEnableReferLevel { get; set; }
    }
    [global::System.Serializable]
    public partial class CReferLicence
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferLevelSetting ReferLevelSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferLevelSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferGroupSetting ReferGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferGroupSetting();
        public object ReferPossibleLevel { get; set; }
        public object ReferGroupNo { get; set; }
        public object UseReferLicence { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CTrackSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CTrackSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBoxNumberLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBwPrint BwPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorPrint ColorPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CTotalPrint TotalPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorSend ColorSend { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorSend();
        public string TrackID { get; set; } = "";
        public string TrackName { get; set; } = "";
        public string TrackType { get; set; } = "";
        public string TrackPassword { get; set; } = "";
        public object TrackInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class stringCollection : global::System.Collections.CollectionBase
    {
        public string this[int index] { get { return (string)List[index]; } set { List[index] = value; } }
        public int Add(string value) { return List.Add(value); }
    }
}
