// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV32 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV32.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV32
{
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData();
    }
}
