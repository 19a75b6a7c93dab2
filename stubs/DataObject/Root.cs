// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects: namespace DRADEVIO.bt.psa.v2.DataObject.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v2.DataObject
{
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting.EAuthModeSimple SimpleAuthenticateMode { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.CAuthSetting AuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.CAuthSetting();
    }
    [global::System.Serializable]
    public partial class CConstGlossary
    {
    }
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData();
    }
    [global::System.Serializable]
    public partial class CDeviceDataB02
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.CAuthentication();
    }
    public interface IDevice
    {
        object Key();
    }
}
