/*
 * Builds a new V3.0B device-data object from a V742 one, carrying over only the address book and
 * the authentication section. Each address-book, user and track collection is filtered so that
 * only entries flagged as edited are converted by the matching per-item converter, re-flagged as
 * edited, and gathered into a fresh collection that replaces the target's. Authentication settings
 * come from CAuthConvert plus direct field copies. The biometric and card branches then read the
 * method and card type already copied into the target, so those copies must stay ahead of the
 * branches. Licence settings are converted last, and the three-way flag is set on the whole
 * result.
 */
using System;
using V30B = DRADEVIO.bt.psa.v3.DataObjectV30B;
using V742 = DRADEVIO.bt.psa.v4.DataObjectV742;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V3.0B 用変換クラスです。
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// 変換処理 元：V742
        /// </summary>
        /// <param name="source">変換元</param>
        [CLSCompliant(false)]
        public static V30B.Device.CDeviceData FromV742(V742.Device.CDeviceData source)
        {
            // The result starts default-constructed, so any section this method does not assign
            // keeps whatever the V30B constructors supply rather than the source's values.
            V30B.Device.CDeviceData v30b = new V30B.Device.CDeviceData();

            #region アドレス帳情報

            //--------------------
            // アドレス帳情報
            //--------------------

            // ワンタッチアドレス情報
            V30B.Device.Address.CAbbrCollection v30BAbbrCollection = new V30B.Device.Address.CAbbrCollection();
            V30B.Device.Address.CAbbr v30BAbbr = null;
            // Only entries whose EditFlag is Edit are transferred; all others are dropped. For
            // example, a source with three one-touch entries of which two are edited yields a
            // target collection of two.
            foreach (V742.Device.Address.CAbbr v4Abbr in source.Address.AbbrCollection)
            {
                if (v4Abbr.EditFlag == V742.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    v30BAbbr = CAbbrConvert.V742ToV30B(v4Abbr);
                    // The flag is forced to Edit after conversion, so every transferred entry is
                    // marked edited whatever flag the converter itself produced.
                    v30BAbbr.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    v30BAbbrCollection.Add(v30BAbbr);
                }
            }
            // The collection is replaced outright, so an empty or wholly unedited source
            // collection leaves the target with an empty collection, not its defaults.
            v30b.Address.AbbrCollection = v30BAbbrCollection;

            // ワンタッチグループ情報
            V30B.Device.Address.CGroupAbbrCollection v30BGroupAbbrCollection = new V30B.Device.Address.CGroupAbbrCollection();
            V30B.Device.Address.CGroupAbbr v30BGroupAbbr = null;
            // Group entries use the same edited-only filter, conversion and re-flagging as
            // one-touch entries.
            foreach (V742.Device.Address.CGroupAbbr v4GroupAbbr in source.Address.GroupAbbrCollection)
            {
                if (v4GroupAbbr.EditFlag == V742.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    v30BGroupAbbr = CGroupAbbrConvert.V742ToV30B(v4GroupAbbr);
                    v30BGroupAbbr.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    v30BGroupAbbrCollection.Add(v30BGroupAbbr);
                }
            }
            v30b.Address.GroupAbbrCollection = v30BGroupAbbrCollection;


            // プログラムキー情報
            V30B.Device.Address.CProgramKeyCollection v30BProgramKeyCollection = new V30B.Device.Address.CProgramKeyCollection();
            V30B.Device.Address.CProgramKey v30BProgramKey = null;
            // Program keys use the same edited-only filter and re-flagging; their item conversion
            // is done by CProgramKeyConvert.
            foreach (V742.Device.Address.CProgramKey v4ProgramKey in source.Address.ProgramKeyCollection)
            {
                if (v4ProgramKey.EditFlag == V742.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    v30BProgramKey = CProgramKeyConvert.V742ToV30B(v4ProgramKey);
                    v30BProgramKey.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    v30BProgramKeyCollection.Add(v30BProgramKey);
                }
            }
            v30b.Address.ProgramKeyCollection = v30BProgramKeyCollection;

            #endregion アドレス帳情報

            #region 認証管理認証管理

            //--------------------
            // 認証管理認証管理
            //--------------------
            v30b.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV742(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The auth conversion on the preceding statement reads this IP-filter flag straight
            // from the source, so it does not depend on this copy happening first.
            v30b.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This must follow the assignment of AuthSetting, because that assignment replaces the
            // object; setting the flag earlier would mark an object that is then discarded.
            v30b.Authentication.AuthSetting.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Edit;
            // The target's auth method is copied before the branch below, because that branch
            // tests the target's value, not the source's.
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // Likewise, the primary card type must reach the target before the card-type branch,
            // which compares the target's CardType.
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;   
            // These biometric fields are copied whatever the auth method is; the biometric branch
            // below repeats some of them and adds AlarmSound.
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;   
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // IsPrinterJobStoreMode is copied on its own, apart from the PrinterJobStoreMode copy
            // made earlier.
            v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //認証方式が生体認証の場合
            if (v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // BioAuth refers to the target's own nested object, so the assignments through it
                // change v30b directly. Calling Equals above needs DeviceAuthMethod to be non-null
                // in the source.
                V30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting BioAuth = v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                BioAuth.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound reaches the target only when the method matches this branch, while
                // IsAlarmSound was copied unconditionally above.
                BioAuth.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                BioAuth.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                BioAuth.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            //認証方式がICカードの場合
            else if (v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Card attributes are copied only for the one card type selected; the sub-objects
                // of the other types keep their defaults. The comparisons are exact,
                // case-sensitive string equality, so a type matching none of the branches,
                // including null, copies no card attributes.
                V30B.Device.AdminSetting.Permanent.CAuthDeviceSetting AuthDeviceSetting = v30b.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                //ICカード種類(プライマリ)がSSFCの場合
                if (AuthDeviceSetting.CardAuthSetting.CardType == "Ssfc")
                {
                    // The alias is the target's nested object, which must already exist, since it
                    // is written through without a null check.
                    V30B.Device.AdminSetting.Permanent.Parameter.CSsfc Ssfc = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;

                    // The room, floor, building, area and security values are copied field by
                    // field; the name BuildingrNo is used as the model defines it.
                    Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                    Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                    Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                    Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                    Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                    // An empty source list makes the target receive a fixed set of entries; a
                    // non-empty one is copied entry for entry.
                    if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                    {
                        // The bounds 0 to 9 inclusive give ten iterations, so ten entries are
                        // added, each holding the same fixed code literal.
                        for (int i = 0; i <= 9; i++)
                        {
                            V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf nullTwoway = new V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                            nullTwoway.DiscriminationCode = "00000000000000000000";
                            // Entries are appended to the target's existing list rather than
                            // replacing it, so any entries the default constructor put there would
                            // stay in front.
                            Ssfc.DiscriminationCodeList.Add(nullTwoway.Copy());
                        }
                    }
                    else
                    {
                        // The inclusive bound Count - 1 visits every index; a source list of three
                        // entries is read at indices 0, 1 and 2 and gives three new entries.
                        for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                        {
                            V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf Twoway = new V30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                            // Only DiscriminationCode is carried over into the new entry, which is
                            // then copied and appended in source order.
                            Twoway.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                            Ssfc.DiscriminationCodeList.Add(Twoway.Copy());
                        }
                    }
                    // The company code is copied after the list and does not depend on it.
                    Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                }
                else if (AuthDeviceSetting.CardAuthSetting.CardType == "LegicPid")
                {
                    // Only IdStamp and PidLength are transferred for this card type.
                    V30B.Device.AdminSetting.Permanent.Parameter.CLegicPid LegicPid = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                    LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                    LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                }
                else if (AuthDeviceSetting.CardAuthSetting.CardType == "MifarePid")
                {
                    // The two keys, block number and key number are copied as they are, with no
                    // checking of format or range.
                    V30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePid = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                    MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                    MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                    MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                    MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                }
                else if (AuthDeviceSetting.CardAuthSetting.CardType == "HidIClass")
                {
                    // The block number, byte address and length are copied as they are.
                    V30B.Device.AdminSetting.Permanent.Parameter.CHidIClass HidIClass = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                    HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                    HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                    HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                }

                else if (AuthDeviceSetting.CardAuthSetting.CardType == "ExtraCardType_120")
                {
                    // A null source sub-object skips the copy, leaving the target's defaults; the
                    // target's sub-object is written without a check, so it must already exist.
                    if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                    {
                        // Besides the fields this type shares with the other key-based card type,
                        // Offset, IdFormat, IdExtensionFlags and Length are copied.
                        V30B.Device.AdminSetting.Permanent.Parameter.CMiFareE EMifare = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                        EMifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                        EMifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                        EMifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                        EMifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                        EMifare.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                        EMifare.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                        EMifare.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                        EMifare.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                    }                                    
                }
                else if (AuthDeviceSetting.CardAuthSetting.CardType == "ExtraCardType_121")
                {
                    // As with the previous extra card type, a null source sub-object leaves the
                    // target untouched.
                    if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                    {
                        V30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE EHidIClass = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                        EHidIClass.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                        EHidIClass.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                        EHidIClass.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                        EHidIClass.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                        EHidIClass.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                    }
                }
                else if (AuthDeviceSetting.CardAuthSetting.CardType == "ExtraCardType_122")
                {
                    // The same null guard applies; the fields copied match those of the previous
                    // extra card type.
                    if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                    {
                        V30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos EHidiClassSeos = AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                        EHidiClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                        EHidiClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                        EHidiClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                        EHidiClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                        EHidiClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                    }
                }
            }

            V30B.Device.UserAuth.CUserInfoCollection v30bUserInfoCollection = new V30B.Device.UserAuth.CUserInfoCollection();
            V30B.Device.UserAuth.CUserInfo v30bUserInfo = null;
            // Users go through the same edited-only filter as the address book; unedited users are
            // not carried over.
            foreach (V742.Device.UserAuth.CUserInfo v4UserInfo in source.Authentication.UserCollection)
            {
                if (v4UserInfo.EditFlag == V742.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    v30bUserInfo = CUserConvert.V742ToV30B(v4UserInfo);
                    v30bUserInfo.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    // Every transferred user has its three-way flag forced to true, whatever the
                    // converter returned.
                    v30bUserInfo.ThreeWayFunctionSetting = true;
                    v30bUserInfoCollection.Add(v30bUserInfo);
                }
            }
            // Replaces the target's user collection, leaving it empty when no source user was
            // edited.
            v30b.Authentication.UserCollection = v30bUserInfoCollection;

            V30B.Device.UserAuth.CTrackInfoCollection v30bTrackInfoCollection = new V30B.Device.UserAuth.CTrackInfoCollection();
            V30B.Device.UserAuth.CTrackInfo v30bTrackInfo = null;
            // Tracks are filtered, converted, re-flagged and marked three-way in the same way as
            // users.
            foreach (V742.Device.UserAuth.CTrackInfo v4TrackInfo in source.Authentication.TrackCollection)
            {
                if (v4TrackInfo.EditFlag == V742.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    v30bTrackInfo = CTrackConvert.V742ToV30B(v4TrackInfo);
                    v30bTrackInfo.EditFlag = V30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    v30bTrackInfo.ThreeWayFunctionSetting = true;
                    v30bTrackInfoCollection.Add(v30bTrackInfo);
                }
            }
            v30b.Authentication.TrackCollection = v30bTrackInfoCollection;

            // The licence setting is converted as a whole, with no edit-flag filtering, unlike the
            // collections above.
            v30b.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V742ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The section-level three-way flag is set unconditionally, matching the flag already
            // forced on each transferred user and track.
            v30b.Authentication.ThreeWayFunctionSetting = true;
            #endregion 認証管理認証管理

            // The result is a newly built object; this method only reads from source and never
            // assigns into it.
            return v30b;
        }
    }
}
