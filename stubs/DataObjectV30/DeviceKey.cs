// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: the device key (v2 IDevice.Key), the data version's library
// name, by which the version conversion (Sdk2Com CDataObjectConverter.ConvertDevice) tells the versions apart.
namespace DRADEVIO.bt.psa.v3.DataObjectV30
{
    public partial class CDevice : global::DRADEVIO.bt.psa.v2.DataObject.IDevice
    {
        public object Key() { return "DataObjectV30"; }
    }
}
