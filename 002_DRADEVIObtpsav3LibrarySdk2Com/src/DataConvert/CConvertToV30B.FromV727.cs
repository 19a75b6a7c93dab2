/*
 * Builds a new V30B device object from a V727 one, reading but not assigning anything on the
 * source. Address abbreviations, group abbreviations, program keys, users and tracks are copied
 * item by item through per-type converters, but only items whose EditFlag is Flash_Change.
 * Authentication settings and the device-auth fields under PermanentSetting are copied next.
 * DeviceAuthMethod and CardType are then read back from the output to pick which biometric or
 * card-specific attribute block gets copied. Last come the licence-reference conversion and a set
 * of ThreeWayFunctionSetting flags.
 */
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	public partial class CConvertToV30B
	{

		#region V727 --> V30B

		/// <summary>
		/// V727-->V30B 変換.
		/// </summary>
		[CLSCompliant(false)]
		public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV727(DRADEVIO.bt.psa.v4.DataObjectV727.Device.CDeviceData source)
		{


			// The output starts from a freshly constructed object, so any field this method does
			// not assign keeps whatever default the V30B constructor gives it.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData outDevice = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
			// The collection is replaced with an empty one before the loop, so the output holds
			// exactly the converted entries and nothing the constructor may have put there.
			outDevice.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();


			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr wAbbr = null;
			// Entries whose flag is anything other than Flash_Change are dropped. For example,
			// three source abbreviations flagged Flash_Change, none and Flash_Change yield a
			// two-entry output in the same order.
			foreach (DRADEVIO.bt.psa.v4.DataObjectV727.Device.Address.CAbbr wCAbbr in source.Address.AbbrCollection)
			{
				if (wCAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag.Flash_Change)
				{
					wAbbr = CAbbrConvert.V727ToV30B(wCAbbr);
					// The V727 and V30B EEditFlag enums are different types, so the flag is set
					// again on the converted item with the V30B value.
					wAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Flash_Change;
					outDevice.Address.AbbrCollection.Add(wAbbr);
				}
			}

			// Group abbreviations follow the same pattern as abbreviations: fresh collection, keep
			// only Flash_Change items, convert, then re-flag.
			outDevice.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr wGroupAbbr = null;
			foreach (DRADEVIO.bt.psa.v4.DataObjectV727.Device.Address.CGroupAbbr wCGroupAbbr in source.Address.GroupAbbrCollection)
			{
				if (wCGroupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag.Flash_Change)
				{
					wGroupAbbr = CGroupAbbrConvert.V727ToV30B(wCGroupAbbr);
					wGroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Flash_Change;
					outDevice.Address.GroupAbbrCollection.Add(wGroupAbbr);
				}
			}

			// Program keys are filtered and converted the same way as the two address collections
			// above.
			outDevice.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey wProgramKey = null;
			foreach (DRADEVIO.bt.psa.v4.DataObjectV727.Device.Address.CProgramKey wCProgramKey in source.Address.ProgramKeyCollection)
			{
				if (wCProgramKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag.Flash_Change)
				{
					wProgramKey = CProgramKeyConvert.V727ToV30B(wCProgramKey);
					wProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Flash_Change;
					outDevice.Address.ProgramKeyCollection.Add(wProgramKey);
				}
			}

			//	デバイス認証設定間の情報を連携する場合はここに定義.
			outDevice.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV727(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
			//	デバイス認証設定の一部上位で制御する必要があるのでここで再設定する.
			outDevice.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting
				= source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
			// The job-store mode is copied straight across, alongside the IP filter flag assigned
			// just above.
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode =
				source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

			// This must follow the AuthSetting assignment above, because it sets the flag on the
			// object that CAuthConvert returned; placing it earlier would mark an object that is
			// then replaced.
			outDevice.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Flash_Change;
			// DeviceAuthMethod has to be copied before the branch below, because that branch tests
			// the output's value rather than the source's.
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
			// CardType is likewise copied first, since the card switch further down reads it from
			// the output.
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
				= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2
				= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
				source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
			// note:basic information of Biometric setting
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
				source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
			// These biometric fields are copied whatever the auth method, so they are present even
			// when the method is card auth.
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting
				.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				.BiometricAuthSetting.BiometricAuthDeviceType;
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound
				= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel
				= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
			// IsPrinterJobStoreMode is copied separately from the PrinterJobStoreMode value
			// assigned earlier.
			outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source
				.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;


			// note:convert detailed information of Biometric setting
			if (outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
			{
				// With biometric auth, the same three fields copied unconditionally above are
				// assigned again here, and AlarmSound is added; AlarmSound is copied only in this
				// branch.
				var outBiometricAuthSetting =
					outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
				outBiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting
					.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
				outBiometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
					.BiometricAuthSetting.AlarmSound;
				outBiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting
					.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
				outBiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting
					.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
			}
			else if (outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals(
				"CardAuth"))
			{
				// The alias points at the output's own settings object, so writes through it
				// change outDevice directly.
				var outAuthDeviceSetting =
					outDevice.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
				// The value switched on was copied from the source above, so the case taken
				// matches the source card type; a type with no case copies no attribute block.
				var cardType = outAuthDeviceSetting.CardAuthSetting.CardType;
				switch (cardType)
				{
					case "Ssfc":
						// Unlike the ExtraCardType cases, this case does not check the source Ssfc
						// block for null, so that block must exist whenever CardType is Ssfc.
						var outSsfc = outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
						outSsfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
						outSsfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
						outSsfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
						outSsfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
						outSsfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
						// When the source list is empty, default entries are added in its place;
						// otherwise each source code is copied in order.
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting
								.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
						// case N/A should set default value for Ssfc
						{
							// The bounds 0 to 9 inclusive run ten times, so exactly ten default
							// entries are appended.
							for (int i = 0; i <= 9; i++)
							{
								// Each pass builds a new item, so the ten appended entries are not
								// one shared instance.
								var outdiscriciInf = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent
									.Parameter.CDiscriminationCodeinf();
								
								// Only DiscriminationCode is set on the default entry; the item's
								// other members keep their constructor values.
								outdiscriciInf.DiscriminationCode = "00000000000000000000";
								// The list is appended to rather than replaced, so any entries it
								// already held from construction stay ahead of these.
								outSsfc.DiscriminationCodeList.Add(outdiscriciInf.Copy());
							}
						}
						else
						{
							// The upper bound is Count - 1 inclusive, which visits every index.
							// For a Count of 3, the loop copies indices 0, 1 and 2 in that order.
							for (int i = 0;
							     i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting
								     .CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1;
							     i++)
							{
								// Only DiscriminationCode is carried over from each source entry
								// into a new V30B item.
								var outdiscriciInf = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent
									.Parameter.CDiscriminationCodeinf();
								
								outdiscriciInf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting
									.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc
									.DiscriminationCodeList[i].DiscriminationCode;
								outSsfc.DiscriminationCodeList.Add(outdiscriciInf.Copy());
							}
						}

						// CompanyCode is copied after the list whichever path the list took.
						outSsfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
						break;
					// For LegicPid, only IdStamp and PidLength are carried over.
					case "LegicPid":
						var outLegicPid =
							outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
						outLegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
						outLegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
						break;
					// For MifarePid, the two keys, the block number and the key number are copied
					// field by field.
					case "MifarePid":
						var outMifarePid =
							outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
						outMifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
						outMifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
						outMifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
						outMifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
						break;
					// For HidIClass, the ID block number, byte address and length are carried
					// across.
					case "HidIClass":
						var outHidIClass =
							outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
						outHidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
						outHidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
						outHidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
						break;
					// A null MiFareE block in the source ends the case at once, leaving the output
					// block as constructed.
					case "ExtraCardType_120": // note: G2(MiFare) setting. V4 => V3
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting
							.CardAuthAttributeSetting.MiFareE == null) break;
						var outG2MiFare = 
							outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
						// Eight MiFareE fields are copied one to one, from the keys down to
						// Length.
						outG2MiFare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
						outG2MiFare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
						outG2MiFare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
						outG2MiFare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
						outG2MiFare.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
						outG2MiFare.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
						outG2MiFare.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
						outG2MiFare.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
						break;
					// A null HidIClassE block in the source skips this case, leaving the output
					// block untouched.
					case "ExtraCardType_121": // note: G2(HID iClass) setting. V4 => V3
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting
							.CardAuthAttributeSetting
							.HidIClassE == null) break;
						var outG2HidIClass =
							outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
						// The five slice, format, extension and PACS length fields are copied one
						// to one.
						outG2HidIClass.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
						outG2HidIClass.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
						outG2HidIClass.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
						outG2HidIClass.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
						outG2HidIClass.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
						break;
					// A null HidiClassSeos block in the source skips this case, the same way as
					// the two ExtraCardType cases above.
					case "ExtraCardType_122": // note: HID iClass Seos setting. V4 => V3
						if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting
							.CardAuthAttributeSetting
							.HidiClassSeos == null) break;
						var outHidiClassSeos =
							outAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
						// The same five fields as the HidIClassE case are copied, here for the
						// Seos block.
						outHidiClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
						outHidiClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
							.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
						outHidiClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
						outHidiClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
						outHidiClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting
							.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
						break;
				}
			}

			// Users are filtered and converted in the same Flash_Change pattern as the address
			// collections.
			outDevice.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo wUser = null;
			foreach (DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CUserInfo wCUser in source.Authentication.UserCollection)
			{
				if (wCUser.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag.Flash_Change)
				{
					wUser = CUserConvert.V727ToV30B(wCUser);
					wUser.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Flash_Change;
					// Each kept user also gets ThreeWayFunctionSetting set to true, matching the
					// flag set on Authentication below.
					wUser.ThreeWayFunctionSetting = true;
					outDevice.Authentication.UserCollection.Add(wUser);
				}
			}

			// Tracks are filtered and converted like users, and each kept track is also flagged
			// with ThreeWayFunctionSetting.
			outDevice.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();

			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo wTrack = null;
			foreach (DRADEVIO.bt.psa.v4.DataObjectV727.Device.UserAuth.CTrackInfo wCTrack in source.Authentication.TrackCollection)
			{
				if (wCTrack.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV727.Device.Common.CEnumDefine.EEditFlag.Flash_Change)
				{
					wTrack = CTrackConvert.V727ToV30B(wCTrack);
					wTrack.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Flash_Change;
					wTrack.ThreeWayFunctionSetting = true;
					outDevice.Authentication.TrackCollection.Add(wTrack);
				}
			}



			// The licence-reference setting is converted whatever the auth method or card type,
			// with no EditFlag filter.
			outDevice.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V727ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

			// This flag sits on the whole Authentication object, apart from the per-user and
			// per-track flags set in the loops.
			outDevice.Authentication.ThreeWayFunctionSetting = true;//デフォルト文言を出力するため


			// The result is a new object; this method only reads source, so callers can keep using
			// the V727 data afterwards.
			return outDevice;


		}

		#endregion V727 --> V30B
	}
}
