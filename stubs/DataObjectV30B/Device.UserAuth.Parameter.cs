// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter
{
    [global::System.Serializable]
    public partial class CActiveDirectoryDomainInfo
    {
        public object Index { get; set; }
        public object Entry { get; set; }
        public object ActiveDirectoryDomain { get; set; }
    }
    [global::System.Serializable]
    public partial class CActiveDirectoryDomainInfoList : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CActiveDirectoryInfo
    {
        public string ActiveDirectoryTimeout { get; set; } = "";
        public bool IsSPNEGOAuthServerNameChange { get; set; }
        public object SPNEGOAuthServerName { get; set; }
        public string ActiveDirectoryDomain { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAddressRange
    {
        public string Index { get; set; } = "";
        public object EndAddress { get; set; }
        public object StartAddress { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAddressRange Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAddressRange)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CAdminEx
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDetailMode DetailMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDetailMode();
        public string AdminType { get; set; } = "";
        public bool IsAdminType_NoAdmin { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthAndPrintSetting
    {
        public string AuthAndPrintAction { get; set; } = "";
        public bool IsAuthAndPrintEnable { get; set; }
        public bool IsAuthActionForceToBasicDisplay { get; set; }
        public object PublicUserJob { get; set; }
        public object AuthDefaultAction { get; set; }
        public object AuthAndPrintEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public bool IsEnableHomeAddress { get; set; }
        public bool IsEnableURLDestination { get; set; }
        public object BluetoothLeAuthentication { get; set; }
        public object NfcAuthentication { get; set; }
        public object PublicUserDefaultLogin { get; set; }
        public object OverWriteUserInfo { get; set; }
        public object MiddleServerUse { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
        public object CountRemoteManagement { get; set; }
        public object AuthenticationCash { get; set; }
        public bool IsCashExpirationDateSetting { get; set; }
        public object AuthCardIDAddition { get; set; }
        public string IdPAuthSetting { get; set; } = "";
        public object IdPAuthPrioritySetting { get; set; }
        public object IdPCacheUserSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter BillingCounter { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter();
        public object CashExpirationDate { get; set; }
        public object SendAddressLimit { get; set; }
        public object EnableHomeAddress { get; set; }
        public object DefaultAuthType { get; set; }
        public string AuthorityPermission { get; set; } = "";
        public string NoBalanceJobExecution { get; set; } = "";
        public string EnableURLDestination { get; set; } = "";
        public object BoxAdmin { get; set; }
        public object PublicUser { get; set; }
        public string AssignedAuthUser { get; set; } = "";
        public object ListOn { get; set; }
        public string AuthType { get; set; } = "";
        public bool IsSendAddressLimit { get; set; }
        public bool IsMiddleServerUse { get; set; }
        public bool IsIdPAuthSetting { get; set; }
        public bool IsPublicUser { get; set; }
        public bool IsListOn { get; set; }
        public bool IsPublicUserDefaultLogin { get; set; }
        public bool IsNfcAuthentication { get; set; }
        public bool IsBluetoothLeAuthentication { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthUserSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string UserType { get; set; } = "";
        public string OverWritePassword { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public object CardAuthData { get; set; }
        public object BiometricAuthData2 { get; set; }
        public object BiometricAuthData { get; set; }
        public string ServerName { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint BwPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint ColorPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint TotalPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend ColorSend { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend();
        public string IconID { get; set; } = "";
        public string TrackName { get; set; } = "";
        public object TrackID { get; set; }
        public object TargetTrackType { get; set; }
        public object Password { get; set; }
        public string UserName { get; set; } = "";
        public object Address { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CEmpowermentAuthority EmpowermentAuthority { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CEmpowermentAuthority();
        public bool IsSynchronizedTrack { get; set; }
        public string AuthNo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfo
    {
        public object ServerName { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CLdapServerInfo LdapServerInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CLdapServerInfo();
        public string ServerType { get; set; } = "";
        public bool IsEntryInfo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNtlmInfo NtlmInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNtlmInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNdsInfo NdsInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNdsInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryInfo ActiveDirectoryInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryInfo();
        public string Entry { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public string Index { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfoList : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo value) { return List.Add(value); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CBoxNumberLimit
    {
        public object Limit { get; set; }
        public object LimitOn { get; set; }
        public bool IsLimitOn { get; set; }
    }
    [global::System.Serializable]
    public partial class CBwPrint
    {
        public bool IsPrint { get; set; }
        public object Limit { get; set; }
        public string Print { get; set; } = "";
        public object LimitOn { get; set; }
        public bool IsLimitOn { get; set; }
    }
    [global::System.Serializable]
    public partial class CCardInformationWriteSetting
    {
        public bool IsEnable { get; set; }
        public object Server2UserName { get; set; }
        public object Server1UserName { get; set; }
        public string AlternateUserName { get; set; } = "";
        public string PriorityUserName { get; set; } = "";
        public string UserName { get; set; } = "";
        public object RegistIccInfoServer { get; set; }
        public object UserNameSelect { get; set; }
        public string Enable { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CColorPrint
    {
        public bool IsPrint { get; set; }
        public object Limit { get; set; }
        public string Print { get; set; } = "";
        public object LimitOn { get; set; }
        public bool IsLimitOn { get; set; }
    }
    [global::System.Serializable]
    public partial class CColorSend
    {
        public bool IsSend { get; set; }
        public object Send { get; set; }
    }
    [global::System.Serializable]
    public partial class CComDateTime
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTimeZone2 TimeZone2 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTimeZone2();
        public string Year { get; set; } = "";
        public string Month { get; set; } = "";
        public string Day { get; set; } = "";
        public string Hour { get; set; } = "";
        public string Minute { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public bool IsNoAuthPrintOn { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings();
        public string LogoutDisplaySetting { get; set; } = "";
        public string NoAuthPrintOn = "";
        public object IsLogoutDisplaySetting { get; set; }
        public object LogOutSetting { get; set; }
        public object NoAuthPullScanOn { get; set; }
        public object LimitAction { get; set; }
        public string SelectLimitFunctionLogin { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime SummerTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime();
    }
    [global::System.Serializable]
    public partial class CDetailMode
    {
        public string Security { get; set; } = "";
        public string Network { get; set; } = "";
        public string Authentication { get; set; } = "";
        public bool IsAuthentication { get; set; }
        public bool IsSecurity { get; set; }
        public bool IsNetwork { get; set; }
    }
    [global::System.Serializable]
    public partial class CEmpowermentAuthority
    {
        public string Admin { get; set; } = "";
        public string BoxAdmin { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAdminEx AdminEx { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAdminEx();
        public bool IsAdmin { get; set; }
        public bool IsEditAdminType { get; set; }
    }
    [global::System.Serializable]
    public partial class CFunctionLimit
    {
        public string EnableScan2 { get; set; } = "";
        public bool IsEnableCopy { get; set; }
        public string EnablePrintSend2 { get; set; } = "";
        public bool IsEnableScan { get; set; }
        public string EnablePrint2 { get; set; } = "";
        public bool IsEnableFaxSend { get; set; }
        public string EnableFaxSend2 { get; set; } = "";
        public bool IsEnablePrint { get; set; }
        public string EnableCopy2 { get; set; } = "";
        public bool IsEnablePrintSend { get; set; }
        public string EnablePrintSend { get; set; } = "";
        public string EnableCopy { get; set; } = "";
        public string EnableFaxSend { get; set; } = "";
        public string EnableScan { get; set; } = "";
        public string EnablePrint { get; set; } = "";
        public bool IsEnableBox { get; set; }
        public bool IsEnableScanToUsb { get; set; }
        public bool IsEnableAddressManualInput { get; set; }
        public bool IsEnablePrintColorJobLimit { get; set; }
        public bool IsEnableWebBrowser { get; set; }
        public bool IsEnableAuthDevice { get; set; }
        public bool IsEnableMobilePrint { get; set; }
        public bool IsEnableUsbRead { get; set; }
        public bool IsEnableFileUpload { get; set; }
        public bool IsEnableFileDownload { get; set; }
        public string EnableAddressManualInput { get; set; } = "";
        public string EnableBox { get; set; } = "";
        public string EnableScanToUsb { get; set; } = "";
        public string EnableWebBrowser { get; set; } = "";
        public string EnableMobilePrint { get; set; } = "";
        public string EnableUsbRead { get; set; } = "";
        public string EnableFileUpload { get; set; } = "";
        public string EnableFileDownload { get; set; } = "";
        public string EnablePrintColorJobLimit { get; set; } = "";
        public string EnableAuthDevice { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
        public object ServerSelect1 { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting CardInformationWriteSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting();
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfo
    {
        public bool IsEntryInfo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CLdapServerInfo
    {
        public string SearchRange { get; set; } = "";
        public string SearchRange2 { get; set; } = "";
        public string SearchRange3 { get; set; } = "";
        public string SearchBase2 { get; set; } = "";
        public string SearchBase3 { get; set; } = "";
        public string TimeOut { get; set; } = "";
        public string SslPortNo { get; set; } = "";
        public string PortNo { get; set; } = "";
        public string ServerAddress { get; set; } = "";
        public string SslOn { get; set; } = "";
        public string AuthenticationMethod { get; set; } = "";
        public string SearchBase { get; set; } = "";
        public string SearchAttribute { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CNdsInfo
    {
        public string NdsTree { get; set; } = "";
        public string NdsContext { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CNtlmInfo
    {
        public string NtlmDomain { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
        public object ServerSelect1 { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CServerGroupSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfoCollection ServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfoCollection IccServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfoCollection IccServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfoCollection SimpleServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoCollection SimpleServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoCollection();
        public string DefaultServerGroup { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfo
    {
        public bool IsEntryInfo { get; set; }
        public object ServerSelect1 { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfo
    {
        public bool IsEntryInfo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CTimeZone2
    {
        public string Minute { get; set; } = "";
        public string GmtDirection { get; set; } = "";
        public string Hour { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CTotalPrint
    {
        public bool IsLimitOn { get; set; }
        public string Limit { get; set; } = "";
        public object LimitOn { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserAuthData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public string AuthDataBio2 { get; set; } = "";
        public string AuthDataBio { get; set; } = "";
        public object AuthDataOther { get; set; }
        public object AuthDataAndroid { get; set; }
        public string CardType { get; set; } = "";
        public object AuthDataFelicaPrivate { get; set; }
        public object AuthDataLegicPid { get; set; }
        public object AuthDataMifarePid { get; set; }
        public object AuthDataMultiple { get; set; }
        public object AuthDataHidiClass { get; set; }
        public object AuthDataFcf { get; set; }
        public object AuthDataFcfCam { get; set; }
        public object AuthDataSsfc { get; set; }
        public object AuthDataHid { get; set; }
        public object AuthDataMifare { get; set; }
        public object AuthDataFelica { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum AuthDataType { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag ExtraCardEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag AndroidEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag FelicaPrivateEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag LegicPidEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag MifarePidEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag MultipleEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag HidiClassEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag Fcf_GenEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag Fcf_CamEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag SsfcEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag HidEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag MifareEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag FelicaEditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag BioEditFlag2 { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag BioEditFlag { get; set; }
        public string AuthData { get; set; } = "";
        public string AuthDataSize { get; set; } = "";
        public object AuthNo { get; set; }
        public string DeviceAuthMethod { get; set; } = "";
        public string BiometricAuthDeviceType { get; set; } = "";
        public enum AuthDataTypeEnum
        {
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
            Invalid,
            Password2Line,
            Card2Line,
            BioAuthData,
            FelicaCardAuthData,
            MifareCardAuthData,
            LocalAuthData,
            MessageAuthData,
            MultipleCardAuthData,
            CertificateData,
            SmimeAuthData,
            AndroidCardAuthData,
            PassmirrorServerData,
            FelicaCardAuthDataDirectClient,
            Biometric,
            ExtraCardType,
        }
    }
    [global::System.Serializable]
    public partial class CUserType
    {
    }
}
