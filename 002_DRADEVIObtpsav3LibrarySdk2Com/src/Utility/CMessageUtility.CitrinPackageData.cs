/*
 * Writes package text files of device data (user authentication cards, tracks, program keys, group
 * abbreviations, abbreviations and S/MIME settings) in the Citrin layout. Every method follows the
 * same sequence: it builds a FileHeader and a DataHeader, opens the target file for overwrite, and
 * writes the file header line, the data header line and a column header line. It then writes one
 * normalized record per selected item and finishes with "@End". Items are selected by EditFlag
 * and, in some methods, by send mode or OAP version, and are changed in place (numbers, pass
 * flags, card fields) before being serialized, so the caller's collection objects are modified.
 * The int methods return the number of records written or -1 on any exception; the S/MIME methods
 * return true or false, and the file is closed in finally on both paths.
 */
using System;
using System.Windows.Forms;

using System.Resources;
using System.IO;
using System.Management;


using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using CCommon = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData.CCommon;
using CDataHeader = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData.DataHeader;	//System::Xml::Serialization	名前空間に同じクラスがあるのでエイリアス定義
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
	/// <summary>
	/// MESSAGEユーティリティ
	/// </summary>
	public partial class CMessageUtility
	{
		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrin用：認証カード登録処理、機器ユーザー収集処理)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oUserInfoCollection"></param>
		/// <returns></returns>
		public static int MakeUserAuthCardDataPackageData_Citrin(string OapMajor,
														string OapMinor,
														string inProductName,
														string fileName,
														DataObjectV30B.Device.UserAuth.CUserInfoCollection oUserInfoCollection)
		{
			// Declared outside the try so the finally block can close it; it stays null if header
			// construction throws before the file is opened, and Close is then skipped.
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			// Receives the parse result only to test whether AuthNo is an integer; the parsed
			// number itself is not used.
			int mydummy;
			// Counts data records only; the header lines and "@End" are not included, so an empty
			// or all-unchanged collection returns 0 while the file still holds its three header
			// lines and "@End".
			int retCount = 0;
			try
			{
				// The header objects only produce text; nothing reaches disk until the
				// StreamWriter is opened, and any exception from here on returns -1.
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.UserAuth_Card);
				fh.IsIntegrate = "mfp";
				// OapMajor is a string, so the "00" format is not applied and the parts are joined
				// as given: "51" and "3" give "@Ver513", and "5" stays "5" rather than "05".
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				// Passing false truncates an existing file or creates a new one; StreamWriter's
				// default encoding is UTF-8 without a byte order mark.
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				// The column header comes after the two header lines and before any record; the
				// same order is kept in every method here.
				sw.WriteLine(DataObjectV30B.Device.UserAuth.CUserInfo.GetAuthCardDataPackageHeader_Citrine());
				foreach (DataObjectV30B.Device.UserAuth.CUserInfo oUserInfo in oUserInfoCollection)
				{
					// Items with any other EditFlag are skipped. DELETE is written here and in the
					// track method, but not in the ProgramKey, group or S/MIME methods.
					if ((oUserInfo.UserAuthData.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
						(oUserInfo.UserAuthData.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD) ||
						(oUserInfo.UserAuthData.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.DELETE)
						)
					{
						// A non-integer AuthNo such as "A1", "" or null becomes "0"; a valid
						// number is left as typed, so "007" stays "007" here, unlike the KeyNo
						// rewrite in the program key methods.
						if (!int.TryParse(oUserInfo.AuthUserSetting.AuthNo, out mydummy))
						{
							oUserInfo.AuthUserSetting.AuthNo = "0";
						}
						// Incremented before the record is written; if the write then throws, the
						// method returns -1, so a count that includes an unwritten record is never
						// returned.
						retCount++;
						// TrackID is cleared on the caller's object, so after this call the item
						// keeps the blank value.
						oUserInfo.AuthUserSetting.TrackID = "";
						// Exact, case-sensitive match; only "Multiple" is replaced, and other card
						// types pass through unchanged.
						if (oUserInfo.UserAuthData.CardType == "Multiple")
						{
							oUserInfo.UserAuthData.CardType = "ExtraCardType_143";
						}
						// The record is built after the edits above so it carries "0", the blank
						// TrackID and the replaced card type, then passes through
						// normalizedForPackageData like every record in this class.
						sw.WriteLine(normalizedForPackageData(oUserInfo.GetAuthCardDataPackageDataRecord_Citrine()));
					}
				}
				// Terminates the record list; it is written only when the loop completes, so a
				// file left by an exception has no "@End".
				sw.WriteLine("@End");
				return retCount;
			}
			catch (Exception)
			{
				// Any failure, including file access errors or a null property on an item, ends
				// here; lines already written stay in the file once the finally block closes it.
				return -1;
			}
			finally
			{
				if (sw != null)
				{
					// Close errors are swallowed so an exception from the finally block cannot
					// replace the value already returned from try or catch.
					try
					{
						sw.Close();
					}
					catch (Exception)
					{
					}
					sw = null;
				}
			}

		}

		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrin用：トラック情報処理)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oTrackInfoCollection"></param>
		/// <returns></returns>
		public static int MakeTrackPackageData_Citrin(string OapMajor,
														string OapMinor,
														string inProductName,
														string fileName,
														DataObjectV30B.Device.UserAuth.CTrackInfoCollection oTrackInfoCollection)
		{
			// Same framing and error handling as the card method, but for track records.
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			int mydummy;
			int retCount = 0;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.Track);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(DataObjectV30B.Device.UserAuth.CTrackInfo.GetPackageHeader_Citrine());
				foreach (DataObjectV30B.Device.UserAuth.CTrackInfo oTrackInfo in oTrackInfoCollection)
				{
					if ((oTrackInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
						(oTrackInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD) ||
						(oTrackInfo.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.DELETE)
						)
					{
						// A non-integer TrackID becomes "0" before serialization; valid numbers
						// are kept as typed.
						if (!int.TryParse(oTrackInfo.TrackSetting.TrackID, out mydummy))
						{
							oTrackInfo.TrackSetting.TrackID = "0";
						}
						retCount++;
						// Only CHANGE, ADD and DELETE items reach this point, and each is counted
						// just before it is written.
						sw.WriteLine(normalizedForPackageData(oTrackInfo.GetPackageDataRecord_Citrine()));
					}
				}
				sw.WriteLine("@End");
				return retCount;
			}
			catch (Exception)
			{
				return -1;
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
					{
					}
					sw = null;
				}
			}

		}
		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrin用：宛先情報処理)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oProgramKeyCollection"></param>
		/// <returns></returns>
		public static int MakeProgramPackageData_CitrinForAll(string OapMajor,
														string OapMinor,
														string inProductName,
														string fileName,
														CProgramKeyCollection oProgramKeyCollection)
		{
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			// Holds the number of records written, which is the return value on success.
			int iCounter = 0;
			int tmp;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.ProgramKey);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(CProgramKey.GetPackageHeader_Citrin());
				// Writes every item in the collection regardless of EditFlag or send mode, so on
				// success the count equals the collection size.
				foreach (CProgramKey oProgramKey in oProgramKeyCollection)
				{
					
					// Rewrites a parseable KeyNo in canonical form: "007" becomes "7" and " 12 "
					// becomes "12"; a non-numeric KeyNo is left as it is.
					if (int.TryParse(oProgramKey.KeyNo, out tmp))
					{
						oProgramKey.KeyNo = Convert.ToString(tmp);
					}
					// The SendMode string comparison is case-sensitive and sets at most one of the
					// three flags; the other flags keep whatever value the item already had.
					if (oProgramKey.SendConfiguration.AddressInfo.SendMode == "Ftp")
					{
						oProgramKey.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = true;
					}
					else if (oProgramKey.SendConfiguration.AddressInfo.SendMode == "Smb")
					{
						oProgramKey.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = true;
					}
					else if (oProgramKey.SendConfiguration.AddressInfo.SendMode == "WebDav")
					{
						oProgramKey.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = true;
					}
					// The record is serialized after the KeyNo and flag changes so it reflects
					// them.
					sw.WriteLine(normalizedForPackageData(oProgramKey.GetPackageDataRecord_Citrin()));
					iCounter++;
				}
				sw.WriteLine("@End");
				return iCounter;
			}
			catch (Exception)
			{
				return -1;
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
					{
					}
					sw = null;
				}
			}

		}



		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrin用：宛先情報処理)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oProgramKeyCollection"></param>
		/// <returns></returns>
		public static int MakeProgramPackageData_Citrin(string OapMajor,
														string OapMinor,
														string inProductName,
														string fileName,
														CProgramKeyCollection oProgramKeyCollection)
		{
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			int iCounter = 0;
			int tmp;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.ProgramKey);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(CProgramKey.GetPackageHeader_Citrin());
				foreach (CProgramKey oProgramKey in oProgramKeyCollection)
				{
					// Filters on the enum from WhatIsMySendMode: listed modes continue to the
					// EditFlag check, and any other mode hits continue and is skipped without
					// being written or counted.
					switch (oProgramKey.WhatIsMySendMode())
					{
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.FTP:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.SMB:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.E_MAIL:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.IFAX:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.PS:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.STORE_PATH:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.WEBDAV:
							break;
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.FAX:
							// This conversion runs for every FAX item; a non-numeric OapMajor or
							// OapMinor throws FormatException, which is caught below, so the whole
							// call returns -1.
							if ((Convert.ToDouble(OapMajor) >= 51) && (Convert.ToDouble(OapMinor) >= 2))
							{
							}
							break;
						default:
							continue;	//以下切捨てる
					}

					// Only CHANGE and ADD are written here; DELETE items are skipped even when
					// their send mode passed the switch.
					if ((oProgramKey.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
						(oProgramKey.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD))
					{
						if (int.TryParse(oProgramKey.KeyNo, out tmp))
						{
							oProgramKey.KeyNo = Convert.ToString(tmp);
						}
						// The pass flag is chosen from the SendMode string, not from the enum
						// tested in the switch above.
						if (oProgramKey.SendConfiguration.AddressInfo.SendMode == "Ftp")
						{
							oProgramKey.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = true;
						}
						else if (oProgramKey.SendConfiguration.AddressInfo.SendMode == "Smb")
						{
							oProgramKey.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = true;
						}
						else if (oProgramKey.SendConfiguration.AddressInfo.SendMode == "WebDav")
						{
							oProgramKey.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = true;
						}
						sw.WriteLine(normalizedForPackageData(oProgramKey.GetPackageDataRecord_Citrin()));
						iCounter++;
					}
				}
				sw.WriteLine("@End");
				return iCounter;
			}
			catch (Exception)
			{
				return -1;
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
					{
					}
					sw = null;
				}
			}

		}
		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrin専用:グループのみ転送)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oGroupAbbrCollection"></param>
		/// <returns></returns>
		public static int MakeGroupAbbrPackageData_Citrin(string OapMajor,
														string OapMinor,
														string inProductName,
														string fileName,
														CGroupAbbrCollection oGroupAbbrCollection)
		{
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			int iCounter = 0;
			int tmp;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.GroupAbbr);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(CGroupAbbr.GetPackageHeader_Citirn());
				// Exact string comparison: "51" with "3", "4" or "5" selects the VenusKronus
				// record layout, while "51" with "03" or "6", or "52" with "3", falls to the
				// Citirn layout.
				if ((OapMajor == "51") &&
					(OapMinor == "3" || OapMinor == "4" || OapMinor == "5")
					)
				{
					foreach (CGroupAbbr oGroupAbbr in oGroupAbbrCollection)
					{
						if ((oGroupAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
							(oGroupAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD))
						{
							if (int.TryParse(oGroupAbbr.GroupAbbrNo, out tmp))
							{
								oGroupAbbr.GroupAbbrNo = Convert.ToString(tmp);
							}
							// Only CHANGE and ADD items are written, after their GroupAbbrNo has
							// been canonicalized, for example "010" to "10".
							sw.WriteLine(normalizedForPackageData(oGroupAbbr.GetPackageDataRecord_VenusKronus()));
							iCounter++;
						}
					}
				}
				else
				{
					// Same EditFlag filter and number handling as the branch above; only the
					// record layout differs.
					foreach (CGroupAbbr oGroupAbbr in oGroupAbbrCollection)
					{
						if ((oGroupAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
							(oGroupAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD))
						{
							if (int.TryParse(oGroupAbbr.GroupAbbrNo, out tmp))
							{
								oGroupAbbr.GroupAbbrNo = Convert.ToString(tmp);
							}
							sw.WriteLine(normalizedForPackageData(oGroupAbbr.GetPackageDataRecord_Citirn()));
							iCounter++;
						}
					}
				}
				sw.WriteLine("@End");
				return iCounter;
			}
			catch (Exception)
			{
				return -1;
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
					{
					}
					sw = null;
				}
			}

		}

		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrin専用:グループのみ転送ALL)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oGroupAbbrCollection"></param>
		/// <returns></returns>
		public static int MakeGroupAbbrPackageData_CitrinForAll(string OapMajor,
														string OapMinor,
														string inProductName,
														string fileName,
														CGroupAbbrCollection oGroupAbbrCollection)
		{
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			int iCounter = 0;
			int tmp;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.GroupAbbr);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(CGroupAbbr.GetPackageHeader_Citirn());
				// Same version gate as MakeGroupAbbrPackageData_Citrin, but both branches below
				// write every item regardless of EditFlag.
				if ((OapMajor == "51") &&
					(OapMinor == "3" || OapMinor == "4" || OapMinor == "5")
					)
				{
					// The count equals the collection size on success, because no item is filtered
					// out.
					foreach (CGroupAbbr oGroupAbbr in oGroupAbbrCollection)
					{
						if (int.TryParse(oGroupAbbr.GroupAbbrNo, out tmp))
						{
							oGroupAbbr.GroupAbbrNo = Convert.ToString(tmp);
						}
						sw.WriteLine(normalizedForPackageData(oGroupAbbr.GetPackageDataRecord_VenusKronus()));
						iCounter++;
					}
				}
				else
				{
					foreach (CGroupAbbr oGroupAbbr in oGroupAbbrCollection)
					{
						if (int.TryParse(oGroupAbbr.GroupAbbrNo, out tmp))
						{
							oGroupAbbr.GroupAbbrNo = Convert.ToString(tmp);
						}
						sw.WriteLine(normalizedForPackageData(oGroupAbbr.GetPackageDataRecord_Citirn()));
						iCounter++;
					}
				}
				sw.WriteLine("@End");
				return iCounter;
			}
			catch (Exception)
			{
				return -1;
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
					{
					}
					sw = null;
				}
			}

		}

		/// <summary>
		/// パッケージデータ作成(アドレス帳)(Citrine専用)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="productName"></param>
		/// <param name="fileName"></param>
		/// <param name="oAbbrCollection"></param>
		/// <param name="eTypeAppend"></param>
		/// <returns></returns>
		public static int MakeAbbrPackageData_Citrin(string OapMajor, string OapMinor, string productName, string fileName,

											CAbbrCollection oAbbrCollection, CCommon.eOperation eTypeAppend = CCommon.eOperation.Add)
		{
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			int iCounter = 0;
			int tmp;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, productName, myHasHDD.ToString());
				// Uses the Abbr_Citrin data type together with the CAbbr column header.
				dh = new CDataHeader(CCommon.DataTypeEnum.Abbr_Citrin);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(CAbbr.GetPackageHeader_Citrin());
				foreach (CAbbr oAbbr in oAbbrCollection)
				{
					// The switch both filters and resets the items: known modes clear all three
					// pass flags, and any other mode skips the item before numbering or writing.
					switch (oAbbr.WhatIsMySendMode())
					{
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.FAX:
							//パスキーの初期化
							if ((Convert.ToDouble(OapMajor) >= 51) && (Convert.ToDouble(OapMinor) >= 2))
							{
								// The flags are reset for FAX only when both parts pass the check:
								// "51" and "3" pass, but "52" and "0" do not, because the minor
								// part is compared on its own.
								oAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = false;
								oAbbr.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = false;
								oAbbr.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = false;
							}
							break;
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.FTP:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.SMB:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.E_MAIL:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.IFAX:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.PS:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.STORE_PATH:
						case DataObjectV30B.Device.Common.CEnumDefine.SendModeType.WEBDAV:
							// Non-FAX modes clear all three flags unconditionally, so the branch
							// below can set only the one matching flag.
							oAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = false;
							oAbbr.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = false;
							oAbbr.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = false;
							break;
						default:
							continue;	//以下切捨てる
					}

					// Canonicalizes a numeric AbbrNo, for example "0005" to "5", before the
					// operation branch; an empty or non-numeric value is left unchanged.
					if (int.TryParse(oAbbr.AbbrNo, out tmp))
					{
						oAbbr.AbbrNo = Convert.ToString(tmp);
					}
					// Delete writes every item that survived the send-mode switch, whatever its
					// EditFlag.
					if (eTypeAppend == CCommon.eOperation.Delete)
					{
						if (oAbbr.SendConfiguration.AddressInfo.SendMode == "Ftp")
						{
							oAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = true;
						}
						else if (oAbbr.SendConfiguration.AddressInfo.SendMode == "Smb")
						{
							oAbbr.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = true;
						}
						else if (oAbbr.SendConfiguration.AddressInfo.SendMode == "WebDav")
						{
							oAbbr.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = true;
						}
						sw.WriteLine(normalizedForPackageData(oAbbr.GetPackageDataRecord_Citrin()));
						iCounter++;
					}
					else if (eTypeAppend == CCommon.eOperation.Change)
					{
						// Change writes only items flagged CHANGE, and only those are counted.
						if (oAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE)
						{
							if (oAbbr.SendConfiguration.AddressInfo.SendMode == "Ftp")
							{
								oAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = true;
							}
							else if (oAbbr.SendConfiguration.AddressInfo.SendMode == "Smb")
							{
								oAbbr.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = true;
							}
							else if (oAbbr.SendConfiguration.AddressInfo.SendMode == "WebDav")
							{
								oAbbr.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = true;
							}
							sw.WriteLine(normalizedForPackageData(oAbbr.GetPackageDataRecord_Citrin()));
							iCounter++;
						}
					}
					else
					{
						// Reached for Add, the default, and for any other eOperation value; only
						// items flagged ADD are written.
						if (oAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD)
						{
							if (oAbbr.SendConfiguration.AddressInfo.SendMode == "Ftp")
							{
								oAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsChangePassFlg = true;
							}
							else if (oAbbr.SendConfiguration.AddressInfo.SendMode == "Smb")
							{
								oAbbr.SendConfiguration.AddressInfo.SmbMode.IsChangePassFlg = true;
							}
							else if (oAbbr.SendConfiguration.AddressInfo.SendMode == "WebDav")
							{
								oAbbr.SendConfiguration.AddressInfo.WebDavMode.IsChangePassFlg = true;
							}
							// Null or empty AbbrNo becomes "0"; the TryParse step above leaves
							// such values unchanged because they do not parse.
							if (oAbbr.AbbrNo == null || oAbbr.AbbrNo.Length == 0)
							{
								oAbbr.AbbrNo = "0";
							}
							sw.WriteLine(normalizedForPackageData(oAbbr.GetPackageDataRecord_Citrin()));
							iCounter++;
						}
					}
				}
				// Written after the loop, so it is present only when every item was processed
				// without an exception.
				sw.WriteLine("@End");
				return iCounter;
			}
			catch (Exception)
			{
				return -1;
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
					{
					}
					sw = null;
				}
			}

		}

		/// <summary>
		/// パッケージデータ作成(SMIME設定データ:Citrine専用)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oAbbrCollection"></param>
		/// <returns></returns>
		public static bool MakeAbbrSmimePackageData_Citrin(string OapMajor,string OapMinor,
															string inProductName,string fileName,
															CAbbrCollection oAbbrCollection)
		{
			// Writes S/MIME records for abbreviations; the return value reports success or failure
			// but carries no record count.
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.AbbrSmime_Citrin);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				// Uses the generic S/MIME column header with false rather than a Citrin-specific
				// header method.
				sw.WriteLine(CAbbr.GetSmimePackageHeader(false));
				int mydummy;
				// Returns true even when no item qualifies, leaving a file with only the headers
				// and "@End".
				foreach (CAbbr oAbbr in oAbbrCollection)
				{
					if ((oAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
						(oAbbr.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD))
					{
						string CertData = oAbbr.SendConfiguration.AddressInfo.CertificationData;
						// A non-integer AbbrNo becomes "0"; a valid number is written as typed
						// without canonicalization.
						if (!int.TryParse(oAbbr.AbbrNo, out mydummy))
						{
							oAbbr.AbbrNo = "0";
						}
						// Written for every CHANGE or ADD item, whether or not it has certificate
						// data, unlike the program key variant below.
						sw.WriteLine(normalizedForPackageData(oAbbr.GetSmimePackageDataRecord(false)));

					}
				}
				sw.WriteLine("@End");
				return true;
			}
			catch (Exception)
			{
				// Any exception returns false, and the partially written file is still closed in
				// finally.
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
					{
					}
					sw = null;
				}
			}

		}
		/// <summary>
		/// パッケージデータ作成(SMIME設定データ:宛先情報)(Citrine専用)
		/// </summary>
		/// <param name="OapMajor"></param>
		/// <param name="OapMinor"></param>
		/// <param name="inProductName"></param>
		/// <param name="fileName"></param>
		/// <param name="oProgramKeyCollection"></param>
		/// <returns></returns>
		public static bool MakeProgramKeySmimePackageData_Citirn(string OapMajor,string OapMinor,
																string inProductName,string fileName,
																CProgramKeyCollection oProgramKeyCollection)
		{
			StreamWriter sw = null;
			FileHeader fh = null;
			CDataHeader dh = null;
			// Declared outside the loop and reassigned for each qualifying item.
			string CertData = null;
			int mydummy;
			try
			{
				fh = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
				dh = new CDataHeader(CCommon.DataTypeEnum.ProgramSmime_Citrin);
				fh.IsIntegrate = "mfp";
				fh.Version = string.Format("@Ver{0:00}{1}", OapMajor, OapMinor);
				sw = new StreamWriter(fileName, false);
				sw.WriteLine(fh.GetLine());
				sw.WriteLine(dh.GetLine_Citrin());
				sw.WriteLine(CProgramKey.GetSmimePackageHeader(false));
				foreach (CProgramKey oProgramKey in oProgramKeyCollection)
				{
					if ((oProgramKey.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.CHANGE) ||
						(oProgramKey.EditFlag == DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD))
					{
						CertData = oProgramKey.SendConfiguration.AddressInfo.CertificationData;
						// Items with null or empty CertificationData are skipped, so only CHANGE
						// or ADD items that carry certificate data are written.
						if (CertData != null && CertData.Length > 0)
						{
							// Rewrites a parseable KeyNo in canonical form, for example "08" to
							// "8"; a non-numeric KeyNo is kept unchanged.
							if (int.TryParse(oProgramKey.KeyNo, out mydummy))
							{
								oProgramKey.KeyNo = Convert.ToString(mydummy);
							}
							sw.WriteLine(normalizedForPackageData(oProgramKey.GetSmimePackageDataRecord(false)));
						}
					}
				}
				sw.WriteLine("@End");
				// Success does not depend on how many items were written; an all-filtered
				// collection still returns true.
				return true;
			}
			catch (Exception)
			{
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
					{
					}
					sw = null;
				}
			}
		}


	}
}
