/*
 * Reads tab-separated sections of a settings file into auth-device and scan setting objects, and
 * writes package data files from setting and user objects. Each reader takes one named section
 * through ReadSection, treats its first line as column names, keeps only names that match a member
 * of a CCommon enum, and maps each later line of two or more fields by column index. The writers
 * create or overwrite the target file, write a file header line, then data headers, column
 * headers, record lines and closing "@End" lines, and close the stream in finally. Failures inside
 * the try blocks are caught and reported as false, or as -1 for the user writer.
 */
using System;
using System.IO;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using System.Collections;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /********************************************************************************/
    /* 機能名称  ： MessageUtility                                                  */
    /* 機能説明  ： 共通メッセージUtility                                           */
    /********************************************************************************/
    public partial class CMessageUtility
    {
        #region メソッド

        #region <データ取得処理>
        #region <CSV-AuthDeviceData>
        /// <summary>
        /// 認証デバイス情報画面のAuthDevice情報をデータセットに格納する
        /// </summary>
        /// <param name="xmlMessage">Function</param>
        /// <param name="oAuthDeviceSetting">CAuthDeviceSetting</param>
        /// <returns>CAuthDeviceSettingクラス</returns>
        public static bool SetAuthDevice_CSV(string xmlMessage, ref string fileName, ref CAuthDeviceSetting oAuthDeviceSetting)
        {
            string sFileData = "";
            string PBDate;
            int sCount = -1;
            // A missing file returns false before the ref argument is touched.
            if (File.Exists(fileName) == false) return false;
            // A null object is replaced here, before the section is read, so through ref the
            // caller receives this new object even when a later step returns false.
            if (oAuthDeviceSetting == null) oAuthDeviceSetting = new CAuthDeviceSetting();
            try
            {
                // Only the text of the "#AuthDevice" section is used; a null or empty result ends
                // the call with false and leaves the object unfilled.
                sFileData = ReadSection(fileName, "#AuthDevice");

                if ((sFileData == null) || (sFileData.Length == 0))
                {
                    return false;
                }

                // Environment.NewLine is listed first, so a Windows "\r\n" pair splits once
                // instead of leaving an empty piece between "\r" and "\n"; with
                // StringSplitOptions.None blank lines still become empty entries, and those fail
                // the two-field check below.
                string[] substr = { Environment.NewLine, "\r", "\n" };
                string[] sLine = sFileData.Split(substr, System.StringSplitOptions.None);
                // Split always returns at least one element, so sLine[0] exists even for one-line
                // text; that line is the header, and its tab-separated cells give the column
                // order.
                string[] sContll = sLine[0].Split(Convert.ToChar("\t"));
                string[] sCont = null;
                Hashtable htContll = new Hashtable();
                // The names of eAUTHDEVICE_DATAS are the only column names this method accepts;
                // matching uses case-sensitive ordinal Equals, so a header cell differing from an
                // enum name only in case is ignored.
                string[] itemDatas = Enum.GetNames(typeof(PackageData.CCommon.eAUTHDEVICE_DATAS));
                // Builds the map from accepted column name to zero-based position. For the header
                // "CardType<TAB>Extra<TAB>SsfcRoomNo", CardType maps to 0 and SsfcRoomNo to 2 when
                // both are enum names and Extra is not; a name repeated in the header keeps its
                // last position.
                for (int i = 0; i <= sContll.Length - 1; i++)
                {
                    for (int j = 0; j <= itemDatas.Length - 1; j++)
                    {
                        if (sContll[i].Equals(itemDatas[j]))
                        {
                            htContll[itemDatas[j]] = i;
                        }
                    }
                }

                // Rows from index 1 on are data. Every row writes into the same single object, so
                // when several rows pass the field check the last one's values remain, including
                // the two code lists, which are cleared before each refill; Bio fields differ,
                // since a blank cell there keeps the earlier value.
                for (int iDataRecordNumber = 1; iDataRecordNumber <= sLine.Length - 1; iDataRecordNumber++)
                {
                    //*** タブで分割する
                    sCont = sLine[iDataRecordNumber].Split(Convert.ToChar("\t"));

                    //**** 要素数チェック **************
                    if (sCont != null && sCont.Length >= 2)
                    {
                        // The loop variable is not used in the body, so every pass repeats the
                        // same assignments from the mapped columns and the object ends as after a
                        // single pass; the list regions clear their list first, so repeats add no
                        // duplicate entries.
                        for (int i = 0; i <= sCont.Length - 1; i++)
                        {
                            #region Device認証方式
                            if (htContll.ContainsKey("DeviceAurhMethod"))
                            {
                                // The header must spell this column "DeviceAurhMethod" for the
                                // value to reach DeviceAuthMethod. A mapped index past the row's
                                // last field throws IndexOutOfRangeException, which the catch
                                // turns into false: with a five-column header and a three-field
                                // row, any column mapped to 3 or 4 fails, and fields set before it
                                // stay set.
                                oAuthDeviceSetting.DeviceAuthMethod = sCont[Convert.ToInt32(htContll["DeviceAurhMethod"])];
                            }
                            #endregion
                            #region カード動作設定
                            if (htContll.ContainsKey("CardActionSetting"))
                            {
                                // Card values are copied verbatim, so an empty cell sets an empty
                                // string; compare the Bio fields below, which skip empty cells.
                                oAuthDeviceSetting.CardAuthSetting.CardActionSetting = sCont[Convert.ToInt32(htContll["CardActionSetting"])];
                            }
                            #endregion

                            #region カードタイプ
                            if (htContll.ContainsKey("CardType"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardType = sCont[Convert.ToInt32(htContll["CardType"])];
                            }
                            #endregion

                            #region SSFC 室 
                            // The SSFC attributes from here through the code lists are stored as
                            // the raw cell strings, with no range or format check in this method.
                            if (htContll.ContainsKey("SsfcRoomNo"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo = sCont[Convert.ToInt32(htContll["SsfcRoomNo"])];
                            }
                            #endregion
                            #region SSFC 階 
                            if (htContll.ContainsKey("SsfcFloorNo"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo = sCont[Convert.ToInt32(htContll["SsfcFloorNo"])];
                            }
                            #endregion

                            #region SSFC 棟 
                            if (htContll.ContainsKey("SsfcBuildingNo"))
                            {
                                // The SsfcBuildingNo column feeds the property spelled
                                // BuildingrNo.
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo = sCont[Convert.ToInt32(htContll["SsfcBuildingNo"])];
                            }
                            #endregion

                            #region SSFC エリア 
                            if (htContll.ContainsKey("SsfcAreaNo"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo = sCont[Convert.ToInt32(htContll["SsfcAreaNo"])];
                            }
                            #endregion
                            #region セキュリティレベル(共通)
                            if (htContll.ContainsKey("SsfcSecurityLevel"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel = sCont[Convert.ToInt32(htContll["SsfcSecurityLevel"])];
                            }
                            #endregion
                            #region 認証連携識別データ
                            if (htContll.ContainsKey("SsfcDiscriminationCode"))
                            {
                                //*** リストをクリアする
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Clear();
                                //*** ":"で分割する
                                PBDate = sCont[Convert.ToInt32(htContll["SsfcDiscriminationCode"])];
                                // Splitting on ':' gives one list entry per piece: "A1:B2" gives
                                // two entries, "A1" and "B2", and an empty cell still gives one
                                // entry with an empty code, because Split on an empty string
                                // returns one empty element.
                                string[] PBWork = PBDate.Split(Convert.ToChar(":"));

                                //*** リストを作成する
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf oDiscriminationCodeinf = null;
                                for (int iDataRecordNumberCon = 0; iDataRecordNumberCon <= PBWork.Length - 1; iDataRecordNumberCon++)
                                {
                                    oDiscriminationCodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    oDiscriminationCodeinf.DiscriminationCode = PBWork[iDataRecordNumberCon];
                                    // Each piece goes into a new CDiscriminationCodeinf, and the
                                    // list receives that object's Copy(), in the order the pieces
                                    // appear in the cell.
                                    oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(oDiscriminationCodeinf.Copy());
                                }
                            }
                            #endregion
                            #region 法人コード
                            // The same SsfcCompanyCode cell feeds both the single CompanyCode here
                            // and CompanyCodeList below: "C1:C2" leaves CompanyCode as "C1:C2" and
                            // the list as "C1" and "C2".
                            if (htContll.ContainsKey("SsfcCompanyCode"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode = sCont[Convert.ToInt32(htContll["SsfcCompanyCode"])];
                            }
                            #endregion
                            #region 法人コード
                            // CompanyCodeList is cleared and refilled by the same ':' rule as the
                            // discrimination codes, one entry per piece.
                            if (htContll.ContainsKey("SsfcCompanyCode"))
                            {
                                //*** リストをクリアする
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList.Clear();
                                //*** ":"で分割する
                                PBDate = sCont[Convert.ToInt32(htContll["SsfcCompanyCode"])];
                                string[] PBWork = PBDate.Split(Convert.ToChar(":"));

                                //*** リストを作成する
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf oCompanyCodeinf = null;
                                for (int iDataRecordNumberCon = 0; iDataRecordNumberCon <= PBWork.Length - 1; iDataRecordNumberCon++)
                                {
                                    oCompanyCodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf();
                                    oCompanyCodeinf.CompanyCode = PBWork[iDataRecordNumberCon];
                                    oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList.Add(oCompanyCodeinf.Copy());
                                }
                            }
                            #endregion
                            #region IdStamp
                            // LEGIC values go to LegicPid and are set even when the cell is empty.
                            if (htContll.ContainsKey("LegicPidIdStamp"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp = sCont[Convert.ToInt32(htContll["LegicPidIdStamp"])];
                            }
                            #endregion
                            #region PID長
                            if (htContll.ContainsKey("LegicPidPidLength"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength = sCont[Convert.ToInt32(htContll["LegicPidPidLength"])];
                            }
                            #endregion
                            #region Mifare鍵A
                            // The header names are "Mifarekey1" and "Mifarekey2" with a lower-case
                            // k, while the target properties are MifareKey1 and MifareKey2.
                            if (htContll.ContainsKey("Mifarekey1"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 = sCont[Convert.ToInt32(htContll["Mifarekey1"])];
                            }
                            #endregion
                            #region Mifare鍵B
                            if (htContll.ContainsKey("Mifarekey2"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 = sCont[Convert.ToInt32(htContll["Mifarekey2"])];
                            }
                            #endregion

                            #region MifareBlock No.
                            if (htContll.ContainsKey("MifareBlockNo"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo = sCont[Convert.ToInt32(htContll["MifareBlockNo"])];
                            }
                            #endregion
                            #region MifareKey No.
                            if (htContll.ContainsKey("MifareKeyNo"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo = sCont[Convert.ToInt32(htContll["MifareKeyNo"])];
                            }
                            #endregion

                            #region HidClassIdBlockNumber
                            // The three HidClass columns fill HidIClass; HidClassStartPosition is
                            // the one whose value lands in a property of another name,
                            // IdByteAddress.
                            if (htContll.ContainsKey("HidClassIdBlockNumber"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber = sCont[Convert.ToInt32(htContll["HidClassIdBlockNumber"])];
                            }
                            #endregion
                            #region HidClassIdLength
                            if (htContll.ContainsKey("HidClassIdLength"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength = sCont[Convert.ToInt32(htContll["HidClassIdLength"])];
                            }
                            #endregion
                            #region HidClassStartPosition
                            if (htContll.ContainsKey("HidClassStartPosition"))
                            {
                                oAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress = sCont[Convert.ToInt32(htContll["HidClassStartPosition"])];
                            }
                            #endregion

                            #region 認証オプション BioActionSetting
                            {
                                // Bio settings change only for a non-empty cell, so a blank cell
                                // keeps whatever the object already held, such as a value from an
                                // earlier row or from a caller-supplied object.
                                if (htContll.ContainsKey("BioActionSetting"))
                                {
                                    PBDate = sCont[Convert.ToInt32(htContll["BioActionSetting"])];
                                    if (!string.IsNullOrEmpty(PBDate))
                                    {
                                        oAuthDeviceSetting.BiometricAuthSetting.BioActionSetting = PBDate;
                                    }
                                }
                            }
                            #endregion
                            #region 認証オプション AlarmSound
                            {
                                if (htContll.ContainsKey("BioAlarmSound"))
                                {
                                    PBDate = sCont[Convert.ToInt32(htContll["BioAlarmSound"])];
                                    if (!string.IsNullOrEmpty(PBDate))
                                    {
                                        oAuthDeviceSetting.BiometricAuthSetting.AlarmSound = PBDate;
                                    }
                                }
                            }
                            #endregion
                            #region 認証オプション SecurityLevel
                            {
                                if (htContll.ContainsKey("BioSecurityLevel"))
                                {
                                    PBDate = sCont[Convert.ToInt32(htContll["BioSecurityLevel"])];
                                    if (!string.IsNullOrEmpty(PBDate))
                                    {
                                        oAuthDeviceSetting.BiometricAuthSetting.SecurityLevel = PBDate;
                                    }
                                }
                            }
                            #endregion
                            #region 認証オプション AuthDeviceType
                            {
                                if (htContll.ContainsKey("BioAuthDeviceType"))
                                {
                                    PBDate = sCont[Convert.ToInt32(htContll["BioAuthDeviceType"])];
                                    if (!string.IsNullOrEmpty(PBDate))
                                    {
                                        oAuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = PBDate;
                                    }
                                }
                            }
                            #endregion
                        }
                        sCount++;

                    }
                }
            }
            catch (Exception ex)
            {
                // Any exception inside the try, such as an index past the row's end or a throwing
                // ReadSection, gives false, and the object keeps whatever was assigned before the
                // throw.
                return false;
            }
            // True also covers a section with only a header line or only rows of fewer than two
            // fields; in that case nothing is assigned.
            return true;
        }
        #endregion

        #region<CSV-ScanData>
        /// <summary>
        /// スキャン設定の値を格納する
        /// </summary>
        /// <param name="xmlMessage">Function</param>
        /// <param name="oScanSetting">CScan</param>
        /// <returns>CScanクラス</returns>
        public static bool SetScanData_CSV(string xmlMessage, ref string fileName, ref CScan oScanSetting)
        {

            // Reads the "#Scan" section into oScanSetting, creating it if null. It returns false
            // when the file is missing, the section is empty or parsing throws.
            string sFileData = "";
            int sCount = -1;
            if (File.Exists(fileName) == false) return false;
            // The new object is created before the section read, so it reaches the caller through
            // ref even when the call later returns false.
            if (oScanSetting == null) oScanSetting = new CScan();
            try
            {
                sFileData = ReadSection(fileName, "#Scan");

                if ((sFileData == null) || (sFileData.Length == 0))
                {
                    return false;
                }
                string[] substr = { Environment.NewLine, "\r", "\n" };
                string[] sLine = sFileData.Split(substr, System.StringSplitOptions.None);
                string[] sContll = sLine[0].Split(Convert.ToChar("\t"));
                string[] sCont = null;
                Hashtable htContll = new Hashtable();
                // Column names come from eSCAN_DATAS, so header cells that are not members of that
                // enum are ignored here even when other sections use them.
                string[] itemDatas = Enum.GetNames(typeof(PackageData.CCommon.eSCAN_DATAS));
                for (int i = 0; i <= sContll.Length - 1; i++)
                {
                    for (int j = 0; j <= itemDatas.Length - 1; j++)
                    {
                        if (sContll[i].Equals(itemDatas[j]))
                        {
                            htContll[itemDatas[j]] = i;
                        }
                    }
                }

                // Unlike the auth-device reader there is no inner per-field loop; each qualifying
                // row is assigned once, and with several rows the last one's values remain.
                for (int iDataRecordNumber = 1; iDataRecordNumber <= sLine.Length - 1; iDataRecordNumber++)
                {
                    //*** タブで分割する
                    sCont = sLine[iDataRecordNumber].Split(Convert.ToChar("\t"));

                    //**** 要素数チェック **************
                    if (sCont != null && sCont.Length >= 2)
                    {
                        #region <App終了後の送信をプリントへ振り分ける>
                        // Both print-in-sending values sit under PrintInSending and are copied
                        // verbatim, so an empty cell sets an empty string.
                        if (htContll.ContainsKey("LongPaperSend"))
                        {
                            oScanSetting.PrintInSending.LongPaperSend = sCont[Convert.ToInt32(htContll["LongPaperSend"])];
                        }
                        if (htContll.ContainsKey("PrintInFaxSending"))
                        {
                            oScanSetting.PrintInSending.PrintInFaxSending = sCont[Convert.ToInt32(htContll["PrintInFaxSending"])];
                        }
                        #endregion

                        #region <TWAINパネルロックタイムアウト>
                        if (htContll.ContainsKey("TwainPanelLockTimeOut"))
                        {
                            // The TwainPanelLockTimeOut column is stored at
                            // ScanFunction.RealTwainDefault.PanelLockTimeOut.
                            oScanSetting.ScanFunction.RealTwainDefault.PanelLockTimeOut = sCont[Convert.ToInt32(htContll["TwainPanelLockTimeOut"])];
                        }
                        #endregion

                        #region <メール件名変更>
                        if (htContll.ContainsKey("ScanEmailSubjectNo"))
                        {
                            // The subject and content numbers go to
                            // ScanDefault.SendDetailMode.Email as plain strings, read apart from
                            // the subject and content lists that the two methods below fill.
                            oScanSetting.ScanDefault.SendDetailMode.Email.SubjectNo = sCont[Convert.ToInt32(htContll["ScanEmailSubjectNo"])];
                        }
                        #endregion

                        #region <本文テキスト番号変更>
                        if (htContll.ContainsKey("ScanEmailContentNo"))
                        {
                            oScanSetting.ScanDefault.SendDetailMode.Email.ContentNo = sCont[Convert.ToInt32(htContll["ScanEmailContentNo"])];
                        }
                        #endregion
                        #region <MONO圧縮形式>
                        // Mono and JPEG compression values sit directly on CScan.
                        if (htContll.ContainsKey("CompressMono"))
                        {
                            oScanSetting.CompressMono = sCont[Convert.ToInt32(htContll["CompressMono"])];
                        }

                        if (htContll.ContainsKey("CompressJpeg"))
                        {
                            oScanSetting.CompressJpeg = sCont[Convert.ToInt32(htContll["CompressJpeg"])];
                        }
                        #endregion
                        sCount++;

                    }
                }


            }
            catch (Exception ex)
            {
                return false;
            }
            // True even when no row qualified; the CScan then keeps the values it had before the
            // call, or what a new CScan holds.
            return true;

        }

        /// <summary>
        /// メール件名変更の値を格納する
        /// </summary>
        /// <param name="objFile">ファイル参照</param>
        /// <param name="xmlMessage">Function</param>
        /// <param name="oScanSetting">CScan</param>
        /// <returns>CScanクラス</returns>
        public static bool SetEmailTitle_CSV(string xmlMessage, ref string fileName, ref CScan oScanSetting)
        {

            string sFileData = "";
            int sCount = 0;
            if (File.Exists(fileName) == false) return false;
            // Unlike the two readers above, a null CScan is not created; the call returns false
            // and no list is touched.
            if (oScanSetting == null) return false;
            try
            {
                // Reads the "#Subject" section; header names are matched against
                // eEMAILSUBJECT_DATAS.
                sFileData = ReadSection(fileName, "#Subject");

                if ((sFileData == null) || (sFileData.Length == 0))
                {
                    return false;
                }

                string[] substr = { Environment.NewLine, "\r", "\n" };
                string[] sLine = sFileData.Split(substr, System.StringSplitOptions.None);
                string[] sContll = sLine[0].Split(Convert.ToChar("\t"));
                string[] sCont = null;
                Hashtable htContll = new Hashtable();
                string[] itemDatas = Enum.GetNames(typeof(PackageData.CCommon.eEMAILSUBJECT_DATAS));
                for (int i = 0; i <= sContll.Length - 1; i++)
                {
                    for (int j = 0; j <= itemDatas.Length - 1; j++)
                    {
                        if (sContll[i].Equals(itemDatas[j]))
                        {
                            htContll[itemDatas[j]] = i;
                        }
                    }
                }
                // The list is cleared only after the section was found and the header mapped, so a
                // missing file, null object or empty section leaves the earlier subjects intact;
                // an exception after this point leaves the list holding only the rows added before
                // it.
                oScanSetting.SubjectSettingList.Clear();
                CSubjectSetting oSubjectSetting = null;
                for (int iDataRecordNumber = 1; iDataRecordNumber <= sLine.Length - 1; iDataRecordNumber++)
                {
                    //*** タブで分割する
                    sCont = sLine[iDataRecordNumber].Split(Convert.ToChar("\t"));

                    //**** 要素数チェック **************
                    if (sCont != null && sCont.Length >= 2)
                    {
                        // Each row gets a new CSubjectSetting reset by SetDefault(false), so a
                        // column missing from the header leaves that field at its default instead
                        // of carrying over the previous row's value.
                        oSubjectSetting = new CSubjectSetting();
                        oSubjectSetting.SetDefault(false);

                        if (htContll.ContainsKey("SubjectNo"))
                        {
                            oSubjectSetting.SubjectNo = sCont[Convert.ToInt32(htContll["SubjectNo"])];
                        }

                        if (htContll.ContainsKey("SubjectTitle"))
                        {
                            oSubjectSetting.SubjectTitle = sCont[Convert.ToInt32(htContll["SubjectTitle"])];
                        }

                        // One entry per row with two or more fields, in file order: a section with
                        // three data rows, one of them blank, yields two entries. Rows are not
                        // merged by SubjectNo.
                        oScanSetting.SubjectSettingList.Add(oSubjectSetting.Copy());
                        sCount++;
                    }
                }
            }
            catch (Exception ex)
            {
                return false;
            }
            // True with an empty list when the section has a header but no qualifying rows.
            return true;

        }

        /// <summary>
        /// メール本文の値を格納する
        /// </summary>
        /// <param name="objFile">ファイル参照</param>
        /// <param name="xmlMessage">Function</param>
        /// <param name="oScanSetting">CScan</param>
        /// <returns>CScanクラス</returns>
        public static bool SetEmailContent_CSV(string xmlMessage, ref string fileName, ref CScan oScanSetting)
        {

            string sFileData = "";
            int sCount = 0;
            if (File.Exists(fileName) == false) return false;
            // A null CScan returns false, as in SetEmailTitle_CSV.
            if (oScanSetting == null) return false;
            try
            {
                // Reads the "#Content" section; column names come from eEMAILCONTENT_DATAS.
                sFileData = ReadSection(fileName, "#Content");

                if ((sFileData == null) || (sFileData.Length == 0))
                {
                    return false;
                }

                string[] substr = { Environment.NewLine, "\r", "\n" };
                string[] sLine = sFileData.Split(substr, System.StringSplitOptions.None);
                string[] sContll = sLine[0].Split(Convert.ToChar("\t"));
                string[] sCont = null;
                Hashtable htContll = new Hashtable();
                string[] itemDatas = Enum.GetNames(typeof(PackageData.CCommon.eEMAILCONTENT_DATAS));
                for (int i = 0; i <= sContll.Length - 1; i++)
                {
                    for (int j = 0; j <= itemDatas.Length - 1; j++)
                    {
                        if (sContll[i].Equals(itemDatas[j]))
                        {
                            htContll[itemDatas[j]] = i;
                        }
                    }
                }
                // Cleared at the same point as the subject list, so any earlier false leaves the
                // existing contents untouched.
                oScanSetting.ContentSettingList.Clear();
                CContentSetting oContentSetting = null;
                for (int iDataRecordNumber = 1; iDataRecordNumber <= sLine.Length - 1; iDataRecordNumber++)
                {
                    //*** タブで分割する
                    sCont = sLine[iDataRecordNumber].Split(Convert.ToChar("\t"));

                    //**** 要素数チェック **************
                    if (sCont != null && sCont.Length >= 2)
                    {
                        // A new SetDefault(false) object per row keeps fields without a mapped
                        // column at their defaults.
                        oContentSetting = new CContentSetting();
                        oContentSetting.SetDefault(false);

                        if (htContll.ContainsKey("ContentNo"))
                        {
                            oContentSetting.ContentNo = sCont[Convert.ToInt32(htContll["ContentNo"])];
                        }

                        if (htContll.ContainsKey("Content"))
                        {
                            oContentSetting.Content = sCont[Convert.ToInt32(htContll["Content"])];
                        }

                        // Appends a Copy() per qualifying row in file order, with no check for
                        // repeated ContentNo values.
                        oScanSetting.ContentSettingList.Add(oContentSetting.Copy());
                        sCount++;
                    }
                }
            }
            catch (Exception ex)
            {
                return false;
            }
            return true;

        }
        #endregion

        #endregion //<データ取得処理>

        #region <パッケージデータ作成処理>

        /// <summary>
        /// Scan設定データの作成を行う
        /// </summary>
        /// <param name="inProductName">商品名</param>
        /// <param name="fileName">ファイル名</param>
        /// <param name="oScanSetting">CScan</param>
        /// <returns>真偽値</returns>
        public static bool MakeScanSettingPackageData(
            string OapMajor,
            string OapMinor,
            string inProductName, 
            string fileName, 
            CScan oScanSetting
            )
        {
            //***** VersionObjの取得 ************************************
            StreamWriter objStream = null;
            FileHeader objFileHeader = null;
            DataHeader objDataHeader_SettingInfo = null;
            DataHeader objDataHeader_Subject = null;
            DataHeader objDataHeader_Content = null;
            try
            {
                // The file header gets both OAP version parts, the product name and the string
                // form of myHasHDD.
                objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                //***** DataObjの取得 ***************************************
                objDataHeader_SettingInfo = new DataHeader(CCommon.DataTypeEnum.Scan);
                objDataHeader_Subject = new DataHeader(CCommon.DataTypeEnum.EmailTitle);
                objDataHeader_Content = new DataHeader(CCommon.DataTypeEnum.EmailContent);
                //***** ファイル書き込みの準備 ******************************
                objFileHeader.IsIntegrate = "mfp";
                // IsIntegrate is set to "mfp" and Version overwritten before the header line is
                // written. Because OapMajor is a string, the "00" format is not applied: "51" and
                // "3" give "@Ver513", while "5" and "3" give "@Ver53".
                objFileHeader.Version = String.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
                // Append is false, so the file is created or an existing one truncated; nothing is
                // written until the header lines below.
                objStream = new StreamWriter(fileName, false);
                objStream.WriteLine(objFileHeader.GetLine());
                // File layout: header line, then three blocks for scan settings, e-mail subjects
                // and e-mail contents, each a data header, a column header, one normalized record
                // line and "@End". Only this first data header uses GetLine_Citrin; the subject
                // and content headers use GetLine.
                objStream.WriteLine(objDataHeader_SettingInfo.GetLine_Citrin());
                //***** データの挿入 ****************************************
                //***** スキャン設定情報 *************************************
                objStream.WriteLine(CScan.GetPackageHeader());
                objStream.WriteLine(normalizedForPackageData(oScanSetting.GetPackageDataRecord()));
                objStream.WriteLine("@End");
                objStream.WriteLine(objDataHeader_Subject.GetLine());
                objStream.WriteLine(CScan.GetPackageSubjectHeader());
                // All subjects come from one GetPackageSubjectDataRecord call written by one
                // WriteLine, and likewise the contents below, so the number of physical lines
                // depends on what that string contains.
                objStream.WriteLine(normalizedForPackageData(oScanSetting.GetPackageSubjectDataRecord()));
                objStream.WriteLine("@End");
                objStream.WriteLine(objDataHeader_Content.GetLine());
                objStream.WriteLine(CScan.GetPackageContentHeader());
                objStream.WriteLine(normalizedForPackageData(oScanSetting.GetPackageContentDataRecord()));
                objStream.WriteLine("@End");
                // Returning here still runs finally, which closes the stream and flushes the
                // buffered text; an exception from Close is swallowed there, so true is returned
                // even then.
                return true;
            }
            catch (Exception ex)
            {
                // A failure after the StreamWriter was created, including a null oScanSetting,
                // leaves a partly written file on disk; the caller only sees false.
                return false;
            }
            finally
            {
                // Close runs in its own try, so a failing close cannot replace the result already
                // chosen in the try or catch.
                if (objStream != null)
                {
                    try
                    {
                        objStream.Close();
                    }
                    catch (Exception ex)
                    {
                    }
                    objStream = null;
                }
            }
        }
		/// <summary>
        /// 認証設定データの作成を行う
        /// </summary>
        /// <param name="IsOldMachine">旧機種フラグ</param>
        /// <param name="OapMajor">OAPバージョン(Major)</param>
        /// <param name="OapMinor">OAPバージョン(Minor)</param>
		/// <param name="inProductName">機種名</param>
		/// <param name="fileName">作成先ファイル名</param>
		/// <param name="oAuthSetting">CAuthSetting</param>
		/// <returns>真偽値</returns>
		public static bool MakeAuthSettingPackageData(
            bool IsOldMachine,
            string OapMajor,
            string OapMinor,
            string inProductName,
            string fileName,
            CAuthSetting oAuthSetting,
            string sSysObjID,
            bool IsDeleteServer = false
            )
		{
			//***** VersionObjの取得 ************************************
            StreamWriter objStream = null;
            FileHeader objFileHeader = null;
            DataHeader objDataHeader_AuthSetting = null;
            DataHeader objDataHeader_ExServer = null;
            string strExServer = string.Empty;

            try
			{
                // When IsCitrinSAIOPhase1 accepts sSysObjID, AuthType is forced to "Device" on the
                // caller's object before anything is written; the change stays on that object
                // after return, even if writing later fails.
                if (IsCitrinSAIOPhase1(sSysObjID))
                {
                    oAuthSetting.AuthMode.AuthType = "Device";
                }
                objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                //***** DataObjの取得 ***************************************
                objDataHeader_AuthSetting = new DataHeader(CCommon.DataTypeEnum.AuthSetting);
                objDataHeader_ExServer = new DataHeader(CCommon.DataTypeEnum.ExServer);
                //***** ファイル書き込みの準備 ******************************
                objFileHeader.IsIntegrate = "mfp";
                // Version follows the same rule as in the scan writer, so OapMajor "51" with
                // OapMinor "4" yields "@Ver514".
                objFileHeader.Version = String.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
                objStream = new StreamWriter(fileName, false);
                objStream.WriteLine(objFileHeader.GetLine());
                // Layout: file header, AuthSetting data header, column header and one auth record,
                // then the ExServer data header and column header, an optional ex-server record
                // line and a single closing "@End"; no "@End" separates the two blocks.
                objStream.WriteLine(objDataHeader_AuthSetting.GetLine_Citrin());
                //***** データの挿入 ****************************************
                //***** 認証設定情報 *****************************************
                objStream.WriteLine(CAuthSetting.GetPackageHeader());
                objStream.WriteLine(normalizedForPackageData(oAuthSetting.GetPackageDataRecord()));
                objStream.WriteLine(objDataHeader_ExServer.GetLine_Citrin());
                objStream.WriteLine(CAuthSetting.GetPackageExServerHeader());
                // The ex-server record depends on IsDeleteServer, which defaults to false, and on
                // IsOldMachine; this call is the only use of IsOldMachine in this method.
                strExServer = normalizedForPackageData(oAuthSetting.GetPackageDataExServerRecord(IsDeleteServer,IsOldMachine));
                // A null or empty ex-server record is skipped, so the ExServer column header is
                // followed directly by "@End".
                if ((strExServer != null) && (strExServer.Length > 0))
                {
                    objStream.WriteLine(strExServer);
                }
                objStream.WriteLine("@End");
				return true;
			}
			catch (Exception ex)
			{
				// Any failure, including a null oAuthSetting, returns false and may leave a partly
				// written file.
				return false;
            }
            finally
            {
                if (objStream != null)
                {
                    try
                    {
                        objStream.Close();
                    }
                    catch (Exception ex)
                    {
                    }
                    objStream = null;
                }
            }
        }

		/// <summary>
        /// 内蔵認証設定データの作成を行う
        /// </summary>
        /// <param name="OapMajor">OAPバージョン(Major)</param>
        /// <param name="OapMinor">OAPバージョン(Minor)</param>
		/// <param name="inProductName">機種名</param>
		/// <param name="fileName">作成先ファイル名</param>
		/// <param name="oAuthSetting">CAuthSetting</param>
		/// <returns>真偽値</returns>
		public static bool MakeAuthDeviceSettingPackageData_Citrin(
            string OapMajor,
            string OapMinor,
            string inProductName,
            string fileName,
			CAuthDeviceSetting oAuthDeviceSetting
			)
		{
			//***** VersionObjの取得 ************************************
            StreamWriter objStream = null;
            FileHeader objFileHeader = null;
            DataHeader objDataHeader_AuthDevice = null;

            try
			{
                objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                //***** DataObjの取得 ***************************************
                objDataHeader_AuthDevice = new DataHeader(CCommon.DataTypeEnum.AuthDevice);

                //***** ファイル書き込みの準備 ******************************
                objFileHeader.IsIntegrate = "mfp";
                objFileHeader.Version = String.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
                objStream = new StreamWriter(fileName, false);
                objStream.WriteLine(objFileHeader.GetLine());
                // A single block is written: file header, AuthDevice data header from
                // GetLine_Citrin, the CAuthDeviceSetting column header, one record line and
                // "@End".
                objStream.WriteLine(objDataHeader_AuthDevice.GetLine_Citrin());

                //***** データの挿入 ****************************************
                //***** 認証設定情報 *****************************************
                objStream.WriteLine(CAuthDeviceSetting.GetPackageHeader());
				// A null oAuthDeviceSetting throws here and turns into false, after the header
				// lines are already in the file.
				objStream.WriteLine(normalizedForPackageData(oAuthDeviceSetting.GetPackageDataRecord()));
				objStream.WriteLine("@End");
				return true;
			}
			catch (Exception ex)
			{
				return false;
            }
            finally
            {
                if (objStream != null)
                {
                    try
                    {
                        objStream.Close();
                    }
                    catch (Exception ex)
                    {
                    }
                    objStream = null;
                }
            }
        }

		/// <summary>
        /// ユーザ情報データの作成を行う
        /// </summary>
        /// <param name="OapMajor">OAPバージョン(Major)</param>
        /// <param name="OapMinor">OAPバージョン(Minor)</param>
		/// <param name="inProductName">商品名</param>
		/// <param name="fileName">ファイル名</param>
		/// <param name="oUserInfoCollection">CUserInfoCollection</param>
		/// <returns>作成したパッケージデータの件数 / -1:FailException</returns>
		public static int MakeUserPackageData_Citrin(
            string OapMajor,
            string OapMinor,
            string inProductName,
            string fileName,
            CUserInfoCollection oUserInfoCollection)
        {
            //***** VersionObjの取得 ************************************
            StreamWriter objStream = null;
            FileHeader objFileHeader = null;
            DataHeader objDataHeader_UserInfo = null;
            int iAuthNo;
            // Counts the user records actually written; it is the return value on success.
            int iUserInfoCollectionCount = 0;
            try
            {
                objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                //***** DataObjの取得 ***************************************
                objDataHeader_UserInfo = new DataHeader(CCommon.DataTypeEnum.UserAuth);
                //***** ファイル書き込みの準備 ******************************
                objFileHeader.IsIntegrate = "mfp";
                objFileHeader.Version = String.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
                objStream = new StreamWriter(fileName, false);
                objStream.WriteLine(objFileHeader.GetLine());
                // After this data header comes the Citrine column header, written for every OAP
                // version, including the versions whose records use the VenusKronus format below.
                objStream.WriteLine(objDataHeader_UserInfo.GetLine_Citrin());
                //***** データの挿入 ****************************************
                //***** ユーザ情報 *******************************************
                objStream.WriteLine(CUserInfo.GetPackageHeader_Citrine());
                // OAP major "51" with minor "3", "4" or "5" selects the VenusKronus record format;
                // any other pair, such as "51" with "6" or "52" with "3", uses Citrine. The
                // comparison is exact string equality, so "051" falls to Citrine.
                if (OapMajor == "51"
                    && (OapMinor == "3" || OapMinor == "4" || OapMinor == "5"))
                {
                    foreach (CUserInfo oUserInfo in oUserInfoCollection)
                    {
                        // Only users flagged Insert, Update or InputUpdate are written and
                        // counted; users with any other EditFlag are left out of the file.
                        if (oUserInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Insert ||
                            oUserInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update ||
                            oUserInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.InputUpdate)
                        {
                            // An AuthNo that int.TryParse rejects, such as "" or "A5", is
                            // overwritten with "0" on the caller's CUserInfo before the record is
                            // built, so the change outlives this call.
                            if (int.TryParse(oUserInfo.AuthUserSetting.AuthNo,out iAuthNo) == false)
                            {
                                oUserInfo.AuthUserSetting.AuthNo = "0";
                            }

                            // The count rises before WriteLine, but a throw while building or
                            // writing the record sends the method to the catch and -1, so a
                            // partial count is never returned.
                            iUserInfoCollectionCount++;
                            #region<MakeUserPackageData_VenusKronus>
                            // TrackID is emptied on the caller's object before the record is
                            // built, so every written record carries an empty TrackID and the
                            // object keeps it empty afterwards.
                            oUserInfo.AuthUserSetting.TrackID = "";
                            objStream.WriteLine(normalizedForPackageData(oUserInfo.GetPackageDataRecord_VenusKronus()));
                            #endregion
                        }
                    }
                }
                else
                {
                    foreach (CUserInfo oUserInfo in oUserInfoCollection)
                    {
                        if (oUserInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Insert ||
                            oUserInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update ||
                            oUserInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.InputUpdate)
                        {
                            if (int.TryParse(oUserInfo.AuthUserSetting.AuthNo, out iAuthNo) == false)
                            {
                                oUserInfo.AuthUserSetting.AuthNo = "0";
                            }

                            iUserInfoCollectionCount++;
                            #region<MakeUserPackageData_Citrine>
                            oUserInfo.AuthUserSetting.TrackID = "";
                            // Same AuthNo and TrackID handling as the VenusKronus branch; only the
                            // record method differs.
                            objStream.WriteLine(normalizedForPackageData(oUserInfo.GetPackageDataRecord_Citrine()));
                            #endregion
                        }
                    }
                }
                // A single "@End" closes the user block even when no user was written.
                objStream.WriteLine("@End");

                // Zero means the file holds only the header lines and "@End".
                return iUserInfoCollectionCount;
            }
            catch (Exception ex)
            {
                // -1 covers every failure, including a null oUserInfoCollection, which throws at
                // foreach; AuthNo and TrackID changes already made to earlier users remain.
                return -1;
            }
            finally
            {
                // Close failures are swallowed here, so a successful count is still returned.
                if (objStream != null)
                {
                    try
                    {
                        objStream.Close();
                    }
                    catch (Exception ex)
                    {
                    }
                    objStream = null;
                }
            }
        }
        #endregion //<パッケージデータ作成処理>
        #endregion
    }
}
