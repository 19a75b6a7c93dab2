/*
 * Builds a V30B device-data object from a V71 one for deletion requests. From the address book,
 * user and card-track collections it carries over only entries whose EditFlag is Delete, each
 * converted by its per-type converter and flagged Delete again. It then copies the authentication
 * and device-admin settings and, depending on the chosen authentication method, the biometric
 * fields or the attribute block of the selected card type. It finishes with the licence setting
 * and sets ThreeWayFunctionSetting to true. The method is static and reads only its argument, so
 * nothing is shared between calls.
 */
using System;
using DataObjectV71 = DRADEVIO.bt.psa.v4.DataObjectV71;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	/// <summary>
	/// V4→V3.0B変換処理クラス
	/// </summary>
	public partial class CConvertToV30B
	{
        #region V71
        /// <summary> 変換データ型</summary>
        [CLSCompliant(false)]
        public static DataObjectV30B.Device.CDeviceData FromV71(DRADEVIO.bt.psa.v4.DataObjectV71.Device.CDeviceData source)
		{
            // All later steps assign into nested members of dest (Address, Authentication,
            // DeviceAdminSetting and deeper) without creating them. They therefore need those
            // members to be non-null right after construction; otherwise a NullReferenceException
            // is thrown.
            DataObjectV30B.Device.CDeviceData dest = new DataObjectV30B.Device.CDeviceData();

            #region アドレス帳（短縮宛先）
            // The collection is replaced with an empty one and gets only the source entries
            // flagged Delete, in source order. For example, a source with five abbreviations of
            // which two are Delete yields a destination with exactly those two.
            dest.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // Declared once outside the loop and reassigned on each pass. Each Add receives the
            // new object returned by the converter for that entry.
            DataObjectV30B.Device.Address.CAbbr destAbbrData = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CAbbr sourceAbbrData in source.Address.AbbrCollection)
            {
                // Entries with any other EditFlag value (added, changed or unchanged) are skipped
                // entirely and do not appear in the result.
                if (sourceAbbrData.EditFlag == DataObjectV71.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    destAbbrData = CAbbrConvert.V71ToV30B(sourceAbbrData);
                    // Set after conversion so the destination entry is marked Delete whatever flag
                    // the converter assigned.
                    destAbbrData.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.AbbrCollection.Add(destAbbrData);
                }
            }
            #endregion
            #region アドレス帳（グループ短縮宛先）
            // Same filter-and-convert pattern as the abbreviations above, applied to group entries
            // through CGroupAbbrConvert.
            dest.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DataObjectV30B.Device.Address.CGroupAbbr destGroupAbbrData = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CGroupAbbr sourceGroupAbbrData in source.Address.GroupAbbrCollection)
            {
                // Only group entries flagged Delete pass; every other group entry is dropped.
                if (sourceGroupAbbrData.EditFlag == DataObjectV71.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    destGroupAbbrData = CGroupAbbrConvert.V71ToV30B(sourceGroupAbbrData);
                    destGroupAbbrData.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.GroupAbbrCollection.Add(destGroupAbbrData);
                }
            }
            #endregion
            #region アドレス帳（個別ショートカット）
            // Same pattern again for program keys through CProgramKeyConvert. An empty source
            // collection leaves an empty but non-null destination collection.
            dest.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            DataObjectV30B.Device.Address.CProgramKey destProgramKeyData = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV71.Device.Address.CProgramKey sourceProgramKeyData in source.Address.ProgramKeyCollection)
            {
                if (sourceProgramKeyData.EditFlag == DataObjectV71.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    destProgramKeyData = CProgramKeyConvert.V71ToV30B(sourceProgramKeyData);
                    destProgramKeyData.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.ProgramKeyCollection.Add(destProgramKeyData);
                }
            }
            #endregion
            #region ユーザー認証設定
            // The whole authentication setting is replaced by the converter's result. The source's
            // IP-filter support flag is passed so the converter can take it into account.
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV71(
                source.Authentication.AuthSetting,
                source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);

            // ユーザー認証設定
            dest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // From here the device-admin authentication fields are copied value by value from
            // source to dest.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // Must follow the assignment above: setting EditFlag earlier would be lost when
            // AuthSetting is replaced by the converted object.
            dest.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            // This copy must come before the method check below, because that check reads dest's
            // value, not the source's.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // CardType is copied here, and the switch further down branches on this copied value.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            // These biometric values are copied whatever authentication method is selected. The
            // biometric branch below copies them again and adds AlarmSound, which is set only in
            // that branch.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Equals is called on the copied DeviceAuthMethod, so it must be non-null here. The
            // comparison is case-sensitive. Any value other than "BiometricAuth" or "CardAuth"
            // skips both branches and copies no method-specific attributes.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")) // 生体認証が選択されていたら、生体認証の属性設定項目をv3へ
            {
                // Shorthand for the destination biometric block so the assignments below stay
                // readable.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting bio = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                bio.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is the one biometric field copied only when biometric authentication
                // is selected; IsAlarmSound was already copied above.
                bio.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                bio.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                bio.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) // カード認証が選択されていたら、カード認証の属性設定項目をv3へ
            {
                // Shorthand for the destination authentication-device settings, used to reach the
                // card type and its attribute blocks.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting auth = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // Matching is exact and case-sensitive. A card type with no case here leaves every
                // card attribute block in dest untouched.
                switch (auth.CardAuthSetting.CardType)
                {
                    case "Ssfc": // カードで選択されているのがFeliCaだったら
                        // The FeliCa attribute fields are copied one by one from the matching
                        // source block.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc f = auth.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        f.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        f.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        f.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        f.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        f.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list is replaced by ten placeholder codes: the loop runs
                        // for index 0 through 9 inclusive. Otherwise the source codes are carried
                        // over as they are.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0) // 識別コードが空で渡ってきたら
                        {
                            // The bound is inclusive, so this adds exactly ten entries, each
                            // holding a twenty-character string of zeros.
                            for (int index = 0; index <= 9; index++)
                            {
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf dc30 = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Each placeholder is a fresh instance, so the ten added entries
                                // are separate objects.
                                dc30.DiscriminationCode = "00000000000000000000";
                                // Entries are appended; the destination list is not cleared first.
                                f.DiscriminationCodeList.Add(dc30.Copy());
                            }
                        }
                        else
                        {
                            // The upper bound is Count - 1 inclusive, so each source code is
                            // visited once, in order. For example, Count 3 visits indexes 0, 1 and
                            // 2.
                            for (int index = 0; index <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; index++) // 識別コードを一個ずつv3に収める
                            {
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf dc30 = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Only the DiscriminationCode string is taken from each source
                                // entry; a new destination entry is built around it.
                                dc30.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[index].DiscriminationCode;
                                f.DiscriminationCodeList.Add(dc30.Copy());
                            }
                        }
                        // Copied after the code list in both paths, so the company code is set
                        // whether placeholders or source codes were used.
                        f.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid": // カードで選択されているのがLegicだったら
                        // For Legic, only the ID stamp and PID length are carried over.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid lp30 = auth.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        lp30.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        lp30.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid": // カードで選択されているのがMifareだったら
                        // For Mifare, both keys, the block number and the key number are carried
                        // over.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mp30 = auth.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mp30.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mp30.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mp30.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mp30.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass": // カードで選択されているのがHID iClassだったら
                        // For HID iClass, the ID block number, byte address and length are carried
                        // over.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIclass30 = auth.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hidIclass30.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hidIclass30.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hidIclass30.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;

                    // 拡張機能で登録したカードは拡張の属性値がない場合があるので、null確認してから渡す
                    case "ExtraCardType_120": // MiFare-Eだったら
                        // When the source block is null, nothing is copied and dest's MiFareE
                        // keeps the values it had after construction.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE me30 = auth.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            me30.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            me30.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            me30.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            me30.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            me30.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            me30.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            me30.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            me30.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }
                        break;
                    case "ExtraCardType_121": // HID iClass-Eだったら
                        // Same null guard as above. A missing source HidIClassE leaves the
                        // destination block as constructed.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE ice30 = auth.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            ice30.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            ice30.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            ice30.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            ice30.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            ice30.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }
                        break;
                    case "ExtraCardType_122": // HID SEOS（v3ではHID iClass SEOS）だったら
                        // Same null guard. The source and destination blocks share the name
                        // HidiClassSeos, and the fields map one to one.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos hidiclassseos30 = auth.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                            hidiclassseos30.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            hidiclassseos30.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            hidiclassseos30.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            hidiclassseos30.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            hidiclassseos30.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;
                }
            }

            #region ユーザー認証設定

            // Users follow the same filter as the address book: only entries flagged Delete are
            // converted and added.
            dest.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DataObjectV30B.Device.UserAuth.CUserInfo DestUser = null;
            foreach (DataObjectV71.Device.UserAuth.CUserInfo SourceUser in source.Authentication.UserCollection)
            {
                if (SourceUser.EditFlag == DataObjectV71.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    DestUser = CUserConvert.V71ToV30B(SourceUser);
                    DestUser.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Every carried-over user gets ThreeWayFunctionSetting set to true in addition
                    // to the Delete flag.
                    DestUser.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(DestUser);
                }
            }
            #endregion
            #region ICカード情報変換
            // Card-track entries follow the same Delete-only filter and are converted through
            // CTrackConvert.
            dest.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DataObjectV30B.Device.UserAuth.CTrackInfo destTrack = null;
            foreach (DataObjectV71.Device.UserAuth.CTrackInfo sourceTrack in source.Authentication.TrackCollection)
            {
                if (sourceTrack.EditFlag == DataObjectV71.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    destTrack = CTrackConvert.V71ToV30B(sourceTrack);
                    destTrack.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // As with users, each carried-over track is marked with
                    // ThreeWayFunctionSetting true.
                    destTrack.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(destTrack);
                }
            }
            #endregion

            // The licence setting is converted as a whole with no EditFlag filtering, unlike the
            // collections above.
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V71ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            #endregion

			// Set after all sections, at the top level of Authentication, alongside the per-user
			// and per-track flags set to true in the loops above.
			dest.Authentication.ThreeWayFunctionSetting = true;

            // dest is a new object built in this call.
            return dest;
		}

        #endregion
    }

}
