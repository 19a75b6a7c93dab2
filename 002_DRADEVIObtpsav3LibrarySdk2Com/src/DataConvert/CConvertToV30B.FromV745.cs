/*
 * Builds a new V30B device-data object from a V745 one in one static pass that reads only from the
 * source and writes only to the fresh target. The address-book collections, users and tracks are
 * rebuilt from just the source items whose EditFlag is Set, each through its own item converter,
 * and every copied item is marked Set again. Authentication and device-admin fields are copied one
 * by one or handed to CAuthConvert and CReferLicenceConvert. Card and biometric attribute blocks
 * are then filled according to the authentication method and card type, which must be copied into
 * the target before they are tested.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using V30B = DRADEVIO.bt.psa.v3.DataObjectV30B;
using KON_DevIF = DRADEVIO.bt.psa.v4.DataObjectV745;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// -------------------------------------------------------------------------
    /// <summary>
    ///     カストマイズ設定変換用クラス</summary>
    /// -------------------------------------------------------------------------
    public partial class CConvertToV30B
    {
        /// ---------------------------------------------------------------------
        /// <summary>
        ///     V745クラスを、V30Bクラスに変換する。</summary>
        /// <param name="source">
        ///     変換元クラス。</param>
        /// <returns>
        ///     変換先クラス。</returns>
        /// ---------------------------------------------------------------------
        [CLSCompliant(false)]
        public static CDeviceData FromV745(KON_DevIF::Device.CDeviceData source)
        {
            // The method writes through target.Address, target.Authentication and
            // target.DeviceAdminSetting without creating them, so it relies on this constructor to
            // have built those sub-objects.
            CDeviceData target = new CDeviceData();

            //----------------------------------------
            // Address
            //----------------------------------------
            // AbbrInf
            target.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            // One variable is reused across iterations; each pass assigns it a new converted
            // object before adding it, so no item is shared between list slots.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr tempAbbr = null;
            // Iterating an empty source collection leaves the freshly created target collection
            // empty.
            foreach (KON_DevIF::Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                // Only items whose EditFlag equals Set are carried over; any other flag value
                // drops the item. For example, five source abbreviations with two marked Set give
                // a target collection of two, in source order.
                if (item.EditFlag == KON_DevIF::Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    // CAbbrConvert.V745ToV30B produces the V30B item; the EditFlag it sets is
                    // overwritten on the next line.
                    tempAbbr = CAbbrConvert.V745ToV30B(item);
                    // Forces the V30B-side Set value so every item in the target collection
                    // carries the same flag as the source items that passed the filter.
                    tempAbbr.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    target.Address.AbbrCollection.Add(tempAbbr);
                }
            }

            // GroupAbbrInf
            target.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            // Group abbreviations follow the same filter, convert and re-flag sequence as the
            // abbreviations above.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr tempGroupAbbr = null;
            // The source GroupAbbrCollection is walked in order, so target order matches source
            // order among the kept items.
            foreach (KON_DevIF::Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == KON_DevIF::Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    // CGroupAbbrConvert does the per-item mapping; this method adds only the flag
                    // handling.
                    tempGroupAbbr = CGroupAbbrConvert.V745ToV30B(item);
                    tempGroupAbbr.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    target.Address.GroupAbbrCollection.Add(tempGroupAbbr);
                }
            }

            // ProgramKeyInf
            target.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Program keys use the same pattern, with CProgramKeyConvert as the per-item
            // converter.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey tempProgrmKey = null;
            foreach (KON_DevIF::Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == KON_DevIF::Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    // Items whose EditFlag is not Set never reach the converter.
                    tempProgrmKey = CProgramKeyConvert.V745ToV30B(item);
                    tempProgrmKey.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    target.Address.ProgramKeyCollection.Add(tempProgrmKey);
                }
            }

            //----------------------------------------
            // Authentication
            //----------------------------------------
            // AuthenticationInf
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV745(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The same IP-filter flag is also stored on the target's device details, keeping it
            // alongside the converted authentication settings.
            target.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // Marks the converted authentication settings as Set regardless of what CAuthConvert
            // assigned.
            target.Authentication.AuthSetting.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Set;

            // The copied DeviceAuthMethod is what the later branch tests, so this assignment has
            // to come before that branch.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            #region DeviceSettingInfoEx
            // カード認証設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // CardType2 and CardActionSetting are copied as they are; neither is used to choose a
            // branch below.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // 生体認証設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            // These biometric fields are copied for every authentication method, not only when the
            // biometric branch runs.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            // SecurityLevel is copied here and copied again in the biometric branch when that
            // branch is taken.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // JOB ACCOUNTING設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            #endregion

            // Only the literal values BiometricAuth and CardAuth lead to extra copying; any other
            // method keeps the card attribute blocks as the target constructor left them.
            if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // 生体認証設定
                V30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting targetWK = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // Works through a local reference to the target's biometric settings object, so
                // each assignment changes the object held by the target.
                targetWK.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is copied only in this branch; the unconditional block above copies
                // IsAlarmSound instead.
                targetWK.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                targetWK.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                targetWK.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // カード認証設定
                V30B.Device.AdminSetting.Permanent.CAuthDeviceSetting targetWK = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // Chooses which card attribute block to fill from the CardType already copied into
                // the target. A type matching no case fills no attribute block.
                switch (targetWK.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // The Ssfc attribute values are written into the block the target already
                        // holds, not into a new object.
                        V30B.Device.AdminSetting.Permanent.Parameter.CSsfc targetWKCardAtribute = targetWK.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        targetWKCardAtribute.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        targetWKCardAtribute.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        targetWKCardAtribute.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        targetWKCardAtribute.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        // SecurityLevel here belongs to the Ssfc card attributes, separate from
                        // the biometric SecurityLevel above.
                        targetWKCardAtribute.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // With no source discrimination codes, the target still gets ten entries;
                        // with at least one, it gets exactly as many as the source.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // Runs ten times, adding ten entries that all hold the same
                            // twenty-character string of zeros.
                            for (int i = 0; i < 10; i++)
                            {
                                V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf targetWKDiscriminationCode = new V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Each pass builds a new entry and sets only DiscriminationCode on
                                // it.
                                targetWKDiscriminationCode.DiscriminationCode = "00000000000000000000";
                                // The list receives the result of Copy() rather than the local
                                // object itself.
                                targetWKCardAtribute.DiscriminationCodeList.Add(targetWKDiscriminationCode.Copy());
                            }
                        }
                        else
                        {
                            // DiscriminationCodeinfの件数分コレクションに設定する
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf targetWKDiscriminationCode = new V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Only the DiscriminationCode string of each source entry is
                                // carried across.
                                targetWKDiscriminationCode.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                // Entries are appended to whatever list the target's Ssfc block
                                // already holds.
                                targetWKCardAtribute.DiscriminationCodeList.Add(targetWKDiscriminationCode.Copy());
                            }
                        }
                        // CompanyCode is set after the code list, whichever of the two list paths
                        // ran.
                        targetWKCardAtribute.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    // For LegicPid only IdStamp and PidLength are copied.
                    case "LegicPid":
                        V30B.Device.AdminSetting.Permanent.Parameter.CLegicPid targetWKCardAtributeLegic = targetWK.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        targetWKCardAtributeLegic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        targetWKCardAtributeLegic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    // For MifarePid both keys, BlockNo and KeyNo are copied.
                    case "MifarePid":
                        V30B.Device.AdminSetting.Permanent.Parameter.CMifarePid targetWKCardAtributeMifare = targetWK.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        targetWKCardAtributeMifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        targetWKCardAtributeMifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        targetWKCardAtributeMifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        targetWKCardAtributeMifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    // For HidIClass the ID block number, byte address and length are copied.
                    case "HidIClass":
                        V30B.Device.AdminSetting.Permanent.Parameter.CHidIClass targetWKCardAtributeHidIclass = targetWK.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        targetWKCardAtributeHidIclass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        targetWKCardAtributeHidIclass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        targetWKCardAtributeHidIclass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    // This case first checks the source MiFareE block and copies eight of its
                    // fields only when it exists.
                    case "ExtraCardType_120":
                        // A missing source MiFareE block ends the case at once, so the target's
                        // MiFareE keeps its constructed values.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE == null)
                        {
                            break;
                        }
                        // From here every listed MiFareE field is copied onto the target's
                        // existing block.
                        V30B.Device.AdminSetting.Permanent.Parameter.CMiFareE targetWKCardAtributeMifareE = targetWK.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                        targetWKCardAtributeMifareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                        targetWKCardAtributeMifareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                        targetWKCardAtributeMifareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                        targetWKCardAtributeMifareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                        targetWKCardAtributeMifareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                        targetWKCardAtributeMifareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                        targetWKCardAtributeMifareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                        targetWKCardAtributeMifareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        break;
                    // The ExtraCardType_121 case checks the source HidIClassE block the same way
                    // and copies its slice, PACS-length and ID-format fields.
                    case "ExtraCardType_121":
                        // A missing source HidIClassE block leaves the target's HidIClassE
                        // untouched.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE == null)
                        {
                            break;
                        }
                        V30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE targetWKCardAtributeHidIClassE = targetWK.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                        targetWKCardAtributeHidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                        targetWKCardAtributeHidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                        targetWKCardAtributeHidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                        targetWKCardAtributeHidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                        targetWKCardAtributeHidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        break;
                    // The ExtraCardType_122 case copies the same five fields as the case above,
                    // but from HidiClassSeos.
                    case "ExtraCardType_122":
                        // A missing source HidiClassSeos block leaves the target's HidiClassSeos
                        // untouched.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos == null)
                        {
                            break;
                        }
                        V30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos targetWKCardAtributeHidiClassSeos = targetWK.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                        targetWKCardAtributeHidiClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                        targetWKCardAtributeHidiClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                        targetWKCardAtributeHidiClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                        targetWKCardAtributeHidiClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                        targetWKCardAtributeHidiClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        break;
                }
            }

            // UserCollection
            target.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // The user list is rebuilt from scratch, so the target holds only converted users that
            // passed the filter.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo tempUser = null;
            // Users follow the same filter and re-flag pattern as the address collections, plus
            // one extra flag.
            foreach (KON_DevIF::Device.UserAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == KON_DevIF::Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    // CUserConvert.V745ToV30B produces the V30B user before the flags below are
                    // set on it.
                    tempUser = CUserConvert.V745ToV30B(item);
                    tempUser.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    // Every user added here has ThreeWayFunctionSetting set to true, whatever the
                    // converter produced.
                    tempUser.ThreeWayFunctionSetting = true;
                    target.Authentication.UserCollection.Add(tempUser);
                }
            }

            // TrackCollection
            target.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Tracks are handled like users, through CTrackConvert.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo tempTrack = null;
            foreach (KON_DevIF::Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == KON_DevIF::Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    // Source track items not flagged Set never reach the converter.
                    tempTrack = CTrackConvert.V745ToV30B(item);
                    tempTrack.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    // As with users, every added track is given ThreeWayFunctionSetting true.
                    tempTrack.ThreeWayFunctionSetting = true;
                    target.Authentication.TrackCollection.Add(tempTrack);
                }
            }

            // ------------从SDK3.0以上版本的信息中取得信息存储设定信息进入SDK2.0的接口----------
            target.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V745ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The authentication block's ThreeWayFunctionSetting is also set to true, after the
            // licence-reference settings have been converted.
            target.Authentication.ThreeWayFunctionSetting = true;

            // Returns the new object; the method writes nothing back to the source.
            return target;
        }

    }
}
