// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting
{
    [global::System.Serializable]
    public partial class CDeviceDetailInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CSensor Sensor = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CSensor();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CLoadingOption LoadingOption = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CLoadingOption();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo DeviceGeneralInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CSupportFunction SupportFunction = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo.CSupportFunction();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemConnection SystemConnection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSystemConnection();
    }
    [global::System.Serializable]
    public partial class CDeviceNetworkSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CWebDav WebDav = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CWebDav();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.CNtp Ntp = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network.CNtp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.CDeviceNetworkSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CSensor
    {
        public string ColorSpace = "";
        /// <summary>A colour device: one whose sensor reports the colour space "Color".</summary>
        public bool IsColor { get { return string.Equals(ColorSpace, "Color", global::System.StringComparison.OrdinalIgnoreCase); } }
    }
    [global::System.Serializable]
    public partial class CWebDav
    {
        public string Enable = "";
    }
}
