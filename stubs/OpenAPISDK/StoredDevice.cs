// The device behind the OpenAPISDK stand-in: each device address has a folder under the device
// folder (environment variable DRADEVIO_DEVICE_FOLDER, default "devices" beside the running program)
// holding its settings and data, so that what one run writes a later run reads. A device seen for
// the first time starts from defaults.
using System;
using System.Collections.Generic;
using System.IO;
using System.Text;
using System.Xml;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        public const string SoapEnv = "http://schemas.xmlsoap.org/soap/envelope/";

        private readonly string myFolder;
        private readonly XmlDocument mySettings = new XmlDocument();

        /// <summary>The folder that holds every device's folder.</summary>
        public static string DeviceRoot
        {
            get
            {
                string f = Environment.GetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER");
                if (string.IsNullOrEmpty(f))
                {
                    f = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "devices");
                }
                return f;
            }
        }

        /// <summary>The device at the address, created with default settings when first seen.</summary>
        public static CStoredDevice Find(string address)
        {
            if (string.IsNullOrEmpty(address)) return null;
            return new CStoredDevice(address);
        }

        private CStoredDevice(string address)
        {
            Address = address;
            string safe = address.Replace(':', '_').Replace('/', '_').Replace('\\', '_');
            myFolder = Path.Combine(DeviceRoot, safe);
            Directory.CreateDirectory(myFolder);
            string file = Path.Combine(myFolder, "device.xml");
            if (File.Exists(file))
            {
                mySettings.Load(file);
            }
            else
            {
                mySettings.LoadXml("<Device/>");
                foreach (KeyValuePair<string, string> kv in Defaults)
                {
                    SetSetting(kv.Key, kv.Value);
                }
                Save();
            }
        }

        public string Address { get; private set; }

        public string Folder { get { return myFolder; } }

        /// <summary>Settings of a new device.</summary>
        public static readonly Dictionary<string, string> Defaults = new Dictionary<string, string>
        {
            { "Major", "6" },
            { "Minor", "9" },
            { "Ssl", "false" },
            { "PortNo", "50001" },
            { "AdminPassword", "12345678" },
            { "SysObjectId", "1.3.6.1.4.1.18334.1.1.1.2.1.169.2.1" },
            { "VLANSupport", "false" },
            { "VLANEnable", "false" },
            { "Locked", "false" },
            { "LockKey", "" },
            { "AuthKey", "" },
            { "GmtDirection", "Plus" },
            { "GmtHour", "0" },
            { "GmtMinute", "0" },
            { "ClockOffsetMinutes", "0" },
            { "AbbrMax", "2000" },
            { "GroupAbbrMax", "100" },
            { "ProgramKeyMax", "400" },
            { "Support.Copy", "true" },
            { "Support.Print", "true" },
            { "Support.Scan", "true" },
            { "Support.Fax", "true" },
            { "Support.Fax2", "false" },
            { "Support.Fax3", "false" },
            { "Support.Fax4", "false" },
            { "Support.SipAdapter", "false" },
            { "Support.Ifax", "false" },
            { "Support.IpAddressFax", "false" },
            { "Support.MultiLanSupport", "false" },
            { "Support.AllowIPFilterSetting", "true" },
            { "Info.MarketArea", "Japan" },
            { "Security.SecurityLevel", "Low" },
            { "Security.HddOverwriteErase", "None" },
            { "Security.AdminSettingLevel", "Standard" },
            { "Security.PasswordAgreement", "false" },
            { "WebDavSetting.Enable", "false" },
            { "SystemConnection.PrefixSuffix", "false" },
            { "SystemConnection.MobilePrint", "false" },
            { "Option.HddInstalled", "true" },
            { "Option.CardAuthenticationDevice", "None" },
            { "Option.BiometricAuthenticationDevice", "None" },
            { "ApiList", DefaultApiList },
            { "System.ProductName", "MFP" },
            { "System.Oem", "false" },
            { "System.ExternalIfMode", "Off" },
            { "System.KeyMode", "Standard" },
            { "Sensor.ColorSpace", "Color" },
            { "LogStatus.AuditLog", "Normal" },
            { "Auth.MaxEntry", "1000" },
            { "Auth.MaxEntryNW2", "1000" },
            { "Auth.AuthType", "None" },
            { "Auth.TrackType", "None" },
            { "Auth.SimpleAuthenticateMode", "Local" },
            { "Auth.FunctionLimit", "On" },
            { "Auth.DeviceAuthMethod", "None" },
        };

        public string GetSetting(string name)
        {
            XmlElement e = mySettings.DocumentElement[name];
            if (e != null) return e.InnerText;
            string d;
            return Defaults.TryGetValue(name, out d) ? d : "";
        }

        public void SetSetting(string name, string value)
        {
            XmlElement e = mySettings.DocumentElement[name];
            if (e == null)
            {
                e = mySettings.CreateElement(name);
                mySettings.DocumentElement.AppendChild(e);
            }
            e.InnerText = value ?? "";
        }

        public void Save()
        {
            mySettings.Save(Path.Combine(myFolder, "device.xml"));
        }

        /// <summary>The device description the discovery request reads.</summary>
        public XmlDocument GetDescription()
        {
            XmlDocument doc = new XmlDocument();
            doc.LoadXml(string.Format(
                "<Configuration><Version><Major>{0}</Major><Minor>{1}</Minor></Version>" +
                "<OpenApiConfiguration><Ssl>{2}</Ssl><PortNo>{3}</PortNo></OpenApiConfiguration></Configuration>",
                GetSetting("Major"), GetSetting("Minor"), GetSetting("Ssl"), GetSetting("PortNo")));
            return doc;
        }

        /// <summary>A SOAP reply holding the body element.</summary>
        public static string Envelope(string bodyXml)
        {
            return "<?xml version=\"1.0\" encoding=\"utf-8\"?><SOAP-ENV:Envelope xmlns:SOAP-ENV=\"" + SoapEnv + "\"><SOAP-ENV:Body>"
                + bodyXml + "</SOAP-ENV:Body></SOAP-ENV:Envelope>";
        }

        public static string Escape(string s)
        {
            return System.Security.SecurityElement.Escape(s ?? "");
        }
    }
}
