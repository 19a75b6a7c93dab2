// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthAndPrintSetting
    {
        public bool IsAuthAndPrintEnable;
        public bool IsAuthActionForceToBasicDisplay;
        public string AuthDefaultAction = "";
        public string AuthAndPrintAction = "";
        public string PublicUserJob = "";
    }
    [global::System.Serializable]
    public partial class CAuthCapability
    {
        public string MaxEntry = "";
        public string MaxEntryVLAN = "";
    }
    [global::System.Serializable]
    public partial class CAuthCustomPatternSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCopyCustomPattern CopyCustomPattern = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCopyCustomPattern();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CScanCustomPattern ScanCustomPattern = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CScanCustomPattern();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CSelectData SelectData = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CSelectData();
        public string EveryUserPatternEnable = "";
    }
    [global::System.Serializable]
    public partial class CAuthDataSearch
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting AlternativeServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting();
        public bool IsEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting CardInformationWriteSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting();
    }
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
        public bool IsMiddleServerUse;
        public bool IsIdPAuthSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter BillingCounter = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter();
        public bool IsPublicUser;
        public bool IsPublicUserDefaultLogin;
        public bool IsCashExpirationDateSetting;
        public string IdPAuthSetting = "";
        public object BoxAdmin;
        public object PublicUser;
        public string AssignedAuthUser = "";
        public object ListOn;
        public string AuthType = "";
        public bool IsEnableHomeAddress;
        public bool IsEnableURLDestination;
        public bool IsSendAddressLimit;
        public bool IsListOn;
        public bool IsNfcAuthentication;
        public bool IsBluetoothLeAuthentication;
        public string EnableURLDestination = "";
        public object DefaultAuthType;
        public string NoBalanceJobExecution = "";
        public string AuthorityPermission = "";
    }
    [global::System.Serializable]
    public partial class CAuthServerReconnectSetting
    {
        public string ReconnectionAuthServer = "";
        public string ReconnectionTime = "";
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCommonMode CommonMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCommonMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthMode AuthMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode TrackMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting PublicUserSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserAndTrack UserAndTrack = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserAndTrack();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthAndPrintSetting AuthAndPrintSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthAndPrintSetting();
        public object BoxOperation;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting ServerGroupSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthDataSearch AuthDataSearch = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthDataSearch();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CPrintEasyAuthentication PrintEasyAuthentication = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CPrintEasyAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CStrengthenAuthSetting StrengthenAuthSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CStrengthenAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        // A new setting holds no simple authentication mode (Unauthorized): the mode an OpenAPI 51.x bulk write requires of
        // its target, whose package read never sets it; a device below 51 answers its own mode (Local) in its setting.
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting.EAuthModeSimple SimpleAuthenticateMode = global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting.EAuthModeSimple.Unauthorized;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTempSaveAuthDataSetting TempSaveAuthDataSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTempSaveAuthDataSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthServerReconnectSetting AuthServerReconnectSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthServerReconnectSetting();
        public bool IsTrackWithAuthentication;
        public enum EAuthModeSimple
        {
            Oficio,
            NetWare,
            Unix,
            Csv,
            Ldap,
            SettingUpWebBrowser,
            SupplyingApplication,
            InternetFax,
            UserBox,
            ExBox,
            Unauthorized,
            Unknown,
            Undefined,
            Track,
            Local,
            AccountLogin,
            None,
            Disabled,
            SimpleAuth,
            SimpleAuthExternal,
            MFD_ID_AND_PASSWORD_SIMPLEAUTH,
            MFD_ID_AND_PASSWORD_SERVERAUTH,
            SERVER_ID_AND_PASSWORD,
            CARD,
            NONE,
            DEVICE,
            EXT_SERVER,
        }
    }
    [global::System.Serializable]
    public partial class CAuthSettingVLAN
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthMode AuthMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode TrackMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode();
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCapability AuthCapability = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting AuthSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection UserCollection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection TrackCollection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
        public bool ThreeWayFunctionSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting AuthSettingVLAN = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCustomPatternSetting AuthCustomPatternSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCustomPatternSetting();
    }
    [global::System.Serializable]
    public partial class CBillingCounter
    {
        public object CloudNotification;
    }
    [global::System.Serializable]
    public partial class CCardAuthAttributeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CFelicaPrivate FelicaPrivate = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CFelicaPrivate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass HidIClass = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc Ssfc = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid LegicPid = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePid = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE MiFareE = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE HidIClassE = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos HidiClassSeos = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos();
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public string NoAuthPrintOn = "";
        public object LogOutSetting;
        public object NoAuthPullScanOn;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings();
        public bool IsNoAuthPrintOn;
        public string LimitAction = "";
        public string SelectLimitFunctionLogin = "";
        public string LogoutDisplaySetting = "";
    }
    [global::System.Serializable]
    public partial class CCopyCustomPattern
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail Custom1 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail Custom2 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail Custom3 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail();
    }
    [global::System.Serializable]
    public partial class CCustom1
    {
        public bool IsEnable;
        public string Enable = "";
        public string Name = "";
    }
    [global::System.Serializable]
    public partial class CCustom2
    {
        public bool IsEnable;
        public string Enable = "";
        public string Name = "";
    }
    [global::System.Serializable]
    public partial class CCustom3
    {
        public bool IsEnable;
        public string Enable = "";
        public string Name = "";
    }
    [global::System.Serializable]
    public partial class CDomainSetting
    {
        public string ActiveDirectoryAdminAccount = "";
        public string ActiveDirectoryAdminPassword = "";
        public string ActiveDirectoryDomainName = "";
        public string TimeOut = "";
    }
    [global::System.Serializable]
    public partial class CFelicaPrivate
    {
        public string BinarySize = "";
        public string LoadableDriverData = "";
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeSettings
    {
        public bool IsIPFilterAllow;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeListCollection IPAddressRangeList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeListCollection();
    }
    [global::System.Serializable]
    public partial class CItemByAuthNo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData UserAuthData = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData();
    }
    [global::System.Serializable]
    public partial class CPrintEasyAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting AlternativeServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting();
        public bool IsEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
    }
    [global::System.Serializable]
    public partial class CScanCustomPattern
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail Custom1 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail Custom2 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail Custom3 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CCustomPatternSettingDetail();
    }
    [global::System.Serializable]
    public partial class CSelectData
    {
        public string ForCopy = "";
        public string Scan = "";
    }
    [global::System.Serializable]
    public partial class CSimpleAuthenticateMode
    {
    }
    [global::System.Serializable]
    public partial class CStrengthenAuthSetting
    {
        public bool IsEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CDomainSetting DomainSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CDomainSetting();
        public string Enable = "";
    }
    [global::System.Serializable]
    public partial class CTempSaveAuthDataSetting
    {
        public string TempSaveAuthData = "";
    }
    [global::System.Serializable]
    public partial class CTrack
    {
    }
    [global::System.Serializable]
    public partial class CTrackCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrack this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrack)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrack value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting TrackSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public bool ThreeWayFunctionSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTrackMode
    {
        public string TrackType = "";
        public bool IsWithUserAuthentication;
    }
    [global::System.Serializable]
    public partial class CUser
    {
    }
    [global::System.Serializable]
    public partial class CUserAndTrack
    {
        public object ColorManage;
    }
    [global::System.Serializable]
    public partial class CUserCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUser this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUser)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUser value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting AuthUserSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting();
        public bool ThreeWayFunctionSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData UserAuthData = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData();
        public bool IsLatinPass;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserReferGroup
    {
        public bool IsEnable;
        public string ReferGroupNo = "";
    }
    [global::System.Serializable]
    public partial class CUserReferGroupCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserReferLicenceGroup
    {
        public string ReferGroupNo = "";
        public object Enable;
        public bool IsEnable;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}
