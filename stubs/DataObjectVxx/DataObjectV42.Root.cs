// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV42.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV42
{
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData();
    }
}
