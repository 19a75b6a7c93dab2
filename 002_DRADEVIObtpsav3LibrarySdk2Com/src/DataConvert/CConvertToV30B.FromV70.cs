/*
 * Builds a new V30B device-data object from a V70 one for the settings-conversion path, reading
 * the source and writing only into the new object. Address entries (abbreviations, group
 * abbreviations, program keys), users and tracks are carried over only when their edit flag is
 * Update. Each of those goes through its own per-item converter and is marked Update again.
 * Authentication settings go through CAuthConvert, then authentication-device fields are assigned
 * one by one, and card- or biometric-specific parameters are copied depending on the
 * authentication method and card type. Users, tracks and the authentication block are finally
 * flagged for three-way function setting before the result is returned.
 */
using System;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert;
using DataObjectV70 = DRADEVIO.bt.psa.v4.DataObjectV70;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// DataConvertSetting用V70→V30Bへのデータ変換クラス
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// V70のデータをV30Bのデータに変換する
        /// </summary>
        /// <param name="source">変換元データ</param>
        /// <returns>V30Bのデータ型</returns>
        [CLSCompliant(false)]
        public static DataObjectV30B.Device.CDeviceData FromV70(DataObjectV70.Device.CDeviceData source)
        {
            // The steps below dereference ConvSource.Address, ConvSource.Authentication and the
            // nested DeviceAdminSetting chain without null checks. Those objects must therefore
            // exist right after construction, or the method throws NullReferenceException.
            DataObjectV30B.Device.CDeviceData ConvSource = new DataObjectV30B.Device.CDeviceData();

            // These working variables are overwritten on every matching item, and none of them is
            // read after its loop, so their values after the loops have no meaning.
            DataObjectV30B.Device.Address.CAbbr AbbrV30B = null;
            DataObjectV30B.Device.Address.CGroupAbbr GroupAbbrV30B;
            DataObjectV30B.Device.Address.CProgramKey ProgramKeyV30B;
            DataObjectV30B.Device.UserAuth.CUserInfo UserInfoV30B;
            DataObjectV30B.Device.UserAuth.CTrackInfo TrackInfoV30B;

            // The collection is replaced with a new empty one, so only source entries flagged
            // Update end up in it, in source order. For example, three abbreviations flagged
            // Update, not Update and Update give a result with two entries, the first and third.
            ConvSource.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            foreach (DataObjectV70.Device.Address.CAbbr abbr in source.Address.AbbrCollection)
            {
                // Entries with any other edit flag are skipped entirely and do not appear in the
                // converted collection.
                if (abbr.EditFlag == DataObjectV70.Device.Common.CEnumDefine.EEditFlag.Update)
                {
                    AbbrV30B = CAbbrConvert.V70ToV30B(abbr);
                    // The flag is set after conversion, so every added entry is marked Update
                    // whatever flag CAbbrConvert produced.
                    AbbrV30B.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update;
                    ConvSource.Address.AbbrCollection.Add(AbbrV30B);
                }
            }
            // Group abbreviations follow the same rule as abbreviations: new empty collection,
            // only Update entries converted, each re-marked Update.
            ConvSource.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            GroupAbbrV30B = null;
            foreach (DataObjectV70.Device.Address.CGroupAbbr groupAbbr in source.Address.GroupAbbrCollection)
            {
                if (groupAbbr.EditFlag == DataObjectV70.Device.Common.CEnumDefine.EEditFlag.Update)
                {
                    GroupAbbrV30B = CGroupAbbrConvert.V70ToV30B(groupAbbr);
                    GroupAbbrV30B.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update;
                    ConvSource.Address.GroupAbbrCollection.Add(GroupAbbrV30B);
                }
            }
            // Program keys follow the same filter-convert-mark pattern as the two address
            // collections above.
            ConvSource.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            ProgramKeyV30B = null;
            foreach (DataObjectV70.Device.Address.CProgramKey programKey in source.Address.ProgramKeyCollection)
            {
                if (programKey.EditFlag == DataObjectV70.Device.Common.CEnumDefine.EEditFlag.Update)
                {
                    ProgramKeyV30B = CProgramKeyConvert.V70ToV30B(programKey);
                    ProgramKeyV30B.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update;
                    ConvSource.Address.ProgramKeyCollection.Add(ProgramKeyV30B);
                }

            }
            // The source's IP-filter support flag is passed in alongside the authentication
            // setting, and the returned object replaces the target's AuthSetting outright.
            ConvSource.Authentication.AuthSetting
                = CAuthConvert.ConvertItemFromV70(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // This copies the same flag that was handed to CAuthConvert, so the target's
            // support-function record matches what the authentication conversion was given.
            ConvSource.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This must stay after the CAuthConvert assignment above; set earlier, the Update flag
            // would land on the object that the assignment then replaces.
            ConvSource.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update;
            // DeviceAuthMethod is copied before the branch below, and that branch reads it from
            // the target, so the source value decides which parameters are copied.
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // The card type copied here is the value the switch in the CardAuth branch tests.
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            // The card action setting is assigned as a whole value rather than field by field.
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting
                = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            // These biometric fields are copied unconditionally, whatever the authentication
            // method. The BiometricAuth branch below assigns most of them again and adds
            // AlarmSound, which is copied only in that branch.
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // Equals here is a case-sensitive string comparison on the copied method, and a null
            // method throws at this call. Any method other than the two matched strings leaves the
            // card and biometric parameter blocks as they came from the target's construction.
            if (ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // The local names the target's nested biometric setting, so the assignments below
                // write into ConvSource's own biometric setting.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometric = ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                biometric.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                biometric.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                biometric.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                biometric.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The local is taken from the target, so every card-specific write in the switch
                // below goes into ConvSource.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authDevSetting = ConvSource.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // The card type read here is the one copied from the source above. A value
                // matching no case, including null, falls through the switch with no assignments
                // because there is no default branch.
                string cardType = authDevSetting.CardAuthSetting.CardType;
                switch (cardType)
                {
                    // For Ssfc, the location numbers, security level, discrimination codes and
                    // company code are carried across from the source's Ssfc block.
                    case "Ssfc":
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
						ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
						ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
						ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // With an empty source list, ten entries (xint 0 through 9) are appended,
                        // each holding the fixed code literal. Entries are added to whatever the
                        // target list already holds, because the list is not cleared first.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int xint = 0; xint <= 9; xint++)
                            {
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                discodeinf.DiscriminationCode = "00000000000000000000";
                                // The list receives the result of Copy(), not discodeinf itself.
                                ssfc.DiscriminationCodeList.Add(discodeinf.Copy());
                            }
                        }
                        else
                        {
                            // i is fixed at Count - 1 when the loop starts and j walks from 0 up
                            // to i inclusive, so every source entry is taken in order. For
                            // example, Count 3 gives i = 2 and j = 0, 1, 2.
                            for (int i = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1, j = 0; j <= i; j++)
                            {
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Only DiscriminationCode is carried over; each entry is rebuilt
                                // as a fresh V30B object rather than reusing the V70 item.
                                discodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[j].DiscriminationCode;
                                ssfc.DiscriminationCodeList.Add(discodeinf.Copy());
                            }
                        }
                        // The company code is assigned after the list, and it does not depend on
                        // which list branch ran.
                        ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    // For LegicPid, only IdStamp and PidLength are transferred, and the source's
                    // LegicPid block is dereferenced without a null check.
                    case "LegicPid":
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legic = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    // For MifarePid, both keys, the block number and the key number are copied
                    // from the source's MifarePid block.
                    case "MifarePid":
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mifare = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    // For HidIClass, the ID block number, byte address and length are copied.
                    case "HidIClass":
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hid = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    case "ExtraCardType_120":
                        // When the source has no MiFareE block, the case ends here and the
                        // target's MiFareE keeps whatever it held after construction.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE == null)
                        {
                            break;
                        }
                        // The MiFareE copy goes beyond MifarePid by also carrying Offset,
                        // IdFormat, IdExtensionFlags and Length.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE mifarE = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                        mifarE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                        mifarE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                        mifarE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                        mifarE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                        mifarE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                        mifarE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                        mifarE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                        mifarE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        break;
                    case "ExtraCardType_121":
                        // A null HidIClassE block in the source ends this case early, leaving the
                        // target's block untouched.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE == null)
                        {
                            break;
                        }
                        // The five slice and PACS fields are copied one by one from the source's
                        // HidIClassE block.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE hidE = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                        hidE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                        hidE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                        hidE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                        hidE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                        hidE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        break;
                    case "ExtraCardType_122":
                        // A null HidiClassSeos block in the source likewise ends this case with no
                        // assignments.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos == null)
                        {
                            break;
                        }
                        // The HidiClassSeos fields mirror the HidIClassE ones: slice offset and
                        // length, ID format, extension flag and PACS length.
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos seos = authDevSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                        seos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                        seos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                        seos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                        seos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                        seos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        break;
                }
            }
            //ユーザー認証データ
            ConvSource.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Users follow the same rule as the address collections: only Update entries are
            // converted and added to the freshly created collection.
            UserInfoV30B = null;
            foreach (DataObjectV70.Device.UserAuth.CUserInfo userinfo in source.Authentication.UserCollection)
            {
                if (userinfo.EditFlag == DataObjectV70.Device.Common.CEnumDefine.EEditFlag.Update)
                {
                    UserInfoV30B = CUserConvert.V70ToV30B(userinfo);
                    UserInfoV30B.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update;
                    // Every user carried over is also marked for three-way function setting, in
                    // addition to the Update flag.
                    UserInfoV30B.ThreeWayFunctionSetting = true;
                    ConvSource.Authentication.UserCollection.Add(UserInfoV30B);
                }
            }
            //部門認証データ
            ConvSource.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Tracks use the same filter as users and receive the same two flags.
            TrackInfoV30B = null;
            foreach (DataObjectV70.Device.UserAuth.CTrackInfo trackinfo in source.Authentication.TrackCollection)
            {
                if (trackinfo.EditFlag == DataObjectV70.Device.Common.CEnumDefine.EEditFlag.Update)
                {
                    TrackInfoV30B = CTrackConvert.V70ToV30B(trackinfo);
                    TrackInfoV30B.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update;
                    // Like users, each converted track has ThreeWayFunctionSetting set to true.
                    TrackInfoV30B.ThreeWayFunctionSetting = true;
                    ConvSource.Authentication.TrackCollection.Add(TrackInfoV30B);
                }
            }
            //参照権限管理設定
            ConvSource.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V70ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The authentication block as a whole is flagged for three-way function setting after
            // all of its collections and settings are populated.
            ConvSource.Authentication.ThreeWayFunctionSetting = true;
            // The returned object is new and separate from the source, and it holds only what the
            // steps above assigned plus whatever its construction supplied.
            return ConvSource;
        }
    }
}
