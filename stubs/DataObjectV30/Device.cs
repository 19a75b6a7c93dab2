// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device
{
    [global::System.Serializable]
    public partial class CAbbrBuddyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrData
    {
    }
    [global::System.Serializable]
    public partial class CConfigCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CConfigData
    {
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrData
    {
    }
    [global::System.Serializable]
    public partial class CListBuddyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKeyData
    {
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CPermanentSetting();
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent
{
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.CReferLicenceSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting AuthDeviceSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting();
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthSetting AuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection();
    }
}
