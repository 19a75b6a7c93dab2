// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: the VLAN device data a device of
// these versions carries beside DeviceDataB02 (plugin 004 converts it to V719); Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV613
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV613.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV70
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV70.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV70.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV711
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV711.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV716
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV716.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV74
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV74.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV74.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV77
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV77.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV79
{
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData DeviceDataB02VLAN { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV79.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}
