// Stand-in for the versioned DRADEVIO.bt.psa.v4.DataObjectVxx data objects: namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device
{
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbrCollection AbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKeyCollection();
    }
    [global::System.Serializable]
    public partial class CAuthDeviceSetting
    {
        public object PrinterJobStoreMode { get; set; }
        public string DeviceAuthMethod { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CCardAuthSetting CardAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CCardAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CBiometricAuthSetting BiometricAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CBiometricAuthSetting();
        public bool IsPrinterJobStoreMode { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CAuthSetting AuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfoCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CUserInfoCollection();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfoCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth.CTrackInfoCollection();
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
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CSsfc Ssfc { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CSsfc();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CLegicPid LegicPid { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CLegicPid();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CMifarePid MifarePid { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CMifarePid();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CHidIClass HidIClass { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CHidIClass();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CHidiClassSeos HidiClassSeos { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CHidiClassSeos();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CHidIClassE HidIClassE { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CHidIClassE();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CMiFareE MiFareE { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CMiFareE();
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public string CardType { get; set; } = "";
        public string CardType2 { get; set; } = "";
        public string CardActionSetting { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CCardAuthAttributeSetting CardAuthAttributeSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CCardAuthAttributeSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceDetailInfo DeviceDetailInfo { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceDetailInfo();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CPermanentSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CAddress Address { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CAddress();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CAuthentication Authentication { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CAuthentication();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceDetailInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CSupportFunction SupportFunction { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CSupportFunction();
    }
    [global::System.Serializable]
    public partial class CDiscriminationCode
    {
        public string DiscriminationCode { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDiscriminationCodeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDiscriminationCode this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDiscriminationCode)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDiscriminationCode value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CHidIClass
    {
        public object IdLength { get; set; }
        public object IdByteAddress { get; set; }
        public object IdBlockNumber { get; set; }
    }
    [global::System.Serializable]
    public partial class CHidIClassE
    {
        public object SliceLengthBit { get; set; }
        public object PacsLengthBit { get; set; }
        public object IdExtensionFlag { get; set; }
        public object IdFormat { get; set; }
        public object SliceOffsetBit { get; set; }
    }
    [global::System.Serializable]
    public partial class CHidiClassSeos
    {
        public object SliceLengthBit { get; set; }
        public object PacsLengthBit { get; set; }
        public object IdExtensionFlag { get; set; }
        public object IdFormat { get; set; }
        public object SliceOffsetBit { get; set; }
    }
    [global::System.Serializable]
    public partial class CLegicPid
    {
        public object PidLength { get; set; }
        public object IdStamp { get; set; }
    }
    [global::System.Serializable]
    public partial class CMiFareE
    {
        public object Length { get; set; }
        public object IdExtensionFlags { get; set; }
        public object IdFormat { get; set; }
        public object Offset { get; set; }
        public object KeyNo { get; set; }
        public object BlockNo { get; set; }
        public object MifareKey2 { get; set; }
        public object MifareKey1 { get; set; }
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
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CAuthDeviceSetting AuthDeviceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CAuthDeviceSetting();
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.AdminSetting.Permanent.CReferLicenceSetting ReferLicenceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.AdminSetting.Permanent.CReferLicenceSetting();
    }
    [global::System.Serializable]
    public partial class CSsfc
    {
        public object CompanyCode { get; set; }
        public object SecurityLevel { get; set; }
        public object AreaNo { get; set; }
        public object BuildingrNo { get; set; }
        public object FloorNo { get; set; }
        public global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDiscriminationCodeListCollection DiscriminationCodeList { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDiscriminationCodeListCollection();
        public object RoomNo { get; set; }
    }
    [global::System.Serializable]
    public partial class CSupportFunction
    {
        public bool IsAllowIPFilterSetting { get; set; }
    }
}
