/*
 * Converts a V722 device data object into a new V30B one, copying only what the older format can
 * carry. Address entries, users and tracks each pass through their own converter class and are
 * kept only when their edit flag is Set. Authentication and permanent admin settings are copied
 * field by field. Card or biometric attribute blocks are copied only for the authentication method
 * and card type named by those copied fields, so that section must run after the plain copies.
 * Every converted collection item and the auth setting leave marked Set, and users, tracks and the
 * authentication block also get the three-way flag turned on.
 */
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    public partial class CConvertToV30B
    {
        /// <summary>
        /// Builds and returns a new V30B object, and every assignment in this method targets dest.
        /// The sections run in this order: address collections, the auth setting and device-side
        /// auth fields, method-specific attributes, user and track collections, the licence
        /// setting, and finally the top-level three-way flag.
        /// </summary>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV722(DRADEVIO.bt.psa.v4.DataObjectV722.Device.CDeviceData source)
        {
            // Address, Authentication and DeviceAdminSetting are read straight off this new
            // instance without being created here, so construction has to supply them. The
            // collections and the auth setting are replaced below.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData dest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            #region Address
            // Each collection is replaced by a new empty one before it is filled. Only source
            // items flagged Set are converted. For example, five source abbreviations of which two
            // are Set give a collection of two, in source order.
            dest.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // Declared once outside the loop and reassigned on every pass. Each pass adds whatever
            // the converter has just returned.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr val_V30BAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV722.Device.Address.CAbbr val_V722Abbr in source.Address.AbbrCollection)
            {
                // Items with any other edit flag are skipped, not converted.
                if (val_V722Abbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    val_V30BAbbr = CAbbrConvert.V722ToV30B(val_V722Abbr);
                    // The flag is set after conversion, so each added item is marked Set whatever
                    // the converter left on it.
                    val_V30BAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.AbbrCollection.Add(val_V30BAbbr);
                }
            }

            // Group abbreviations follow the same rule as abbreviations: only Set items are
            // converted, one by one, and each is re-marked Set.
            dest.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DataObjectV30B.Device.Address.CGroupAbbr val_V30BGroupAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV722.Device.Address.CGroupAbbr val_V722GoupAbbr in source.Address.GroupAbbrCollection)
            {
                if (val_V722GoupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    val_V30BGroupAbbr = CGroupAbbrConvert.V722ToV30B(val_V722GoupAbbr);
                    val_V30BGroupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.GroupAbbrCollection.Add(val_V30BGroupAbbr);
                }
            }

            // Program keys use the same filter, conversion and re-marking as the two collections
            // above.
            dest.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            DataObjectV30B.Device.Address.CProgramKey val_V30BProgramKey = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV722.Device.Address.CProgramKey val_V722ProgramKey in source.Address.ProgramKeyCollection)
            {
                if (val_V722ProgramKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    val_V30BProgramKey = CProgramKeyConvert.V722ToV30B(val_V722ProgramKey);
                    val_V30BProgramKey.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.ProgramKeyCollection.Add(val_V30BProgramKey);
                }
            }
            #endregion

            #region Authentication
            #region AuthSetting
            // The converter gets the source's IP filter support flag alongside the source auth
            // setting. Its result replaces dest's auth setting outright.
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV722(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);

            // The same flag is copied onto dest's support function block, so dest reports the
            // value the auth conversion was given.
            dest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;

            // PrinterJobStoreMode and the separate IsPrinterJobStoreMode further down are copied
            // independently. Neither is derived from the other.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // This has to follow the conversion above, because that call replaces the object whose
            // flag is set here.
            dest.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
            //AuthDeviceSetting
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // The card type copied here is the value the switch further down reads. These plain
            // copies must therefore stay ahead of the method-specific section.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // The action setting, device type and security level are copied here for every method.
            // The biometric branch below assigns them again.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;

            // Only IsAlarmSound is copied here, whatever the method.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //BiometricAuthSetting & CardAuthSetting
            string method = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // String.Equals with one string argument is an ordinal, case-sensitive match on the
            // method copied from source. Any other value, including a different casing, skips both
            // branches and leaves every attribute block as the new object had it.
            if (method.Equals("BiometricAuth"))
            {
                #region BiometricAuthSetting
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting bioSetting
                    = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;

                bioSetting.BioActionSetting =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is copied only here, so it reaches dest only when the method is
                // "BiometricAuth".
                bioSetting.AlarmSound =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                bioSetting.SecurityLevel =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                bioSetting.BiometricAuthDeviceType =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
                #endregion
            }
            else if (method.Equals("CardAuth"))
            {
                #region CardAuthAttributeSetting

                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authDeviceSetting
                    = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                // The card type is read from dest, which already holds the source value, so the
                // switch effectively matches on the source's card type.
                String cardType = authDeviceSetting.CardAuthSetting.CardType;
                // Only the attribute block for the matching card type is copied. The blocks for
                // the other card types keep whatever the new object holds.
                switch (cardType)
                {
                    case "Ssfc":
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc
                                = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;

                            // The Ssfc scalars are copied one to one from the matching source
                            // block. That block is read without a null check.
                            ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                            //DiscriminationCode: if the source list is empty, create 10 default members
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                // Each of the ten passes creates a fresh entry and adds the result
                                // of Copy, so the list gains ten separate entries that all carry
                                // the same fixed code string.
                                for (int i = 0; i < 10; i++)
                                {
                                    DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf code
                                            = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    code.DiscriminationCode = "00000000000000000000";
                                    ssfc.DiscriminationCodeList.Add(code.Copy());
                                }
                            }
                            else
                            {
                                // Otherwise the entry count follows the source. For example, three
                                // source codes give three new entries, each holding the code
                                // string of the source entry at the same index, in order. Entries
                                // are appended to the list the new object already holds.
                                for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                                {
                                    DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf code
                                    = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    code.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                    // Only the code string is carried across. No other member of
                                    // the source entry is read.
                                    ssfc.DiscriminationCodeList.Add(code.Copy());
                                }
                            }

                            // The company code is copied after the list, whichever list path ran.
                            ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        }
                        break;
                    // For LegicPid only the ID stamp and PID length are copied.
                    case "LegicPid":
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legic
                                    = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;

                            legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;

                        }
                        break;
                    // For MifarePid both keys and the block and key numbers are copied, with no
                    // null check on the source block.
                    case "MifarePid":
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mifare
                                = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;

                            mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        }
                        break;
                    // For HidIClass the three ID location fields are copied.
                    case "HidIClass":
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hid
                                = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;

                            hid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            hid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            hid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        }
                        break;
                    case "ExtraCardType_120":
                        // Unlike the four cases above, the extra card types check the source block
                        // for null first. When it is null, dest's matching block is left as the
                        // new object had it and nothing else is copied for the card.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE mifaree
                                = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;

                            mifaree.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            mifaree.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            mifaree.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            mifaree.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            mifaree.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            mifaree.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            mifaree.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            mifaree.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }

                        break;
                    // Uses the same null guard as the case above. Here the five slice, length and
                    // format fields go into the HidIClassE block.
                    case "ExtraCardType_121":
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE hidE
                               = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;

                            hidE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            hidE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            hidE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            hidE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            hidE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }

                        break;
                    // Copies the same five field names as the previous case, but from and to the
                    // HidiClassSeos blocks.
                    case "ExtraCardType_122":
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos hidiSeos
                                     = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;

                            hidiSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            hidiSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            hidiSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            hidiSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            hidiSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;
                    // A card type that matches no case copies no attribute block at all.
                    default:
                        break;
                }

                #endregion
            }
            #endregion


            // Users pass the same Set filter as the address collections. Each converted user also
            // gets ThreeWayFunctionSetting turned on, so every user in dest carries it whatever
            // the converter returned.
            dest.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DataObjectV30B.Device.UserAuth.CUserInfo val_V30BUser = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CUserInfo val_V722User in source.Authentication.UserCollection)
            {
                if (val_V722User.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    val_V30BUser = CUserConvert.V722ToV30B(val_V722User);
                    val_V30BUser.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    val_V30BUser.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(val_V30BUser);
                }
            }

            // Tracks follow the user rule exactly: only Set items are kept, each is re-marked Set
            // and each has the three-way flag on.
            dest.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DataObjectV30B.Device.UserAuth.CTrackInfo val_V30BTrack = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV722.Device.UserAuth.CTrackInfo val_V722Track in source.Authentication.TrackCollection)
            {
                if (val_V722Track.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV722.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    val_V30BTrack = CTrackConvert.V722ToV30B(val_V722Track);
                    val_V30BTrack.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    val_V30BTrack.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(val_V30BTrack);
                }
            }

            #endregion

            // The licence setting comes wholly from its own converter and replaces dest's value.
            // No edit-flag filter applies to it.
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V722ToV30B(
                            source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The three-way flag is also switched on for the whole authentication block, matching
            // the per-user and per-track flags set above.
            dest.Authentication.ThreeWayFunctionSetting = true;

            // The returned object's collections hold only the Set items converted above, even when
            // the source contained more.
            return dest;
        }
    }
}
