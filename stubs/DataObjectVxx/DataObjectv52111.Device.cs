// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectv52111.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectv52111.Device
{
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CAuthSetting AuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CUserCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CUserCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CTrackCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CTrackCollection();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CAuthentication();
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Address.CProgramKey value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTrack
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUser
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectv52111.Device.UserAuth.CUserInfo value) { return List.Add(value); }
    }
}
