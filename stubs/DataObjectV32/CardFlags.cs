// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV32 data objects: whether the device authenticates by card,
// answered from the auth method the device is set to.
namespace DRADEVIO.bt.psa.v3.DataObjectV32.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsCardAuth { get { return DeviceAuthMethod == "CardAuth"; } }
    }
}
