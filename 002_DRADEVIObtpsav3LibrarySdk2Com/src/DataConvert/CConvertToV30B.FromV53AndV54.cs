/*
 * Builds a V30-B device data object from V53 or V54 device data, using one static method per
 * source format; the two methods run the same steps and differ only in source types and in which
 * per-item converter overload they call. Address entries, users and tracks are carried over only
 * when their EditFlag is Modify, and each converted item is stamped Modify again on the
 * destination. The authentication setting is converted with the source's IP-filter permission, and
 * the card and biometric device settings are copied field by field, with a further copy that
 * depends on the authentication method and card type. Users, tracks and the authentication section
 * all leave with ThreeWayFunctionSetting set to true.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// Class to convert to V30-B format
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// Convert data from V53 format to V30-B format
        /// </summary>
        /// <param name="source">source data</param>
        /// <returns>converted data</returns>
        [System.CLSCompliant(false)]
        public static v3.DataObjectV30B.Device.CDeviceData FromV53(v4.DataObjectV53.Device.CDeviceData source)
        {
            // Starts from a new V30-B object, so any destination field this method never assigns
            // keeps whatever the CDeviceData constructor gives it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData tDest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
            // Replacing the collection drops any entries the constructor may have created, so the
            // abbreviation list holds only converted source entries.
            tDest.Address.AbbrCollection = new CAbbrCollection();
            CAbbr tAbbr = null;
            CGroupAbbr tGroup;
            CProgramKey tProgram;
            CUserInfo tUser;
            CTrackInfo tTrack;
            // Source entries with any EditFlag other than Modify are skipped, so an empty source
            // or one with no modified entries yields an empty collection.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV53.Device.Address.CAbbr tUnit in source.Address.AbbrCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV53.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    // The per-item converter does the field mapping; this method only filters,
                    // re-flags and collects its results.
                    tAbbr = CAbbrConvert.V53ToV30B(tUnit);
                    // The flag is set after conversion, so the destination entry is marked Modify
                    // whatever flag the converter itself assigned.
                    tAbbr.EditFlag = CEnumDefine.EEditFlag.Modify;
                    tDest.Address.AbbrCollection.Add(tAbbr);
                }
            }
            // Group abbreviations follow the same rule as single abbreviations: a fresh
            // collection, Modify entries only, each re-flagged Modify.
            tDest.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            tGroup = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV53.Device.Address.CGroupAbbr tUnit in source.Address.GroupAbbrCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV53.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tGroup = CGroupAbbrConvert.V53ToV30B(tUnit);
                    tGroup.EditFlag = CEnumDefine.EEditFlag.Modify;
                    tDest.Address.GroupAbbrCollection.Add(tGroup);
                }
            }
            // Program keys are filtered and re-flagged in the same way as the two address
            // collections above.
            tDest.Address.ProgramKeyCollection = new CProgramKeyCollection();
            tProgram = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV53.Device.Address.CProgramKey tUnit in source.Address.ProgramKeyCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV53.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tProgram = CProgramKeyConvert.V53ToV30B(tUnit);
                    tProgram.EditFlag = CEnumDefine.EEditFlag.Modify;
                    tDest.Address.ProgramKeyCollection.Add(tProgram);
                }
            }

            // The converter also receives the source's IP-filter permission flag, so the converted
            // authentication setting can depend on whether the device allows IP filter settings.
            tDest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV53(source.Authentication.AuthSetting,source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);

            // The same permission flag is copied into the destination's support-function info, so
            // the result stays consistent with the value passed to the converter.
            tDest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;

            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This must run after AuthSetting has been replaced by the converter's result; setting
            // the flag any earlier would mark an object that is then discarded.
            tDest.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.Modify;
            // The branch on the authentication method further down reads this destination value,
            // so this copy has to come before it.
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // The card-type switch below reads the destination's CardType, so it depends on this
            // copy having been made first.
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            // These biometric fields are copied whatever the authentication method is; only
            // AlarmSound waits for the biometric branch below.
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // Only an exact "BiometricAuth" or "CardAuth" method gets the extra copy below; any
            // other method keeps just the general fields copied above.
            if (tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // The biometric fields are written through this local, and this branch is the only
                // place AlarmSound is copied from the source.
                CBiometricAuthSetting tBioAuth = tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                tBioAuth.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                tBioAuth.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                tBioAuth.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                tBioAuth.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                CAuthDeviceSetting tAuthDevice = tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // The switch needs an exact, case-sensitive match on the copied card type; only
                // four types get their attribute settings copied.
                switch (tAuthDevice.CardAuthSetting.CardType)
                {
                    // SSFC
                    case "Ssfc":
                        // Only the SSFC attribute block is filled in for this card type; the
                        // attribute blocks for the other card types are not touched.
                        CSsfc tSSFC = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        tSSFC.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        tSSFC.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        tSSFC.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        tSSFC.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        tSSFC.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source code list is not carried over as empty: the destination
                        // instead gets a fixed set of entries.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // The loop runs for i = 0 through 9, so ten entries are appended, each
                            // carrying the same literal code string.
                            for (int i = 0; i <= 9; ++i)
                            {
                                CDiscriminationCodeinf tdiscriminationCodeInfDest = new CDiscriminationCodeinf();
                                tdiscriminationCodeInfDest.DiscriminationCode = "00000000000000000000";
                                // Each appended entry is the result of Copy() on a freshly built
                                // object, not the object itself.
                                tSSFC.DiscriminationCodeList.Add(tdiscriminationCodeInfDest.Copy());
                            }
                        }
                        else
                        {
                            // Every source entry is read in order by index, so a source list of 3
                            // codes gives i = 0, 1, 2 and three destination entries in the same
                            // order.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; ++i)
                            {
                                CDiscriminationCodeinf tdiscriminationCodeInfDest = new CDiscriminationCodeinf();
                                // Only the DiscriminationCode value is taken from each source
                                // entry; a new destination object is built to hold it.
                                tdiscriminationCodeInfDest.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                // Entries are appended to the destination list, so its final
                                // length is whatever it held before plus the source count.
                                tSSFC.DiscriminationCodeList.Add(tdiscriminationCodeInfDest.Copy());
                            }
                        }
                        // The company code is copied after the list in both branches, so it is set
                        // whether or not the source list was empty.
                        tSSFC.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;

                    // Legic
                    case "LegicPid":
                        // For LegicPid cards only the ID stamp and PID length are copied into the
                        // destination's LegicPid block.
                        CLegicPid tLEGIC = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        tLEGIC.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        tLEGIC.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;

                    // MIFARE
                    case "MifarePid":
                        // For MifarePid cards the two keys, block number and key number are copied
                        // into the destination's MifarePid block.
                        CMifarePid tMIFARE = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        tMIFARE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        tMIFARE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        tMIFARE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        tMIFARE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;

                    // HID iClass
                    case "HidIClass":
                        // For HidIClass cards the block number, byte address and length of the ID
                        // are copied into the destination's HidIClass block.
                        CHidIClass tHID = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        tHID.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        tHID.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        tHID.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;

                    // Any other card type, including an empty one, leaves every card attribute
                    // block as the new destination object created it.
                    default:
                        break;
                }

            }

            // Users are converted only when flagged Modify, into a fresh collection that replaces
            // the constructor's.
            tDest.Authentication.UserCollection = new CUserInfoCollection();
            tUser = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CUserInfo tUnit in source.Authentication.UserCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV53.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tUser = CUserConvert.V53ToV30B(tUnit);
                    tUser.EditFlag = CEnumDefine.EEditFlag.Modify;
                    // Every carried-over user is given ThreeWayFunctionSetting = true, whatever
                    // the per-item converter produced.
                    tUser.ThreeWayFunctionSetting = true;
                    tDest.Authentication.UserCollection.Add(tUser);
                }
            }

            // Tracks follow the same rule as users: Modify entries only, each re-flagged Modify.
            tDest.Authentication.TrackCollection = new CTrackInfoCollection();
            tTrack = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV53.Device.UserAuth.CTrackInfo tUnit in source.Authentication.TrackCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV53.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tTrack = CTrackConvert.V53ToV30B(tUnit);
                    tTrack.EditFlag = CEnumDefine.EEditFlag.Modify;
                    // Like users, each converted track has ThreeWayFunctionSetting forced to true.
                    tTrack.ThreeWayFunctionSetting = true;
                    tDest.Authentication.TrackCollection.Add(tTrack);
                }
            }

            // The referral licence setting is converted as one object, with no EditFlag filter,
            // and replaces the destination's own instance.
            tDest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V53ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            //ThreeWayFunction
            tDest.Authentication.ThreeWayFunctionSetting = true;
            // The returned object also carries ThreeWayFunctionSetting = true on the
            // authentication section, matching the per-user and per-track flags set above.
            return tDest;
        }

        /// <summary>
        /// Convert data from V54 format to V30-B format
        /// </summary>
        /// <param name="source">source data</param>
        /// <returns>converted data</returns>
        [System.CLSCompliant(false)]
        public static v3.DataObjectV30B.Device.CDeviceData FromV54(v4.DataObjectV54.Device.CDeviceData source)
        {
            // Runs the same steps as FromV53, but on V54 source types and calling the V54ToV30B
            // converter overloads.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData tDest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();
            tDest.Address.AbbrCollection = new CAbbrCollection();
            CAbbr tAbbr = null;
            CGroupAbbr tGroup;
            CProgramKey tProgram;
            CUserInfo tUser;
            CTrackInfo tTrack;
            // Only V54 abbreviations whose V54 EditFlag is Modify are converted; all others are
            // dropped from the result.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV54.Device.Address.CAbbr tUnit in source.Address.AbbrCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV54.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    // The V54 overload of the abbreviation converter maps the fields; the Modify
                    // flag is stamped on afterwards.
                    tAbbr = CAbbrConvert.V54ToV30B(tUnit);
                    tAbbr.EditFlag = CEnumDefine.EEditFlag.Modify;
                    tDest.Address.AbbrCollection.Add(tAbbr);
                }
            }
            tDest.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            tGroup = null;
            // Group abbreviations use a fresh collection and the same Modify-only filter.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV54.Device.Address.CGroupAbbr tUnit in source.Address.GroupAbbrCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV54.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tGroup = CGroupAbbrConvert.V54ToV30B(tUnit);
                    tGroup.EditFlag = CEnumDefine.EEditFlag.Modify;
                    tDest.Address.GroupAbbrCollection.Add(tGroup);
                }
            }
            // Program keys use a fresh collection and the same Modify-only filter.
            tDest.Address.ProgramKeyCollection = new CProgramKeyCollection();
            tProgram = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV54.Device.Address.CProgramKey tUnit in source.Address.ProgramKeyCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV54.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tProgram = CProgramKeyConvert.V54ToV30B(tUnit);
                    tProgram.EditFlag = CEnumDefine.EEditFlag.Modify;
                    tDest.Address.ProgramKeyCollection.Add(tProgram);
                }
            }

            // As in the V53 path, the converter receives the source's IP-filter permission along
            // with the V54 authentication setting.
            tDest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV54(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);

            tDest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;

            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This has to follow the assignment from ConvertItemFromV54, which replaces the
            // AuthSetting object the flag is set on.
            tDest.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.Modify;
            // The method and card-type branches below read these copied destination values, so the
            // copies must stay ahead of them.
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // Only an exact "BiometricAuth" or "CardAuth" method gets the extra per-method copy;
            // any other value skips both branches.
            if (tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                CBiometricAuthSetting tBioAuth = tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                tBioAuth.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is copied only here, for the biometric method; IsAlarmSound was
                // already copied above for every method.
                tBioAuth.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                tBioAuth.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                tBioAuth.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                CAuthDeviceSetting tAuthDevice = tDest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // Card-specific attributes are copied only for the four case labels; the case
                // match on the card type is exact and case-sensitive.
                switch (tAuthDevice.CardAuthSetting.CardType)
                {
                    // SSFC
                    case "Ssfc":
                        CSsfc tSSFC = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        tSSFC.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        tSSFC.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        tSSFC.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        tSSFC.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        tSSFC.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // When the V54 source has no SSFC discrimination codes, ten entries with
                        // the fixed code literal are appended in their place.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // The bounds 0 through 9 give exactly ten appended entries.
                            for (int i = 0; i <= 9; ++i)
                            {
                                CDiscriminationCodeinf tdiscriminationCodeInfDest = new CDiscriminationCodeinf();
                                tdiscriminationCodeInfDest.DiscriminationCode = "00000000000000000000";
                                tSSFC.DiscriminationCodeList.Add(tdiscriminationCodeInfDest.Copy());
                            }
                        }
                        else
                        {
                            // Otherwise the source entries are walked by index from 0 to Count -
                            // 1, keeping their order, one destination entry per source entry.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; ++i)
                            {
                                CDiscriminationCodeinf tdiscriminationCodeInfDest = new CDiscriminationCodeinf();
                                tdiscriminationCodeInfDest.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                // The result of Copy() is what lands in the list, in the same way
                                // as in the V53 path.
                                tSSFC.DiscriminationCodeList.Add(tdiscriminationCodeInfDest.Copy());
                            }
                        }
                        // The company code is taken from the source whatever happened to the code
                        // list.
                        tSSFC.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;

                    // Legic
                    case "LegicPid":
                        // LegicPid copies only the ID stamp and PID length.
                        CLegicPid tLEGIC = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        tLEGIC.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        tLEGIC.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;

                    // MIFARE
                    case "MifarePid":
                        // MifarePid copies both keys plus the block and key numbers.
                        CMifarePid tMIFARE = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        tMIFARE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        tMIFARE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        tMIFARE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        tMIFARE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;

                    // HID iClass
                    case "HidIClass":
                        // HidIClass copies the ID block number, byte address and length.
                        CHidIClass tHID = tAuthDevice.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        tHID.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        tHID.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        tHID.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;

                    // Unlisted card types leave all card attribute blocks at their default
                    // contents.
                    default:
                        break;
                }

            }

            // V54 users pass the same filter: only those flagged Modify reach the new collection.
            tDest.Authentication.UserCollection = new CUserInfoCollection();
            tUser = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CUserInfo tUnit in source.Authentication.UserCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV54.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tUser = CUserConvert.V54ToV30B(tUnit);
                    tUser.EditFlag = CEnumDefine.EEditFlag.Modify;
                    // Each converted V54 user gets ThreeWayFunctionSetting = true, as in the V53
                    // path.
                    tUser.ThreeWayFunctionSetting = true;
                    tDest.Authentication.UserCollection.Add(tUser);
                }
            }

            // V54 tracks are filtered, re-flagged Modify and collected the same way as users.
            tDest.Authentication.TrackCollection = new CTrackInfoCollection();
            tTrack = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV54.Device.UserAuth.CTrackInfo tUnit in source.Authentication.TrackCollection)
            {
                if (tUnit.EditFlag == v4.DataObjectV54.Device.Common.CEnumDefine.EEditFlag.Modify)
                {
                    tTrack = CTrackConvert.V54ToV30B(tUnit);
                    tTrack.EditFlag = CEnumDefine.EEditFlag.Modify;
                    // Each converted V54 track also gets ThreeWayFunctionSetting = true.
                    tTrack.ThreeWayFunctionSetting = true;
                    tDest.Authentication.TrackCollection.Add(tTrack);
                }
            }

            // The V54 referral licence setting is converted whole, without any EditFlag check.
            tDest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V54ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            //ThreeWayFunction
            tDest.Authentication.ThreeWayFunctionSetting = true;
            // The authentication-level ThreeWayFunctionSetting is set to true before the object is
            // returned, as FromV53 does.
            return tDest;
        }

    }

}
