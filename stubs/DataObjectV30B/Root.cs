// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.
// Plain data holders with public fields (the library copies members between versions by reflection into fields): the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B
{
    [global::System.Serializable]
    public partial class CDateTimeSetting_Time
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDateTimeSetting_Time)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
    }
    [global::System.Serializable]
    public partial class CDevice
    {
        public string SysObjectId = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData DeviceDataB02 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
        public string HostAddress = "";
        public bool IsOpenAPIVer5;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData DeviceData = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
        public bool IsVLANEnable;
        public bool IsZusMnrvMonoMachine;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDevice.VLANCase TypeOfOperation;
        public bool IsCtrTYOldMachine;
        public bool IsOpenAPIVer4AndCitrine;
        public bool IsOverPoseidon;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminInfo AdminDeviceInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminInfo();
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CUserBoxList UserBoxList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box.CUserBoxList();
    }
    [global::System.Serializable]
    public partial class CDeviceDataB02
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting DeviceAdminSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceAdminSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication Authentication = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress Address = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox DeviceBox = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox();
        public bool SourceDeviceIsMonochrome;
    }
    [global::System.Serializable]
    public partial class CVLANCase
    {
    }
}
