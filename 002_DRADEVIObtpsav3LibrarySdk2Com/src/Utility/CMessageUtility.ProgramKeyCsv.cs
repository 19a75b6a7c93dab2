/*
 * Reads the tab-separated "#Program" section of a settings file and turns each data row into a
 * CProgramKey preset that is appended to prgInfoList. The header row is matched against the names
 * of ePROGRAMKEY_DATAS to build a name-to-column index table, and every later row is read through
 * that table. Only columns that the header names are touched. A few columns swap an empty cell for
 * a fixed default, some clear an Is* flag, and others leave the object's own value. The
 * feed-direction column is read only when IsCitrineSAIO(sSysObjID) is true. The return value is
 * the number of rows added, or -1 when the file or section is absent or any step throws.
 */
using System;
using System.Xml.Serialization;
using System.IO;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
	/// <summary>
	/// メッセージ処理内のユーティリティです。
	/// </summary>
	public partial class CMessageUtility
	{
		/// <summary>
		/// プログラムキーの情報を取得し、プログラムキー一覧（プログラムキー情報）にプログラムキーを追加する
		/// <param name="xmlMessage">設定適用用のXMLメッセージ</param>
		/// <param name="prgInfoList">プログラムキー一覧（プログラムキー情報）</param>
		/// <param name="sSysObjID">デバイスから取得したSysObjID</param>
		/// </summary>
		public static int SetProgramKeyData_CSV(string xmlMessage,ref string fileName, CProgramKeyCollection prgInfoList,string sSysObjID)
		{
			// メッセージ処理内、プログラムキー情報設定
			// 引数チェック
			//. 指定CSVファイルがない場合は何もしない
			string m1 = "";
			// Count of rows turned into presets. When an exception stops the loop, -1 is
			// returned instead.
			int ret = 0;

			// A missing file ends the call with -1 before the collection is touched or ReadSection
			// runs. File.Exists also returns false for a null or empty path, so such a path takes
			// the same -1 exit.
			if (System.IO.File.Exists(fileName) == false)
				return -1;
			//. プログラムキー一覧（プログラムキー情報）が無い場合は無視
			if(prgInfoList == null)
				prgInfoList = new CProgramKeyCollection();
			// 指定CSVファイルから「#プログラム登録」取得
			CProgramKey prgInfo = null;

			// A single try block wraps the whole parse. A bad row therefore ends the call with -1
			// instead of being skipped, and any rows already read stay in the collection.
			try
			{
				// m1 first holds the full text of the "#Program" section. From the per-row code
				// onward, the same variable is reused as scratch for each cell value read.
				m1 = ReadSection(fileName, "#Program");

				// A null or empty section is treated like a missing file and returns -1. A section
				// holding only a header row returns 0 instead.
				if(m1 == null || m1.Length == 0)
					return -1;

				// The separators are tried in array order at each position. Environment.NewLine
				// comes first, so on Windows a "\r\n" pair splits once rather than leaving an
				// empty piece between "\r" and "\n". Lone "\r" or "\n" endings still split.
				string[] sep = {System.Environment.NewLine, "\r", "\n"};
                // StringSplitOptions.None keeps empty lines. For example, "A\r\n\r\nB" gives ["A",
                // "", "B"]. Each empty line splits into a single field and is skipped by the
                // field-count check in the row loop.
                string[] lines = m1.Split(sep, StringSplitOptions.None);  // 改行で分割する

				// 項目定義の取得
				string[] arrTitle = lines[0].Split(Convert.ToChar("\t"));//TabText
				// Holds the fields of the current data row. It is reassigned for every line, so no
				// values carry over between rows.
				string[] arrKeyInfo = null;
                // Maps a column name to its zero-based index, stored boxed as an int. Every later
                // lookup converts it back with Convert.ToInt32. A name missing from this table
                // makes the matching block below do nothing.
                System.Collections.Hashtable hashKeyName = new System.Collections.Hashtable();

				//項目定義のインデックスをハッシュテーブルで保持する
				string[] arrColName = Enum.GetNames(typeof(PackageData.CCommon.ePROGRAMKEY_DATAS));
				// A header title counts only when it equals an enum member name exactly, with case
				// and surrounding spaces mattering. Titles outside the enum are ignored, and so
				// are their columns in every row.
				for(int i = 0; i < arrTitle.Length; i++)
				{
					for(int j = 0; j < arrColName.Length; j++)
					{
						if(arrTitle[i].Equals(arrColName[j]))
						{
							// If the header repeats a name, this assignment runs again and the
							// later column wins. For example, "Name\tX\tName" stores Name as 2.
							hashKeyName[arrColName[j]] = i;
						}
					}
                }

				// Starts at 1 so the header line is never treated as data.
				for(int i = 1; i < lines.Length; i++) 
				{
					// Split never yields null here, and a line with no tab gives a single-element
					// array.
					arrKeyInfo = lines[i].Split(Convert.ToChar("\t"));//TabText
        
					// Rows with fewer than two fields are skipped, which covers blank lines and a
					// trailing line break. A row shorter than a mapped column's index, such as a
					// 3-field row when Name is column 5, throws IndexOutOfRangeException and the
					// method returns -1.
					if ( arrKeyInfo != null && arrKeyInfo.Length >= 2)  
					{
						// A new object is built for each row, so settings not named in the header
						// keep whatever defaults CProgramKey sets.
						prgInfo = new CProgramKey();
						//key No
						if(hashKeyName.ContainsKey("ProgramKeyNo"))
							prgInfo.KeyNo = arrKeyInfo[Convert.ToInt32(hashKeyName["ProgramKeyNo"])];
						
						//Name
						if(hashKeyName.ContainsKey("Name"))
							prgInfo.Name = arrKeyInfo[Convert.ToInt32(hashKeyName["Name"])];
                       
						
						//SendGroup
						if(hashKeyName.ContainsKey("SendGroup"))
                            prgInfo.SendConfiguration.SendGroup = arrKeyInfo[Convert.ToInt32(hashKeyName["SendGroup"])];

						//SendMode
						if(hashKeyName.ContainsKey("SendMode"))
						{
							// Cell values come from string.Split and are never null. They can
							// still be empty, which is why most blocks below test only for length
							// zero in effect.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["SendMode"])];
							// The comparison upper-cases both sides, so "group", "Group" and
							// "GROUP" all become "GroupAbbr". Any other value, including an empty
							// cell, is stored as written.
							if(m1.ToUpper().Equals("Group".ToUpper()))
								m1 = "GroupAbbr";
							prgInfo.SendConfiguration.AddressInfo.SendMode = m1;
						}
						
						//UseReferLicence
						if(hashKeyName.ContainsKey("UseReferLicence"))
						{
							// An empty cell stores "Level" instead of leaving the property unset.
							// A non-empty cell is stored unchanged.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["UseReferLicence"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ReferLicence.UseReferLicence = "Level";
							else
								prgInfo.ReferLicence.UseReferLicence = m1;
						}

						//ReferPossibleLevel
						if(hashKeyName.ContainsKey("ReferPossibleLevel"))
						{
							// An empty cell stores "0"; otherwise the text is stored as is, with
							// no numeric check.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["ReferPossibleLevel"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ReferLicence.ReferPossibleLevel = "0";
							else
								prgInfo.ReferLicence.ReferPossibleLevel = m1;
						}

						//ReferGroupNo
						if(hashKeyName.ContainsKey("ReferGroupNo"))
						{
							// An empty cell stores "1"; otherwise the text is stored as is.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["ReferGroupNo"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ReferLicence.ReferGroupNo = "1";
							else
								prgInfo.ReferLicence.ReferGroupNo = m1;
						}

						//Email_To
						if(hashKeyName.ContainsKey("EMailTo"))
						{
							// Here, and in the address and send fields that follow with the same
							// non-empty test, an empty cell writes nothing. The property keeps the
							// value the new CProgramKey gave it.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["EMailTo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.EmailMode.ToInfo = m1;
						}

						//FTPModeUser
						if(hashKeyName.ContainsKey("FTPUser"))
						{
							// Same rule: only a non-empty cell overwrites the user value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPUser"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.User = m1;
						}

						//FTPModePassword
						if(hashKeyName.ContainsKey("FTPPassword"))
						{
							// Only a non-empty cell overwrites the password value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPPassword"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.Password = m1;
						}

						//FTPModeFolder
						if(hashKeyName.ContainsKey("FTPFolder"))
						{  
							// Only a non-empty cell overwrites the folder value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPFolder"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.Folder = m1;
						}

						//FTPModeAddress
						if(hashKeyName.ContainsKey("FTPAddress"))
						{
							// Only a non-empty cell overwrites the address value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPAddress"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.Address = m1;
						}

						//FTPModePortNo
						if(hashKeyName.ContainsKey("FTPPortNo"))
						{
							// An empty cell stores the string "21". The port is kept as text, so a
							// value like "abc" passes through unchecked.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPPortNo"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "21";
							else
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.PortNo = m1;
						}

						//FTPModeProxy
						if(hashKeyName.ContainsKey("FTPProxy"))
						{
							// For this and similar paired columns, an empty cell sets the Is* flag
							// to false, while a non-empty cell sets only the string property. In
							// that case the flag is left as the object has it.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPProxy"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.IsProxy = false;
							else
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.Proxy = m1;
						}

						//FTPModeAnonymous
						if(hashKeyName.ContainsKey("FTPAnonymous"))
						{
							// Same paired rule: empty clears IsAnonymous, and non-empty stores the
							// text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPAnonymous"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.IsAnonymous = false;
							else
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.Anonymous = m1;
						}

						//PASV
						if(hashKeyName.ContainsKey("FTPPassive"))
						{
							// Same paired rule: empty clears IsPassive, and non-empty stores the
							// text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FTPPassive"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.IsPassive = false;
							else
								prgInfo.SendConfiguration.AddressInfo.FtpServerMode.Passive = m1;
						}

						//SMBModeHost
						if(hashKeyName.ContainsKey("SMBHost"))
						{
							// Only a non-empty cell is written, and an empty host leaves the
							// object's value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["SMBHost"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.SmbMode.Host = m1;
						}

						//SMBModeUser
						if(hashKeyName.ContainsKey("SMBUser"))
						{
							// Only a non-empty cell overwrites the user value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["SMBUser"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.SmbMode.User = m1;
						}

						//SMBModePassword
						if(hashKeyName.ContainsKey("SMBPassword"))
						{
							// Only a non-empty cell overwrites the password value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["SMBPassword"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.SmbMode.Password = m1;
						}

						//SMBModeFolder
						if(hashKeyName.ContainsKey("SMBFolder"))
						{
							// Only a non-empty cell overwrites the folder value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["SMBFolder"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.SmbMode.Folder = m1;
						}

						//BoxName
						if(hashKeyName.ContainsKey("BoxName"))
						{
						}

						//BoxID
						if(hashKeyName.ContainsKey("BoxID"))
						{
						}

						//FaxModePhoneNumber
						if(hashKeyName.ContainsKey("FaxPhoneNumber"))
						{
							// Only a non-empty cell sets the phone number.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxPhoneNumber"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = m1;
						}

						//IfaxModeTo
						if(hashKeyName.ContainsKey("IfaxTo"))
						{
							// Only a non-empty cell sets the recipient text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["IfaxTo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.IfaxMode.ToInfo = m1;
						}
						
						//SipFaxModePhoneNumber
						if(hashKeyName.ContainsKey("SipFaxPhoneNumber"))
						{
						}

                        //IPAddressFaxModeHost
						if(hashKeyName.ContainsKey("IPAddressFaxHost"))
						{
						}

						//IPAddressFaxModePortNo
						if(hashKeyName.ContainsKey("IPAddressFaxPortNo"))
						{
						}

						//AbbrNo
						if(hashKeyName.ContainsKey("AbbrNo"))
						{
							// Only a non-empty cell sets the number, and no numeric check is done.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["AbbrNo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.AbbrNo = m1;
						}

						//GroupAbbrNo
						if(hashKeyName.ContainsKey("GroupAbbrNo"))
						{
							// Only a non-empty cell sets the number.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["GroupAbbrNo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.GroupAbbrNo = m1;
						}

						//SmimeData
						if(hashKeyName.ContainsKey("SmimeData"))
						{
							// Only a non-empty cell sets this value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["SmimeData"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.SmimeData = m1;
						}

						//FaxCapability
						if(hashKeyName.ContainsKey("FaxCapability"))
						{
							// Empty clears IsFaxCapability, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxCapability"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.IsFaxCapability = false;
							else
								prgInfo.FaxConfiguration.FaxCommonMode.FaxCapability = m1;
						}

						//FaxCommLineAuto
						if(hashKeyName.ContainsKey("FaxCommLineAuto"))
						{
							// Empty clears IsAutoInfo, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxCommLineAuto"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.CommLine.IsAutoInfo = false;
							else
								prgInfo.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo = m1;
						}
	
						//FaxCommLineLine
						if(hashKeyName.ContainsKey("FaxCommLineLine"))
						{
							// An empty cell stores the literal "None" rather than clearing a flag.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxCommLineLine"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "None";
							else
								prgInfo.FaxConfiguration.FaxCommonMode.CommLine.CommLine = m1; 
						}

						//FaxOverseas
						if(hashKeyName.ContainsKey("FaxOverseas"))
						{
							// Empty clears IsOverseas, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxOverseas"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.IsOverseas = false;
							else
								prgInfo.FaxConfiguration.FaxCommonMode.Overseas = m1;
						}

						//FaxECM
						if(hashKeyName.ContainsKey("FaxECM"))
						{
							// The sense is reversed here: an empty cell sets IsEcmOFF to true
							// rather than setting a flag to false. A non-empty cell stores the
							// text and leaves IsEcmOFF as it was.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxECM"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.IsEcmOFF = true;
							else
								prgInfo.FaxConfiguration.FaxCommonMode.Ecm = m1;
						}

						//FaxV34Modem
						if(hashKeyName.ContainsKey("FaxV34Modem"))
						{
							// Also reversed: an empty cell sets IsV34ModemOFF to true.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxV34Modem"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.IsV34ModemOFF = true;
							else
								prgInfo.FaxConfiguration.FaxCommonMode.V34Modem = m1;
						}

						//FaxCheck
						if(hashKeyName.ContainsKey("FaxCheck"))
						{
							// Empty clears IsCheck, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxCheck"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.FaxCommonMode.IsCheck = false;
							else
								prgInfo.FaxConfiguration.FaxCommonMode.Check = m1;
						}

						//NetworkFaxModel
						if(hashKeyName.ContainsKey("NetworkFaxModel"))
						{
							// An empty cell stores "Monochrome".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["NetworkFaxModel"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.NetworkFaxMode.Model = "Monochrome";
							else
								prgInfo.FaxConfiguration.NetworkFaxMode.Model = m1;
						}

						//IfaxCapability
						if(hashKeyName.ContainsKey("IfaxCapability"))
						{
							// Empty clears IsIfaxCapability, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["IfaxCapability"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.IsIfaxCapability = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.IfaxCapability = m1;
						}

						//Resol200_100
						if(hashKeyName.ContainsKey("Resol200_100"))
						{
							// Each resolution column follows the paired rule: empty clears its Is*
							// flag, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Resol200_100"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol200_100 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100 = m1;
						}

						//Resol200_200
						if(hashKeyName.ContainsKey("Resol200_200"))
						{
							// Paired rule for this resolution column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Resol200_200"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol200_200 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200 = m1;
						}

						//Resol400_400
						if(hashKeyName.ContainsKey("Resol400_400"))
						{
							// Paired rule for this resolution column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Resol400_400"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol400_400 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400 = m1;
						}

						//Resol600_600
						if(hashKeyName.ContainsKey("Resol600_600"))
						{
							// Paired rule for this resolution column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Resol600_600"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.IsResol600_600 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600 = m1;
						}

						//FaxOriginalWidth1
						if(hashKeyName.ContainsKey("FaxOriginalWidth1"))
						{
							// Each paper-width column follows the paired rule, with empty clearing
							// the matching Is* flag.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxOriginalWidth1"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.PaperCapability.IsFaxOriginalWidth1 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1 = m1;
						}

						//FaxOriginalWidth2
						if(hashKeyName.ContainsKey("FaxOriginalWidth2"))
						{
							// Paired rule for the second width column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxOriginalWidth2"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.PaperCapability.IsFaxOriginalWidth2 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2 = m1;
						}

						//FaxOriginalWidth3
						if(hashKeyName.ContainsKey("FaxOriginalWidth3"))
						{
							// Paired rule for the third width column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["FaxOriginalWidth3"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.PaperCapability.IsFaxOriginalWidth3 = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3 = m1;
						}

						//Compression_Mh
						if(hashKeyName.ContainsKey("Compression_Mh"))
						{
							// Each compression column follows the paired rule: empty clears its
							// Is* flag.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Compression_Mh"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.IsMh = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.Mh = m1;
						}

						//Compression_Mr
						if(hashKeyName.ContainsKey("Compression_Mr"))
						{
							// Paired rule for the second compression column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Compression_Mr"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.IsMr = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.Mr = m1;
						}

						//Compression_Mmr
						if(hashKeyName.ContainsKey("Compression_Mmr"))
						{
							// Paired rule for the third compression column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Compression_Mmr"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.IsMmr = false;
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.Mmr = m1;
						}

						//EnableScanSetting
						if(hashKeyName.ContainsKey("EnableScanSetting"))
						{
							// Empty clears IsEnableScanSetting, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["EnableScanSetting"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.IsEnableScanSetting = false;
							else
								prgInfo.EnableScanSetting = m1;
						}

						//EnableCommunicationSetting
						if(hashKeyName.ContainsKey("EnableCommunicationSetting"))
						{
							// Empty clears IsEnableCommunicationSetting, and non-empty stores the
							// text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["EnableCommunicationSetting"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.IsEnableCommunicationSetting = false;
							else
								prgInfo.EnableCommunicationSetting = m1;
						}

						//JobName
						if(hashKeyName.ContainsKey("JobName"))
						{
							// Assigned straight from the cell with no empty check, so an empty
							// cell stores an empty string.
							prgInfo.JobCommonConfiguration.JobInfo.JobName = arrKeyInfo[Convert.ToInt32(hashKeyName["JobName"])];
						}

						//ColorInfoAuto
						if(hashKeyName.ContainsKey("ColorInfoAuto"))
						{
							// Empty clears IsAutoInfo, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["ColorInfoAuto"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.JobCommonConfiguration.ColorInfo.IsAutoInfo = false;
							else
								prgInfo.JobCommonConfiguration.ColorInfo.AutoInfo = m1;
						}
						
						//ColorInfoMode
						if(hashKeyName.ContainsKey("ColorInfoMode"))
						{
							// Raw assignment, so an empty cell stores an empty string.
							prgInfo.JobCommonConfiguration.ColorInfo.Mode = arrKeyInfo[Convert.ToInt32(hashKeyName["ColorInfoMode"])];
						}

						//AutoExpo
						if(hashKeyName.ContainsKey("AutoExpo"))
						{
							// Empty clears IsAutoExpo, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["AutoExpo"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.JobCommonConfiguration.ImageAdjust.IsAutoExpo = false;
							else
								prgInfo.JobCommonConfiguration.ImageAdjust.AutoExpo = m1;
						}

						//Brightness
						if(hashKeyName.ContainsKey("Brightness"))
						{
						}

						//Density
						if(hashKeyName.ContainsKey("Density"))
						{
							// Raw assignment with no default.
							prgInfo.JobCommonConfiguration.ImageAdjust.Density = arrKeyInfo[Convert.ToInt32(hashKeyName["Density"])];
						}

						//MonochromeDensity
						if(hashKeyName.ContainsKey("MonochromeDensity"))
						{
						}

						//BackGroundDensity
						if(hashKeyName.ContainsKey("BackGroundDensity"))
						{
							// Raw assignment with no default.
							prgInfo.JobCommonConfiguration.ImageAdjust.BackGroundDensity = arrKeyInfo[Convert.ToInt32(hashKeyName["BackGroundDensity"])];
						}

						//DuplexMode
						if(hashKeyName.ContainsKey("DuplexMode"))
						{
							// This column and the next two scan columns are copied as is, empty or
							// not.
							prgInfo.ScanConfiguration.DuplexMode = arrKeyInfo[Convert.ToInt32(hashKeyName["DuplexMode"])];
						}

						//CoverAndDuplex
						if(hashKeyName.ContainsKey("CoverAndDuplex"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.CoverAndDuplex = arrKeyInfo[Convert.ToInt32(hashKeyName["CoverAndDuplex"])];
						}

						//DividedReading
						if(hashKeyName.ContainsKey("DividedReading"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.DividedReading = arrKeyInfo[Convert.ToInt32(hashKeyName["DividedReading"])];
						}

						//Thick
						if(hashKeyName.ContainsKey("Thick"))
						{
							// Empty clears IsThick, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Thick"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.IsThick = false;
							else
								prgInfo.ScanConfiguration.Thick = m1;
						}

						//NoImageAreaErase
						if(hashKeyName.ContainsKey("NoImageAreaErase"))
						{
							// Empty clears IsNoImageAreaErase, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["NoImageAreaErase"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.IsNoImageAreaErase = false;
							else
								prgInfo.ScanConfiguration.NoImageAreaErase = m1;
						}

						//FullRangeImage
						if(hashKeyName.ContainsKey("FullRangeImage"))
						{
						}

						//DoneStamp
						if(hashKeyName.ContainsKey("DoneStamp"))
						{
							// Empty clears IsDoneStamp, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["DoneStamp"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.IsDoneStamp = false;
							else
								prgInfo.ScanConfiguration.DoneStamp = m1;
						}

						//OriginalOrientation
						if(hashKeyName.ContainsKey("OriginalOrientation"))
						{
							// An empty cell stores "Top".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalOrientation"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalOrientation.Direction = "Top";
							else
								prgInfo.ScanConfiguration.OriginalOrientation.Direction = m1;
						}

						//OriginalImage
						if(hashKeyName.ContainsKey("OriginalImage"))
						{
							// Raw assignment, and the orientation-style default above does not
							// apply here.
							prgInfo.ScanConfiguration.OriginalImage.Type = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalImage"])];
						}

						//OriginalSize_Auto
						if(hashKeyName.ContainsKey("OriginalSize_Auto"))
						{
							// This column and the size-code and dimension columns below are copied
							// as is. An empty cell stores an empty string.
							prgInfo.ScanConfiguration.OriginalSize.AutoInfo = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalSize_Auto"])];
						}

						//OriginalSize_SizeCode
						if(hashKeyName.ContainsKey("OriginalSize_SizeCode"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.OriginalSize.SizeCode = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalSize_SizeCode"])];
						}

						//OriginalSize_Dimension_X
						if(hashKeyName.ContainsKey("OriginalSize_Dimension_X"))
						{
							// Raw assignment; no numeric check is done.
							prgInfo.ScanConfiguration.OriginalSize.Dimension.X = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalSize_Dimension_X"])];
						}

						//OriginalSize_Dimension_Y
						if(hashKeyName.ContainsKey("OriginalSize_Dimension_Y"))
						{
							// Raw assignment; no numeric check is done.
							prgInfo.ScanConfiguration.OriginalSize.Dimension.Y = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalSize_Dimension_Y"])];
						}

						//OriginalSize_FeedDirection
						if(hashKeyName.ContainsKey("OriginalSize_FeedDirection") && IsCitrineSAIO(sSysObjID))
						{
							// Reached only when the header has this column and
							// IsCitrineSAIO(sSysObjID) returns true. For any other device the
							// property is left as the new object set it, even if the cell has a
							// value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalSize_FeedDirection"])];

							if (string.IsNullOrEmpty(m1))
							{
								// An empty cell stores "Sef".
								prgInfo.ScanConfiguration.OriginalSize.FeedDirection = "Sef";
							}
							else
							{
								prgInfo.ScanConfiguration.OriginalSize.FeedDirection = m1;
							}
						}

						//SpecialOriginModeType
						if(hashKeyName.ContainsKey("SpecialOriginModeType"))
						{
							// This column and the resolution, format, merge and output columns
							// below are copied as is, empty included.
							prgInfo.ScanConfiguration.SpecialOriginModeType = arrKeyInfo[Convert.ToInt32(hashKeyName["SpecialOriginModeType"])];
						}

						//Resolution
						if(hashKeyName.ContainsKey("Resolution"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.Resolution.Type = arrKeyInfo[Convert.ToInt32(hashKeyName["Resolution"])];
						}

						//FileFormat
						if(hashKeyName.ContainsKey("FileFormat"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.FileFormat = arrKeyInfo[Convert.ToInt32(hashKeyName["FileFormat"])];
						}

						//PdfMergeType
						if(hashKeyName.ContainsKey("PdfMergeType"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.PdfMergeType = arrKeyInfo[Convert.ToInt32(hashKeyName["PdfMergeType"])];
						}

						//OutputPageMode
						if(hashKeyName.ContainsKey("OutputPageMode"))
						{
							// Raw assignment.
							prgInfo.ScanConfiguration.OutputPageMode = arrKeyInfo[Convert.ToInt32(hashKeyName["OutputPageMode"])];
						}

						//Zoom_Auto
						if(hashKeyName.ContainsKey("Zoom_Auto"))
						{
							// Empty clears IsAutoInfo, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Zoom_Auto"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.Zoom.IsAutoInfo = false;
							else
								prgInfo.ScanConfiguration.Zoom.AutoInfo = m1;
						}

						//Zoom_X
						if(hashKeyName.ContainsKey("Zoom_X"))
						{
							// An empty cell stores "1".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Zoom_X"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.Zoom.XYZoom.X = "1";
							else
								prgInfo.ScanConfiguration.Zoom.XYZoom.X = m1;
						}
						
						//Zoom_Y
						if(hashKeyName.ContainsKey("Zoom_Y"))
						{
							// An empty cell stores "1", matching the X column.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Zoom_Y"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.Zoom.XYZoom.Y = "1";
							else
								prgInfo.ScanConfiguration.Zoom.XYZoom.Y = m1;
						}

						//OriginalErase_FrameErase
						if(hashKeyName.ContainsKey("OriginalErase_FrameErase"))
						{
							// Empty clears IsFrameErase, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalErase_FrameErase"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalErase.IsFrameErase = false;
							else
								prgInfo.ScanConfiguration.OriginalErase.FrameErase = m1;
						}

						//OriginalErase_Center
						if(hashKeyName.ContainsKey("OriginalErase_Center"))
						{
							// This margin and the four below each store "0" for an empty cell; a
							// non-empty cell is stored unchecked.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalErase_Center"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalErase.Center = "0";
							else
								prgInfo.ScanConfiguration.OriginalErase.Center = m1;
						}

						//OriginalErase_Top
						if(hashKeyName.ContainsKey("OriginalErase_Top"))
						{
							// Empty gives "0".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalErase_Top"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalErase.Top = "0";
							else
								prgInfo.ScanConfiguration.OriginalErase.Top = m1;
						}

						//OriginalErase_Bottom
						if(hashKeyName.ContainsKey("OriginalErase_Bottom"))
						{
							// Empty gives "0".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalErase_Bottom"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalErase.Bottom = "0";
							else
								prgInfo.ScanConfiguration.OriginalErase.Bottom = m1;
						}

						//OriginalErase_Right
						if(hashKeyName.ContainsKey("OriginalErase_Right"))
						{
							// Empty gives "0".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalErase_Right"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalErase.Right = "0";
							else
								prgInfo.ScanConfiguration.OriginalErase.Right = m1;
						}

						//OriginalErase_Left
						if(hashKeyName.ContainsKey("OriginalErase_Left"))
						{
							// Empty gives "0".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["OriginalErase_Left"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.OriginalErase.Left = "0";
							else
								prgInfo.ScanConfiguration.OriginalErase.Left = m1;
						}

						//Bind_Auto
						if(hashKeyName.ContainsKey("Bind_Auto"))
						{
							// Empty clears IsAutoInfo, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Bind_Auto"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.Bind.IsAutoInfo = false;
							else
								prgInfo.ScanConfiguration.Bind.AutoInfo = m1;
						}

						//Bind_Direction
						if(hashKeyName.ContainsKey("Bind_Direction"))
						{
							// An empty cell stores "Top".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Bind_Direction"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.Bind.Direction = "Top";
							else
								prgInfo.ScanConfiguration.Bind.Direction = m1;
						}

						//BookCopy_Enable
						if(hashKeyName.ContainsKey("BookCopy_Enable"))
						{
							// Empty clears IsEnable, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["BookCopy_Enable"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.BookCopy.IsEnable = false;
							else
								prgInfo.ScanConfiguration.BookCopy.Enable = m1;
						}

						//BookCopy_BookCopyType
						if(hashKeyName.ContainsKey("BookCopy_BookCopyType"))
						{
							// This raw value is replaced at once by the assignment just below.
							prgInfo.ScanConfiguration.BookCopy.BookCopyType = arrKeyInfo[Convert.ToInt32(hashKeyName["BookCopy_BookCopyType"])];
							// The property's final value is decided by this branch: "Divide" for
							// an empty cell, otherwise the cell text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["BookCopy_BookCopyType"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.ScanConfiguration.BookCopy.BookCopyType = "Divide";
							else
								prgInfo.ScanConfiguration.BookCopy.BookCopyType = m1;
						}

						//BookCopy_Bind
						if(hashKeyName.ContainsKey("BookCopy_Bind"))
						{
						}

						//Stamp_Enable
						if(hashKeyName.ContainsKey("Stamp_Enable"))
						{
							// Empty clears IsEnable, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Stamp_Enable"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.PrintConfiguration.TextPrintInfo.Stamp.IsEnable = false;
							else
								prgInfo.PrintConfiguration.TextPrintInfo.Stamp.Enable = m1;
						}

						//Stamp_Only1stPage
						if(hashKeyName.ContainsKey("Stamp_Only1stPage"))
						{
						}	

						//Stamp_TypeSelect
						if(hashKeyName.ContainsKey("Stamp_TypeSelect"))
						{
						}

						//Stamp_Type
						if(hashKeyName.ContainsKey("Stamp_Type"))
						{
						}

						//Stamp_DownloadFileID
						if(hashKeyName.ContainsKey("Stamp_DownloadFileID"))
						{
						}

						//Stamp_Position
						if(hashKeyName.ContainsKey("Stamp_Position"))
						{
						}

						//Stamp_Horizontal_Enable
						if(hashKeyName.ContainsKey("Stamp_Horizontal_Enable"))
						{
						}

						//Stamp_Horizontal_Direction
						if(hashKeyName.ContainsKey("Stamp_Horizontal_Direction"))
						{
						}

						//Stamp_Horizontal_Value
						if(hashKeyName.ContainsKey("Stamp_Horizontal_Value"))
						{
						}

						//Stamp_Vertical_Enable
						if(hashKeyName.ContainsKey("Stamp_Vertical_Enable"))
						{
						}

						//Stamp_Vertical_Direction
						if(hashKeyName.ContainsKey("Stamp_Vertical_Direction"))
						{
						}
						
						//Stamp_Vertical_Value
						if(hashKeyName.ContainsKey("Stamp_Vertical_Value"))
						{
						}

						//Stamp_CharacterSize
						if(hashKeyName.ContainsKey("Stamp_CharacterSize"))
						{
						}

						//Stamp_Color
						if(hashKeyName.ContainsKey("Stamp_Color"))
						{
						}

						//DateStamp_Enable
						if(hashKeyName.ContainsKey("DateStamp_Enable"))
						{
							// Empty clears IsEnable, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["DateStamp_Enable"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable = false;
							else
								prgInfo.PrintConfiguration.TextPrintInfo.DateStamp.Enable = m1;
						}

						//DateStamp_Only1stPage
						if(hashKeyName.ContainsKey("DateStamp_Only1stPage"))
						{
						}

						//DateStamp_DateType
						if(hashKeyName.ContainsKey("DateStamp_DateType"))
						{
						}

						//DateStamp_TimeType
						if(hashKeyName.ContainsKey("DateStamp_TimeType"))
						{
						}

						//DateStamp_CharacterPoint
						if(hashKeyName.ContainsKey("DateStamp_CharacterPoint"))
						{
						}

						//DateStamp_Position
						if(hashKeyName.ContainsKey("DateStamp_Position"))
						{
						}

						//DateStamp_Horizontal_Enable
						if(hashKeyName.ContainsKey("DateStamp_Horizontal_Enable"))
						{
						}

						//DateStamp_Horizontal_Direction
						if(hashKeyName.ContainsKey("DateStamp_Horizontal_Direction"))
						{
						}

						//DateStamp_Horizontal_Value
						if(hashKeyName.ContainsKey("DateStamp_Horizontal_Value"))
						{
						}

						//DateStamp_Vertical_Enable
						if(hashKeyName.ContainsKey("DateStamp_Vertical_Enable"))
						{
						}

						//DateStamp_Vertical_Direction
						if(hashKeyName.ContainsKey("DateStamp_Vertical_Direction"))
						{
						}

						//DateStamp_Vertical_Value
						if(hashKeyName.ContainsKey("DateStamp_Vertical_Value"))
						{
						}

						//DateStamp_Color
						if(hashKeyName.ContainsKey("DateStamp_Color"))
						{
						}

						//PageStamp_Horizontal_Enable
						if(hashKeyName.ContainsKey("PageStamp_Horizontal_Enable"))
						{
						}

						//PageStamp_Horizontal_Direction
						if(hashKeyName.ContainsKey("PageStamp_Horizontal_Direction"))
						{
						}

						//DateStamp_Horizontal_Value
						if(hashKeyName.ContainsKey("DateStamp_Horizontal_Value"))
						{
						}

						//PageStamp_Vertical_Enable
						if(hashKeyName.ContainsKey("PageStamp_Vertical_Enable"))
						{
						}

						//PageStamp_Vertical_Direction
						if(hashKeyName.ContainsKey("PageStamp_Vertical_Direction"))
						{
						}

						//PageStamp_Vertical_Value
						if(hashKeyName.ContainsKey("PageStamp_Vertical_Value"))
						{
						}

						//PageStamp_Color
						if(hashKeyName.ContainsKey("PageStamp_Color"))
						{
						}

						//PageStamp_CharacterPoint
						if(hashKeyName.ContainsKey("PageStamp_CharacterPoint"))
						{
						}

						//HeaderFooterStamp_Enable
						if(hashKeyName.ContainsKey("HeaderFooterStamp_Enable"))
						{
							// Empty clears IsEnable, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["HeaderFooterStamp_Enable"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable = false;
							else
								prgInfo.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.Enable = m1;
						}

						//HeaderFooterStamp_HeaderFooterID
						if(hashKeyName.ContainsKey("HeaderFooterStamp_HeaderFooterID"))
						{
						}

						//Notification
						if(hashKeyName.ContainsKey("Notification"))
						{
							// This column and the e-mail, fax-send and timer columns below write
							// only non-empty cells. Empty cells leave the object's value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Notification"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.NotificationMode.Notification = m1;
						}

						//EmailModeTo
						if(hashKeyName.ContainsKey("EmailModeTo"))
						{
							// Only a non-empty cell sets the recipient.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["EmailModeTo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.NotificationMode.EmailMode.ToInfo = m1;
						}

						//EmailInfoSubjectNo
						if(hashKeyName.ContainsKey("EmailInfoSubjectNo"))
						{
							// Only a non-empty cell sets this number.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["EmailInfoSubjectNo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.EmailInfo.SubjectNo = m1;
						}

						//EmailInfoContentsNo
						if(hashKeyName.ContainsKey("EmailInfoContentsNo"))
						{
							// Only a non-empty cell sets this number.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["EmailInfoContentsNo"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.EmailInfo.ContentsNo = m1;
						}

						//Fcode
						if(hashKeyName.ContainsKey("Fcode"))
						{
							// Only a non-empty cell sets this code.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Fcode"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.FCode = m1;
						}

						//TxSUB
						if(hashKeyName.ContainsKey("TxSUB"))
						{
							// Only a non-empty cell sets this value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["TxSUB"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.TxSUB = m1;
						}

						//PasswordSend
						if(hashKeyName.ContainsKey("PasswordSend"))
						{
							// Only a non-empty cell sets this value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["PasswordSend"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.PasswordSend = m1;
						}

						//TxPWD
						if(hashKeyName.ContainsKey("TxPWD"))
						{
							// Only a non-empty cell sets this value.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["TxPWD"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.TxPWD = m1;
						}

						//Timer_Enable
						if(hashKeyName.ContainsKey("Timer_Enable"))
						{
							// Only a non-empty cell sets Enable, and no Is* flag is touched.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Timer_Enable"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.Timer.Enable = m1;
						}

						//TimeAccessValue_Hour
						if(hashKeyName.ContainsKey("TimeAccessValue_Hour"))
						{
							// The hour is stored as text, with no range check.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["TimeAccessValue_Hour"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour = m1;
						}

						//TimeAccessValue_Minute
						if(hashKeyName.ContainsKey("TimeAccessValue_Minute"))
						{
							// The minute is stored as text, with no range check.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["TimeAccessValue_Minute"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute = m1;
						}

						//WebDavUser
						if(hashKeyName.ContainsKey("WebDavUser"))
						{
							// The WebDAV user, password, folder and address are written only from
							// non-empty cells.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavUser"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.User = m1;
						}

						//WebDavPassword
						if(hashKeyName.ContainsKey("WebDavPassword"))
						{
							// Non-empty only.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavPassword"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.Password = m1;
						}

						//WebDavFolder
						if(hashKeyName.ContainsKey("WebDavFolder"))
						{
							// Non-empty only.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavFolder"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.Folder = m1;
						}

						//WebDavAddress
						if(hashKeyName.ContainsKey("WebDavAddress"))
						{
							// Non-empty only.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavAddress"])];
							if(m1 != null && m1.Length > 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.Address = m1;
						}

						//WebDavPortNo
						if(hashKeyName.ContainsKey("WebDavPortNo"))
						{
							// An empty cell stores "80". This follows the same pattern as the FTP
							// port, which uses "21".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavPortNo"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.PortNo = "80";
							else
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.PortNo = m1;
						}

						//WebDavProxy
						if(hashKeyName.ContainsKey("WebDavProxy"))
						{
							// Empty clears IsProxy, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavProxy"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.IsProxy = false;
							else
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.Proxy = m1;
						}

						//WebDavSsl
						if(hashKeyName.ContainsKey("WebDavSsl"))
						{
							// Empty clears IsSsl, and non-empty stores the text.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["WebDavSsl"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.IsSsl = false;
							else
								prgInfo.SendConfiguration.AddressInfo.WebDavMode.Ssl = m1;
						}

						//Compression_JpegColor
						if(hashKeyName.ContainsKey("Compression_JpegColor"))
						{
							// An empty cell stores false.ToString(), which is the text "False",
							// since this property is a string.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Compression_JpegColor"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.JpegColor = false.ToString();
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.JpegColor = m1;
						}

						//Compression_JpegGray
						if(hashKeyName.ContainsKey("Compression_JpegGray"))
						{
							// Same as the colour column: empty gives "False".
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Compression_JpegGray"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.JpegGray = false.ToString();
							else
								prgInfo.FaxConfiguration.IfaxMode.Capability.Compression.JpegGray = m1;
						}

						//GroundAdjustmentMode
						if(hashKeyName.ContainsKey("GroundAdjustmentMode"))
						{
						}

						//PageUnit
						if(hashKeyName.ContainsKey("PageUnit"))
						{
						}

						//DateStamp_CharacterType
						if(hashKeyName.ContainsKey("DateStamp_CharacterType"))
						{
						}

						//PageStamp_CharacterType
						if(hashKeyName.ContainsKey("PageStamp_CharacterType"))
						{
						}

						// An empty cell stores "0".
						if(hashKeyName.ContainsKey("Sharpness"))
						{
							// Read from the mapped column like the others.
							m1 = arrKeyInfo[Convert.ToInt32(hashKeyName["Sharpness"])];
							if(m1 == null || m1.Length == 0)
								prgInfo.JobCommonConfiguration.ImageAdjust.Sharpness = "0";
							else
								prgInfo.JobCommonConfiguration.ImageAdjust.Sharpness = m1;
						}



						// Set on every row before copying, so the stored entry is marked NewAdd
						// whatever the file said.
						prgInfo.EditFlag = CEnumDefine.EEditFlag.NewAdd;
						// The collection receives the result of Copy(), not the prgInfo instance
						// built for this row.
						prgInfoList.Add(prgInfo.Copy());
						// Counts only rows that reached the collection. Skipped short rows do not
						// add to it.
						ret ++;
					}
				}
			}
			catch(Exception)
			{
				// Any exception ends the read and returns -1. Entries already added to prgInfoList
				// stay there.
				return -1;
			}
			// Returns the number of rows added. The result is 0 when the section has a header but
			// no row with two or more fields.
			return ret;
		}
    }
}
