// Part of the OpenAPISDK stand-in device: the address book (AppReqGet/Set/SetList/DeleteAbbr) and
// the address-book configuration. Entries are kept as the Abbr elements the writes carry, in
// "abbr.xml" of the device's folder, numbered by AbbrNo; a write with Auto and number 0 takes the
// lowest free number, a read answers the entries in number order within the requested offset range.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        private string AbbrFile { get { return Path.Combine(Folder, "abbr.xml"); } }

        private XmlDocument LoadAbbrBook()
        {
            XmlDocument book = new XmlDocument();
            if (File.Exists(AbbrFile)) book.Load(AbbrFile);
            else book.LoadXml("<AbbrBook/>");
            return book;
        }

        private static int AbbrNoOf(XmlNode abbr)
        {
            return Num(Child(abbr, "AbbrNo"));
        }

        /// <summary>The configuration reply: support and the number of entries the device holds.</summary>
        private string AddressConfiguration(string operation, string ns)
        {
            if (operation == "AppReqGetProgramKeyConfiguration")
            {
                return Ack(operation, ns, "<ProgramKeyInfo><Support>true</Support><MaxValue>" + Escape(GetSetting("ProgramKeyMax"))
                    + "</MaxValue><UserEdit>true</UserEdit></ProgramKeyInfo>");
            }
            return Ack(operation, ns, "<Abbr><Support>true</Support><MaxValue>" + Escape(GetSetting("AbbrMax")) + "</MaxValue><UserEdit>true</UserEdit></Abbr>"
                + "<GroupAbbr><Support>true</Support><MaxValue>" + Escape(GetSetting("GroupAbbrMax")) + "</MaxValue><UserEdit>true</UserEdit></GroupAbbr>");
        }

        /// <summary>Stores each Abbr the request carries; the reply names the number each got.</summary>
        private string SetAbbr(XmlDocument req, string ns, string operation)
        {
            if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            bool auto = Text(req, "Auto") == "true";
            bool overWrite = Text(req, "OverWrite") == "true";
            XmlDocument book = LoadAbbrBook();
            int max = Num(GetSetting("AbbrMax"));
            System.Text.StringBuilder numbers = new System.Text.StringBuilder();
            foreach (XmlNode abbr in req.SelectNodes("//*[local-name()='Abbr']"))
            {
                int no = AbbrNoOf(abbr);
                XmlNode old = FindAbbr(book, no);
                if (no == 0 && auto)
                {
                    HashSet<int> used = new HashSet<int>(book.DocumentElement.ChildNodes.Cast<XmlNode>().Select(AbbrNoOf));
                    no = Enumerable.Range(1, max).FirstOrDefault(n => !used.Contains(n));
                    old = null;
                }
                if (no < 1 || no > max)
                {
                    return Fault(ns, operation, "InvalidParameter", "No free or valid address number (1-" + max + ")");
                }
                if (old != null && !overWrite)
                {
                    return Fault(ns, operation, "AlreadyExist", "Address number " + no + " is already registered");
                }
                XmlElement entry = (XmlElement)book.ImportNode(abbr, true);
                XmlNode noNode = entry.SelectSingleNode("*[local-name()='AbbrNo']");
                if (noNode == null) noNode = entry.PrependChild(book.CreateElement("AbbrNo"));
                noNode.InnerText = no.ToString();
                if (old != null) book.DocumentElement.ReplaceChild(entry, old);
                else book.DocumentElement.AppendChild(entry);
                numbers.Append("<AbbrNo>" + no + "</AbbrNo>");
            }
            book.Save(AbbrFile);
            return Ack(operation, ns, numbers.ToString());
        }

        private static XmlNode FindAbbr(XmlDocument book, int no)
        {
            if (no == 0) return null;
            return book.DocumentElement.ChildNodes.Cast<XmlNode>().FirstOrDefault(n => AbbrNoOf(n) == no);
        }

        /// <summary>The entries in number order within OffsetRange Start/Length (all when no range is given).</summary>
        private string GetAbbr(XmlDocument req, string ns, string operation)
        {
            List<XmlNode> all = LoadAbbrBook().DocumentElement.ChildNodes.Cast<XmlNode>().OrderBy(AbbrNoOf).ToList();
            int start = Math.Max(1, Num(Text(req, "Start")));
            int length = Text(req, "Length") == null ? all.Count : Num(Text(req, "Length"));
            List<XmlNode> page = all.Skip(start - 1).Take(length).ToList();
            return Ack(operation, ns, "<AbbrList><ArraySize>" + page.Count + "</ArraySize>" + string.Concat(page.Select(n => n.OuterXml)) + "</AbbrList>");
        }

        /// <summary>Deletes the numbered entry, or every entry with AllItem true.</summary>
        private string DeleteAbbr(XmlDocument req, string ns, string operation)
        {
            if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            XmlDocument book = LoadAbbrBook();
            if (Text(req, "AllItem") == "true")
            {
                book.DocumentElement.RemoveAll();
            }
            else
            {
                int no = Num(Text(req, "AbbrNo"));
                XmlNode old = FindAbbr(book, no);
                if (old == null)
                {
                    return Fault(ns, operation, "NotFound", "Address number " + no + " is not registered");
                }
                book.DocumentElement.RemoveChild(old);
            }
            book.Save(AbbrFile);
            return Ack(operation, ns, "");
        }
    }
}
