// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30
{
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CDateTimeSetting_Time Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.CDateTimeSetting_Time)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CComDateTime ComDateTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CComDateTime();
    }
    [global::System.Serializable]
    public partial class CDevice
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData DeviceDataB02 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CDeviceData();
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CCardInformationWriteSetting CardInformationWriteSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CCardInformationWriteSetting();
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CServerGroupSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupInfoCollection ServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupInfoCollection IccServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupServerInfoCollection IccServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CIccServerGroupServerInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupInfoCollection SimpleServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupServerInfoCollection SimpleServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupServerInfoCollection();
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfo
    {
        public bool IsEntryInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.CSimpleServerGroupServerInfo value) { return List.Add(value); }
    }
}
