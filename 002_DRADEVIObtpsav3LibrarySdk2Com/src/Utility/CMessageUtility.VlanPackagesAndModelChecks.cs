/*
 * Writes address-book, shared-folder, program-key and S/MIME program-key data to device package
 * files, and also holds helpers that compare OAP firmware versions, match dotted OID strings
 * against model tables and recognise fixed search keys. Each writer opens the target file for
 * overwrite and writes a file header, a data header and a column header. It then writes one
 * normalised record for each collection item whose EditFlag is NEW or NON, and ends the file with
 * an "@End" line. The address-book and program-key writers call
 * IsOverVersionCommonWithCompareVersion to skip or adjust items by the device version, and the
 * address-book writer calls IsContainJapanAreaSearchKey for non-JPN markets. Any exception inside
 * a writer makes it return false.
 */
using System;
using System.Collections.Generic;
using System.IO;
using DEV = DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using COM = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using System.Text;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// デバイス通信用メッセージユーティリティクラス
    /// </summary>
    public partial class CMessageUtility
    {
        #region 定数宣言

        private static bool IsTrackMode = false;
        /// <summary>
        /// Its ToString() text, "True" while the value is true, is the fourth argument of every
        /// FileHeader these writers build.
        /// </summary>
        private static bool myHasHDD = true;
        private static bool myHasmicroSDCard = false;

        #endregion

        /// <summary>
        /// デバイスファンクションユーザータイプ
        /// </summary>
        public enum E_FuctionUserType : int
        {
            /// <summary>公開ユーザー</summary>
            E_PublicUser,
            /// <summary>認証ユーザー</summary>
            E_User,
            /// <summary>サーバログイン</summary>
            E_Server,
            /// <summary>Track</summary>
            E_Track
        };

        /// <summary>
        /// SignSMime形式暗号化エイリアスファイル作成 VLAN対応
        /// </summary>
        /// <param name="OapMajor">Major</param>
        /// <param name="OapMinor">Minor</param>
        /// <param name="inProductName"></param>
        /// <param name="fileName">ファイルパス</param>
        /// <param name="oProgramKeyCollection">
        /// ProgramKeyCollection
        /// key : ProgramKeyID
        /// </param>
        /// <returns></returns>
        public static bool MakeProgramKeySmimePackageDataVLAN(
            string OapMajor, 
            string OapMinor, 
            string inProductName, 
            string fileName, 
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection oProgramKeyCollection)
        {
            // The same four-phase pattern is used by every writer in this file: headers, filtered
            // records, "@End", then Close in finally.
            System.IO.StreamWriter oStreamWriter = null;

            FileHeader FileHeader = null;
            DataHeader DataHeader = null;

            string sCertificationData = null;
            try
            {
                // Only the DataHeader type differs between the writers' first two lines; the third
                // line uses the S/MIME variant of the program-key column header.
                FileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                DataHeader = new DataHeader(CCommon.DataTypeEnum.AbbrSmime);

                // Passing false overwrites any existing file. If a later step throws, the partly
                // written file stays on disk and the method returns false.
                oStreamWriter = new System.IO.StreamWriter(fileName, false);

                oStreamWriter.WriteLine(FileHeader.GetLine());
                oStreamWriter.WriteLine(DataHeader.GetLine());

                oStreamWriter.WriteLine(CProgramKey.GetSmimePackageHeader(true));

                foreach (CProgramKey tmpCollection in oProgramKeyCollection)
                {
                    // Items with any other EditFlag value are left out of the file entirely.
                    if ((tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NEW) || (tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NON))
                    {
                        // 証明書があれば
                        sCertificationData = tmpCollection.SendConfiguration.AddressInfo.CertificationData;
                        // A NEW or NON key is written only when its send address carries non-empty
                        // certificate data. A null SendConfiguration or AddressInfo throws here,
                        // and the whole call then returns false.
                        if (sCertificationData != null && sCertificationData.Length > 0)
                        {
                            oStreamWriter.WriteLine(normalizedForPackageData(tmpCollection.GetSmimePackageDataRecord(true)));
                        }
                    }
                }

                // "@End" is reached only after every record was written without an exception, so
                // its presence marks a complete file.
                oStreamWriter.WriteLine("@End");
                oStreamWriter.Flush();
                return true;
            }
            catch (System.Exception e)
            {
                // Failures from file creation, header building or any single record are all
                // reported only as false. The exception is neither logged nor rethrown.
                return false;
            }
            finally
            {
                if (oStreamWriter != null)
                {
                    // Errors from Close are swallowed so they cannot replace the true or false
                    // already chosen in try or catch.
                    try { oStreamWriter.Close(); } catch (System.Exception e) { };
                    oStreamWriter = null;
                }
            }
        }

        /// <summary>
        /// 個人アドレス帳情報をファイルに出力する。VLAN対応
        /// </summary>
        /// <param name="OapMajor">OAP Major</param>
        /// <param name="OapMinor">OAP Minor</param>
        /// <param name="productName">機種名</param>
        /// <param name="fileName">ファイルのフルパス</param>
        /// <param name="oAbbrCollection">個人アドレス帳</param>
        /// <returns></returns>
        public static bool MakeAbbrPackageDataVLAN(string OapMajor, string OapMinor, string productName, string fileName, DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection oAbbrCollection, DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.MarketAreaType MarketArea)
        {
            System.IO.StreamWriter oStreamWriter = null;

            FileHeader FileHeader = null;
            DataHeader DataHeader = null;

            try
            {
                // The OAP major and minor strings also feed int.Parse in the loop below.
                // Non-numeric text throws there, and the method then returns false.
                FileHeader = new FileHeader(OapMajor, OapMinor, productName, myHasHDD.ToString());
                DataHeader = new DataHeader(CCommon.DataTypeEnum.Abbr);

                oStreamWriter = new System.IO.StreamWriter(fileName, false);

                oStreamWriter.WriteLine(FileHeader.GetLine());
                oStreamWriter.WriteLine(DataHeader.GetLine());

                // Column header for address-book records; each record below comes from
                // GetPackageDataRecord with the same true argument.
                oStreamWriter.WriteLine(CAbbr.GetPackageHeader(true));

                foreach (CAbbr tmpCollection in oAbbrCollection)
                {
                    // For Internet-fax and LAN-fax entries, a failed version test runs continue,
                    // which skips the item entirely, including the SearchKey change below. Other
                    // send modes fall through with no version check.
                    switch (tmpCollection.WhatIsMySendMode())
                    {
                        case COM.CEnumDefine.SendModeType.Internet_fax:
                            // Example: with OapMajor "8" and OapMinor "0", the comparison against
                            // 7.0 returns false, so the entry is skipped. With "5" and "2" it
                            // returns true and the entry stays.
                            if (!IsOverVersionCommonWithCompareVersion(int.Parse(OapMajor), int.Parse(OapMinor), 7, 0))
                            {
                                continue;
                            }
                            break;
                        case COM.CEnumDefine.SendModeType.Lan_fax: 
                            if (!IsOverVersionCommonWithCompareVersion(int.Parse(OapMajor), int.Parse(OapMinor), 7, 4) || IsOverVersionCommonWithCompareVersion(int.Parse(OapMajor), int.Parse(OapMinor), 51, 0))
                            {
                                continue;
                            }
                            break;
                    }

                    //日本以外の海域の場合には、日本フリガナによる検索キーを無くす
                    if (MarketArea != COM.CEnumDefine.MarketAreaType.JPN && IsContainJapanAreaSearchKey(tmpCollection.SearchKey))
                    {
                        // This runs before the record is written, so the file gets the replaced
                        // key. The caller's CAbbr object is changed as well, and only keys from the
                        // list in IsContainJapanAreaSearchKey are replaced.
                        tmpCollection.SearchKey = "Other";
                    }

                    // An item left out here because of its EditFlag may still have had its
                    // SearchKey replaced above.
                    if((tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NEW) || (tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NON))
                    {
                        // normalizedForPackageData is applied to every record line in each writer,
                        // but not to the header lines.
                        oStreamWriter.WriteLine(normalizedForPackageData(tmpCollection.GetPackageDataRecord(true)));
                    }
                }
                oStreamWriter.WriteLine("@End");
                oStreamWriter.Flush();
                return true;
            }
            catch (System.Exception e)
            {
                return false;
            }
            finally
            {
                if (oStreamWriter != null)
                {
                    try { oStreamWriter.Close(); } catch (System.Exception e) { };
                    oStreamWriter = null;
                }
            }
        }

        /// <summary>
        /// 共有フォルダ情報をファイルに出力する。VLAN対応
        /// </summary>
        /// <param name="OapMajor">OAP Major</param>
        /// <param name="OapMinor">OAP Minor</param>
        /// <param name="inProductName"></param>
        /// <param name="fileName">ファイルのフルパス</param>
        /// <param name="oGroupAbbrCollection">共有フォルダ</param>
        /// <returns></returns>
        public static bool MakeGroupAbbrPackageDataVLAN(string OapMajor, string OapMinor, string inProductName, string fileName, DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection oGroupAbbrCollection)
        {
            System.IO.StreamWriter oStreamWriter = null;

            FileHeader FileHeader = null;
            DataHeader DataHeader = null;

            try
            {
                FileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                // Shared-folder data gets no version or market-area filtering; only the EditFlag
                // decides whether a record is written.
                DataHeader = new DataHeader(CCommon.DataTypeEnum.GroupAbbr);

                oStreamWriter = new System.IO.StreamWriter(fileName, false);

                oStreamWriter.WriteLine(FileHeader.GetLine());
                oStreamWriter.WriteLine(DataHeader.GetLine());

                oStreamWriter.WriteLine(CGroupAbbr.GetPackageHeader(true));

                // Each item is read as a CGroupAbbr, so the collection must enumerate that type or
                // the cast throws and false is returned.
                foreach (CGroupAbbr tmpCollection in oGroupAbbrCollection)
                {
                    if ((tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NEW) || (tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NON))
                    {
                        oStreamWriter.WriteLine(normalizedForPackageData(tmpCollection.GetPackageDataRecord(true)));
                    }
                }

                oStreamWriter.WriteLine("@End");
                oStreamWriter.Flush();
                return true;
            }
            catch (System.Exception e)
            {
                return false;
            }
            finally
            {
                if (oStreamWriter != null)
                {
                    try { oStreamWriter.Close(); } catch (System.Exception e) { };
                    oStreamWriter = null;
                }
            }
        }

        /// <summary>
        /// プログラムキー情報をファイルに出力する。VLAN対応
        /// </summary>
        /// <param name="OapMajor">OAP Major</param>
        /// <param name="OapMinor">OAP Minor</param>
        /// <param name="inProductName"></param>
        /// <param name="fileName">ファイルのフルパス</param>
        /// <param name="oProgramKeyCollection">
        /// プログラムキー
        /// key : プログラムNo
        /// </param>
        /// <returns></returns>
        public static bool MakeProgramPackageDataVLAN(string OapMajor, string OapMinor, string inProductName, string fileName, DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection oProgramKeyCollection)
        {
            System.IO.StreamWriter oStreamWriter = null;

            FileHeader FileHeader = null;
            DataHeader DataHeader = null;

            try
            {
                FileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                // This is the plain program-key data type, not the S/MIME one used by
                // MakeProgramKeySmimePackageDataVLAN on the same collection type.
                DataHeader = new DataHeader(CCommon.DataTypeEnum.ProgramKey);

                oStreamWriter = new System.IO.StreamWriter(fileName, false);

                oStreamWriter.WriteLine(FileHeader.GetLine());
                oStreamWriter.WriteLine(DataHeader.GetLine());

                oStreamWriter.WriteLine(CProgramKey.GetPackageHeader(true));

                foreach (CProgramKey tmpCollection in oProgramKeyCollection)
                {
                    if ((tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NEW) || (tmpCollection.EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.NON))
                    {
                        // Example: with device OAP 7.5, the check against 7.11 compares minors of
                        // length 1 and 2, so it tests 11 >= 50, which is false and leaves
                        // MixedOrigin as it is. With 7.10 the lengths match and 11 >= 10 is true,
                        // so the value becomes None.
                        if ((IsOverVersionCommonWithCompareVersion(int.Parse(OapMajor), int.Parse(OapMinor), 7, 11)) && (tmpCollection.ScanConfiguration.SpecialOriginModeType == "MixedOrigin"))
                        {
                            tmpCollection.ScanConfiguration.SpecialOriginModeType = "None";
                        }
                        // As in the other writers, only NEW and NON keys are written. The
                        // MixedOrigin change above is made on the
                        // caller's object, so it persists after the call.
                        oStreamWriter.WriteLine(normalizedForPackageData(tmpCollection.GetPackageDataRecord(true)));
                    }
                }
                oStreamWriter.WriteLine("@End");
                oStreamWriter.Flush();
                return true;
            }
            catch (System.Exception e)
            {
                return false;
            }
            finally
            {
                if (oStreamWriter != null)
                {
                    try { oStreamWriter.Close(); } catch (System.Exception e) { };
                    oStreamWriter = null;
                }
            }
        }

        /// <summary>
        /// 引数の型でのバージョンより、装置のバージョンが引数のバージョン以下だったらtrue
        ///   装置バージョン ≦ 引数バージョンの場合 true
        /// </summary>
        /// <param name="nDeviceMajor"></param>
        /// <param name="nDeviceMinor"></param>
        /// <param name="intMajor"></param>
        /// <param name="intMinor"></param>
        /// <returns></returns>
        public static bool IsOverVersionCommonWithCompareVersion(int nDeviceMajor, int nDeviceMinor, int intMajor, int intMinor)
        {
            //引数Majorが装置名Major以上の場合
            if (intMajor >= nDeviceMajor)
            {
                // 装置名Majorと引数Majorが等しい場合
                if (intMajor == nDeviceMajor)
                {
                    // With major 6, minors are compared as plain integers: device 6.9 against 6.10
                    // tests 10 >= 9 and returns true. For other majors, when the minor digit
                    // counts differ, the shorter minor is multiplied by ten once. Example: device
                    // 7.4 against 7.11 tests 11 >= 40 and falls through to false, while device
                    // 7.11 against 7.4 tests 40 >= 11 and returns true.
                    if (intMajor == 6)
                    {  // Major が6のときはMinorは値そのものを比較する。
                        if (intMinor >= nDeviceMinor) return true;
                        else return false;
                    }
                    else if (nDeviceMinor.ToString().Length == intMinor.ToString().Length)
                    {
                        // そのまま
                        if (intMinor >= nDeviceMinor) return true;
                    }
                    else if (nDeviceMinor.ToString().Length > intMinor.ToString().Length)
                    {
                        // 装置のMinorのketa数のほうが大きいとき装置側をそのままで引数側を移動。
                        if ((intMinor * 10) >= nDeviceMinor) return true;
                    }
                    else if (nDeviceMinor.ToString().Length < intMinor.ToString().Length)
                    {
                        //最後まで比較
                        if (intMinor >= (nDeviceMinor * 10)) return true;
                    }
                }
                else
                {
                    // An argument major strictly above the device major returns true whatever the
                    // minors are; for example device 5.9 against 7.0 is true.
                    return true;
                }
            }
            // Reached when the device major is higher, or when the majors are equal and the minor
            // test fails. Example: device 7.4 against 7.0 tests 0 >= 4 and returns false.
            return false;
        }

        /// <summary>
        /// e-mailアドレスから後ろのホスト部分を分解する
        /// </summary>
        public static string EmailToHost(string sEmail)
        {
            char cTmp = '@';
            return sEmail.Split(cTmp)[1];
        }

        /// <summary>
        /// TrackCheck
        /// </summary>
        public static bool CheckTrackMode(string sTrackType)
        {
            // These are ordinal, case-sensitive comparisons, so "password" returns false. A null
            // argument throws NullReferenceException rather than returning false.
            if (sTrackType.Equals("AccountPassword") ||
                sTrackType.Equals("Password") ||
                sTrackType.Equals("UserSelect"))
            {
                return true;
            }
            return false;
        }

        #region Venus isCitrineS
        /// <summary>
        /// Citrin-S
        /// </summary>
        /// <param name="strOid"></param>
        /// <returns></returns>
        private static string[] mySysOidTblIsCitrineS = new string[]
        {
            "1.3.6.1.4.1.18334.1.1.1.1.1.31.1.*",
        };

        /// <summary>
        /// This table is consulted only when no entry in mySysOidTblIsCitrineS matched.
        /// </summary>
        private static string[] mySysOidTblIsCitrineSGeneric = new string[]
        {
            "1.3.6.1.4.1.18334.1.2.1.1.1.31.1.*",
        };

        private static bool m_IsCitrineSAIO = false;

        /// <summary>
        /// Read only by IsCitrineSAIO, which keeps both prefix variants in this one table instead
        /// of a separate generic table.
        /// </summary>
        private static string[] mySysOidTblIsCitrineSAIO = new string[]
        {
            "1.3.6.1.4.1.18334.1.1.1.2.1.117.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.117.2.*",
        };

        /// <summary>
        /// Each entry is wrapped in ^ and $ and used as a regular expression, so its dots match any
        /// character and the trailing .* accepts any remainder. The first match in either table
        /// ends the search with true.
        /// </summary>
        public static bool IsCitrineS(string strOid)
        {
            bool blnRet = false;
            // A null strOid makes Regex.IsMatch throw ArgumentNullException, and the empty catch
            // turns that into false.
            try
            {
                // Execute compare ids
                for (int nCounter = 0; nCounter < mySysOidTblIsCitrineS.Length; nCounter++)
                {
                    if (System.Text.RegularExpressions.Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrineS[nCounter] + "$"))
                    {
                        blnRet = true;
                    }

                    if (blnRet)
                    {
                        break;
                    }
                }
                if (!blnRet)
                {
                    for (int nCounter = 0; nCounter < mySysOidTblIsCitrineSGeneric.Length; nCounter++)
                    {
                        if (System.Text.RegularExpressions.Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrineSGeneric[nCounter] + "$"))
                        {
                            blnRet = true;
                        }

                        if (blnRet)
                        {
                            break;
                        }
                    }
                }
            }
            catch (System.Exception e)
            {
            }
            return blnRet;
        }

        /// <summary>
        /// Sets each function-limit flag listed here, plus the colour print, black-and-white print
        /// and colour send permissions, to true on the passed object. Fields not named keep their
        /// values. A null data, AuthUserSetting or FunctionLimit throws NullReferenceException.
        /// </summary>
        private static void SetAuthUserDefault_CSV(DEV.UserAuth.CUserInfo data)
        {
            // 制限情報
            DEV.UserAuth.Parameter.CFunctionLimit functionLimit = data.AuthUserSetting.FunctionLimit;

            //機能制：プリント
            functionLimit.IsEnablePrint = true;

            //機能制：スキャン
            functionLimit.IsEnableScan = true;

            //機能制：コピー
            functionLimit.IsEnableCopy = true;

            //機能制：Fax送信
            functionLimit.IsEnableFaxSend = true;

            //機能制：ボックス
            functionLimit.IsEnableBox = true;

            //機能制：Scan to USB
            functionLimit.IsEnableScanToUsb = true;

            functionLimit.IsEnablePrintSend = true;
            functionLimit.IsEnableAddressManualInput = true;

            functionLimit.IsEnablePrintColorJobLimit = true;
            functionLimit.IsEnableWebBrowser = true;
            functionLimit.IsEnableAuthDevice = true;
            functionLimit.IsEnableMobilePrint = true;
            functionLimit.IsEnableUsbRead = true;
            functionLimit.IsEnableFileUpload = true;
            functionLimit.IsEnableFileDownload = true;


            //機能制：プリントカラー枚数制限（最大値）
            data.AuthUserSetting.ColorPrint.IsPrint = true;

            //機能制：プリント白黒枚数制限（最大値）
            data.AuthUserSetting.BwPrint.IsPrint = true;

            //機能制：送信カラー枚数制限（最大値）
            data.AuthUserSetting.ColorSend.IsSend = true;
        }

        /// <summary>
        /// Track counterpart of SetAuthUserDefault_CSV: it sets only the three print and send
        /// permissions to true, and it has no function-limit flags.
        /// </summary>
        private static void SetTrackDefault_CSV(DEV.UserAuth.CTrackInfo data)
        {
            //機能制：プリントカラー枚数制限（最大値）
            data.TrackSetting.ColorPrint.IsPrint = true;

            //機能制：プリント白黒枚数制限（最大値）
            data.TrackSetting.BwPrint.IsPrint = true;

            //機能制：送信カラー枚数制限（最大値）
            data.TrackSetting.ColorSend.IsSend = true;
        }

        /// <summary>
        /// Uses the same anchored regex matching as IsCitrineS, but over the AIO table alone with
        /// no generic fallback. A null OID also yields false.
        /// </summary>
        public static bool IsCitrineSAIO(string strOid)
        {
            bool blnRet = false;
            try
            {
                // Execute compare ids
                for (int nCounter = 0; nCounter < mySysOidTblIsCitrineSAIO.Length; nCounter++)
                {
                    if (System.Text.RegularExpressions.Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrineSAIO[nCounter] + "$"))
                    {
                        blnRet = true;
                    }

                    if (blnRet)
                    {
                        break;
                    }
                }
            }
            catch (System.Exception e)
            {
            }
            return blnRet;
        }
        #endregion

        #region Venus isVenusKronos
        /// <summary>
        /// Venus
        /// </summary>
        /// <param name="strOid"></param>
        /// <returns></returns>
        private static string[] mySysOidTblIsVenusKronos = new string[]
        {
            "1.3.6.1.4.1.18334.1.1.1.2.1.113.2.*",
            "1.3.6.1.4.1.18334.1.1.1.2.1.114.2.*",
            "1.3.6.1.4.1.18334.1.1.1.2.1.115.2.*",
            "1.3.6.1.4.1.18334.1.1.1.2.1.116.2.*",
            "1.3.6.1.4.1.18334.1.1.1.2.1.125.2.*",
        };

        /// <summary>
        /// Searched by IsVenusKronos only when no entry of mySysOidTblIsVenusKronos matched; the
        /// two tables list the same entries with one prefix arc changed.
        /// </summary>
        private static string[] mySysOidTblIsVenusKronosGeneric = new string[]
        {
            "1.3.6.1.4.1.18334.1.2.1.2.1.113.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.114.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.115.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.116.2.*",
            "1.3.6.1.4.1.18334.1.2.1.2.1.125.2.*",
        };

        /// <summary>
        /// Investigate whether it is Venus apparatus.
        /// </summary>
        /// <param name="strOid"></param>
        /// <returns></returns>
        public static bool IsVenusKronos(string strOid)
        {
            bool blnRet = false;
            // Tries the first table, then the generic table only if nothing matched. Any
            // exception, such as one from a null strOid, leaves the result false.
            try
            {
                // Execute compare ids
                for (int nCounter = 0; nCounter < mySysOidTblIsVenusKronos.Length; nCounter++)
                {
                    if (System.Text.RegularExpressions.Regex.IsMatch(strOid, "^" + mySysOidTblIsVenusKronos[nCounter] + "$"))
                    {
                        blnRet = true;
                    }

                    if (blnRet)
                    {
                        break;
                    }
                }
                if (!blnRet)
                {
                    for (int nCounter = 0; nCounter < mySysOidTblIsVenusKronosGeneric.Length; nCounter++)
                    {
                        if (System.Text.RegularExpressions.Regex.IsMatch(strOid, "^" + mySysOidTblIsVenusKronosGeneric[nCounter] + "$"))
                        {
                            blnRet = true;
                        }

                        if (blnRet)
                        {
                            break;
                        }
                    }
                }
            }
            catch (System.Exception e)
            {
            }
            return blnRet;
        }
        #endregion

        #region Venus isCitrineSAIOPhase1
        /// <summary>
        /// These entries have no trailing .*, so once ^ and $ are added the OID must end right
        /// there. Any OID matching one of them also matches mySysOidTblIsCitrineSAIO.
        /// </summary>
        private static string[] mySysOidTblIsCitrinSAIOPhase1 = new string[]
        {
            "1.3.6.1.4.1.18334.1.1.1.2.1.117.2.1",
            "1.3.6.1.4.1.18334.1.2.1.2.1.117.2.1",
            
        };

        /// <summary>
        /// Returns true only for an OID that matches a Phase1 entry; a null argument or a regex
        /// error gives false.
        /// </summary>
        public static bool IsCitrinSAIOPhase1(string strOid)
        {
            bool blnRet = false;
            try
            {
                // Execute compare ids
                for (int nCounter = 0; nCounter < mySysOidTblIsCitrinSAIOPhase1.Length; nCounter++)
                {
                    if (System.Text.RegularExpressions.Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrinSAIOPhase1[nCounter] + "$"))
                    {
                        blnRet = true;
                    }

                    if (blnRet)
                    {
                        break;
                    }
                }
            }
            catch (System.Exception e)
            {
            }
            return blnRet;
        }
        #endregion

        /// <summary>
        /// Performs an exact, case-sensitive match against the fixed key names, building a new list
        /// on each call. List.Contains returns false for null. "Other" is in the list, so a key
        /// already set to "Other" still counts as a match.
        /// </summary>
        public static bool IsContainJapanAreaSearchKey(string strSearchKey)
        {
            List<string> listLocatedSearchKey = new List<string> { "Aa", "Ka", "Sa", "Ta", "Na", "Ha", "Ma", "Ya", "RaWa", "Ascii", "Other" };
            if (listLocatedSearchKey.Contains(strSearchKey))
                return true;
            else
                return false;
        }
    }
}
