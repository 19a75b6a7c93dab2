// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device
{
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CAuthentication();
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceAdminSetting();
    }
}
