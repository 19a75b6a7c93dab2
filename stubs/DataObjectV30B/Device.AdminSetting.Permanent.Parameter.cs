// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter
{
    [global::System.Serializable]
    public partial class CBiometricAuthSetting
    {
        public object AlarmSound;
        public object SecurityLevel;
        public object IsAlarmSound;
        public string BiometricAuthDeviceType = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object BioActionSetting;
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public bool IsMultiCardTypeSelectEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeListCollection EnableCardTypeList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEnableCardTypeListCollection();
        public string CardType = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCardAuthAttributeSetting CardAuthAttributeSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCardAuthAttributeSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object MultiCardTypeSelectEnable;
        public string CardType2 = "";
        public string CardActionSetting = "";
    }
    [global::System.Serializable]
    public partial class CCompanyCodeinf
    {
        public string CompanyCode = "";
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
        public string DiscriminationCode = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CEnableCardType
    {
        public string CardType = "";
        public bool EnableMifare;
        public bool EnableFelica;
        public bool EnableHid;
        public bool EnableFcfCampus;
        public bool EnableFcfGeneral;
        public bool EnableSsfc;
        public bool EnableMifarePid;
        public bool EnableLegicPid;
        public bool EnableHidiClass;
        public bool EnableMultiple;
        public bool EnableAndroid;
        public string Felica = "";
        public string Mifare = "";
        public string Hid = "";
        public string MifarePid = "";
        public string LegicPid = "";
        public string Ssfc = "";
        public string FcfGeneral = "";
        public string FcfCampus = "";
        public string HidIClass = "";
        public string FelicaPrivate = "";
        public string Multiple = "";
        public string Android = "";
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
        public object Day;
        public object Week;
        public object DayOfWeek;
    }
    [global::System.Serializable]
    public partial class CHidIClass
    {
        public object IdLength;
        public object IdByteAddress;
        public object IdBlockNumber;
    }
    [global::System.Serializable]
    public partial class CHidIClassE
    {
        public object SliceLengthBit;
        public object PacsLengthBit;
        public object IdExtensionFlag;
        public object IdFormat;
        public object SliceOffsetBit;
    }
    [global::System.Serializable]
    public partial class CHidiClassSeos
    {
        public object SliceLengthBit;
        public object PacsLengthBit;
        public object IdExtensionFlag;
        public object IdFormat;
        public object SliceOffsetBit;
    }
    [global::System.Serializable]
    public partial class CLegicPid
    {
        public object PidLength;
        public object IdStamp;
    }
    [global::System.Serializable]
    public partial class CMiFareE
    {
        public object Length;
        public object IdExtensionFlags;
        public object IdFormat;
        public object Offset;
        public object KeyNo;
        public object BlockNo;
        public object MifareKey2;
        public object MifareKey1;
    }
    [global::System.Serializable]
    public partial class CMifarePid
    {
        public object KeyNo;
        public object BlockNo;
        public object MifareKey2;
        public object MifareKey1;
    }
    [global::System.Serializable]
    public partial class CReferLicenceGroup
    {
        public object ReferGroupName;
        public object ReferPossibleLevel;
        public object ReferGroupNo;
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
        public string ReferPossibleLevel = "";
    }
    [global::System.Serializable]
    public partial class CSsfc
    {
        public object CompanyCode;
        public object SecurityLevel;
        public object AreaNo;
        public object BuildingrNo;
        public object FloorNo;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeListCollection DiscriminationCodeList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeListCollection();
        public object RoomNo;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CompanyCodeListCollection CompanyCodeList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CompanyCodeListCollection();
        public bool IsSupported;
    }
    [global::System.Serializable]
    public partial class CStartTime
    {
        public object Day;
        public object Week;
        public object DayOfWeek;
    }
    [global::System.Serializable]
    public partial class CSummerTimeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSummerTimeSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string SettingType = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CStartTime StartTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CStartTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEndTime EndTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CEndTime();
    }
    [global::System.Serializable]
    public partial class CompanyCodeListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf value) { return List.Add(value); }
    }
}
