// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network
{
    [global::System.Serializable]
    public partial class CNtp
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.CNtp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.CNtp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object PollingTime;
        public string PortNo = "";
        public bool IsAutoTimeSetting;
        public string ServerAddress = "";
    }
}
