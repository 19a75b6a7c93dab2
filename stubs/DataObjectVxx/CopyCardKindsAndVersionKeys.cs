// Stand-in for the versioned data objects (DRADEVIO.bt.psa.v2/v3/v4.DataObjectVxx): members plugin 004's
// main window reads when it takes data of an older version (clipboard paste, import from another device or
// file): Copy() of the device data (deep copy), the card-kind questions of the auth device setting (answered
// from the card type the device is set to), and the clipboard key of the lists (their type's full name).

namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device
{
    public partial class CDeviceData
    {
        /// <summary>
        /// Each versioned device-data class gets a Copy that passes itself to DeepCopy.Of and casts
        /// the result back to its own type. The auth device settings answer card-kind questions by
        /// comparing CardAuthSetting.CardType with fixed names, and the comparison is
        /// case-sensitive. A list's VersionKey is read from its runtime type, so a derived list
        /// reports its own name. In the V31 and V322 chains, each nested setting starts as a new
        /// object and each string starts empty. A new CDeviceData therefore reaches CardType
        /// without a null, and every card-kind flag reads false. The V521 list indexers cast items
        /// when read, while the V31 and V322 indexers take any object.
        /// </summary>
        public global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV34.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV345.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV345.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV40.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV40.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV401.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV41.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV41.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV41.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV42.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV42.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV421.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV421.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV421.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV422.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV50.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV51.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV512s.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV512s.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV512s.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV515s.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV515s.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV52.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV53.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV53.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV53.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV54.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV54.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV54.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV55.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV55.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV60.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV60.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV60.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV61.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV611.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV612.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV62.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV63.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV63.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV63.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV64.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV65.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66s.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV67.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData Copy() { return (global::DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData)global::DRADEVIO.StubSupport.DeepCopy.Of(this); }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV42.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device
{
    public partial class CAuthDeviceSetting
    {
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
        public bool IsHidIClass { get { return CardAuthSetting.CardType == "HidIClass"; } }
        public bool IsFcfCampus { get { return CardAuthSetting.CardType == "FcfCampus"; } }
        public bool IsFcfGeneral { get { return CardAuthSetting.CardType == "FcfGeneral"; } }
        public bool IsLegicPid { get { return CardAuthSetting.CardType == "LegicPid"; } }
        public bool IsMifarePid { get { return CardAuthSetting.CardType == "MifarePid"; } }
        public bool IsSsfc { get { return CardAuthSetting.CardType == "Ssfc"; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth
{
    public partial class CUserInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV61.Device.UserAuth
{
    public partial class CTrackInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth
{
    public partial class CUserInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV66.Device.UserAuth
{
    public partial class CTrackInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address
{
    public partial class CAbbrCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth
{
    public partial class CUserInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV71.Device.UserAuth
{
    public partial class CTrackInfoCollection
    {
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbr this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbr)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.Address.CAbbr value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CUserInfo value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfo this[int index] { get { return (global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfo)List[index]; } set { List[index] = value; } }
        public int Add(global::DRADEVIO.bt.psa.v4.DataObjectV521.Device.UserAuth.CTrackInfo value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address
{
    [global::System.Serializable]
    public partial class CAbbrCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CUserInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth
{
    [global::System.Serializable]
    public partial class CTrackInfoCollection : global::System.Collections.CollectionBase
    {
        public object this[int index] { get { return List[index]; } set { List[index] = value; } }
        public int Add(object value) { return List.Add(value); }
        public string VersionKey { get { return GetType().FullName; } }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CPermanentSetting();
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CAuthDeviceSetting AuthDeviceSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CAuthDeviceSetting();
    }
    [global::System.Serializable]
    public partial class CAuthDeviceSetting
    {
        public string DeviceAuthMethod { get; set; } = "";
        public global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CCardAuthSetting CardAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v3.DataObjectV31.Device.CCardAuthSetting();
        public bool IsCardAuth { get { return DeviceAuthMethod == "CardAuth"; } }
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public string CardType { get; set; } = "";
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device
{
    public partial class CDeviceData
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceAdminSetting DeviceAdminSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CDeviceAdminSetting();
    }
    [global::System.Serializable]
    public partial class CDeviceAdminSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CPermanentSetting PermanentSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CPermanentSetting();
    }
    [global::System.Serializable]
    public partial class CPermanentSetting
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CAuthDeviceSetting AuthDeviceSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CAuthDeviceSetting();
    }
    [global::System.Serializable]
    public partial class CAuthDeviceSetting
    {
        public string DeviceAuthMethod { get; set; } = "";
        public global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CCardAuthSetting CardAuthSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV322.Device.CCardAuthSetting();
        public bool IsFelica { get { return CardAuthSetting.CardType == "Felica"; } }
        public bool IsMifare { get { return CardAuthSetting.CardType == "Mifare"; } }
        public bool IsHid { get { return CardAuthSetting.CardType == "Hid"; } }
    }
    [global::System.Serializable]
    public partial class CCardAuthSetting
    {
        public string CardType { get; set; } = "";
    }
}

// V50 track templates (the host's track setting templates kept in V50 form; FDeviceView.GetTemplate
// converts the V20 ones into them): the track's setting.
namespace DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth
{
    public partial class CTrackInfo
    {
        public global::DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.Parameter.CTrackSetting TrackSetting { get; set; } = new global::DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.Parameter.CTrackSetting();
    }
}

namespace DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.Parameter
{
    [global::System.Serializable]
    public partial class CTrackSetting
    {
    }
}
