// Part of the OpenAPISDK stand-in device: answers the OpenAPI operations. Replies are SOAP envelopes
// whose body element is in the message namespace and whose children are unqualified; an Ack carries
// ResultInfo/Result "Success", a failure is a SOAP Fault with detail/m:Result.
using System;
using System.IO;
using System.Linq;
using System.Xml;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>Answers one operation with an Ack reply or a Fault.</summary>
        public string Handle(string operation, string body, string attachFile, bool attachOutput, ExVersion version)
        {
            string ns = string.Format("http://www.dradevio.com/service/OpenAPI-{0}-{1}", GetSetting("Major"), GetSetting("Minor"));
            XmlDocument req = new XmlDocument();
            try
            {
                req.LoadXml(body);
            }
            catch (XmlException ex)
            {
                return Fault(ns, operation, "InvalidMessage", ex.Message);
            }

            if (operation == "AppReqLogin")
            {
                return Login(req, ns);
            }
            // What the device can authenticate is told without a login.
            if (operation == "AppReqGetAuthCapability")
            {
                return Ack(operation, ns, AuthCapabilityXml());
            }
            // Every other operation needs the key of the current login.
            string authKey = Text(req, "AuthKey");
            if (string.IsNullOrEmpty(authKey) || Array.IndexOf(GetSetting("AuthKey").Split(' '), authKey) < 0)
            {
                return Fault(ns, operation, "AuthenticationError", "Not logged in or the login has expired");
            }
            switch (operation)
            {
                case "AppReqLogout":
                    SetSetting("AuthKey", (" " + GetSetting("AuthKey") + " ").Replace(" " + authKey + " ", " ").Trim());
                    // A lock lasts as long as the login that took it (the library leaves an OpenAPI 51.1+ maintenance lock to its logout).
                    if (GetSetting("Locked") == "true" && GetSetting("LockOwner") == authKey)
                    {
                        SetSetting("Locked", "false");
                        SetSetting("LockKey", "");
                    }
                    Save();
                    return Ack(operation, ns, "");
                case "AppReqEnterDeviceLock":
                    return EnterLock(ns, operation, authKey);
                case "AppReqExitDeviceLock":
                    return ExitLock(req, ns, operation);
                case "AppReqSetPackageData":
                case "AppReqSyncSetPackageData":
                    return SetPackageData(req, ns, operation, attachFile);
                case "AppReqSyncGetPackageData":
                    return GetPackageData(req, ns, operation, attachFile);
                case "AppReqSetConfigFile":
                    return SetConfigFile(req, ns, operation, attachFile);
                case "AppReqGetConfigFile":
                    return GetConfigFile(ns, operation, attachFile);
                case "AppReqGetAbbrConfiguration":
                case "AppReqGetProgramKeyConfiguration":
                    return AddressConfiguration(operation, ns);
                case "AppReqSetAbbr":
                case "AppReqSetAbbrList":
                    return SetAbbr(req, ns, operation);
                case "AppReqGetAbbr":
                    return GetAbbr(req, ns, operation);
                case "AppReqDeleteAbbr":
                    return DeleteAbbr(req, ns, operation);
                case "AppReqSetExternalCertificate":
                    return SetExternalCertificate(req, ns, operation, attachFile);
                case "AppReqDeleteExternalCertificate":
                    return DeleteExternalCertificate(req, ns, operation);
                case "AppReqGetExternalCertificateInfo":
                    return GetExternalCertificateInfo(req, ns, operation);
                default:
                    string verb;
                    CEntryList list = EntryListOf(operation, out verb);
                    if (list != null)
                    {
                        return EntryListOperation(list, verb, req, ns, operation);
                    }
                    if (operation.StartsWith("AppReqSet") || operation.StartsWith("AppReqGet"))
                    {
                        return Setting(req, ns, operation);
                    }
                    return Fault(ns, operation, "NotSupported", "The device does not support " + operation);
            }
        }

        /// <summary>
        /// Settings and information kept as XML per area (the operation's subject and its
        /// RequestItem): a Set stores what the request carries besides OperatorInfo, RequestItem
        /// and LockKey; a Get returns what the last Set stored, or, where nothing was set yet, what
        /// the device's settings give (date/time from its clock, support functions, options, VLAN,
        /// the areas in SettingAreas, "Info.<item>" values), else an empty element named after the item.
        /// </summary>
        private string Setting(XmlDocument req, string ns, string operation)
        {
            bool isSet = operation.StartsWith("AppReqSet");
            string subject = operation.Substring("AppReqSet".Length);
            string item = Text(req, "RequestItem");
            string key = subject + (string.IsNullOrEmpty(item) ? "" : "-" + item);
            string file = Path.Combine(Folder, "setting-" + key + ".xml");
            if (isSet)
            {
                if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
                {
                    return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
                }
                System.Text.StringBuilder sb = new System.Text.StringBuilder();
                foreach (XmlNode n in req.DocumentElement.ChildNodes)
                {
                    if (n.LocalName == "OperatorInfo" || n.LocalName == "RequestItem" || n.LocalName == "LockKey") continue;
                    sb.Append(n.OuterXml);
                }
                if (key == "DevicePermanentSetting-DateTime") DateTimeSet(req);
                else if (key == "DevicePermanentSetting-Authentication") StoreAuthSetting(sb.ToString());
                else File.WriteAllText(file, sb.ToString());
                return Ack(operation, ns, "");
            }
            if (key == "DevicePermanentSetting-DateTime") return Ack(operation, ns, DateTimeGet());
            if (key == "DeviceInfo-SupportFunction") return Ack(operation, ns, SupportFunctionXml());
            if (key == "SupportMessage") return Ack(operation, ns, SupportMessageXml());
            if (key == "DevicePermanentSetting-Authentication" && !File.Exists(file)) return Ack(operation, ns, DefaultAuthSettingXml());
            if (key == "DevicePermanentSetting-AuthDevice" && !File.Exists(file)) return Ack(operation, ns, DefaultAuthDeviceXml());
            if (key == "DeviceInfo-Option") return Ack(operation, ns, OptionXml());
            if (key == "DeviceInfoDetail-VLAN" && !File.Exists(file))
            {
                // A model without VLAN answers that it does not know the item.
                if (GetSetting("VLANSupport") != "true") return Fault(ns, operation, "NotSupported", "The device does not support VLAN");
                return Ack(operation, ns, "<VLAN><UsageSettings>" + Escape(GetSetting("VLANEnable")) + "</UsageSettings></VLAN>");
            }
            if (!File.Exists(file) && SettingAreaXml(key) != null) return Ack(operation, ns, SettingAreaXml(key));
            // A single value the device keeps as setting "Info.<item>" (e.g. its market area).
            if (!File.Exists(file) && !string.IsNullOrEmpty(item) && GetSetting("Info." + item) != "")
            {
                return Ack(operation, ns, "<" + item + ">" + Escape(GetSetting("Info." + item)) + "</" + item + ">");
            }
            string stored = File.Exists(file) ? File.ReadAllText(file) : "<" + (string.IsNullOrEmpty(item) ? subject : item) + "/>";
            return Ack(operation, ns, stored);
        }

        /// <summary>Stores a written authentication setting (a Set's or a package's) as KeepHeldValues and OwnMode leave it.</summary>
        private void StoreAuthSetting(string sent)
        {
            string file = Path.Combine(Folder, "setting-DevicePermanentSetting-Authentication.xml");
            File.WriteAllText(file, OwnMode(KeepHeldValues(sent, File.Exists(file) ? File.ReadAllText(file) : DefaultAuthSettingXml())));
        }

        /// <summary>
        /// The authentication setting a Set leaves the device with: the values it carries, and the
        /// device's own value for each one it leaves out or empty (a device never holds an empty
        /// function limit or authentication type, which its Get always answers).
        /// </summary>
        private static string KeepHeldValues(string sent, string held)
        {
            XmlDocument now = new XmlDocument(), before = new XmlDocument();
            now.LoadXml("<Area>" + sent + "</Area>");
            before.LoadXml("<Area>" + held + "</Area>");
            foreach (XmlElement leaf in before.SelectNodes("//*[not(*)][normalize-space()!='']"))
            {
                XmlElement at = now.DocumentElement;
                System.Collections.Generic.Stack<XmlElement> path = new System.Collections.Generic.Stack<XmlElement>();
                for (XmlElement e = leaf; e != before.DocumentElement; e = (XmlElement)e.ParentNode) path.Push(e);
                foreach (XmlElement e in path)
                {
                    int nth = e.ParentNode.ChildNodes.Cast<XmlNode>().Where(n => n.LocalName == e.LocalName).ToList().IndexOf(e);
                    XmlElement[] same = at.ChildNodes.OfType<XmlElement>().Where(n => n.LocalName == e.LocalName).ToArray();
                    at = nth < same.Length ? same[nth] : (XmlElement)at.AppendChild(now.CreateElement(e.LocalName));
                }
                if (!at.ChildNodes.OfType<XmlElement>().Any() && at.InnerText.Trim() == "") at.InnerText = leaf.InnerText;
            }
            return now.DocumentElement.InnerXml;
        }

        /// <summary>
        /// The device's simple authentication mode is its own (setting "Auth.SimpleAuthenticateMode"): a
        /// write does not change it (the library refuses a target in another mode rather than switching it).
        /// </summary>
        private string OwnMode(string setting)
        {
            XmlDocument doc = new XmlDocument();
            doc.LoadXml("<Area>" + setting + "</Area>");
            foreach (XmlNode mode in doc.SelectNodes("/Area/AuthSetting/SimpleAuthenticateMode")) mode.InnerText = GetSetting("Auth.SimpleAuthenticateMode");
            return doc.DocumentElement.InnerXml;
        }

        /// <summary>An Ack reply: the body element named after the request, with Result "Success".</summary>
        public static string Ack(string operation, string ns, string inner)
        {
            string res = operation.Replace("AppReq", "AppRes");
            return Envelope("<m:" + res + " xmlns:m=\"" + ns + "\"><ResultInfo><Result>Success</Result></ResultInfo>" + inner + "</m:" + res + ">");
        }

        /// <summary>A SOAP fault naming the failed request and the reason.</summary>
        public static string Fault(string ns, string operation, string code, string text)
        {
            return Envelope("<SOAP-ENV:Fault><faultcode>SOAP-ENV:Client</faultcode><faultstring>" + Escape(code)
                + "</faultstring><detail><m:Result xmlns:m=\"" + ns + "\"><ResultInfo>" + Escape(code) + "</ResultInfo><FaultRequest>"
                + Escape(operation) + "</FaultRequest><ErrorDetails>" + Escape(text) + "</ErrorDetails><ErrorDescription>"
                + Escape(text) + "</ErrorDescription></m:Result></detail></SOAP-ENV:Fault>");
        }

        private string Login(XmlDocument req, string ns)
        {
            string password = Text(req, "Password");
            if (password != GetSetting("AdminPassword"))
            {
                return Fault(ns, "AppReqLogin", "AuthenticationError", "Wrong administrator password");
            }
            string key = Guid.NewGuid().ToString("N");
            // Each login holds its own key until it logs out.
            SetSetting("AuthKey", (GetSetting("AuthKey") + " " + key).Trim());
            Save();
            return Ack("AppReqLogin", ns, "<AuthKey>" + key + "</AuthKey>");
        }

        /// <summary>Locks the device for this login; a device locked by someone else refuses.</summary>
        private string EnterLock(string ns, string operation, string authKey)
        {
            if (GetSetting("Locked") == "true")
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            string lockKey = Guid.NewGuid().ToString("N");
            SetSetting("Locked", "true");
            SetSetting("LockKey", lockKey);
            SetSetting("LockOwner", authKey);
            Save();
            return Ack(operation, ns, "<LockKey>" + lockKey + "</LockKey>");
        }

        private string ExitLock(XmlDocument req, string ns, string operation)
        {
            if (GetSetting("Locked") != "true" || Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "LockKeyError", "The lock key does not hold the device lock");
            }
            SetSetting("Locked", "false");
            SetSetting("LockKey", "");
            Save();
            return Ack(operation, ns, "");
        }

        private string PackageFile(string item)
        {
            return Path.Combine(Folder, "package-" + item + ".csv");
        }

        /// <summary>
        /// Keeps the package data (the attached CSV) under its request item and takes a list's entries
        /// into the list; a write needs the device lock when the device is locked. The asynchronous form is taken into the device's
        /// lists at its start request and reports through the registered callbacks (PackageArea).
        /// </summary>
        private string SetPackageData(XmlDocument req, string ns, string operation, string attachFile)
        {
            if (GetSetting("Locked") == "true" && Text(req, "LockKey") != GetSetting("LockKey"))
            {
                return Fault(ns, operation, "DeviceLocked", "The device is locked by another operation");
            }
            string item = Text(req, "RequestItem");
            if (string.IsNullOrEmpty(item) || attachFile == null || !File.Exists(attachFile))
            {
                return Fault(ns, operation, "InvalidParameter", "RequestItem and the package file are required");
            }
            if (operation == "AppReqSetPackageData")
            {
                return SetPackageDataAsync(req, ns, operation, item, attachFile);
            }
            string op = Text(req, "Operation") ?? "Add";
            string target = PackageFile(item);
            if (op == "Delete")
            {
                if (File.Exists(target)) File.Delete(target);
            }
            else
            {
                File.Copy(attachFile, target, true);
                if (item == "DateTimeSetting") TakeDatePackage(File.ReadAllLines(attachFile));
            }
            // A list's entries are taken at once (added, changed or, for Delete, removed).
            TakePackage(item, op, File.ReadAllLines(attachFile));
            return Ack(operation, ns, "<RequestItem>" + Escape(item) + "</RequestItem>");
        }

        /// <summary>Writes the package data of the request item to the attachment file: the one the device builds, else the stored package (an item never written gives an empty list).</summary>
        private string GetPackageData(XmlDocument req, string ns, string operation, string attachFile)
        {
            string item = Text(req, "RequestItem");
            if (string.IsNullOrEmpty(item))
            {
                return Fault(ns, operation, "InvalidParameter", "RequestItem is required");
            }
            string source = PackageFile(item);
            if (attachFile != null)
            {
                // The packages a device builds from its information, settings and lists (PackageReadArea); others as written.
                string built = ReadPackage(item);
                if (built != null) File.WriteAllText(attachFile, built, new System.Text.UTF8Encoding(false));
                else if (File.Exists(source)) File.Copy(source, attachFile, true);
                else File.WriteAllText(attachFile, "@End" + Environment.NewLine);
            }
            return Ack(operation, ns, "<RequestItem>" + Escape(item) + "</RequestItem>");
        }

        public static string Text(XmlDocument doc, string localName)
        {
            XmlNode n = doc.SelectSingleNode("//*[local-name()='" + localName + "']");
            return n == null ? null : n.InnerText;
        }
    }
}
