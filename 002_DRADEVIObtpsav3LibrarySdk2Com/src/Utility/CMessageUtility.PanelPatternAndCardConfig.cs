/*
 * Part of CMessageUtility that writes device settings into tab-separated package files, builds XML
 * setting messages, and reads settings back from a CSV section, XML replies and a card-reader
 * configuration binary. MakeDayTimePackageData and MakePublicUserPackageData each write the same
 * file layout: a file header line, a data header line, a column line, one value line, then "@End".
 * The readers fill the caller's objects in place and report success as a bool. Most of them turn
 * exceptions raised after parsing into false, but malformed XML passed to LoadXml reaches the
 * caller. SetConfigString passes a configuration binary through ConvertFeliCaPrivateOldFormat,
 * which uses the small MemoryStream helpers below, before storing it as Base64. The shared
 * myHasHDD flag, exposed through HasHDD, is written into every package file header built here.
 */
using System;
using System.Collections;
using System.IO;
using System.Text;
using System.Management;
using System.Xml;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Define;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Network;
using CEnumDefine = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// メッセージユーティリティクラス
    /// </summary>
    public partial class CMessageUtility
    {
        #region パッケージデータ作成メッセージ

        /// <summary>
        /// MakeDayTimePackageData:フロント画面の日時設定のパッケージデータを作る。
        /// </summary>
        /// <param name="OapMajor">パッケージデータ作成用情報:OAPメジャー</param>
        /// <param name="OapMinor">パッケージデータ作成用情報:OAPマイナー</param>
        /// <param name="inProductName">パッケージデータ作成用情報:製品名</param>
        /// <param name="fileName">パッケージデータ保存ファイル名</param>
        /// <param name="oDatetimeSetting">日時情報</param>
        /// <param name="oNtpSetting">ntp情報</param>
        /// <param name="IsNtp">NTP使用有無</param>
        /// <returns>true:正常、false:エラー</returns>
        public static Boolean MakeDayTimePackageData(String OapMajor, String OapMinor,
                                            String inProductName,
                                            String fileName, CDateTimeSetting oDatetimeSetting,
                                            CNtp oNtpSetting, bool IsNtp)
        {
            // The writer is declared outside the try so the finally block can close it whether
            // writing succeeds or fails.
            StreamWriter sw = null;
            FileHeader FHeader = null;
            DataHeader DteHeader = null;
            StringBuilder strLine = null;

            try
            {

                // The fourth header value is the shared myHasHDD flag as text ("True" or "False"),
                // so HasHDD must be set before a package is made.
                FHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
                DteHeader = new DataHeader(CCommon.DataTypeEnum.DateInfo);
                
                FHeader.IsIntegrate = "mfp";
                // A format spec such as "00" has no effect on a string argument, so OapMajor "3"
                // and OapMinor "1" give "@Ver31", not "@Ver031".
                FHeader.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);

                strLine = new StringBuilder();
                // Passing false overwrites any existing file. A bad path or access error throws
                // and is turned into false by the catch below.
                sw = new StreamWriter(fileName, false);

                // File order: the file header, the data header, a column-name line, the single
                // value line, and then the "@End" terminator.
                sw.WriteLine(FHeader.GetLine());
                sw.WriteLine(DteHeader.GetLine_Citrin());
                // Every column name, including the last, is followed by a tab, so this line ends
                // with a tab. The value line below keeps the same order.
                strLine.Append("DateType" + "\t");
                strLine.Append("Year" + "\t");
                strLine.Append("Month" + "\t");
                strLine.Append("Day" + "\t");
                strLine.Append("Hour" + "\t");
                strLine.Append("Minute" + "\t");
                strLine.Append("TimeZoneGmtDirection" + "\t");
                strLine.Append("TimeZoneHour" + "\t");
                strLine.Append("TimeZoneMinute" + "\t");
                strLine.Append("SummerTimeEnable" + "\t");
                strLine.Append("SummerTimeValue" + "\t");
                strLine.Append("NtpServerAddress" + "\t");
                strLine.Append("NtpPortNumber" + "\t");

                sw.WriteLine(strLine.ToString());
                strLine = null;

                strLine = new StringBuilder();
                // DateType is "NTP" or "Manual" depending only on IsNtp. The manual date and time
                // fields are written in both cases.
                if (IsNtp)
                {
                    strLine.Append("NTP" + "\t");
                }
                else
                {
                    strLine.Append("Manual" + "\t");
                }
                // A null oDatetimeSetting, ComDateTime or TimeZone2 throws here, and the catch
                // reports it as false.
                strLine.Append(oDatetimeSetting.ComDateTime.Year + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.Month + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.Day + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.Hour + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.Minute + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.TimeZone2.GmtDirection + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.TimeZone2.Hour + "\t");
                strLine.Append(oDatetimeSetting.ComDateTime.TimeZone2.Minute + "\t");
                strLine.Append(oDatetimeSetting.SummerTime.Enable + "\t");
                strLine.Append(oDatetimeSetting.SummerTime.Value + "\t");
                if (oNtpSetting.ServerAddress == null || oNtpSetting.ServerAddress.Length == 0)
                {
                    strLine.Append("0.0.0.0" + "\t");
                }
                else
                {
                    strLine.Append(oNtpSetting.ServerAddress + "\t");
                }
                // A null or empty port falls back to "123", the standard NTP port.
                if (oNtpSetting.PortNo == null || oNtpSetting.PortNo.Length == 0)
                {
                    strLine.Append("123" + "\t");
                }
                else
                {
                    strLine.Append(oNtpSetting.PortNo + "\t");
                }
                // Only the value line goes through normalizedForPackageData. The header and column
                // lines are written as built.
                sw.WriteLine(normalizedForPackageData(strLine.ToString()));
                sw.WriteLine("@End");
                return true;
            }
            catch (Exception)
            {
                // The file may already exist, partly written, when false is returned.
                return false;
            }
            finally
            {
                if (sw != null)
                {
                    // A failure while closing is swallowed so it cannot replace the result already
                    // chosen in try or catch.
                    try
                    {
                        sw.Close();
                    }
                    catch (Exception)
                    { }
                    sw = null;
                }
            }
        }
        #endregion

        /// <summary>
        /// Reads the "#ExternalServer" section of a tab-separated file into the caller's auth
        /// server list. The first line names the columns and each later line is one server. Returns
        /// false on a missing file, null settings, an empty section or any exception.
        /// </summary>
        public static Boolean SetExternalServer_CSV(String xmlMessage, ref String fileName, ref CAuthSetting oAuthSetting)
        {
            string Data = "";
            int i = -1;

            // 入力チェック
            if (!File.Exists(fileName))
            {
                return false;
            }
            // Both checks return before oAuthSetting is touched, so the server list is left as it
            // was.
            if (oAuthSetting == null)
			{
				return false;
			}
			try
			{

                // An empty or missing section also returns before the list is cleared.
                Data = ReadSection(fileName, "#ExternalServer");
                if (Data == null || Data.Length == 0)
                {
                    return false;
                }
                //ロードされた行を配列で保持
                string[] delimitedChars = new string[] { "\r\n", "\r", "\n" };
                // Splitting on all three line-break forms means a trailing break or blank line
                // yields an empty string, which the field-count check below skips.
                string[] aDataList = Data.Split(delimitedChars , System.StringSplitOptions.None);

                string[] aColumnList = aDataList[0].Split('\t');
                string[] strCol = null;
				Hashtable htColumn = new Hashtable();
				string[] strEnumColumn = System.Enum.GetNames(typeof(CCommon.eEXSERVER_SETTING_DATAS));
				bool fDefaultServer = false;
				string wData = "";

				// 列番号を取得
				for (int j = 0; j <= aColumnList.Length - 1; j++)
				{
					// Only header names that are also names in eEXSERVER_SETTING_DATAS get a
					// position. j ascends and later matches overwrite, so if a name appears twice
					// the rightmost column wins.
					for (int k = strEnumColumn.Length - 1; k >= 0; k--)
					{
						if (aColumnList[j].Equals(strEnumColumn[k]))
						{
							htColumn[strEnumColumn[k]] = j;
						}
					}
				}

				// The list is rebuilt from scratch: twenty default entries, then file rows replace
				// the slots they name.
				oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Clear();
				CAuthenticationServerInfo oAuthServerInfo = null;

				// 認証サーバー情報の初期化
				for (int i2 = 1; i2 <= 20; i2++)
				{
					// Slots get Index "1" to "20" in order, so slot n−1 holds Index n until a row
					// replaces it.
					oAuthServerInfo = new CAuthenticationServerInfo();
					oAuthServerInfo.SetDefault();
					oAuthServerInfo.Index = i2.ToString();

					oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Add(oAuthServerInfo.Copy());
				}

                // Row 0 is the header, so data starts at row 1.
                for (int i2 = 1; i2 <= aDataList.Length - 1; i2++)
                {
					strCol = aDataList[i2].Split('\t');

					// Rows with fewer than two fields, such as blank lines, are ignored.
					if (strCol != null && strCol.Length >= 2)
					{
						// 規定の外部サーバーを取得
						if (htColumn.ContainsKey("DefaultServer"))
						{
							// When the column exists, the flag is reset on every row: empty or
							// unparsable text counts as false. When the column is absent, the flag
							// stays false for every row.
							wData = strCol[Convert.ToInt32(htColumn["DefaultServer"])];
							if ((wData == null) || wData.Equals(string.Empty))
							{
								fDefaultServer = false;
							}
							else if (!bool.TryParse(wData, out fDefaultServer))
							{
								fDefaultServer = false;
							}
						}

						// 認証サーバー情報の作成
						oAuthServerInfo = new CAuthenticationServerInfo();
						oAuthServerInfo.SetDefault();

						// Every row read from the file is marked as entered and edited, whatever
						// the defaults from SetDefault were.
						oAuthServerInfo.Entry = bool.TrueString;
						oAuthServerInfo.EditFlag = CEnumDefine.EEditFlag.Entry | CEnumDefine.EEditFlag.Edited;
						if (htColumn.ContainsKey("AuthServerIndex"))
						{
							// Index is copied as raw text. It decides which slot the entry lands
							// in below.
							oAuthServerInfo.Index = strCol[Convert.ToInt32(htColumn["AuthServerIndex"])];
						}
						if (htColumn.ContainsKey("AuthServerName"))
						{
							oAuthServerInfo.ServerName = strCol[Convert.ToInt32(htColumn["AuthServerName"])];
						}
						if (htColumn.ContainsKey("AuthServerType"))
						{
							oAuthServerInfo.ServerType = strCol[Convert.ToInt32(htColumn["AuthServerType"])];
						}
						// ActiveDirectory
						if (htColumn.ContainsKey("ActiveDirectoryDomain"))
						{
							oAuthServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain = strCol[Convert.ToInt32(htColumn["ActiveDirectoryDomain"])];
						}
						// NTLM
						if (htColumn.ContainsKey("NtlmDomain"))
						{
							oAuthServerInfo.NtlmInfo.NtlmDomain = strCol[Convert.ToInt32(htColumn["NtlmDomain"])];
						}
						// NDS
						if (htColumn.ContainsKey("NdsTree"))
						{
							oAuthServerInfo.NdsInfo.NdsTree = strCol[Convert.ToInt32(htColumn["NdsTree"])];
						}
						if (htColumn.ContainsKey("NdsContext"))
						{
							oAuthServerInfo.NdsInfo.NdsContext = strCol[Convert.ToInt32(htColumn["NdsContext"])];
						}
						// LDAP
						if (htColumn.ContainsKey("LdapServerAddress"))
						{
							// The LDAP fields, like those above, are copied as text without
							// conversion. A mapped column past the end of a short row throws
							// IndexOutOfRange, which makes the method return false.
							oAuthServerInfo.LdapServerInfo.ServerAddress = strCol[Convert.ToInt32(htColumn["LdapServerAddress"])];
						}
						if (htColumn.ContainsKey("LdapSslOn"))
						{
							oAuthServerInfo.LdapServerInfo.SslOn = strCol[Convert.ToInt32(htColumn["LdapSslOn"])];
						}
						if (htColumn.ContainsKey("LdapPortNo"))
						{
							oAuthServerInfo.LdapServerInfo.PortNo = strCol[Convert.ToInt32(htColumn["LdapPortNo"])];
						}
						if (htColumn.ContainsKey("LdapSslPortNo"))
						{
							oAuthServerInfo.LdapServerInfo.SslPortNo = strCol[Convert.ToInt32(htColumn["LdapSslPortNo"])];
						}
						if (htColumn.ContainsKey("LdapAuthMethod"))
						{
							oAuthServerInfo.LdapServerInfo.AuthenticationMethod = strCol[Convert.ToInt32(htColumn["LdapAuthMethod"])];
						}
						if (htColumn.ContainsKey("LdapTimeOut"))
						{
							oAuthServerInfo.LdapServerInfo.TimeOut = strCol[Convert.ToInt32(htColumn["LdapTimeOut"])];
						}
						if (htColumn.ContainsKey("LdapSearchBase"))
						{
							oAuthServerInfo.LdapServerInfo.SearchBase = strCol[Convert.ToInt32(htColumn["LdapSearchBase"])];
						}
						if (htColumn.ContainsKey("LdapSearchAttribute"))
						{
							oAuthServerInfo.LdapServerInfo.SearchAttribute = strCol[Convert.ToInt32(htColumn["LdapSearchAttribute"])];
						}

						// If several rows are flagged, the last one sets DefaultServer. The entry
						// then replaces the slot at Index − 1 via a double conversion: Index "3"
						// goes to slot 2. An Index outside 1–20 throws and returns false.
						if (fDefaultServer)
						{
							oAuthSetting.AuthMode.ServerSetting.DefaultServer = oAuthServerInfo.Index;
						}

						// 対象の Index が一致する場所に配置する。
						oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList[Convert.ToInt32(Convert.ToDouble(oAuthServerInfo.Index) - 1)] = oAuthServerInfo.Copy();
						i++;
					}
                }

			}
			catch (Exception)
			{
				// Rows handled before the failure stay in the list, so a false result can leave it
				// partly updated.
				return false;
			}

            return true;
        }

		/// <summary>
		/// Writes a user-auth package holding one fixed user, number "0" named "Public", built from
		/// the function limits in oUserInfo. The file layout matches MakeDayTimePackageData.
		/// </summary>
		public static bool MakePublicUserPackageData(string OapMajor, string OapMinor,
										 string inProductName,
										 string fileName, CAuthUserSetting oUserInfo)
		{
			StreamWriter sw = null;
			FileHeader FHeader = null;
			DataHeader DHeader = null;
			StringBuilder strLine = new StringBuilder();
			try
			{
				FHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				DHeader = new DataHeader(CCommon.DataTypeEnum.UserAuth);

				FHeader.IsIntegrate = "mfp";
				FHeader.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);

				sw = new StreamWriter(fileName, false);

				sw.WriteLine(FHeader.GetLine());
				sw.WriteLine(DHeader.GetLine_Citrin());
				// The column line comes from CUserInfo. The values below are purely positional, so
				// adding or reordering a field must match that header.
				sw.WriteLine(CUserInfo.GetPackageHeader_Citrine());

				// The Public user has no password, mail, ID, card, account, property or exchange
				// data, so those fields are written empty.
				strLine.Append("0" + "\t");
				strLine.Append("Public" + "\t");
				strLine.Append("" + "\t");			// パスワード
				strLine.Append("" + "\t");			// Email アドレス
				strLine.Append("" + "\t");			// 認証 ID 情報
				strLine.Append("" + "\t");			// IC カード情報
				strLine.Append("" + "\t");			// ユーザーアカウント情報
				strLine.Append("" + "\t");			// user property 情報
				strLine.Append("" + "\t");			// Exch ユーザ名
				// These six fields carry the job permissions from FunctionLimit, written in their
				// string form.
				strLine.Append(Convert.ToString(oUserInfo.FunctionLimit.IsEnablePrint) + "\t");
				strLine.Append(Convert.ToString(oUserInfo.FunctionLimit.IsEnablePrintSend) + "\t");
				strLine.Append(Convert.ToString(oUserInfo.FunctionLimit.IsEnableScan) + "\t");
				strLine.Append(Convert.ToString(oUserInfo.FunctionLimit.IsEnableCopy) + "\t");
				strLine.Append(Convert.ToString(oUserInfo.FunctionLimit.IsEnableFaxSend) + "\t");
				strLine.Append(Convert.ToString(oUserInfo.FunctionLimit.IsEnableBox) + "\t");
				// Forced logout is always written as False for this user, and the quota columns
				// that follow are left empty.
				strLine.Append(false.ToString() + "\t");			// 強制ログアウト
				strLine.Append("" + "\t");							// カラー印刷最大値 on
				strLine.Append("" + "\t");							// カラー印刷最大値
				strLine.Append("" + "\t");							// モノクロ印刷最大値 on
				strLine.Append("" + "\t");							// モノクロ印刷最大値
				// Both print restrictions use 0 for printable and 1 for SV printing, according to
				// the inline comments.
				strLine.Append(oUserInfo.BwPrint.Print + "\t");		// 制限モノクロ印刷(0:印刷可、1:SV印刷)
				strLine.Append("" + "\t");							// モノクロ印刷枚数指定
				strLine.Append("" + "\t");							// モノクロ印刷枚数
				strLine.Append(oUserInfo.ColorPrint.Print + "\t");	// 制限フルカラー印刷(0:印刷可、1:SV印刷)
				strLine.Append("" + "\t");							// フルカラー印刷枚数指定
				strLine.Append(oUserInfo.ColorSend.IsSend.ToString() + "\t");	// カラーアドレス帳基準(送信可否)
				strLine.Append("" + "\t");							// モノクロ印刷上限(on/off)
				strLine.Append("" + "\t");							// モノクロ印刷上限値
				strLine.Append("" + "\t");							// カラー印刷上限(on/off)
				strLine.Append("" + "\t");							// カラー印刷上限値
				// USB 制限
				// Manual キー入力機能の制限
				strLine.Append(oUserInfo.FunctionLimit.EnableScanToUsb + "\t");
				strLine.Append(oUserInfo.FunctionLimit.EnableAddressManualInput + "\t");
				// アイコン設定
				strLine.Append(oUserInfo.IconID + "\t");
				// The last field gets no trailing tab, unlike the date/time value line.
				strLine.Append(oUserInfo.FunctionLimit.EnablePrintColorJobLimit);

				sw.WriteLine(normalizedForPackageData(strLine.ToString()));

				sw.WriteLine("@End");
				return true;
			}
			catch (Exception)
			{
				// Any failure, including a null oUserInfo or sub-object, gives false. The file may
				// be left partly written.
				return false;
			}
			finally
			{
				if (sw != null)
				{
					try
					{
						sw.Close();
					}
					catch (Exception)
					{ }
					sw = null;
				}
			}
		}

		/// <summary>
		/// TSI 設定メッセージを作成する
		/// </summary>
		public static string GetTsiSettingMessage(CTsiSetting TsiSetting, string MessageNamespace)
		{
			
			System.IO.StringWriter sw = new System.IO.StringWriter();

			// 新規インスタンスのディープコピー
			CTsiSetting Entry = TsiSetting.Copy();

			// Returns the serializer's XML for the copied setting, using CTsiCollection as the
			// type and MessageNamespace as the namespace. If serialization throws, execution falls
			// through to the empty-string return.
			try
			{
				// xmlファイルの作成
				return CXmlSerializeUtility.GetSerializedXml(Entry, typeof(CTsiCollection), MessageNamespace);
			}
			catch (Exception)
			{
			}
			finally
			{
				if (sw != null)
				{
					sw.Close();
				}
			}
			return "";
		}
		/// <summary>
		/// TSI 設定メッセージ(TsiConfiguration2)を作成する
		/// </summary>
		public static string GetTsi2SettingMessage(CTsiSetting TsiSetting, string MessageNamespace)
		{
			// Builds the TsiConfiguration/TsiConfiguration2/Tsi nesting by string concatenation.
			// There is no try, so a null TsiSetting or Destination throws to the caller.
			StringBuilder XmlMessage = new StringBuilder();
			XmlMessage.Append("<TsiConfiguration>");
			XmlMessage.Append("<TsiConfiguration2>");
			XmlMessage.Append("<Tsi>");
			XmlMessage.Append(string.Format("<Index>{0}</Index>", TsiSetting.Index));
			XmlMessage.Append(string.Format("<Destination>{0}</Destination>", TsiSetting.Destination));
			// TsiInfo is left out only when Destination is exactly "None".
			if (!TsiSetting.Destination.Equals("None"))
			{
				XmlMessage.Append(string.Format("<TsiInfo>{0}</TsiInfo>", TsiSetting.TsiInfo));
			}
			// At most one number element is written. The checks run in the order AbbrNo,
			// GroupAbbrNo, BoxNo, and the first match wins.
			if (TsiSetting.IsDestinationAbbr())
			{
				// アドレス帳宛先番号
				XmlMessage.Append(string.Format("<AbbrNo>{0}</AbbrNo>", TsiSetting.AbbrNo));
			}
			else if (TsiSetting.IsDestinationGroupAbbr())
			{
				// アドレス帳グループ宛先番号
				XmlMessage.Append(string.Format("<GroupAbbrNo>{0}</GroupAbbrNo>", TsiSetting.GroupAbbrNo));
			}
			else if (TsiSetting.IsDestinationBox())
			{
				// ボックス番号
				XmlMessage.Append(string.Format("<BoxNo>{0}</BoxNo>", TsiSetting.BoxNo));
			}
			// The closing tags mirror the opening ones in reverse order.
			XmlMessage.Append("</Tsi>");
			XmlMessage.Append("</TsiConfiguration2>");
			XmlMessage.Append("</TsiConfiguration>");
			return XmlMessage.ToString();
		}
		/// <summary>MFP独自認証設定変更情報メッセージパス</summary>
		/// <param name="xmlMessage">メッセージ</param>
		/// <param name="MessageNamespace">メッセージ Namespace</param>
		/// <param name="AuthCustomPatternSetting">MFP独自認証設定データ</param>
		/// <returns>true:正常、false:エラー</returns>
		public static Boolean SetPanelPatternSetting(String xmlMessage, string MessageNamespace, ref CAuthCustomPatternSetting AuthCustomPatternSetting)
		{
			// With no resolver, loading fetches no external DTDs or entities. LoadXml runs outside
			// the try, so malformed XML throws XmlException to the caller instead of returning
			// false.
			XmlDocument Doc = new XmlDocument();
			Doc.XmlResolver = null;
			Doc.LoadXml(xmlMessage);
			XmlNamespaceManager ns = new XmlNamespaceManager(Doc.NameTable);
			ns.AddNamespace("m", MessageNamespace);

			try
			{
				// メッセージの確認
				if (Doc.SelectSingleNode("//PatternSetting") == null)
				{
					//  ノードなし
					return false;
				}

				#region PatternSettingデータ取得
				//  コピーのパターン名
				if (Doc.SelectSingleNode("//PatternSetting/Select/Copy/text()") != null)
				{
					// Each setting is assigned only when its text node exists. A missing or empty
					// element leaves the caller's current value unchanged, so this works as a
					// partial update.
					AuthCustomPatternSetting.SelectData.ForCopy = isNullStr(Doc.SelectSingleNode("//PatternSetting/Select/Copy/text()"));
				}

				//  スキャンのパターン名
				if (Doc.SelectSingleNode("//PatternSetting/Select/Scan/text()") != null)
				{
					AuthCustomPatternSetting.SelectData.Scan = isNullStr(Doc.SelectSingleNode("//PatternSetting/Select/Scan/text()"));
				}

				//  独自パターン情報(コピー)
				if (Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom1/Enable/text()") != null)
				{
					// Copy has three custom slots, each with an Enable and a Name, read as
					// independent optional values.
					AuthCustomPatternSetting.CopyCustomPattern.Custom1.Enable = isNullStr(Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom1/Enable/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom1/Name/text()") != null)
				{
					AuthCustomPatternSetting.CopyCustomPattern.Custom1.Name = isNullStr(Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom1/Name/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom2/Enable/text()") != null)
				{
					AuthCustomPatternSetting.CopyCustomPattern.Custom2.Enable = isNullStr(Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom2/Enable/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom2/Name/text()") != null)
				{
					AuthCustomPatternSetting.CopyCustomPattern.Custom2.Name = isNullStr(Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom2/Name/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom3/Enable/text()") != null)
				{
					AuthCustomPatternSetting.CopyCustomPattern.Custom3.Enable = isNullStr(Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom3/Enable/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom3/Name/text()") != null)
				{
					AuthCustomPatternSetting.CopyCustomPattern.Custom3.Name = isNullStr(Doc.SelectSingleNode("//PatternSetting/CopyCustomPattern/Custom3/Name/text()"));
				}

				//  独自パターン情報(スキャン)
				if (Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom1/Enable/text()") != null)
				{
					// The scan slots follow the same pattern as the copy slots.
					AuthCustomPatternSetting.ScanCustomPattern.Custom1.Enable = isNullStr(Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom1/Enable/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom1/Name/text()") != null)
				{
					AuthCustomPatternSetting.ScanCustomPattern.Custom1.Name = isNullStr(Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom1/Name/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom2/Enable/text()") != null)
				{
					AuthCustomPatternSetting.ScanCustomPattern.Custom2.Enable = isNullStr(Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom2/Enable/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom2/Name/text()") != null)
				{
					AuthCustomPatternSetting.ScanCustomPattern.Custom2.Name = isNullStr(Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom2/Name/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom3/Enable/text()") != null)
				{
					AuthCustomPatternSetting.ScanCustomPattern.Custom3.Enable = isNullStr(Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom3/Enable/text()"));
				}
				if (Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom3/Name/text()") != null)
				{
					AuthCustomPatternSetting.ScanCustomPattern.Custom3.Name = isNullStr(Doc.SelectSingleNode("//PatternSetting/ScanCustomPattern/Custom3/Name/text()"));
				}
				// 全利用者のパターン有効設定
				if (Doc.SelectSingleNode("//PatternSetting/EveryUserPatternEnable/text()") != null)
				{
					// EveryUserPatternEnable follows the same optional rule.
					AuthCustomPatternSetting.EveryUserPatternEnable = isNullStr(Doc.SelectSingleNode("//PatternSetting/EveryUserPatternEnable/text()"));
				}
				#endregion PatternSettingデータ取得
				
				// True means PatternSetting was present, even if none of its children were.
				return true;
			}
			catch (Exception)
			{
			}
			
			// Reached only when an exception is thrown after parsing.
			return false;
		}

		/// <summary>MFP独自認証個別設定変更メッセージパス</summary>
		/// <param name="xmlMessage">メッセージ</param>
		/// <param name="MessageNamespace">メッセージ Namespace</param>
		/// <param name="oCustumPatternDetail">切り替えボタン従量集計変更用データ</param>
		/// <returns>true:正常、false:エラー</returns>
		public static Boolean SetPanelPatternInfoSetting(String xmlMessage, string MessageNamespace, ref CCustomPatternSettingDetail oCustumPatternDetail)
		{
			// Parses the message and then returns true without reading any node, so
			// oCustumPatternDetail is not changed. Only malformed XML, thrown by LoadXml, ends it
			// early.
			XmlDocument Doc = new XmlDocument();
			Doc.XmlResolver = null;
			Doc.LoadXml(xmlMessage);
			XmlNamespaceManager ns = new XmlNamespaceManager(Doc.NameTable);
			ns.AddNamespace("m", MessageNamespace);

			try
			{
				return true;
			}
			catch (Exception)
			{
			}
			
			return false;
		}

		/// <summary>カード認証属性設定に configuration.xml のバイナリを設定する</summary>
		/// <param name="bConfig">バイナリデータ(configuration.xml)</param>
		/// <param name="target">格納先</param>
		public static void SetConfigString(byte[] bConfig, CCardAuthAttributeSetting target)
		{
			// With no binary, the target is left untouched.
			if (bConfig == null)
			{
				return;
			}

			// 旧configuration.xml対応処理
			ConvertFeliCaPrivateOldFormat(ref bConfig);

			// Base64文字列化
			var sBase64 = System.Convert.ToBase64String(bConfig);

			// 大きさと文字列を代入
			target.FelicaPrivate.BinarySize = bConfig.Length.ToString();
			// BinarySize, set just above, is the byte count after conversion, which matches the
			// length of the data encoded in this Base64 string.
			target.FelicaPrivate.LoadableDriverData = sBase64;
		}

		/// <summary>旧形式の configuration.xml バイナリを変換する</summary>
		/// <param name="bConfig">バイナリデータ(configuration.xml)</param>
		private static void ConvertFeliCaPrivateOldFormat(ref byte[] bConfig)
		{
			// Bytes are read from fixStream and the bytes kept are written to varStream.
			// foundTarget records whether a mode-52 block was reached, which is the only case
			// where the result replaces the input.
			bool foundTarget = false;

			// バイナリストリーム（固定長アクセス）
			var fixStream = new MemoryStream(bConfig);

			// バイナリストリーム（可変長アクセス）
			var varStream = new MemoryStream();

			// バイナリ列コピー
			CopyBinary(ref fixStream, ref varStream, 19);

			// 変数：objLength
			var objLength = ReadAndWriteByte(ref fixStream, ref varStream);

			// カードリーダプログラムの大きさ部分
			CopyBinary(ref fixStream, ref varStream, objLength - 20);

			// 固定貫通部（items部分の先頭まで）
			CopyBinary(ref fixStream, ref varStream, 8);

			// 要素数部分コピー
			var numAttributes = ReadAndWriteByte(ref fixStream, ref varStream);
			// After this copy the output holds the input's first objLength + 12 bytes (19 + 1 +
			// (objLength − 20) + 8 + 1 + 3). For example, objLength 100 gives 112.
			CopyBinary(ref fixStream, ref varStream, 3);

			// 要素数だけ繰り返し
			for (int i = 0; i <= numAttributes - 1; i++)
			{
				// 変数：モード
				byte modeByte = ReadByte(ref fixStream);

				// The mode byte is read but not written. Blocks skipped below are therefore
				// dropped from the output, and a mode byte matching no case consumes only itself.
				switch (modeByte)
				{
					// Modes 16, 50 and 51 are followed by 15 bytes, which are skipped.
					case var @case when @case == Convert.ToByte(16) || @case == Convert.ToByte(50) || @case == Convert.ToByte(51):
						{
							// 変数：title 以外が不要
							SkipBinary(ref fixStream, 15);
							break;
						}

					// Modes 17 and 114 are followed by 63 bytes, which are skipped.
					case var case1 when case1 == Convert.ToByte(17) || case1 == Convert.ToByte(114):
						{
							// 変数：serialNumber 以外が不要
							SkipBinary(ref fixStream, 63);
							break;
						}

					// For mode 49, a sub-byte of 1 skips 127 more bytes and any other value skips
					// 219.
					case var case2 when case2 == Convert.ToByte(49):
						{
							// 変数：mode 不要判定
							if (ReadByte(ref fixStream) == 1)
							{
								// serialNumber 部
								SkipBinary(ref fixStream, 127);
							}
							else
							{
								// serialNumber + suica
								SkipBinary(ref fixStream, 219);
							}

							break;
						}

					// For each system code of a mode-48 block, one code byte, one count byte and
					// then count × 40 + 2 bytes (aMode 1) or count × 56 + 2 bytes are skipped. For
					// example, a count of 3 skips 122 or 170 bytes.
					case var case3 when case3 == Convert.ToByte(48):
						{
							// 変数：領域切り替え
							byte aModeByte = ReadByte(ref fixStream);

							// Dummy
							SkipBinary(ref fixStream, 1);

							// A zero flag means the block ends here.
							if (ReadByte(ref fixStream) != 0)
							{
								// 要素数と SystemCode 個数部のみ不要
								SkipBinary(ref fixStream, 2);

								// SystemCode分
								for (int systemCodeMax = ReadByte(ref fixStream) - 1, k = 0; k <= systemCodeMax; k++)
								{
									// SystemCode
									SkipBinary(ref fixStream, 1);

									// 変数：領域要素数分の不要情報
									byte DummyByte = ReadByte(ref fixStream);

									// 変数：領域数分の不要情報
									if (aModeByte == 1)
									{
										// FelicaEXT
										SkipBinary(ref fixStream, 40 * DummyByte + 2);
									}
									else
									{
										// FelicaEXT + 国番号
										SkipBinary(ref fixStream, 56 * DummyByte + 2);
									}
								}

								// 終端部
								SkipBinary(ref fixStream, 1);
							}

							break;
						}

					// The mode-52 block is copied with its mode byte restored. When menuType is
					// not 1, each 56-byte entry loses its last 16 bytes, so 40 bytes are kept.
					case var case4 when case4 == Convert.ToByte(52):
						{
							// "52"で始まるブロックで変換を実施する.
							// この分岐に入ったら変換を終了する.
							foundTarget = true;

							// ConfigMode
							WriteByte(ref varStream, modeByte);

							// 変数：menuType
							byte menuTypeByte = ReadAndWriteByte(ref fixStream, ref varStream);

							// モード部コピー
							CopyBinary(ref fixStream, ref varStream, 1);

							// FelicaFormatList　分
							for (int formatMax = ReadAndWriteByte(ref fixStream, ref varStream) - 1, formatIndex = 0; formatIndex <= formatMax; formatIndex++)
							{
								// Each format copies two unit numbers, one byte and a transfer
								// count, then that many entries.
								CopyBinary(ref fixStream, ref varStream, 2); // UnitNo2つ
								CopyBinary(ref fixStream, ref varStream, 1); // TransferListCount
								for (int transferMax = ReadAndWriteByte(ref fixStream, ref varStream) - 1, transferIndex = 0; transferIndex <= transferMax; transferIndex++)
								{
									CopyBinary(ref fixStream, ref varStream, 40);
									// With menuType 2, two transfers read 112 bytes and write 80.
									if (menuTypeByte != 1)
									{
										SkipBinary(ref fixStream, 16);
									} // 国番号分
								}

								CopyBinary(ref fixStream, ref varStream, 2); // 終端部分

								// This byte is copied before the DESFire flag. A zero flag means
								// no DESFire data follows.
								CopyBinary(ref fixStream, ref varStream, 1);

								// DESFire分
								if (ReadAndWriteByte(ref fixStream, ref varStream) != 0)
								{
									// The DESFire lists follow the same rule: 40 bytes kept per
									// element, 16 skipped when menuType is not 1.
									CopyBinary(ref fixStream, ref varStream, 2); // 要素数部分
									for (int desfireMax = ReadAndWriteByte(ref fixStream, ref varStream) - 1, desfireIndex = 0; desfireIndex <= desfireMax; desfireIndex++)
									{
										CopyBinary(ref fixStream, ref varStream, 1);
										for (int elementMax = ReadAndWriteByte(ref fixStream, ref varStream) - 1, elementIndex = 0; elementIndex <= elementMax; elementIndex++)
										{
											CopyBinary(ref fixStream, ref varStream, 40);
											if (menuTypeByte != 1)
											{
												SkipBinary(ref fixStream, 16);
											} // 国番号分
										}

										CopyBinary(ref fixStream, ref varStream, 2);
									}

									CopyBinary(ref fixStream, ref varStream, 1);
								}
							}

							// Bytes after this block are not copied, so the converted data ends
							// with the mode-52 block.
							break;
						}
				}

				// 変換終了したら抜ける
				if (foundTarget)
				{
					// Only the first mode-52 block is processed.
					break;
				}
			}

			// 変換が行われた場合のみ結果を書き戻す.
			if (foundTarget)
			{
				// The array is resized to exactly the converted length. Without a mode-52 block,
				// the caller's array is left as it was.
				System.Array.Resize(ref bConfig, System.Convert.ToInt32(varStream.Length)); // Resize先配列
				// Writing left the position at the end, so the stream is rewound before it is read
				// back.
				varStream.Seek(0, SeekOrigin.Begin); // varstream の先頭に移動
				varStream.Read(bConfig, 0, System.Convert.ToInt32(varStream.Length)); // 通常コピー
			}
		}

		/// <summary>
		/// バイナリデータストリーム特定長さコピー
		/// </summary>
		/// <param name="source">source 側</param>
		/// <param name="dest">dest 側</param>
		/// <param name="len">コピー長</param>
		private static void CopyBinary(ref MemoryStream source, ref MemoryStream dest, int len)
		{
			// A negative len, such as one produced by an objLength below 20, makes Read throw.
			byte[] conf = new byte[len + 1];
			source.Read(conf, 0, len);
			dest.Write(conf, 0, len);
		}

		/// <summary>
		/// バイナリデータストリーム 指定長スキップ
		/// </summary>
		/// <param name="source">source 側</param>
		/// <param name="len">スキップ長</param>
		private static void SkipBinary(ref MemoryStream source, int len)
		{
			// Seeking past the end is allowed. The next read then returns −1.
			source.Seek(len, SeekOrigin.Current);
		}

		/// <summary>
		/// バイナリデータストリーム __ Read と Write を一回でやる専用物
		/// </summary>
		/// <param name="source">source 側</param>
		/// <param name="dest">dest 側</param>
		/// <returns>バイナリデータ</returns>
		private static byte ReadAndWriteByte(ref MemoryStream source, ref MemoryStream dest)
		{
			// At the end of the stream ReadByte returns −1 and Convert.ToByte throws
			// OverflowException, which propagates out through SetConfigString.
			byte modeByte = System.Convert.ToByte(source.ReadByte());
			dest.WriteByte(modeByte);
			return modeByte;
		}

		/// <summary>
		/// バイナリデータストリーム 1バイト読み込み
		/// </summary>
		/// <param name="source">source 側</param>
		/// <returns>バイナリデータ</returns>
		private static byte ReadByte(ref MemoryStream source)
		{
			// Same end-of-stream rule as ReadAndWriteByte.
			byte modeByte = System.Convert.ToByte(source.ReadByte());
			return modeByte;
		}

		/// <summary>
		/// バイナリデータストリーム 任意バイナリ書き込み
		/// </summary>
		/// <param name="dest">dest 側</param>
		/// <param name="data">書き込みデータ</param>
		private static void WriteByte(ref MemoryStream dest, byte data)
		{
			dest.WriteByte(data);
		}

		/// <summary>リフレクションが使いづらいので文字列で書く.</summary>
		/// <param name="config">ディフィニションで定義された文字列キーと値のペア</param>
		/// <param name="target">格納先</param>
		public static void SetConfigToCardAuthAttributeSetting(System.Collections.Generic.Dictionary<string, string> config, CCardAuthAttributeSetting target)
		{
			// -- HID iClass.
			if (config.ContainsKey("IDLENGTH"))
			{
				// Each key present in config copies its string value to one field. Keys not
				// present leave their fields as they were.
				target.HidIClass.IdLength = config["IDLENGTH"];
			}

			// -- Shinsho fmt.
			if (config.ContainsKey("AREA"))
			{
				target.Ssfc.AreaNo = config["AREA"];
			}
			if (config.ContainsKey("BUILDING"))
			{
				target.Ssfc.BuildingrNo = config["BUILDING"];
			}
			if (config.ContainsKey("COMPANY"))
			{
				// An empty list gets one entry so index 0 exists. Existing entries are reused as
				// they are.
				if (target.Ssfc.CompanyCodeList == null || target.Ssfc.CompanyCodeList.Count == 0)
				{
					for (int i = 0; i <= 1 - 1; i++)
					{
						target.Ssfc.CompanyCodeList.Add(new CCompanyCodeinf());
					}
				}
				target.Ssfc.CompanyCodeList[0].CompanyCode = config["COMPANY"];
			}
			if (config.ContainsKey("FLOOR"))
			{
				target.Ssfc.FloorNo = config["FLOOR"];
			}
			if (config.ContainsKey("ROOM"))
			{
				target.Ssfc.RoomNo = config["ROOM"];
			}
			if (config.ContainsKey("SECURITYLEVEL"))
			{
				target.Ssfc.SecurityLevel = config["SECURITYLEVEL"];
			}
			if (config.ContainsKey("CODE01"))
			{
				// An empty list is filled to ten entries. A list that already has entries is used
				// as is, so CODE10 needs at least ten.
				if (target.Ssfc.DiscriminationCodeList == null || target.Ssfc.DiscriminationCodeList.Count == 0)
				{
					for (int i = 0; i <= 10 - 1; i++)
					{
						target.Ssfc.DiscriminationCodeList.Add(new CDiscriminationCodeinf());
					}
				}
				// CODE0n maps to index n−1. CODE02 to CODE10 are read only when CODE01 is present.
				target.Ssfc.DiscriminationCodeList[0].DiscriminationCode = config["CODE01"];
				if (config.ContainsKey("CODE02"))
				{
					target.Ssfc.DiscriminationCodeList[1].DiscriminationCode = config["CODE02"];
				}
				if (config.ContainsKey("CODE03"))
				{
					target.Ssfc.DiscriminationCodeList[2].DiscriminationCode = config["CODE03"];
				}
				if (config.ContainsKey("CODE04"))
				{
					target.Ssfc.DiscriminationCodeList[3].DiscriminationCode = config["CODE04"];
				}
				if (config.ContainsKey("CODE05"))
				{
					target.Ssfc.DiscriminationCodeList[4].DiscriminationCode = config["CODE05"];
				}
				if (config.ContainsKey("CODE06"))
				{
					target.Ssfc.DiscriminationCodeList[5].DiscriminationCode = config["CODE06"];
				}
				if (config.ContainsKey("CODE07"))
				{
					target.Ssfc.DiscriminationCodeList[6].DiscriminationCode = config["CODE07"];
				}
				if (config.ContainsKey("CODE08"))
				{
					target.Ssfc.DiscriminationCodeList[7].DiscriminationCode = config["CODE08"];
				}
				if (config.ContainsKey("CODE09"))
				{
					target.Ssfc.DiscriminationCodeList[8].DiscriminationCode = config["CODE09"];
				}
				if (config.ContainsKey("CODE10"))
				{
					target.Ssfc.DiscriminationCodeList[9].DiscriminationCode = config["CODE10"];
				}
			}
		}

		/// <summary>
		/// HDDアクセス制御	
		/// </summary>
		public static bool HasHDD
		{
			// This flag is the value written into every package file header built in this class.
			get { return myHasHDD; }
			set { myHasHDD = value; }
		}

		/// <summary>
		/// microSDカードアクセス制御
		/// </summary>
		public static bool HasmicroSDCard
		{
			// There is no setter here, so the value can only change through myHasmicroSDCard.
			get { return myHasmicroSDCard; }
		}

        public static bool SetAuthCapabilityVLAN(string xmlMessage, string MessageNamespace, CAuthCapability AuthCapability)
        {
            // LoadXml runs before the try, so malformed XML throws to the caller. AuthCapability
            // is changed in place.
            XmlDocument Doc = new XmlDocument();
            Doc.XmlResolver = null;
            Doc.LoadXml(xmlMessage);
            XmlNamespaceManager ns = new XmlNamespaceManager(Doc.NameTable);
            ns.AddNamespace("m", MessageNamespace);

            try
            {
                // メッセージの確認
                if (Doc.SelectSingleNode("//m:AppResGetAuthCapability", ns) == null)
                {
                    //  ノードなし
                    return false;
                }

                // Takes the first MaxUserNW2 text anywhere in the document. If there is none,
                // Value on null throws, and the catch turns it into false.
                AuthCapability.MaxEntryVLAN = Doc.SelectSingleNode("//MaxUserNW2/text()").Value;

                return true;
            }
            catch (Exception)
            {
            }

            // Reached only when an exception is thrown after the root check.
            return false;
        }
	}
}
