// Stand-in for DRADEVIO.bt.psa.v2.DataObjectV23 data objects: namespace DRADEVIO.bt.psa.v2.DataObjectV23.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v2.DataObjectV23.Device
{
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObjectV23.Device.CAddress();
    }
}
