// Part of the OpenAPISDK stand-in device: the package data that OpenAPI 51.1 and later read
// (AppReqSyncGetPackageData) in place of the single-item requests. Each package is one section
// ("#<name>", a tab-separated line of column names, one line per entry, "@End") built from the same
// stored data the single-item replies answer from: the device information, clock and settings, the
// address book and the numbered lists. A column is named after the value's element; an entry's first value
// of a name is taken. A written date package ("#Date", the same columns) sets the clock.
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>The section of a package, or null for an item the device keeps as written (or does not have).</summary>
        private string ReadPackage(string item)
        {
            switch (item)
            {
                case "DeviceInfo": return DeviceInfoPackage();
                case "LogStatus": return Section("#LogStatus", "AuditLog", Records(SettingAreaXml("LogStatus")));
                case "AuthenticationSetting":
                    // The settings and, in a second section, the external authentication servers they hold.
                    IEnumerable<XmlNode> auth = Records(StoredSetting("DevicePermanentSetting-Authentication") ?? DefaultAuthSettingXml());
                    return Section("#AuthSetting", "AuthType", auth) + Section("#ExternalServer", "AuthServerIndex",
                        auth.SelectMany(a => a.SelectNodes(".//*[AuthServerIndex]").Cast<XmlNode>()));
                case "AuthDeviceSetting": return Section("#AuthDevice", "DeviceAuthMethod", Records(StoredSetting("DevicePermanentSetting-AuthDevice") ?? DefaultAuthDeviceXml()));
                case "ScanSetting": return Section("#Scan", "ScanSetting", Records(StoredSetting("DevicePermanentSetting-Scan")));
                case "AbbrConfiguration":
                    return OneRowSection("#AbbrConfig", new[] { new[] { "AbbrSupport", "true" }, new[] { "AbbrMaxValue", GetSetting("AbbrMax") }, new[] { "AbbrUserEdit", "true" },
                        new[] { "GroupSupport", "true" }, new[] { "GroupMaxValue", GetSetting("GroupAbbrMax") }, new[] { "GroupUserEdit", "true" } });
                case "ProgramKeyConfiguration":
                    return OneRowSection("#ProgramConfig", new[] { new[] { "ProgramSupport", "true" }, new[] { "ProgramMaxValue", GetSetting("ProgramKeyMax") }, new[] { "ProgramUserEdit", "true" } });
                case "DateTimeSetting":
                    XmlNode clock = Records(DateTimeGet()).First();
                    XmlNode time = clock.SelectSingleNode("ComDateTime"), zone = time.SelectSingleNode("TimeZone2"), summer = clock.SelectSingleNode("SummerTime");
                    return OneRowSection("#Date", new[] { "Year", "Month", "Day", "Hour", "Minute" }.Select(n => new[] { n, Child(time, n) })
                        .Concat(new[] { "GmtDirection", "Hour", "Minute" }.Select(n => new[] { "TimeZone" + n, Child(zone, n) }))
                        .Concat(new[] { "Enable", "Value" }.Select(n => new[] { "SummerTime" + n, Child(summer, n) })).ToArray());
                case "Abbr": return Section("#Abbr", "AbbrNo", LoadAbbrBook().DocumentElement.ChildNodes.Cast<XmlNode>());
                case "AbbrSmime": return Section("#AbbrSMIME", "AddressNo", new XmlNode[0]);
                case "ProgramSmime": return Section("#ProgramSMIME", "AddressNo", new XmlNode[0]);
                case "GroupAbbr": return ListSection("#Group", "GroupAbbr");
                case "ProgramKey": return ListSection("#Program", "ProgramKey");
                case "UserAuth": return ListSection("#UserAuth", "UserAuthSetting");
                case "Track": return ListSection("#Track", "TrackSetting");
                default: return null;
            }
        }

        /// <summary>A written "#Date" package sets the clock, time zone and summer time as the single-item write does.</summary>
        private void TakeDatePackage(string[] lines)
        {
            int head = System.Array.IndexOf(lines, "#Date") + 1;
            if (head <= 0 || head + 1 >= lines.Length) return;
            string[] names = lines[head].Split('\t'), values = lines[head + 1].Split('\t');
            System.Func<string, string> v = n => System.Array.IndexOf(names, n) is int i && i >= 0 && i < values.Length ? Escape(values[i]) : "";
            XmlDocument req = new XmlDocument();
            req.LoadXml("<DateTime><ComDateTime><TimeZone2><GmtDirection>" + v("TimeZoneGmtDirection") + "</GmtDirection><Hour>" + v("TimeZoneHour")
                + "</Hour><Minute>" + v("TimeZoneMinute") + "</Minute></TimeZone2><Year>" + v("Year") + "</Year><Month>" + v("Month") + "</Month><Day>" + v("Day")
                + "</Day><Hour>" + v("Hour") + "</Hour><Minute>" + v("Minute") + "</Minute></ComDateTime><SummerTime><Enable>" + v("SummerTimeEnable")
                + "</Enable><Value>" + v("SummerTimeValue") + "</Value></SummerTime></DateTime>");
            DateTimeSet(req);
        }

        /// <summary>What the last Set of an area stored, or null.</summary>
        private string StoredSetting(string key)
        {
            string file = Path.Combine(Folder, "setting-" + key + ".xml");
            return File.Exists(file) ? File.ReadAllText(file) : null;
        }

        private IEnumerable<XmlNode> Records(string xml)
        {
            if (string.IsNullOrEmpty(xml)) return new XmlNode[0];
            XmlDocument doc = new XmlDocument();
            doc.LoadXml("<Records>" + xml + "</Records>");
            return doc.DocumentElement.ChildNodes.Cast<XmlNode>();
        }

        private string ListSection(string name, string list)
        {
            CEntryList entries = EntryLists.First(l => l.Name == list);
            return Section(name, entries.Key, LoadEntries(entries).DocumentElement.ChildNodes.Cast<XmlNode>());
        }

        /// <summary>One section: the columns of every entry's values (the key column first, also when there is no entry) and a line per entry.</summary>
        private static string Section(string name, string key, IEnumerable<XmlNode> records)
        {
            List<string> columns = new List<string> { key };
            List<Dictionary<string, string>> rows = new List<Dictionary<string, string>>();
            foreach (XmlNode record in records)
            {
                Dictionary<string, string> row = new Dictionary<string, string>();
                foreach (XmlNode leaf in record.SelectNodes(".//*[not(*)]"))
                {
                    if (row.ContainsKey(leaf.LocalName)) continue;
                    row[leaf.LocalName] = leaf.InnerText.Replace('\t', ' ').Replace('\r', ' ').Replace('\n', ' ');
                    if (!columns.Contains(leaf.LocalName)) columns.Add(leaf.LocalName);
                }
                rows.Add(row);
            }
            StringBuilder sb = new StringBuilder(name + "\r\n" + string.Join("\t", columns) + "\r\n");
            foreach (Dictionary<string, string> row in rows)
            {
                sb.Append(string.Join("\t", columns.Select(c => row.ContainsKey(c) ? row[c] : ""))).Append("\r\n");
            }
            return sb.Append("@End\r\n").ToString();
        }
    }
}
