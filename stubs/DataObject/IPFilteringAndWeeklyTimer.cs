// Stand-in for DRADEVIO.bt.psa.v2.DataObject data objects: the v2 form of the IP filtering and weekly
// timer settings that plugin 004 keeps as templates (InterfaceDefine.Template.CIPFilteringTemplate /
// CWeeklyTimerTemplate name them; DataConvertV719 copies the same-named members to and from V719).
// Members as the V719 stand-in declares them.

namespace DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network
{
    [global::System.Serializable]
    public partial class CIPFiltering
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CAdmission Admission { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CAdmission();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPv6Admission IPv6Admission { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPv6Admission();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPv6Rejection IPv6Rejection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CIPv6Rejection();
        public bool IsIPAddressFilteringEnable { get; set; }
        public bool IsPacketFilteringEnable { get; set; }
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CPacketFiltering PacketFiltering { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CPacketFiltering();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CRejection Rejection { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Network.CRejection();
    }
    [global::System.Serializable]
    public partial class CAdmission
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList AddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList();
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CIPv6Admission
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList AddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList();
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CIPv6Rejection
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList AddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList();
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CPacketFiltering
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList AddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList();
        public bool IsDefaultPolicyEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CRejection
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList AddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CFilteringAddressRangeList();
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent
{
    [global::System.Serializable]
    public partial class CWeeklyTimer
    {
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.CLearningSetting LearningSetting { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.CLearningSetting();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CLunchTime LunchTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CLunchTime();
        public string OffPowerMode { get; set; } = "";
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.COverTime OverTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.COverTime();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection WeeklyTimerSettingList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSettingCollection();
    }
    [global::System.Serializable]
    public partial class CLearningSetting
    {
        public string AutoAdjustmentLevel { get; set; } = "";
        public bool IsEnable { get; set; }
        public bool IsUsageDataClear { get; set; }
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.CLearningTimerList LearningTimerList { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.CLearningTimerList();
    }
    [global::System.Serializable]
    public partial class CLearningTimerList : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CLearningTimer this[int index] { get { return (global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CLearningTimer)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CLearningTimer value) { return List.Add(value); }
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter
{
    [global::System.Serializable]
    public partial class CLunchTime
    {
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue OffTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue OnTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue();
    }
    [global::System.Serializable]
    public partial class COverTime
    {
        public string Enable { get; set; } = "";
        public bool IsEnable { get; set; }
        public bool IsPasswordEnable { get; set; }
        public string Password { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CWeeklyTimerSettingCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting this[int index] { get { return (global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v2.DataObject.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CWeeklyTimerSetting
    {
        public string Enable { get; set; } = "";
        public bool IsEditFlag { get; set; }
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue OffTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue OnTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue();
        public string Week { get; set; } = "";
    }
}

namespace DRADEVIO.bt.psa.v2.DataObject.Device.Common
{
    [global::System.Serializable]
    public partial class CFilteringAddressRangeList
    {
    }
    [global::System.Serializable]
    public partial class CCommonTimeAccessValue
    {
        public string Hour { get; set; } = "";
        public string HourValue { get; set; } = "";
        public string Minute { get; set; } = "";
        public string MinuteValue { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CLearningTimer
    {
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue OffTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue();
        public global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue OnTime { get; set; } = new global::DRADEVIO.bt.psa.v2.DataObject.Device.Common.CCommonTimeAccessValue();
        public string Week { get; set; } = "";
    }
}
