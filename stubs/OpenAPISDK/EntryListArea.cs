// Part of the OpenAPISDK stand-in device: the numbered lists a device keeps besides the address
// book: group addresses, program keys, users and tracks. Each list is kept as the entries the Set
// requests carry, in "<list>.xml" of the device's folder, one entry per number; a Get answers the
// entries in number order within the requested offset range (and of the requested send group, where
// the list has groups: a group written as "Send" is answered under the one its entries make it), a
// Delete removes the numbered entry or, without a number, every entry.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>One kept list: its file, the entry element, the number element and an optional group element.</summary>
        private sealed class CEntryList
        {
            public string Name;
            public string Entry;
            public string Key;
            public string Group;
            public string MaxSetting;
        }

        private static readonly CEntryList[] EntryLists =
        {
            new CEntryList { Name = "GroupAbbr", Entry = "GroupAbbr", Key = "GroupAbbrNo", Group = "SendGroup", MaxSetting = "GroupAbbrMax" },
            new CEntryList { Name = "ProgramKey", Entry = "ProgramKey", Key = "KeyNo", Group = "SendGroup", MaxSetting = "ProgramKeyMax" },
            new CEntryList { Name = "UserAuthSetting", Entry = "AuthUserSetting", Key = "AuthNo", MaxSetting = "Auth.MaxEntry" },
            new CEntryList { Name = "TrackSetting", Entry = "TrackSetting", Key = "TrackID", MaxSetting = "Auth.MaxEntry" },
        };

        /// <summary>The list an operation works on and whether it reads, writes or deletes; null for another operation.</summary>
        private static CEntryList EntryListOf(string operation, out string verb)
        {
            verb = null;
            foreach (string v in new[] { "Get", "Set", "Delete", "" })
            {
                if (!operation.StartsWith("AppReq" + v)) continue;
                string rest = operation.Substring(("AppReq" + v).Length);
                // The track list is deleted as "Track"; program keys are read as "AppReqProgramKey".
                CEntryList list = EntryLists.FirstOrDefault(l => l.Name == rest || (v == "Delete" && l.Name == rest + "Setting"));
                if (list == null) continue;
                if (v == "" && list.Name != "ProgramKey") continue;
                verb = v == "" ? "Get" : v;
                return list;
            }
            return null;
        }

        private XmlDocument LoadEntries(CEntryList list)
        {
            XmlDocument doc = new XmlDocument();
            string file = Path.Combine(Folder, list.Name + ".xml");
            if (File.Exists(file)) doc.Load(file);
            else doc.LoadXml("<" + list.Name + "List/>");
            return doc;
        }

        private static string Group(XmlNode node, CEntryList list)
        {
            return list.Group == null ? null : Child(node, list.Group);
        }

        /// <summary>
        /// A group as a read answers it: a group written as "Send" (OpenAPI 3.x to 50.x) under the send group its
        /// entries make it, "Fax" when one is a fax entry, else "Scan" (the library's rule for 51.x); its entry
        /// numbers (kept as written: separated by spaces, or one element each) one element each, as the
        /// library's XML read of a group takes them.
        /// </summary>
        private XmlNode AnsweredGroup(XmlNode stored)
        {
            XmlElement group = (XmlElement)stored.CloneNode(true);
            XmlElement list = (XmlElement)group.SelectSingleNode("*[local-name()='AbbrNoList']");
            string[] numbers = list == null ? new string[0] : list.SelectNodes(".//text()").Cast<XmlNode>().SelectMany(t => t.Value.Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries)).ToArray();
            if (list != null)
            {
                list.RemoveAll();
                list.SetAttribute("xmlns:xsd", "http://www.w3.org/2001/XMLSchema");
                foreach (string number in numbers)
                {
                    XmlElement item = (XmlElement)list.AppendChild(group.OwnerDocument.CreateElement("anyType"));
                    item.SetAttribute("type", "http://www.w3.org/2001/XMLSchema-instance", "xsd:string");
                    item.InnerText = number;
                }
            }
            if (Child(group, "SendGroup") == "Send")
            {
                string[] fax = { "Fax", "Ifax", "SipFax", "IPAddressFax" };
                bool hasFax = LoadAbbrBook().DocumentElement.ChildNodes.Cast<XmlNode>().Any(a => numbers.Any(n => Num(n) == AbbrNoOf(a))
                    && a.SelectSingleNode("*[local-name()='SendConfiguration']/*[local-name()='AddressInfo']/*[local-name()='SendMode'][" + string.Join(" or ", fax.Select(f => ".='" + f + "'")) + "]") != null);
                group.SelectSingleNode("*[local-name()='SendGroup']").InnerText = hasFax ? "Fax" : "Scan";
            }
            return group;
        }

        private string EntryListOperation(CEntryList list, string verb, XmlDocument req, string ns, string operation)
        {
            if (verb != "Get" && GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            XmlDocument doc = LoadEntries(list);
            List<XmlNode> all = doc.DocumentElement.ChildNodes.Cast<XmlNode>().ToList();
            Func<XmlNode, int> no = n => Num(Child(n, list.Key));
            if (verb == "Get")
            {
                string group = list.Group == null ? null : Text(req, list.Group);
                if (list.Name == "GroupAbbr") all = all.Select(AnsweredGroup).ToList();
                List<XmlNode> matching = all.Where(n => string.IsNullOrEmpty(group) || string.IsNullOrEmpty(Group(n, list)) || Group(n, list) == group).OrderBy(no).ToList();
                int start = Math.Max(1, Num(Text(req, "Start")));
                int length = Text(req, "Length") == null ? matching.Count : Num(Text(req, "Length"));
                List<XmlNode> page = matching.Skip(start - 1).Take(length).ToList();
                return Ack(operation, ns, "<" + list.Entry + "List><ArraySize>" + page.Count + "</ArraySize>" + string.Concat(page.Select(n => n.OuterXml)) + "</" + list.Entry + "List>");
            }
            if (verb == "Delete")
            {
                string key = Text(req, list.Key);
                if (string.IsNullOrEmpty(key) || Text(req, "AllItem") == "true")
                {
                    doc.DocumentElement.RemoveAll();
                }
                else
                {
                    XmlNode old = all.FirstOrDefault(n => no(n) == Num(key));
                    if (old == null) return Fault(ns, operation, "NotFound", list.Key + " " + key + " is not registered");
                    doc.DocumentElement.RemoveChild(old);
                }
                doc.Save(Path.Combine(Folder, list.Name + ".xml"));
                return Ack(operation, ns, "");
            }
            int max = Num(GetSetting(list.MaxSetting));
            System.Text.StringBuilder numbers = new System.Text.StringBuilder();
            List<XmlNode> written = req.SelectNodes("//*[local-name()='" + list.Entry + "']").Cast<XmlNode>().ToList();
            // A single group write (AppReqSetGroupAbbr) carries the group's own elements beside the request's,
            // with no GroupAbbr element around them.
            XmlNode field = written.Count == 0 ? req.SelectSingleNode("//*[local-name()='" + operation + "']/*[local-name()='" + list.Key + "']") : null;
            if (field != null)
            {
                XmlElement entry = req.CreateElement(list.Entry);
                foreach (XmlNode f in field.ParentNode.ChildNodes)
                {
                    if (!new[] { "OperatorInfo", "CreateCondition", "LockKey", "ActiveJobCheck" }.Contains(f.LocalName)) entry.AppendChild(f.CloneNode(true));
                }
                written.Add(entry);
            }
            foreach (XmlNode entry in written)
            {
                XmlElement copy = (XmlElement)doc.ImportNode(entry, true);
                XmlNode keyNode = copy.SelectSingleNode("*[local-name()='" + list.Key + "']");
                if (keyNode == null) keyNode = copy.PrependChild(doc.CreateElement(list.Key));
                int n = Num(keyNode.InnerText);
                if (n == 0)
                {
                    // A new entry without a number takes the lowest free one.
                    HashSet<int> used = new HashSet<int>(doc.DocumentElement.ChildNodes.Cast<XmlNode>().Select(no));
                    n = Enumerable.Range(1, max).FirstOrDefault(i => !used.Contains(i));
                    keyNode.InnerText = n.ToString();
                }
                if (n < 1 || n > max)
                {
                    return Fault(ns, operation, "InvalidParameter", "No free or valid " + list.Key + " (1-" + max + ")");
                }
                XmlNode old = doc.DocumentElement.ChildNodes.Cast<XmlNode>().FirstOrDefault(x => no(x) == n);
                if (old != null) doc.DocumentElement.ReplaceChild(copy, old);
                else doc.DocumentElement.AppendChild(copy);
                numbers.Append("<" + list.Key + ">" + n + "</" + list.Key + ">");
            }
            doc.Save(Path.Combine(Folder, list.Name + ".xml"));
            return Ack(operation, ns, numbers.ToString());
        }
    }
}
