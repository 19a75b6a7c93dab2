// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.
// An FTP or WebDAV address's flags (IsAnonymous, IsPassive, IsProxy, IsSsl) are their texts Anonymous, Passive,
// Proxy and Ssl, the values the messages and package data carry: True where the text is "true" in any letter
// case; setting a flag writes "true" / "false" into its text when that changes what the text says.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public string AbbrNo = "";
        public string Name = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration SendConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration();
        public string SearchKey = "";
        public string WellUse = "";
        public object Language;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration FaxConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration();
        public object Furigana;
        public object EnableCommunicationSetting;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public bool IsWriteFailDuringJobExecution;
        public string AddressKind = "";
        public bool IsLinkedToTsi;
        public bool IsLinkedToForward;
        [global::System.Serializable]
        public partial class CIPFaxT38
        {
            public string LineSetting = "";
            public string TransmissionMethod = "";
            public string ConnectionMode = "";
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38 Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipServerMethod SipServerMethod = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipServerMethod();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDirectMethod DirectMethod = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDirectMethod();
        }
        [global::System.Serializable]
        public partial class CFaxConfiguration
        {
            [global::System.Serializable]
            public partial class CNetworkFaxMode
            {
                public string Model = "";
                public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            }
        }
        [global::System.Serializable]
        public partial class CSendConfiguration
        {
            [global::System.Serializable]
            public partial class CNotificationMode
            {
                public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CSendConfiguration.CNotificationMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CSendConfiguration.CNotificationMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
                public bool IsNotification;
                public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode EmailMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode();
                public string Notification = "";
            }
        }
    }
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrCollectionVLAN
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration FaxConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration();
        public bool IsWriteFailDuringJobExecution;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration SendConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsLinkedToTsi;
        public bool IsLinkedToForward;
    }
    [global::System.Serializable]
    public partial class CAbbrCollectionVLANCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CAbbrConfiguration
    {
        public string Support = "";
        public string MaxValue = "";
        public string UserEdit = "";
    }
    [global::System.Serializable]
    public partial class CAbbrNoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrNoListCollection Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrNoListCollection)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrConfiguration AbbrConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrConfiguration GroupAbbrConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyConfiguration ProgramKeyConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection AbbrCollection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection GroupAbbrCollection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection ProgramKeyCollection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection AbbrCollectionVLAN = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
    }
    /// <summary>The address of an entry; its SMB and FTP modes, read while unset (the address-package writers clear them), are a new empty mode.</summary>
    [global::System.Serializable]
    public partial class CAddressInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag CertEditFlag;
        public string SendMode = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode EmailMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38 IPFaxT38 = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38();
        public string CertificationData = "";
        public string ImageType = "";
        private global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSmbMode mySmbMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSmbMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSmbMode SmbMode { get { return mySmbMode ?? (mySmbMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSmbMode()); } set { mySmbMode = value; } }
        public string AbbrNo = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBoxMode BoxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBoxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxMode FaxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxMode();
        private global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFtpServerMode myFtpServerMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFtpServerMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFtpServerMode FtpServerMode { get { return myFtpServerMode ?? (myFtpServerMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFtpServerMode()); } set { myFtpServerMode = value; } }
        public string GroupAbbrNo = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode IfaxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPAddressFaxMode IPAddressFaxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPAddressFaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipFaxMode SipFaxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipFaxMode();
        public string SmimeData = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CWebDavMode WebDavMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CWebDavMode();
        public string IconID = "";
    }
    [global::System.Serializable]
    public partial class CAutoInfo
    {
    }
    [global::System.Serializable]
    public partial class CBind
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string AutoInfo = "";
        public string Direction = "";
        public string Enable = "";
        public string Value = "";
        public bool IsAutoInfo;
    }
    [global::System.Serializable]
    public partial class CBookCopy
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsEnable;
        public string Enable = "";
        public string BookCopyType = "";
    }
    [global::System.Serializable]
    public partial class CBoxMode
    {
        public string Name = "";
        public string BoxID = "";
    }
    [global::System.Serializable]
    public partial class CCapability
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolutionCapability ResolutionCapability = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolutionCapability();
        public bool IsIfaxCapability;
        public string IfaxCapability = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPaperCapability PaperCapability = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPaperCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCompression Compression = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCompression();
    }
    [global::System.Serializable]
    public partial class CColorInfo
    {
        public string GlossMode = "";
        public object Mode;
        public object AutoInfo;
        public bool IsAutoInfo;
    }
    [global::System.Serializable]
    public partial class CCommLine
    {
        public object CommLine;
        public bool IsAutoInfo;
        public string AutoInfo = "";
    }
    [global::System.Serializable]
    public partial class CCompression
    {
        public bool IsMh;
        public string Mh = "";
        public bool IsMr;
        public string Mr = "";
        public bool IsMmr;
        public string Mmr = "";
        public string JpegColor = "";
        public string JpegGray = "";
    }
    [global::System.Serializable]
    public partial class CDateStamp
    {
        public string CharacterSize = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust PositionAdjust = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable;
        public bool IsEnable;
    }
    [global::System.Serializable]
    public partial class CDirectMethod
    {
        public string IPAddressURI = "";
        public string PortNumber = "";
    }
    [global::System.Serializable]
    public partial class CEmailInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string SubjectNo = "";
        public string ContentsNo = "";
    }
    [global::System.Serializable]
    public partial class CEmailMode
    {
        public string ToInfo = "";
    }
    [global::System.Serializable]
    public partial class CFaxCommonMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCommLine CommLine = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCommLine();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CInOutSide InOutSide = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CInOutSide();
        public string NumberOfOriginal = "";
        public bool IsV34ModemOFF;
        public bool IsEcmOFF;
        public string FaxCapability = "";
        public bool IsOverseas;
        public bool IsFaxCapability;
        public string Overseas = "";
        public string Ecm = "";
        public string V34Modem = "";
        public bool IsCheck;
        public string Check = "";
    }
    [global::System.Serializable]
    public partial class CFaxConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode IfaxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode FaxCommonMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode NetworkFaxMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxSendMode FaxSendMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxSendMode();
    }
    [global::System.Serializable]
    public partial class CFaxMode
    {
        public string PhoneNumber = "";
    }
    [global::System.Serializable]
    public partial class CFaxResolution
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CFaxSendMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxSendMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxSendMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimer Timer = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimer();
        public object PasswordSend;
        public object FCode;
        public string TxSUB = "";
        public string TxPWD = "";
    }
    [global::System.Serializable]
    public partial class CFtpServerMode
    {
        public string User = "";
        public string Password = "";
        public string Folder = "";
        public string Address = "";
        public string PortNo = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsProxy { get { return string.Equals(global::System.Convert.ToString(Proxy), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsProxy) Proxy = value ? "true" : "false"; } }
        public string Proxy = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsAnonymous { get { return string.Equals(global::System.Convert.ToString(Anonymous), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsAnonymous) Anonymous = value ? "true" : "false"; } }
        public string Anonymous = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsPassive { get { return string.Equals(global::System.Convert.ToString(Passive), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsPassive) Passive = value ? "true" : "false"; } }
        public string Passive = "";
        public bool IsChangePassFlg;
        public bool IsLatinFolderPath;
        public bool IsLatinUserId;
        public bool IsLatinPass;
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public string GroupAbbrNo = "";
        public string SendGroup = "";
        public string Name = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList AbbrNoList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
        public object Language;
        public string Model = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public object Furigana;
        public object SearchKey;
        public object WellUse;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CGroupAbbrConfiguration
    {
        public string Support = "";
        public string MaxValue = "";
        public string UserEdit = "";
    }
    [global::System.Serializable]
    public partial class CHeaderFooterStamp
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable;
        public bool IsEnable;
    }
    [global::System.Serializable]
    public partial class CHorizontal
    {
        public string Direction = "";
        public string Value = "";
    }
    [global::System.Serializable]
    public partial class CIPAddressFaxMode
    {
        public string Host = "";
        public string PortNo = "";
    }
    [global::System.Serializable]
    public partial class CIPFaxT38
    {
        public string LineSetting = "";
        public string TransmissionMethod = "";
        public string ConnectionMode = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPFaxT38 Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPFaxT38)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string SipServerMethod = "";
        public string DirectMethod = "";
    }
    [global::System.Serializable]
    public partial class CIfaxMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCapability Capability = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string ToInfo = "";
    }
    [global::System.Serializable]
    public partial class CImageAdjust
    {
        public object Sharpness;
        public object GroundAdjustmentMode;
        public object MonochromeDensity;
        public object Brightness;
        public object BackGroundDensity;
        public object AutoExpo;
        public bool IsAutoExpo;
        public string Density = "";
    }
    [global::System.Serializable]
    public partial class CInOutSide
    {
        public object Side;
        public object Enable;
    }
    [global::System.Serializable]
    public partial class CIsEnableCommunicationSetting
    {
    }
    [global::System.Serializable]
    public partial class CIsEnableScanSetting
    {
    }
    [global::System.Serializable]
    public partial class CJobCommonConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobCommonConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobCommonConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo JobInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo ColorInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust ImageAdjust = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust();
    }
    [global::System.Serializable]
    public partial class CJobInfo
    {
        public string ProofPrint = "";
        public object JobName;
    }
    [global::System.Serializable]
    public partial class CNetworkFaxMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNetworkFaxMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNetworkFaxMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Model = "";
    }
    [global::System.Serializable]
    public partial class CNotificationMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNotificationMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNotificationMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsNotification;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode EmailMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode();
        public string Notification = "";
    }
    [global::System.Serializable]
    public partial class COfficeOpenXml
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class COriginalErase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsFrameErase;
        public string FrameErase = "";
        public string Center = "";
        public string Top = "";
        public string Bottom = "";
        public string Right = "";
        public string Left = "";
    }
    [global::System.Serializable]
    public partial class COriginalImage
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Type = "";
    }
    [global::System.Serializable]
    public partial class COriginalOrientation
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Direction = "";
    }
    [global::System.Serializable]
    public partial class COriginalSize
    {
        public string SizeCode = "";
        public string FeedDirection = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string AutoInfo = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration.COriginalSize.CDimension Dimension = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration.COriginalSize.CDimension();
    }
    [global::System.Serializable]
    public partial class CPageStamp
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust PositionAdjust = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable;
    }
    [global::System.Serializable]
    public partial class CPaperCapability
    {
        public bool IsFaxOriginalWidth1;
        public string FaxOriginalWidth1 = "";
        public bool IsFaxOriginalWidth2;
        public string FaxOriginalWidth2 = "";
        public bool IsFaxOriginalWidth3;
        public string FaxOriginalWidth3 = "";
    }
    [global::System.Serializable]
    public partial class CPositionAdjust
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CVertical Vertical = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CVertical();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHorizontal Horizontal = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHorizontal();
    }
    [global::System.Serializable]
    public partial class CPrintConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPrintConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPrintConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo TextPrintInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo();
    }
    /// <summary>A program key; its scan, print and job settings, read while unset (the bulk-copy writer's model adaptation clears them), are a new empty setting.</summary>
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration SendConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration();
        public string KeyNo = "";
        public string Name = "";
        private global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration myPrintConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration PrintConfiguration { get { return myPrintConfiguration ?? (myPrintConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration()); } set { myPrintConfiguration = value; } }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration FaxConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        private global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration myScanConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration ScanConfiguration { get { return myScanConfiguration ?? (myScanConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration()); } set { myScanConfiguration = value; } }
        public bool IsEnableCommunicationSetting;
        public string EnableScanSetting = "";
        public bool IsEnableScanSetting;
        public string EnableCommunicationSetting = "";
        private global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration myJobCommonConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration JobCommonConfiguration { get { return myJobCommonConfiguration ?? (myJobCommonConfiguration = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration()); } set { myJobCommonConfiguration = value; } }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag;
        [global::System.Serializable]
        public partial class CAddressInfo
        {
            [global::System.Serializable]
            public partial class CIPFaxT38 : global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38
            {
            }
        }
        [global::System.Serializable]
        public partial class CFaxConfiguration
        {
            [global::System.Serializable]
            public partial class CNetworkFaxMode : global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode
            {
            }
        }
        [global::System.Serializable]
        public partial class CScanConfiguration
        {
            public string Thick = "";
            public string NoImageAreaErase = "";
            public string FullRangeImage = "";
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize OriginalSize = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom Zoom = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            public object NegPosReverse;
            public object Mirror;
            public object DuplexMode;
            public object CoverAndDuplex;
            public object DividedReading;
            public object DoneStamp;
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation OriginalOrientation = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage OriginalImage = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage();
            public object SpecialOriginModeType;
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution Resolution = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution FaxResolution = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution();
            public object FileFormat;
            public object PdfMergeType;
            public object OutputPageMode;
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase OriginalErase = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind Bind = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy BookCopy = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy();
            public object PageUnit;
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf SearchablePdf = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf();
            public object OutlinePdf;
            public object Pdf_A;
            public object LinearizedPdf;
            public object WhitePaperRemoval;
            public string ThinPaperOriginMode = "";
            public string DespeckleOriginMode = "";
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml OfficeOpenXml = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml();
            public bool IsDuplexMode;
            public bool IsCoverAndDuplex;
            public bool IsThick;
            public bool IsNoImageAreaErase;
            public bool IsDoneStamp;
            [global::System.Serializable]
            public partial class COriginalSize
            {
                [global::System.Serializable]
                public partial class CDimension
                {
                    public string X = "";
                    public string Y = "";
                }
            }
        }
        [global::System.Serializable]
        public partial class CJobCommonConfiguration
        {
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo JobInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo ColorInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust ImageAdjust = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust();
        }
        [global::System.Serializable]
        public partial class CPrintConfiguration
        {
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo TextPrintInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        }
    }
    [global::System.Serializable]
    public partial class CProgramKeyCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CProgramKeyConfiguration
    {
        public string Support = "";
        public string MaxValue = "";
        public string UserEdit = "";
    }
    [global::System.Serializable]
    public partial class CReferGroup
    {
        public bool IsEnable;
        public string ReferGroupNo = "";
    }
    [global::System.Serializable]
    public partial class CReferGroupListCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroup this[int index] { get { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroup)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroup value) { return List.Add(value); }
    }
    [global::System.Serializable]
    public partial class CReferGroupSetting
    {
        public object EnableReferGroup;
        public bool IsEnableReferGroup;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferGroupCollection ReferGroupList = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferGroupCollection();
    }
    [global::System.Serializable]
    public partial class CReferLevelSetting
    {
        public bool IsEnableReferLevel;
        public string ReferLevel = "";
        public object EnableReferLevel;
    }
    [global::System.Serializable]
    public partial class CReferLicence
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroupSetting ReferGroupSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroupSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLevelSetting ReferLevelSetting = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLevelSetting();
        public object UseReferLicence;
        public object ReferPossibleLevel;
        public object ReferGroupNo;
    }
    [global::System.Serializable]
    public partial class CResolution
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Dpi = "";
        public string Type = "";
    }
    [global::System.Serializable]
    public partial class CResolutionCapability
    {
        public string Resol600_600 = "";
        public bool IsResol200_100;
        public string Resol200_100 = "";
        public bool IsResol200_200;
        public string Resol200_200 = "";
        public bool IsResol400_400;
        public string Resol400_400 = "";
        public bool IsResol600_600;
    }
    [global::System.Serializable]
    public partial class CScanConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CScanConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CScanConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string NegPosReverse = "";
        public string Mirror = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom Zoom = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml OfficeOpenXml = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml();
        public object WhitePaperRemoval;
        public object LinearizedPdf;
        public object Pdf_A;
        public object OutlinePdf;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf SearchablePdf = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf();
        public object PageUnit;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy BookCopy = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind Bind = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase OriginalErase = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase();
        public object OutputPageMode;
        public object PdfMergeType;
        public object FileFormat;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution FaxResolution = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution Resolution = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution();
        public object SpecialOriginModeType;
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize OriginalSize = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage OriginalImage = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation OriginalOrientation = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation();
        public object DoneStamp;
        public string FullRangeImage = "";
        public string NoImageAreaErase = "";
        public string Thick = "";
        public object DividedReading;
        public string ThinPaperOriginMode = "";
        public string DespeckleOriginMode = "";
        public object CoverAndDuplex;
        public bool IsDuplexMode;
        public bool IsCoverAndDuplex;
        public object DuplexMode;
        public bool IsThick;
        public bool IsNoImageAreaErase;
        public bool IsDoneStamp;
    }
    [global::System.Serializable]
    public partial class CSearchablePdf
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CSendConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddressInfo AddressInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddressInfo();
        public string SendGroup = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CSendConfiguration.CNotificationMode NotificationMode = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CSendConfiguration.CNotificationMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo EmailInfo = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo();
        public string TargetAddressType = "";
    }
    [global::System.Serializable]
    public partial class CSipFaxMode
    {
        public string PhoneNumber = "";
    }
    [global::System.Serializable]
    public partial class CSipServerMethod
    {
        public string SipUserName = "";
    }
    [global::System.Serializable]
    public partial class CSmbMode
    {
        public string User = "";
        public string Password = "";
        public string Host = "";
        public string Folder = "";
        public bool IsLatinPass;
        public bool IsChangePassFlg;
    }
    [global::System.Serializable]
    public partial class CStamp
    {
        public string CharacterSize = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust PositionAdjust = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable;
        public bool IsEnable;
    }
    [global::System.Serializable]
    public partial class CTextPrintInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp HeaderFooterStamp = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp PageStamp = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp DateStamp = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp Stamp = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp();
        public string Numbering = "";
    }
    [global::System.Serializable]
    public partial class CTrackPassword
    {
    }
    [global::System.Serializable]
    public partial class CTrackSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint BwPrint = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint ColorPrint = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint TotalPrint = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend ColorSend = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend();
        public string TrackID = "";
        public string TrackName = "";
        public string TrackType = "";
        public string TrackPassword = "";
        public object TrackInfo;
    }
    [global::System.Serializable]
    public partial class CVertical
    {
        public string Direction = "";
        public string Value = "";
    }
    [global::System.Serializable]
    public partial class CWebDavMode
    {
        public string User = "";
        public string Password = "";
        public string Folder = "";
        public string Address = "";
        public string PortNo = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsProxy { get { return string.Equals(global::System.Convert.ToString(Proxy), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsProxy) Proxy = value ? "true" : "false"; } }
        public string Proxy = "";
        [global::System.Xml.Serialization.XmlIgnore]
        public bool IsSsl { get { return string.Equals(global::System.Convert.ToString(Ssl), "true", global::System.StringComparison.OrdinalIgnoreCase); } set { if (value != IsSsl) Ssl = value ? "true" : "false"; } }
        public string Ssl = "";
        public bool IsLatinFolderPath;
        public bool IsLatinUserId;
        public bool IsLatinPass;
        public bool IsChangePassFlg;
    }
    [global::System.Serializable]
    public partial class CWhatIsMySendMode
    {
    }
    [global::System.Serializable]
    public partial class CXYZoom
    {
        public string X = "";
        public string Y = "";
    }
    [global::System.Serializable]
    public partial class CZoom
    {
        public string MagType = "";
        public bool IsAutoInfo;
        public string AutoInfo = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CXYZoom XYZoom = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CXYZoom();
    }
}
