/*
 * Builds a new V3.0B device data object from V7.1.1 device data, carrying over only what the V3.0B
 * side needs to apply as changes. Address abbreviations, group abbreviations, program keys, users
 * and tracks are filtered to the source entries flagged Mod. Each one is converted by its own
 * converter class and flagged Mod again on the target. Authentication settings and card and
 * biometric device parameters are copied field by field, with the card-specific attributes chosen
 * by the card type. The licence reference setting is converted as a whole, and the users, tracks
 * and the authentication block are all marked with ThreeWayFunctionSetting true.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V7.1.1dataobject変換クラスV3.0Bデータオブジェクト用
    /// </summary>
    /// <remarks>	<br>
    /// Update History	: 2018/10/04<br>
    /// Update Note		: 新規<br>
    /// <br></remarks>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// V7.1.1データからV3.0Bデータへ変更分を変換する
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>変換後データ</returns>
        /// <remarks>	<br>
        /// Update History	: 2019/12/12<br>
        /// Update Note		: 新規<br>
        /// <br></remarks>
        [CLSCompliant(false)]
        public static CDeviceData FromV711(DRADEVIO.bt.psa.v4.DataObjectV711.Device.CDeviceData source)
        {
            // The result starts from a freshly constructed object, so any field not assigned below
            // keeps whatever default CDeviceData gives it.
            CDeviceData target = new CDeviceData();
            #region Address
            // The collection is replaced with a new empty one before filling, so the result holds
            // only converted entries whose source EditFlag is Mod; entries with any other flag
            // value are left out entirely.
            target.Address.AbbrCollection = new CAbbrCollection();
            CAbbr abbr = null;
            foreach (v4.DataObjectV711.Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                if (item.EditFlag == v4.DataObjectV711.Device.Common.CEnumDefine.EEditFlag.Mod)
                {
                    // The converter produces the V3.0B entry, and its EditFlag is then forced to
                    // Mod regardless of what the converter set. For example, five source
                    // abbreviations with only two flagged Mod yield a target collection of two.
                    abbr = CAbbrConvert.V711ToV30B(item);
                    abbr.EditFlag = v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Mod;
                    target.Address.AbbrCollection.Add(abbr);
                }
            }

            // Same filter-convert-flag pattern as the abbreviation loop, applied to group
            // abbreviations through their own converter.
            target.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr groupAbbr = null;
            foreach (v4.DataObjectV711.Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == v4.DataObjectV711.Device.Common.CEnumDefine.EEditFlag.Mod)
                {
                    groupAbbr = CGroupAbbrConvert.V711ToV30B(item);
                    groupAbbr.EditFlag = v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Mod;
                    target.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }

            // Same pattern again for program keys; these three loops are independent of each
            // other, so their order does not matter.
            target.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey programKey = null;
            foreach (v4.DataObjectV711.Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == v4.DataObjectV711.Device.Common.CEnumDefine.EEditFlag.Mod)
                {
                    programKey = CProgramKeyConvert.V711ToV30B(item);
                    programKey.EditFlag = v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Mod;
                    target.Address.ProgramKeyCollection.Add(programKey);
                }
            }
            #endregion

            #region Authentication
            // 設定系情報
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV711(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The IP filter support flag is both passed into the authentication setting conversion
            // above and copied onto the target, so the two stay consistent.
            target.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // PSA V3.0 にパラメータなし。
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // セット時はMod固定
            target.Authentication.AuthSetting.EditFlag = v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Mod;
            //ADD START 2014/05/14
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // Card type and action settings are copied before the branch below, which reads the
            // target's CardType (not the source's) to pick which card attributes to copy, so these
            // copies must stay ahead of that switch.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            // Biometric fields are copied here unconditionally; the BiometricAuth branch below
            // repeats three of them and the device type and adds AlarmSound, so they end up the
            // same either way.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // IsPrinterJobStoreMode is a separate field from PrinterJobStoreMode copied further
            // up; both are carried over.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //V3.0には含まれてないものの、InduvidulaNiaは参照させて使用する
            if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // This branch runs only when the DeviceAuthMethod copied above equals the literal
                // "BiometricAuth"; it writes through a reference to the target's existing
                // biometric setting object rather than replacing it.
                CBiometricAuthSetting targetBiometric = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                targetBiometric.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is a distinct field from IsAlarmSound copied earlier; only this
                // branch copies it, so for other auth methods it keeps the target's default.
                targetBiometric.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                targetBiometric.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                targetBiometric.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Taken when the method is "CardAuth"; the switch uses the CardType copied above,
                // so a type matching none of the cases copies no card attributes, and CardType2
                // plays no part in the choice.
                CAuthDeviceSetting targetCard = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                switch (targetCard.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // For Ssfc the location, security level and company fields are copied one
                        // by one, and the discrimination code list is rebuilt from the source
                        // list.
                        CSsfc SSFC = targetCard.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        SSFC.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        SSFC.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        SSFC.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        SSFC.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        SSFC.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // #3742_v70 値が空の可能性も考慮し
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // With an empty source list, exactly ten entries (i from 0 to 9)
                            // carrying the fixed twenty-character code are added, so the target
                            // list is not left empty.
                            for (int i = 0; i <= 9; i++)
                            {
                                CDiscriminationCodeinf ssfcCodeinf = new CDiscriminationCodeinf();
                                ssfcCodeinf.DiscriminationCode = "00000000000000000000";
                                // Entries are appended to the target's existing list, which is not
                                // cleared first, and a copy of each new object is added rather
                                // than the object itself.
                                SSFC.DiscriminationCodeList.Add(ssfcCodeinf.Copy());
                            }
                        }
                        else
                        {
                            // Otherwise one target entry is appended per source entry, in the same
                            // order, carrying only the DiscriminationCode; three source codes give
                            // three appended entries.
                            for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                            {
                                CDiscriminationCodeinf ssfcCodeinf = new CDiscriminationCodeinf();
                                ssfcCodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                SSFC.DiscriminationCodeList.Add(ssfcCodeinf.Copy());
                            }
                        }

                        // CompanyCode is copied after the list so that the list handling above
                        // does not depend on it.
                        SSFC.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;

                    case "LegicPid":
                        // LegicPid needs only the ID stamp and PID length copied.
                        CLegicPid Legic = targetCard.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        Legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        Legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;

                    case "MifarePid":
                        // MifarePid copies both keys plus the block and key numbers.
                        CMifarePid Mifare = targetCard.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        Mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        Mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        Mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        Mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;

                    case "HidIClass":
                        // HidIClass copies the ID block number, byte address and length.
                        CHidIClass HID = targetCard.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        HID.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        HID.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        HID.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;

                    //柔軟対応の場合
                    case "ExtraCardType_120":
                        // The extended card types guard on the source attribute object: when it is
                        // null the case breaks at once and the target's attribute object is left
                        // as it was.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE == null) break;
                        // MiFareE copies the same four fields as MifarePid plus offset, ID format,
                        // extension flags and length.
                        CMiFareE MifareE = targetCard.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                        MifareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                        MifareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                        MifareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                        MifareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                        MifareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                        MifareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                        MifareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                        MifareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        break;

                    //柔軟対応の場合
                    case "ExtraCardType_121":
                        // Same null guard as the other extended types; the five slice and PACS
                        // fields are then copied from the source HidIClassE.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE == null) break;
                        CHidIClassE HIDE = targetCard.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                        HIDE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                        HIDE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                        HIDE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                        HIDE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                        HIDE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        break;

                    //柔軟対応の場合
                    case "ExtraCardType_122":
                        // Same null guard for HidiClassSeos, whose copied fields match those of
                        // HidIClassE.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos == null) break;
                        CHidiClassSeos HIDS = targetCard.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                        HIDS.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                        HIDS.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                        HIDS.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                        HIDS.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                        HIDS.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;


                        // End of the last case; the switch has no default, so unmatched card types
                        // fall through with nothing copied.
                        break;
                }

            }
            //ADD END

            // 認証情報
            target.Authentication.UserCollection = new CUserInfoCollection();
            // Users follow the same Mod-only filter as the address collections, into a newly
            // created collection.
            CUserInfo user = null;
            foreach (v4.DataObjectV711.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == v4.DataObjectV711.Device.Common.CEnumDefine.EEditFlag.Mod)
                {
                    user = CUserConvert.V711ToV30B(item);
                    user.EditFlag = v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Mod;
                    // Every carried-over user is also marked with ThreeWayFunctionSetting true, in
                    // addition to the forced Mod flag.
                    user.ThreeWayFunctionSetting = true;
                    target.Authentication.UserCollection.Add(user);
                }
            }

            // Tracks use the same filter, forced Mod flag and ThreeWayFunctionSetting marking as
            // users.
            target.Authentication.TrackCollection = new CTrackInfoCollection();
            CTrackInfo track = null;
            foreach (v4.DataObjectV711.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == v4.DataObjectV711.Device.Common.CEnumDefine.EEditFlag.Mod)
                {
                    track = CTrackConvert.V711ToV30B(item);
                    track.EditFlag = v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Mod;
                    track.ThreeWayFunctionSetting = true;
                    target.Authentication.TrackCollection.Add(track);
                }
            }
            #endregion

            #region AdminSetting
            // The licence reference setting is converted as a whole, with no EditFlag filtering,
            // and replaces the target's setting object.
            target.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V711ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            #endregion

            #region PSA
            // The authentication block as a whole is marked with ThreeWayFunctionSetting true,
            // alongside the per-user and per-track marks set above.
            target.Authentication.ThreeWayFunctionSetting = true;
            #endregion


            // The caller receives the new object; collections hold only the Mod entries selected
            // above, and unassigned fields keep their construction defaults.
            return target;

        }
    }
}
