// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B: the methods Sdk2Com calls on the data objects
// (look-ups, kind tests, defaults and the package-data form); the values live in the generated
// files beside this one.
using System;
using System.Text.RegularExpressions;
using DRADEVIO.StubSupport;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;

namespace DRADEVIO.bt.psa.v3.DataObjectV30B
{
    public partial class CDevice
    {
        // Model numbers of the families (the field after "1.3.6.1.4.1.18334.1.x.1.2.1.").
        private static readonly int[] Sparrow = { 182, 183, 184, 185, 186, 247, 248, 249, 250, 251, 258 };
        private static readonly int[] SparrowBK = { 214, 215, 216, 252, 253, 254 };
        private static readonly int[] Deneb = { 193, 194, 195, 196 };
        private static readonly int[] HeliosRENNEVO = { 217, 218, 219, 220, 221, 222, 223 };
        private static readonly int[] Falcon = { 278, 279, 280, 281 };
        private static readonly int[] FalconBK = { 282, 283, 284, 285 };

        /// <summary>Model number, kind (2 printer, 3 all-in-one) and generation of a SysOID; false when it is not an MFP id.</summary>
        private static bool Parse(string oid, out int model, out int kind, out string generation)
        {
            model = 0; kind = 0; generation = "";
            Match m = Regex.Match(oid ?? "", @"^1\.3\.6\.1\.4\.1\.18334\.1\.[12]\.1\.2\.1\.(\d+)\.(\d+)\.(\w+)$");
            if (!m.Success) return false;
            model = int.Parse(m.Groups[1].Value);
            kind = int.Parse(m.Groups[2].Value);
            generation = m.Groups[3].Value;
            return true;
        }

        private static bool Is(string oid, int[] family, int kind = 0, params string[] generations)
        {
            int model, k; string gen;
            if (!Parse(oid, out model, out k, out gen)) return false;
            if (Array.IndexOf(family, model) < 0) return false;
            if (kind != 0 && k != kind) return false;
            return generations.Length == 0 || Array.IndexOf(generations, gen) >= 0;
        }

        public static bool IsSparrow_1_2_SFP_Device(string sysObjectId) { return Is(sysObjectId, Sparrow, 2, "1", "2"); }
        public bool IsSparrow_1_2_SFP_Device() { return IsSparrow_1_2_SFP_Device(SysObjectId); }
        public bool IsSparrow_2_AIO_Device() { return Is(SysObjectId, Sparrow, 3, "2"); }
        public bool IsSparrowDevice() { return Is(SysObjectId, Sparrow); }
        public bool IsSparrowBKDevice() { return Is(SysObjectId, SparrowBK); }
        public bool IsSparrowBK_SFP_0() { return Is(SysObjectId, SparrowBK, 2, "0"); }
        public bool IsDenebDevice() { return Is(SysObjectId, Deneb); }
        public bool IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() { return Is(SysObjectId, HeliosRENNEVO, 2); }
        public bool IsFalcon3Device() { return Is(SysObjectId, Falcon, 0, "3"); }
        public bool IsFalconBK3Device() { return Is(SysObjectId, FalconBK, 0, "3"); }
        public bool IsFalcon25And3Device() { return Is(SysObjectId, Falcon, 0, "25", "3") || Is(SysObjectId, FalconBK, 0, "25", "3"); }

        private string MarketAreaText
        {
            get { return Convert.ToString(DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea); }
        }

        /// <summary>JPN for a device sold in Japan (market area "Japan" or "JPN"), OTHER for the rest.</summary>
        public CEnumDefine.MarketAreaType WhatIsMyMarketArea()
        {
            string a = MarketAreaText;
            return ("Japan".Equals(a, StringComparison.OrdinalIgnoreCase) || "JPN".Equals(a, StringComparison.OrdinalIgnoreCase))
                ? CEnumDefine.MarketAreaType.JPN : CEnumDefine.MarketAreaType.OTHER;
        }

        /// <summary>A market area other than Japan and China.</summary>
        public bool IsOthersMarketArea2()
        {
            return WhatIsMyMarketArea() != CEnumDefine.MarketAreaType.JPN && !IsOthersChinaMarketArea2();
        }

        public bool IsOthersChinaMarketArea2()
        {
            return MarketAreaText.IndexOf("China", StringComparison.OrdinalIgnoreCase) >= 0;
        }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Define
{
    public partial class CTsiSetting
    {
        public bool IsDestinationAbbr() { return "Abbr".Equals(Destination, StringComparison.OrdinalIgnoreCase); }
        public bool IsDestinationGroupAbbr() { return "GroupAbbr".Equals(Destination, StringComparison.OrdinalIgnoreCase); }
        public bool IsDestinationBox() { return "Box".Equals(Destination, StringComparison.OrdinalIgnoreCase); }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address
{
    internal static class SendModeOf
    {
        /// <summary>The send mode of an address: the mode its address info names, "Fax" when it only has a fax number.</summary>
        public static string Get(CSendConfiguration send)
        {
            if (send == null || send.AddressInfo == null) return "";
            if (!string.IsNullOrEmpty(send.AddressInfo.SendMode)) return send.AddressInfo.SendMode;
            return "";
        }
    }

    public partial class CAbbr
    {
        public void SetDefault(bool isNew)
        {
            CAbbr d = new CAbbr();
            d.AbbrNo = AbbrNo;
            d.EditFlag = isNew ? CEnumDefine.EEditFlag.NEW : EditFlag;
            foreach (System.Reflection.FieldInfo f in GetType().GetFields()) f.SetValue(this, f.GetValue(d));
        }
        public string WhatIsMySendMode() { return SendModeOf.Get(SendConfiguration); }
        public bool IsSendModeTypeBox() { return "Box".Equals(WhatIsMySendMode(), StringComparison.OrdinalIgnoreCase); }
        public static string GetPackageHeader(bool isVLAN) { return PackageCsv.Header(typeof(CAbbr)); }
        public string GetPackageDataRecord(bool isVLAN) { return PackageCsv.Record(this); }
        public static string GetPackageHeader_Citrin() { return PackageCsv.Header(typeof(CAbbr)); }
        public string GetPackageDataRecord_Citrin() { return PackageCsv.Record(this); }
        public static string GetSmimePackageHeader(bool isVLAN) { return "AbbrNo,CertificationData"; }
        public string GetSmimePackageDataRecord(bool isVLAN) { return "\"" + AbbrNo + "\",\"" + SendConfiguration.AddressInfo.CertificationData + "\""; }
    }

    public partial class CAbbrCollectionVLAN
    {
        public string WhatIsMySendMode() { return SendModeOf.Get(SendConfiguration); }
    }

    public partial class CAbbrCollection
    {
        public CAbbr ItemByAbbrNo(string abbrNo)
        {
            foreach (CAbbr a in List) if (a.AbbrNo == abbrNo) return a;
            return null;
        }
        public int GetSmimeDataCount()
        {
            int n = 0;
            foreach (CAbbr a in List) if (a.SendConfiguration.AddressInfo.IsSmimeExist()) n++;
            return n;
        }
    }

    public partial class CAbbrCollectionVLANCollection
    {
        public int GetSmimeDataCount()
        {
            int n = 0;
            foreach (CAbbrCollectionVLAN a in List) if (a.SendConfiguration.AddressInfo.IsSmimeExist()) n++;
            return n;
        }
    }

    public partial class CAbbrNoListCollection
    {
        public bool Contains(string abbrNo) { return List.Contains(abbrNo); }
    }

    public partial class CAddressInfo
    {
        public bool IsSmimeExist() { return !string.IsNullOrEmpty(CertificationData) || !string.IsNullOrEmpty(SmimeData); }
    }

    public partial class CGroupAbbr
    {
        public void SetDefault(bool isNew)
        {
            string no = GroupAbbrNo;
            CGroupAbbr d = new CGroupAbbr();
            foreach (System.Reflection.FieldInfo f in GetType().GetFields()) f.SetValue(this, f.GetValue(d));
            GroupAbbrNo = no;
            if (isNew) EditFlag = CEnumDefine.EEditFlag.NEW;
        }
        public static string GetPackageHeader(bool isVLAN) { return PackageCsv.Header(typeof(CGroupAbbr)) + ",AbbrNoList"; }
        public string GetPackageDataRecord(bool isVLAN) { return PackageCsv.Record(this) + ",\"" + string.Join(" ", AbbrNoListText()) + "\""; }
        public static string GetPackageHeader_Citirn() { return GetPackageHeader(false); }
        public string GetPackageDataRecord_VenusKronus() { return GetPackageDataRecord(false); }
        public string GetPackageDataRecord_Citirn() { return GetPackageDataRecord(false); }
        private string[] AbbrNoListText()
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();
            foreach (object o in AbbrNoList) l.Add(Convert.ToString(o));
            return l.ToArray();
        }
    }

    public partial class CGroupAbbrCollection
    {
        public bool ContainsKey(CGroupAbbr g)
        {
            foreach (CGroupAbbr x in List) if (x.GroupAbbrNo == g.GroupAbbrNo) return true;
            return false;
        }
    }

    public partial class CProgramKey
    {
        public void SetDefault(bool isNew)
        {
            string no = KeyNo;
            CProgramKey d = new CProgramKey();
            foreach (System.Reflection.FieldInfo f in GetType().GetFields()) f.SetValue(this, f.GetValue(d));
            KeyNo = no;
            if (isNew) EditFlag = CEnumDefine.EEditFlag.NEW;
        }
        public string WhatIsMySendMode() { return SendModeOf.Get(SendConfiguration); }
        public static string GetSmimePackageHeader(bool isVLAN) { return "KeyNo,CertificationData"; }
        public string GetSmimePackageDataRecord(bool isVLAN) { return "\"" + KeyNo + "\",\"" + SendConfiguration.AddressInfo.CertificationData + "\""; }
        public static string GetPackageHeader(bool isVLAN) { return PackageCsv.Header(typeof(CProgramKey)); }
        public string GetPackageDataRecord(bool isVLAN) { return PackageCsv.Record(this); }
        public static string GetPackageHeader_Citrin() { return GetPackageHeader(false); }
        public string GetPackageDataRecord_Citrin() { return GetPackageDataRecord(false); }
    }

    public partial class CProgramKeyCollection
    {
        public bool ContainsKey(CProgramKey k) { return ItemByKeyNo(k.KeyNo) != null; }
        public CProgramKey ItemByKeyNo(string keyNo)
        {
            foreach (CProgramKey k in List) if (k.KeyNo == keyNo) return k;
            return null;
        }
        public int GetSmimeDataCount()
        {
            int n = 0;
            foreach (CProgramKey k in List) if (k.SendConfiguration.AddressInfo.IsSmimeExist()) n++;
            return n;
        }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter
{
    public partial class CAbbrNoList
    {
        public void Add(string abbrNo) { List.Add(abbrNo); }
        public bool Contains(string abbrNo) { return List.Contains(abbrNo); }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent
{
    public partial class CAuthDeviceSetting
    {
        private bool CardIs(params string[] types)
        {
            foreach (string t in types)
            {
                if (t.Equals(CardAuthSetting.CardType, StringComparison.OrdinalIgnoreCase)) return true;
            }
            return false;
        }
        public bool IsMifare() { return CardIs("Mifare"); }
        public bool IsMifare2() { return "Mifare".Equals(CardAuthSetting.CardType2, StringComparison.OrdinalIgnoreCase); }
        public bool IsSsfc() { return CardIs("Ssfc"); }
        public bool IsFeliCaTypeCard() { return CardIs("FELICA", "FelicaPrivate", "JIS_X_6319_4"); }
        public bool IsBiometric() { return "Biometric".Equals(DeviceAuthMethod, StringComparison.OrdinalIgnoreCase); }
        public bool IsCard() { return "Card".Equals(DeviceAuthMethod, StringComparison.OrdinalIgnoreCase) || !string.IsNullOrEmpty(CardAuthSetting.CardType); }
        public static string GetPackageHeader() { return PackageCsv.Header(typeof(CAuthDeviceSetting)); }
        public string GetPackageDataRecord() { return PackageCsv.Record(this); }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter
{
    public partial class CCardAuthSetting
    {
        public bool IsExtraCardType() { return CardType != null && CardType.StartsWith("ExtraCardType_", StringComparison.Ordinal); }
    }

    public partial class CReferLicenceGroupList
    {
        public void Add(object item) { List.Add(item); }
        public new void Clear() { List.Clear(); }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box
{
    public partial class CUserBoxList
    {
        public void Add(object box) { List.Add(box); }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device
{
    public partial class CContentSetting
    {
        public void SetDefault(bool isNew) { Content = ""; }
    }

    public partial class CSubjectSetting
    {
        public void SetDefault(bool isNew) { SubjectTitle = ""; }
    }

    public partial class CScan
    {
        public static string GetPackageHeader() { return PackageCsv.Header(typeof(CScan)); }
        public string GetPackageDataRecord() { return PackageCsv.Record(this); }
        public static string GetPackageSubjectHeader() { return PackageCsv.Header(typeof(CSubjectSetting)); }
        public string GetPackageSubjectDataRecord()
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();
            foreach (object s in SubjectSettingList) l.Add(PackageCsv.Record(s));
            return string.Join(Environment.NewLine, l.ToArray());
        }
        public static string GetPackageContentHeader() { return PackageCsv.Header(typeof(CContentSetting)); }
        public string GetPackageContentDataRecord()
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();
            foreach (object s in ContentSettingList) l.Add(PackageCsv.Record(s));
            return string.Join(Environment.NewLine, l.ToArray());
        }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common
{
    public partial class CAlternativeServerSetting
    {
        [ThreadStatic] private static bool ourMakingDetail;

        /// <summary>
        /// A new alternative server holds its (empty) server setting, as the library's own code
        /// expects of a new object (it sets the alternative's search range of a loaded source);
        /// the server setting's own alternative holds none, so the nesting ends there.
        /// </summary>
        public CAlternativeServerSetting()
        {
            if (ourMakingDetail) return;
            ourMakingDetail = true;
            try { Detail = new CDetail { ServerSetting = new CServerSetting() }; }
            finally { ourMakingDetail = false; }
        }
    }

    public partial class CForwarding
    {
        public bool IsLinkedToAbbr(object abbrNo) { return false; }
    }

    public partial class CTsi
    {
        public bool IsLinkedToAbbr(object abbrNo)
        {
            foreach (DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting s in TsiList)
            {
                if (s.IsDestinationAbbr() && s.AbbrNo == Convert.ToString(abbrNo)) return true;
            }
            return TsiConfiguration2.IsLinkedToAbbr(Convert.ToString(abbrNo));
        }
    }

    public partial class CTsiConfiguration2
    {
        public bool IsLinkedToAbbr(string abbrNo)
        {
            foreach (DRADEVIO.bt.psa.v3.DataObjectV30B.Define.CTsiSetting s in TsiList)
            {
                if (s.IsDestinationAbbr() && s.AbbrNo == abbrNo) return true;
            }
            return false;
        }
    }
}
