// Part of the OpenAPISDK stand-in device: the package data that OpenAPI 51.1 and later read
// (AppReqSyncGetPackageData) in place of the single-item requests. Each package is one section
// ("#<name>", a tab-separated line of column names, one line per entry, "@End") built from the same
// stored data the single-item replies answer from: the device information, clock and settings, the
// address book and the numbered lists. A column is named after the value's element (an entry's first value
// of a name is taken), or as the library's reader names it (NamedColumns). A written date package ("#Date",
// the same columns) sets the clock.
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using System.Xml;

namespace DRADEVIO.OpenAPISDK.Device
{
    public partial class CStoredDevice
    {
        /// <summary>
        /// The columns the library's package readers read under another name than their value's element, each
        /// "column=path of the element in an entry" (program keys also take the address-book columns).
        /// </summary>
        private static readonly Dictionary<string, string> NamedColumns = new Dictionary<string, string>
        {
            { "#Abbr", "SendMode=SendConfiguration/AddressInfo/SendMode UseReferLicence=ReferLicence/UseReferLicence "
                + "ReferPossibleLevel=ReferLicence/ReferPossibleLevel ReferGroupNo=ReferLicence/ReferGroupNo "
                + "EMailTo=SendConfiguration/AddressInfo/EmailMode/ToInfo FTPUser=SendConfiguration/AddressInfo/FtpServerMode/User "
                + "FTPPassword=SendConfiguration/AddressInfo/FtpServerMode/Password FTPFolder=SendConfiguration/AddressInfo/FtpServerMode/Folder "
                + "FTPAddress=SendConfiguration/AddressInfo/FtpServerMode/Address FTPPortNo=SendConfiguration/AddressInfo/FtpServerMode/PortNo "
                + "FTPProxy=SendConfiguration/AddressInfo/FtpServerMode/Proxy FTPAnonymous=SendConfiguration/AddressInfo/FtpServerMode/Anonymous "
                + "FTPPassive=SendConfiguration/AddressInfo/FtpServerMode/Passive IPFaxT38LineSetting=SendConfiguration/AddressInfo/IPFaxT38/LineSetting "
                + "IPFaxT38TransmissionMethod=SendConfiguration/AddressInfo/IPFaxT38/TransmissionMethod "
                + "IPFaxT38IPAddressURI=SendConfiguration/AddressInfo/IPFaxT38/DirectMethod/IPAddressURI "
                + "IPFaxT38PortNumber=SendConfiguration/AddressInfo/IPFaxT38/DirectMethod/PortNumber "
                + "IPFaxT38SipUserName=SendConfiguration/AddressInfo/IPFaxT38/SipServerMethod/SipUserName "
                + "IPFaxT38ConnectionMode=SendConfiguration/AddressInfo/IPFaxT38/ConnectionMode SMBHost=SendConfiguration/AddressInfo/SmbMode/Host "
                + "SMBUser=SendConfiguration/AddressInfo/SmbMode/User SMBPassword=SendConfiguration/AddressInfo/SmbMode/Password "
                + "SMBFolder=SendConfiguration/AddressInfo/SmbMode/Folder BoxName=SendConfiguration/AddressInfo/BoxMode/Name "
                + "BoxID=SendConfiguration/AddressInfo/BoxMode/BoxID FaxPhoneNumber=SendConfiguration/AddressInfo/FaxMode/PhoneNumber "
                + "IfaxTo=SendConfiguration/AddressInfo/IfaxMode/ToInfo SipFaxPhoneNumber=SendConfiguration/AddressInfo/SipFaxMode/PhoneNumber "
                + "IPAddressFaxHost=SendConfiguration/AddressInfo/IPAddressFaxMode/Host "
                + "IPAddressFaxPortNo=SendConfiguration/AddressInfo/IPAddressFaxMode/PortNo SmimeData=SendConfiguration/AddressInfo/SmimeData "
                + "FaxCapability=FaxConfiguration/FaxCommonMode/FaxCapability FaxCommLineAuto=FaxConfiguration/FaxCommonMode/CommLine/AutoInfo "
                + "FaxCommLineLine=FaxConfiguration/FaxCommonMode/CommLine/CommLine FaxOverseas=FaxConfiguration/FaxCommonMode/Overseas "
                + "FaxECM=FaxConfiguration/FaxCommonMode/Ecm FaxV34Modem=FaxConfiguration/FaxCommonMode/V34Modem FaxCheck=FaxConfiguration/FaxCommonMode/Check "
                + "NetworkFaxModel=FaxConfiguration/NetworkFaxMode/Model IfaxCapability=FaxConfiguration/IfaxMode/Capability/IfaxCapability "
                + "Resol200_100=FaxConfiguration/IfaxMode/Capability/ResolutionCapability/Resol200_100 "
                + "Resol200_200=FaxConfiguration/IfaxMode/Capability/ResolutionCapability/Resol200_200 "
                + "Resol400_400=FaxConfiguration/IfaxMode/Capability/ResolutionCapability/Resol400_400 "
                + "Resol600_600=FaxConfiguration/IfaxMode/Capability/ResolutionCapability/Resol600_600 "
                + "FaxOriginalWidth1=FaxConfiguration/IfaxMode/Capability/PaperCapability/FaxOriginalWidth1 "
                + "FaxOriginalWidth2=FaxConfiguration/IfaxMode/Capability/PaperCapability/FaxOriginalWidth2 "
                + "FaxOriginalWidth3=FaxConfiguration/IfaxMode/Capability/PaperCapability/FaxOriginalWidth3 "
                + "Compression_Mh=FaxConfiguration/IfaxMode/Capability/Compression/Mh Compression_Mr=FaxConfiguration/IfaxMode/Capability/Compression/Mr "
                + "Compression_Mmr=FaxConfiguration/IfaxMode/Capability/Compression/Mmr WebDavUser=SendConfiguration/AddressInfo/WebDavMode/User "
                + "WebDavPassword=SendConfiguration/AddressInfo/WebDavMode/Password WebDavFolder=SendConfiguration/AddressInfo/WebDavMode/Folder "
                + "WebDavAddress=SendConfiguration/AddressInfo/WebDavMode/Address WebDavPortNo=SendConfiguration/AddressInfo/WebDavMode/PortNo "
                + "WebDavProxy=SendConfiguration/AddressInfo/WebDavMode/Proxy WebDavSsl=SendConfiguration/AddressInfo/WebDavMode/Ssl "
                + "ImageType=SendConfiguration/AddressInfo/ImageType IconID=SendConfiguration/AddressInfo/IconID "
                + "Compression_JpegColor=FaxConfiguration/IfaxMode/Capability/Compression/JpegColor "
                + "Compression_JpegGray=FaxConfiguration/IfaxMode/Capability/Compression/JpegGray" },
            { "#Group", "GroupNo=GroupAbbrNo UseReferLicence=ReferLicence/UseReferLicence ReferGroupNo=ReferLicence/ReferGroupNo "
                + "ReferPossibleLevel=ReferLicence/ReferPossibleLevel" },
            { "#Program", "ProgramKeyNo=KeyNo SendGroup=SendConfiguration/SendGroup AbbrNo=SendConfiguration/AddressInfo/AbbrNo "
                + "GroupAbbrNo=SendConfiguration/AddressInfo/GroupAbbrNo JobName=JobCommonConfiguration/JobInfo/JobName "
                + "ColorInfoAuto=JobCommonConfiguration/ColorInfo/AutoInfo ColorInfoMode=JobCommonConfiguration/ColorInfo/Mode "
                + "AutoExpo=JobCommonConfiguration/ImageAdjust/AutoExpo Density=JobCommonConfiguration/ImageAdjust/Density "
                + "BackGroundDensity=JobCommonConfiguration/ImageAdjust/BackGroundDensity DuplexMode=ScanConfiguration/DuplexMode "
                + "CoverAndDuplex=ScanConfiguration/CoverAndDuplex DividedReading=ScanConfiguration/DividedReading Thick=ScanConfiguration/Thick "
                + "NoImageAreaErase=ScanConfiguration/NoImageAreaErase DoneStamp=ScanConfiguration/DoneStamp "
                + "OriginalOrientation=ScanConfiguration/OriginalOrientation/Direction OriginalImage=ScanConfiguration/OriginalImage/Type "
                + "OriginalSize_Auto=ScanConfiguration/OriginalSize/AutoInfo OriginalSize_SizeCode=ScanConfiguration/OriginalSize/SizeCode "
                + "OriginalSize_Dimension_X=ScanConfiguration/OriginalSize/Dimension/X OriginalSize_Dimension_Y=ScanConfiguration/OriginalSize/Dimension/Y "
                + "OriginalSize_FeedDirection=ScanConfiguration/OriginalSize/FeedDirection SpecialOriginModeType=ScanConfiguration/SpecialOriginModeType "
                + "Resolution=ScanConfiguration/Resolution/Type FileFormat=ScanConfiguration/FileFormat PdfMergeType=ScanConfiguration/PdfMergeType "
                + "OutputPageMode=ScanConfiguration/OutputPageMode Zoom_Auto=ScanConfiguration/Zoom/AutoInfo Zoom_X=ScanConfiguration/Zoom/XYZoom/X "
                + "Zoom_Y=ScanConfiguration/Zoom/XYZoom/Y OriginalErase_FrameErase=ScanConfiguration/OriginalErase/FrameErase "
                + "OriginalErase_Center=ScanConfiguration/OriginalErase/Center OriginalErase_Top=ScanConfiguration/OriginalErase/Top "
                + "OriginalErase_Bottom=ScanConfiguration/OriginalErase/Bottom OriginalErase_Right=ScanConfiguration/OriginalErase/Right "
                + "OriginalErase_Left=ScanConfiguration/OriginalErase/Left Bind_Auto=ScanConfiguration/Bind/AutoInfo "
                + "Bind_Direction=ScanConfiguration/Bind/Direction BookCopy_Enable=ScanConfiguration/BookCopy/Enable "
                + "BookCopy_BookCopyType=ScanConfiguration/BookCopy/BookCopyType Stamp_Enable=PrintConfiguration/TextPrintInfo/Stamp/Enable "
                + "DateStamp_Enable=PrintConfiguration/TextPrintInfo/DateStamp/Enable "
                + "HeaderFooterStamp_Enable=PrintConfiguration/TextPrintInfo/HeaderFooterStamp/Enable "
                + "Notification=SendConfiguration/NotificationMode/Notification EmailModeTo=SendConfiguration/NotificationMode/EmailMode/ToInfo "
                + "EmailInfoSubjectNo=SendConfiguration/EmailInfo/SubjectNo EmailInfoContentsNo=SendConfiguration/EmailInfo/ContentsNo "
                + "Fcode=FaxConfiguration/FaxSendMode/FCode TxSUB=FaxConfiguration/FaxSendMode/TxSUB PasswordSend=FaxConfiguration/FaxSendMode/PasswordSend "
                + "TxPWD=FaxConfiguration/FaxSendMode/TxPWD Timer_Enable=FaxConfiguration/FaxSendMode/Timer/Enable "
                + "TimeAccessValue_Hour=FaxConfiguration/FaxSendMode/Timer/TimeAccessValue/Hour "
                + "TimeAccessValue_Minute=FaxConfiguration/FaxSendMode/Timer/TimeAccessValue/Minute Sharpness=JobCommonConfiguration/ImageAdjust/Sharpness" },
            { "#UserAuth", "EnablePrint=FunctionLimit/EnablePrint EnablePrintSend=FunctionLimit/EnablePrintSend EnableScan=FunctionLimit/EnableScan "
                + "EnableCopy=FunctionLimit/EnableCopy EnableFaxSend=FunctionLimit/EnableFaxSend EnableBox=FunctionLimit/EnableBox "
                + "BoxNumberLimitOn=BoxNumberLimit/LimitOn BoxNumberLimit=BoxNumberLimit/Limit TotalPrintLimitOn=TotalPrint/LimitOn "
                + "TotalPrintLimit=TotalPrint/Limit BwPrintLimitOn=BwPrint/LimitOn BwPrintPrint=BwPrint/Print BwPrintLimit=BwPrint/Limit "
                + "ColorPrintLimitOn=ColorPrint/LimitOn ColorPrintPrint=ColorPrint/Print ColorPrintLimit=ColorPrint/Limit ColorSend=ColorSend/Send "
                + "EnableReferLevel=ReferLicence/ReferLevelSetting/EnableReferLevel ReferLevel=ReferLicence/ReferLevelSetting/ReferLevel "
                + "EnableReferGroup=ReferLicence/ReferGroupSetting/EnableReferGroup EnableScanToUsb=FunctionLimit/EnableScanToUsb "
                + "EnableAddressManualInput=FunctionLimit/EnableAddressManualInput EnablePrintColorJobLimit=FunctionLimit/EnablePrintColorJobLimit" },
            { "#Track", "Password=TrackPassword BoxNumberLimitOn=BoxNumberLimit/LimitOn BoxNumberLimit=BoxNumberLimit/Limit TotalPrintLimitOn=TotalPrint/LimitOn "
                + "TotalPrintLimit=TotalPrint/Limit BwPrintLimitOn=BwPrint/LimitOn BwPrintPrint=BwPrint/Print BwPrintLimit=BwPrint/Limit "
                + "ColorPrintLimitOn=ColorPrint/LimitOn ColorPrintPrint=ColorPrint/Print ColorPrintLimit=ColorPrint/Limit ColorSend=ColorSend/Send" },
            { "#AuthDevice", "DeviceAurhMethod=DeviceAuthMethod CardActionSetting=CardAuthSetting/CardActionSetting CardType=CardAuthSetting/CardType "
                + "SsfcRoomNo=CardAuthSetting/CardAuthAttributeSetting/Ssfc/RoomNo SsfcFloorNo=CardAuthSetting/CardAuthAttributeSetting/Ssfc/FloorNo "
                + "SsfcBuildingNo=CardAuthSetting/CardAuthAttributeSetting/Ssfc/BuildingrNo SsfcAreaNo=CardAuthSetting/CardAuthAttributeSetting/Ssfc/AreaNo "
                + "SsfcSecurityLevel=CardAuthSetting/CardAuthAttributeSetting/Ssfc/SecurityLevel "
                + "SsfcCompanyCode=CardAuthSetting/CardAuthAttributeSetting/Ssfc/CompanyCode "
                + "LegicPidIdStamp=CardAuthSetting/CardAuthAttributeSetting/LegicPid/IdStamp "
                + "LegicPidPidLength=CardAuthSetting/CardAuthAttributeSetting/LegicPid/PidLength "
                + "Mifarekey1=CardAuthSetting/CardAuthAttributeSetting/MifarePid/MifareKey1 "
                + "Mifarekey2=CardAuthSetting/CardAuthAttributeSetting/MifarePid/MifareKey2 "
                + "MifareBlockNo=CardAuthSetting/CardAuthAttributeSetting/MifarePid/BlockNo "
                + "MifareKeyNo=CardAuthSetting/CardAuthAttributeSetting/MifarePid/KeyNo "
                + "HidClassIdBlockNumber=CardAuthSetting/CardAuthAttributeSetting/HidIClass/IdBlockNumber "
                + "HidClassIdLength=CardAuthSetting/CardAuthAttributeSetting/HidIClass/IdLength "
                + "HidClassStartPosition=CardAuthSetting/CardAuthAttributeSetting/HidIClass/IdByteAddress "
                + "BioActionSetting=BiometricAuthSetting/BioActionSetting BioAlarmSound=BiometricAuthSetting/AlarmSound "
                + "BioSecurityLevel=BiometricAuthSetting/SecurityLevel BioAuthDeviceType=BiometricAuthSetting/BiometricAuthDeviceType" },
            { "#AuthSetting", "LogOutDisplaySetting=CommonMode/LogoutDisplaySetting" },
            { "#ExternalServer", "AuthServerIndex=Index AuthServerName=ServerName AuthServerType=ServerType LdapServerAddress=LdapServerInfo/ServerAddress "
                + "LdapSslOn=LdapServerInfo/SslOn LdapPortNo=LdapServerInfo/PortNo LdapSslPortNo=LdapServerInfo/SslPortNo "
                + "LdapAuthMethod=LdapServerInfo/AuthenticationMethod LdapTimeOut=LdapServerInfo/TimeOut LdapSearchBase=LdapServerInfo/SearchBase "
                + "LdapSearchAttribute=LdapServerInfo/SearchAttribute" },
            { "#Scan", "TwainPanelLockTimeOut=ScanFunction/RealTwainDefault/PanelLockTimeOut ScanEmailSubjectNo=ScanDefault/SendDetailMode/Email/SubjectNo "
                + "ScanEmailContentNo=ScanDefault/SendDetailMode/Email/ContentNo" },
        };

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
                        auth.SelectMany(a => a.SelectNodes(".//AuthenticationServerInfoList/*[normalize-space(ServerName)!='']").Cast<XmlNode>()));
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
                string named;
                if (NamedColumns.TryGetValue(name, out named)) named = (name == "#Program" ? NamedColumns["#Abbr"] + " " : "") + named;
                foreach (string[] column in (named ?? "").Split(new[] { ' ' }, System.StringSplitOptions.RemoveEmptyEntries).Select(c => c.Split('=')))
                {
                    XmlNode value = record.SelectSingleNode(column[1]);
                    row[column[0]] = value == null ? "" : value.InnerText.Replace('\t', ' ').Replace('\r', ' ').Replace('\n', ' ');
                    if (!columns.Contains(column[0])) columns.Add(column[0]);
                }
                // A group's entry numbers (kept as written: separated by spaces, or one element each) as the reader splits them.
                if (name == "#Group" && columns.Contains("AbbrNoList"))
                {
                    row["AbbrNoList"] = string.Join(":", record.SelectNodes("AbbrNoList//text()").Cast<XmlNode>().SelectMany(t => t.Value.Split(new[] { ' ' }, System.StringSplitOptions.RemoveEmptyEntries)));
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
