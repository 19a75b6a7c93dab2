// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device
{
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CAuthentication();
        public global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceAdminSetting();
    }
}
