// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: the device object plugin 001 makes in
// the V30 format (ConvertToAllDataFormat). Plain data holders.

namespace DRADEVIO.bt.psa.v3.DataObjectV30
{
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData();
    }
}
