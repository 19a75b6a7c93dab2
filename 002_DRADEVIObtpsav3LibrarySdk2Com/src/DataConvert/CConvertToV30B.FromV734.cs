/*
 * Builds a V30B device-data object from a V734 one for sending deletions. From the address book
 * entries (individual, group and program key), users and tracks it keeps only the entries flagged
 * Delete: each goes through its own V734ToV30B converter and then has its flag set to Delete
 * again. Authentication and device-admin settings are copied field by field, and the
 * authentication setting is also marked Delete. Card attributes are copied only for the card type
 * named in the settings copied just before. Authentication, users and tracks all end with
 * ThreeWayFunctionSetting set to true.
 */
using System;
using DRADEVIO.bt.psa.v4.DataObjectV734;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    public partial class CConvertToV30B
    {
        /// <summary>
        /// Exempts this public method from CLS compliance checks; its signature takes V734 data
        /// types.
        /// </summary>
        [System.CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV734(DRADEVIO.bt.psa.v4.DataObjectV734.Device.CDeviceData source)
        {
            // Later lines write straight into dest.Address, dest.Authentication and
            // dest.DeviceAdminSetting without creating them. The constructor must leave those
            // nested objects non-null, or the first such write throws a NullReferenceException.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData dest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            // アドレス帳 = 個別宛先
            dest.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();

            // This variable is reused on every pass of the loop and is not read after it. It
            // matters only inside the Delete branch.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr dest_Abbr = null;
            // A null source collection throws here. An empty one leaves the new, empty destination
            // collection in the result. The foreach keeps the source order.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV734.Device.Address.CAbbr src_Abbr in source.Address.AbbrCollection)
            {
                // Only entries flagged Delete are carried over, and all others are dropped.
                // Example: five source entries, of which the second and fourth carry Delete, give
                // two destination entries in that same order.
                if (src_Abbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    dest_Abbr = CAbbrConvert.V734ToV30B(src_Abbr);
                    // The two versions use separate flag enum types, so the flag cannot be
                    // assigned across versions. It is set to the V30B Delete value after
                    // conversion, whatever the converter left in it.
                    dest_Abbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.AbbrCollection.Add(dest_Abbr);
                }
            }

            // アドレス帳 = グループ
            dest.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();

            // Same filtering as the individual entries above: only group entries flagged Delete
            // are converted and added, in source order.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr dest_GroupAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV734.Device.Address.CGroupAbbr src_GroupAbbr in source.Address.GroupAbbrCollection)
            {
                // Non-Delete group entries are skipped, so a source with no Delete entries yields
                // an empty group collection.
                if (src_GroupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    dest_GroupAbbr = CGroupAbbrConvert.V734ToV30B(src_GroupAbbr);
                    // The V30B flag is forced to Delete after CGroupAbbrConvert returns,
                    // overriding any flag it set.
                    dest_GroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.GroupAbbrCollection.Add(dest_GroupAbbr);
                }
            }

            // アドレス帳 = メモリ個別登録
            dest.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();

            // Program key entries follow the same rule: only those flagged Delete are converted
            // and added, in source order.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey dest_ProgramKey = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV734.Device.Address.CProgramKey src_ProgramKey in source.Address.ProgramKeyCollection)
            {
                // Entries with any other flag are left out of the result entirely.
                if (src_ProgramKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // Conversion of the program key's own fields happens in CProgramKeyConvert;
                    // this loop only filters and sets the flag.
                    dest_ProgramKey = CProgramKeyConvert.V734ToV30B(src_ProgramKey);
                    dest_ProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.ProgramKeyCollection.Add(dest_ProgramKey);
                }
            }

            // 認証
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV734(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The same source flag was also passed to CAuthConvert on the line above, so the
            // converted auth setting and this copy come from one value.
            dest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // This must follow the assignment of AuthSetting just above. Setting the flag earlier
            // would have been lost when that object was replaced.
            dest.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;

            // DeviceAuthMethod chooses the branch below, so it has to be copied before that check.
            // It must be non-null, or the Equals call throws.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // CardType selects which card attribute block the switch below copies. CardType2 and
            // CardActionSetting are copied as plain values only.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // These four biometric fields are copied whatever the auth method is. The biometric
            // branch below writes three of them again and adds AlarmSound.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // The boolean store-mode flag is copied alongside the PrinterJobStoreMode value set
            // earlier.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // string.Equals here is ordinal and case-sensitive. For example, "biometricauth"
            // matches neither branch, and then no biometric or card attributes beyond those above
            // are copied.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting wBiometricSetting
                    = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;

                wBiometricSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is copied only in this branch, whereas IsAlarmSound was copied above
                // for every method.
                wBiometricSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                wBiometricSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                wBiometricSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The card-attribute copying below works through this local, reached via dest's
                // AuthDeviceSetting.
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting wAuthDeviceSetting
                                        = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                // The switch matches exact strings. A CardType that is null or names no case below
                // copies no attribute block, and it does not throw.
                switch (wAuthDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // Only the attribute block for the selected card type is filled in. The
                        // blocks for other card types keep whatever the destination already held.
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc wSsfc = wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        wSsfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        wSsfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        wSsfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        wSsfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        wSsfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                        // An empty source list gets ten placeholder entries of one fixed
                        // 20-character code, so the destination list is never left without
                        // entries. A null source list throws on Count.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // サポートしない機種は空になっている
                            for (int i = 0; i < 10; i++)
                            {
                                // A new object is built on each pass. What is stored in the list
                                // is the result of Copy(), not newCode itself.
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf newCode = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                newCode.DiscriminationCode = "00000000000000000000";
                                wSsfc.DiscriminationCodeList.Add(newCode.Copy());
                            }
                        }
                        else
                        {
                            // A non-empty source list is copied one entry to one entry, keeping
                            // order and count. For example, three source codes give three
                            // destination entries.
                            for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                            {

                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf newCode = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                newCode.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                wSsfc.DiscriminationCodeList.Add(newCode.Copy());

                            }
                        }
                        // CompanyCode is copied after the list in both cases, empty or not.
                        wSsfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;

                    case "LegicPid":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid wLegicPid= wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        // For LegicPid only the ID stamp and PID length are carried over.
                        wLegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        wLegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;

                    case "MifarePid":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid wMifarePid = wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // Both key values, the block number and the key number are copied
                        // unchanged from the source MifarePid block.
                        wMifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        wMifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        wMifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        wMifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;

                        break;

                    case "HidIClass":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass wHidIClass = wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // The block number, byte address and length of the ID are copied as they
                        // are.
                        wHidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        wHidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        wHidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;

                    // カードタイプ拡張_MiFare対応
                    case "ExtraCardType_120":
                        // The source block can be null. Then nothing is copied, and the
                        // destination's MiFareE block keeps its existing values instead of causing
                        // a NullReferenceException.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE wMiFareE = wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            // The V734 fields are mapped one to one onto the V30B block, eight
                            // fields in all.
                            wMiFareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            wMiFareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            wMiFareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            wMiFareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            wMiFareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            wMiFareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            wMiFareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            wMiFareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }
                        break;

                    // カードタイプ拡張_HIDiClass対応
                    case "ExtraCardType_121":
                        // Same null guard as the MiFare case: a missing source HidIClassE block
                        // leaves the destination block untouched.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE wHidIClassE = wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            // The slice offset and length, PACS length, ID format and extension
                            // flag are copied as they are.
                            wHidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            wHidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            wHidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            wHidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            wHidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }
                        break;

                    // カードタイプ拡張_HIDiClass SEOS対応
                    case "ExtraCardType_122":
                        // A null source HidiClassSeos block skips the copy without error.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos wHidiClassSeos = wAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                            // The same five fields as the HidIClassE case are copied, from the
                            // SEOS block.
                            wHidiClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            wHidiClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            wHidiClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            wHidiClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            wHidiClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;
                }
            }
            // The user list is replaced with a new collection, so it holds only the Delete entries
            // added below.
            dest.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();

            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo dest_User = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.CUserInfo src_User in source.Authentication.UserCollection)
            {
                // Users with any flag other than Delete are left out of the result.
                if (src_User.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    dest_User = CUserConvert.V734ToV30B(src_User);
                    dest_User.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Each deleted user is also marked with ThreeWayFunctionSetting set to true,
                    // on top of whatever CUserConvert produced.
                    dest_User.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(dest_User);

                }
            }

            // トラック情報
            dest.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();

            // Track information follows the same pattern as the users: new collection, Delete
            // entries only, flag set again.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo dest_Track = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV734.Device.UserAuth.CTrackInfo src_Track in source.Authentication.TrackCollection)
            {
                // Tracks not flagged Delete are skipped, so the result's track collection can be
                // empty.
                if (src_Track.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV734.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    dest_Track = CTrackConvert.V734ToV30B(src_Track);
                    dest_Track.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Like the users, each carried-over track gets ThreeWayFunctionSetting set to
                    // true.
                    dest_Track.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(dest_Track);

                }
            }

            // 参照ライセンス設定
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V734ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The authentication object as a whole is marked too, matching the per-user and
            // per-track settings.
            dest.Authentication.ThreeWayFunctionSetting = true;

            // The returned object holds the Delete entries in its collections and the copied
            // settings. Fields not assigned here keep their constructor values.
            return dest;
        }
    }
}
