// Stand-in for DRADEVIO.bt.psa.v2.DataObjectV23 data objects: namespace DRADEVIO.bt.psa.v2.DataObjectV23.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v2.DataObjectV23
{
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.CDeviceData();
    }
}
