// Part of the OpenAPISDK stand-in device: the device information a model reports about itself
// (AppReqGetDeviceInfo SupportFunction and Option, and the DeviceInfo package that OpenAPI 51.1 and
// later read instead), taken from the device's settings ("Support.<Function>", "true"/"false"), which
// a device's settings file may change per model.
using System.Collections.Generic;
using System.Text;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>The functions a SupportFunction reply names, in the order the device lists them.</summary>
        private static readonly string[] SupportFunctions =
        {
            "Copy", "Print", "Scan", "Fax", "Fax2", "Fax3", "Fax4", "SipAdapter", "Ifax", "IpAddressFax", "MultiLanSupport", "AllowIPFilterSetting",
        };

        /// <summary>
        /// Areas a new device answers from its settings until a Set stores them: the area key
        /// (subject-item), the element the reply carries and its fields, each read from setting
        /// "element.field". An area with no element answers with nothing (not installed).
        /// </summary>
        private static readonly Dictionary<string, KeyValuePair<string, string[]>> SettingAreas = new Dictionary<string, KeyValuePair<string, string[]>>
        {
            { "DevicePermanentSetting-Security", new KeyValuePair<string, string[]>("Security", new[] { "SecurityLevel", "HddOverwriteErase", "AdminSettingLevel", "PasswordAgreement" }) },
            { "DeviceInfoDetail-WebDav", new KeyValuePair<string, string[]>("WebDavSetting", new[] { "Enable" }) },
            { "DeviceInfoDetail-SystemConnection", new KeyValuePair<string, string[]>("SystemConnection", new[] { "PrefixSuffix", "MobilePrint" }) },
            { "DevicePermanentSetting-Tsi", new KeyValuePair<string, string[]>("TsiConfiguration", new string[0]) },
            { "DevicePermanentSetting-Fax", new KeyValuePair<string, string[]>("Fax", new string[0]) },
            { "DevicePermanentSetting-NetworkFax", new KeyValuePair<string, string[]>("", new string[0]) },
            { "DeviceInfoDetail-System", new KeyValuePair<string, string[]>("System", new[] { "ProductName", "Oem", "ExternalIfMode" }) },
            { "DeviceInfoDetail-Sensor", new KeyValuePair<string, string[]>("Sensor", new[] { "ColorSpace" }) },
            { "DevicePermanentSetting-System", new KeyValuePair<string, string[]>("System", new[] { "KeyMode" }) },
            { "LogStatus", new KeyValuePair<string, string[]>("LogStatus", new[] { "AuditLog" }) },
        };

        /// <summary>The reply content of a setting area listed in SettingAreas, or null for another area.</summary>
        private string SettingAreaXml(string key)
        {
            KeyValuePair<string, string[]> area;
            if (!SettingAreas.TryGetValue(key, out area)) return null;
            if (area.Key == "") return "";
            StringBuilder sb = new StringBuilder("<" + area.Key + ">");
            foreach (string f in area.Value)
            {
                sb.Append("<" + f + ">" + Escape(GetSetting(area.Key + "." + f)) + "</" + f + ">");
            }
            return sb.Append("</" + area.Key + ">").ToString();
        }

        private string SupportFunctionXml()
        {
            StringBuilder sb = new StringBuilder("<SupportFunction>");
            foreach (string f in SupportFunctions)
            {
                sb.Append("<" + f + ">" + Escape(GetSetting("Support." + f)) + "</" + f + ">");
            }
            return sb.Append("</SupportFunction>").ToString();
        }

        /// <summary>
        /// The DeviceInfo package (AppReqSyncGetPackageData): the "#DeviceInfo" section, a tab-separated
        /// line of column names and one line of the device's values, from the same settings the
        /// single-item replies give.
        /// </summary>
        private string DeviceInfoPackage()
        {
            string area = GetSetting("Info.MarketArea");
            string[][] columns =
            {
                new[] { "ProductName", GetSetting("System.ProductName") },
                new[] { "KeyMode", GetSetting("System.KeyMode") },
                new[] { "SupportScan", GetSetting("Support.Scan") },
                new[] { "SupportPrint", GetSetting("Support.Print") },
                new[] { "SupportCopy", GetSetting("Support.Copy") },
                new[] { "SupportFax", GetSetting("Support.Fax") },
                new[] { "SupportFax2", GetSetting("Support.Fax2") },
                new[] { "SupportSipAdapter", GetSetting("Support.SipAdapter") },
                new[] { "SupportIfax", GetSetting("Support.Ifax") },
                new[] { "SupportIpAddressFax", GetSetting("Support.IpAddressFax") },
                new[] { "HddExist", GetSetting("Option.HddInstalled") },
                new[] { "EnhancedSecurityMode", GetSetting("Security.SecurityLevel") == "High" ? "true" : "false" },
                new[] { "PasswordRules", GetSetting("Security.PasswordAgreement") },
                new[] { "Area", area == "NorthAmerica" ? "America" : area },
            };
            return OneRowSection("#DeviceInfo", columns);
        }

        /// <summary>A package section of one entry: the column names, then their values.</summary>
        private static string OneRowSection(string name, string[][] columns)
        {
            return name + "\r\n" + string.Join("\t", System.Array.ConvertAll(columns, c => c[0])) + "\r\n"
                + string.Join("\t", System.Array.ConvertAll(columns, c => c[1])) + "\r\n@End\r\n";
        }

        /// <summary>The options installed in the device (AppReqGetDeviceInfo Option).</summary>
        private string OptionXml()
        {
            return "<Option><Hdd><Installed>" + Escape(GetSetting("Option.HddInstalled")) + "</Installed></Hdd><CardAuthenticationDevice>"
                + Escape(GetSetting("Option.CardAuthenticationDevice")) + "</CardAuthenticationDevice><BiometricAuthenticationDevice>"
                + Escape(GetSetting("Option.BiometricAuthenticationDevice")) + "</BiometricAuthenticationDevice></Option>";
        }
    }
}
