/*
 * Imports tab-separated sections of a package file into device-setting objects: user
 * authentication rows from #UserAuth, card authentication data from #CardAuthData and track rows
 * from #Track. All three methods follow the same path. ReadSection returns the section text, and
 * the first line is read as a header. Its tab-separated names are matched against an enum's member
 * names to build a name-to-column map. Every later line with at least two fields is turned into
 * settings by reading only the mapped columns. Users and tracks are built as new PATCH_ADD
 * entries, while card data updates users already in userInfoList, so the user import must fill
 * that list first. Each method returns the number of data rows handled, or -1 for a missing file,
 * an empty section or any exception.
 */
using System;
using System.Collections;
using System.IO;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    public partial class CMessageUtility
    {
        /// <summary>
        /// Builds one CUserInfo per #UserAuth data row and copies into it each column the header
        /// names. A row whose auth number is "0" and whose type is "Public" goes to oPublicUser;
        /// every other row is added as a copy to userInfoList. Returns the number of rows handled,
        /// 0 for a header-only section, or -1 for a missing file, an empty section or any
        /// exception. Boolean permission cells are normalized to "True" or "False", and empty limit
        /// cells fall back to fixed defaults.
        /// </summary>
        public static int SetAuthData_CSV(string xmlMessage, ref string fileName, CUserInfoCollection userInfoList, ref CAuthUserSetting oPublicUser, CAppOption oAppOption, string sSysObjID)
        {
            string strMessage = ""; 
            int retIndex = 0;

            // The file check comes before the try block, so a missing file returns -1 without
            // reading anything and without touching userInfoList or oPublicUser.
            if (!File.Exists(fileName))
            {
                return -1;
            }

            // A null list is replaced by a new collection that exists only inside this call. The
            // parameter is not passed by ref, so the caller gets back only the count.
            if (userInfoList == null)
            {
                userInfoList = new CUserInfoCollection();
            }

            CUserInfo authData = null;

            try
            {
                // ReadSection supplies the text of the section named "#UserAuth". A null or empty
                // result is handled like a missing file and returns -1.
                strMessage = ReadSection(fileName, "#UserAuth");

                if (strMessage == null || strMessage.Length == 0)
                {
                    return -1;
                }

                // "\r\n", a lone "\r" and a lone "\n" each end a line, so rows split correctly
                // whatever line endings the file uses. Any empty pieces this produces are dropped
                // later by the field-count check.
                string[] strDel2 = { Environment.NewLine, "\r", "\n" };
                string[] strLines = strMessage.Split(strDel2, StringSplitOptions.None);
                string[] strHeads = strLines[0].Split(Convert.ToChar("\t"));
                string[] strDat = null;

                //変数名をテーブルに格納
                Hashtable XmlList = new Hashtable();
                // The member names of CCommon.eUSER_DATAS are the header names this import
                // recognizes. A header cell must match one exactly (ordinal, case-sensitive) to be
                // used.
                string[] strXmlTag = Enum.GetNames(typeof(CCommon.eUSER_DATAS));

                // XmlList ends up mapping each recognized header name to its column index. For
                // example, the header AuthNo, UserName, Password (tab-separated) gives AuthNo→0,
                // UserName→1, Password→2. Unrecognized headers are ignored. If a name appears
                // twice, the later column wins because the assignment overwrites.
                for (int i = 0; i <= strHeads.Length - 1; i++)
                {
                    for (int j = 0; j <= strXmlTag.Length - 1; j++)
                    {
                        if (strHeads[i].Equals(strXmlTag[j]))
                        {
                            XmlList[strXmlTag[j]] = i;
                        }
                    }
                }

                CUserReferLicenceGroup referGroupList = null;
                string strData = "";
                bool tempBool = false;

                // Data rows start at index 1, after the header. Each row that passes the
                // field-count check yields exactly one list entry or the public user.
                for (int i = 1; i <= strLines.Length - 1; i++)
                {
                    strDat = strLines[i].Split(Convert.ToChar("\t"));

                    // Lines with fewer than two tab-separated fields, empty lines included, are
                    // skipped and not counted in retIndex.
                    if (strDat == null || strDat.Length < 2)
                    {
                        continue;
                    }

                    // A fresh CUserInfo per row keeps one row's values from leaking into the next.
                    // Columns absent from the header leave whatever the constructor or the
                    // defaults below set.
                    authData = new CUserInfo();

                     // CitrineSの場合
                    if (IsCitrineS(sSysObjID))
                    {
                        // The defaults are applied before any column is read, so every cell
                        // present in the file overrides them.
                        SetAuthUserDefault_CSV(authData);
                    }

                    // CitrineS(仕分けなし)の場合
                    if (IsCitrineSAIO(sSysObjID))
                    {
                        SetAuthUserDefault_CSV(authData);
                    }

                    string[] strReferGroup = null;
                    string[] strEnable = null;

                    // Each block below runs only when its column is named in the header, and reads
                    // the cell through the mapped index. The cell text is stored as it stands
                    // unless the block handles it otherwise.
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.AuthNo.ToString()))
                    {
                        // A row with fewer fields than the mapped column index throws. The catch
                        // then stops the import, and -1 is returned.
                        authData.AuthUserSetting.AuthNo = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.AuthNo.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.UserType.ToString()))
                    {
                        authData.AuthUserSetting.UserType = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.UserType.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.Address.ToString()))
                    {
                        authData.AuthUserSetting.Address = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.Address.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.UserName.ToString()))
                    {
                        authData.AuthUserSetting.UserName = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.UserName.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.UserType.ToString()))
                    {
                        authData.AuthUserSetting.UserType = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.UserType.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.Password.ToString()))
                    {
                        // strData is one scratch variable shared by every column block, so each
                        // block reads its own cell into it before testing it.
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.Password.ToString()])];

                        if (strData == null)
                        {
                            strData = string.Empty;
                        }
                        authData.AuthUserSetting.Password = strData;
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ServerName.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ServerName.ToString()])];

                        if (strData == null)
                        {
                            strData = string.Empty;
                        }

                        authData.AuthUserSetting.ServerName = strData;
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.TrackID.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.TrackID.ToString()])];

                        if (strData == null)
                        {
                            strData = string.Empty;
                        }

                        authData.AuthUserSetting.TrackID = strData;
                    }

                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.TrackName.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.TrackName.ToString()])];

                        if (strData == null)
                        {
                            strData = string.Empty;
                        }

                        authData.AuthUserSetting.TrackName = strData;
                    }

                    //印刷権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnablePrint.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnablePrint.ToString()])];

                        // Boolean.TryParse accepts "true" or "false" in any letter case, with
                        // surrounding white space. So "TRUE" is stored as "True" and " false " as
                        // "False".
                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.FunctionLimit.EnablePrint = tempBool.ToString();
                        }
                        else
                        {
                            // A cell that does not parse, such as an empty cell or "1", grants the
                            // permission, and "True" is stored. The print-send, scan, copy,
                            // fax-send and box permission blocks below use the same fallback.
                            authData.AuthUserSetting.FunctionLimit.EnablePrint = Boolean.TrueString;
                        }
                    }

                    //印刷送信権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnablePrintSend.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnablePrintSend.ToString()])];

                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.FunctionLimit.EnablePrintSend = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.FunctionLimit.EnablePrintSend = Boolean.TrueString;
                        }
                    }

                    //スキャン権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableScan.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableScan.ToString()])];

                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableScan = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableScan = Boolean.TrueString;
                        }
                    }

                    //コピー権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableCopy.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableCopy.ToString()])];

                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableCopy = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableCopy = Boolean.TrueString;
                        }
                    }

                    //ファクス送信権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableFaxSend.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableFaxSend.ToString()])];

                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableFaxSend = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableFaxSend = Boolean.TrueString;
                        }
                    }

                    //ボックス機能権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableBox.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableBox.ToString()])];

                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableBox = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.FunctionLimit.EnableBox = Boolean.TrueString;
                        }
                    }

                    // ボックス登録数 上限設定の有無（ボックス登録数制限）
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.BoxNumberLimitOn.ToString()))
                    {
                        // Only the presence of the column matters here. The cell is not read, and
                        // "Off" is stored whatever the row contains.
                        authData.AuthUserSetting.BoxNumberLimit.LimitOn = "Off";    // 2.23前使用に合わせて、"Off"を強制登録する。
                    }

                    // ボックス登録数 上限数（ボックス登録数制限）
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.BoxNumberLimit.ToString()))
                    {
                        // The limit cell is not read either; "0" is stored for every row when the
                        // column exists.
                        authData.AuthUserSetting.BoxNumberLimit.Limit = "0";        // 2.23前使用に合わせて、"0"を強制登録する。
                    }

                    // 総枚数使用制限 上限設定の有無
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.TotalPrintLimitOn.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.TotalPrintLimitOn.ToString()])];
                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.TotalPrint.LimitOn = tempBool.ToString();
                        }
                        else
                        {
                            // Unlike the permission flags, a limit on/off switch falls back to
                            // "False" when its cell does not parse, so an empty cell leaves the
                            // limit off. The black-and-white and color LimitOn blocks follow the
                            // same rule.
                            authData.AuthUserSetting.TotalPrint.LimitOn = Boolean.FalseString;
                        }
                    }

                    // 総枚数使用制限 上限枚数
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.TotalPrintLimit.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.TotalPrintLimit.ToString()])];

                        // An empty limit becomes "0". Any other text is stored without checking
                        // that it is a number, so "abc" passes through unchanged. The
                        // black-and-white and color limits use the same rule.
                        if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.TotalPrint.Limit = "0";
                        }
                        else
                        {
                            authData.AuthUserSetting.TotalPrint.Limit = strData;
                        }
                    }

                    // モノクロ出力枚数制限 上限設定の有無
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.BwPrintLimitOn.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.BwPrintLimitOn.ToString()])];
                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.BwPrint.LimitOn = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.BwPrint.LimitOn = Boolean.FalseString;
                        }
                    }

                    // モノクロ出力枚数制限 モノクロ出力
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.BwPrintPrint.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.BwPrintPrint.ToString()])];

                        // Print has three outcomes. A boolean cell is normalized ("true" becomes
                        // "True"), an empty cell becomes "True", and any other text is kept
                        // verbatim, so values other than True and False can reach the setting.
                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.BwPrint.Print = tempBool.ToString();
                        }
                        else if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.BwPrint.Print = Boolean.TrueString;
                        }
                        else
                        {
                            authData.AuthUserSetting.BwPrint.Print = strData;
                        }
                    }

                    // モノクロ出力枚数制限 上限枚数
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.BwPrintLimit.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.BwPrintLimit.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.BwPrint.Limit = "0";
                        }
                        else
                        {
                            authData.AuthUserSetting.BwPrint.Limit = strData;
                        }
                    }

                    // カラー出力枚数制限 上限設定の有無
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ColorPrintLimitOn.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ColorPrintLimitOn.ToString()])];
                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.ColorPrint.LimitOn = tempBool.ToString();
                        }
                        else
                        {
                            authData.AuthUserSetting.ColorPrint.LimitOn = Boolean.FalseString;
                        }
                    }

                    // カラー出力枚数制限 カラー出力
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ColorPrintPrint.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ColorPrintPrint.ToString()])];

                        // Same three-way rule as the black-and-white Print cell above.
                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.ColorPrint.Print = tempBool.ToString();
                        }
                        else if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.ColorPrint.Print = Boolean.TrueString;
                        }
                        else
                        {
                            authData.AuthUserSetting.ColorPrint.Print = strData;
                        }
                    }

                    // カラー出力枚数制限 上限枚数
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ColorPrintLimit.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ColorPrintLimit.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.ColorPrint.Limit = "0";
                        }
                        else
                        {
                            authData.AuthUserSetting.ColorPrint.Limit = strData;
                        }
                    }

                    // カラー送信権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ColorSend.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ColorSend.ToString()])];

                        if (Boolean.TryParse(strData, out tempBool))
                        {
                            authData.AuthUserSetting.ColorSend.Send = tempBool.ToString();
                        }
                        else
                        {
                            // Color sending falls back to "True" for empty or unparsable cells,
                            // like the function permissions.
                            authData.AuthUserSetting.ColorSend.Send = Boolean.TrueString;
                        }
                    }

                    // EnableReferLevel
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableReferLevel.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableReferLevel.ToString()])];

                        // An empty refer-level switch becomes "Off" and an empty level becomes
                        // "0". Non-empty values are stored as typed, with no case normalization or
                        // range check.
                        if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.ReferLicence.ReferLevelSetting.EnableReferLevel = "Off";
                        }
                        else
                        {
                            authData.AuthUserSetting.ReferLicence.ReferLevelSetting.EnableReferLevel = strData;
                        }
                    }

                    // ReferLevel
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ReferLevel.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ReferLevel.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            authData.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = "0";
                        }
                        else
                        {
                            authData.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = strData;
                        }
                    }

                    // EnableReferGroup
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableReferGroup.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableReferGroup.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            // EnableReferGroup uses the same empty-to-"Off" rule. Whether group
                            // entries are built below does not depend on this value.
                            authData.AuthUserSetting.ReferLicence.ReferGroupSetting.EnableReferGroup = "Off";
                        }
                        else
                        {
                            authData.AuthUserSetting.ReferLicence.ReferGroupSetting.EnableReferGroup = strData;
                        }
                    }

                    // ReferGroupNoList
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ReferGroupNoList.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ReferGroupNoList.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            strReferGroup = null;
                        }
                        else
                        {
                            // Group numbers are colon-separated, so "1:3:5" gives three entries.
                            // An empty cell leaves strReferGroup null, and the group list is then
                            // left untouched.
                            strReferGroup = strData.Split(Convert.ToChar(":"));
                        }
                    }

                    // ReferGroupEnableList
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.ReferGroupEnableList.ToString()))
                    {
                        // An empty enable list leaves strEnable null. When IsVenusKronos is false,
                        // that stops the paired group list below from being built.
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.ReferGroupEnableList.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            strEnable = null;
                        }
                        else
                        {
                            // The enable values are colon-separated in the order of the group numbers.
                            strEnable = strData.Split(Convert.ToChar(":"));
                        }
                    }
                    
                    //USB機能のスキャン to USBの権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableScanToUsb.ToString()))
                    {
                        // The USB scan permission, the manual address input permission and the
                        // icon ID are copied verbatim, empty cells included, with no default.
                        authData.AuthUserSetting.FunctionLimit.EnableScanToUsb = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableScanToUsb.ToString()])];
                    }

                    //ArcFrame往復はがき用 EnableAddressManualInput
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnableAddressManualInput.ToString()))
                    {
                        authData.AuthUserSetting.FunctionLimit.EnableAddressManualInput = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnableAddressManualInput.ToString()])];
                    }

                    //ユーザアイコンID
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.IconID.ToString()))
                    {
                        authData.AuthUserSetting.IconID = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.IconID.ToString()])];
                    }

                    // 印刷（インプリント）権限
                    if (XmlList.ContainsKey(CCommon.eUSER_DATAS.EnablePrintColorJobLimit.ToString()))
                    {
                        strData = strDat[Convert.ToInt32(XmlList[CCommon.eUSER_DATAS.EnablePrintColorJobLimit.ToString()])];

                        if (strData == null || strData.Length == 0)
                        {
                            // An empty cell turns this color job limit permission "On"; other text
                            // is stored as typed.
                            authData.AuthUserSetting.FunctionLimit.EnablePrintColorJobLimit = "On";
                        }
                        else
                        {
                            authData.AuthUserSetting.FunctionLimit.EnablePrintColorJobLimit = strData;
                        }
                    }

                    //re-Kronos分岐
                    if (IsVenusKronos(sSysObjID))
                    {
                        // ReferGroupNoListのみリストで取得
                        if (strReferGroup != null)
                        {
                            // ユーザー情報ごとのリストは最初にクリアする
                            authData.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Clear();

                            // On this branch only the group numbers are used. Each number becomes
                            // an entry with IsEnable = true, and ReferGroupEnableList is ignored.
                            // For example, "2:7" clears the list and adds groups 2 and 7, both
                            // enabled.
                            for (int j = 0; j <= strReferGroup.Length - 1; j++)
                            {
                                referGroupList = new CUserReferLicenceGroup();
                                referGroupList.ReferGroupNo = strReferGroup[j];
                                referGroupList.IsEnable = true;
                                authData.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(referGroupList.Copy());
                            }
                        }
                    }
                    else
                    {
                        // ReferGroupNoListとReferGroupISEnableListをリストで取得
                        if (strReferGroup != null && strEnable != null)
                        {
                            // Here numbers and enable values pair up by position, and both cells
                            // must be present with the same count. "1:3" with "True:False" yields
                            // group 1 with Enable "True" and group 3 with "False". If either cell
                            // is empty or the counts differ, nothing is cleared and the group list
                            // keeps what it held before.
                            if (strReferGroup.Length == strEnable.Length)
                            {
                                // ユーザー情報ごとのリストは最初にクリアする
                                authData.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Clear();

                                for (int j = 0; j <= strReferGroup.Length - 1; j++)
                                {
                                    referGroupList = new CUserReferLicenceGroup();
                                    referGroupList.ReferGroupNo = strReferGroup[j];
                                    referGroupList.Enable = strEnable[j];
                                    authData.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(referGroupList.Copy());
                                }
                            }
                        }
                    }

                    // Every imported user is marked PATCH_ADD. setUserFunctionLimitType2 then
                    // takes authData by ref, so the public-user check and the add below act on
                    // whatever authData refers to after that call.
                    authData.EditFlag = CEnumDefine.EEditFlag.PATCH_ADD;

                    //peanutS以降はsetUserFunctionLimitType2を呼び出す
                    setUserFunctionLimitType2(ref authData, oAppOption);

                    // Both comparisons are exact text matches: the auth number must be "0" (not
                    // "00") and the type exactly "Public". Such a row replaces oPublicUser with a
                    // copy of its settings and is not added to userInfoList. If several rows
                    // qualify, the last one wins.
                    if (authData.AuthUserSetting.AuthNo == "0" &&
                        authData.AuthUserSetting.UserType == "Public")
                    {
                        oPublicUser = authData.AuthUserSetting.Copy();
                    }
                    else
                    {
                        userInfoList.Add(authData.Copy());
                    }

                    // The count includes the public-user row. It therefore equals the number of
                    // processed data rows, not the number of entries added to userInfoList.
                    retIndex++;
                }
            }
            catch (Exception)
            {
                // Users added, and any oPublicUser assigned, before the failing row stay in place;
                // only the return value reports the failure.
                retIndex = -1;
            }

            // Any exception makes the method return -1.
            return retIndex;
        }

        /***
         ** @brief カード認証データをMessageクラスを用いて設定する
         ** @brief userInfoListの要素と、ユーザー認証設定の位置が対応している前提で動作する。
         ** @brief (事前にuserinfoを取得しているため、要素削除されたか？など、確認が前提)
         ** @param xmlMessage:ステータスファイル名
         ** @param fileName:get root file name
         ** @param userInfoList ユーザー認証情報リスト
         ** @param _CardType カード認証の種別
         ** @return int get the count for SET
         ***/
        public static int SetUserAuthData_CSV_Card(string xmlMessage, ref string fileName, CUserInfoCollection userInfoList, string _CardType)
        {
            // Applies #CardAuthData rows to users already in userInfoList, matched by UserNo
            // against their auth number, and rewrites each matched user's card type, auth data
            // size and card data. Before any row is read, every user is marked as having no card
            // or biometric data, so users with no row in the file end up "NoExist". Returns the
            // count of rows with at least two fields, matched or not. Returns -1 for a missing
            // file, an empty section or any exception, including a null userInfoList.
            string strMessage = "";
            int retIndex = 0;
            CUserInfo authData = null;
            string temp = string.Empty;

            // As in the user import, a missing file returns -1 before the try block, so the users
            // are not reset.
            if (!File.Exists(fileName))
            {
                return -1;
            }

            try
            {
                //対象となるセクションを取得します
                strMessage = ReadSection(fileName, "#CardAuthData");

                // An absent or empty section also returns -1 before the reset below, leaving every
                // user's card flags as they were.
                if (strMessage == null || strMessage.Length == 0)
                {
                    return -1;
                }

                string[] strDel2 = { Environment.NewLine, "\r", "\n" };
                string[] strLines = strMessage.Split(strDel2, StringSplitOptions.None);
                string[] strHeads = strLines[0].Split(Convert.ToChar("\t"));
                string[] strDat = null;

                Hashtable XmlList = new Hashtable();
                // Header names are matched against CCommon.eUESR_AUTH_DATAS_CARD, using the same
                // exact-match, later-column-wins mapping as the user import.
                string[] strCardXmlTag = Enum.GetNames(typeof(CCommon.eUESR_AUTH_DATAS_CARD));

                //CSVから取得したユーザ情報を設定する
                for (int i = 0; i <= strHeads.Length - 1; i++)
                {
                    for (int j = 0; j <= strCardXmlTag.Length - 1; j++)
                    {
                        if (strHeads[i].Equals(strCardXmlTag[j]))
                        {
                            XmlList[strCardXmlTag[j]] = i;
                        }
                    }
                }

                // authDataSize is the number of bytes each decoded card value is cut or padded to.
                // It is chosen from _CardType by an ordinal, case-sensitive comparison; for
                // example, "Mifare" gives 4 and "Felica" gives 8.
                int authDataSize = 0;

                //Felicaの場合のみサイズを修正する
                if ("Felica".Equals(_CardType))
                {
                    authDataSize = 8;
                }
                //Mifareの場合のみサイズを修正する
                else if ("Mifare".Equals(_CardType))
                {
                    authDataSize = 4;
                }
                //Hidとの場合のみサイズを修正する
                else if ("Hid".Equals(_CardType))
                {
                    authDataSize = 16;
                }
                //HidIClassとの場合のみサイズを修正する
                else if ("HidIClass".Equals(_CardType))
                {
                    authDataSize = 16;
                }
                // FcfGeneral の場合
                else if ("FcfGeneral".Equals(_CardType))
                {
                    // The Fcf and Ssfc types allow 256 + 16 = 272 bytes.
                    authDataSize = 256 + 16;
                }
                // FcfCampus の場合
                else if ("FcfCampus".Equals(_CardType))
                {
                    authDataSize = 256 + 16;
                }
                // Ssfc の場合
                else if ("Ssfc".Equals(_CardType))
                {
                    authDataSize = 256 + 16;
                }
                // LegicPid の場合
                else if ("LegicPid".Equals(_CardType))
                {
                    authDataSize = 16;
                }
                // Mifare Pid の場合
                else if ("MifarePid".Equals(_CardType))
                {
                    authDataSize = 16;
                }
                // Multipleの場合、すべてのカード認証タイプで動作するよ
                else if ("Multiple".Equals(_CardType))
                {
                    // int.MaxValue does not size a buffer. The copy step below treats it as a
                    // marker and keeps each decoded value at its own length.
                    authDataSize = int.MaxValue;
                }
                else if ("Android".Equals(_CardType))
                {
                    authDataSize = 16;
                }
                else
                {
                    // Any other value, including a null or differently cased _CardType, gets 16
                    // bytes, the same as Hid, LegicPid and the other 16-byte types.
                    authDataSize = 16;
                }

                // The reset runs first, so a user with no row in the file is reported as having no
                // card data. The auth number is also copied into UserAuthData, the record the rows
                // below update. With an empty list, no row can find a user.
                for (int i = 0; i < userInfoList.Count; i++)
                {
                    userInfoList[i].AuthUserSetting.BiometricAuthData = "NoExist";
                    userInfoList[i].AuthUserSetting.CardAuthData = "NoExist";
                    userInfoList[i].UserAuthData.AuthNo = userInfoList[i].AuthUserSetting.AuthNo;
                }

                // authData is cleared at the start of each row, so a row that finds no user cannot
                // update the user found for the previous row.
                for (int i = 1; i <= strLines.Length - 1; i++)
                {
                    authData = null;
                    strDat = strLines[i].Split(Convert.ToChar("\t"));

                    if (strDat == null || strDat.Length < 2)
                    {
                        continue;
                    }

                    for (int j = 0; j <= strDat.Length - 1; j++)
                    {
                        if (XmlList.ContainsKey(CCommon.eUESR_AUTH_DATAS_CARD.UserNo.ToString()))
                        {
                            // The UserNo cell is converted with Convert.ToInt32 and passed to
                            // ItemByAuthNo. An empty or non-numeric UserNo throws FormatException,
                            // which ends the whole import with -1. The lookup sits in a loop over
                            // the row's fields but uses no loop index, so every pass gives the
                            // same result. Without a UserNo column, authData stays null for every
                            // row.
                            authData = userInfoList.ItemByAuthNo(Convert.ToInt32(strDat[Convert.ToInt32(XmlList[CCommon.eUESR_AUTH_DATAS_CARD.UserNo.ToString()])]));
                        }
                    }

                    // When ItemByAuthNo yields null, the row changes nothing.
                    if (authData != null)
                    {
                        // This loop also runs once per field and applies the same columns on each
                        // pass, so the outcome equals a single pass. Within a pass the card type
                        // is set before the auth data is decoded. The decoding therefore sees this
                        // row's card type, or the user's existing one when there is no CardType
                        // column.
                        for (int j = 0; j <= strDat.Length - 1; j++)
                        {
                            // The DeviceAuthMethod column holds the method name (e.g. "CardAuth").
                            // An empty value keeps the user's method.
                            if (XmlList.ContainsKey(CCommon.eUESR_AUTH_DATAS_CARD.DeviceAuthMethod.ToString()))
                            {
                                temp = strDat[Convert.ToInt32(XmlList[CCommon.eUESR_AUTH_DATAS_CARD.DeviceAuthMethod.ToString()])];

                                if (!string.IsNullOrEmpty(temp))
                                {
                                    authData.UserAuthData.DeviceAuthMethod = temp;
                                }
                            }

                            if (XmlList.ContainsKey(CCommon.eUESR_AUTH_DATAS_CARD.CardType.ToString()))
                            {
                                temp = strDat[Convert.ToInt32(XmlList[CCommon.eUESR_AUTH_DATAS_CARD.CardType.ToString()])];

                                // An empty CardType cell falls back to the _CardType argument, so
                                // a row without its own type takes the type of the whole import.
                                if (string.IsNullOrEmpty(temp))
                                {
                                    temp = _CardType;
                                }

                                authData.UserAuthData.CardType = temp;
                            }

                            if (XmlList.ContainsKey(CCommon.eUESR_AUTH_DATAS_CARD.AuthDataSize.ToString()))
                            {
                                temp = strDat[Convert.ToInt32(XmlList[CCommon.eUESR_AUTH_DATAS_CARD.AuthDataSize.ToString()])];

                                // An empty size becomes "0". This stored size text is not used to
                                // cut the decoded data; that relies on authDataSize chosen from
                                // _CardType.
                                if (string.IsNullOrEmpty(temp))
                                {
                                    temp = "0";
                                }

                                authData.UserAuthData.AuthDataSize = temp;
                            }

                            if (XmlList.ContainsKey(CCommon.eUESR_AUTH_DATAS_CARD.AuthData.ToString()))
                            {
                                temp = strDat[Convert.ToInt32(XmlList[CCommon.eUESR_AUTH_DATAS_CARD.AuthData.ToString()])];

                                if (string.IsNullOrEmpty(temp))
                                {
                                    // An empty card value clears the stored data but leaves
                                    // CardAuthData at the "NoExist" set by the reset above.
                                    authData.UserAuthData.AuthData = "";
                                }
                                else
                                {
                                    // A non-empty value marks the user as having card data and
                                    // sets the auth method to "CardAuth". This runs after the
                                    // DeviceAuthMethod column in each pass, so a method given in
                                    // that column does not survive when card data is present.
                                    authData.AuthUserSetting.CardAuthData = "Exist";
                                    authData.UserAuthData.DeviceAuthMethod = "CardAuth";

                                    // A value that is not valid Base64 throws FormatException. The
                                    // outer catch then ends the whole import and -1 is returned; the
                                    // rows already applied stay applied.
                                    byte[] bytesData = Convert.FromBase64String(temp);

                                    // ExtraCardType_143の場合はデータを切らない

                                    if (!"ExtraCardType_143".Equals(authData.UserAuthData.CardType))
                                    {
                                        byte[] wkSrc = bytesData;
                                        // The decoded bytes are cut or zero-padded to
                                        // authDataSize. With "Mifare" (4 bytes), a 6-byte value
                                        // keeps its first 4 bytes, and a 2-byte value becomes
                                        // those 2 bytes followed by 2 zero bytes. With "Multiple"
                                        // the buffer takes the decoded length, so nothing is cut.
                                        bytesData = new byte[authDataSize == int.MaxValue ? wkSrc.Length : authDataSize];

                                        // Android認証の場合はサイズ固定となるので読み込んだデータを利用する
                                        if ("Android".Equals(_CardType))
                                        {
                                            // authDataSize is shared across rows, so for "Android"
                                            // it is set from each row's decoded length before the
                                            // copy, and the value is kept whole.
                                            authDataSize = wkSrc.Length;
                                            bytesData = new byte[Math.Min(authDataSize, wkSrc.Length)];
                                        }

                                        if (wkSrc != null)
                                        {
                                            Array.Copy(wkSrc, bytesData, Math.Min(authDataSize, wkSrc.Length));
                                        }
                                    }

                                    // ExtraCardType_117の場合はデータを文字列に変換する
                                    if ("ExtraCardType_117".Equals(authData.UserAuthData.CardType))
                                    {
                                        // ExtraCardType_117 values are stored as the text
                                        // byteArrayToString makes from the bytes. Every other card
                                        // type is stored in the form byteArrayToHexString
                                        // produces.
                                        temp = byteArrayToString(bytesData);
                                    }
                                    else
                                    {
                                        temp = byteArrayToHexString(bytesData);
                                    }

                                    // The stored AuthData is this converted text, not the Base64
                                    // text from the file.
                                    authData.UserAuthData.AuthData = temp;
                                }

                            }
                        }
                    }

                    // Every data row is counted, as in the other package readers, so a page with
                    // rows for unknown user numbers (skipped here) does not end the paging early.
                    retIndex++;
                }
            }
            catch (Exception)
            {
                retIndex = -1;
            }

            return retIndex;
        }

        /***
         ** @brief AuthアプリSDK用（Track認証）
         ** @brief Trackデータの設定を行う。
         ** @param xmlMessage:ステータスファイル名
         ** @param fileName:get root file name
         ** @param trackInfoList:CTrackInfoCollection userInfoList
         ** @return int get the count for SET
         ***/
        public static int SetTrackData_CSV(string xmlMessage, ref string fileName, CTrackInfoCollection trackInfoList, string sSysObjID)
        {
            // Builds one CTrackInfo per #Track data row, marks it PATCH_ADD, converts its function
            // limits with setTrackFunctionLimitType2FromType1 and appends it to trackInfoList.
            // Returns the number of processed rows, 0 for a header-only section, or -1 for a
            // missing file, an empty section or any exception, such as a row shorter than a mapped
            // column index. Fewer cells are normalized than in the user import: the limit switches
            // and ColorSend are stored as typed.
            string strMessage = ""; //message到着
            //処理件数
            int retIndex = 0;

            // The missing-file check is outside the try block and returns before the list is
            // touched.
            if (!File.Exists(fileName))
            {
                return -1;
            }

            // As in the user import, a null list is replaced only locally. The parameter is not
            // ref, so only the count reaches the caller.
            if (trackInfoList == null)
            {
                trackInfoList = new CTrackInfoCollection();
            }

            CTrackInfo trackAuthData = null;

            try
            {
                //対象となるセクションを取得します
                strMessage = ReadSection(fileName, "#Track");

                if (strMessage == null || strMessage.Length == 0)
                {
                    return -1;
                }

                string[] strDel2 = { Environment.NewLine, "\r", "\n" };
                string[] strLines = strMessage.Split(strDel2, StringSplitOptions.None);
                string[] strHeads = strLines[0].Split(Convert.ToChar("\t"));
                string[] strDat = null;
                string data = string.Empty;
                bool tempBool = false;

                Hashtable XmlList = new Hashtable();
                // Recognized header names come from CCommon.eTRACK_DATAS and are mapped to columns
                // the same way as in the user import.
                string[] strXmlTag = Enum.GetNames(typeof(CCommon.eTRACK_DATAS));

                //CSVから取得したTrack情報を設定する
                for (int i = 0; i <= strHeads.Length - 1; i++)
                {
                    for (int j = 0; j <= strXmlTag.Length - 1; j++)
                    {
                        if (strHeads[i].Equals(strXmlTag[j]))
                        {
                            XmlList[strXmlTag[j]] = i;
                        }
                    }
                }

                for (int i = 1; i <= strLines.Length - 1; i++)
                {
                    strDat = strLines[i].Split(Convert.ToChar("\t"));

                    // Rows with fewer than two fields, empty lines included, are skipped and not
                    // counted.
                    if (strDat == null || strDat.Length < 2)
                    {
                        continue;
                    }

                    trackAuthData = new CTrackInfo();

                    // CitrineSの場合
                    if (IsCitrineS(sSysObjID))
                    {
                        // Defaults go in before any cell is read, so every column present in the
                        // header overrides them.
                        SetTrackDefault_CSV(trackAuthData);
                    }

                    // CitrineS(仕分けなし)の場合
                    if (IsCitrineSAIO(sSysObjID))
                    {
                        SetTrackDefault_CSV(trackAuthData);
                    }

                    // Password, TrackID and TrackName are copied exactly as they appear, empty
                    // cells included.
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.Password.ToString()))
                    {
                        trackAuthData.TrackSetting.TrackPassword = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.Password.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.TrackID.ToString()))
                    {
                        trackAuthData.TrackSetting.TrackID = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.TrackID.ToString()])];
                    }

                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.TrackName.ToString()))
                    {
                        trackAuthData.TrackSetting.TrackName = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.TrackName.ToString()])];
                    }

                    // ボックス登録数 上限設定の有無（ボックス登録数制限）
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.BoxNumberLimitOn.ToString()))
                    {
                        // As in the user import, only the presence of this column matters: the
                        // cell is not read, and "Off" is stored.
                        trackAuthData.TrackSetting.BoxNumberLimit.LimitOn = "Off";  // 2.23前使用に合わせて、"Off"を強制登録する。
                    }

                    // ボックス登録数 上限数（ボックス登録数制限）
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.BoxNumberLimit.ToString()))
                    {
                        // Unlike the user import, which always stores "0", the track box limit
                        // takes the cell value, and an empty cell becomes "0". For example, a cell
                        // "20" is stored as "20".
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.BoxNumberLimit.ToString()])];

                        if (data == null || data.Equals(string.Empty))
                        {
                            data = "0";
                        }

                        trackAuthData.TrackSetting.BoxNumberLimit.Limit = data;
                    }

                    // 総枚数使用制限 上限設定の有無
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.TotalPrintLimitOn.ToString()))
                    {
                        // The limit switches for total, black-and-white and color output are
                        // stored as typed, with no boolean normalization or default, so an empty
                        // cell stores an empty string.
                        trackAuthData.TrackSetting.TotalPrint.LimitOn = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.TotalPrintLimitOn.ToString()])];
                    }

                    // 総枚数使用制限 上限枚数
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.TotalPrintLimit.ToString()))
                    {
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.TotalPrintLimit.ToString()])];

                        if (data == null || data.Equals(string.Empty))
                        {
                            data = "0";
                        }

                        trackAuthData.TrackSetting.TotalPrint.Limit = data;
                    }

                    // モノクロ出力枚数制限 上限設定の有無
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.BwPrintLimitOn.ToString()))
                    {
                        trackAuthData.TrackSetting.BwPrint.LimitOn = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.BwPrintLimitOn.ToString()])];
                    }

                    // モノクロ出力枚数制限 モノクロ出力
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.BwPrintPrint.ToString()))
                    {
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.BwPrintPrint.ToString()])];

                        // Same three-way rule as in the user import: boolean cells are normalized,
                        // an empty cell becomes "True", and other text is kept.
                        if (Boolean.TryParse(data, out tempBool))
                        {
                            trackAuthData.TrackSetting.BwPrint.Print = tempBool.ToString();
                        }
                        else if (data == null || data.Length == 0)
                        {
                            trackAuthData.TrackSetting.BwPrint.Print = Boolean.TrueString;
                        }
                        else
                        {
                            trackAuthData.TrackSetting.BwPrint.Print = data;
                        }
                    }

                    // モノクロ出力枚数制限 上限枚数
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.BwPrintLimit.ToString()))
                    {
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.BwPrintLimit.ToString()])];

                        if (data == null || data.Equals(string.Empty))
                        {
                            data = "0";
                        }

                        trackAuthData.TrackSetting.BwPrint.Limit = data;
                    }

                    // カラー出力枚数制限 上限設定の有無
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.ColorPrintLimitOn.ToString()))
                    {
                        trackAuthData.TrackSetting.ColorPrint.LimitOn = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.ColorPrintLimitOn.ToString()])];
                    }

                    // カラー出力枚数制限 カラー出力
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.ColorPrintPrint.ToString()))
                    {
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.ColorPrintPrint.ToString()])];

                        if (Boolean.TryParse(data, out tempBool))
                        {
                            trackAuthData.TrackSetting.ColorPrint.Print = tempBool.ToString();
                        }
                        else if (data == null || data.Length == 0)
                        {
                            trackAuthData.TrackSetting.ColorPrint.Print = Boolean.TrueString;
                        }
                        else
                        {
                            trackAuthData.TrackSetting.ColorPrint.Print = data;
                        }
                    }

                    // カラー出力枚数制限 上限枚数
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.ColorPrintLimit.ToString()))
                    {
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.ColorPrintLimit.ToString()])];

                        if (data == null || data.Equals(string.Empty))
                        {
                            data = "0";
                        }

                        trackAuthData.TrackSetting.ColorPrint.Limit = data;
                    }

                    // カラー送信権限
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.ColorSend.ToString()))
                    {
                        data = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.ColorSend.ToString()])];

                        // An empty ColorSend grants sending with "True". Other text such as
                        // "false" is stored as typed, not normalized to "False".
                        if (string.IsNullOrEmpty(data))
                        {
                            data = Boolean.TrueString;
                        }

                        trackAuthData.TrackSetting.ColorSend.Send = data;
                    }

                    // 認証追加データの認証手段
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.TrackType.ToString()))
                    {
                        // The type and the data of the additional auth entry are copied verbatim.
                        trackAuthData.TrackSetting.TrackType = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.TrackType.ToString()])];
                    }

                    // 認証追加データの認証データ
                    if (XmlList.ContainsKey(CCommon.eTRACK_DATAS.TrackInfo.ToString()))
                    {
                        trackAuthData.TrackSetting.TrackInfo = strDat[Convert.ToInt32(XmlList[CCommon.eTRACK_DATAS.TrackInfo.ToString()])];
                    }

                    // PATCH_ADD is set, and the function-limit conversion that follows runs only
                    // after every mapped column has been applied to trackAuthData.
                    trackAuthData.EditFlag = CEnumDefine.EEditFlag.PATCH_ADD;

                    // Track認証の機能制限をtype1からtype2につくりかえ（Track認証用）
                    setTrackFunctionLimitType2FromType1(trackAuthData);

                    // Each row creates a new CTrackInfo, so adding the object itself rather than a
                    // copy does not let later rows change earlier entries.
                    trackInfoList.Add(trackAuthData);
                    retIndex++;
                }

            }
            catch (Exception)
            {
                // Tracks added before the failing row remain in trackInfoList.
                retIndex = -1;
            }

            // Here too any exception makes the method return -1.
            return retIndex;
        }
    }
}
