// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV322
// (plugin 001's ConvertToAllDataFormat). Plain data holders: the values the callers read and write.

namespace DRADEVIO.bt.psa.v4.DataObjectV322
{
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device
{
    [global::System.Serializable]
    public partial class CDeviceData
    {
    }
}
