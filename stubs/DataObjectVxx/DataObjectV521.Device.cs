// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device
{
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CAuthDeviceSetting
    {
        public object PrinterJobStoreMode { get; set; }
        public string DeviceAuthMethod { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CCardAuthSetting CardAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CCardAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CBiometricAuthSetting BiometricAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CBiometricAuthSetting();
        public bool IsPrinterJobStoreMode { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CAuthSetting AuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CUserCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CUserCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CTrackCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CTrackCollection();
    }
    [global::System.Serializable]
    public partial class CBiometricAuthSetting
    {
        public object AlarmSound { get; set; }
        public string BiometricAuthDeviceType { get; set; } = "";
        public object SecurityLevel { get; set; }
        public object IsAlarmSound { get; set; }
        public object BioActionSetting { get; set; }
    }
    [global::System.Serializable]
    public partial class CCardAuthAttributeSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CSsfc Ssfc { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CSsfc();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CLegicPid LegicPid { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CLegicPid();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CMifarePid MifarePid { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CMifarePid();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CHidIClass HidIClass { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CHidIClass();
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public string CardType { get; set; } = "";
        public string CardType2 { get; set; } = "";
        public string CardActionSetting { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CCardAuthAttributeSetting CardAuthAttributeSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CCardAuthAttributeSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CPermanentSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAuthentication();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CDiscriminationCode
    {
        public string DiscriminationCode { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDiscriminationCodeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDiscriminationCode this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDiscriminationCode)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDiscriminationCode value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CHidIClass
    {
        public object IdLength { get; set; }
        public object IdByteAddress { get; set; }
        public object IdBlockNumber { get; set; }
    }
    [global::System.Serializable]
    public partial class CLegicPid
    {
        public object PidLength { get; set; }
        public object IdStamp { get; set; }
    }
    [global::System.Serializable]
    public partial class CMifarePid
    {
        public object KeyNo { get; set; }
        public object BlockNo { get; set; }
        public object MifareKey2 { get; set; }
        public object MifareKey1 { get; set; }
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAuthDeviceSetting AuthDeviceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CAuthDeviceSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.AdminSetting.Permanent.CReferLicenceSetting();
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CProgramKey value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSsfc
    {
        public object CompanyCode { get; set; }
        public object SecurityLevel { get; set; }
        public object AreaNo { get; set; }
        public object BuildingrNo { get; set; }
        public object FloorNo { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDiscriminationCodeListCollection DiscriminationCodeList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDiscriminationCodeListCollection();
        public object RoomNo { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrack
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUser
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfo value) { return List.Add(value); }
    }
}
