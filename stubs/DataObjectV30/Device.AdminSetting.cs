// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting
{
    [global::System.Serializable]
    public partial class CDeviceDetailInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.CSensor Sensor { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.CSensor();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.DetailInfo.CLoadingOption LoadingOption { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.DetailInfo.CLoadingOption();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo DeviceGeneralInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.DetailInfo.CSupportFunction SupportFunction { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.DetailInfo.CSupportFunction();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CSystemConnection SystemConnection;
    }
    [global::System.Serializable]
    public partial class CSensor
    {
        public string ColorSpace { get; set; } = "";
        public bool IsColor { get; set; }
    }
}
