// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B
{
    [global::System.Serializable]
    public partial class CDateTimeSetting_Time
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
    }
    [global::System.Serializable]
    public partial class CDevice
    {
        public string SysObjectId { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
        public string HostAddress { get; set; } = "";
        public bool IsOpenAPIVer5 { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData DeviceData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
        public bool IsVLANEnable { get; set; }
        public bool IsZusMnrvMonoMachine { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDevice.VLANCase TypeOfOperation { get; set; }
        public bool IsCtrTYOldMachine { get; set; }
        public bool IsOpenAPIVer4AndCitrine { get; set; }
        public bool IsOverPoseidon { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminInfo AdminDeviceInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminInfo();
        public enum VLANCase
        {
            BulkCopy,
            None,
            VLAN,
            VLANBoth,
            BothVLANEnableAndUseAsAddressType,
            TargetVLANDisable,
            TargetVLANEnable,
            Unknown,
            Other,
            BulkMaintenance,
            DestinationSetting,
            BulkmaintenanceVLAN,
            Case1,
            Case2,
            Case3,
            kCaseSave,
            kCaseDuplication,
            kCaseIpChange,
            kCaseDuplicationIpChange,
            Option,
            FIXED,
        }
    }
    [global::System.Serializable]
    public partial class CDeviceBox
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CUserBoxList UserBoxList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CUserBoxList();
    }
    [global::System.Serializable]
    public partial class CDeviceDataB02
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox DeviceBox { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox();
        public bool SourceDeviceIsMonochrome { get; set; }
    }
    [global::System.Serializable]
    public partial class CVLANCase
    {
    }
}
