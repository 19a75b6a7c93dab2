/*
 * Builds a V30B device-data object from a V62 or V66 one, filling only the address book,
 * authentication, card or biometric device settings, licence reference and a few admin flags. Both
 * methods follow the same fixed sequence. Each target collection is created empty, and only source
 * items whose EditFlag is Edited are passed to the matching per-item converter. The converted
 * items, and the converted authentication settings, are then marked Edited themselves. The card
 * and biometric attributes are copied only for the authentication method and card type the source
 * names. Users, tracks and the authentication section are flagged with ThreeWayFunctionSetting
 * before the object is returned.
 */
using System;
using c = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	public partial class CConvertToV30B
	{
		#region V62 → V30B
		/// <summary>
		/// 変換元：V62バージョン
		/// </summary>
		/// <param name="source">CDeviceData</param>
		/// <returns>V30B.Device.CDeviceData</returns>
		[System.CLSCompliant(false)]
		public static CDeviceData FromV62(DRADEVIO.bt.psa.v4.DataObjectV62.Device.CDeviceData source)
		{
			// The result starts as a fresh V30B object, so any section not assigned below keeps
			// whatever the CDeviceData constructor gives it.
			CDeviceData deviceData = new CDeviceData();

			// V30B.Device.CDeviceData.AddressのメンバーはCollectionNullエラーを起こしてしまうので
			// 最初に領域確保を全部やっちゃいます。
			deviceData.Address.AbbrCollection = new CAbbrCollection();
			CAbbr abbr = null;
			// Only edited entries cross over. For example, five source abbreviations of which two
			// are Edited give a target collection of two, and the other three are dropped rather
			// than carried as unedited.
			foreach (v4.DataObjectV62.Device.Address.CAbbr oldAbbr in source.Address.AbbrCollection)
			{
				if (oldAbbr.EditFlag == v4.DataObjectV62.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					abbr = CAbbrConvert.V62ToV30B(oldAbbr);
					// The Edited mark is set after conversion, so every added item carries it
					// whatever flag CAbbrConvert leaves on the object it returns.
					abbr.EditFlag = CEnumDefine.EEditFlag.Edited;
					deviceData.Address.AbbrCollection.Add(abbr);
				}
			}
			// The group abbreviations use the same edited-only filter and the same Edited marking
			// as the abbreviations above.
			deviceData.Address.GroupAbbrCollection = new CGroupAbbrCollection();
			CGroupAbbr groupAbbr = null;
			foreach (v4.DataObjectV62.Device.Address.CGroupAbbr oldGroupAbbr in source.Address.GroupAbbrCollection)
			{
				if (oldGroupAbbr.EditFlag == v4.DataObjectV62.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					groupAbbr = CGroupAbbrConvert.V62ToV30B(oldGroupAbbr);
					groupAbbr.EditFlag = CEnumDefine.EEditFlag.Edited;
					deviceData.Address.GroupAbbrCollection.Add(groupAbbr);
				}
			}
			CProgramKey programKey = null;
			deviceData.Address.ProgramKeyCollection = new CProgramKeyCollection();
			// The program keys use the same filter. Each target collection is replaced before its
			// loop, so an empty source collection still leaves an empty, non-null target
			// collection.
			foreach (v4.DataObjectV62.Device.Address.CProgramKey oldProgramKey in source.Address.ProgramKeyCollection)
			{
				if (oldProgramKey.EditFlag == v4.DataObjectV62.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					programKey = CProgramKeyConvert.V62ToV30B(oldProgramKey);
					programKey.EditFlag = CEnumDefine.EEditFlag.Edited;
					deviceData.Address.ProgramKeyCollection.Add(programKey);
				}
			}

			// The converter receives the source IP-filter support flag along with the source
			// settings. The next line stores that same flag in the target's support-function info.
			deviceData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV62(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
			deviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
			// This must stay after the assignment above, because it writes into the object
			// CAuthConvert just returned. Placed earlier, it would mark the object that is then
			// replaced.
			deviceData.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.Edited;

			// V30Bで無いアイテム
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
			// These card and biometric fields are copied whatever the authentication method is.
			// The branches below add only the method-specific details.
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

			// This boolean is copied separately from the PrinterJobStoreMode value assigned
			// earlier, so both source fields reach the target.
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

			// DeviceAuthMethodが生体(BiometricAuth)だったら、bioの値をコピー
			if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.DeviceAuthMethod.Equals("BiometricAuth"))
			{
				// The test above reads the target's DeviceAuthMethod, which was just copied from
				// the source, so that copy must stay before it. The value must be non-null,
				// because Equals is called on it. Any method other than the two exact strings
				// leaves the attribute details at their defaults.
				CBiometricAuthSetting bio = deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
				bio.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
				// AlarmSound is the only value in this branch not already assigned unconditionally
				// above. The other three lines write the same source values again.
				bio.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
				bio.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
				bio.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			}
			// DeviceAuthMethodが認証カード(CardAuth)だったら、cardの値をコピー
			else if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.DeviceAuthMethod.Equals("CardAuth"))
			{
				CAuthDeviceSetting authDeviceSetting =
					deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
				// The case labels are exact, case-sensitive matches on the card type copied
				// earlier. An unmatched type falls through the switch and copies no card attribute
				// settings.
				string authMethod = authDeviceSetting.CardAuthSetting.CardType;
				switch (authMethod)
				{
					case "Ssfc":
						// The Ssfc settings are written in place on the target's existing Ssfc
						// object, not on a replacement.
						CSsfc ssfc =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
						ssfc.RoomNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
						ssfc.FloorNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
						ssfc.BuildingrNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
						ssfc.AreaNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
						ssfc.SecurityLevel =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

						// v4→v3の受け渡しでリストにどうのこうのとかそんなの
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count != 0)
						{
							// リストをコピー
							for (int i = 0;
								i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count;
								i++)
							{
								// Each source code is put into a new CDiscriminationCodeinf, and
								// the result of Copy() is what gets appended. For example, a
								// source list of three codes appends three entries, in the same
								// order.
								CDiscriminationCodeinf discriminationCodeinf = new CDiscriminationCodeinf();
								// リストの内容をコピー
								discriminationCodeinf.DiscriminationCode =
									source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
								ssfc.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
							}
						}
						else
						{
							// When the source list is empty, exactly ten entries (i from 0 through
							// 9) are appended instead, each holding the fixed code string on the
							// next line. Both paths append to the list the fresh target already
							// holds.
							for (int i = 0;
								i <= 9;
								i++)
							{
								CDiscriminationCodeinf discriminationCodeinf = new CDiscriminationCodeinf();
								discriminationCodeinf.DiscriminationCode = "00000000000000000000";
								ssfc.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
							}
						}
						// CompanyCode is copied after the list in both list paths.
						ssfc.CompanyCode =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
						break;
					// For Legic, only the ID stamp and PID length are carried over.
					case "LegicPid":
						CLegicPid legicPid =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
						legicPid.IdStamp =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
						legicPid.PidLength =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
						break;
					// For Mifare, both keys, the block number and the key number are copied as
					// they are from the source.
					case "MifarePid":
						CMifarePid mifarePid =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
						mifarePid.MifareKey1 =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
						mifarePid.MifareKey2 =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
						mifarePid.BlockNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
						mifarePid.KeyNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
						break;
					// For HID iClass, the ID block number, byte address and length are copied.
					case "HidIClass":
						CHidIClass hidiClass =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
						hidiClass.IdBlockNumber =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
						hidiClass.IdByteAddress =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
						hidiClass.IdLength =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
						break;
				}
			}

			// ユーザー情報
			deviceData.Authentication.UserCollection = new CUserInfoCollection();
			CUserInfo user = null;
			// Users use the same edited-only filter, so unedited users are absent from the result
			// rather than present and unedited.
			foreach (v4.DataObjectV62.Device.UserAuth.CUserInfo oldUser in source.Authentication.UserCollection)
			{
				if (oldUser.EditFlag == v4.DataObjectV62.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					user = CUserConvert.V62ToV30B(oldUser);
					user.EditFlag = CEnumDefine.EEditFlag.Edited;
					// Every converted user is also flagged with ThreeWayFunctionSetting, matching
					// the flag set on the authentication section before returning.
					user.ThreeWayFunctionSetting = true;
					deviceData.Authentication.UserCollection.Add(user);
				}
			}

			// カード認証情報
			deviceData.Authentication.TrackCollection = new CTrackInfoCollection();
			CTrackInfo track = null;
			// Tracks are filtered, converted and flagged exactly like users.
			foreach (v4.DataObjectV62.Device.UserAuth.CTrackInfo oldTrack in source.Authentication.TrackCollection)
			{
				if (oldTrack.EditFlag == v4.DataObjectV62.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					track = CTrackConvert.V62ToV30B(oldTrack);
					track.EditFlag = CEnumDefine.EEditFlag.Edited;
					track.ThreeWayFunctionSetting = true;
					deviceData.Authentication.TrackCollection.Add(track);
				}
			}

			// The licence reference settings are converted as a whole, with no EditFlag filter or
			// marking here.
			deviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V62ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

			// This flag is set only after all user and track entries have been added. It is set on
			// every call, whatever the source holds.
			deviceData.Authentication.ThreeWayFunctionSetting = true;

			// The caller receives a new object. The source is only read, apart from what the
			// per-item converters might do with the items passed to them.
			return deviceData;
		}
		#endregion

		#region V66 → V30B
		/// <summary>
		/// 変換元：V66バージョン
		/// </summary>
		/// <param name="source">CDeviceData</param>
		/// <returns>V30B.Device.CDeviceData</returns>
		[System.CLSCompliant(false)]
		public static CDeviceData FromV66(DRADEVIO.bt.psa.v4.DataObjectV66.Device.CDeviceData source)
		{
			// Same sequence as FromV62, but every per-item and settings conversion calls the V66
			// overload. A change to one method usually needs the same change in the other.
			CDeviceData deviceData = new CDeviceData();

			// V30B.Device.CDeviceData.AddressのメンバーはCollectionNullエラーを起こしてしまうので
			// 最初に領域確保を全部やっちゃいます。
			deviceData.Address.AbbrCollection = new CAbbrCollection();
			CAbbr abbr = null;
			// Only V66 items flagged Edited are converted. The rest are dropped from the result.
			foreach (v4.DataObjectV66.Device.Address.CAbbr oldAbbr in source.Address.AbbrCollection)
			{
				if (oldAbbr.EditFlag == v4.DataObjectV66.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					abbr = CAbbrConvert.V66ToV30B(oldAbbr);
					// The Edited mark is set after CAbbrConvert.V66ToV30B returns, so it does not
					// depend on that converter.
					abbr.EditFlag = CEnumDefine.EEditFlag.Edited;
					deviceData.Address.AbbrCollection.Add(abbr);
				}
			}
			deviceData.Address.GroupAbbrCollection = new CGroupAbbrCollection();
			CGroupAbbr groupAbbr = null;
			// The group abbreviations use the same filter and marking.
			foreach (v4.DataObjectV66.Device.Address.CGroupAbbr oldGroupAbbr in source.Address.GroupAbbrCollection)
			{
				if (oldGroupAbbr.EditFlag == v4.DataObjectV66.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					groupAbbr = CGroupAbbrConvert.V66ToV30B(oldGroupAbbr);
					groupAbbr.EditFlag = CEnumDefine.EEditFlag.Edited;
					deviceData.Address.GroupAbbrCollection.Add(groupAbbr);
				}
			}
			CProgramKey programKey = null;
			deviceData.Address.ProgramKeyCollection = new CProgramKeyCollection();
			// Program keys also get a new collection before the loop, so an empty source yields an
			// empty target collection.
			foreach (v4.DataObjectV66.Device.Address.CProgramKey oldProgramKey in source.Address.ProgramKeyCollection)
			{
				if (oldProgramKey.EditFlag == v4.DataObjectV66.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					programKey = CProgramKeyConvert.V66ToV30B(oldProgramKey);
					programKey.EditFlag = CEnumDefine.EEditFlag.Edited;
					deviceData.Address.ProgramKeyCollection.Add(programKey);
				}
			}

			// ConvertItemFromV66 also gets the source IP-filter support flag, which the next line
			// copies into the target too.
			deviceData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV66(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
			deviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
			// This must follow the assignment above, since it marks the object just returned by
			// the converter.
			deviceData.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.Edited;

			// V30Bで無いアイテム
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
			// Copied regardless of authentication method, as in FromV62.
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

			deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

			// DeviceAuthMethodが生体(BiometricAuth)だったら、bioの値をコピー
			if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.DeviceAuthMethod.Equals("BiometricAuth"))
			{
				// This branch depends on DeviceAuthMethod having been copied above. It adds
				// AlarmSound and rewrites three values already set.
				CBiometricAuthSetting bio = deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
				bio.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
				bio.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
				bio.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
				bio.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			}
			// DeviceAuthMethodが認証カード(CardAuth)だったら、cardの値をコピー
			else if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.DeviceAuthMethod.Equals("CardAuth"))
			{
				CAuthDeviceSetting authDeviceSetting =
					deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
				// Exact, case-sensitive match on the copied card type. Other values copy no
				// attribute details.
				string authMethod = authDeviceSetting.CardAuthSetting.CardType;
				switch (authMethod)
				{
					case "Ssfc":
						// The target's existing Ssfc object is modified in place.
						CSsfc ssfc =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
						ssfc.RoomNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
						ssfc.FloorNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
						ssfc.BuildingrNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
						ssfc.AreaNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
						ssfc.SecurityLevel =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

						// v4→v3の受け渡しでリストにどうのこうのとかそんなの
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count != 0)
						{
							// リストをコピー
							for (int i = 0;
								i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count;
								i++)
							{
								// A non-empty source list is copied entry by entry through Copy(),
								// keeping the source count and order.
								CDiscriminationCodeinf discriminationCodeinf = new CDiscriminationCodeinf();
								// リストの内容をコピー
								discriminationCodeinf.DiscriminationCode =
									source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
								ssfc.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
							}
						}
						else
						{
							// An empty source list produces ten default entries (i from 0 to 9)
							// with the fixed code string below.
							for (int i = 0;
								i <= 9;
								i++)
							{
								CDiscriminationCodeinf discriminationCodeinf = new CDiscriminationCodeinf();
								discriminationCodeinf.DiscriminationCode = "00000000000000000000";
								ssfc.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
							}
						}
						// CompanyCode is copied after the list on both paths.
						ssfc.CompanyCode =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
						break;
					case "LegicPid":
						// Legic copies the ID stamp and PID length.
						CLegicPid legicPid =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
						legicPid.IdStamp =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
						legicPid.PidLength =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
						break;
					case "MifarePid":
						// Mifare copies both keys, the block number and the key number.
						CMifarePid mifarePid =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
						mifarePid.MifareKey1 =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
						mifarePid.MifareKey2 =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
						mifarePid.BlockNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
						mifarePid.KeyNo =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
						break;
					case "HidIClass":
						// HID iClass copies the ID block number, byte address and length.
						CHidIClass hidiClass =
							authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
						hidiClass.IdBlockNumber =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
						hidiClass.IdByteAddress =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
						hidiClass.IdLength =
							source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
						break;
				}
			}

			// ユーザー情報
			deviceData.Authentication.UserCollection = new CUserInfoCollection();
			CUserInfo user = null;
			// Only V66 users flagged Edited are converted, marked Edited and flagged
			// ThreeWayFunctionSetting.
			foreach (v4.DataObjectV66.Device.UserAuth.CUserInfo oldUser in source.Authentication.UserCollection)
			{
				if (oldUser.EditFlag == v4.DataObjectV66.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					user = CUserConvert.V66ToV30B(oldUser);
					user.EditFlag = CEnumDefine.EEditFlag.Edited;
					user.ThreeWayFunctionSetting = true;
					deviceData.Authentication.UserCollection.Add(user);
				}
			}

			// カード認証情報
			deviceData.Authentication.TrackCollection = new CTrackInfoCollection();
			CTrackInfo track = null;
			// Tracks follow the same edited-only filter and flagging as users.
			foreach (v4.DataObjectV66.Device.UserAuth.CTrackInfo oldTrack in source.Authentication.TrackCollection)
			{
				if (oldTrack.EditFlag == v4.DataObjectV66.Device.Common.CEnumDefine.EEditFlag.Edited)
				{
					track = CTrackConvert.V66ToV30B(oldTrack);
					track.EditFlag = CEnumDefine.EEditFlag.Edited;
					track.ThreeWayFunctionSetting = true;
					deviceData.Authentication.TrackCollection.Add(track);
				}
			}

			// The licence reference settings go through the V66 converter unfiltered.
			deviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V66ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

			// The authentication section is flagged on every call, after both collections are
			// filled.
			deviceData.Authentication.ThreeWayFunctionSetting = true;

			return deviceData;
		}
		#endregion
	}
}
