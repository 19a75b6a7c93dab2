// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B
{
    [global::System.Serializable]
    public partial class CAuthenticationServerInfoListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo value) { return List.Add(value); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CAuthenticationServerInfoListCollection Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CAuthenticationServerInfoListCollection)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CCardInformationWriteSetting
    {
        public bool IsEnable { get; set; }
        public object Server2UserName { get; set; }
        public object Server1UserName { get; set; }
        public string AlternateUserName { get; set; } = "";
        public string PriorityUserName { get; set; } = "";
        public string UserName { get; set; } = "";
        public string Enable { get; set; } = "";
    }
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
        public bool IsVLANEnable { get; set; }
        public string HostAddress { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData DeviceData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
        public bool IsOpenAPIVer5 { get; set; }
        public bool IsOpenAPIVer4AndCitrine { get; set; }
        public bool IsOverPoseidon { get; set; }
        public bool IsZusMnrvMonoMachine { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDevice.VLANCase TypeOfOperation { get; set; }
        public bool IsSparrow_2_AIO_Device() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsDenebDevice() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsCtrTYOldMachine { get; set; }
        public object WhatIsMyMarketArea() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsOthersMarketArea2() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsFalconBK3Device() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsFalcon3Device() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsOthersChinaMarketArea2() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsFalcon25And3Device() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsSparrowDevice() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsSparrowBKDevice() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsSparrow_1_2_SFP_Device() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsSparrow_1_2_SFP_Device(string p0) { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsSparrowBK_SFP_0() { throw new global::System.NotImplementedException(); }  // TODO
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
            Case1,
            Case2,
            Case3,
            Other,
            BulkMaintenance,
            DestinationSetting,
            BulkmaintenanceVLAN,
            kCaseSave,
            kCaseDuplication,
            kCaseIpChange,
            kCaseDuplicationIpChange,
            Option,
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
        public bool SourceDeviceIsMonochrome { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddress();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox DeviceBox { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CDeviceBox();
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CCardInformationWriteSetting CardInformationWriteSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CCardInformationWriteSetting();
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CMajor
    {
    }
    [global::System.Serializable]
    public partial class CMinor
    {
    }
    [global::System.Serializable]
    public partial class CServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.CServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CServerGroupSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CServerGroupInfoCollection ServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupInfoCollection IccServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupServerInfoCollection IccServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CIccServerGroupServerInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupInfoCollection SimpleServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupServerInfoCollection SimpleServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupServerInfoCollection();
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.CSimpleServerGroupServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSupportFunction
    {
        public bool IsSupportFax { get; set; }
        public bool IsSupportFax2nd { get; set; }
        public bool IsSupportFax3rd { get; set; }
        public bool IsSupportFax4th { get; set; }
        public string Scan { get; set; } = "";
        public string Print { get; set; } = "";
        public string CopyInfo { get; set; } = "";
        public string Fax { get; set; } = "";
        public string Fax2 { get; set; } = "";
        public string SipAdapter { get; set; } = "";
        public string Ifax { get; set; } = "";
        public string IpAddressFax { get; set; } = "";
        public string UsbHostBoard { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CVLANCase
    {
    }
    public enum EEditFlag
    {
        Append,
        Delete,
        Update,
    }
}
