// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter
{
    [global::System.Serializable]
    public partial class CBiometricAuthSetting
    {
        public object AlarmSound { get; set; }
        public object SecurityLevel { get; set; }
        public object IsAlarmSound { get; set; }
        public string BiometricAuthDeviceType { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object BioActionSetting { get; set; }
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public bool IsMultiCardTypeSelectEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeListCollection EnableCardTypeList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeListCollection();
        public string CardType { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCardAuthAttributeSetting CardAuthAttributeSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCardAuthAttributeSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object MultiCardTypeSelectEnable { get; set; }
        public string CardType2 { get; set; } = "";
        public string CardActionSetting { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCompanyCodeinf
    {
        public string CompanyCode { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CDiscriminationCodeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CDiscriminationCodeinf
    {
        public string DiscriminationCode { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CEnableCardType
    {
        public string CardType { get; set; } = "";
        public bool EnableMifare { get; set; }
        public bool EnableFelica { get; set; }
        public bool EnableHid { get; set; }
        public bool EnableFcfCampus { get; set; }
        public bool EnableFcfGeneral { get; set; }
        public bool EnableSsfc { get; set; }
        public bool EnableMifarePid { get; set; }
        public bool EnableLegicPid { get; set; }
        public bool EnableHidiClass { get; set; }
        public bool EnableMultiple { get; set; }
        public bool EnableAndroid { get; set; }
        public string Felica { get; set; } = "";
        public string Mifare { get; set; } = "";
        public string Hid { get; set; } = "";
        public string MifarePid { get; set; } = "";
        public string LegicPid { get; set; } = "";
        public string Ssfc { get; set; } = "";
        public string FcfGeneral { get; set; } = "";
        public string FcfCampus { get; set; } = "";
        public string HidIClass { get; set; } = "";
        public string FelicaPrivate { get; set; } = "";
        public string Multiple { get; set; } = "";
        public string Android { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CEnableCardTypeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardType value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CEndTime
    {
        public object Day { get; set; }
        public object Week { get; set; }
        public object DayOfWeek { get; set; }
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
    public partial class CReferLicenceGroup
    {
        public object ReferGroupName { get; set; }
        public object ReferPossibleLevel { get; set; }
        public object ReferGroupNo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CReferLicenceGroupList : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupListItem this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupListItem)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupListItem value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CReferLicenceGroupListItem
    {
        public string ReferPossibleLevel { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSsfc
    {
        public object CompanyCode { get; set; }
        public object SecurityLevel { get; set; }
        public object AreaNo { get; set; }
        public object BuildingrNo { get; set; }
        public object FloorNo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeListCollection DiscriminationCodeList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeListCollection();
        public object RoomNo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CompanyCodeListCollection CompanyCodeList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CompanyCodeListCollection();
        public bool IsSupported { get; set; }
    }
    [global::System.Serializable]
    public partial class CStartTime
    {
        public object Day { get; set; }
        public object Week { get; set; }
        public object DayOfWeek { get; set; }
    }
    [global::System.Serializable]
    public partial class CSummerTimeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string SettingType { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CStartTime StartTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CStartTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEndTime EndTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEndTime();
    }
    [global::System.Serializable]
    public partial class CompanyCodeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf value) { return List.Add(value); }
    }
}
