// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects (the V20 format): the device key (IDevice.Key), the data
// version's library name, by which the version conversion (Sdk2Com CDataObjectConverter.ConvertDevice) tells the versions apart.
namespace DRADEVIO.bt.psa.v2.DataObject
{
    public partial class CDevice : IDevice
    {
        public object Key() { return "DataObjectV20"; }
    }
}
