// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent
{
    [global::System.Serializable]
    public partial class CAuthDataType
    {
    }
    [global::System.Serializable]
    public partial class CAuthDeviceSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting CardAuthSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCardAuthSetting();
        public string DeviceAuthMethod = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting BiometricAuthSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CIccAuthenticatonSetting IccAuthenticatonSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CIccAuthenticatonSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum AuthDataType;
        public bool IsPrinterJobStoreMode;
        public object PrinterJobStoreMode;
        public string LoadAuthDeviceName = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum AuthDataType2;
        public enum AuthDataTypeEnum
        {
            None,
            ExtraCardType_spn,
            Invalid,
            BioAuth,
            Felica,
            Mifare,
            Hid,
            Ssfc,
            FcfCampus,
            FcfGeneral,
            HidIClass,
            Multiple,
            MifarePid,
            LegicPid,
            FelicaPrivate,
            Android,
            Other,
            Biometric,
            HID,
            Legic,
            HFIDiClassSE0s,
            JpaflexId,
            PredefineClass,
            Ams,
            CardInfomationWorkflow,
            SIT,
            CasperId,
            LoadAuthDevice,
            Mixing,
            FeliCaPrivate,
            FeliCaGeneral,
            MifareFeliCaInteroperability,
            PhysicalArea1,
            PhysicalArea2,
            EM,
            HIDiCLASS,
            HIDProx,
            HIDFormatAutoDetect,
            HIDEngine,
            HIDSEOS,
            HIDMobile,
            MifarePrimaryBlock,
            PhysicalArea3,
            ExtraCardType117,
            Bio,
            MifarePID,
            LegicPID,
            FelicaLiteS,
            FelicaAes,
            FelicaAesCampus,
            Hitag,
            Int,
            ICCard,
            ExIDm,
            Number,
            NumberDash,
            DPred,
            KocData,
            NFC,
            SecureData,
            Snc,
            MyKonicaData,
            Splendid_Place,
            Wizpin_Secure,
            SecureSD3,
            External,
            NotUse,
            ExtraCardType,
            CARD,
            Edy,
            SCF,
            FELICA,
            JIS_X_6319_4,
            ISO_14443_TYPE_B,
            ISO_15693,
            ISO_14443_TYPE_A,
            SUICA,
            BIOMETRIC,
            OMRON,
            ORIGINWATER_DEC,
            NoSupport,
            Card,
            TypeA,
            TypeA_Reserve1,
            TypeB,
            TypeB_Reserve1,
            TypeC,
            TypeC_Reserve1,
            TypeD,
            TypeE,
            TypeF,
            TypeG,
            none,
            none_reserve1,
            FelicaCardUID,
            MifareCardUID,
            HitachiHidCardUID,
            FcfGeneralPurposeCardUID,
            FcfCampusCardUID,
            SsfcCardUID,
            MifareCsidStationNo,
            LegicPidStationNo,
            HidIClassCardUIDLowerBit16,
            FelicaPlain16ByteCardID,
            MultipleCard,
            Custom,
        }
    }
    [global::System.Serializable]
    public partial class CDeviceAuthMethod
    {
    }
    [global::System.Serializable]
    public partial class CIccAuthenticatonSetting
    {
        public object NfcAuthInfo;
        public object MifarePidAuthInfo;
        public object MifareUidAuthInfo;
        public object FelicaPrivateAuthInfo;
        public object FcfCampusAuthInfo;
        public object FcfAuthInfo;
        public object SsfcAuthInfo;
        public object FelicaIdmAuthInfo;
    }
    [global::System.Serializable]
    public partial class CInspectLog
    {
        public string Enable = "";
        public string OverWrite = "";
    }
    [global::System.Serializable]
    public partial class CLineSetting
    {
        public string Line2Setting = "";
        public string Line3Setting = "";
        public string Line4Setting = "";
    }
    [global::System.Serializable]
    public partial class CMultiLinesSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CLineSetting LineSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CLineSetting();
    }
    [global::System.Serializable]
    public partial class CNetworkFaxPermanentInf
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CNetworkFaxSetting NetworkFaxSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CNetworkFaxSetting();
    }
    [global::System.Serializable]
    public partial class CNetworkFaxSetting
    {
        public string TypeInfo = "";
        public bool IsFaxTypeIPAddressFax;
        public bool IsFaxTypeSipFax;
    }
    [global::System.Serializable]
    public partial class CPermanentFax
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CMultiLinesSetting MultiLinesSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CMultiLinesSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CForwarding Forwarding = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CForwarding();
    }
    [global::System.Serializable]
    public partial class CPermanentIfax
    {
        public object MaxResolutionSetting;
    }
    [global::System.Serializable]
    public partial class CReferLicenceGroupListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CReferLicenceSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList ReferLicenceGroupList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CReferLicenceSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CSecurity
    {
        public string SecurityLevel = "";
        public string HddOverwriteErase = "";
        public string AdminSettingLevel = "";
        public string PasswordAgreement = "";
        public string HddEncipher = "";
        public string MinPasswordLength = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CInspectLog InspectLog = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CInspectLog();
        public string PkiMode = "";
        public bool IsPkiMode;
    }
    [global::System.Serializable]
    public partial class CSystemPermanentSetting
    {
        public string KeyMode = "";
    }
}
