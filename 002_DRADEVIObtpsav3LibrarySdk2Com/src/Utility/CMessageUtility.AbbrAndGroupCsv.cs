/*
 * Loads abbreviation entries and group entries from two tab-separated sections of one file into
 * collections the caller supplies. Each method gets the text of one section ("#Abbr" or "#Group")
 * from ReadSection and reads its first line as a header. The header's cell text is matched against
 * the member names of an enum to find column positions, and each later line with at least two
 * tab-separated fields becomes one data object. Header columns are copied as strings, and many
 * fields replace an empty cell with a fixed fallback or clear a companion flag. Both methods
 * return the number of objects added, or -1 when the file or section is missing or parsing throws,
 * and they share no state beyond their arguments.
 */
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    using System;
    using System.Collections;
    using System.IO;
    using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
    using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
    using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;

    //***************************************************************/
    /**  CMessageUtilityクラス
    */
    //***************************************************************/
    public partial class CMessageUtility
    {
        #region Utility Interface

        //*****************************************************/
        /**  SetAbbrData_CSVメソッド
         *
         * @param	[I] xmlMessage         : xmlメッセージ(未使用)
         *			[I] fileName           : CSVファイル名
         *          [O] abbrInfoList       : 内容に従い設定
         * @return	1以上 : 正常取得
         *			上記以外 : 取得失敗
         * 
         ***************************************************************/
        public static Int32 SetAbbrData_CSV(string xmlMessage, ref string fileName, CAbbrCollection abbrInfoList)
        {
            // Holds the number of rows added so far. If a later row throws, -1 is returned instead.
            string strWorkSectionText = "";
            // Starts at zero, so a section that has only a header row, or only rows that are
            // skipped, returns 0.
            int iRet = 0;

            // The existence check runs before the null-list check, so a missing file returns -1
            // even when the list is null.
            if (!File.Exists(fileName))
            {// ファイルが無い場合
                return -1;
            }

            // A null list returns 0 without reading the file, which is distinct from the -1
            // results for a missing file, a missing section or a parse failure.
            if (abbrInfoList == null)
            {
                return 0;
            }

            // 変換後アドレスDO作成
            CAbbr newData = null;

            // Any exception in parsing ends the loop. Rows added before the failure stay in the
            // list, and -1 is returned. Example: if the third data row is short, two entries are
            // kept and -1 is returned.
            try
            {
                // Only the text of the "#Abbr" section is parsed. It is checked for null or empty
                // before splitting, because an empty section has no header row to index.
                strWorkSectionText = ReadSection(fileName, "#Abbr");
                if (strWorkSectionText == null || strWorkSectionText.Length == 0)
                {
                    return -1;
                }

                // Environment.NewLine is listed first so that, where it is "\r\n", String.Split
                // matches the pair as one break rather than leaving an empty element between "\r"
                // and "\n". Any empty element that does appear has a single field and is dropped
                // by the row filter below.
                string[] delimitersCrLf = { System.Environment.NewLine, "\r", "\n" };

                // StringSplitOptions.None keeps empty lines. Element 0 is treated as the header,
                // so the section text must begin with the header line.
                string[] arrAllData = strWorkSectionText.Split(delimitersCrLf, StringSplitOptions.None);
                // Header cells are split on tab only. Example: the header
                // "AbbrNo\tName\tFTPPortNo" gives the positions AbbrNo=0, Name=1 and FTPPortNo=2.
                string[] headerData = arrAllData[0].Split(System.Convert.ToChar("\t"));
                string[] str = null;

                // Maps each recognised column name to its zero-based field index in every data
                // row. A header cell whose text is not a member name of the enum is ignored, and
                // the ContainsKey test for that name below is false.
                Hashtable headerPos = new Hashtable();
                // The enum's member names are the only column names the header can register.
                String[] arrKeyNames = System.Enum.GetNames(typeof(CCommon.eABBR_DATAS));
                // Holds the integer parsed from the IconID cell. It is overwritten by TryParse
                // before it is read.
                int iVal = 0;
                // Scratch text for each cell that needs an empty check. It is reassigned before
                // every use, so no value carries over between columns or rows.
                string Val = "";
                // ヘッダー情報の列名の位置を登録する。
                for (int i = 0; i <= headerData.Length - 1; i++)
                {
                    // Each header cell is compared with every enum name. The scan direction does
                    // not change the result, because a cell can equal at most one name.
                    for (int j = arrKeyNames.Length - 1, end = 0; j >= end; j--)
                    {
                        // string.Equals is ordinal and case-sensitive, so "abbrno", or "AbbrNo"
                        // followed by a space, is not recognised and that column is ignored.
                        if (headerData[i].Equals(arrKeyNames[j]))
                        {
                            // If a name appears twice in the header, the later column overwrites
                            // the earlier index because i only grows. Example: the header
                            // "Name\tX\tName" stores Name at 2.
                            headerPos[arrKeyNames[j]] = i;
                        }
                    }
                }

                // データ登録
                for (int index = 1; index <= arrAllData.Length - 1; index++)
                {
                    // Data lines are split on tab in the same way as the header, so field k of a
                    // row lines up with header cell k.
                    str = arrAllData[index].Split(System.Convert.ToChar("\t"));
                    // Lines with fewer than two fields, such as blank lines, are skipped and not
                    // counted. A row that passes this check but is shorter than a recorded index
                    // throws below. Example: with Name recorded at 5, the row "1\tA" passes here,
                    // str[5] then throws, and the call returns -1.
                    if (str != null && str.Length >= 2)
                    {
                        // 変換後アドレスDO作成
                        newData = new CAbbr();

                        // Defaults are applied before any column. A column absent from the header
                        // leaves whatever SetDefault(true) set, while a present but empty column
                        // gets the per-field handling below.
                        newData.SetDefault(true);

                        // Plain columns such as this one are copied as they are, including empty
                        // strings and surrounding spaces, with no trimming or validation.
                        if (headerPos.ContainsKey("AbbrNo"))
                            newData.AbbrNo = str[System.Convert.ToInt32(headerPos["AbbrNo"])];
                        if (headerPos.ContainsKey("Name"))
                            newData.Name = str[System.Convert.ToInt32(headerPos["Name"])];
                        if (headerPos.ContainsKey("SearchKey"))
                            newData.SearchKey = str[System.Convert.ToInt32(headerPos["SearchKey"])];
                        if (headerPos.ContainsKey("WellUse"))
                            newData.WellUse = str[System.Convert.ToInt32(headerPos["WellUse"])];

                        // 送信時格納するモード
                        if (headerPos.ContainsKey("SendMode"))
                            newData.SendConfiguration.AddressInfo.SendMode = str[System.Convert.ToInt32(headerPos["SendMode"])];

                        // リファーライセンスの適用機能
                        if (headerPos.ContainsKey("UseReferLicence"))
                        {
                            // An empty cell falls back to "Level". Any non-empty text is stored
                            // unchanged without being checked against known values.
                            Val = str[System.Convert.ToInt32(headerPos["UseReferLicence"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.ReferLicence.UseReferLicence = "Level";
                            }
                            else
                            {
                                newData.ReferLicence.UseReferLicence = Val;
                            }
                        }
                        // リファーライセンスのレベル設定
                        if (headerPos.ContainsKey("ReferPossibleLevel"))
                        {
                            // An empty level falls back to "0". Other text, numeric or not, is
                            // stored as is.
                            Val = str[System.Convert.ToInt32(headerPos["ReferPossibleLevel"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.ReferLicence.ReferPossibleLevel = "0";
                            }
                            else
                            {
                                newData.ReferLicence.ReferPossibleLevel = Val;
                            }
                        }
                        // リファーライセンスのグループ設定
                        if (headerPos.ContainsKey("ReferGroupNo"))
                        {
                            // An empty group number falls back to "1".
                            Val = str[System.Convert.ToInt32(headerPos["ReferGroupNo"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.ReferLicence.ReferGroupNo = "1";
                            }
                            else
                            {
                                newData.ReferLicence.ReferGroupNo = Val;
                            }
                        }

                        // E-mail
                        if (headerPos.ContainsKey("EMailTo"))
                            newData.SendConfiguration.AddressInfo.EmailMode.ToInfo = str[System.Convert.ToInt32(headerPos["EMailTo"])];

                        // FTPクライアント
                        if (headerPos.ContainsKey("FTPUser"))
                            newData.SendConfiguration.AddressInfo.FtpServerMode.User = str[System.Convert.ToInt32(headerPos["FTPUser"])];
                        // FTP user, password, folder and address have no fallback, so an empty
                        // cell stores an empty string over the default.
                        if (headerPos.ContainsKey("FTPPassword"))
                            newData.SendConfiguration.AddressInfo.FtpServerMode.Password = str[System.Convert.ToInt32(headerPos["FTPPassword"])];
                        if (headerPos.ContainsKey("FTPFolder"))
                            newData.SendConfiguration.AddressInfo.FtpServerMode.Folder = str[System.Convert.ToInt32(headerPos["FTPFolder"])];
                        if (headerPos.ContainsKey("FTPAddress"))
                            newData.SendConfiguration.AddressInfo.FtpServerMode.Address = str[System.Convert.ToInt32(headerPos["FTPAddress"])];
                        if (headerPos.ContainsKey("FTPPortNo"))
                        {
                            // An empty port becomes "21". A non-empty value is stored without
                            // checking that it is numeric or in range.
                            Val = str[System.Convert.ToInt32(headerPos["FTPPortNo"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "21";
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.PortNo = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FTPProxy"))
                        {
                            // For this and the other flag-style pairs that follow, an empty cell
                            // sets the matching Is... property to false and leaves the value
                            // property untouched. A non-empty cell sets only the value property,
                            // and this code does not write the Is... flag in that case.
                            Val = str[System.Convert.ToInt32(headerPos["FTPProxy"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.IsProxy = false;
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.Proxy = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FTPAnonymous"))
                        {
                            // Follows the same rule: an empty cell clears IsAnonymous, and other
                            // text goes to Anonymous.
                            Val = str[System.Convert.ToInt32(headerPos["FTPAnonymous"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.IsAnonymous = false;
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.Anonymous = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FTPPassive"))
                        {
                            // An empty cell clears IsPassive, and other text goes to Passive.
                            Val = str[System.Convert.ToInt32(headerPos["FTPPassive"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.IsPassive = false;
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.FtpServerMode.Passive = Val;
                            }
                        }

                        // IP-FAX
                        if (headerPos.ContainsKey("IPFaxT38LineSetting"))
                            newData.SendConfiguration.AddressInfo.IPFaxT38.LineSetting = str[System.Convert.ToInt32(headerPos["IPFaxT38LineSetting"])];
                        // IP-FAX columns are copied verbatim. Their port number is kept as text
                        // with no fallback, unlike the FTP and WebDAV ports.
                        if (headerPos.ContainsKey("IPFaxT38TransmissionMethod"))
                            newData.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod = str[System.Convert.ToInt32(headerPos["IPFaxT38TransmissionMethod"])];
                        if (headerPos.ContainsKey("IPFaxT38IPAddressURI"))
                            newData.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI = str[System.Convert.ToInt32(headerPos["IPFaxT38IPAddressURI"])];
                        if (headerPos.ContainsKey("IPFaxT38PortNumber"))
                            newData.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber = str[System.Convert.ToInt32(headerPos["IPFaxT38PortNumber"])];
                        if (headerPos.ContainsKey("IPFaxT38SipUserName"))
                            newData.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName = str[System.Convert.ToInt32(headerPos["IPFaxT38SipUserName"])];
                        if (headerPos.ContainsKey("IPFaxT38ConnectionMode"))
                            newData.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode = str[System.Convert.ToInt32(headerPos["IPFaxT38ConnectionMode"])];

                        // SMB
                        if (headerPos.ContainsKey("SMBHost"))
                            newData.SendConfiguration.AddressInfo.SmbMode.Host = str[System.Convert.ToInt32(headerPos["SMBHost"])];
                        // SMB columns are plain copies with no fallback, so empty cells overwrite
                        // any default with an empty string.
                        if (headerPos.ContainsKey("SMBUser"))
                            newData.SendConfiguration.AddressInfo.SmbMode.User = str[System.Convert.ToInt32(headerPos["SMBUser"])];
                        if (headerPos.ContainsKey("SMBPassword"))
                            newData.SendConfiguration.AddressInfo.SmbMode.Password = str[System.Convert.ToInt32(headerPos["SMBPassword"])];
                        if (headerPos.ContainsKey("SMBFolder"))
                            newData.SendConfiguration.AddressInfo.SmbMode.Folder = str[System.Convert.ToInt32(headerPos["SMBFolder"])];

                        // BOX
                        if (headerPos.ContainsKey("BoxName"))
                            newData.SendConfiguration.AddressInfo.BoxMode.Name = str[System.Convert.ToInt32(headerPos["BoxName"])];
                        // Box name and ID are copied as text, so no numeric form is required of
                        // BoxID here.
                        if (headerPos.ContainsKey("BoxID"))
                            newData.SendConfiguration.AddressInfo.BoxMode.BoxID = str[System.Convert.ToInt32(headerPos["BoxID"])];

                        // FAX
                        if (headerPos.ContainsKey("FaxPhoneNumber"))
                            newData.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = str[System.Convert.ToInt32(headerPos["FaxPhoneNumber"])];

                        // IFAX
                        if (headerPos.ContainsKey("IfaxTo"))
                            newData.SendConfiguration.AddressInfo.IfaxMode.ToInfo = str[System.Convert.ToInt32(headerPos["IfaxTo"])];

                        // SipFax
                        if (headerPos.ContainsKey("SipFaxPhoneNumber"))
                            newData.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber = str[System.Convert.ToInt32(headerPos["SipFaxPhoneNumber"])];

                        // Net Fax
                        if (headerPos.ContainsKey("IPAddressFaxHost"))
                            newData.SendConfiguration.AddressInfo.IPAddressFaxMode.Host = str[System.Convert.ToInt32(headerPos["IPAddressFaxHost"])];
                        // This port has no fallback, and an empty cell stores an empty string.
                        if (headerPos.ContainsKey("IPAddressFaxPortNo"))
                            newData.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo = str[System.Convert.ToInt32(headerPos["IPAddressFaxPortNo"])];

                        // S/MIME
                        if (headerPos.ContainsKey("SmimeData"))
                            newData.SendConfiguration.AddressInfo.SmimeData = str[System.Convert.ToInt32(headerPos["SmimeData"])];

                        // FAX共通設定
                        if (headerPos.ContainsKey("FaxCapability"))
                        {
                            // An empty cell clears IsFaxCapability, and other text goes to
                            // FaxCapability.
                            Val = str[System.Convert.ToInt32(headerPos["FaxCapability"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.FaxCommonMode.IsFaxCapability = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.FaxCapability = Val;
                            }
                        }
                        // An empty cell clears IsAutoInfo on CommLine, and other text goes to
                        // AutoInfo.
                        if (headerPos.ContainsKey("FaxCommLineAuto"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxCommLineAuto"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.FaxCommonMode.CommLine.IsAutoInfo = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FaxCommLineLine"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxCommLineLine"])];
                            if (Val == null || Val.Length == 0)
                            {
                                // Unlike most neighbouring fields, an empty line setting writes
                                // the text "None" instead of clearing a flag.
                                newData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.CommLine.CommLine = Val;
                            }
                        }
                        // An empty cell clears IsOverseas, and other text goes to Overseas.
                        if (headerPos.ContainsKey("FaxOverseas"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxOverseas"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.FaxCommonMode.IsOverseas = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.Overseas = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FaxECM"))
                        {
                            // The empty case is inverted here and for V34Modem: an empty cell sets
                            // the ...OFF flag to true, where the other empty cells set a flag to
                            // false.
                            Val = str[System.Convert.ToInt32(headerPos["FaxECM"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.FaxCommonMode.IsEcmOFF = true;
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.Ecm = Val;
                            }
                        }
                        // An empty cell sets IsV34ModemOFF to true, and other text goes to
                        // V34Modem.
                        if (headerPos.ContainsKey("FaxV34Modem"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxV34Modem"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.FaxCommonMode.IsV34ModemOFF = true;
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.V34Modem = Val;
                            }
                        }
                        // An empty cell clears IsCheck, and other text goes to Check.
                        if (headerPos.ContainsKey("FaxCheck"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxCheck"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.FaxCommonMode.IsCheck = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.FaxCommonMode.Check = Val;
                            }
                        }
                        if (headerPos.ContainsKey("NetworkFaxModel"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["NetworkFaxModel"])];
                            if (Val == null || Val.Length == 0)
                            {
                                // An empty model falls back to the text "Color".
                                newData.FaxConfiguration.NetworkFaxMode.Model = "Color";
                            }
                            else
                            {
                                newData.FaxConfiguration.NetworkFaxMode.Model = Val;
                            }
                        }

                        // Ifax
                        if (headerPos.ContainsKey("IfaxCapability"))
                        {
                            // The Ifax capability columns from here through Compression_Mmr all
                            // use the pattern where an empty cell clears a flag, each with its own
                            // Is... property.
                            Val = str[System.Convert.ToInt32(headerPos["IfaxCapability"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.IsIfaxCapability = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.IfaxCapability = Val;
                            }
                        }
                        // An empty cell clears IsResol200_100, and the 200_200, 400_400 and
                        // 600_600 columns below follow the same shape.
                        if (headerPos.ContainsKey("Resol200_100"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Resol200_100"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol200_100 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100 = Val;
                            }
                        }
                        if (headerPos.ContainsKey("Resol200_200"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Resol200_200"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol200_200 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200 = Val;
                            }
                        }
                        if (headerPos.ContainsKey("Resol400_400"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Resol400_400"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol400_400 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400 = Val;
                            }
                        }
                        if (headerPos.ContainsKey("Resol600_600"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Resol600_600"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol600_600 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600 = Val;
                            }
                        }
                        // Paper widths 1 to 3 are handled independently. Each empty cell clears
                        // only its own IsFaxOriginalWidthN flag.
                        if (headerPos.ContainsKey("FaxOriginalWidth1"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxOriginalWidth1"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.PaperCapability.IsFaxOriginalWidth1 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1 = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FaxOriginalWidth2"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxOriginalWidth2"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.PaperCapability.IsFaxOriginalWidth2 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2 = Val;
                            }
                        }
                        if (headerPos.ContainsKey("FaxOriginalWidth3"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["FaxOriginalWidth3"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.PaperCapability.IsFaxOriginalWidth3 = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3 = Val;
                            }
                        }
                        // MH, MR and MMR compression each clear their own flag when empty. The
                        // JPEG entries further down use a different fallback.
                        if (headerPos.ContainsKey("Compression_Mh"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Compression_Mh"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.IsMh = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.Mh = Val;
                            }
                        }
                        if (headerPos.ContainsKey("Compression_Mr"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Compression_Mr"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.IsMr = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.Mr = Val;
                            }
                        }
                        if (headerPos.ContainsKey("Compression_Mmr"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Compression_Mmr"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.IsMmr = false;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.Mmr = Val;
                            }
                        }

                        // WebDAV
                        if (headerPos.ContainsKey("WebDavUser"))
                            newData.SendConfiguration.AddressInfo.WebDavMode.User = str[System.Convert.ToInt32(headerPos["WebDavUser"])];
                        // WebDAV user, password, folder and address are plain copies with no
                        // fallback.
                        if (headerPos.ContainsKey("WebDavPassword"))
                            newData.SendConfiguration.AddressInfo.WebDavMode.Password = str[System.Convert.ToInt32(headerPos["WebDavPassword"])];
                        if (headerPos.ContainsKey("WebDavFolder"))
                            newData.SendConfiguration.AddressInfo.WebDavMode.Folder = str[System.Convert.ToInt32(headerPos["WebDavFolder"])];
                        if (headerPos.ContainsKey("WebDavAddress"))
                            newData.SendConfiguration.AddressInfo.WebDavMode.Address = str[System.Convert.ToInt32(headerPos["WebDavAddress"])];
                        if (headerPos.ContainsKey("WebDavPortNo"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["WebDavPortNo"])];
                            if (Val == null || Val.Length == 0)
                            {
                                // An empty WebDAV port falls back to "80". Other text is stored
                                // unchecked.
                                newData.SendConfiguration.AddressInfo.WebDavMode.PortNo = "80";
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.WebDavMode.PortNo = Val;
                            }
                        }
                        // An empty cell clears IsProxy, and other text goes to Proxy.
                        if (headerPos.ContainsKey("WebDavProxy"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["WebDavProxy"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.WebDavMode.IsProxy = false;
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.WebDavMode.Proxy = Val;
                            }
                        }
                        // An empty cell clears IsSsl, and other text goes to Ssl.
                        if (headerPos.ContainsKey("WebDavSsl"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["WebDavSsl"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.WebDavMode.IsSsl = false;
                            }
                            else
                            {
                                newData.SendConfiguration.AddressInfo.WebDavMode.Ssl = Val;
                            }
                        }

                        // アドレス帳種別
                        if (headerPos.ContainsKey("AddressKind"))
                            newData.AddressKind = str[System.Convert.ToInt32(headerPos["AddressKind"])];

                        // タイル内の送信先種別
                        if (headerPos.ContainsKey("ImageType"))
                            newData.SendConfiguration.AddressInfo.ImageType = str[System.Convert.ToInt32(headerPos["ImageType"])];

                        // タイル内のアイコンID
                        if (headerPos.ContainsKey("IconID"))
                        {
                            // An empty icon cell falls back to "1".
                            Val = str[System.Convert.ToInt32(headerPos["IconID"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.SendConfiguration.AddressInfo.IconID = "1";
                            }
                            else
                            {
                                // int.TryParse with default settings accepts a leading sign and
                                // surrounding whitespace, so " 7" or "+7" parse. The original
                                // text, not iVal, is what gets stored.
                                if (int.TryParse(Val, out iVal))
                                {// 整数値
                                    // Only values from 1 to 24 inclusive are kept. Example: "24"
                                    // is stored as "24", while "25", "0" and "-3" become "1".
                                    if (iVal >= 1 && iVal <= 24)
                                    {
                                        newData.SendConfiguration.AddressInfo.IconID = Val;
                                    }
                                    else
                                    {// 　デフォルトの時
                                        newData.SendConfiguration.AddressInfo.IconID = "1";
                                    }
                                }
                                else
                                {
                                    // Non-numeric text such as "abc", or a number outside the int
                                    // range, also falls back to "1".
                                    newData.SendConfiguration.AddressInfo.IconID = "1";
                                }
                            }
                        }

                        // IFAX:JPEG色
                        if (headerPos.ContainsKey("Compression_JpegColor"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["Compression_JpegColor"])];
                            if (Val == null || Val.Length == 0)
                            {
                                // An empty cell stores the text "False" from false.ToString() in
                                // the string property. No Is... flag is involved.
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.JpegColor = false.ToString(); ;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.JpegColor = Val;
                            }
                        }

                        // IFAX:JPEGグレー
                        if (headerPos.ContainsKey("Compression_JpegGray"))
                        {
                            // JPEG gray follows the JPEG color rule: an empty cell stores "False",
                            // and other text is stored as is.
                            Val = str[System.Convert.ToInt32(headerPos["Compression_JpegGray"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.JpegGray = false.ToString(); ;
                            }
                            else
                            {
                                newData.FaxConfiguration.IfaxMode.Capability.Compression.JpegGray = Val;
                            }
                        }

                        // Every entry is marked NEW, whatever the file says, before Copy() is
                        // called on it. The list receives the object Copy() returns, not newData
                        // itself.
                        newData.EditFlag = CEnumDefine.EEditFlag.NEW;

                        // リスト追加
                        abbrInfoList.Add(newData.Copy());

                        // The count rises only after Add returns, so it matches the number of
                        // entries added up to this point.
                        iRet++;
                    }
                }
            }
            catch (Exception)
            {
                // The exception is discarded, so the caller cannot tell which row or column
                // failed, only that the result is -1.
                iRet = -1;
            }

            // A header with no row of two or more fields returns 0, which is outside the 1-or-more
            // success range in the header comment.
            return iRet;
        }


        //*****************************************************/
        /**  SetGroupData_CSVメソッド
         *
         * @param	[I] xmlMessage         : xmlメッセージ(未使用)
         *			[I] fileName           : CSVファイル名
         *          [O] grpInfoList        : 内容に従い設定
         * @return	1以上 : 正常取得
         *			上記以外 : 取得失敗
         * 
         ***************************************************************/
        public static Int32 SetGroupData_CSV(string xmlMessage, ref string fileName, CGroupAbbrCollection grpInfoList)
        {
            // Holds the number of groups added so far. The catch below returns -1 instead after a
            // failure part way through.
            string strWorkSectionText = "";
            // Counts groups added. It stays 0 when the section has no usable data row.
            int iRet = 0;

            // Only a missing file stops the call before the section is read. Unlike
            // SetAbbrData_CSV, a null list does not.
            if (!File.Exists(fileName))
            {// ファイルが無い場合
                return (-1);
            }

            if (grpInfoList == null)
            {
                // With a null argument, parsing goes on against this new local collection and the
                // count is still returned.
                grpInfoList = new CGroupAbbrCollection();
            }

            // 変換後アドレスDO作成
            CGroupAbbr newData = null;

            // An exception stops parsing. Groups added before it remain, and -1 is
            // returned.
            try
            {
                // Reads the "#Group" section. Null or empty text returns -1 below.
                strWorkSectionText = ReadSection(fileName, "#Group");
                if (strWorkSectionText == null || strWorkSectionText.Length == 0)
                {
                    return (-1);
                }

                // Lines are split as in SetAbbrData_CSV, with Environment.NewLine first so a CRLF
                // pair counts as one break.
                string[] delimitersCrLf = { System.Environment.NewLine, "\r", "\n" };

                string[] arrAllData = strWorkSectionText.Split(delimitersCrLf, StringSplitOptions.None);
                string[] headerData = arrAllData[0].Split(System.Convert.ToChar("\t"));
                string[] str = null;

                Hashtable headerPos = new Hashtable();
                // Column names come from eGROUP_DATAS, an enum separate from the one used for
                // abbreviation entries.
                String[] arrKeyNames = System.Enum.GetNames(typeof(CCommon.eGROUP_DATAS));
                string Val = String.Empty;
                // ヘッダー情報の列名の位置を登録する。
                for (int i = 0; i <= headerData.Length - 1; i++)
                {
                    for (int j = arrKeyNames.Length - 1, end = 0; j >= end; j--)
                    {
                        if (headerData[i].Equals(arrKeyNames[j]))
                        {
                            // Duplicate header names keep the last index, as in SetAbbrData_CSV.
                            headerPos[arrKeyNames[j]] = i;
                        }
                    }
                }

                // データ登録
                for (int index = 1; index <= arrAllData.Length - 1; index++)
                {
                    str = arrAllData[index].Split(System.Convert.ToChar("\t"));
                    // Rows with fewer than two fields are skipped. No SetDefault call is made on
                    // the group object, so fields without a column keep whatever the constructor
                    // sets.
                    if (str != null && str.Length >= 2)
                    {
                        // 変換後アドレスDO作成
                        newData = new CGroupAbbr();
                        // The GroupNo column feeds GroupAbbrNo. The column name and the property
                        // name differ.
                        if (headerPos.ContainsKey("GroupNo"))
                            newData.GroupAbbrNo = str[System.Convert.ToInt32(headerPos["GroupNo"])];
                        if (headerPos.ContainsKey("Name"))
                            newData.Name = str[System.Convert.ToInt32(headerPos["Name"])];
                        if (headerPos.ContainsKey("SendGroup"))
                            newData.SendGroup = str[System.Convert.ToInt32(headerPos["SendGroup"])];
                        // The refer-licence fallbacks match the abbreviation loader: "Level" for
                        // the mode, "1" for the group number and "0" for the level.
                        if (headerPos.ContainsKey("UseReferLicence"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["UseReferLicence"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.ReferLicence.UseReferLicence = "Level";
                            }
                            else
                            {
                                newData.ReferLicence.UseReferLicence = Val;
                            }
                        }
                        if (headerPos.ContainsKey("ReferGroupNo"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["ReferGroupNo"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.ReferLicence.ReferGroupNo = "1";
                            }
                            else
                            {
                                newData.ReferLicence.ReferGroupNo = Val;
                            }
                        }
                        if (headerPos.ContainsKey("ReferPossibleLevel"))
                        {
                            Val = str[System.Convert.ToInt32(headerPos["ReferPossibleLevel"])];
                            if (Val == null || Val.Length == 0)
                            {
                                newData.ReferLicence.ReferPossibleLevel = "0";
                            }
                            else
                            {
                                newData.ReferLicence.ReferPossibleLevel = Val;
                            }
                        }

                        if (headerPos.ContainsKey("AbbrNoList"))
                        {
                            // Clearing first means the list holds only the numbers from this row,
                            // whatever the constructor placed there.
                            newData.AbbrNoList.Clear();
                            // Example: "3:7:12" yields "3", "7" and "12". An empty cell yields one
                            // empty string, which is still added, and no entry is trimmed or
                            // checked for duplicates.
                            string[] abbrNoList = str[System.Convert.ToInt32(headerPos["AbbrNoList"])].Split(Convert.ToChar(":")); // 型BMLinkSの[:]
                            for (int i = 0, end = abbrNoList.Length - 1; i <= end; i++)
                            {
                                newData.AbbrNoList.Add(abbrNoList[i]);
                            }
                        }

                        // Every group is marked NEW, whatever the file contains.
                        newData.EditFlag = CEnumDefine.EEditFlag.NEW;

                        // リスト追加
                        grpInfoList.Add(newData);

                        // The group object itself, not a copy, is added, and the count rises only
                        // after Add returns.
                        iRet++;
                    }
                }
            }
            catch (Exception)
            {
                // Any failure, including a row shorter than a recorded column index, replaces the
                // count with -1.
                iRet = -1;
            }

            // A value of 0 means the section had a header but no row with two or more fields.
            return (iRet);
        }

        #endregion
    }
}
