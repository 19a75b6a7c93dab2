// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B data objects (device data model, V30B): namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.
// Plain data holders: the values the callers read and write; Copy() is a deep copy.

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbr
    {
        public string AbbrNo { get; set; } = "";
        public string Name { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration();
        public string SearchKey { get; set; } = "";
        public string WellUse { get; set; } = "";
        public object Language { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration();
        public object Furigana { get; set; }
        public object EnableCommunicationSetting { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public bool IsWriteFailDuringJobExecution { get; set; }
        public string AddressKind { get; set; } = "";
        public bool IsLinkedToTsi { get; set; }
        public bool IsLinkedToForward { get; set; }
        [global::System.Serializable]
        public partial class CIPFaxT38
        {
            public string LineSetting { get; set; } = "";
            public string TransmissionMethod { get; set; } = "";
            public string ConnectionMode { get; set; } = "";
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38 Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipServerMethod SipServerMethod { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipServerMethod();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDirectMethod DirectMethod { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDirectMethod();
        }
        [global::System.Serializable]
        public partial class CFaxConfiguration
        {
            [global::System.Serializable]
            public partial class CNetworkFaxMode
            {
                public string Model { get; set; } = "";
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
                public bool IsNotification { get; set; }
                public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode EmailMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode();
                public string Notification { get; set; } = "";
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration();
        public bool IsWriteFailDuringJobExecution { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollectionVLAN)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsLinkedToTsi { get; set; }
        public bool IsLinkedToForward { get; set; }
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
        public string Support { get; set; } = "";
        public string MaxValue { get; set; } = "";
        public string UserEdit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAbbrNoListCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return (object)List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrNoListCollection Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrNoListCollection)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CAddress
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrConfiguration AbbrConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrConfiguration GroupAbbrConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyConfiguration ProgramKeyConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection AbbrCollection = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection GroupAbbrCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection ProgramKeyCollection { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection AbbrCollectionVLAN = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
    }
    [global::System.Serializable]
    public partial class CAddressInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag CertEditFlag { get; set; }
        public string SendMode { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode EmailMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38 IPFaxT38 { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CIPFaxT38();
        public string CertificationData { get; set; } = "";
        public string ImageType { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSmbMode SmbMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSmbMode();
        public string AbbrNo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBoxMode BoxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBoxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxMode FaxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFtpServerMode FtpServerMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFtpServerMode();
        public string GroupAbbrNo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode IfaxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPAddressFaxMode IPAddressFaxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPAddressFaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipFaxMode SipFaxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSipFaxMode();
        public string SmimeData { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CWebDavMode WebDavMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CWebDavMode();
        public string IconID { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CAutoInfo
    {
    }
    [global::System.Serializable]
    public partial class CBind
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string AutoInfo { get; set; } = "";
        public string Direction { get; set; } = "";
        public string Enable { get; set; } = "";
        public string Value { get; set; } = "";
        public bool IsAutoInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CBookCopy
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsEnable { get; set; }
        public string Enable { get; set; } = "";
        public string BookCopyType { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CBoxMode
    {
        public string Name { get; set; } = "";
        public string BoxID { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCapability
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolutionCapability ResolutionCapability { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolutionCapability();
        public bool IsIfaxCapability { get; set; }
        public string IfaxCapability { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPaperCapability PaperCapability { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPaperCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCompression Compression { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCompression();
    }
    [global::System.Serializable]
    public partial class CColorInfo
    {
        public string GlossMode { get; set; } = "";
        public object Mode { get; set; }
        public object AutoInfo { get; set; }
        public bool IsAutoInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CCommLine
    {
        public object CommLine { get; set; }
        public bool IsAutoInfo { get; set; }
        public string AutoInfo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CCompression
    {
        public bool IsMh { get; set; }
        public string Mh { get; set; } = "";
        public bool IsMr { get; set; }
        public string Mr { get; set; } = "";
        public bool IsMmr { get; set; }
        public string Mmr { get; set; } = "";
        public string JpegColor { get; set; } = "";
        public string JpegGray { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CDateStamp
    {
        public string CharacterSize { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust PositionAdjust { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable { get; set; }
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CDirectMethod
    {
        public string IPAddressURI { get; set; } = "";
        public string PortNumber { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CEmailInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string SubjectNo { get; set; } = "";
        public string ContentsNo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CEmailMode
    {
        public string ToInfo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFaxCommonMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCommLine CommLine { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCommLine();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CInOutSide InOutSide { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CInOutSide();
        public string NumberOfOriginal { get; set; } = "";
        public bool IsV34ModemOFF { get; set; }
        public bool IsEcmOFF { get; set; }
        public string FaxCapability { get; set; } = "";
        public bool IsOverseas { get; set; }
        public bool IsFaxCapability { get; set; }
        public string Overseas { get; set; } = "";
        public string Ecm { get; set; } = "";
        public string V34Modem { get; set; } = "";
        public bool IsCheck { get; set; }
        public string Check { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFaxConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode IfaxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode FaxCommonMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxCommonMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode NetworkFaxMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxSendMode FaxSendMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxSendMode();
    }
    [global::System.Serializable]
    public partial class CFaxMode
    {
        public string PhoneNumber { get; set; } = "";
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimer Timer { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimer();
        public object PasswordSend { get; set; }
        public object FCode { get; set; }
        public string TxSUB { get; set; } = "";
        public string TxPWD { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CFtpServerMode
    {
        public string User { get; set; } = "";
        public string Password { get; set; } = "";
        public string Folder { get; set; } = "";
        public string Address { get; set; } = "";
        public string PortNo { get; set; } = "";
        public bool IsProxy { get; set; }
        public string Proxy { get; set; } = "";
        public bool IsAnonymous { get; set; }
        public string Anonymous { get; set; } = "";
        public bool IsPassive { get; set; }
        public string Passive { get; set; } = "";
        public bool IsChangePassFlg { get; set; }
        public bool IsLatinFolderPath { get; set; }
        public bool IsLatinUserId { get; set; }
        public bool IsLatinPass { get; set; }
    }
    [global::System.Serializable]
    public partial class CGroupAbbr
    {
        public string GroupAbbrNo { get; set; } = "";
        public string SendGroup { get; set; } = "";
        public string Name { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList AbbrNoList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CAbbrNoList();
        public object Language { get; set; }
        public string Model { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public object Furigana { get; set; }
        public object SearchKey { get; set; }
        public object WellUse { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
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
        public string Support { get; set; } = "";
        public string MaxValue { get; set; } = "";
        public string UserEdit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CHeaderFooterStamp
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable { get; set; }
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CHorizontal
    {
        public string Direction { get; set; } = "";
        public string Value { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CIPAddressFaxMode
    {
        public string Host { get; set; } = "";
        public string PortNo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CIPFaxT38
    {
        public string LineSetting { get; set; } = "";
        public string TransmissionMethod { get; set; } = "";
        public string ConnectionMode { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPFaxT38 Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIPFaxT38)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string SipServerMethod { get; set; } = "";
        public string DirectMethod { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CIfaxMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCapability Capability { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CCapability();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CIfaxMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string ToInfo { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CImageAdjust
    {
        public object Sharpness { get; set; }
        public object GroundAdjustmentMode { get; set; }
        public object MonochromeDensity { get; set; }
        public object Brightness { get; set; }
        public object BackGroundDensity { get; set; }
        public object AutoExpo { get; set; }
        public bool IsAutoExpo { get; set; }
        public string Density { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CInOutSide
    {
        public object Side { get; set; }
        public object Enable { get; set; }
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
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo JobInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo ColorInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust ImageAdjust { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust();
    }
    [global::System.Serializable]
    public partial class CJobInfo
    {
        public string ProofPrint { get; set; } = "";
        public object JobName { get; set; }
    }
    [global::System.Serializable]
    public partial class CNetworkFaxMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNetworkFaxMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNetworkFaxMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Model { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CNotificationMode
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNotificationMode Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CNotificationMode)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public bool IsNotification { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode EmailMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailMode();
        public string Notification { get; set; } = "";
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
        public bool IsFrameErase { get; set; }
        public string FrameErase { get; set; } = "";
        public string Center { get; set; } = "";
        public string Top { get; set; } = "";
        public string Bottom { get; set; } = "";
        public string Right { get; set; } = "";
        public string Left { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class COriginalImage
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Type { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class COriginalOrientation
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Direction { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class COriginalSize
    {
        public string SizeCode { get; set; } = "";
        public string FeedDirection { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string AutoInfo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration.COriginalSize.CDimension Dimension { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration.COriginalSize.CDimension();
    }
    [global::System.Serializable]
    public partial class CPageStamp
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust PositionAdjust { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable { get; set; }
    }
    [global::System.Serializable]
    public partial class CPaperCapability
    {
        public bool IsFaxOriginalWidth1 { get; set; }
        public string FaxOriginalWidth1 { get; set; } = "";
        public bool IsFaxOriginalWidth2 { get; set; }
        public string FaxOriginalWidth2 { get; set; } = "";
        public bool IsFaxOriginalWidth3 { get; set; }
        public string FaxOriginalWidth3 { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CPositionAdjust
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CVertical Vertical { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CVertical();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHorizontal Horizontal { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHorizontal();
    }
    [global::System.Serializable]
    public partial class CPrintConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPrintConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPrintConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo TextPrintInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo();
    }
    [global::System.Serializable]
    public partial class CProgramKey
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration SendConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSendConfiguration();
        public string KeyNo { get; set; } = "";
        public string Name { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration PrintConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CPrintConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration FaxConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence ReferLicence { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLicence();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration ScanConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration();
        public bool IsEnableCommunicationSetting { get; set; }
        public string EnableScanSetting { get; set; } = "";
        public bool IsEnableScanSetting { get; set; }
        public string EnableCommunicationSetting { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration JobCommonConfiguration { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag EditFlag { get; set; }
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
            public string Thick { get; set; } = "";
            public string NoImageAreaErase { get; set; } = "";
            public string FullRangeImage { get; set; } = "";
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize OriginalSize { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom Zoom { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CScanConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            public object NegPosReverse { get; set; }
            public object Mirror { get; set; }
            public object DuplexMode { get; set; }
            public object CoverAndDuplex { get; set; }
            public object DividedReading { get; set; }
            public object DoneStamp { get; set; }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation OriginalOrientation { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage OriginalImage { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage();
            public object SpecialOriginModeType { get; set; }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution Resolution { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution FaxResolution { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution();
            public object FileFormat { get; set; }
            public object PdfMergeType { get; set; }
            public object OutputPageMode { get; set; }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase OriginalErase { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind Bind { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy BookCopy { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy();
            public object PageUnit { get; set; }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf SearchablePdf { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf();
            public object OutlinePdf { get; set; }
            public object Pdf_A { get; set; }
            public object LinearizedPdf { get; set; }
            public object WhitePaperRemoval { get; set; }
            public string ThinPaperOriginMode { get; set; } = "";
            public string DespeckleOriginMode { get; set; } = "";
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml OfficeOpenXml { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml();
            public bool IsDuplexMode { get; set; }
            public bool IsCoverAndDuplex { get; set; }
            public bool IsThick { get; set; }
            public bool IsNoImageAreaErase { get; set; }
            public bool IsDoneStamp { get; set; }
            [global::System.Serializable]
            public partial class COriginalSize
            {
                [global::System.Serializable]
                public partial class CDimension
                {
                    public string X { get; set; } = "";
                    public string Y { get; set; } = "";
                }
            }
        }
        [global::System.Serializable]
        public partial class CJobCommonConfiguration
        {
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey.CJobCommonConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo JobInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CJobInfo();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo ColorInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CColorInfo();
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust ImageAdjust { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CImageAdjust();
        }
        [global::System.Serializable]
        public partial class CPrintConfiguration
        {
            public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo TextPrintInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo();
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
        public string Support { get; set; } = "";
        public string MaxValue { get; set; } = "";
        public string UserEdit { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CReferGroup
    {
        public bool IsEnable { get; set; }
        public string ReferGroupNo { get; set; } = "";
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
        public object EnableReferGroup { get; set; }
        public bool IsEnableReferGroup { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferGroupCollection ReferGroupList { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserReferGroupCollection();
    }
    [global::System.Serializable]
    public partial class CReferLevelSetting
    {
        public bool IsEnableReferLevel { get; set; }
        public string ReferLevel { get; set; } = "";
        public object EnableReferLevel { get; set; }
    }
    [global::System.Serializable]
    public partial class CReferLicence
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroupSetting ReferGroupSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferGroupSetting();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLevelSetting ReferLevelSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CReferLevelSetting();
        public object UseReferLicence { get; set; }
        public object ReferPossibleLevel { get; set; }
        public object ReferGroupNo { get; set; }
    }
    [global::System.Serializable]
    public partial class CResolution
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string Dpi { get; set; } = "";
        public string Type { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CResolutionCapability
    {
        public string Resol600_600 { get; set; } = "";
        public bool IsResol200_100 { get; set; }
        public string Resol200_100 { get; set; } = "";
        public bool IsResol200_200 { get; set; }
        public string Resol200_200 { get; set; } = "";
        public bool IsResol400_400 { get; set; }
        public string Resol400_400 { get; set; } = "";
        public bool IsResol600_600 { get; set; }
    }
    [global::System.Serializable]
    public partial class CScanConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CScanConfiguration Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CScanConfiguration)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public string NegPosReverse { get; set; } = "";
        public string Mirror { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom Zoom { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CZoom();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml OfficeOpenXml { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COfficeOpenXml();
        public object WhitePaperRemoval { get; set; }
        public object LinearizedPdf { get; set; }
        public object Pdf_A { get; set; }
        public object OutlinePdf { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf SearchablePdf { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf();
        public object PageUnit { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy BookCopy { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBookCopy();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind Bind { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CBind();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase OriginalErase { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalErase();
        public object OutputPageMode { get; set; }
        public object PdfMergeType { get; set; }
        public object FileFormat { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution FaxResolution { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CFaxResolution();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution Resolution { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CResolution();
        public object SpecialOriginModeType { get; set; }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize OriginalSize { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalSize();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage OriginalImage { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalImage();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation OriginalOrientation { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.COriginalOrientation();
        public object DoneStamp { get; set; }
        public string FullRangeImage { get; set; } = "";
        public string NoImageAreaErase { get; set; } = "";
        public string Thick { get; set; } = "";
        public object DividedReading { get; set; }
        public string ThinPaperOriginMode { get; set; } = "";
        public string DespeckleOriginMode { get; set; } = "";
        public object CoverAndDuplex { get; set; }
        public bool IsDuplexMode { get; set; }
        public bool IsCoverAndDuplex { get; set; }
        public object DuplexMode { get; set; }
        public bool IsThick { get; set; }
        public bool IsNoImageAreaErase { get; set; }
        public bool IsDoneStamp { get; set; }
    }
    [global::System.Serializable]
    public partial class CSearchablePdf
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CSearchablePdf)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
    [global::System.Serializable]
    public partial class CSendConfiguration
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddressInfo AddressInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAddressInfo();
        public string SendGroup { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CSendConfiguration.CNotificationMode NotificationMode { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr.CSendConfiguration.CNotificationMode();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo EmailInfo { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CEmailInfo();
        public string TargetAddressType { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSipFaxMode
    {
        public string PhoneNumber { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSipServerMethod
    {
        public string SipUserName { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CSmbMode
    {
        public string User { get; set; } = "";
        public string Password { get; set; } = "";
        public string Host { get; set; } = "";
        public string Folder { get; set; } = "";
        public bool IsLatinPass { get; set; }
        public bool IsChangePassFlg { get; set; }
    }
    [global::System.Serializable]
    public partial class CStamp
    {
        public string CharacterSize { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust PositionAdjust { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPositionAdjust();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public object Enable { get; set; }
        public bool IsEnable { get; set; }
    }
    [global::System.Serializable]
    public partial class CTextPrintInfo
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp HeaderFooterStamp { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CHeaderFooterStamp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp PageStamp { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CPageStamp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp DateStamp { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CDateStamp();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTextPrintInfo)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp Stamp { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CStamp();
        public string Numbering { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CTrackPassword
    {
    }
    [global::System.Serializable]
    public partial class CTrackSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit BoxNumberLimit { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBoxNumberLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint BwPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CBwPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint ColorPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint TotalPrint { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CTotalPrint();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit FunctionLimit = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CFunctionLimit();
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend ColorSend { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter.CColorSend();
        public string TrackID { get; set; } = "";
        public string TrackName { get; set; } = "";
        public string TrackType { get; set; } = "";
        public string TrackPassword { get; set; } = "";
        public object TrackInfo { get; set; }
    }
    [global::System.Serializable]
    public partial class CVertical
    {
        public string Direction { get; set; } = "";
        public string Value { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CWebDavMode
    {
        public string User { get; set; } = "";
        public string Password { get; set; } = "";
        public string Folder { get; set; } = "";
        public string Address { get; set; } = "";
        public string PortNo { get; set; } = "";
        public bool IsProxy { get; set; }
        public string Proxy { get; set; } = "";
        public bool IsSsl { get; set; }
        public string Ssl { get; set; } = "";
        public bool IsLatinFolderPath { get; set; }
        public bool IsLatinUserId { get; set; }
        public bool IsLatinPass { get; set; }
        public bool IsChangePassFlg { get; set; }
    }
    [global::System.Serializable]
    public partial class CWhatIsMySendMode
    {
    }
    [global::System.Serializable]
    public partial class CXYZoom
    {
        public string X { get; set; } = "";
        public string Y { get; set; } = "";
    }
    [global::System.Serializable]
    public partial class CZoom
    {
        public string MagType { get; set; } = "";
        public bool IsAutoInfo { get; set; }
        public string AutoInfo { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CXYZoom XYZoom { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CXYZoom();
    }
}
