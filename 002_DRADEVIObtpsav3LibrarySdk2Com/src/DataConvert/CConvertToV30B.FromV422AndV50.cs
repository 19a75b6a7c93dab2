/*
 * Builds a new Ver3.0B device-data object from either a Ver4.22 or a Ver5.0 device-data object,
 * using two static methods of the partial CConvertToV30B class. Each method starts with a fresh
 * destination. It then walks the source's address book, group address book, program keys, users
 * and tracks, and keeps only entries whose edit flag is UpdateDelete. Each kept entry passes
 * through its own converter, and its Ver3.0B edit flag is then forced to UpdateDelete. The
 * authentication setting and the reference-licence setting are replaced by their converters'
 * results, and the authentication-device settings are copied field by field, with the card
 * attribute group picked by the card type. FromV50 also sets the three-way function flag on every
 * kept user and track and on the authentication data.
 */
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	public partial class CConvertToV30B
	{
		// ========================================================================
		// ４２２ｆ１以降対応
		// ========================================================================
		/// <summary>
		/// Ver4.22までのデータからVer3.0Bデータへの変換
		/// </summary>
		/// <param name="source">変換元の設備情報</param>
		/// <returns>変換結果</returns>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV422(DRADEVIO.bt.psa.v4.DataObjectV422.Device.CDeviceData source)
		{

			#region 初期化
			//設備情報格納変数の初期化
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData destination = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

			//アドレス帳の初期化
			destination.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
			//グループアドレス帳の初期化
			destination.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
			//プログラムキーの初期化
			destination.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
			#endregion

			#region アドレス帳の格納
			//アドレス帳格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr Abbr = null;
			//全てのアドレス帳の取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CAbbr dataAbbr in source.Address.AbbrCollection)
			{
				// Only source entries flagged UpdateDelete are carried over, and entries with any
				// other flag are dropped. A source collection that is empty, or that has no such
				// entries, leaves the destination collection created above empty.
				if (dataAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					// The converter builds the Ver3.0B entry, and the next line overwrites its
					// edit flag, so whatever flag the converter set does not survive.
					Abbr = CAbbrConvert.v422ToV30B(dataAbbr);
					// 編集フラグは固定値を格納する
					Abbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Address.AbbrCollection.Add(Abbr);
				}
			}
			#endregion

			#region グループアドレス帳の格納
			//グループアドレス帳格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr GroupAbbr = null;
			//全てのグループアドレスの取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CGroupAbbr dataGroupAbbr in source.Address.GroupAbbrCollection)
			{
				// Group entries follow the same filter, convert, reflag and add pattern as the
				// address book, using the group converter.
				if (dataGroupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					GroupAbbr = CGroupAbbrConvert.v422ToV30B(dataGroupAbbr);
					// 編集フラグは固定値を格納する
					GroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Address.GroupAbbrCollection.Add(GroupAbbr);
				}
			}
			#endregion

			#region プログラムキーの格納
			//プログラムキー格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey programKey = null;
			//全てのプログラムキーの取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.Address.CProgramKey dataProgramKey in source.Address.ProgramKeyCollection)
			{
				// Program keys follow the same pattern: only UpdateDelete entries are converted,
				// reflagged and added.
				if (dataProgramKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					programKey = CProgramKeyConvert.v422ToV30B(dataProgramKey);
					// 編集フラグは固定値を格納する
					programKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Address.ProgramKeyCollection.Add(programKey);
				}
			}
			#endregion

			#region 認証
			// This line replaces the destination's AuthSetting object with the converter's result.
			// That is why the edit flag is set only further down: a flag set before this line
			// would mark an object that is then discarded.
			destination.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV422(source.Authentication.AuthSetting);
			#endregion
			// PrinterJobStoreMode is copied straight from the source's device-admin settings. It
			// does not go through the authentication converter.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;


			// 認証設定の編集フラグは固定値を格納する
			destination.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;

			#region 認証デバイス設定
			// The branch below tests this copied value, so the branch follows the source's
			// authentication method.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

			//カード認証設定
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
			// CardType2 and CardActionSetting are copied whatever the method is. Only the
			// per-card-type attribute groups further down depend on it.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

			//生体認証設定
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
			// These biometric fields are copied for every method. AlarmSound is the one biometric
			// field that is set only inside the BiometricAuth branch.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

			//プリンタジョブ状態表示（認証IO設定）
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
				source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
			// The method is compared against fixed strings. A value matching neither BiometricAuth
			// nor CardAuth skips both branches, so AlarmSound and all card attributes keep
			// whatever the new destination object holds.
			if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
			{
				// BioActionSetting, SecurityLevel and BiometricAuthDeviceType were already copied
				// above, so these assignments give the same values. AlarmSound is the only field
				// this branch adds.
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			}
			else if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
			{
				// The switch reads the card type already copied into the destination, and only the
				// attribute group for that type is carried. An unlisted or unmatched type copies
				// no attributes, and the groups for the other types are never touched.
				switch (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
				{
					case "Ssfc":
						// For Ssfc, the room, floor, building, area and security-level values are
						// copied one by one, under the property names as they stand.
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
						// When the source list is empty, the destination receives exactly ten
						// entries (count 0 through 9), each holding the same fixed string literal.
						// A non-empty list is copied entry for entry instead, with no padding or
						// trimming to ten.
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
						{
							for (int count = 0; count <= 9; count++)
							{
								DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeinfObj = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
								DiscriminationCodeinfObj.DiscriminationCode = "00000000000000000000";
								// Copy() is added each pass, so every list slot gets its own
								// instance. Entries are appended to whatever the destination list
								// already holds, and nothing here clears it.
								destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinfObj.Copy());
							}
						}
						else
						{
							// The bound count <= Count - 1 visits each index once; a list of 3
							// gives indexes 0, 1 and 2. Only DiscriminationCode is taken from each
							// source entry into a fresh Ver3.0B object.
							for (int count = 0; count <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; count++)
							{
								DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeinfObj = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
								DiscriminationCodeinfObj.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[count].DiscriminationCode;
								destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinfObj.Copy());
							}
						}
						// CompanyCode is copied after the list in both the empty and non-empty
						// cases.
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
						break;
					// LegicPid carries only its ID stamp and PID length.
					case "LegicPid":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
						break;
					// MifarePid carries both keys plus the block and key numbers.
					case "MifarePid":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
						break;
					// HidIClass carries the ID block number, byte address and length.
					case "HidIClass":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
						break;
				}
			}
			#endregion

			#region ユーザー認証情報の格納
			//ユーザー認証情報格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo UserAuth = null;
			// Unlike the address collections, which are created at the start, the user collection
			// is created here, just before it is filled. An empty or fully filtered source still
			// leaves an empty, non-null collection.
			destination.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
			//すべてのユーザー認証情報の取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CUserInfo src in source.Authentication.UserCollection)
			{
				// Users pass the same UpdateDelete filter as the address entries. Each one is
				// converted, has its edit flag forced, and is then added.
				if (src.EditFlag ==  DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					UserAuth = CUserConvert.v422ToV30B(src);
					// 編集フラグは固定値を格納する
					UserAuth.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Authentication.UserCollection.Add(UserAuth);
				}
			}
			#endregion

			#region トラック情報の格納
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo TrackInfo = null;
			// The track collection is also created fresh here, so the destination never shares a
			// collection object with the source.
			destination.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
			foreach (DRADEVIO.bt.psa.v4.DataObjectV422.Device.UserAuth.CTrackInfo src in source.Authentication.TrackCollection)
			{
				// Tracks are filtered on UpdateDelete, converted, reflagged and added, in the same
				// way as users.
				if(src.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV422.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					TrackInfo = CTrackConvert.v422ToV30B(src);
					// 編集フラグは固定値を格納する
					TrackInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Authentication.TrackCollection.Add(TrackInfo);
				}
			}
			#endregion

			#region  参照ライセンス
			// The reference-licence setting is replaced as a whole by the converter's result. No
			// edit-flag filter applies to it.
			destination.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v422ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
			#endregion

			// The returned object holds only what was set above. Each collection holds converted
			// UpdateDelete entries, in source order.
			return destination;
		}


		// ========================================================================
		// ５０ｆ１以降対応
		// ========================================================================
		/// <summary>
		/// Ver5.0までのデータからVer3.0Bデータへの変換
		/// </summary>
		/// <param name="source">変換元の設備情報</param>
		/// <returns>変換結果</returns>
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV50(DRADEVIO.bt.psa.v4.DataObjectV50.Device.CDeviceData source)
		{

			#region 初期化
			//設備情報格納変数の初期化
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData destination = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

			//アドレス帳の初期化
			destination.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
			//グループアドレス帳の初期化
			destination.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
			//プログラムキーの初期化
			destination.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
			#endregion

			#region アドレス帳の格納
			//アドレス帳格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr Abbr = null;
			//全てのアドレス帳の取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CAbbr dataAbbr in source.Address.AbbrCollection)
			{
				// The steps mirror FromV422 but use the Ver5.0 source types and converters. Only
				// entries flagged UpdateDelete in the Ver5.0 enum are carried over.
				if (dataAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					// The Ver5.0 address converter builds the entry, and its edit flag is then
					// overwritten with the Ver3.0B UpdateDelete value.
					Abbr = CAbbrConvert.V50ToV30B(dataAbbr);
					// 編集フラグは固定値を格納する
					Abbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Address.AbbrCollection.Add(Abbr);
				}
			}
			#endregion

			#region グループアドレス帳の格納
			//グループアドレス帳格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr GroupAbbr = null;
			//全てのグループアドレスの取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CGroupAbbr dataGroupAbbr in source.Address.GroupAbbrCollection)
			{
				// Group entries follow the same filter, convert, reflag and add pattern.
				if (dataGroupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					GroupAbbr = CGroupAbbrConvert.V50ToV30B(dataGroupAbbr);
					// 編集フラグは固定値を格納する
					GroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Address.GroupAbbrCollection.Add(GroupAbbr);
				}
			}
			#endregion

			#region プログラムキーの格納
			//プログラムキー格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey programKey = null;
			//全てのプログラムキーの取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.Address.CProgramKey dataProgramKey in source.Address.ProgramKeyCollection)
			{
				// Program keys go through the converter named v50ToV30B and are then reflagged and
				// added.
				if (dataProgramKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					programKey = CProgramKeyConvert.v50ToV30B(dataProgramKey);
					// 編集フラグは固定値を格納する
					programKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					destination.Address.ProgramKeyCollection.Add(programKey);
				}
			}
			#endregion

			#region 認証
			// As in FromV422, this replaces the AuthSetting object, so the edit-flag assignment
			// must stay after this line.
			destination.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV50(source.Authentication.AuthSetting);
			#endregion
			// PrinterJobStoreMode is copied directly from the Ver5.0 device-admin settings.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;


			// 認証設定の編集フラグは固定値を格納する
			destination.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;

			#region 認証デバイス設定
			// The branch below tests this copied method value.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

			//カード認証設定
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

			//生体認証設定
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
			// The biometric fields are copied for every method. AlarmSound is copied only in the
			// BiometricAuth branch.
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

			//プリンタジョブ状態表示（認証IO設定）
			destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
				source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
			// A method matching neither fixed string skips both branches, so AlarmSound and the
			// card attributes keep the new object's values.
			if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
			{
				// Of the fields in this branch, only AlarmSound is not already copied above.
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
				destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =
					source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			}
			else if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
			{
				// Only the attribute group matching the copied card type is carried. Any other
				// type value copies no attributes.
				switch (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
				{
					case "Ssfc":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
						// An empty source list yields exactly ten entries holding the same fixed
						// string literal. Otherwise each source entry is copied, so three source
						// entries give three destination entries.
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
						{
							for (int count = 0; count <= 9; count++)
							{
								DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeinfObj = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
								DiscriminationCodeinfObj.DiscriminationCode = "00000000000000000000";
								// Entries are appended to the destination list as it stands, and
								// nothing here clears it first.
								destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinfObj.Copy());
							}
						}
						else
						{
							// The loop visits indexes 0 through Count - 1 and copies only each
							// entry's DiscriminationCode into a new object.
							for (int count = 0; count <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; count++)
							{
								DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeinfObj = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
								DiscriminationCodeinfObj.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[count].DiscriminationCode;
								destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinfObj.Copy());
							}
						}
						// CompanyCode is copied after the list in both the empty and non-empty
						// cases.
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
						break;
					// LegicPid carries the ID stamp and PID length.
					case "LegicPid":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
						break;
					// MifarePid carries both keys plus the block and key numbers.
					case "MifarePid":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
						break;
					// HidIClass carries the ID block number, byte address and length.
					case "HidIClass":
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
						destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
						break;
				}
			}
			#endregion

			#region ユーザー認証情報の格納
			//ユーザー認証情報格納用の変数
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo UserAuth = null;
			// The user collection is created here, so it is non-null even when no source user
			// passes the filter.
			destination.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
			//すべてのユーザー認証情報の取得
			foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CUserInfo src in source.Authentication.UserCollection)
			{
				// Only users flagged UpdateDelete are converted.
				if (src.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					UserAuth = CUserConvert.V50ToV30B(src);
					// 編集フラグは固定値を格納する
					UserAuth.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					// ３ウェイ機能付属対応
					UserAuth.ThreeWayFunctionSetting = true;
					// ThreeWayFunctionSetting is forced to true on every user carried over from
					// Ver5.0 data, whatever the converter set. FromV422 never sets this flag.
					destination.Authentication.UserCollection.Add(UserAuth);
				}
			}
			#endregion

			#region トラック情報の格納
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo TrackInfo = null;
			// The track collection is created fresh, just before it is filled.
			destination.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
			foreach (DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.CTrackInfo src in source.Authentication.TrackCollection)
			{
				// Only tracks flagged UpdateDelete are converted.
				if (src.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV50.Device.Common.CEnumDefine.EEditFlag.UpdateDelete)
				{
					TrackInfo = CTrackConvert.V50ToV30B(src);
					// 編集フラグは固定値を格納する
					TrackInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.UpdateDelete;
					// ３ウェイ機能付属対応
					TrackInfo.ThreeWayFunctionSetting = true;
					// Each carried track also has ThreeWayFunctionSetting forced to true, matching
					// the users.
					destination.Authentication.TrackCollection.Add(TrackInfo);
				}
			}
			#endregion

			#region  参照ライセンス
			// The reference-licence setting is replaced as a whole by the Ver5.0 converter's
			// result, with no edit-flag filter.
			destination.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V50ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
			#endregion
			// ３ウェイ機能付属対応
			destination.Authentication.ThreeWayFunctionSetting = true;

			// Before this return, the authentication data's own ThreeWayFunctionSetting has been
			// set to true as well, alongside the per-user and per-track flags; FromV422 sets none
			// of the three.
			return destination;
		}
	}
}
