// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthAndPrintSetting
    {
        public bool IsAuthAndPrintEnable { get; set; }
        public bool IsAuthActionForceToBasicDisplay { get; set; }
        public string AuthDefaultAction { get; set; } = "";
        public string AuthAndPrintAction { get; set; } = "";
        public string PublicUserJob { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthCapability
    {
        public string MaxEntry { get; set; } = "";
        public string MaxEntryVLAN { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthCustomPatternSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCopyCustomPattern CopyCustomPattern { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CCopyCustomPattern();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CScanCustomPattern ScanCustomPattern { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CScanCustomPattern();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CSelectData SelectData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CSelectData();
        public string EveryUserPatternEnable { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthDataSearch
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting AlternativeServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting();
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting CardInformationWriteSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting();
    }
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
        public bool IsMiddleServerUse { get; set; }
        public bool IsIdPAuthSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter BillingCounter { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter();
        public bool IsPublicUser { get; set; }
        public bool IsPublicUserDefaultLogin { get; set; }
        public bool IsCashExpirationDateSetting { get; set; }
        public string IdPAuthSetting { get; set; } = "";
        public object BoxAdmin { get; set; }
        public object PublicUser { get; set; }
        public string AssignedAuthUser { get; set; } = "";
        public object ListOn { get; set; }
        public string AuthType { get; set; } = "";
        public bool IsEnableHomeAddress { get; set; }
        public bool IsEnableURLDestination { get; set; }
        public bool IsSendAddressLimit { get; set; }
        public bool IsListOn { get; set; }
        public bool IsNfcAuthentication { get; set; }
        public bool IsBluetoothLeAuthentication { get; set; }
        public string EnableURLDestination { get; set; } = "";
        public object DefaultAuthType { get; set; }
        public string NoBalanceJobExecution { get; set; } = "";
        public string AuthorityPermission { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthServerReconnectSetting
    {
        public string ReconnectionAuthServer { get; set; } = "";
        public string ReconnectionTime { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCommonMode CommonMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCommonMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting PublicUserSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserAndTrack UserAndTrack { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserAndTrack();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthAndPrintSetting AuthAndPrintSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthAndPrintSetting();
        public object BoxOperation { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting ServerGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthDataSearch AuthDataSearch { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthDataSearch();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CPrintEasyAuthentication PrintEasyAuthentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CPrintEasyAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CStrengthenAuthSetting StrengthenAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CStrengthenAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting.EAuthModeSimple SimpleAuthenticateMode { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTempSaveAuthDataSetting TempSaveAuthDataSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTempSaveAuthDataSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthServerReconnectSetting AuthServerReconnectSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthServerReconnectSetting();
        public bool IsTrackWithAuthentication { get; set; }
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackMode();
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCapability AuthCapability { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting AuthSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
        public bool ThreeWayFunctionSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting AuthSettingVLAN = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCustomPatternSetting AuthCustomPatternSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CAuthCustomPatternSetting();
    }
    [global::System.Serializable]
    public partial class CBillingCounter
    {
        public object CloudNotification { get; set; }
    }
    [global::System.Serializable]
    public partial class CCardAuthAttributeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CFelicaPrivate FelicaPrivate { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CFelicaPrivate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass HidIClass { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc Ssfc { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid LegicPid { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePid { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE MiFareE { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE HidIClassE { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos HidiClassSeos { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos();
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public string NoAuthPrintOn = "";
        public object LogOutSetting { get; set; }
        public object NoAuthPullScanOn { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings();
        public bool IsNoAuthPrintOn { get; set; }
        public object LimitAction { get; set; }
        public string SelectLimitFunctionLogin { get; set; } = "";
        public string LogoutDisplaySetting { get; set; } = "";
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
        public bool IsEnable { get; set; }
        public string Enable { get; set; } = "";
        public string Name { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCustom2
    {
        public bool IsEnable { get; set; }
        public string Enable { get; set; } = "";
        public string Name { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCustom3
    {
        public bool IsEnable { get; set; }
        public string Enable { get; set; } = "";
        public string Name { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDomainSetting
    {
        public string ActiveDirectoryAdminAccount { get; set; } = "";
        public string ActiveDirectoryAdminPassword { get; set; } = "";
        public string ActiveDirectoryDomainName { get; set; } = "";
        public string TimeOut { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFelicaPrivate
    {
        public string BinarySize { get; set; } = "";
        public string LoadableDriverData { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIPAddressRangeSettings
    {
        public bool IsIPFilterAllow { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeListCollection IPAddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeListCollection();
    }
    [global::System.Serializable]
    public partial class CItemByAuthNo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData UserAuthData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData();
    }
    [global::System.Serializable]
    public partial class CPrintEasyAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting AlternativeServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CAlternativeServerSetting();
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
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
        public string ForCopy { get; set; } = "";
        public string Scan { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSimpleAuthenticateMode
    {
    }
    [global::System.Serializable]
    public partial class CStrengthenAuthSetting
    {
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CDomainSetting DomainSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CDomainSetting();
        public string Enable { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CTempSaveAuthDataSetting
    {
        public string TempSaveAuthData { get; set; } = "";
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting TrackSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public bool ThreeWayFunctionSetting { get; set; }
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
        public string TrackType { get; set; } = "";
        public bool IsWithUserAuthentication { get; set; }
    }
    [global::System.Serializable]
    public partial class CUser
    {
    }
    [global::System.Serializable]
    public partial class CUserAndTrack
    {
        public object ColorManage { get; set; }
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting();
        public bool ThreeWayFunctionSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData UserAuthData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData();
        public bool IsLatinPass { get; set; }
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
        public bool IsEnable { get; set; }
        public string ReferGroupNo { get; set; } = "";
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
        public string ReferGroupNo { get; set; } = "";
        public object Enable { get; set; }
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferLicenceGroup)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}
