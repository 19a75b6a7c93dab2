/*
 * Converts device settings objects into outgoing XML messages and parses incoming XML replies back
 * into objects, with a few unrelated helpers alongside. The Get*Message methods copy the caller's
 * object, adjust the copy, and serialize it through CXmlSerializeUtility with the given message
 * namespace. The Set* and Extract methods load the reply with XmlDocument and read nodes by XPath,
 * filling a result or a ref argument. Certificate validity times pass from
 * SetExternalCertificateInfo to SetExternalCertificate, then to ConvertGMTDateTime, which shifts
 * them from the device's time zone to this machine's offset. Most failures inside the try blocks
 * come back as "", null or false rather than as exceptions, but LoadXml and the Copy calls run
 * before the try and can throw to the caller.
 */
using System;
using System.Collections;
using System.IO;
using System.Xml;
using System.Xml.Serialization;
using System.Text;
using System.Text.RegularExpressions;
using System.Globalization;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Box;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.ExternalCertificateInfo;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.DetailInfo;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    public partial class CMessageUtility
    {
        /// <summary>
        /// Builds the summer-time message, first clearing the members that don't belong to the
        /// chosen mode. When Enable is "False" the whole SummerTimeSetting is dropped. Otherwise
        /// the SettingType picks whether start and end are given by day ("Day") or by week and
        /// weekday ("Week").
        /// </summary>
        public static string GetDateTimeSettingMessage_SummerTime(CDateTimeSetting_SummerTime datetimeSetting, string MessageNamespace)
        {
            StringWriter sw = new StringWriter();
            // Only the copy is altered, so the caller's object keeps all its fields. A null
            // argument throws here, before the try, and reaches the caller.
            CDateTimeSetting_SummerTime setting = datetimeSetting.Copy();
            string strSendMessage = string.Empty;

            try
            {
                // This is an exact, case-sensitive string compare. "false" or "FALSE" would fall
                // into the else branch and keep the summer-time block.
                if (setting.SummerTime.Enable.Equals("False"))
                {
                    setting.SummerTime.SummerTimeSetting = null;
                }
                else
                {
                   // A SettingType other than "Day" or "Week" leaves both sets of fields in place.
                   // If Enable isn't "False" but SummerTimeSetting is null, this throws, and the
                   // method returns an empty string.
                   switch (setting.SummerTime.SummerTimeSetting.SettingType)
                    {
                        case "Day":
                            {
                                setting.SummerTime.SummerTimeSetting.StartTime.DayOfWeek = null;
                                setting.SummerTime.SummerTimeSetting.StartTime.Week = null;

                                setting.SummerTime.SummerTimeSetting.EndTime.DayOfWeek = null;
                                setting.SummerTime.SummerTimeSetting.EndTime.Week = null;

                                break;
                            }
                        case "Week":
                            {
                                setting.SummerTime.SummerTimeSetting.StartTime.Day = null;
                                setting.SummerTime.SummerTimeSetting.EndTime.Day = null;

                                break;
                            }
                    }
                }
                // The type passed must match the object's type so the serializer writes the
                // expected root element.
                strSendMessage = CXmlSerializeUtility.GetSerializedXml(setting, typeof(CDateTimeSetting_SummerTime), MessageNamespace);
                return strSendMessage;
            }
            catch (Exception)
            {
                // The finally block runs before control reaches ERR, so the writer is closed on
                // both the success path and the failure path.
                goto ERR;
            }
            finally
            {
                if (sw != null)
                {
                    sw.Close();
                }
            }

        ERR:
            return string.Empty;
        }
        /// <summary>
        /// Serializes a copy of the setting without changing it. Any serializer exception becomes
        /// string.Empty.
        /// </summary>
        public static string GetDateTimeSettingMessage_NoGmt_NoST(CDateTimeSetting_NotGmt datetimeSetting, string MessageNamespace)
        {
            StringWriter sw = new StringWriter();
            CDateTimeSetting_NotGmt setting = datetimeSetting.Copy();

            try
            {
                return CXmlSerializeUtility.GetSerializedXml(setting, typeof(CDateTimeSetting_NotGmt), MessageNamespace);
            }
            catch (Exception)
            {
                goto ERR;
            }
            finally
            {
                if (sw != null)
                {
                    sw.Close();
                }
            }
        ERR:
            return string.Empty;
        }
        /// <summary>
        /// Same copy-and-serialize pattern as the other Get*Message methods. On failure it returns
        /// "" instead of throwing.
        /// </summary>
        public static string GetNtpSettingMessage(CNtp NtpSetting, string MessageNamespace)
        {
            StringWriter sw = new StringWriter();
            CNtp ntpSetting = NtpSetting.Copy();

            try
            {
                return CXmlSerializeUtility.GetSerializedXml(ntpSetting, typeof(CNtp), MessageNamespace);
            }
            catch (Exception)
            {
                goto ERR;
            }
            finally
            {
                if (sw != null)
                {
                    sw.Close();
                }
            }
        ERR:
            return "";
        }

        /// <summary>
        /// Builds the tracking-settings message. Each counter whose limit is switched off has its
        /// Limit cleared, and the FunctionLimit flags are refreshed from their "2" counterparts.
        /// Any exception inside the try yields "".
        /// </summary>
        public static string GetTrackSettingMessage(CTrackSetting TrackSetting, string MessageNamespace)
        {
            // The copy is taken outside the try, so a null TrackSetting throws to the caller
            // instead of returning "".
            CTrackSetting setting = TrackSetting.Copy();

            try
            {
                // The same rule applies to the four counters: a limit value is kept only when
                // IsLimitOn is true. For example, BwPrint with IsLimitOn false and Limit 500 is
                // sent with no Limit.
                if (!setting.BoxNumberLimit.IsLimitOn)
                {
                    setting.BoxNumberLimit.Limit = null;
                }

                if (!setting.BwPrint.IsLimitOn)
                {
                    setting.BwPrint.Limit = null;
                }

                if (!setting.ColorPrint.IsLimitOn)
                {
                    setting.ColorPrint.Limit = null;
                }

                if (!setting.TotalPrint.IsLimitOn)
                {
                    setting.TotalPrint.Limit = null;
                }

                // Copies the EnablePrint2, EnablePrintSend2, EnableScan2, EnableCopy2 and
                // EnableFaxSend2 values onto EnablePrint, EnablePrintSend, EnableScan, EnableCopy
                // and EnableFaxSend. It works on the FunctionLimit object reached from the copy.
                CFunctionLimit tempSetting = setting.FunctionLimit;
                tempSetting.EnablePrint = tempSetting.EnablePrint2;
                tempSetting.EnablePrintSend = tempSetting.EnablePrintSend2;
                tempSetting.EnableScan = tempSetting.EnableScan2;
                tempSetting.EnableCopy = tempSetting.EnableCopy2;
                tempSetting.EnableFaxSend = tempSetting.EnableFaxSend2;

                return CXmlSerializeUtility.GetSerializedXml(setting, typeof(CTrackSetting), MessageNamespace);

            }
            catch (Exception)
            {

            }

            return "";
        }

        /// <summary>
        /// Returns the text of the first BoxID element in the reply, or "" when there is none.
        /// </summary>
        public static string ExtractBoxID(string xmlMessage,string MessageNamespace)
        {
            XmlDocument xmldoc = new XmlDocument();
            // This runs outside the try, so malformed XML throws XmlException to the caller.
            xmldoc.LoadXml(xmlMessage);
            XmlNamespaceManager xnm = new XmlNamespaceManager(xmldoc.NameTable);
            xnm.AddNamespace("m", MessageNamespace);

            XmlNode node;
            try
            {
                // The path has no prefix and the namespace manager isn't passed. Under XPath rules
                // it therefore matches only BoxID elements in no namespace, at any depth. An empty
                // BoxID element has no text node and also gives "".
                node = xmldoc.SelectSingleNode("//BoxID/text()");
            }
            catch (Exception)
            {
                node = null;
            }

            if (node == null)
            {
                return "";
            }
            return node.Value;
        }

        /// <summary>
        /// Deserializes the DevRptSetPackageDataResult element found in MessageNamespace. It
        /// returns null if the element is absent or deserialization fails.
        /// </summary>
        public static CDevRptSetPackageDataResult SetDevRptSetPackageDataResult(string xmlMessage, string MessageNamespace)
        {
            XmlDocument xmldoc = new XmlDocument();
            xmldoc.LoadXml(xmlMessage);
            XmlNamespaceManager xnm = new XmlNamespaceManager(xmldoc.NameTable);
            xnm.AddNamespace("m", MessageNamespace);

            try
            {
                // When the element is missing, SelectSingleNode returns null and reading OuterXml
                // throws. The catch turns that into the null return below.
                return (CDevRptSetPackageDataResult)CXmlSerializeUtility.GetDeserializedObject(xmldoc.SelectSingleNode("//m:DevRptSetPackageDataResult", xnm).OuterXml, typeof(CDevRptSetPackageDataResult), MessageNamespace);
            }
            catch (Exception)
            {
            }

            return null;
        }

        /// <summary>
        /// Fills in the box name on each abbreviation that sends to a box, looking the name up by
        /// BoxID in boxlist. If either list is null, nothing changes.
        /// </summary>
        public static void SetBoxNameToAbbr(CAbbrCollection abbrlist, CUserBoxList boxlist)
        {
            if (abbrlist == null || boxlist == null)
            {
                return;
            }

            Hashtable ht = new Hashtable();
            foreach (CBoxInfo boxinfo in boxlist)
            {
                // The indexer overwrites, so if two boxes share a BoxID, the one listed later
                // supplies the name.
                ht[boxinfo.BoxID] = boxinfo.Name;
            }

            foreach (CAbbr abbr in abbrlist)
            {
                // Abbreviations of other send modes, and box IDs not found in boxlist, keep their
                // existing Name.
                if (abbr.IsSendModeTypeBox() && ht.ContainsKey(abbr.SendConfiguration.AddressInfo.BoxMode.BoxID))
                {
                    abbr.SendConfiguration.AddressInfo.BoxMode.Name = Convert.ToString(ht[abbr.SendConfiguration.AddressInfo.BoxMode.BoxID]);
                }
            }
        }

        /// <summary>
        /// Escapes &amp;, double quote, &lt; and &gt; as HTML entities and turns line breaks into
        /// &lt;br&gt;. For example, on Windows, "a&lt;b" followed by CRLF and "c" becomes
        /// "a&amp;lt;b&lt;br&gt;c". A null input throws ArgumentNullException from Regex.Replace.
        /// </summary>
        public static string ToSafeHtml(string str)
        {
            // The & replacement must come first. Otherwise the & inside the entities added by the
            // later steps would be escaped again, giving "&amp;lt;".
            str = Regex.Replace(str, "&", "&amp;");
            str = Regex.Replace(str, "\"", "&quot;");
            str = Regex.Replace(str, "<", "&lt;");
            str = Regex.Replace(str, ">", "&gt;");
            // Only the exact Environment.NewLine sequence is replaced. On Windows that is CRLF, so
            // a lone LF in the input stays as it is.
            str = Regex.Replace(str, Environment.NewLine, "<br>");
            return str;
        }
        /**
         * 外証報告データファイルの取り出しメソッド
         */
        public static bool SetExternalCertificateInfo(string xmlMessage, string MessageNamespace, ref CExternalCertificateInfoList oExternalCertificateInfoList,string sType, CDateTimeSetting DateTimeSetting)
        {
            // Adds one CExternalCertificateInfo to the list for each ExternalCertificateInfo
            // element in the reply. Every entry gets the same sType and is converted with the same
            // DateTimeSetting. It returns false only when an exception escapes the loop.
            XmlDocument xmldoc = new XmlDocument();
            XmlNodeList xmllist = null;
            CExternalCertificateInfo oExternalCertificateInfo = null;

            xmldoc.LoadXml(xmlMessage);
            XmlNamespaceManager xnm = new XmlNamespaceManager(xmldoc.NameTable);
            xnm.AddNamespace("m", MessageNamespace);

            try
            {
                // The path matches elements in no namespace at any depth. A reply with none
                // produces an empty list here and a true result.
                xmllist = xmldoc.SelectNodes("//ExternalCertificateInfo");
                if (xmllist == null)
                {
                    return false;
                }
                foreach (XmlNode node in xmllist)
                {
                    oExternalCertificateInfo = new CExternalCertificateInfo();
                    // Each element's OuterXml is parsed again as a document of its own, so the //
                    // paths inside SetExternalCertificate see only that one certificate. The bool
                    // result is ignored, so an entry whose parse failed part-way is still added
                    // with whatever fields were set.
                    SetExternalCertificate(node.OuterXml, MessageNamespace, ref oExternalCertificateInfo, sType, DateTimeSetting);
                    oExternalCertificateInfoList.Add(oExternalCertificateInfo);
                }
                return true;
            }
            catch (Exception)
            {

            }
            return false;
        }

        /// <summary>
        /// Fills one certificate record from XML containing an ExternalCertificateInfo element.
        /// Issuer and Subject are optional, and validity start and end are read field by field and
        /// then converted. It returns false when the element is absent or CertId is missing.
        /// </summary>
        public static bool SetExternalCertificate(string xmlMessage, string MessageNamespace, ref CExternalCertificateInfo ExternalCertificateInfo, string sType, CDateTimeSetting DateTimeSetting)
        {
            XmlDocument xmldoc = new XmlDocument();

            xmldoc.LoadXml(xmlMessage);
            XmlNamespaceManager xnm = new XmlNamespaceManager(xmldoc.NameTable);
            xnm.AddNamespace("m", MessageNamespace);

            try
            {
                if (xmldoc.SelectSingleNode("//ExternalCertificateInfo") != null)
                {
                    // CertType is set before CertId is read, so a failed call can still leave the
                    // type set on the record.
                    ExternalCertificateInfo.CertType = sType;
                    // CertId is required. If it has no text node, reading Value on null throws and
                    // the method returns false, skipping the remaining fields.
                    ExternalCertificateInfo.CertId = xmldoc.SelectSingleNode("//ExternalCertificateInfo/CertId/text()").Value;
                    if (xmldoc.SelectSingleNode("//ExternalCertificateInfo/Issuer/text()") != null)
                    {
                        ExternalCertificateInfo.Issuer = xmldoc.SelectSingleNode("//ExternalCertificateInfo/Issuer/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.Issuer = "";
                    }

                    if (xmldoc.SelectSingleNode("//ExternalCertificateInfo/Subject/text()") != null)
                    {
                        ExternalCertificateInfo.Subject = xmldoc.SelectSingleNode("//ExternalCertificateInfo/Subject/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.Subject = "";
                    }

                    // Missing date parts become "", but missing time parts become "0". A
                    // certificate with only a date is therefore read as midnight, while a missing
                    // year, month or day later makes the conversion fail.
                    if (xmldoc.SelectSingleNode("//ValidStart/Year/text()") != null)
                    {
                        ExternalCertificateInfo.ValidStart.Year = xmldoc.SelectSingleNode("//ValidStart/Year/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidStart.Year = "";
                    }
                    if (xmldoc.SelectSingleNode("//ValidStart/Month/text()") != null)
                    {
                        ExternalCertificateInfo.ValidStart.Month = xmldoc.SelectSingleNode("//ValidStart/Month/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidStart.Month = "";
                    }
                    if (xmldoc.SelectSingleNode("//ValidStart/Day/text()") != null)
                    {
                        ExternalCertificateInfo.ValidStart.Day = xmldoc.SelectSingleNode("//ValidStart/Day/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidStart.Day = "";
                    }
                    if (xmldoc.SelectSingleNode("//ValidStart/Hour/text()") != null)
                    {
                        ExternalCertificateInfo.ValidStart.Hour = xmldoc.SelectSingleNode("//ValidStart/Hour/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidStart.Hour = "0";
                    }
                    if (xmldoc.SelectSingleNode("//ValidStart/Minute/text()") != null)
                    {
                        ExternalCertificateInfo.ValidStart.Minute = xmldoc.SelectSingleNode("//ValidStart/Minute/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidStart.Minute = "0";
                    }
                    if (xmldoc.SelectSingleNode("//ValidStart/Second/text()") != null)
                    {
                        ExternalCertificateInfo.ValidStart.Second = xmldoc.SelectSingleNode("//ValidStart/Second/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidStart.Second = "0";
                    }
                    // The bool result is ignored. If the parts can't form a date (for example Year
                    // is "" or Month is "13"), ValidStart keeps the raw strings as read.
                    ConvertGMTDateTime(ref ExternalCertificateInfo.ValidStart, DateTimeSetting);

                    if (xmldoc.SelectSingleNode("//ValidEnd/Year/text()") != null)
                    {
                        ExternalCertificateInfo.ValidEnd.Year = xmldoc.SelectSingleNode("//ValidEnd/Year/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidEnd.Year = "";
                    }
                    if (xmldoc.SelectSingleNode("//ValidEnd/Month/text()") != null)
                    {
                        ExternalCertificateInfo.ValidEnd.Month = xmldoc.SelectSingleNode("//ValidEnd/Month/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidEnd.Month = "";
                    }
                    if (xmldoc.SelectSingleNode("//ValidEnd/Day/text()") != null)
                    {
                        ExternalCertificateInfo.ValidEnd.Day = xmldoc.SelectSingleNode("//ValidEnd/Day/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidEnd.Day = "";
                    }
                    if (xmldoc.SelectSingleNode("//ValidEnd/Hour/text()") != null)
                    {
                        ExternalCertificateInfo.ValidEnd.Hour = xmldoc.SelectSingleNode("//ValidEnd/Hour/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidEnd.Hour = "0";
                    }
                    if (xmldoc.SelectSingleNode("//ValidEnd/Minute/text()") != null)
                    {
                        ExternalCertificateInfo.ValidEnd.Minute = xmldoc.SelectSingleNode("//ValidEnd/Minute/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidEnd.Minute = "0";
                    }
                    if (xmldoc.SelectSingleNode("//ValidEnd/Second/text()") != null)
                    {
                        ExternalCertificateInfo.ValidEnd.Second = xmldoc.SelectSingleNode("//ValidEnd/Second/text()").Value;
                    }
                    else
                    {
                        ExternalCertificateInfo.ValidEnd.Second = "0";
                    }
                    // ValidEnd goes through the same conversion as ValidStart, with the same
                    // device time zone.
                    ConvertGMTDateTime(ref ExternalCertificateInfo.ValidEnd, DateTimeSetting);
                    return true;
                }
            }
            catch (Exception)
            {
            }
            return false;
        }
        
        /// <summary>
        /// Rewrites a certificate date from the device's time zone, given in DateTimeSetting, to
        /// this machine's current UTC offset. It returns false, leaving the date untouched, if the
        /// parts don't form a valid DateTime or a setting is missing.
        /// </summary>
        private static bool ConvertGMTDateTime(ref CValidDate ExternalCertificateDate, CDateTimeSetting DateTimeSetting)
        {
            DateTime dt = new DateTime();
            DateTime now = DateTime.Now;
            // The "zzz" format gives the local offset as sign, hours, colon and minutes, e.g.
            // "+09:00". It is the offset in effect now, not at the certificate's date.
            string strGmt = string.Format("{0:zzz}", now);
            string strGap = string.Empty;
            CValidDate tempDate = new CValidDate();
            string strMinute = string.Empty;

            try
            {

                // Minute values 30, 45 and 15 are rewritten as hour fractions so the offset can be
                // parsed as a decimal number of hours. For example, "+05:30" becomes "+05:5",
                // which is read later as 5.5. Any other minute value, such as "00", is left as it
                // is.
                String[] strarr = strGmt.Split(new Char[] { ':' });
                
                // 指定された時間を現在時刻のGMT/SummerTimeでTime変換
                // 小数点を使用するために分の送信値を修正する。（GMT形式は文字列）
                if (strarr[1] == "30") { 
                    strarr[1] = "5";
                    strGmt = strarr[0] + ":" + strarr[1]; 
                } else if (strarr[1] == "45") { 
                    strarr[1] = "75"; 
                    strGmt = strarr[0] + ":" + strarr[1]; 
                } else if (strarr[1] == "15") { 
                    strarr[1] = "25"; 
                    strGmt = strarr[0] + ":" + strarr[1]; 
                }

                //入力された日時をCertificateデータ型で読み込む
                tempDate = ExternalCertificateDate.Copy();
                // Convert.ToInt32 throws FormatException on "", so a missing year, month or day
                // ends the conversion in the catch below.
                dt = new DateTime(Convert.ToInt32(tempDate.Year), Convert.ToInt32(tempDate.Month), Convert.ToInt32(tempDate.Day), Convert.ToInt32(tempDate.Hour), Convert.ToInt32(tempDate.Minute), Convert.ToInt32(tempDate.Second));
                //GMT分をString型でキャスト
                strMinute = DateTimeSetting.ComDateTime.TimeZone2.Minute;
                
                // 小数点としたため再設定
                if (strMinute == "30") { strMinute = "5"; }
                else if (strMinute == "45") { strMinute = "75"; }
                else if (strMinute == "15") { strMinute = "25"; }

                //現在時刻からMinuteを引いたGMT(HOUR)を計算(日本だと＋9)
                //西暦が指定された時間
                if (DateTimeSetting.ComDateTime.TimeZone2.GmtDirection.ToUpper() == "EAST")
                {
                    // For a device east of GMT, the device offset is subtracted to reach UTC, then
                    // the local offset is added. Example: device EAST with Hour 5 and Minute 30
                    // gives "-5.5". With a local offset of "+09:00" read as 9, a certificate time
                    // of 12:00:00 becomes 15:30:00.
                    strGap = string.Format("-{0}.{1}",
                                                DateTimeSetting.ComDateTime.TimeZone2.Hour,
                                                strMinute);
                    dt = dt.AddHours(Convert.ToDouble(strGap, CultureInfo.InvariantCulture));
                    dt = dt.AddHours(Convert.ToDouble(strGmt.Replace(":", "."), CultureInfo.InvariantCulture));
                }
                else if (DateTimeSetting.ComDateTime.TimeZone2.GmtDirection.ToUpper() == "WEST")
                {
                    // For a device west of GMT, the device offset is added to reach UTC. Example:
                    // Hour 5 and Minute 00 give 5.00, and with a local offset of "-03:00" read as
                    // -3, 12:00:00 becomes 14:00:00.
                    strGap = string.Format("{0}.{1}",
                                                DateTimeSetting.ComDateTime.TimeZone2.Hour,
                                                strMinute);
                    dt = dt.AddHours(Convert.ToDouble(strGap, CultureInfo.InvariantCulture));
                    dt = dt.AddHours(Convert.ToDouble(strGmt.Replace(":", "."), CultureInfo.InvariantCulture));
                }
                else
                {
                    // Any other direction, including an empty one, leaves the date unchanged and
                    // still reports success.
                    return true;
                }
                
                // The parts are written back zero-padded, e.g. hour 7 becomes "07" and the year is
                // four digits. They may differ in text from the original input even when the
                // offsets cancel out.
                tempDate.Year = string.Format("{0:yyyy}", dt);
                tempDate.Month = string.Format("{0:MM}", dt);
                tempDate.Day = string.Format("{0:dd}", dt);
                tempDate.Hour = string.Format("{0:HH}", dt);
                tempDate.Minute = string.Format("{0:mm}", dt);
                tempDate.Second = string.Format("{0:ss}", dt);

                ExternalCertificateDate = tempDate.Copy();
            }
            catch (Exception)
            {
                // Also reached when the summed hours move the date outside the range DateTime
                // allows, or when a time-zone field is null.
                return false;
            }
            return true;
        }

        /// <summary>
        /// Parses certificate details (CertId plus Issuer and Subject name parts) and stores a copy
        /// of them on oExternalCertificateInfo. Nothing is stored when an exception occurs, and
        /// false is returned.
        /// </summary>
        public static bool SetExternalCertificateDetails(string xmlMessage, string MessageNamespace, CExternalCertificateInfo oExternalCertificateInfo)
        {
            XmlDocument xmldoc = new XmlDocument();
            CExternalCertificateDetails oExternalCertificateDetails = null;

            xmldoc.LoadXml(xmlMessage);
            XmlNamespaceManager xnm = new XmlNamespaceManager(xmldoc.NameTable);
            xnm.AddNamespace("m", MessageNamespace);

            try
            {
                oExternalCertificateDetails = new CExternalCertificateDetails();
                // CertId is required. Without it the method returns false before
                // oExternalCertificateInfo is touched.
                oExternalCertificateDetails.CertId = xmldoc.SelectSingleNode("//CertId/text()").Value;

                // When the Issuer element is absent, the Issuer fields keep whatever the new
                // CExternalCertificateDetails holds. When it is present, each missing part becomes
                // "".
                if (xmldoc.SelectSingleNode("//Issuer") != null)
                {
                    if (xmldoc.SelectSingleNode("//Issuer/CommonName/text()") != null)
                    {
                        oExternalCertificateDetails.Issuer.CommonName = xmldoc.SelectSingleNode("//Issuer/CommonName/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Issuer.CommonName = "";
                    }
                    if (xmldoc.SelectSingleNode("//Issuer/Organization/text()") != null)
                    {
                        oExternalCertificateDetails.Issuer.Organization = xmldoc.SelectSingleNode("//Issuer/Organization/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Issuer.Organization = "";
                    }
                    if (xmldoc.SelectSingleNode("//Issuer/OrganizationUnit/text()") != null)
                    {
                        oExternalCertificateDetails.Issuer.OrganizationUnit = xmldoc.SelectSingleNode("//Issuer/OrganizationUnit/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Issuer.OrganizationUnit = "";
                    }
                    if (xmldoc.SelectSingleNode("//Issuer/CityName/text()") != null)
                    {
                        oExternalCertificateDetails.Issuer.CityName = xmldoc.SelectSingleNode("//Issuer/CityName/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Issuer.CityName = "";
                    }
                    if (xmldoc.SelectSingleNode("//Issuer/StateName/text()") != null)
                    {
                        oExternalCertificateDetails.Issuer.StateName = xmldoc.SelectSingleNode("//Issuer/StateName/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Issuer.StateName = "";
                    }
                    if (xmldoc.SelectSingleNode("//Issuer/CountryCode/text()") != null)
                    {
                        oExternalCertificateDetails.Issuer.CountryCode = xmldoc.SelectSingleNode("//Issuer/CountryCode/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Issuer.CountryCode = "";
                    }
                }

                if (xmldoc.SelectSingleNode("//Subject") != null)
                {
                    if (xmldoc.SelectSingleNode("//Subject/CommonName/text()") != null)
                    {
                        oExternalCertificateDetails.Subject.CommonName = xmldoc.SelectSingleNode("//Subject/CommonName/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Subject.CommonName = "";
                    }
                    if (xmldoc.SelectSingleNode("//Subject/Organization/text()") != null)
                    {
                        oExternalCertificateDetails.Subject.Organization = xmldoc.SelectSingleNode("//Subject/Organization/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Subject.Organization = "";
                    }
                    if (xmldoc.SelectSingleNode("//Subject/OrganizationUnit/text()") != null)
                    {
                        oExternalCertificateDetails.Subject.OrganizationUnit = xmldoc.SelectSingleNode("//Subject/OrganizationUnit/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Subject.OrganizationUnit = "";
                    }
                    if (xmldoc.SelectSingleNode("//Subject/CityName/text()") != null)
                    {
                        oExternalCertificateDetails.Subject.CityName = xmldoc.SelectSingleNode("//Subject/CityName/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Subject.CityName = "";
                    }
                    if (xmldoc.SelectSingleNode("//Subject/StateName/text()") != null)
                    {
                        oExternalCertificateDetails.Subject.StateName = xmldoc.SelectSingleNode("//Subject/StateName/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Subject.StateName = "";
                    }
                    if (xmldoc.SelectSingleNode("//Subject/CountryCode/text()") != null)
                    {
                        oExternalCertificateDetails.Subject.CountryCode = xmldoc.SelectSingleNode("//Subject/CountryCode/text()").Value;
                    }
                    else
                    {
                        oExternalCertificateDetails.Subject.CountryCode = "";
                    }
                }
                // A copy is stored, so the local details object isn't shared with the caller's
                // record.
                oExternalCertificateInfo.ExternalCertificateDetails = oExternalCertificateDetails.Copy() ;
                return true;
            }
            catch (Exception)
            {

            }
            return false;
        }
        /// <summary>
        /// Writes bAttachData to fileName, creating the file or overwriting an existing one. It
        /// reports the number of bytes through outDataSize and returns false on any exception.
        /// </summary>
        public static bool MakeAttachDataFile(string fileName, byte[] bAttachData, ref int outDataSize)
        {
            FileStream f = null;
            byte[] bWriteData = null;
            try
            {
                bWriteData = bAttachData;

                // outDataSize is set before the file is opened, so it holds the data length even
                // when creating or writing the file then fails. A null array throws here and
                // leaves outDataSize unchanged.
                outDataSize = bWriteData.Length;

                f = new FileStream(fileName, FileMode.Create);
                f.Write(bWriteData, 0, bWriteData.Length);
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (f != null)
                {
                    // Errors from Close are swallowed so they can't replace the method's return
                    // value.
                    try
                    {
                        f.Close();
                    }
                    catch (Exception)
                    {

                    }
                    f = null;
                }
            }
        }

        /// <summary>
        /// Returns the node's Value, or "" for a null node.
        /// </summary>
        private static string isNullStr(XmlNode node)
        {
            if (node == null)
            {
                return "";
            }

            return node.Value;
        }

        /// <summary>
        /// Copies PrefixSuffix and MobilePrint from the reply into SystemConnection. It returns
        /// false when no SystemConnection element exists.
        /// </summary>
        public static bool SetSystemConnectionSetting(string xmlMessage, string MessageNamespace, ref CSystemConnection SystemConnection)
        {
            XmlDocument xmldoc = new XmlDocument();

            xmldoc.LoadXml(xmlMessage);
            XmlNamespaceManager xnm = new XmlNamespaceManager(xmldoc.NameTable);
            xnm.AddNamespace("m", MessageNamespace);

            try
            {
                if (xmldoc.SelectSingleNode("//SystemConnection") == null)
                {
                    return false;
                }

                // A field is assigned only when its text node exists, so fields absent from the
                // reply, or present but empty, keep the caller's current values.
                if (xmldoc.SelectSingleNode("//SystemConnection/PrefixSuffix/text()") != null)
                {
                    SystemConnection.PrefixSuffix = isNullStr(xmldoc.SelectSingleNode("//SystemConnection/PrefixSuffix/text()"));
                }

                if (xmldoc.SelectSingleNode("//SystemConnection/MobilePrint/text()") != null)
                {
                    SystemConnection.MobilePrint = isNullStr(xmldoc.SelectSingleNode("//SystemConnection/MobilePrint/text()"));
                }

                return true;
            }
            catch (Exception)
            {

            }
            return false;
        }

        /// <summary>
        /// Serializes a copy of the system connection setting, returning "" if serialization
        /// throws.
        /// </summary>
        public static string GetSystemConnectionMessage(CSystemConnection SystemConnection, string MessageNamespace)
        {
            StringWriter sw = new StringWriter();
            CSystemConnection setting = SystemConnection.Copy();

            try
            {
                return CXmlSerializeUtility.GetSerializedXml(setting, typeof(CSystemConnection), MessageNamespace);
            }
            catch (Exception)
            {
                goto ERR;
            }
            finally
            {
                if (sw != null)
                {
                    sw.Close();
                }
            }
        ERR:
            return "";
        }
        /// <summary>対象セクションの文字列だけを取得する。</summary>
        /// <param name="fileName">アドレス帳データファイル名。</param>
        /// <param name="SectionHeder">アドレス帳ファイルのセクション名。</param>
        /// <returns>string 対象のセッション文字列。</returns>
        private static String ReadSection(string fileName, string SectionHeder)
        {
            // Collects the lines after the named section header until the end marker or another
            // header, and joins them with the platform newline. It returns "" if the header is
            // never found. A missing or unreadable file throws to the caller.
            string ReadData = "";
            StringBuilder SectionData = new StringBuilder();
            bool IsRead = false;

            // The file is read as UTF-8 and closed by the using block even when reading throws.
            using (StreamReader rdr = new StreamReader(fileName, Encoding.UTF8))
            {
                do
                {
                    ReadData = rdr.ReadLine();

                    if (ReadData != null && ReadData.Length > 0)
                    {
                        // The header match ignores case. It is tested before the end checks, so
                        // the section's own header never ends the read, and a repeat of it is
                        // skipped rather than appended.
                        if (ReadData.ToUpper().Equals(SectionHeder.ToUpper()))
                        {
                            IsRead = true;
                        }
                        else if (IsRead)
                        {
                            // "@End" is matched without regard to case, but entries in
                            // CCommon.HeaderTable must match exactly, case included.
                            if (ReadData.ToUpper().Equals("@End".ToUpper()))
                            {
                                break;
                            }
                            else if (Array.IndexOf(CCommon.HeaderTable, ReadData) > -1)
                            {
                                break;
                            }
                            else
                            {
                                // Empty lines are skipped by the length check above, so they never
                                // appear in the result.
                                SectionData.AppendLine(ReadData);
                            }
                        }
                    }
                } while (ReadData != null);
            }

            // An unterminated section runs to the end of the file.
            return SectionData.ToString();
        }
    }
}
