/*
 * Imports device settings from tab-separated sections of a file into setting objects the caller
 * already holds. Every method first checks that the file exists and fetches one named section
 * through ReadSection. It takes the section's first line as a header and maps each header cell
 * that equals a name in that section's enum to its column index. It then walks the later lines,
 * skipping any with fewer than two cells. The two S/MIME methods match rows to existing address or
 * program-key entries and return a count or -1, while the other four copy cells into configuration
 * objects and return true or false, with objects changed in place as rows are read.
 */
using System;
using System.Collections;
using System.IO;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// CSV変換用ユーティリティクラス
    /// </summary>
    public partial class CMessageUtility
    {
        /// <summary>
        /// Loads S/MIME certificates from the "#AbbrSMIME" section into matching entries of
        /// abbrInfoList. Returns -1 when the file is missing or the section is empty. Otherwise it
        /// returns the number of data rows whose AddressNo matched an entry, including matched rows
        /// with a blank CertData cell. If any exception occurs, it returns -1, and entries already
        /// updated keep their new certificate.
        /// </summary>
        public static int SetAbbrSmime_CSV(string xmlMessage, ref string fileName, CAbbrCollection abbrInfoList)
        {
            string ret = "";
            int retConunt = 0;

            CAbbr abbrItem = null;

            // Checked before the try, so a missing file returns -1 without ReadSection being
            // called.
            if (!File.Exists(fileName)) return -1;

            try
            {
                ret = ReadSection(fileName, "#AbbrSMIME");

                if (ret == null || ret.Length == 0)
                {
                    return -1;
                }

                // At each position Split tries these separators in order. With a Windows NewLine,
                // a "\r\n" pair therefore ends one row instead of leaving an empty row between
                // "\r" and "\n". Where NewLine is "\n", that pair does leave an empty row, which
                // the cell-count check below skips.
                string[] separateChar = { System.Environment.NewLine, "\r", "\n" };
                string[] rows = ret.Split(separateChar, StringSplitOptions.None);

                // The first row is the header. An enum name that no header cell matches leaves
                // that field unread for every data row.
                string[] colmuns = rows[0].Split(Convert.ToChar("\t"));
                string[] strList = null;

                Hashtable htColmun = new Hashtable();
                string[] arrColmunName = Enum.GetNames(typeof(PackageData.CCommon.eABBR_SMIME_DATAS));
                string abbrType = "";

                // Builds the name-to-index map. The match is exact and case-sensitive, header
                // cells not named in the enum are ignored, and if a name appears twice the later
                // column wins. Example: a header "X\tAddressNo\tCertData", with X not an enum
                // name, gives AddressNo→1 and CertData→2.
                for (int i = 0; i <= colmuns.Length - 1; i++)
                {
                    for (int j = 0; j <= arrColmunName.Length - 1; j++)
                    {
                        if (colmuns[i].Equals(arrColmunName[j]))
                        {
                            htColmun[arrColmunName[j]] = i;
                        }
                    }
                }
                for (int ii = 1; ii <= rows.Length - 1; ii++)
                {
                    // Reset for every row, so a row whose number matches nothing cannot reuse the
                    // entry found for the row before it.
                    abbrItem = null;

                    strList = rows[ii].Split(Convert.ToChar("\t"));
                    // A blank line splits into one empty cell and a line without tabs into one
                    // cell, so both are skipped. A header with a single AddressNo column therefore
                    // yields no usable rows and a count of 0.
                    if (strList == null || strList.Length < 2)
                    {
                        continue;
                    }

                    // The lookup always reads the AddressNo cell, so after the loop abbrItem holds
                    // what ItemByAbbrNo returned for that cell. It stays null when the header has
                    // no AddressNo column. A row too short for the mapped index throws
                    // IndexOutOfRangeException, which ends the whole import with -1.
                    for (int jj = 0; jj <= strList.Length - 1; jj++)
                    {
                        if (htColmun.ContainsKey("AddressNo"))
                        {
                            abbrItem = abbrInfoList.ItemByAbbrNo(strList[Convert.ToInt32(htColmun["AddressNo"])]);
                        }
                    }

                    if (abbrItem != null)
                    {
                        if (htColmun.ContainsKey("CertData"))
                        {
                            abbrType = strList[Convert.ToInt32(htColmun["CertData"])];

                            // Split never yields null cells, so an empty CertData cell is the case
                            // that skips this block. It leaves the stored certificate and its edit
                            // flag unchanged.
                            if (abbrType != null && abbrType.Length > 0)
                            {
                                // The file holds the certificate as Base64, and the entry stores
                                // it as the text produced by byteArrayToHexString. Malformed
                                // Base64 throws FormatException, which stops the import with -1.
                                abbrType = byteArrayToHexString(Convert.FromBase64String(abbrType));
                                abbrItem.SendConfiguration.AddressInfo.CertificationData = abbrType;
                                // Set only together with a newly stored certificate, marking the
                                // entry's certificate data as edited.
                                abbrItem.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.BlobEdited_AttributeEdited;
                            }
                        }

                        // Example: a header plus rows "matched with certificate", "unknown
                        // number", "matched with empty cell" and a trailing blank line gives 2.
                        // The unknown row is not counted and the blank line is skipped.
                        retConunt += 1;
                    }
                }
            }
            catch (Exception)
            {
                // Reached on a row too short for a mapped column, on malformed Base64, or on an
                // exception from the lookup or the entry objects.
                return -1;
            }

            return retConunt;
        }

        /// <summary>
        /// Same procedure as SetAbbrSmime_CSV, but for the "#ProgramSMIME" section and program
        /// keys, matched by ItemByKeyNo. The key number is still read from the column named
        /// "AddressNo". It returns -1 or a full count on the same terms.
        /// </summary>
        public static int SetProgramSmime_CSV(string xmlMessage, ref string fileName, CProgramKeyCollection prgmInfoList)
        {
            string ret = "";
            int retConunt = 0;

            CProgramKey prgmKeyItem = null;

            if (!File.Exists(fileName)) return -1;

            try
            {
                ret = ReadSection(fileName, "#ProgramSMIME");

                if (ret == null || ret.Length == 0)
                {
                    return -1;
                }

                string[] separateChar = { System.Environment.NewLine, "\r", "\n" };
                string[] rows = ret.Split(separateChar, StringSplitOptions.None);

                // Same header handling as the address path; the column names come from
                // ePRGM_SMIME_DATAS.
                string[] colmuns = rows[0].Split(Convert.ToChar("\t"));
                string[] strList = null;

                Hashtable htColmun = new Hashtable();
                string[] arrColmunName = Enum.GetNames(typeof(PackageData.CCommon.ePRGM_SMIME_DATAS));
                string progType = "";

                for (int i = 0; i <= colmuns.Length - 1; i++)
                {
                    for (int j = 0; j <= arrColmunName.Length - 1; j++)
                    {
                        if (colmuns[i].Equals(arrColmunName[j]))
                        {
                            htColmun[arrColmunName[j]] = i;
                        }
                    }
                }
                for (int ii = 1; ii <= rows.Length - 1; ii++)
                {
                    // Reset per row so an unmatched row cannot carry over the key found for the
                    // previous row.
                    prgmKeyItem = null;

                    strList = rows[ii].Split(Convert.ToChar("\t"));
                    // Blank lines and lines without a tab are skipped here, before any column
                    // index is used.
                    if (strList == null || strList.Length < 2)
                    {
                        continue;
                    }
                    for (int jj = 0; jj <= strList.Length - 1; jj++)
                    {
                        if (htColmun.ContainsKey("AddressNo"))
                        {
                            // After the loop prgmKeyItem is the key returned for the AddressNo
                            // cell, or null when that column is absent.
                            prgmKeyItem = prgmInfoList.ItemByKeyNo(strList[Convert.ToInt32(htColmun["AddressNo"])]);
                        }
                    }

                    if (prgmKeyItem != null)
                    {
                        if (htColmun.ContainsKey("CertData"))
                        {
                            progType = strList[Convert.ToInt32(htColmun["CertData"])];

                            // An empty cell keeps the key's current certificate but still counts
                            // the row below.
                            if (progType != null && progType.Length > 0)
                            {
                                progType = byteArrayToHexString(Convert.FromBase64String(progType));
                                // Only CertificationData is written on this path; no CertEditFlag
                                // is set on the program key.
                                prgmKeyItem.SendConfiguration.AddressInfo.CertificationData = progType;
                            }
                        }

                        // Counts matched keys, not certificates written.
                        retConunt += 1;
                    }
                }
            }
            catch (Exception)
            {
                // Keys updated by earlier rows keep their new certificate when this returns -1.
                return -1;
            }

            return retConunt;
        }

        /// <summary>
        /// Copies the "#AbbrConfig" section into Address.AbbrConfiguration and
        /// Address.GroupAbbrConfiguration as raw strings. Every data row overwrites the same six
        /// fields, so the last row with two or more cells decides the stored values. Returns true
        /// once the section is read without an exception, even if no data row was usable. Returns
        /// false when the file or section is missing or anything throws.
        /// </summary>
        public static bool SetAddressConfiguration_CSV(string xmlMessage, ref string fileName, ref CAddress Address)
        {
            string ret = "";
            int retConunt = -1;

            if (!File.Exists(fileName)) return false;

            try
            {
                ret = ReadSection(fileName, "#AbbrConfig");
                // A section that ReadSection returns as null or empty is treated like a missing
                // file.
                if (ret == null || ret.Length == 0)
                {
                    return false;
                }

                string[] separateChar = { System.Environment.NewLine, "\r", "\n" };
                string[] rows = ret.Split(separateChar, StringSplitOptions.None);

                string[] colmuns = rows[0].Split(Convert.ToChar("\t"));
                string[] strList = null;

                Hashtable htColmun = new Hashtable();
                string[] arrColmunName = Enum.GetNames(typeof(PackageData.CCommon.eABBR_CONFIG_DATAS));

                // Exact, case-sensitive header match against eABBR_CONFIG_DATAS names; the later
                // of two equal headers wins.
                for (int i = 0; i <= colmuns.Length - 1; i++)
                {
                    for (int j = 0; j <= arrColmunName.Length - 1; j++)
                    {
                        if (colmuns[i].Equals(arrColmunName[j]))
                        {
                            htColmun[arrColmunName[j]] = i;
                        }
                    }
                }
                for (int ii = 1; ii <= rows.Length - 1; ii++)
                {
                    strList = rows[ii].Split(Convert.ToChar("\t"));
                    // Blank rows and rows with no tab are ignored and do not overwrite any field.
                    if (strList == null || strList.Length < 2)
                    {
                        continue;
                    }

                    // Each field is assigned only when its column is in the header; a missing
                    // column leaves the current value as it was.
                    if (htColmun.ContainsKey("AbbrSupport"))
                    {
                        Address.AbbrConfiguration.Support = strList[Convert.ToInt32(htColmun["AbbrSupport"])];
                    }

                    if (htColmun.ContainsKey("AbbrMaxValue"))
                    {
                        Address.AbbrConfiguration.MaxValue = strList[Convert.ToInt32(htColmun["AbbrMaxValue"])];
                    }

                    if (htColmun.ContainsKey("AbbrUserEdit"))
                    {
                        Address.AbbrConfiguration.UserEdit = strList[Convert.ToInt32(htColmun["AbbrUserEdit"])];
                    }

                    if (htColmun.ContainsKey("GroupSupport"))
                    {
                        // Group settings come from the same row as the address settings, into the
                        // separate GroupAbbrConfiguration object.
                        Address.GroupAbbrConfiguration.Support = strList[Convert.ToInt32(htColmun["GroupSupport"])];
                    }

                    if (htColmun.ContainsKey("GroupMaxValue"))
                    {
                        Address.GroupAbbrConfiguration.MaxValue = strList[Convert.ToInt32(htColmun["GroupMaxValue"])];
                    }

                    if (htColmun.ContainsKey("GroupUserEdit"))
                    {
                        Address.GroupAbbrConfiguration.UserEdit = strList[Convert.ToInt32(htColmun["GroupUserEdit"])];
                    }

                    retConunt += 1;
                }
            }
            catch (Exception)
            {
                // A null Address or a row shorter than a mapped column index ends here. Fields
                // assigned from earlier rows remain set.
                return false;
            }

            return true;
        }

        /// <summary>
        /// Same procedure as SetAddressConfiguration_CSV for the "#ProgramConfig" section, filling
        /// Address.ProgramKeyConfiguration from three columns. The last usable row wins. The method
        /// returns true or false on the same terms.
        /// </summary>
        public static bool SetProgramConfiguration_CSV(string xmlMessage, ref string fileName, ref CAddress Address)
        {
            string ret = "";
            int retConunt = -1;

            if (!File.Exists(fileName)) return false;

            try
            {
                ret = ReadSection(fileName, "#ProgramConfig");
                if (ret == null || ret.Length == 0)
                {
                    return false;
                }

                string[] separateChar = { System.Environment.NewLine, "\r", "\n" };
                string[] rows = ret.Split(separateChar, StringSplitOptions.None);

                string[] colmuns = rows[0].Split(Convert.ToChar("\t"));
                string[] strList = null;

                Hashtable htColmun = new Hashtable();
                string[] arrColmunName = Enum.GetNames(typeof(PackageData.CCommon.ePROGRAM_CONFIG_DATAS));
                // Header names are matched exactly against ePROGRAM_CONFIG_DATAS; unmatched header
                // cells are ignored.
                for (int i = 0; i <= colmuns.Length - 1; i++)
                {
                    for (int j = 0; j <= arrColmunName.Length - 1; j++)
                    {
                        if (colmuns[i].Equals(arrColmunName[j]))
                        {
                            htColmun[arrColmunName[j]] = i;
                        }
                    }
                }
                for (int ii = 1; ii <= rows.Length - 1; ii++)
                {
                    strList = rows[ii].Split(Convert.ToChar("\t"));
                    if (strList == null || strList.Length < 2)
                    {
                        continue;
                    }

                    // Values are stored as they appear in the cell, with no parsing or range
                    // check.
                    if (htColmun.ContainsKey("ProgramSupport"))
                    {
                        Address.ProgramKeyConfiguration.Support = strList[Convert.ToInt32(htColmun["ProgramSupport"])];
                    }

                    if (htColmun.ContainsKey("ProgramMaxValue"))
                    {
                        Address.ProgramKeyConfiguration.MaxValue = strList[Convert.ToInt32(htColmun["ProgramMaxValue"])];
                    }

                    if (htColmun.ContainsKey("ProgramUserEdit"))
                    {
                        Address.ProgramKeyConfiguration.UserEdit = strList[Convert.ToInt32(htColmun["ProgramUserEdit"])];
                    }

                    retConunt += 1;
                }
            }
            catch (Exception)
            {
                // Any exception, including a short row, returns false with earlier assignments
                // kept.
                return false;
            }

            return true;
        }

        /// <summary>
        /// Reads the "#Date" section into datetimeSetting (clock, time zone and summer time) and
        /// into DeviceNetworkSetting.Ntp. All values are copied as raw strings, and each usable row
        /// overwrites the previous one.
        /// </summary>
        public static bool SetDateTimeSettingData_CSV(string xmlMessage, ref string fileName,
                                                      ref CDateTimeSetting datetimeSetting,
                                                      ref CDeviceNetworkSetting DeviceNetworkSetting)
        {
            string ret = "";
            int retConunt = -1;

            if (!File.Exists(fileName)) return false;

            // Created before the section is read, so a caller passing null gets a new object back
            // even if the method then returns false. A missing file returns earlier and leaves the
            // reference null.
            if (datetimeSetting == null)
            {
                datetimeSetting = new CDateTimeSetting();
            }

            try
            {
                ret = ReadSection(fileName, "#Date");

                if (ret == null || ret.Length == 0)
                {
                    return false;
                }

                string[] separateChar = { System.Environment.NewLine, "\r", "\n" };
                string[] rows = ret.Split(separateChar, StringSplitOptions.None);

                string[] colmuns = rows[0].Split(Convert.ToChar("\t"));
                string[] strList = null;

                Hashtable htColmun = new Hashtable();
                string[] arrColmunName = Enum.GetNames(typeof(PackageData.CCommon.eDATE_DATAS));
                // Maps header cells equal to eDATE_DATAS names to their column indexes.
                for (int i = 0; i <= colmuns.Length - 1; i++)
                {
                    for (int j = 0; j <= arrColmunName.Length - 1; j++)
                    {
                        if (colmuns[i].Equals(arrColmunName[j]))
                        {
                            htColmun[arrColmunName[j]] = i;
                        }
                    }
                }
                for (int ii = 1; ii <= rows.Length - 1; ii++)
                {
                    strList = rows[ii].Split(Convert.ToChar("\t"));
                    // Rows with fewer than two cells, including blank lines, leave every field
                    // unchanged.
                    if (strList == null || strList.Length < 2)
                    {
                        continue;
                    }

                    if (htColmun.ContainsKey("DateType"))
                    {
                        string str = strList[Convert.ToInt32(htColmun["DateType"])];

                    }

                    // Year, month, day, hour and minute are stored as strings, with no check that
                    // they form a valid date.
                    if (htColmun.ContainsKey("Year"))
                    {
                        datetimeSetting.ComDateTime.Year = strList[Convert.ToInt32(htColmun["Year"])];
                    }

                    if (htColmun.ContainsKey("Month"))
                    {
                        datetimeSetting.ComDateTime.Month = strList[Convert.ToInt32(htColmun["Month"])];
                    }

                    if (htColmun.ContainsKey("Day"))
                    {
                        datetimeSetting.ComDateTime.Day = strList[Convert.ToInt32(htColmun["Day"])];
                    }

                    if (htColmun.ContainsKey("Hour"))
                    {
                        datetimeSetting.ComDateTime.Hour = strList[Convert.ToInt32(htColmun["Hour"])];
                    }

                    if (htColmun.ContainsKey("Minute"))
                    {
                        datetimeSetting.ComDateTime.Minute = strList[Convert.ToInt32(htColmun["Minute"])];
                    }

                    if (htColmun.ContainsKey("TimeZoneGmtDirection"))
                    {
                        // Time zone direction, hours and minutes go to ComDateTime.TimeZone2 as
                        // three separate strings.
                        datetimeSetting.ComDateTime.TimeZone2.GmtDirection = strList[Convert.ToInt32(htColmun["TimeZoneGmtDirection"])];

                    }

                    if (htColmun.ContainsKey("TimeZoneHour"))
                    {
                        datetimeSetting.ComDateTime.TimeZone2.Hour = strList[Convert.ToInt32(htColmun["TimeZoneHour"])];
                    }

                    if (htColmun.ContainsKey("TimeZoneMinute"))
                    {
                        datetimeSetting.ComDateTime.TimeZone2.Minute = strList[Convert.ToInt32(htColmun["TimeZoneMinute"])];
                    }

                    if (htColmun.ContainsKey("SummerTimeEnable"))
                    {
                        // Summer-time enable flag and value are copied unchanged from their cells.
                        datetimeSetting.SummerTime.Enable = strList[Convert.ToInt32(htColmun["SummerTimeEnable"])];
                    }

                    if (htColmun.ContainsKey("SummerTimeValue"))
                    {
                        datetimeSetting.SummerTime.Value = strList[Convert.ToInt32(htColmun["SummerTimeValue"])];

                    }

                    if (htColmun.ContainsKey("NtpServerAddress"))
                    {
                        // DeviceNetworkSetting is not created when null, so it must be non-null
                        // whenever the header has an NTP column. Otherwise this line throws after
                        // the date fields of the row were already set, and the method returns
                        // false.
                        DeviceNetworkSetting.Ntp.ServerAddress = strList[Convert.ToInt32(htColmun["NtpServerAddress"])];
                    }

                    if (htColmun.ContainsKey("NtpPortNumber"))
                    {
                        DeviceNetworkSetting.Ntp.PortNo = strList[Convert.ToInt32(htColmun["NtpPortNumber"])];

                    }

                    retConunt += 1;
                }
            }
            catch (Exception)
            {
                // A short row or a null nested object ends the import with false; fields set
                // before the exception stay set.
                return false;
            }

            return true;
        }

        /// <summary>
        /// Reads the "#AuthSetting" section into oAuthSetting, covering common-mode,
        /// authentication-mode, function-limit, tracking, authenticate-and-print and reconnection
        /// settings. Some empty cells are replaced by fixed defaults, and a few columns set a fixed
        /// value whatever their cell holds. As in the other methods, the last usable row wins. The
        /// method returns true or false on the same terms.
        /// </summary>
        public static bool SetAuthentication_CSV(string xmlMessage, ref string fileName, ref CAuthSetting oAuthSetting)
        {
            string ret = "";
            int retConunt = -1;

            if (!File.Exists(fileName)) return false;

            // Created before the file's section is read, so a null argument comes back as a new
            // object even when the method returns false after the file check.
            if (oAuthSetting == null)
            {
                oAuthSetting = new CAuthSetting();
            }

            try
            {
                ret = ReadSection(fileName, "#AuthSetting");

                if (ret == null || ret.Length == 0)
                {
                    return false;
                }

                string[] separateChar = { System.Environment.NewLine, "\r", "\n" };
                string[] rows = ret.Split(separateChar, StringSplitOptions.None);

                string[] colmuns = rows[0].Split(Convert.ToChar("\t"));
                string[] strList = null;

                Hashtable htColmun = new Hashtable();
                string[] arrColmunName = Enum.GetNames(typeof(PackageData.CCommon.eAUTH_SETTING_DATAS));
                string boolStr = "";

                for (int i = 0; i <= colmuns.Length - 1; i++)
                {
                    for (int j = 0; j <= arrColmunName.Length - 1; j++)
                    {
                        if (colmuns[i].Equals(arrColmunName[j]))
                        {
                            htColmun[arrColmunName[j]] = i;
                        }
                    }
                }

                // The server list is emptied and refilled with 20 new CAuthenticationServerInfo
                // objects (i runs 0 to 19) before any row is read. The reset therefore happens
                // even when the section has no data rows, and the rows below never fill these
                // entries.
                oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Clear();

                CAuthenticationServerInfo serverItem = null;

                for (int i = 0; i <= 19; i++)
                {
                    serverItem = new CAuthenticationServerInfo();
                    oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(serverItem);
                }

                for (int ii = 1; ii <= rows.Length - 1; ii++)
                {
                    strList = rows[ii].Split(Convert.ToChar("\t"));
                    if (strList == null || strList.Length < 2)
                    {
                        continue;
                    }

                    // Split never yields null cells, so an empty cell is the case that selects the
                    // "Passing" default.
                    if (htColmun.ContainsKey("LimitAction"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["LimitAction"])];

                        if (boolStr == null || boolStr.Length == 0)
                        {
                            oAuthSetting.CommonMode.LimitAction = "Passing";
                        }
                        else
                        {
                            oAuthSetting.CommonMode.LimitAction = boolStr;
                        }
                    }

                    if (htColmun.ContainsKey("NoAuthPrintOn"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["NoAuthPrintOn"])];

                        if (boolStr == null || boolStr.Length == 0)
                        {
                            // false.ToString() stores the text "False" for an empty cell.
                            oAuthSetting.CommonMode.NoAuthPrintOn = false.ToString();
                        }
                        else
                        {
                            oAuthSetting.CommonMode.NoAuthPrintOn = boolStr;
                        }
                    }

                    if (htColmun.ContainsKey("NoAuthPullScanOn"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["NoAuthPullScanOn"])];

                        if (boolStr == null || boolStr.Length == 0)
                        {
                            oAuthSetting.CommonMode.NoAuthPullScanOn = false.ToString();
                        }
                        else
                        {
                            oAuthSetting.CommonMode.NoAuthPullScanOn = boolStr;
                        }
                    }

                    // Only the column's presence matters: the cell is not read and "Off" is always
                    // stored.
                    if (htColmun.ContainsKey("LogOutSetting"))
                    {
                        oAuthSetting.CommonMode.LogOutSetting = "Off";
                    }

                    // As above, a present column stores "Off" without reading the cell.
                    if (htColmun.ContainsKey("LogOutDisplaySetting"))
                    {
                        oAuthSetting.CommonMode.LogoutDisplaySetting = "Off";
                    }

                    if (htColmun.ContainsKey("AuthType"))
                    {
                        // Authentication-mode values are copied verbatim; an empty cell stores an
                        // empty string.
                        oAuthSetting.AuthMode.AuthType = strList[Convert.ToInt32(htColmun["AuthType"])];
                    }

                    if (htColmun.ContainsKey("ListOn"))
                    {
                        oAuthSetting.AuthMode.ListOn = strList[Convert.ToInt32(htColmun["ListOn"])];
                    }

                    if (htColmun.ContainsKey("AssignedAuthUser"))
                    {
                        oAuthSetting.AuthMode.AssignedAuthUser = strList[Convert.ToInt32(htColmun["AssignedAuthUser"])];
                    }

                    if (htColmun.ContainsKey("PublicUser"))
                    {
                        oAuthSetting.AuthMode.PublicUser = strList[Convert.ToInt32(htColmun["PublicUser"])];
                    }

                    if (htColmun.ContainsKey("PublicUserDefaultLogin"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["PublicUserDefaultLogin"])];
                        // An empty cell stores "Disable"; any other text is kept as written.
                        if (boolStr == null || boolStr.Length == 0)
                        {
                            oAuthSetting.AuthMode.PublicUserDefaultLogin = "Disable";
                        }
                        else
                        {
                            oAuthSetting.AuthMode.PublicUserDefaultLogin = boolStr;
                        }
                    }

                    if (htColmun.ContainsKey("BoxAdmin"))
                    {
                        oAuthSetting.AuthMode.BoxAdmin = strList[Convert.ToInt32(htColmun["BoxAdmin"])];
                    }

                    if (htColmun.ContainsKey("ReusableTime"))
                    {
                        // Ticket reuse time is stored as the raw cell text.
                        oAuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = strList[Convert.ToInt32(htColmun["ReusableTime"])];
                    }

                    if (htColmun.ContainsKey("Copy"))
                    {
                        // Each function-limit flag takes its cell text unchanged; no parsing to
                        // bool happens here.
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy = strList[Convert.ToInt32(htColmun["Copy"])];
                    }

                    if (htColmun.ContainsKey("Scan"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan = strList[Convert.ToInt32(htColmun["Scan"])];
                    }

                    if (htColmun.ContainsKey("PrintSend"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = strList[Convert.ToInt32(htColmun["PrintSend"])];
                    }

                    if (htColmun.ContainsKey("Fax"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend = strList[Convert.ToInt32(htColmun["Fax"])];
                    }

                    if (htColmun.ContainsKey("Box"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableBox = strList[Convert.ToInt32(htColmun["Box"])];
                    }

                    if (htColmun.ContainsKey("Print"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint = strList[Convert.ToInt32(htColmun["Print"])];
                    }

                    if (htColmun.ContainsKey("ScanToUsb"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScanToUsb = strList[Convert.ToInt32(htColmun["ScanToUsb"])];
                    }

                    if (htColmun.ContainsKey("AddressManualInput"))
                    {
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput =
                            strList[Convert.ToInt32(htColmun["AddressManualInput"])];
                    }

                    if (htColmun.ContainsKey("WebBrowser"))
                    {
                        // The WebBrowser cell is not read; a present column always sets
                        // IsEnableWebBrowser to false.
                        oAuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser = false;
                    }

                    if (htColmun.ContainsKey("EnableHomeAddress"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["EnableHomeAddress"])];
                        // ToUpper on both sides makes the "Unidentified" test case-insensitive. An
                        // empty or "Unidentified" cell only sets IsEnableHomeAddress to false and
                        // leaves EnableHomeAddress untouched; any other text goes into
                        // EnableHomeAddress.
                        if (string.IsNullOrEmpty(boolStr) || boolStr.ToUpper() == "Unidentified".ToUpper())
                        {
                            oAuthSetting.AuthMode.IsEnableHomeAddress = false;
                        }
                        else
                        {
                            oAuthSetting.AuthMode.EnableHomeAddress = boolStr;
                        }
                    }

                    if (htColmun.ContainsKey("SendAddressLimit"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["SendAddressLimit"])];
                        // Same rule as EnableHomeAddress: an empty or "Unidentified" cell only
                        // clears IsSendAddressLimit, other text is stored in SendAddressLimit.
                        if (string.IsNullOrEmpty(boolStr) || boolStr.ToUpper() == "Unidentified".ToUpper())
                        {
                            oAuthSetting.AuthMode.IsSendAddressLimit = false;
                        }
                        else
                        {
                            oAuthSetting.AuthMode.SendAddressLimit = boolStr;
                        }
                    }

                    if (htColmun.ContainsKey("TrackType"))
                    {
                        oAuthSetting.TrackMode.TrackType = strList[Convert.ToInt32(htColmun["TrackType"])];
                    }

                    if (htColmun.ContainsKey("ColorManage"))
                    {
                        boolStr = strList[Convert.ToInt32(htColmun["ColorManage"])];
                        // An empty or "Unidentified" cell falls back to "Color"; any other text is
                        // stored as is.
                        if (string.IsNullOrEmpty(boolStr) || boolStr.ToUpper() == "Unidentified".ToUpper())
                        {
                            oAuthSetting.UserAndTrack.ColorManage = "Color";
                        }
                        else
                        {
                            oAuthSetting.UserAndTrack.ColorManage = boolStr;
                        }
                    }

                    if (htColmun.ContainsKey("AuthAndPrintEnable"))
                    {
                        // Authenticate-and-print, temporary-save and reconnection settings below
                        // are copied verbatim from their cells.
                        oAuthSetting.AuthAndPrintSetting.AuthAndPrintEnable = strList[Convert.ToInt32(htColmun["AuthAndPrintEnable"])];
                    }

                    if (htColmun.ContainsKey("PublicUserJob"))
                    {
                        oAuthSetting.AuthAndPrintSetting.PublicUserJob = strList[Convert.ToInt32(htColmun["PublicUserJob"])];
                    }

                    if (htColmun.ContainsKey("AuthAndPrintAction"))
                    {
                        oAuthSetting.AuthAndPrintSetting.AuthAndPrintAction = strList[Convert.ToInt32(htColmun["AuthAndPrintAction"])];
                    }

                    if (htColmun.ContainsKey("AuthDefaultAction"))
                    {
                        oAuthSetting.AuthAndPrintSetting.AuthDefaultAction = strList[Convert.ToInt32(htColmun["AuthDefaultAction"])];
                    }

                    if (htColmun.ContainsKey("TempSaveAuthData"))
                    {
                        oAuthSetting.TempSaveAuthDataSetting.TempSaveAuthData = strList[Convert.ToInt32(htColmun["TempSaveAuthData"])];
                    }

                    if (htColmun.ContainsKey("ReconnectionAuthServer"))
                    {
                        oAuthSetting.AuthServerReconnectSetting.ReconnectionAuthServer = strList[Convert.ToInt32(htColmun["ReconnectionAuthServer"])];
                    }

                    if (htColmun.ContainsKey("ReconnectionTime"))
                    {
                        oAuthSetting.AuthServerReconnectSetting.ReconnectionTime = strList[Convert.ToInt32(htColmun["ReconnectionTime"])];
                    }


                    retConunt += 1;
                }
            }
            catch (Exception)
            {
                // When this returns false, the server list has already been reset and earlier
                // rows' values remain in oAuthSetting.
                return false;
            }

            return true;
        }

    }
}
