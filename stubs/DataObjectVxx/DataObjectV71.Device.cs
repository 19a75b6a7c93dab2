// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device
{
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CAuthentication();
        public global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceAdminSetting();
    }
}
