/*
 * Builds a new v30B device-settings object from a v716 one. The first part copies address entries,
 * address groups, program keys, users and auth cards. Only source items whose EditFlag is change
 * are copied, each through its own per-item converter, and every result is stamped change.
 * Authentication settings go through CAuthConvert, and the auth-device fields are assigned one by
 * one. Then DeviceAuthMethod and CardType are read back from the target to pick which card or
 * biometric parameters to copy. Those values must be assigned before the branch reads them, so the
 * order of the steps matters. The licence setting is converted last, and the whole authentication
 * block is flagged for three-way function setting.
 */
using System;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address;
using CEnumDefine_V716 = DRADEVIO.bt.psa.v4.DataObjectV716.Device.Common.CEnumDefine;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// バージョンConvert
    /// </summary>
    public partial class CConvertToV30B
    {
        #region 機器設定情報 v716 → v30B

        /// <summary>
        /// バージョンアップ機器設定FromV716
        /// </summary>
        /// <param name="source">機器設定情報v716</param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV716(DRADEVIO.bt.psa.v4.DataObjectV716.Device.CDeviceData source)
        {
            // The code below assigns into devConf.Address, devConf.Authentication and
            // devConf.DeviceAdminSetting without creating them, so it relies on this constructor
            // populating those sub-objects.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData devConf = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            // 短縮宛先
            devConf.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();

            // Holds the most recently converted entry. It is reassigned on every accepted
            // iteration, and only the collection keeps each result.
            DataObjectV30B.Device.Address.CAbbr Address = null;
            // Only edited entries are carried over, and they keep source order. For example,
            // source entries flagged change, another flag, change produce a target collection of
            // two entries. The target is therefore a list of edits, not a full copy of the address
            // book.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                // 宛先情報のEditFlagが「変更」以外の場合は変換しない
                if (item.EditFlag != CEnumDefine_V716.EEditFlag.change)
                {
                    continue;
                }

                Address = CAbbrConvert.V716ToV30B(item);
                // The flag is forced to change after conversion, so the target entry is marked
                // change whatever the converter set.
                Address.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.change;    // そのまま引き継ぎ

                devConf.Address.AbbrCollection.Add(Address);
            }

            // 短縮宛先グループ
            devConf.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();

            // Same filter-convert-flag pattern as the address entries, applied to address groups.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr GroupAbbr = null;
            // Groups with any EditFlag other than change are dropped entirely rather than
            // converted.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                // 短縮宛先グループ情報のEditFlagが「変更」以外の場合は変換しない
                if (item.EditFlag != CEnumDefine_V716.EEditFlag.change)
                {
                    continue;
                }

                GroupAbbr = CGroupAbbrConvert.V716ToV30B(item);
                GroupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.change;    // そのまま引き継ぎ

                devConf.Address.GroupAbbrCollection.Add(GroupAbbr);
            }

            // 短縮キー
            devConf.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();

            // Same filter-convert-flag pattern again, this time for program keys.
            DataObjectV30B.Device.Address.CProgramKey programKey = null;
            // As with the other collections, only program keys flagged change reach the target, in
            // source order.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV716.Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                // 短縮キー情報のEditFlagが「変更」以外の場合は変換しない
                if (item.EditFlag != CEnumDefine_V716.EEditFlag.change)
                {
                    continue;
                }

                programKey = CProgramKeyConvert.V716ToV30B(item);
                programKey.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.change;    // そのまま引き継ぎ

                devConf.Address.ProgramKeyCollection.Add(programKey);
            }

            #region SSSD対応

            // SSSD対応
            devConf.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV716(source.Authentication.AuthSetting
                                                                            , source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The IP filter flag was already passed to the converter from the source. It is also
            // copied here so the target's own support-function data matches what the conversion
            // used.
            devConf.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // PrinterJobStoreMode is copied directly, with no conversion between the two versions.
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            
            // The converted auth setting is always marked change, which requires CAuthConvert to
            // return a non-null object.
            devConf.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.change;

            //機器認証の設定
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            //カード
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // The second card type is copied alongside the first. Only CardType is inspected by
            // the switch below.
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            // Card action settings are assigned as-is from the source.
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            //生体認証
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            // These biometric fields are copied no matter which auth method is active. The branch
            // below repeats some of them when the method is biometric.
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            // IsAlarmSound is copied here unconditionally. The separate AlarmSound field is copied
            // only in the biometric branch.
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            // Biometric security level, copied unconditionally like the other biometric fields
            // above.
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            //プリントジョブの保存
            devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //パラメーター各項目の
            if (devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")) //生体認証は設定がBとは異なるものがある。
            {
                // Reached only when the DeviceAuthMethod copied above equals the exact string
                // BiometricAuth. AlarmSound is set only here. The other three fields repeat the
                // assignments made above, so their values do not change.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometricauthsetting
                    = devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // The same value as the unconditional assignment above.
                biometricauthsetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound exists only in this branch. For other auth methods the target keeps
                // whatever value it was constructed with.
                biometricauthsetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                biometricauthsetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                biometricauthsetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) //カード認証
            {
                // Reached when the method equals CardAuth. Any other method copies no card or
                // biometric parameters beyond the fields assigned above.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authdevicesetting
                    = devConf.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // CardType is read from the target, so it depends on the CardType assignment made
                // earlier in this method.
                string cardtype = authdevicesetting.CardAuthSetting.CardType;
                // Exact string matching selects which attribute block to copy. An unmatched value,
                // including null, falls to default and copies nothing.
                switch (cardtype)
                {
                    // The target's Ssfc object is taken from the new devConf and filled field by
                    // field, so it must already exist there.
                    case "Ssfc":
                        // Each Ssfc field is assigned individually from the source's Ssfc object.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        // BuildingrNo is the property name on both the source and target types.
                        ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list is replaced by placeholder entries rather than left
                        // empty.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // The bounds 0 to 9 inclusive give exactly ten entries.
                            for (int i = 0; i <= 9; i++)
                            {
                                // A fresh object is created on each pass and then added as a copy.
                                CDiscriminationCodeinf discoinf = new CDiscriminationCodeinf();
                                // Every placeholder gets the same twenty-character all-zero code.
                                discoinf.DiscriminationCode = "00000000000000000000";
                                // Entries are appended to whatever the target list already holds.
                                // Nothing here clears it first.
                                ssfc.DiscriminationCodeList.Add(discoinf.Copy());
                            }
                        }
                        else
                        {
                            // The loop runs from 0 to Count - 1, one target entry per source code
                            // in order. For example, three source codes give three entries, with
                            // no padding up to ten as in the empty case.
                            for (int j = 0; j <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; j++)
                            {
                                // A new entry is built per code, so only DiscriminationCode is
                                // carried over from each source item.
                                CDiscriminationCodeinf discoinf = new CDiscriminationCodeinf();
                                discoinf.DiscriminationCode
                                    = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[j].DiscriminationCode;
                                // The copy is added in the same way as in the empty-list path.
                                ssfc.DiscriminationCodeList.Add(discoinf.Copy());
                            }
                        }
                        // CompanyCode is set after the list on both paths.
                        ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        // Leaving the switch skips every other card type's attributes.
                        break;
                    // LegicPid copies only its two fields.
                    case "LegicPid":
                        // The target LegicPid object is obtained from devConf and filled in place.
                        CLegicPid legicpid = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legicpid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        // PID length, copied after the ID stamp.
                        legicpid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    // MifarePid copies two keys plus the block and key numbers.
                    case "MifarePid":
                        // The target MifarePid object is obtained from devConf and filled in
                        // place.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid miFarePid = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        miFarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        miFarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        // Block and key numbers are assigned after the two keys.
                        miFarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        miFarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    // HidIClass copies block number, byte address and ID length.
                    case "HidIClass":
                        // The target HidIClass object is obtained from devConf and filled in
                        // place.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidiclass = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hidiclass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hidiclass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        // ID length, the last of the three HidIClass fields.
                        hidiclass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    // This extra card type uses the MiFareE attribute block.
                    case "ExtraCardType_120":
                        {
                            // When the source has no MiFareE block, the case exits and the
                            // target's MiFareE keeps its constructed values.
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE == null)
                                break;
                            // Filled in place on the target, field by field from the source.
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE miFareE = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            miFareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            miFareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            miFareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            miFareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            miFareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            // ID format and the extension flags are carried over next.
                            miFareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            miFareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            // Length is the last of the MiFareE fields copied.
                            miFareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }
                        // Exits the switch after the MiFareE copy.
                        break;
                    // This extra card type uses the HidIClassE attribute block.
                    case "ExtraCardType_121":
                        {
                            // A null source HidIClassE skips the copy, leaving the target block
                            // untouched.
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE == null)
                                break;
                            // The target HidIClassE object is filled in place.
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE hidIClassE = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            hidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            hidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            hidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            // PACS and slice lengths are in bits, like the slice offset above.
                            hidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            hidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }
                        // Exits the switch after the HidIClassE copy.
                        break;
                    // This case has the same shape as ExtraCardType_121, but uses the
                    // HidiClassSeos block.
                    case "ExtraCardType_122":
                        // HidiClassSeos 対応
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos == null)
                            break;
                        // Reached only when the source block is non-null. Its five fields mirror
                        // the HidIClassE copy.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos hidiClassSeos = authdevicesetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                        hidiClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                        hidiClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                        hidiClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                        hidiClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                        // Slice length in bits, the last HidiClassSeos field.
                        hidiClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        // Exits the switch after the HidiClassSeos copy.
                        break;
                    // Any card type not listed above copies no attribute block.
                    default:
                        // The default case does nothing before leaving the switch.
                        break;
                }

            }

            // ユーザー情報
            devConf.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();

            // Holds the latest converted user, reassigned on each accepted iteration.
            DataObjectV30B.Device.UserAuth.CUserInfo UserInfo = null;
            // Users are filtered like the address collections: only those flagged change are
            // converted and appended.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                // ユーザー情報のEditFlagが「変更」以外の場合は変換しない
                if (item.EditFlag != CEnumDefine_V716.EEditFlag.change)
                {
                    continue;
                }

                // The per-user conversion is delegated to CUserConvert.
                UserInfo = CUserConvert.V716ToV30B(item);
                // Forced to change after conversion, so every carried-over user is treated as one
                // to write.
                UserInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.change;    // 本体にユーザーを登録するため
                // Every converted user gets the three-way function flag, whatever the source
                // holds.
                UserInfo.ThreeWayFunctionSetting = true; // SSSD対応

                // Appended in source order.
                devConf.Authentication.UserCollection.Add(UserInfo);
            }

            // 認証カード
            devConf.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();

            // Holds the latest converted auth card, reassigned per accepted item.
            DataObjectV30B.Device.UserAuth.CTrackInfo TrackInfo = null;
            // Auth cards follow the same filter as users: only entries flagged change are
            // converted.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV716.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                // 認証カード情報のEditFlagが「変更」以外の場合は変換しない
                if (item.EditFlag != CEnumDefine_V716.EEditFlag.change)
                {
                    continue;
                }

                // The per-card conversion is delegated to CTrackConvert.
                TrackInfo = CTrackConvert.V716ToV30B(item);
                // Forced to change after conversion.
                TrackInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.change;    // 本体に認証カードを登録するため
                // Each carried-over card is flagged for the three-way function, like the users.
                TrackInfo.ThreeWayFunctionSetting = true; // SSSD対応

                // Appended in source order.
                devConf.Authentication.TrackCollection.Add(TrackInfo);
            }

            #endregion

            // The licence setting is converted unconditionally, with no EditFlag check, unlike the
            // collections above.
            devConf.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V716ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            // Set on the authentication block as a whole, in addition to the per-user and per-card
            // flags.
            devConf.Authentication.ThreeWayFunctionSetting = true; // SSSD対応

            // Returns the new object. Source items that were filtered out are absent rather than
            // defaulted.
            return devConf;
        }

        #endregion
    }
}
