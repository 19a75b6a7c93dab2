/*
 * Converts V74 device data into a new V30B device data object. Only entries whose edit flag is
 * Changed are carried over from the address lists (abbreviations, group abbreviations, program
 * keys) and from the user and track lists. Each entry goes through its own converter and is
 * re-flagged Changed, and unchanged entries are dropped. The authentication setting, the permanent
 * authentication-device fields and the licence reference setting are copied or converted. After
 * that, either biometric fields or card-type-specific attributes are copied, depending on the
 * authentication method already written into the result. Users, tracks and the authentication
 * block all get ThreeWayFunctionSetting set to true.
 */
using System;

using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using AdminSetting = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using DataObjectV74 = DRADEVIO.bt.psa.v4.DataObjectV74;
using DataCommon40 = DRADEVIO.bt.psa.v4.DataObjectV74.Device.Common;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert {

    /// <summary>
    /// V30Bへのデータ変換クラス
    /// </summary>
    public partial class CConvertToV30B {

        /// <summary>
        /// V74からV30Bへのデータ変換
        /// </summary>
        [CLSCompliant(false)]
        public static CDeviceData FromV74(DataObjectV74.Device.CDeviceData source) {
            // Every member chain below is dereferenced without a null check, so Address,
            // Authentication and DeviceAdminSetting with their nested settings must already exist
            // on a newly constructed CDeviceData.
            CDeviceData Obj = new CDeviceData();

            // A fresh collection replaces whatever the new object held, so the result lists only
            // the converted Changed entries. With three source abbreviations of which one is
            // Changed, the result holds exactly one.
            Obj.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // The variable is reused across iterations, but each iteration assigns it the
            // converter's result before it is added.
            DataObjectV30B.Device.Address.CAbbr Work = null;
            foreach (DataObjectV74.Device.Address.CAbbr item in source.Address.AbbrCollection) {
                if (item.EditFlag == DataCommon40.CEnumDefine.EEditFlag.Changed) {
                    Work = CAbbrConvert.V74ToV30B(item);
                    // The flag is set with the V30B enum value after conversion, because the
                    // source flag belongs to the V74 enum type and cannot be assigned directly.
                    Work.EditFlag = CEnumDefine.EEditFlag.Changed;
                    Obj.Address.AbbrCollection.Add(Work);
                }
            }

            // Same filter-convert-flag pattern as the abbreviation list, applied to group
            // abbreviations.
            Obj.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DataObjectV30B.Device.Address.CGroupAbbr Work2 = null;
            foreach (DataObjectV74.Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection) {
                if (item.EditFlag == DataCommon40.CEnumDefine.EEditFlag.Changed) {
                    Work2 = CGroupAbbrConvert.V74ToV30B(item);
                    Work2.EditFlag = CEnumDefine.EEditFlag.Changed;
                    Obj.Address.GroupAbbrCollection.Add(Work2);
                }
            }

            // Same pattern again for program keys; source entries with any other edit flag are
            // skipped.
            Obj.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            DataObjectV30B.Device.Address.CProgramKey Work3 = null;
            foreach (DataObjectV74.Device.Address.CProgramKey item in source.Address.ProgramKeyCollection) {
                if (item.EditFlag == DataCommon40.CEnumDefine.EEditFlag.Changed) {
                    Work3 = CProgramKeyConvert.V74ToV30B(item);
                    Work3.EditFlag = CEnumDefine.EEditFlag.Changed;
                    Obj.Address.ProgramKeyCollection.Add(Work3);
                }
            }

            // The converter receives the source's IP-filter permission as a second argument. The
            // next line copies that same permission into the result's support-function settings so
            // both stay consistent.
            Obj.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV74(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            Obj.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // The flag is set after conversion so the authentication setting is always sent as
            // Changed, whatever the converter left in it.
            Obj.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.Changed;
            // DeviceAuthMethod must be copied before the branch below, because that branch reads
            // it from the result, not from the source. A null value here would make the Equals
            // call below throw.
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // CardType is copied here because the switch below reads it from the result object
            // through Dest.
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // These biometric fields are copied whatever the authentication method is. The
            // BiometricAuth branch below repeats three of them and is the only place AlarmSound is
            // copied.
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // The comparison is exact and case-sensitive. A method that is neither "BiometricAuth"
            // nor "CardAuth" skips both branches, leaving AlarmSound and the card attribute
            // settings as they were on the new object.
            if (Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // Dest refers to the object held inside the result, so assignments through it
                // change the result directly.
                AdminSetting.Permanent.Parameter.CBiometricAuthSetting Dest = Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                Dest.BioActionSetting           = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                Dest.AlarmSound                 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                Dest.SecurityLevel              = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                Dest.BiometricAuthDeviceType    = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Dest here is the whole authentication-device setting, so the switch can reach
                // both CardType and the attribute settings through one reference.
                AdminSetting.Permanent.CAuthDeviceSetting Dest = Obj.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // A card type matching none of the cases copies no attribute settings. Unlike the
                // ExtraCardType cases, the four named card types read the source attribute object
                // without a null check.
                switch (Dest.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        AdminSetting.Permanent.Parameter.CSsfc CardSsfc = Dest.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        CardSsfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        CardSsfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        CardSsfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        CardSsfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        CardSsfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list is replaced by placeholder entries rather than
                        // being left empty in the result.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // The bounds 0 through 9 inclusive give ten entries, each with a
                            // twenty-character code of zeros.
                            for (int iLoop = 0; iLoop <= 9; iLoop++)
                            {
                                AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeBuff = new AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                DiscriminationCodeBuff.DiscriminationCode = "00000000000000000000";
                                // Each entry is added through Copy() on a freshly built object.
                                // Neither branch clears the destination list first, so these are
                                // appended to whatever it already contains.
                                CardSsfc.DiscriminationCodeList.Add(DiscriminationCodeBuff.Copy());
                            }
                        }
                        else
                        {
                            // The inclusive bound Count - 1 copies every source entry in order.
                            // With three entries, iLoop takes 0, 1 and 2.
                            for (int iLoop = 0; iLoop <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; iLoop++)
                            {
                                AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeBuff = new AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Only the DiscriminationCode value is taken from each source
                                // entry; a new object is built to carry it.
                                DiscriminationCodeBuff.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[iLoop].DiscriminationCode;
                                CardSsfc.DiscriminationCodeList.Add(DiscriminationCodeBuff.Copy());
                            }
                        }
                        // CompanyCode is copied after the list, on both the empty-list and the
                        // filled-list paths.
                        CardSsfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // For LegicPid, only the ID stamp and PID length are carried over.
                        AdminSetting.Permanent.Parameter.CLegicPid CardLegicPid = Dest.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        CardLegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        CardLegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // Both Mifare keys and the block and key numbers are copied together for
                        // the MifarePid card type.
                        AdminSetting.Permanent.Parameter.CMifarePid CardMifarePid = Dest.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        CardMifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        CardMifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        CardMifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        CardMifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // For HidIClass, the ID is located by block number, byte address and
                        // length, and all three are copied.
                        AdminSetting.Permanent.Parameter.CHidIClass CardHidIClass = Dest.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        CardHidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        CardHidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        CardHidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    case "ExtraCardType_120":
                        // Only the source attribute object is checked for null. When it is null,
                        // the destination's MiFareE values are left unchanged.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                        {
                            AdminSetting.Permanent.Parameter.CMiFareE CardMiFareE = Dest.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            CardMiFareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            CardMiFareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            CardMiFareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            CardMiFareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            CardMiFareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            CardMiFareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            CardMiFareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            CardMiFareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }
                        break;
                    case "ExtraCardType_121":
                        // Same guard as the previous case: a null source HidIClassE leaves the
                        // destination's slice and PACS settings untouched.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                        {
                            AdminSetting.Permanent.Parameter.CHidIClassE CardHidIClassE = Dest.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            CardHidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            CardHidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            CardHidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            CardHidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            CardHidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }
                        break;
                    case "ExtraCardType_122":
                        // The source property is spelled HidiClassSeos, and the guard protects
                        // only the source side, as in the two previous cases.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                        {
                            AdminSetting.Permanent.Parameter.CHidiClassSeos CardHidIClassSeos = Dest.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                            CardHidIClassSeos.SliceOffsetBit    = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            CardHidIClassSeos.IdFormat          = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            CardHidIClassSeos.IdExtensionFlag   = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            CardHidIClassSeos.PacsLengthBit     = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            CardHidIClassSeos.SliceLengthBit    = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;
                }
            }

            // Users follow the same Changed-only filter, and each one is also given
            // ThreeWayFunctionSetting = true.
            Obj.Authentication.UserCollection = new CUserInfoCollection();
            CUserInfo WorkUserInfo = null;
            foreach (DataObjectV74.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection) {
                if (item.EditFlag == DataCommon40.CEnumDefine.EEditFlag.Changed) {
                    WorkUserInfo = CUserConvert.V74ToV30B(item);
                    WorkUserInfo.EditFlag = CEnumDefine.EEditFlag.Changed;
                    // This is set on every converted user, whatever the converter produced.
                    WorkUserInfo.ThreeWayFunctionSetting = true;
                    Obj.Authentication.UserCollection.Add(WorkUserInfo);
                }
            }

            // Tracks are handled exactly like users: Changed only, re-flagged, with
            // ThreeWayFunctionSetting forced to true.
            Obj.Authentication.TrackCollection = new CTrackInfoCollection();
            CTrackInfo WorkTrackInfo = null;
            foreach (DataObjectV74.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection) {
                if (item.EditFlag == DataCommon40.CEnumDefine.EEditFlag.Changed) {
                    WorkTrackInfo = CTrackConvert.V74ToV30B(item);
                    WorkTrackInfo.EditFlag = CEnumDefine.EEditFlag.Changed;
                    WorkTrackInfo.ThreeWayFunctionSetting = true;
                    Obj.Authentication.TrackCollection.Add(WorkTrackInfo);
                }
            }

            // Unlike the collections, the licence reference setting is converted without checking
            // any edit flag, and the converter's result replaces the result's value outright.
            Obj.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V74ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The top-level flag is set last, after every user and track has already received its
            // own flag.
            Obj.Authentication.ThreeWayFunctionSetting = true;
            return Obj;
        }
    }
}
