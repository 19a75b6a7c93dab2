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
        public void Add(object p0) { throw new global::System.NotImplementedException(); }  // TODO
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
        public void ClearRange() { throw new global::System.NotImplementedException(); }  // TODO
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
        public object AuthAndPrintEnable { get; set; }
        public string PublicUserJob { get; set; } = "";
        public string AuthDefaultAction { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthData
    {
        public int Length { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthData PadRight(int p0, char p1) { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CAuthDataBio
    {
        public int Length { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthDataBio2
    {
        public int Length { get; set; }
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
        public string AuthorityPermission { get; set; } = "";
        public string NoBalanceJobExecution { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter BillingCounter { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter();
        public object IdPAuthPrioritySetting { get; set; }
        public object IdPCacheUserSetting { get; set; }
        public object CashExpirationDate { get; set; }
        public object SendAddressLimit { get; set; }
        public object EnableHomeAddress { get; set; }
        public object DefaultAuthType { get; set; }
        public string EnableURLDestination { get; set; } = "";
        public object BoxAdmin { get; set; }
        public object PublicUser { get; set; }
        public object ListOn { get; set; }
        public string AssignedAuthUser { get; set; } = "";
        public string AuthType { get; set; } = "";
        public bool IsSendAddressLimit { get; set; }
        public bool IsMiddleServerUse { get; set; }
        public bool IsPublicUser { get; set; }
        public bool IsPublicUserDefaultLogin { get; set; }
        public bool IsListOn { get; set; }
        public bool IsIdPAuthSetting { get; set; }
        public bool IsNfcAuthentication { get; set; }
        public bool IsBluetoothLeAuthentication { get; set; }
        public bool IsAuthTypeServer() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CAuthUserSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string UserType { get; set; } = "";
        public string OverWritePassword { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public string ServerName { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTrackName TrackName { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTrackName();
        public object TrackID { get; set; }
        public object TargetTrackType { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint BwPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint ColorPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint TotalPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend ColorSend { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend();
        public string IconID { get; set; } = "";
        public object Password { get; set; }
        public object CardAuthData { get; set; }
        public object BiometricAuthData2 { get; set; }
        public object BiometricAuthData { get; set; }
        public string Address { get; set; } = "";
        public string UserName { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CEmpowermentAuthority EmpowermentAuthority { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CEmpowermentAuthority();
        public bool IsSynchronizedTrack { get; set; }
        public string AuthNo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfo
    {
        public object ServerName { get; set; }
        public bool IsEntryInfo { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNtlmInfo NtlmInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNtlmInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNdsInfo NdsInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNdsInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryInfo ActiveDirectoryInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CLdapServerInfo LdapServerInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CLdapServerInfo();
        public object WhatIsMyServerType() { throw new global::System.NotImplementedException(); }  // TODO
        public string ServerType { get; set; } = "";
        public string Entry { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public string Index { get; set; } = "";
        public void SetDefault() { throw new global::System.NotImplementedException(); }  // TODO
        public bool IsEntry() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfoList : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoListItem this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoListItem)List[index]; } set { List[index] = value; } }
        public void Add(object p0) { throw new global::System.NotImplementedException(); }  // TODO
        public void Clear() { throw new global::System.NotImplementedException(); }  // TODO
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public int Count { get; set; }
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfoListItem
    {
        public bool IsEntry() { throw new global::System.NotImplementedException(); }  // TODO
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CPrint Print { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CPrint();
        public object LimitOn { get; set; }
        public string Limit { get; set; } = "";
        public bool IsLimitOn { get; set; }
    }
    [global::System.Serializable]
    public partial class CColorPrint
    {
        public bool IsPrint { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CPrint Print { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CPrint();
        public object LimitOn { get; set; }
        public string Limit { get; set; } = "";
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
        public string NoAuthPrintOn;
        public object IsLogoutDisplaySetting { get; set; }
        public object LogOutSetting { get; set; }
        public object NoAuthPullScanOn { get; set; }
        public string LimitAction { get; set; } = "";
        public string SelectLimitFunctionLogin { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime SummerTime { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime();
        public void Update(global::System.DateTime p0) { throw new global::System.NotImplementedException(); }  // TODO
        public void UpdateGmtDirection(string p0) { throw new global::System.NotImplementedException(); }  // TODO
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
        public bool IsEditAdminType { get; set; }
        public bool IsAdmin { get; set; }
    }
    [global::System.Serializable]
    public partial class CFunctionLimit
    {
        public string EnableCopy2 { get; set; } = "";
        public string EnablePrint2 { get; set; } = "";
        public string EnablePrintSend2 { get; set; } = "";
        public string EnableScan2 { get; set; } = "";
        public string EnableFaxSend { get; set; } = "";
        public bool IsEnableCopy { get; set; }
        public bool IsEnableFaxSend { get; set; }
        public bool IsEnablePrint { get; set; }
        public bool IsEnablePrintSend { get; set; }
        public bool IsEnableScan { get; set; }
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
        public string EnableCopy { get; set; } = "";
        public string EnablePrint { get; set; } = "";
        public string EnablePrintSend { get; set; } = "";
        public string EnableScan { get; set; } = "";
        public string EnableScanToUsb { get; set; } = "";
        public string EnableWebBrowser { get; set; } = "";
        public string EnableMobilePrint { get; set; } = "";
        public string EnableUsbRead { get; set; } = "";
        public string EnableFileUpload { get; set; } = "";
        public string EnableFileDownload { get; set; } = "";
        public object EnableFaxSend2 { get; set; }
        public string EnableAuthDevice { get; set; } = "";
        public string EnablePrintColorJobLimit { get; set; } = "";
        public void SetDefault() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CIccServerGroupServerInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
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
    public partial class CPrint
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CToUpper ToUpper() { throw new global::System.NotImplementedException(); }  // TODO
    }
    [global::System.Serializable]
    public partial class CServerGroupInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CServerGroupSetting
    {
        public string DefaultServerGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.CAuthenticationServerInfoListCollection AuthenticationServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.CAuthenticationServerInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerGroupInfoListCollection ServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerGroupInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CIccServerGroupServerInfoListCollection IccServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CIccServerGroupServerInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CIccServerGroupInfoListCollection IccServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CIccServerGroupInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CSimpleServerGroupServerInfoListCollection SimpleServerGroupServerInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CSimpleServerGroupServerInfoListCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CSimpleServerGroupInfoListCollection SimpleServerGroupInfoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CSimpleServerGroupInfoListCollection();
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupServerInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
    }
    [global::System.Serializable]
    public partial class CTimeZone2
    {
        public string Minute { get; set; } = "";
        public string GmtDirection { get; set; } = "";
        public string Hour { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CToUpper
    {
    }
    [global::System.Serializable]
    public partial class CTotalPrint
    {
        public bool IsLimitOn { get; set; }
        public string Limit { get; set; } = "";
        public object LimitOn { get; set; }
    }
    [global::System.Serializable]
    public partial class CTrackName
    {
        public int Length { get; set; }
    }
    [global::System.Serializable]
    public partial class CUserAuthData
    {
        public string CardType { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public string AuthDataSize { get; set; } = "";
        public string AuthNo { get; set; } = "";
        public object AuthDataOther { get; set; }
        public object AuthDataAndroid { get; set; }
        public object AuthDataFelicaPrivate { get; set; }
        public object AuthDataLegicPid { get; set; }
        public object AuthDataMifarePid { get; set; }
        public object AuthDataMultiple { get; set; }
        public object AuthDataHidiClass { get; set; }
        public object AuthDataFcf { get; set; }
        public object AuthDataFcfCam { get; set; }
        public object AuthDataSsfc { get; set; }
        public object AuthDataHid { get; set; }
        public string BiometricAuthDeviceType { get; set; } = "";
        public object AuthDataMifare { get; set; }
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
        public string DeviceAuthMethod { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag BioEditFlag2 { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag BioEditFlag { get; set; }
        public object AuthDataFelica { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthData AuthData { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthData();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthDataBio AuthDataBio2 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthDataBio();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthDataBio2 AuthDataBio { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthDataBio2();
        public bool IsAu102() { throw new global::System.NotImplementedException(); }  // TODO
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
            Biometric,
            ExtraCardType,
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
        }
    }
    [global::System.Serializable]
    public partial class CUserType
    {
    }
}
