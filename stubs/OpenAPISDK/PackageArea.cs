// Part of the OpenAPISDK stand-in device: the asynchronous package-data write (AppReqSetPackageData).
// Each package (a CSV file: two header lines, the column line naming each value by its member path,
// then one quoted record per entry) is kept until the request with StartFlag On; then the device
// takes the entries of every kept package into its lists (address book, groups, program keys,
// tracks, users), the same lists the AppReqGet... operations answer from, or its record into the
// authentication setting, and reports each package and the end through the DevRptSetPackageDataResult
// callback.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>Package item, the list its entries go to, the entry element and the column prefix of the entry's values.</summary>
        private static readonly string[][] PackageLists =
        {
            new[] { "Abbr", "Abbr", "Abbr", "" },
            new[] { "GroupAbbr", "GroupAbbr", "GroupAbbr", "" },
            new[] { "ProgramKey", "ProgramKey", "ProgramKey", "" },
            new[] { "Track", "TrackSetting", "TrackSetting", "TrackSetting." },
            new[] { "UserAuth", "UserAuthSetting", "AuthUserSetting", "" },
        };

        private string StagedFile(string fileId, string item)
        {
            return Path.Combine(Folder, "staged-" + fileId.PadLeft(4, '0') + "-" + item + ".csv");
        }

        /// <summary>Keeps one package, or with StartFlag On takes all kept packages; each result is reported.</summary>
        private string SetPackageDataAsync(XmlDocument req, string ns, string operation, string item, string attachFile)
        {
            string fileId = Text(req, "FileID") ?? "0";
            if (Text(req, "StartFlag") != "On")
            {
                File.Copy(attachFile, StagedFile(fileId, item + "." + (Text(req, "Operation") ?? "Add")), true);
                return Ack(operation, ns, "<RequestItem>" + Escape(item) + "</RequestItem>");
            }
            Report(ns, "DevRptSetPackageDataStatus", item, fileId, "Success");
            string result = "Success";
            foreach (string staged in Directory.GetFiles(Folder, "staged-*.csv").OrderBy(f => f, StringComparer.Ordinal))
            {
                string[] parts = Path.GetFileNameWithoutExtension(staged).Split(new[] { '-' }, 3);
                string[] itemAndOp = parts[2].Split('.');
                string one = "Success";
                try
                {
                    TakePackage(itemAndOp[0], itemAndOp[1], File.ReadAllLines(staged));
                    File.Copy(staged, PackageFile(itemAndOp[0]), true);
                }
                catch (Exception)
                {
                    one = result = "FileError";
                }
                File.Delete(staged);
                Report(ns, "DevRptSetPackageDataResult", itemAndOp[0], parts[1].TrimStart('0'), one);
            }
            Report(ns, "DevRptSetPackageDataResult", item, fileId, result);
            return Ack(operation, ns, "<RequestItem>" + Escape(item) + "</RequestItem>");
        }

        private void Report(string ns, string name, string item, string fileId, string result)
        {
            XmlDocument rpt = new XmlDocument();
            rpt.LoadXml("<m:" + name + " xmlns:m=\"" + ns + "\"><RequestItem>" + Escape(item) + "</RequestItem><FileID>" + Escape(fileId)
                + "</FileID><ResultInfo><Result>" + result + "</Result></ResultInfo></m:" + name + ">");
            CReportHub.Raise(name, Address, rpt.DocumentElement);
        }

        /// <summary>The entries of one package added to (or, for a Delete package, removed from) their list.</summary>
        private void TakePackage(string item, string op, string[] lines)
        {
            if (item == "AuthenticationSetting" && op != "Delete") TakeAuthPackage(lines);
            string[] list = PackageLists.FirstOrDefault(l => l[0] == item);
            if (list == null) return;
            CEntryList entries = list[1] == "Abbr"
                ? new CEntryList { Name = "abbr", Entry = "Abbr", Key = "AbbrNo", MaxSetting = "AbbrMax" }
                : EntryLists.First(l => l.Name == list[1]);
            string file = list[1] == "Abbr" ? AbbrFile : Path.Combine(Folder, entries.Name + ".xml");
            XmlDocument doc = list[1] == "Abbr" ? LoadAbbrBook() : LoadEntries(entries);
            // The column line is the first one naming the entry's number.
            int head = Array.FindIndex(lines, l => SplitCsv(l).Any(c => c == list[3] + entries.Key));
            if (head < 0) return;
            string[] columns = SplitCsv(lines[head]);
            Func<XmlNode, int> no = n => Num(Child(n, entries.Key));
            for (int i = head + 1; i < lines.Length; i++)
            {
                string[] values = SplitCsv(lines[i]);
                if (values.Length != columns.Length) continue;
                XmlElement entry = doc.CreateElement(list[2]);
                for (int c = 0; c < columns.Length; c++)
                {
                    if (!columns[c].StartsWith(list[3]) || values[c] == "" || columns[c].EndsWith("EditFlag")) continue;
                    XmlElement at = entry;
                    foreach (string part in columns[c].Substring(list[3].Length).Split('.'))
                    {
                        XmlElement next = at[part] ?? (XmlElement)at.AppendChild(doc.CreateElement(part));
                        at = next;
                    }
                    at.InnerText = values[c] == "True" || values[c] == "False" ? values[c].ToLowerInvariant() : values[c];
                }
                int key = Num(Child(entry, entries.Key));
                XmlNode old = doc.DocumentElement.ChildNodes.Cast<XmlNode>().FirstOrDefault(n => key != 0 && no(n) == key);
                if (op == "Delete")
                {
                    if (old != null) doc.DocumentElement.RemoveChild(old);
                    continue;
                }
                if (key == 0)
                {
                    HashSet<int> used = new HashSet<int>(doc.DocumentElement.ChildNodes.Cast<XmlNode>().Select(no));
                    key = Enumerable.Range(1, Num(GetSetting(entries.MaxSetting))).FirstOrDefault(n => !used.Contains(n));
                    (entry[entries.Key] ?? (XmlElement)entry.PrependChild(doc.CreateElement(entries.Key))).InnerText = key.ToString();
                }
                if (old != null) doc.DocumentElement.ReplaceChild(entry, old);
                else doc.DocumentElement.AppendChild(entry);
            }
            doc.Save(file);
        }

        /// <summary>An authentication package ("#AuthSetting": the column line, one record) taken into the authentication setting as its single-item write is.</summary>
        private void TakeAuthPackage(string[] lines)
        {
            int head = Array.IndexOf(lines, "#AuthSetting") + 1;
            if (head <= 0 || head + 1 >= lines.Length) return;
            string[] columns = SplitCsv(lines[head]), values = SplitCsv(lines[head + 1]);
            XmlDocument doc = new XmlDocument();
            XmlElement auth = doc.CreateElement("AuthSetting");
            for (int c = 0; c < columns.Length && c < values.Length; c++)
            {
                if (values[c] == "" || columns[c].EndsWith("EditFlag")) continue;
                XmlElement at = auth;
                foreach (string part in columns[c].Split('.')) at = at[part] ?? (XmlElement)at.AppendChild(doc.CreateElement(part));
                at.InnerText = values[c] == "True" || values[c] == "False" ? values[c].ToLowerInvariant() : values[c];
            }
            StoreAuthSetting(auth.OuterXml);
        }

        /// <summary>The values of one CSV line; quoted values may hold commas and doubled quotes.</summary>
        private static string[] SplitCsv(string line)
        {
            List<string> values = new List<string>();
            StringBuilder sb = new StringBuilder();
            bool quoted = false;
            for (int i = 0; i < line.Length; i++)
            {
                char ch = line[i];
                if (quoted)
                {
                    if (ch == '"' && i + 1 < line.Length && line[i + 1] == '"') { sb.Append('"'); i++; }
                    else if (ch == '"') quoted = false;
                    else sb.Append(ch);
                }
                else if (ch == '"') quoted = true;
                else if (ch == ',') { values.Add(sb.ToString()); sb.Clear(); }
                else sb.Append(ch);
            }
            values.Add(sb.ToString());
            return values.ToArray();
        }
    }
}
