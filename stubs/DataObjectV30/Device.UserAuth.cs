// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30 data objects: namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CAuthAndPrintSetting
    {
        public bool IsAuthAndPrintEnable { get; set; }
        public bool IsAuthActionForceToBasicDisplay { get; set; }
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CCopyCustomPattern CopyCustomPattern { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CCopyCustomPattern();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CScanCustomPattern ScanCustomPattern { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CScanCustomPattern();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CSelectData SelectData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CSelectData();
        public string EveryUserPatternEnable { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthDataSearch
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CAlternativeServerSetting AlternativeServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CAlternativeServerSetting();
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CCardInformationWriteSetting CardInformationWriteSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CCardInformationWriteSetting();
    }
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting();
        public bool IsMiddleServerUse { get; set; }
        public bool IsPublicUser { get; set; }
        public bool IsIdPAuthSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CBillingCounter BillingCounter { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CBillingCounter();
        public bool IsPublicUserDefaultLogin { get; set; }
        public bool IsAuthTypeServer() { throw new global::System.NotImplementedException(); }  // TODO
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
    }
    [global::System.Serializable]
    public partial class CAuthSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CCommonMode CommonMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CCommonMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthMode AuthMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackMode TrackMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CPublicUserSetting PublicUserSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthAndPrintSetting AuthAndPrintSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthAndPrintSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthSetting.EAuthModeSimple SimpleAuthenticateMode { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserAndTrack UserAndTrack { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserAndTrack();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CPrintEasyAuthentication PrintEasyAuthentication { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CPrintEasyAuthentication();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthDataSearch AuthDataSearch { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthDataSearch();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CStrengthenAuthSetting StrengthenAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CStrengthenAuthSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupSetting ServerGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.CServerGroupSetting();
        public bool IsTrackWithAuthentication { get; set; }
        public enum EAuthModeSimple
        {
            SettingUpWebBrowser,
            SupplyingApplication,
            InternetFax,
            Oficio,
            NetWare,
            Unix,
            Csv,
            Ldap,
            Unauthorized,
            Unknown,
            Undefined,
            Track,
            Local,
            None,
            UserBox,
            ExBox,
            AccountLogin,
            Disabled,
            SimpleAuth,
            SimpleAuthExternal,
            CARD,
            NONE,
            DEVICE,
            EXT_SERVER,
            MFD_ID_AND_PASSWORD_SIMPLEAUTH,
            MFD_ID_AND_PASSWORD_SERVERAUTH,
            SERVER_ID_AND_PASSWORD,
        }
    }
    [global::System.Serializable]
    public partial class CAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthCapability AuthCapability { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthSetting AuthSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection UserCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection TrackCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection();
        public bool ThreeWayFunctionSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthSetting AuthSettingVLAN;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CAuthCustomPatternSetting AuthCustomPatternSetting;
    }
    [global::System.Serializable]
    public partial class CBillingCounter
    {
        public object CloudNotification { get; set; }
    }
    [global::System.Serializable]
    public partial class CCardAuthAttributeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CFelicaPrivate FelicaPrivate { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CFelicaPrivate();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CHidIClass HidIClass { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CHidIClass();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CSsfc Ssfc { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CSsfc();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CLegicPid LegicPid { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CLegicPid();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePid { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CMifarePid();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CMiFareE MiFareE { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CMiFareE();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CHidIClassE HidIClassE { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CHidIClassE();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos HidiClassSeos { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos();
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public string NoAuthPrintOn;
        public object LogOutSetting { get; set; }
        public object NoAuthPullScanOn { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CIPAddressRangeSettings();
        public bool IsNoAuthPrintOn { get; set; }
        public string LimitAction { get; set; } = "";
        public string SelectLimitFunctionLogin { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCopyCustomPattern
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CCustomPatternSettingDetail Custom1;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CCustomPatternSettingDetail Custom2;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CCustomPatternSettingDetail Custom3;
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CIPAddressRangeListCollection IPAddressRangeList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CIPAddressRangeListCollection();
    }
    [global::System.Serializable]
    public partial class CPrintEasyAuthentication
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CAlternativeServerSetting AlternativeServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CAlternativeServerSetting();
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CServerSetting();
    }
    [global::System.Serializable]
    public partial class CPublicUserSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CTrackName TrackName { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CTrackName();
        public object TrackID { get; set; }
        public object TargetTrackType { get; set; }
        public object Password { get; set; }
        public string OverWritePassword { get; set; } = "";
        public string UserName { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CTotalPrint TotalPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBwPrint BwPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorPrint ColorPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorSend ColorSend { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CColorSend();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CPublicUserSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CPublicUserSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string ServerName { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CEmpowermentAuthority EmpowermentAuthority { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CEmpowermentAuthority();
        public string Address { get; set; } = "";
        public string UserType { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CBoxNumberLimit();
        public string AuthNo { get; set; } = "";
        public bool IsSynchronizedTrack { get; set; }
        public string IconID { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CScanCustomPattern
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CCustomPatternSettingDetail Custom1;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CCustomPatternSettingDetail Custom2;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.CCustomPatternSettingDetail Custom3;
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CDomainSetting DomainSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CDomainSetting();
        public string Enable { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CTrackSetting TrackSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CTrackSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTrackMode
    {
        public string TrackType { get; set; } = "";
        public bool IsWithUserAuthentication { get; set; }
        public bool IsUserSelect() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CUserAndTrack
    {
        public string ColorManage { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CUserInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CAuthUserSetting AuthUserSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CAuthUserSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CUserAuthData UserAuthData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.Parameter.CUserAuthData();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferLicenceGroup this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferLicenceGroup)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferLicenceGroup value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CUserReferLicenceGroup
    {
        public object ReferGroupNo { get; set; }
        public object Enable { get; set; }
        public bool IsEnable { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferLicenceGroup Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserReferLicenceGroup)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}
