// Part of the OpenAPISDK stand-in device: the device's clock and its date/time setting (the
// DevicePermanentSetting item "DateTime"). The clock runs as this machine's UTC time plus the
// device's time zone plus the offset the last date/time write left; a read answers the clock's
// present reading with the kept time zone and summer-time setting.
using System;
using System.Globalization;
using System.IO;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        private string SummerTimeFile { get { return Path.Combine(Folder, "datetime-summertime.xml"); } }

        /// <summary>Minutes the device's time zone lies from UTC.</summary>
        private int ZoneMinutes()
        {
            int m = Num(GetSetting("GmtHour")) * 60 + Num(GetSetting("GmtMinute"));
            return GetSetting("GmtDirection") == "Minus" ? -m : m;
        }

        /// <summary>The device's local time now.</summary>
        public DateTime Clock()
        {
            double offset;
            double.TryParse(GetSetting("ClockOffsetMinutes"), NumberStyles.Float, CultureInfo.InvariantCulture, out offset);
            return DateTime.UtcNow.AddMinutes(ZoneMinutes() + offset);
        }

        /// <summary>The DateTime element a read answers.</summary>
        private string DateTimeGet()
        {
            DateTime now = Clock();
            string summer = File.Exists(SummerTimeFile) ? File.ReadAllText(SummerTimeFile) : "<SummerTime><Enable>false</Enable><Value>60</Value></SummerTime>";
            return "<DateTime><ComDateTime><TimeZone2><Minute>" + Escape(GetSetting("GmtMinute")) + "</Minute><GmtDirection>" + Escape(GetSetting("GmtDirection"))
                + "</GmtDirection><Hour>" + Escape(GetSetting("GmtHour")) + "</Hour></TimeZone2><Year>" + now.Year + "</Year><Month>" + now.Month
                + "</Month><Day>" + now.Day + "</Day><Hour>" + now.Hour + "</Hour><Minute>" + now.Minute + "</Minute></ComDateTime>" + summer + "</DateTime>";
        }

        /// <summary>
        /// Takes what a date/time write carries: a time zone sets the zone, a date and time sets the
        /// clock, a summer-time element replaces the kept one. Empty fields leave the value as it is.
        /// </summary>
        private void DateTimeSet(XmlDocument req)
        {
            XmlNode zone = req.SelectSingleNode("//*[local-name()='DateTime']/*[local-name()='ComDateTime']/*[local-name()='TimeZone2']");
            if (zone != null && Child(zone, "GmtDirection") != "")
            {
                SetSetting("GmtDirection", Child(zone, "GmtDirection"));
                SetSetting("GmtHour", Num(Child(zone, "Hour")).ToString());
                SetSetting("GmtMinute", Num(Child(zone, "Minute")).ToString());
            }
            XmlNode dt = req.SelectSingleNode("//*[local-name()='DateTime']/*[local-name()='ComDateTime']");
            if (dt != null && Child(dt, "Year") != "")
            {
                DateTime given = new DateTime(Num(Child(dt, "Year")), Num(Child(dt, "Month")), Num(Child(dt, "Day")), Num(Child(dt, "Hour")), Num(Child(dt, "Minute")), 0);
                DateTime zoneNow = DateTime.UtcNow.AddMinutes(ZoneMinutes());
                // Kept to the second, so the clock reads the given minute right after the write.
                SetSetting("ClockOffsetMinutes", (given - zoneNow).TotalMinutes.ToString("R", CultureInfo.InvariantCulture));
            }
            XmlNode summer = req.SelectSingleNode("//*[local-name()='DateTime']/*[local-name()='SummerTime']");
            if (summer != null && Child(summer, "Enable") != "")
            {
                File.WriteAllText(SummerTimeFile, summer.OuterXml);
            }
            Save();
        }

        private static string Child(XmlNode parent, string name)
        {
            XmlNode n = parent.SelectSingleNode("*[local-name()='" + name + "']");
            return n == null ? "" : n.InnerText.Trim();
        }

        private static int Num(string s)
        {
            int v;
            return int.TryParse(s, NumberStyles.Integer, CultureInfo.InvariantCulture, out v) ? v : 0;
        }
    }
}
