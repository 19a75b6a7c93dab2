// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Network.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Network
{
    [global::System.Serializable]
    public partial class CNtp
    {
        public string ServerAddress { get; set; } = "";
        public string PortNo { get; set; } = "";
        public bool IsAutoTimeSetting { get; set; }
        public object PollingTime { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Network.CNtp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Network.CNtp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}
