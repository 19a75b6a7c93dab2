// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.
// The print / send limits' flags (IsLimitOn, IsPrint, IsSend) are their texts LimitOn, Print and Send, the
// values the messages and package data carry: True where the text is "true" in any letter case; setting a
// flag writes "true" / "false" into its text when that changes what the text says.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter
{
    [global::System.Serializable]
    public partial class CActiveDirectoryDomainInfo
    {
        public object Index;
        public object Entry;
        public object ActiveDirectoryDomain;
    }
    [global::System.Serializable]
    public partial class CActiveDirectoryDomainInfoList : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CActiveDirectoryInfo
    {
        public string ActiveDirectoryTimeout = "";
        public bool IsSPNEGOAuthServerNameChange;
        public object SPNEGOAuthServerName;
        public string ActiveDirectoryDomain = "";
    }
    [global::System.Serializable]
    public partial class CAddressRange
    {
        public string Index = "";
        public object EndAddress;
        public object StartAddress;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAddressRange Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAddressRange)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CAdminEx
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDetailMode DetailMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDetailMode();
        public string AdminType = "";
        public bool IsAdminType_NoAdmin;
    }
    [global::System.Serializable]
    public partial class CAuthAndPrintSetting
    {
        public string AuthAndPrintAction = "";
        public bool IsAuthAndPrintEnable;
        public bool IsAuthActionForceToBasicDisplay;
        public object PublicUserJob;
        public object AuthDefaultAction;
        public object AuthAndPrintEnable;
    }
    [global::System.Serializable]
    public partial class CAuthMode
    {
        public bool IsEnableHomeAddress;
        public bool IsEnableURLDestination;
        public object BluetoothLeAuthentication;
        public object NfcAuthentication;
        public object PublicUserDefaultLogin;
        public object OverWriteUserInfo;
        public object MiddleServerUse;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting ServerSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CServerSetting();
        public object CountRemoteManagement;
        public object AuthenticationCash;
        public bool IsCashExpirationDateSetting;
        public object AuthCardIDAddition;
        public string IdPAuthSetting = "";
        public object IdPAuthPrioritySetting;
        public object IdPCacheUserSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter BillingCounter = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CBillingCounter();
        public object CashExpirationDate;
        public object SendAddressLimit;
        public object EnableHomeAddress;
        public object DefaultAuthType;
        public string AuthorityPermission = "";
        public string NoBalanceJobExecution = "";
        public string EnableURLDestination = "";
        public object BoxAdmin;
        public object PublicUser;
        public string AssignedAuthUser = "";
        public object ListOn;
        public string AuthType = "";
        public bool IsSendAddressLimit;
        public bool IsMiddleServerUse;
        public bool IsIdPAuthSetting;
        public bool IsPublicUser;
        public bool IsListOn;
        public bool IsPublicUserDefaultLogin;
        public bool IsNfcAuthentication;
        public bool IsBluetoothLeAuthentication;
    }
    [global::System.Serializable]
    public partial class CAuthUserSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthUserSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string UserType = "";
        public string OverWritePassword = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public object CardAuthData;
        public object BiometricAuthData2;
        public object BiometricAuthData;
        public string ServerName = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint BwPrint = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint ColorPrint = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint TotalPrint = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend ColorSend = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend();
        public string IconID = "";
        public string TrackName = "";
        public object TrackID;
        public object TargetTrackType;
        public object Password;
        public string UserName = "";
        public string Address = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CEmpowermentAuthority EmpowermentAuthority = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CEmpowermentAuthority();
        public bool IsSynchronizedTrack;
        public string AuthNo = "";
    }
    [global::System.Serializable]
    public partial class CAuthenticationServerInfo
    {
        public object ServerName;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CLdapServerInfo LdapServerInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CLdapServerInfo();
        public string ServerType = "";
        public bool IsEntryInfo;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNtlmInfo NtlmInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNtlmInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNdsInfo NdsInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CNdsInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryInfo ActiveDirectoryInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CActiveDirectoryInfo();
        public string Entry = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public string Index = "";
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
        public string Limit = "";
        public string LimitOn = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsLimitOn { get { return string.Equals(global::System.Convert.ToString(LimitOn), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsLimitOn) LimitOn = value ? "true" : "false"; } }
    }
    [global::System.Serializable]
    public partial class CBwPrint
    {
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsPrint { get { return string.Equals(global::System.Convert.ToString(Print), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsPrint) Print = value ? "true" : "false"; } }
        public string Limit = "";
        public string Print = "";
        public string LimitOn = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsLimitOn { get { return string.Equals(global::System.Convert.ToString(LimitOn), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsLimitOn) LimitOn = value ? "true" : "false"; } }
    }
    [global::System.Serializable]
    public partial class CCardInformationWriteSetting
    {
        public bool IsEnable;
        public object Server2UserName;
        public object Server1UserName;
        public string AlternateUserName = "";
        public string PriorityUserName = "";
        public string UserName = "";
        public object RegistIccInfoServer;
        public object UserNameSelect;
        public string Enable = "";
    }
    [global::System.Serializable]
    public partial class CColorPrint
    {
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsPrint { get { return string.Equals(global::System.Convert.ToString(Print), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsPrint) Print = value ? "true" : "false"; } }
        public string Limit = "";
        public string Print = "";
        public string LimitOn = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsLimitOn { get { return string.Equals(global::System.Convert.ToString(LimitOn), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsLimitOn) LimitOn = value ? "true" : "false"; } }
    }
    [global::System.Serializable]
    public partial class CColorSend
    {
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsSend { get { return string.Equals(global::System.Convert.ToString(Send), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsSend) Send = value ? "true" : "false"; } }
        public string Send = "";
    }
    [global::System.Serializable]
    public partial class CComDateTime
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTimeZone2 TimeZone2 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTimeZone2();
        public string Year = "";
        public string Month = "";
        public string Day = "";
        public string Hour = "";
        public string Minute = "";
    }
    [global::System.Serializable]
    public partial class CCommonMode
    {
        public bool IsNoAuthPrintOn;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings IPAddressRangeSettings = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CIPAddressRangeSettings();
        public string LogoutDisplaySetting = "";
        public string NoAuthPrintOn = "";
        public object IsLogoutDisplaySetting;
        public object LogOutSetting;
        public object NoAuthPullScanOn;
        public string LimitAction = "";
        public string SelectLimitFunctionLogin = "";
    }
    [global::System.Serializable]
    public partial class CDateTimeSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CDateTimeSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime ComDateTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CComDateTime();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime SummerTime = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CSummerTime();
    }
    [global::System.Serializable]
    public partial class CDetailMode
    {
        public string Security = "";
        public string Network = "";
        public string Authentication = "";
        public bool IsAuthentication;
        public bool IsSecurity;
        public bool IsNetwork;
    }
    [global::System.Serializable]
    public partial class CEmpowermentAuthority
    {
        public string Admin = "";
        public string BoxAdmin = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAdminEx AdminEx = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAdminEx();
        public bool IsAdmin;
        public bool IsEditAdminType;
    }
    [global::System.Serializable]
    public partial class CFunctionLimit
    {
        public string EnableScan2 = "";
        public bool IsEnableCopy;
        public string EnablePrintSend2 = "";
        public bool IsEnableScan;
        public string EnablePrint2 = "";
        public bool IsEnableFaxSend;
        public string EnableFaxSend2 = "";
        public bool IsEnablePrint;
        public string EnableCopy2 = "";
        public bool IsEnablePrintSend;
        public string EnablePrintSend = "";
        public string EnableCopy = "";
        public string EnableFaxSend = "";
        public string EnableScan = "";
        public string EnablePrint = "";
        public bool IsEnableBox;
        public bool IsEnableScanToUsb;
        public bool IsEnableAddressManualInput;
        public bool IsEnablePrintColorJobLimit;
        public bool IsEnableWebBrowser;
        public bool IsEnableAuthDevice;
        public bool IsEnableMobilePrint;
        public bool IsEnableUsbRead;
        public bool IsEnableFileUpload;
        public bool IsEnableFileDownload;
        public string EnableAddressManualInput = "";
        public string EnableBox = "";
        public string EnableScanToUsb = "";
        public string EnableWebBrowser = "";
        public string EnableMobilePrint = "";
        public string EnableUsbRead = "";
        public string EnableFileUpload = "";
        public string EnableFileDownload = "";
        public string EnablePrintColorJobLimit = "";
        public string EnableAuthDevice = "";
    }
    [global::System.Serializable]
    public partial class CIccServerGroupInfo
    {
        public bool IsEntryInfo;
        public object ServerSelect1;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting CardInformationWriteSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CCardInformationWriteSetting();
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
        public bool IsEntryInfo;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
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
        public string SearchRange = "";
        public string SearchRange2 = "";
        public string SearchRange3 = "";
        public string SearchBase2 = "";
        public string SearchBase3 = "";
        public string TimeOut = "";
        public string SslPortNo = "";
        public string PortNo = "";
        public string ServerAddress = "";
        public string SslOn = "";
        public string AuthenticationMethod = "";
        public string SearchBase = "";
        public string SearchAttribute = "";
    }
    [global::System.Serializable]
    public partial class CNdsInfo
    {
        public string NdsTree = "";
        public string NdsContext = "";
    }
    [global::System.Serializable]
    public partial class CNtlmInfo
    {
        public string NtlmDomain = "";
    }
    [global::System.Serializable]
    public partial class CServerGroupInfo
    {
        public bool IsEntryInfo;
        public object ServerSelect1;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList AuthenticationServerInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CAuthenticationServerInfoList();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfoCollection ServerGroupInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfoCollection IccServerGroupInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfoCollection IccServerGroupServerInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CIccServerGroupServerInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfoCollection SimpleServerGroupInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupInfoCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoCollection SimpleServerGroupServerInfoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoCollection();
        public string DefaultServerGroup = "";
    }
    [global::System.Serializable]
    public partial class CSimpleServerGroupInfo
    {
        public bool IsEntryInfo;
        public object ServerSelect1;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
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
        public bool IsEntryInfo;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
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
        public string Minute = "";
        public string GmtDirection = "";
        public string Hour = "";
    }
    [global::System.Serializable]
    public partial class CTotalPrint
    {
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsLimitOn { get { return string.Equals(global::System.Convert.ToString(LimitOn), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsLimitOn) LimitOn = value ? "true" : "false"; } }
        public string Limit = "";
        public string LimitOn = "";
    }
    [global::System.Serializable]
    public partial class CUserAuthData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public string AuthDataBio2 = "";
        public string AuthDataBio = "";
        public object AuthDataOther;
        public object AuthDataAndroid;
        public string CardType = "";
        public object AuthDataFelicaPrivate;
        public object AuthDataLegicPid;
        public object AuthDataMifarePid;
        public object AuthDataMultiple;
        public object AuthDataHidiClass;
        public object AuthDataFcf;
        public object AuthDataFcfCam;
        public object AuthDataSsfc;
        public object AuthDataHid;
        public object AuthDataMifare;
        public object AuthDataFelica;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CUserAuthData.AuthDataTypeEnum AuthDataType;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag ExtraCardEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag AndroidEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag FelicaPrivateEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag LegicPidEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag MifarePidEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag MultipleEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag HidiClassEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag Fcf_GenEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag Fcf_CamEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag SsfcEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag HidEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag MifareEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag FelicaEditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag BioEditFlag2;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag BioEditFlag;
        public string AuthData = "";
        public string AuthDataSize = "";
        public object AuthNo;
        public string DeviceAuthMethod = "";
        public string BiometricAuthDeviceType = "";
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
