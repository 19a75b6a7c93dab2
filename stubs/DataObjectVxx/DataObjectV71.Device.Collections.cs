// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: the V71 address book and user/track collections.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKey value) { return List.Add(value); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfo value) { return List.Add(value); }
    }
}
