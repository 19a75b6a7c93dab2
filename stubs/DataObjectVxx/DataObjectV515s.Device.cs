// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV515s.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV515s.Device
{
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.Address.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CAuthDeviceSetting
    {
        public string DeviceAuthMethod { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CCardAuthSetting CardAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CCardAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CBiometricAuthSetting BiometricAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CBiometricAuthSetting();
        public bool IsPrinterJobStoreMode { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CAuthSetting AuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CUserInfoCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CUserInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CTrackInfoCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.UserAuth.CTrackInfoCollection();
    }
    [global::System.Serializable]
    public partial class CBiometricAuthSetting
    {
        public object SecurityLevel { get; set; }
        public string BiometricAuthDeviceType { get; set; } = "";
        public object IsAlarmSound { get; set; }
        public object BioActionSetting { get; set; }
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public string CardType { get; set; } = "";
        public string CardActionSetting { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CPermanentSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CAuthentication();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CAuthDeviceSetting AuthDeviceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CAuthDeviceSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.AdminSetting.Permanent.CReferLicenceSetting();
    }
}
