// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects: namespace DRADEVIO.bt.psa.v2.DataObject.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v2.DataObject.Device
{
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Address.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.CAddress();
        public global::DRADEVIO.bt.psa.v2.DataObject.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.CAuthentication();
    }
}
