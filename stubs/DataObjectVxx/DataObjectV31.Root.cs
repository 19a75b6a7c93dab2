// Stand-in for the versioned DRADEVIO.bt.psa.v3.DataObjectV31 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV31
// (plugin 001's ConvertToAllDataFormat). Plain data holders: the values the callers read and write.

namespace DRADEVIO.bt.psa.v3.DataObjectV31
{
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device
{
    [global::System.Serializable]
    public partial class CDeviceData
    {
    }
}
