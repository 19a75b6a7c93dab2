/*
 * Builds a V30B device data object from V34 or V401 device data, keeping only the deletion side of
 * the source. Address abbreviations, group abbreviations, program keys, users and tracks are
 * carried over only when their source EditFlag is Delete; each is converted by a per-item
 * converter class and flagged Delete again on the V30B side. The authentication setting is
 * converted and always flagged Delete, and the auth device settings are copied field by field,
 * with card-specific attributes copied only under "CardAuth". In FromV34 the user loop reads the
 * method, card type and biometric device type already written into dest, so those assignments must
 * stay ahead of it.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DataObjectV34 = DRADEVIO.bt.psa.v4.DataObjectV34;
using DataObjectV401 = DRADEVIO.bt.psa.v4.DataObjectV401;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    public partial class CConvertToV30B
    {
        //DataObjectV34
        public static DataObjectV30B.Device.CDeviceData FromV34(DataObjectV34.Device.CDeviceData source)
        {
            // Starts from a new V30B object and writes into its nested Address, Authentication and
            // DeviceAdminSetting members without creating them, so the CDeviceData constructor
            // must have created those members or the first assignment throws
            // NullReferenceException.
            DataObjectV30B.Device.CDeviceData dest = new DataObjectV30B.Device.CDeviceData();

            //Address
            /*Abbr*/
            dest.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // Reassigned on every matching iteration and only used to pass the converted item to
            // Add, so declaring it outside the loop carries no state between items.
            DataObjectV30B.Device.Address.CAbbr dstAbbr = null;
            // Any abbreviation whose flag is not Delete is skipped. For example, with three source
            // entries flagged Delete, something else and Delete, the new collection ends with two
            // entries in source order.
            foreach (DataObjectV34.Device.Address.CAbbr srcAbbr in source.Address.AbbrCollection)
            {
                if (DataObjectV34.Device.Common.CEnumDefine.EEditFlag.Delete == srcAbbr.EditFlag)
                {
                    dstAbbr = CAbbrConvert.v34ToV30B(srcAbbr);
                    // The flag is set after conversion, so the result is Delete whatever the
                    // converter wrote into EditFlag.
                    dstAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.AbbrCollection.Add(dstAbbr);
                }
            }

            /*GroupAbbr*/
            dest.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DataObjectV30B.Device.Address.CGroupAbbr dstGroupAbbr = null;
            // Group abbreviations follow the same rule: entries flagged Delete are converted,
            // re-flagged Delete and appended; all others are dropped.
            foreach (DataObjectV34.Device.Address.CGroupAbbr srcGroupAbbr in source.Address.GroupAbbrCollection)
            {
                if (DataObjectV34.Device.Common.CEnumDefine.EEditFlag.Delete == srcGroupAbbr.EditFlag)
                {
                    dstGroupAbbr = CGroupAbbrConvert.v34ToV30B(srcGroupAbbr);
                    dstGroupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.GroupAbbrCollection.Add(dstGroupAbbr);
                }
            }

            /*ProgramKeyCollection*/
            dest.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            DataObjectV30B.Device.Address.CProgramKey dstProgramKey = null;
            // Program keys use the same filter and re-flagging as the two address collections
            // above.
            foreach (DataObjectV34.Device.Address.CProgramKey srcProgramKey in source.Address.ProgramKeyCollection)
            {
                if (DataObjectV34.Device.Common.CEnumDefine.EEditFlag.Delete == srcProgramKey.EditFlag)
                {
                    dstProgramKey = CProgramKeyConvert.v34ToV30B(srcProgramKey);
                    dstProgramKey.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.ProgramKeyCollection.Add(dstProgramKey);
                }
            }

            //Authentication
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV34(source.Authentication.AuthSetting);
            // Unlike the collections, the auth setting is not filtered on its source flag; the
            // converted value is flagged Delete in every case.
            dest.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;

            // The source method must not be null, because the Equals checks below and in the user
            // loop call it on this copied value.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // The V34 path does not copy BiometricAuthDeviceType; it is set only in the
            // "BiometricAuth" branch below.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // For the "BiometricAuth" method the device type is set to "Au101". For any other
            // method it keeps whatever the new V30B object was given. The user loop later copies
            // this value into each marked user.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = "Au101";
            }

            // Card attribute blocks are filled only for "CardAuth". The switch on the copied
            // CardType picks one block, and the other blocks are left as constructed.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                switch (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // Alias for the destination Ssfc block, so the room, floor, building,
                        // area, security level, codes and company code below are written without
                        // repeating the long path.
                        CSsfc dest_Ssfc = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        dest_Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest_Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest_Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest_Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest_Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                        // An empty source list gives ten entries, because the loop runs for 0
                        // through 9 inclusive, each holding a code of twenty zeros. A non-empty
                        // list is copied entry by entry instead.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int srcCountNum = 0; srcCountNum <= 9; srcCountNum++)
                            {
                                // A new holder is filled and its Copy() is what gets appended, so
                                // the list receives the object Copy returns, not this local.
                                CDiscriminationCodeinf dstCountNum = new CDiscriminationCodeinf();
                                dstCountNum.DiscriminationCode = "00000000000000000000";
                                dest_Ssfc.DiscriminationCodeList.Add(dstCountNum.Copy());
                            }
                        }
                        else
                        {
                            // Running up to Count - 1 inclusive visits each source entry once. For
                            // example, three source codes give indices 0, 1 and 2 and three
                            // appended entries. Entries are appended, so any the destination list
                            // already held stay in front.
                            for (int srcCountNum = 0; srcCountNum <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; srcCountNum++)
                            {
                                CDiscriminationCodeinf dstCountNum = new CDiscriminationCodeinf();
                                dstCountNum.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[srcCountNum].DiscriminationCode;
                                dest_Ssfc.DiscriminationCodeList.Add(dstCountNum.Copy());
                            }
                        }
                        // CompanyCode is copied after the discrimination codes, whichever branch
                        // filled them.
                        dest_Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    // For "LegicPid" only IdStamp and PidLength are carried over.
                    case "LegicPid":
                        CLegicPid dest_LegicPid = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        dest_LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        dest_LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    // For "MifarePid" the two key values plus BlockNo and KeyNo are copied. The
                    // Ssfc and LegicPid blocks keep their defaults.
                    case "MifarePid":
                        CMifarePid dest_MifarePid = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        dest_MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        dest_MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        dest_MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        dest_MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    // An unrecognized CardType copies no attribute block, although CardType itself
                    // was already copied above.
                    default:
                        break;
                }
            }

            /*User*/
            dest.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // This loop must run after the auth device settings are written, because it reads
            // DeviceAuthMethod, CardType and BiometricAuthDeviceType from dest, not from source.
            DataObjectV30B.Device.UserAuth.CUserInfo dstUser = null;
            foreach (DataObjectV34.Device.UserAuth.CUserInfo srcUser in source.Authentication.UserCollection)
            {
                // Only users flagged Delete are converted. Other users are not carried into the
                // V30B collection.
                if (DataObjectV34.Device.Common.CEnumDefine.EEditFlag.Delete == srcUser.EditFlag)
                {
                    dstUser = CUserConvert.v34ToV30B(srcUser);
                    dstUser.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Users without auth data, meaning null or zero length, are still added below,
                    // but they get no "Exist" marker and no method fields.
                    if (dstUser.UserAuthData.AuthData != null && dstUser.UserAuthData.AuthData.Length > 0)
                    {
                        if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
                        {
                            // Marks the user as having biometric data, copies AuthNo from
                            // AuthUserSetting into UserAuthData, and records the method and device
                            // type. With the override above, the type is "Au101".
                            dstUser.AuthUserSetting.BiometricAuthData = "Exist";
                            dstUser.UserAuthData.AuthNo = dstUser.AuthUserSetting.AuthNo;
                            dstUser.UserAuthData.DeviceAuthMethod = "BiometricAuth";
                            dstUser.UserAuthData.BiometricAuthDeviceType = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
                        }
                        else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
                        {
                            // Card branch: the same marker and AuthNo copy, with the card type
                            // taken from dest. If the method is neither "BiometricAuth" nor
                            // "CardAuth", the user is left as the converter returned it, apart
                            // from the Delete flag.
                            dstUser.AuthUserSetting.CardAuthData = "Exist";
                            dstUser.UserAuthData.AuthNo = dstUser.AuthUserSetting.AuthNo;
                            dstUser.UserAuthData.DeviceAuthMethod = "CardAuth";
                            dstUser.UserAuthData.CardType = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
                        }
                    }
                    // Added whether or not the auth data branch ran, so every deleted source user
                    // appears once in the result.
                    dest.Authentication.UserCollection.Add(dstUser);
                }
            }

            /*Track*/
            dest.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Tracks use the same Delete-only filter and re-flagging as the address collections.
            DataObjectV30B.Device.UserAuth.CTrackInfo dstTrack = null;
            foreach (DataObjectV34.Device.UserAuth.CTrackInfo srcTrack in source.Authentication.TrackCollection)
            {
                if (DataObjectV34.Device.Common.CEnumDefine.EEditFlag.Delete == srcTrack.EditFlag)
                {
                    dstTrack = CTrackConvert.v34ToV30B(srcTrack);
                    dstTrack.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Authentication.TrackCollection.Add(dstTrack);
                }
            }

            /***DeviceAdminSetting***/
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v34ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            
            // Any dest field not assigned here keeps the value the V30B constructor gave it.
            return dest;
        }

        /// <summary>
        /// Same sequence as FromV34 for V401 input, using the v401 converters. It differs in three
        /// ways: BiometricAuthDeviceType is copied from the source, there is no "BiometricAuth"
        /// override, and users get no post-processing after conversion.
        /// </summary>
        public static DataObjectV30B.Device.CDeviceData FromV401(DataObjectV401.Device.CDeviceData source)
        {
            // As in FromV34, the nested members of the new object must already exist, because they
            // are written directly.
            DataObjectV30B.Device.CDeviceData dest = new DataObjectV30B.Device.CDeviceData();

            //Address
            /*Abbr*/
            dest.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            DataObjectV30B.Device.Address.CAbbr dstAbbr = null;
            // Abbreviations not flagged Delete in the V401 enum are dropped. Each kept one is
            // converted with v401ToV30B.
            foreach (DataObjectV401.Device.Address.CAbbr srcAbbr in source.Address.AbbrCollection)
            {
                if (DataObjectV401.Device.Common.CEnumDefine.EEditFlag.Delete == srcAbbr.EditFlag)
                {
                    dstAbbr = CAbbrConvert.v401ToV30B(srcAbbr);
                    // Re-flagged with the V30B enum value, because the converter's flag mapping is
                    // not relied on.
                    dstAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.AbbrCollection.Add(dstAbbr);
                }
            }

            /*GroupAbbr*/
            dest.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DataObjectV30B.Device.Address.CGroupAbbr dstGroupAbbr = null;
            // Group abbreviations: Delete-only filter, v401 converter and Delete re-flag, as
            // above.
            foreach (DataObjectV401.Device.Address.CGroupAbbr srcGroupAbbr in source.Address.GroupAbbrCollection)
            {
                if (DataObjectV401.Device.Common.CEnumDefine.EEditFlag.Delete == srcGroupAbbr.EditFlag)
                {
                    dstGroupAbbr = CGroupAbbrConvert.v401ToV30B(srcGroupAbbr);
                    dstGroupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.GroupAbbrCollection.Add(dstGroupAbbr);
                }
            }

            /*ProgramKeyCollection*/
            dest.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            DataObjectV30B.Device.Address.CProgramKey dstProgramKey = null;
            // Program keys follow the same pattern as the other address collections.
            foreach (DataObjectV401.Device.Address.CProgramKey srcProgramKey in source.Address.ProgramKeyCollection)
            {
                if (DataObjectV401.Device.Common.CEnumDefine.EEditFlag.Delete == srcProgramKey.EditFlag)
                {
                    dstProgramKey = CProgramKeyConvert.v401ToV30B(srcProgramKey);
                    dstProgramKey.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Address.ProgramKeyCollection.Add(dstProgramKey);
                }
            }

            //Authentication
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV401(source.Authentication.AuthSetting);
            // The converted V401 auth setting is flagged Delete unconditionally, matching the V34
            // path.
            dest.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;

            // A null source method would make the Equals call below throw.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            // The V401 source carries its own biometric device type, so it is copied directly
            // instead of being forced to "Au101".
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Only the card branch exists here; a "BiometricAuth" method copies nothing beyond the
            // fields already assigned above.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The switch picks the same three card types as the V34 path; any other type
                // leaves all attribute blocks as constructed.
                switch (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // Alias for the destination Ssfc block; the field copies match the V34
                        // path.
                        CSsfc dest_Ssfc = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        dest_Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest_Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest_Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest_Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest_Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list again yields ten zero-filled codes. Otherwise each
                        // source code is appended in order after any entries the destination
                        // already held.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int srcCountNum = 0; srcCountNum <= 9; srcCountNum++)
                            {
                                // Each filled holder is appended through Copy(), as in the V34
                                // path.
                                CDiscriminationCodeinf dstCountNum = new CDiscriminationCodeinf();
                                dstCountNum.DiscriminationCode = "00000000000000000000";
                                dest_Ssfc.DiscriminationCodeList.Add(dstCountNum.Copy());
                            }
                        }
                        else
                        {
                            // The inclusive bound of Count - 1 makes exactly Count iterations; for
                            // example, five source codes give five destination entries.
                            for (int srcCountNum = 0; srcCountNum <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; srcCountNum++)
                            {
                                CDiscriminationCodeinf dstCountNum = new CDiscriminationCodeinf();
                                dstCountNum.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[srcCountNum].DiscriminationCode;
                                dest_Ssfc.DiscriminationCodeList.Add(dstCountNum.Copy());
                            }
                        }
                        // CompanyCode is copied regardless of how the code list was filled.
                        dest_Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    // LegicPid copies only IdStamp and PidLength.
                    case "LegicPid":
                        CLegicPid dest_LegicPid = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        dest_LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        dest_LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    // MifarePid copies both key values, BlockNo and KeyNo.
                    case "MifarePid":
                        CMifarePid dest_MifarePid = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        dest_MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        dest_MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        dest_MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        dest_MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    // Unknown card types copy no attribute data.
                    default:
                        break;
                }
            }

            /*User*/
            dest.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DataObjectV30B.Device.UserAuth.CUserInfo dstUser = null;
            // Users flagged Delete are converted and re-flagged. Unlike FromV34, no "Exist"
            // marker, AuthNo, method, card type or device type is written afterwards, so those
            // fields are whatever v401ToV30B produced.
            foreach (DataObjectV401.Device.UserAuth.CUserInfo srcUser in source.Authentication.UserCollection)
            {
                if (DataObjectV401.Device.Common.CEnumDefine.EEditFlag.Delete == srcUser.EditFlag)
                {
                    dstUser = CUserConvert.v401ToV30B(srcUser);
                    dstUser.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Authentication.UserCollection.Add(dstUser);
                }
            }

            /*Track*/
            dest.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DataObjectV30B.Device.UserAuth.CTrackInfo dstTrack = null;
            // Tracks: Delete-only filter and re-flag, as in the V34 path.
            foreach (DataObjectV401.Device.UserAuth.CTrackInfo srcTrack in source.Authentication.TrackCollection)
            {
                if (DataObjectV401.Device.Common.CEnumDefine.EEditFlag.Delete == srcTrack.EditFlag)
                {
                    dstTrack = CTrackConvert.v401ToV30B(srcTrack);
                    dstTrack.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    dest.Authentication.TrackCollection.Add(dstTrack);
                }
            }


            /***DeviceAdminSetting***/
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v401ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // Returns the assembled object; fields not assigned here keep their constructor
            // values.
            return dest;
        }
    }
}
