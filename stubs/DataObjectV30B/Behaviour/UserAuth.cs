// Stand-in for DRADEVIO.bt.psa.v3.DataObjectV30B (user authentication part): the methods Sdk2Com
// calls on users, tracks, auth settings and their parameters.
using System;
using DRADEVIO.StubSupport;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth
{
    public partial class CAuthMode
    {
        public bool IsAuthTypeServer() { return "Server".Equals(AuthType, StringComparison.OrdinalIgnoreCase); }
    }

    public partial class CAuthSetting
    {
        public static string GetPackageHeader() { return PackageCsv.Header(typeof(CAuthSetting)); }
        public string GetPackageDataRecord() { return PackageCsv.Record(this); }
        public static string GetPackageExServerHeader() { return PackageCsv.Header(typeof(CAuthenticationServerInfo)); }

        /// <summary>One record per authentication server; deleted servers only when asked for.</summary>
        public string GetPackageDataExServerRecord(bool isDeleteServer, bool isOldMachine)
        {
            System.Collections.Generic.List<string> l = new System.Collections.Generic.List<string>();
            foreach (CAuthenticationServerInfo s in AuthMode.ServerSetting.AuthenticationServerInfoList)
            {
                bool deleted = s.EditFlag == CEnumDefine.EEditFlag.Delete;
                if (deleted == isDeleteServer) l.Add(PackageCsv.Record(s));
            }
            return string.Join(Environment.NewLine, l.ToArray());
        }
    }

    public partial class CTrackCollection
    {
        public CTrackInfo ItemByTrackName(object trackName)
        {
            foreach (object o in List)
            {
                CTrackInfo t = o as CTrackInfo;
                if (t != null && t.TrackSetting.TrackName == Convert.ToString(trackName)) return t;
            }
            return null;
        }
    }

    public partial class CTrackInfo
    {
        public void SetDefault()
        {
            TrackSetting = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CTrackSetting();
            TrackSetting.FunctionLimit.SetDefault();
        }
        public bool IsExist() { return !string.IsNullOrEmpty(TrackSetting.TrackID) || !string.IsNullOrEmpty(TrackSetting.TrackName); }
        public static string GetPackageHeader() { return PackageCsv.Header(typeof(CTrackInfo)); }
        public string GetPackageDataRecord() { return PackageCsv.Record(this); }
        public static string GetPackageHeader_Citrine() { return GetPackageHeader(); }
        public string GetPackageDataRecord_Citrine() { return GetPackageDataRecord(); }
    }

    public partial class CTrackInfoCollection
    {
        /// <summary>
        /// Every track's function limits in the form the device version uses: the type-2 texts
        /// (All/BlackOnly/Off) from the true/false flags when isType2, else the flags from the texts.
        /// </summary>
        public void SetFunctionlimitType(bool isType2)
        {
            foreach (CTrackInfo t in List) FunctionLimitForm.Set(t.TrackSetting.FunctionLimit, isType2);
        }
        public CTrackInfo ItemByTrackID(int trackId)
        {
            foreach (CTrackInfo t in List) if (t.TrackSetting.TrackID == trackId.ToString()) return t;
            return null;
        }
        public CTrackInfo ItemByTrackName(object trackName)
        {
            foreach (CTrackInfo t in List) if (t.TrackSetting.TrackName == Convert.ToString(trackName)) return t;
            return null;
        }
    }

    internal static class FunctionLimitForm
    {
        public static void Set(CFunctionLimit f, bool isType2)
        {
            if (isType2)
            {
                f.EnableCopy2 = From(f.EnableCopy); f.EnablePrint2 = From(f.EnablePrint); f.EnablePrintSend2 = From(f.EnablePrintSend);
                f.EnableScan2 = From(f.EnableScan); f.EnableFaxSend2 = From(f.EnableFaxSend);
            }
            else
            {
                f.EnableCopy = To(f.EnableCopy2); f.EnablePrint = To(f.EnablePrint2); f.EnablePrintSend = To(f.EnablePrintSend2);
                f.EnableScan = To(f.EnableScan2); f.EnableFaxSend = To(f.EnableFaxSend2);
            }
        }
        private static string From(string flag) { bool b; return bool.TryParse(flag, out b) ? (b ? "All" : "Off") : (flag ?? "All"); }
        private static string To(string text) { return ("Off".Equals(text, StringComparison.OrdinalIgnoreCase) ? false : true).ToString().ToLower(); }
    }

    public partial class CTrackMode
    {
        public bool IsUserSelect() { return "UserSelect".Equals(TrackType, StringComparison.OrdinalIgnoreCase); }
    }

    public partial class CUserInfo
    {
        public void SetDefault()
        {
            AuthUserSetting = new CAuthUserSetting();
            AuthUserSetting.FunctionLimit.SetDefault();
            UserAuthData = new CUserAuthData();
        }
        public bool IsExist() { return !string.IsNullOrEmpty(AuthUserSetting.UserName); }

        /// <summary>True when the user holds authentication data of that kind (the card type named, when one is).</summary>
        public bool HasAuthData(CAuthDeviceSetting.AuthDataTypeEnum type, string cardType)
        {
            if (type == CAuthDeviceSetting.AuthDataTypeEnum.BIOMETRIC) return !string.IsNullOrEmpty(UserAuthData.AuthDataBio);
            if (!string.IsNullOrEmpty(cardType) && !cardType.Equals(UserAuthData.CardType, StringComparison.OrdinalIgnoreCase)) return false;
            return !string.IsNullOrEmpty(UserAuthData.AuthData);
        }
        public bool HasAuthData(object type)
        {
            return HasAuthData((CAuthDeviceSetting.AuthDataTypeEnum)Enum.Parse(typeof(CAuthDeviceSetting.AuthDataTypeEnum), Convert.ToString(type)), "");
        }
        public static string GetPackageHeader(bool isIT5_4_2, bool isVLAN, bool isIT6_2_1) { return PackageCsv.Header(typeof(CAuthUserSetting)); }
        public string GetPackageDataRecord(bool isIT5_4_2, bool isVLAN, bool isIT6_2_1) { return PackageCsv.Record(AuthUserSetting); }
        public static string GetPackageHeader_Citrine() { return GetPackageHeader(false, false, false); }
        public string GetPackageDataRecord_Citrine() { return GetPackageDataRecord(false, false, false); }
        public string GetPackageDataRecord_VenusKronus() { return GetPackageDataRecord(false, false, false); }
        public static string GetAuthDataPackageHeader(bool isVLAN) { return PackageCsv.Header(typeof(CUserAuthData)); }
        public string GetAuthDataPackageDataRecord(bool isVLAN) { return PackageCsv.Record(UserAuthData); }
        public string GetAuthDataPackageDataRecordWithAuthData2(bool isVLAN) { return PackageCsv.Record(UserAuthData); }
        public static string GetAuthCardDataPackageHeader_Citrine() { return GetAuthDataPackageHeader(false); }
        public string GetAuthCardDataPackageDataRecord_Citrine() { return GetAuthDataPackageDataRecord(false); }
    }

    public partial class CUserInfoCollection
    {
        public CUserInfo ItemByAuthNo(int authNo)
        {
            foreach (CUserInfo u in List) if (u.AuthUserSetting.AuthNo == authNo.ToString()) return u;
            return null;
        }
        public void SetFunctionlimitType(bool isType2)
        {
            foreach (CUserInfo u in List) FunctionLimitForm.Set(u.AuthUserSetting.FunctionLimit, isType2);
        }
    }
}

namespace DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter
{
    public partial class CAddressRange
    {
        public void ClearRange() { StartAddress = ""; EndAddress = ""; }
    }

    public partial class CAuthMode
    {
        public bool IsAuthTypeServer() { return "Server".Equals(AuthType, StringComparison.OrdinalIgnoreCase); }
    }

    public partial class CAuthenticationServerInfo
    {
        public object WhatIsMyServerType() { return ServerType; }
        public void SetDefault()
        {
            object name = ServerName;
            CAuthenticationServerInfo d = new CAuthenticationServerInfo();
            foreach (System.Reflection.FieldInfo f in GetType().GetFields()) f.SetValue(this, f.GetValue(d));
            ServerName = name;
        }
        public bool IsEntry() { return !string.IsNullOrEmpty(Convert.ToString(ServerName)); }
    }

    public partial class CAuthenticationServerInfoList
    {
        public void Add(object server) { List.Add(server); }
    }

    public partial class CDateTimeSetting
    {
        /// <summary>Takes the date and time of the moment given.</summary>
        public void Update(DateTime now)
        {
            ComDateTime.Year = now.Year.ToString(); ComDateTime.Month = now.Month.ToString(); ComDateTime.Day = now.Day.ToString();
            ComDateTime.Hour = now.Hour.ToString(); ComDateTime.Minute = now.Minute.ToString();
        }
        /// <summary>Takes the GMT offset from text like "+09:00" (direction, hours and minutes).</summary>
        public void UpdateGmtDirection(string gmt)
        {
            string g = (gmt ?? "").Trim();
            ComDateTime.TimeZone2.GmtDirection = g.StartsWith("-") ? "Minus" : "Plus";
            string[] hm = g.TrimStart('+', '-').Split(':');
            if (hm.Length > 0 && hm[0].Length > 0) ComDateTime.TimeZone2.Hour = int.Parse(hm[0]).ToString();
            if (hm.Length > 1) ComDateTime.TimeZone2.Minute = int.Parse(hm[1]).ToString();
        }
    }

    public partial class CFunctionLimit
    {
        /// <summary>Every function allowed.</summary>
        public void SetDefault()
        {
            EnableCopy = EnablePrint = EnablePrintSend = EnableScan = EnableFaxSend = "true";
            EnableCopy2 = EnablePrint2 = EnablePrintSend2 = EnableScan2 = EnableFaxSend2 = "All";
        }
    }

    public partial class CUserAuthData
    {
        public bool IsAu102() { return "Au102".Equals(BiometricAuthDeviceType, StringComparison.OrdinalIgnoreCase); }
    }
}
