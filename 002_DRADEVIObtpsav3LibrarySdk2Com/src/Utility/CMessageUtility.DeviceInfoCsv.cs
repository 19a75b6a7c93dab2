/*
 * Reads tab-separated sections of an SDK1-compatible export file and copies their values into
 * device, audit-log and reference-licence objects. Each static method follows the same path:
 * confirm the file exists, pull one named section with ReadSection, split it into lines, map the
 * header row's column names to indexes by exact match against the names of a CCommon enum, then
 * read the data rows by looking up each known column in that map. Columns missing from the header
 * are skipped, so a section may carry any subset of columns in any order. Every exception is
 * caught inside each method, so callers see failure only through the return value: -1 for the two
 * count-returning methods and "Normal" for the audit-log status.
 */
using System;
using System.Collections;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// インフォメーション情報を SDK1で利用する Xmlメッセージに変換する処理のクラスです。
    /// </summary>
    public partial class CMessageUtility
    {
        /// <summary>
        /// ジョブを実行する機器の情報を取得するインターフェイスです。<br/>
        /// 引き渡し情報をSDK1互換フォーマットのCSV出力ファイルを処理します。<br/>
        /// ファイルパスに指定するファイルは、存在する必要があります。
        /// </summary>
        /// <param name="xmlMessage">SDK3インターフェイスからの受信文字配列</param>
        /// <param name="fileName">SDK1情報CSV出力先ファイルパスを指定して下さい。</param>
        /// <param name="DeviceInfo">装置情報</param>
        /// <param name="DeviceAdminInfo">装置管理情報</param>
        /// <returns>デバイスの処理件数/1 成功,-1 失敗</returns>
        public static int SetDeviceInfo_CSV(string xmlMessage, ref string fileName, CDeviceAdminSetting DeviceInfo, CDeviceAdminInfo DeviceAdminInfo)
        {
            string strFileStr = "";
            // Starts at -1 and rises by one per accepted data row, so the result is -1 plus the
            // row count: no rows gives -1, one row gives 0, three rows give 2.
            int i_return = -1;

            // fileName がファイル存在チェック
            if (!System.IO.File.Exists(fileName))
            {
                // A missing file returns -1 without touching either object passed in.
                return i_return;

            }

            // Every parsing error below, including a row shorter than a mapped column index, lands
            // in the catch and turns the result into -1.
            try
            {
                // ファイルの指定セクションを読み取る
                strFileStr = ReadSection(fileName, "#DeviceInfo");
                // An empty or absent section gives the same -1 as a missing file.
                if (strFileStr == null || strFileStr.Length == 0)
                {
                    return i_return;
                }

                // NewLine is listed first, so a CRLF pair counts as one break where NewLine is
                // CRLF. Any blank lines the split still yields become one-field rows and fail the
                // column-count check below.
                string[] delimiter = new string[] { Environment.NewLine, "\r", "\n" };
                string[] loadTxt = strFileStr.Split(delimiter, StringSplitOptions.None);

                //要素名１行目を読んで、indexを取得しておく
                string[] itemlist = loadTxt[0].Split(Convert.ToChar("\t"));
                string[] rowlist = null;

                //要素名が格納された配列から、要素名とindexを取得し、保管
                Hashtable ht = new Hashtable();
                // The enum's member names are the only header texts recognised; matching is exact
                // and case-sensitive, so "productname" would not map to ProductName.
                string[] element = Enum.GetNames(typeof(CCommon.eDEVICEINFO_DATAS));
                string strWork = "";
                // If a recognised name appears in two header columns, the later column's index
                // overwrites the earlier one, because each hit is stored with a plain assignment.
                for (int i = 0; i < itemlist.Length; i++)
                {
                    for (int j = 0; j < element.Length; j++)
                    {
                        if (itemlist[i].Equals(element[j]))
                        {
                            ht[element[j]] = i;
                            break;
                        }
                    }
                }

                //  return する CDeviceAdminSetting と　CDeviceAdminInfo を new しておく
                if (DeviceInfo == null)
                {
                    // The parameters are not passed by ref, so an object created here only lets
                    // parsing and counting go on; callers must pass their own instances to receive
                    // the values.
                    DeviceInfo = new CDeviceAdminSetting();
                }
                if (DeviceAdminInfo == null)
                {
                    DeviceAdminInfo = new CDeviceAdminInfo();
                }

                //CDeviceAdminInfo読み取り
                for (int i = 1; i < loadTxt.Length; i++)
                {
                    // Every accepted row overwrites the same fields, so with several data rows the
                    // values of the last accepted row are the ones left in the objects.
                    rowlist = loadTxt[i].Split(Convert.ToChar("\t"));

                    // At least two tab-separated fields are required, which skips empty lines,
                    // since splitting an empty line yields a single empty field.
                    if (rowlist != null && rowlist.Length >= 2)
                    {
                        //装置製品名取得
                        if (ht.ContainsKey("ProductName"))
                        {
                            // A row with fewer columns than a mapped index throws
                            // IndexOutOfRangeException here or in any later lookup; the catch
                            // below then makes the method return -1.
                            DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.ProductName = rowlist[Convert.ToInt32(ht["ProductName"])];
                        }
                        if (ht.ContainsKey("ProductID"))
                        {
                            DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.ProductID = rowlist[Convert.ToInt32(ht["ProductID"])];
                        }
                        if (ht.ContainsKey("Company"))
                        {
                            DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.Company = rowlist[Convert.ToInt32(ht["Company"])];
                        }
                        if (ht.ContainsKey("DuplexInstalled"))
                        {
                            DeviceInfo.DeviceDetailInfo.LoadingOption.Duplex.Installed = rowlist[Convert.ToInt32(ht["DuplexInstalled"])];
                        }
                        if (ht.ContainsKey("DuplexType"))
                        {
                            DeviceInfo.DeviceDetailInfo.LoadingOption.Duplex.Type = rowlist[Convert.ToInt32(ht["DuplexType"])];
                        }
                        if (ht.ContainsKey("AdfInstalled"))
                        {
                            DeviceInfo.DeviceDetailInfo.LoadingOption.Adf.Installed = rowlist[Convert.ToInt32(ht["AdfInstalled"])];
                        }
                        if (ht.ContainsKey("AdfType"))
                        {
                            DeviceInfo.DeviceDetailInfo.LoadingOption.Adf.Type = rowlist[Convert.ToInt32(ht["AdfType"])];
                        }
                        if (ht.ContainsKey("KeyMode"))
                        {
                            DeviceInfo.PermanentSetting.SystemPermanentSetting.KeyMode = rowlist[Convert.ToInt32(ht["KeyMode"])];
                        }
                        if (ht.ContainsKey("SupportScan"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.Scan = rowlist[Convert.ToInt32(ht["SupportScan"])];
                        }
                        if (ht.ContainsKey("SupportPrint"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.Print = rowlist[Convert.ToInt32(ht["SupportPrint"])];
                        }
                        if (ht.ContainsKey("SupportCopy"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.CopyInfo = rowlist[Convert.ToInt32(ht["SupportCopy"])];
                        }
                        if (ht.ContainsKey("SupportFax"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.Fax = rowlist[Convert.ToInt32(ht["SupportFax"])];
                        }
                        if (ht.ContainsKey("SupportFax2"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.Fax2 = rowlist[Convert.ToInt32(ht["SupportFax2"])];
                        }
                        if (ht.ContainsKey("SupportSipAdapter"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.SipAdapter = rowlist[Convert.ToInt32(ht["SupportSipAdapter"])];
                        }
                        if (ht.ContainsKey("SupportIfax"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.Ifax = rowlist[Convert.ToInt32(ht["SupportIfax"])];
                        }
                        if (ht.ContainsKey("SupportIpAddressFax"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.IpAddressFax = rowlist[Convert.ToInt32(ht["SupportIpAddressFax"])];
                        }
                        if (ht.ContainsKey("SupportUsbHostBoard"))
                        {
                            DeviceInfo.DeviceDetailInfo.SupportFunction.UsbHostBoard = rowlist[Convert.ToInt32(ht["SupportUsbHostBoard"])];
                        }
                        if (ht.ContainsKey("HddExist"))
                        {
                            // The HDD presence value is written to both objects, with the
                            // admin-info copy as the source of the loading-option copy.
                            DeviceAdminInfo.DevicePartStatus.Hdd.Exist = rowlist[Convert.ToInt32(ht["HddExist"])];
                            DeviceInfo.DeviceDetailInfo.LoadingOption.Hdd.Installed = DeviceAdminInfo.DevicePartStatus.Hdd.Exist;
                        }
                        if (ht.ContainsKey("HddStatus"))
                        {
                            DeviceAdminInfo.DevicePartStatus.Hdd.Status = rowlist[Convert.ToInt32(ht["HddStatus"])];
                        }
                        if (ht.ContainsKey("PrinterStatus"))
                        {
                            DeviceAdminInfo.StatusInfo.PrinterStatus.State = rowlist[Convert.ToInt32(ht["PrinterStatus"])];
                        }
                        if (ht.ContainsKey("ScannerStatus"))
                        {
                            DeviceAdminInfo.StatusInfo.ScannerStatus.State = rowlist[Convert.ToInt32(ht["ScannerStatus"])];
                        }
                        if (ht.ContainsKey("ServiceMode"))
                        {
                            DeviceAdminInfo.StatusInfo.SystemStatus.ServiceMode = rowlist[Convert.ToInt32(ht["ServiceMode"])];
                        }
                        if (ht.ContainsKey("AdminMode"))
                        {
                            DeviceAdminInfo.StatusInfo.SystemStatus.AdminMode = rowlist[Convert.ToInt32(ht["AdminMode"])];
                        }
                        if (ht.ContainsKey("DeviceLock"))
                        {
                            DeviceAdminInfo.StatusInfo.SystemStatus.DeviceLock = rowlist[Convert.ToInt32(ht["DeviceLock"])];
                        }
                        if (ht.ContainsKey("ProgramUpdate"))
                        {
                            DeviceAdminInfo.StatusInfo.SystemStatus.ProgramUpdate = rowlist[Convert.ToInt32(ht["ProgramUpdate"])];
                        }
                        if (ht.ContainsKey("Interrupt"))
                        {
                            DeviceAdminInfo.StatusInfo.SystemStatus.Interrupt = rowlist[Convert.ToInt32(ht["Interrupt"])];
                        }
                        if (ht.ContainsKey("SubPower"))
                        {
                            DeviceAdminInfo.StatusInfo.PowerStatus.SubPower = rowlist[Convert.ToInt32(ht["SubPower"])];
                        }
                        if (ht.ContainsKey("Sleep"))
                        {
                            DeviceAdminInfo.StatusInfo.PowerStatus.Sleep = rowlist[Convert.ToInt32(ht["Sleep"])];
                        }
                        if (ht.ContainsKey("LowPower"))
                        {
                            DeviceAdminInfo.StatusInfo.PowerStatus.LowPower = rowlist[Convert.ToInt32(ht["LowPower"])];
                        }
                        if (ht.ContainsKey("EnhancedSecurityMode"))
                        {
                            // EnhancedSecurityMode is a text flag turned into a security level:
                            // "true" in any letter case gives "High", and "false", empty text or
                            // anything else gives "None".
                            strWork = rowlist[Convert.ToInt32(ht["EnhancedSecurityMode"])];

                            // Split never yields null entries, so only the empty case applies
                            // here; it sets "None", and the else branch below sets "None" again.
                            if (strWork == null || strWork.Length == 0)
                            {
                                DeviceInfo.PermanentSetting.Security.SecurityLevel = "None";
                            }

                            if (strWork.ToUpper().Equals("true".ToUpper()))
                            {
                                DeviceInfo.PermanentSetting.Security.SecurityLevel = "High";
                            }
                            else if (strWork.ToUpper().Equals("false".ToUpper()))
                            {
                                DeviceInfo.PermanentSetting.Security.SecurityLevel = "None";
                            }
                            else
                            {
                                DeviceInfo.PermanentSetting.Security.SecurityLevel = "None";
                            }
                        }
                        if (ht.ContainsKey("PasswordRules"))
                        {
                            DeviceInfo.PermanentSetting.Security.PasswordAgreement = rowlist[Convert.ToInt32(ht["PasswordRules"])];
                        }
                        if (ht.ContainsKey("Area"))
                        {
                            // The Area value is compared case-insensitively: "america" maps to
                            // "NorthAmerica", "Europe" and "Japan" keep their names, and any other
                            // text, including empty, falls back to "Japan".
                            strWork = rowlist[Convert.ToInt32(ht["Area"])];
                            if (strWork.ToUpper().Equals("America".ToUpper()))
                            {
                                DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "NorthAmerica";
                            }
                            else if (strWork.ToUpper().Equals("Europe".ToUpper()))
                            {
                                DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Europe";
                            }
                            else if (strWork.ToUpper().Equals("Japan".ToUpper()))
                            {
                                DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan";
                            }
                            else
                            {
                                DeviceInfo.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan";
                            }
                        }
                        if (ht.ContainsKey("PaperSizeUnit"))
                        {
                            // PaperSizeUnit maps "mm" to "Metric" and "inch" (any case) to "Inch";
                            // empty or unknown text ends as "Metric".
                            strWork = rowlist[Convert.ToInt32(ht["PaperSizeUnit"])];

                            if (strWork == null || strWork.Length == 0)
                            {
                                DeviceInfo.PermanentSetting.Panel.Unit = "Metric";
                            }

                            if (strWork.ToUpper().Equals("mm".ToUpper()))
                            {
                                DeviceInfo.PermanentSetting.Panel.Unit = "Metric";
                            }
                            else if (strWork.ToUpper().Equals("inch".ToUpper()))
                            {
                                DeviceInfo.PermanentSetting.Panel.Unit = "Inch";
                            }
                            else
                            {
                                DeviceInfo.PermanentSetting.Panel.Unit = "Metric";
                            }
                        }
                        if (ht.ContainsKey("microSDCardExist"))
                        {
                            // bool.TryParse accepts "True" or "false" in any letter case with
                            // surrounding whitespace, so " TRUE " parses as true.
                            strWork = rowlist[Convert.ToInt32(ht["microSDCardExist"])];
                            bool value;
                            if (bool.TryParse(strWork, out value))
                            {
                                // myHasmicroSDCard is assigned inside a static method, so it is
                                // static state shared by every caller and kept between calls.
                                myHasmicroSDCard = value;
                            }
                            else
                            {
                                // Unparsable text such as "1" or "yes" counts as no card rather
                                // than leaving the earlier value in place.
                                myHasmicroSDCard = false;
                            }
                        }

                        // Only rows that passed the column-count check are counted; the count does
                        // not depend on how many columns matched.
                        i_return++;
                    }

                }

            }
            catch (Exception)
            {
                // Values already written for earlier rows, or earlier columns of the failing row,
                // stay in the objects even though -1 is returned.
                i_return = -1;
            }

            return i_return;
        }

        /// <summary>
        /// 装置の監査ログ情報を取得するインターフェイスです。<br/>
        /// 引き渡し情報をSDK1互換フォーマットのCSV出力ファイルを処理します。<br/>
        /// ファイルパスに指定するファイルは、存在する必要があります。
        /// </summary>
        /// <param name="xmlMessage">SDK3からの受信文字配列</param>
        /// <param name="fileName">SDK1情報CSV出力先ファイルパスを指定して下さい。</param>
        /// <returns>装置監査ログ情報</returns>
        public static string SetLogStatus_CSV(string xmlMessage, ref string fileName)
        {
            string strFileStr = "";
            // "Normal" is the fallback for every path that does not find a value: missing file,
            // empty section, no AuditLog column, no data rows, or an exception.
            string return_AuditLog = "Normal";


            // fileName がファイル存在チェック
            if (!System.IO.File.Exists(fileName))
            {
                return return_AuditLog;
            }

            try
            {
                // ファイルの指定セクションを読み取る
                strFileStr = ReadSection(fileName, "#LogStatus");
                if (strFileStr == null || strFileStr.Length == 0)
                {
                    return return_AuditLog;
                }

                string[] delimiter = new string[] { Environment.NewLine, "\r", "\n" }; ;
                string[] loadTxt = strFileStr.Split(delimiter, StringSplitOptions.None);

                //要素名１行目を読んで、indexを取得しておく
                string[] itemlist = loadTxt[0].Split(Convert.ToChar("\t"));
                string[] rowlist = null;

                //要素名が格納された配列から、要素名とindexを取得し、保管
                Hashtable ht = new Hashtable();
                // The header map works as in SetDeviceInfo_CSV but uses the log-status enum names.
                string[] element = Enum.GetNames(typeof(CCommon.eLOGSTATUS_DATAS));
                for (int i = 0; i < itemlist.Length; i++)
                {
                    for (int j = 0; j < element.Length; j++)
                    {
                        if (itemlist[i].Equals(element[j]))
                        {
                            ht[element[j]] = i;
                            break;
                        }
                    }
                }


                //ファイルをCSV形式で読み取り

                for (int i = 1; i < loadTxt.Length; i++)
                {
                    rowlist = loadTxt[i].Split(Convert.ToChar("\t"));

                    // Split always returns at least one element, so every line after the header,
                    // even an empty one, gets past this check.
                    if (rowlist != null && rowlist.Length >= 1)
                    {
                        // The return inside the first pass means at most one iteration does any
                        // work, and only when an AuditLog column exists; without that column the
                        // loop leaves the method unchanged.
                        for (int j = 0; j < rowlist.Length; j++)
                        {
                            //監査ログ出力状態
                            if (ht.ContainsKey("AuditLog"))
                            {
                                // Only the first data line is ever read. If that line is shorter
                                // than the AuditLog column index, the exception is swallowed and
                                // "Normal" is returned; if the column is first and the line is
                                // empty, an empty string is returned.
                                return rowlist[Convert.ToInt32(ht["AuditLog"])];
                            }
                        }
                    }

                }

            }
            catch (Exception)
            {
            }

            return return_AuditLog;
        }

        /// <summary>
        /// 参照番号ライセンス情報を取得するインターフェイスです。<br/>
        /// 引き渡し情報をSDK1互換フォーマットのCSV出力ファイルを処理します。<br/>
        /// ファイルパスに指定するファイルは、存在する必要があります。
        /// </summary>
        /// <param name="xmlMessage">SDK3インターフェイスからの受信文字配列</param>
        /// <param name="fileName">SDK1情報CSV出力先ファイルパスを指定して下さい。</param>
        /// <param name="oReferLicenceSetting">参照番号ライセンス情報</param>
        /// <returns>参照番号ライセンスの処理件数/-1 失敗</returns>
        public static int SetReferLicenceData_CSV(string xmlMessage, ref string fileName, CReferLicenceSetting oReferLicenceSetting)
        {
            string strFileStr = "";
            // Unlike SetDeviceInfo_CSV, counting starts at 0, so the result equals the number of
            // groups added, and -1 is kept for failures.
            int i_return = 0;

            // fileName がファイル存在チェック
            if (!System.IO.File.Exists(fileName))
            {
                return -1;
            }
            if (oReferLicenceSetting == null)
            {
                // The parameter is not passed by ref, so a group list built into this new object
                // is not returned to the caller; only the count comes back.
                oReferLicenceSetting = new CReferLicenceSetting();
            }
            try
            {
                // ファイルの指定セクションを読み取る
                strFileStr = ReadSection(fileName, "#ReferLicence");
                if (strFileStr == null || strFileStr.Length == 0)
                {
                    // On this early return the caller's group list has not yet been cleared.
                    return -1;
                }

                string[] delimiter = new string[] { Environment.NewLine, "\r", "\n" };
                string[] loadTxt = strFileStr.Split(delimiter, StringSplitOptions.None);

                //要素名１行目を読んで、indexを取得しておく
                string[] itemlist = loadTxt[0].Split(Convert.ToChar("\t"));
                string[] rowlist = null;

                //要素名が格納された配列から、要素名とindexを取得し、保管
                Hashtable ht = new Hashtable();
                // Header names are matched against the reference-licence enum names; unknown
                // columns are ignored.
                string[] element = Enum.GetNames(typeof(CCommon.eREFERLICENCE_DATAS));
                string[] splitWork = null;
                int workInt = 0;
                int maxWorkInt = 0;
                for (int i = 0; i < itemlist.Length; i++)
                {
                    for (int j = 0; j < element.Length; j++)
                    {
                        if (itemlist[i].Equals(element[j]))
                        {
                            ht[element[j]] = i;
                            break;
                        }
                    }
                }

                // The list is emptied before any rows are read, so each call replaces the caller's
                // groups instead of adding to them; an exception later leaves the list partly
                // filled.
                oReferLicenceSetting.ReferLicenceGroupList.Clear();

                CReferLicenceGroup oReferLicenceGroup = null;
                for (int i = 1; i < loadTxt.Length; i++)
                {
                    // A fresh group is built for every line, so fields whose columns are missing
                    // keep whatever value the group is given when it is created.
                    oReferLicenceGroup = new CReferLicenceGroup();
                    rowlist = loadTxt[i].Split(Convert.ToChar("\t"));

                    // One-field lines, such as blank lines, are skipped and add nothing to the
                    // list or the count.
                    if (rowlist != null && rowlist.Length >= 2)
                    {
                        //参照番号利用グループ
                        if (ht.ContainsKey("ReferGroupNo"))
                        {
                            oReferLicenceGroup.ReferGroupNo = rowlist[Convert.ToInt32(ht["ReferGroupNo"])];
                        }

                        //参照番号利用グループ名称
                        if (ht.ContainsKey("ReferGroupName"))
                        {
                            oReferLicenceGroup.ReferGroupName = rowlist[Convert.ToInt32(ht["ReferGroupName"])];
                        }

                        //参照番号利用可能レベル
                        if (ht.ContainsKey("ReferPossibleLevel"))
                        {
                            // The level column may hold several colon-separated numbers, and the
                            // largest positive one is kept.
                            splitWork = rowlist[Convert.ToInt32(ht["ReferPossibleLevel"])].Split(Convert.ToChar(":"));
                            workInt = 0;
                            for (int j = 0; j < splitWork.Length; j++)
                            {
                                // Parts that fail to parse, including empty, non-numeric or
                                // out-of-range text, are ignored, and values of zero or below
                                // never replace the starting 0. For example "1:3:2" gives 3, "x:5"
                                // gives 5, "-2" gives 0, and an empty cell gives 0.
                                if (int.TryParse(splitWork[j], out maxWorkInt) && maxWorkInt > workInt)
                                {
                                    workInt = maxWorkInt;
                                }
                            }
                            // The level is stored back as text, so "1:3:2" becomes "3".
                            oReferLicenceGroup.ReferPossibleLevel = workInt.ToString();
                        }
                        // The group added to the list is the one returned by Copy, not the working
                        // object built for this line.
                        oReferLicenceSetting.ReferLicenceGroupList.Add(oReferLicenceGroup.Copy());
                        i_return++;
                    }

                }

            }
            catch (Exception)
            {
                // Groups added before the failing row stay in the list even though -1 is returned.
                i_return = -1;
            }

            // With only a header line or only blank lines after it, the result is 0 and the list
            // is left empty.
            return i_return;
        }
    }
}
