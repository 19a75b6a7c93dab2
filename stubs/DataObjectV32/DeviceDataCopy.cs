// Stand-in for the versioned data objects (DRADEVIO.bt.psa.v2/v3/v4.DataObjectVxx): members plugin 004's
// main window reads when it takes data of an older version (clipboard paste, import from another device or
// file): Copy() of the device data (deep copy), the card-kind questions of the auth device setting (answered
// from the card type the device is set to), and the clipboard key of the lists (their type's full name).

namespace DRADEVIO.bt.psa.v3.DataObjectV32.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}
