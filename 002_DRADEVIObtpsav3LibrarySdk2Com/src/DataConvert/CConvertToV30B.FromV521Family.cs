/*
 * Builds a new V30B device-data object from a V521, v52111 or V5211 device-data object, with one
 * static method for each source family and no state shared between calls. Each method replaces the
 * target's abbreviation, group abbreviation, program key, user and track collections with new
 * ones. These hold only the source entries flagged Delete, converted item by item through the
 * CAbbrConvert, CGroupAbbrConvert, CProgramKeyConvert, CUserConvert and CTrackConvert helpers and
 * then flagged Delete again. The auth setting goes through CAuthConvert and is also flagged
 * Delete, and the device-level ThreeWayFunctionSetting always ends true. Only FromV521 copies the
 * authentication method, card, biometric and licence settings from the source.
 */
using System;
using System.Runtime.CompilerServices;
using System.Security.Cryptography;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert;



namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// バージョンの変換クラス
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// バージョンV521からV30Bへの変換
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV521(DRADEVIO.bt.psa.v4.DataObjectV521.Device.CDeviceData source)
        {
            // The target starts from a fresh V30B object. Any field not assigned below keeps the
            // default that the V30B constructor gives it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData target = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

			#region Address.AbbrCollection

            // The collection is replaced with a new one, so anything the target constructor may
            // have placed here is discarded.
            target.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // The loop walks the source by index in its own order. It reads
            // source.Address.AbbrCollection once per pass, so a null source, Address or collection
            // throws NullReferenceException before anything is converted.
            for (int i = 0; i < source.Address.AbbrCollection.Count; i++)
            {
                // Only entries flagged Delete in the source are carried over, and all other
                // entries are dropped. An empty source collection gives an empty target
                // collection, never a null one.
                if (source.Address.AbbrCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The V521 overload of the abbreviation converter builds the V30B item. The
                    // next line writes to the returned object straight away, so this code relies
                    // on the converter returning a non-null item.
                    DataObjectV30B.Device.Address.CAbbr Temp_Data =CAbbrConvert.V521ToV30B(source.Address.AbbrCollection[i]);
                    // The Delete flag is set again after conversion, so the target flag does not
                    // depend on how the per-item converter maps EditFlag.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept items are appended in source order, but their positions close up. For
                    // example, a five-entry source whose second and fourth entries are Delete
                    // gives a two-entry target holding those two, in that order.
                    target.Address.AbbrCollection.Add(Temp_Data);
                }
            }
 
            #endregion



			#region Address.GroupAbbrCollection
            // The group abbreviations follow the same pattern as the abbreviations. The target
            // collection is replaced, so it holds only what this loop adds.
            target.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            for (int i = 0; i < source.Address.GroupAbbrCollection.Count; i++)
            {

                // Entries with any EditFlag other than Delete are skipped and do not appear in the
                // V30B result at all.
                if (source.Address.GroupAbbrCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The group abbreviation converter for V521 builds each item, and it runs only
                    // for entries that passed the Delete test.
                    DataObjectV30B.Device.Address.CGroupAbbr Temp_Data = CGroupAbbrConvert.V521ToV30B(source.Address.GroupAbbrCollection[i]);
                    // The V30B Delete flag is forced here as well, so the result does not depend
                    // on how the converter maps EditFlag.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Surviving group abbreviations keep their relative source order.
                    target.Address.GroupAbbrCollection.Add(Temp_Data);
                    
                }
            }

			#endregion


			#region Address.ProgramKeyCollection
            // The program key collection is rebuilt from scratch in the same way, so an empty
            // source gives an empty, non-null collection.
            target.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            // The index loop reads Count on every pass. A null program key collection in the
            // source throws here.
            for (int i = 0; i < source.Address.ProgramKeyCollection.Count; i++)
            {
                // As with the address lists, only program keys marked Delete in the V521 source
                // are converted.
                if (source.Address.ProgramKeyCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The per-item converter for program keys produces the V30B object that is
                    // flagged and added below.
                    DataObjectV30B.Device.Address.CProgramKey Temp_Data = CProgramKeyConvert.V521ToV30B(source.Address.ProgramKeyCollection[i]);
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Program keys are appended in the order they appear among the Delete-flagged
                    // source entries.
                    target.Address.ProgramKeyCollection.Add(Temp_Data);
                }
            }
			#endregion



			#region Authentication.AuthSetting

            // Unlike the collections, the auth setting is converted with no EditFlag test, so it
            // is always carried over and replaces whatever the target constructor held.
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV521(source.Authentication.AuthSetting);
            // Setting the store mode before line 82 is not order-sensitive. These
            // DeviceAdminSetting copies write to a separate object from
            // Authentication.AuthSetting.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // Setting EditFlag to Delete after the conversion overrides whatever flag the
            // converter produced, so the carried-over auth setting is always marked for deletion.
            target.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            // DeviceAuthMethod has to be copied before the branch at line 93, because the branch
            // tests the target's value.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // CardType has to be copied before the card switch below, because that switch reads
            // CardType from the target, not from the source.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // CardType2 and CardActionSetting are copied for every authentication method, not only
            // when the method is CardAuth.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            // CardActionSetting is copied as a plain assignment, with no conversion between the
            // two versions.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            // The biometric fields copied here are copied again inside the BiometricAuth branch.
            // That branch also copies AlarmSound, which is not copied at this point.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            // The biometric device type is copied unconditionally here, and the BiometricAuth
            // branch writes the same value again.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            // IsAlarmSound is copied only at this point. The separate AlarmSound field is filled
            // only inside the BiometricAuth branch.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            // The biometric SecurityLevel is copied for every authentication method, so a
            // card-based device still carries the source's biometric level.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // IsPrinterJobStoreMode is copied next to PrinterJobStoreMode, which was copied
            // earlier. The two fields are assigned independently.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // DeviceAuthMethod is compared by exact, case-sensitive string. Only "BiometricAuth"
            // and "CardAuth" get extra copying here, and any other method keeps just the fields
            // copied above. If DeviceAuthMethod arrives null from the source, this Equals call
            // throws a NullReferenceException.
            if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // The local names the target's biometric setting, and the four assignments below
                // write through it using values from the matching source object.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometricAuthSet = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // BioActionSetting was already copied before the branch, so this write stores the
                // same value again.
                biometricAuthSet.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound reaches the target only when the method is exactly "BiometricAuth".
                // For any other method it keeps the V30B default.
                biometricAuthSet.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                // The security level is rewritten with the same source value that was copied
                // before the branch.
                biometricAuthSet.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                // The device type is also written a second time, and it is the last biometric
                // field set in this branch.
                biometricAuthSet.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The card attribute blocks below are reached through this local. Which block is
                // used depends on the CardType copied earlier from the source.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authDeviceSetting = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // CardType picks which attribute block is filled. It is matched by exact string,
                // and an unmatched type goes to the default case and copies no attributes.
                switch (authDeviceSetting.CardAuthSetting.CardType)
                {
                    // For "Ssfc" the room, floor, building, area and security level numbers, the
                    // discrimination codes and the company code are all copied from the source's
                    // Ssfc block.
                    case "Ssfc":
                        {
                            // The Ssfc values from the source are written into this target Ssfc
                            // block. Its discrimination code list is added to, not replaced, so
                            // entries already present from the constructor stay in front.
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                            // An empty source list is padded with exactly ten entries (i from 0
                            // through 9), so the converted Ssfc list is never empty.
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                // The counter starts at 0, and with the test i <= 9 the loop runs
                                // for 0 through 9, which is ten passes.
                                int i = 0;
                                // The loop bound is fixed at 9 and does not depend on any source
                                // value.
                                while (i <= 9)
                                {
                                    DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCodeInfo = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    // Each padding entry holds a fixed string of twenty '0'
                                    // characters.
                                    discriminationCodeInfo.DiscriminationCode = "00000000000000000000";
                                    // A copy of the entry is added, not the local instance, so
                                    // entries added on each pass stay separate objects.
                                    ssfc.DiscriminationCodeList.Add(discriminationCodeInfo.Copy());
                                    // The pre-increment only advances the counter. After the tenth
                                    // pass i is 10 and the loop ends.
                                    ++i;
                                }
                            }
                            else
                            {
                                // intDisNum is Count - 1, so j runs from 0 through Count - 1 and
                                // every source code is copied once, in the same order. For
                                // example, three source codes give j = 0, 1, 2. Unlike the empty
                                // case, no padding up to ten is done.
                                for (int intDisNum = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1, j = 0; j <= intDisNum; ++j)
                                {
                                    // A fresh entry is built for each source code, and only
                                    // DiscriminationCode is taken from the source entry. Any other
                                    // member keeps the CDiscriminationCodeinf constructor default.
                                    DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCodeInfo = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    discriminationCodeInfo.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[j].DiscriminationCode;
                                    // The copy is what goes into the list, as in the padding loop,
                                    // so the list never holds the local instance.
                                    ssfc.DiscriminationCodeList.Add(discriminationCodeInfo.Copy());
                                }
                            }
                            // CompanyCode is copied after the list in both branches, so it is set
                            // whether the source list was empty or not.
                            ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                            break;
                        }
                    // For "LegicPid" only IdStamp and PidLength are copied. The other attribute
                    // blocks keep their V30B defaults.
                    case "LegicPid":
                        {
                            // Only the target's LegicPid block is written, and the Ssfc, MifarePid
                            // and HidIClass blocks are left untouched.
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicPidSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            legicPidSetting.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            legicPidSetting.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                            break;
                        }
                    // For "MifarePid" both keys, the block number and the key number are copied as
                    // plain assignments.
                    case "MifarePid":
                        {
                            // The two Mifare keys are copied as they stand, with no conversion or
                            // check between the versions.
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePidSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            MifarePidSetting.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            MifarePidSetting.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            MifarePidSetting.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            MifarePidSetting.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                            break;
                        }
                    // For "HidIClass" the ID block number, byte address and length are copied.
                    case "HidIClass":
                        {
                            // The three HidIClass fields are taken from the source's HidIClass
                            // block, whatever the other card blocks hold.
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIClassSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                            hidIClassSetting.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            hidIClassSetting.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            hidIClassSetting.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                            break;
                        }
                    // Any other card type, including one that differs only in letter case, copies
                    // no attributes.
                    default:
                        {
                            break;
                        }
                }
            }
            #endregion



			#region Authentication.UserCollection

            // The user collection is replaced, so the result holds only users converted in this
            // loop.
            target.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Users are visited in source order. A null user collection in the source throws when
            // Count is read.
            for (int i = 0; i < source.Authentication.UserCollection.Count; i++)
            {
                // Users whose flag is not Delete are left out of the V30B result entirely.
                if (source.Authentication.UserCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The per-item converter produces a new target object, and that object is then
                    // flagged and added.
                    DataObjectV30B.Device.UserAuth.CUserInfo Temp_Data = CUserConvert.V521ToV30B(source.Authentication.UserCollection[i]);
                    // The V30B Delete flag is forced after the conversion, so the result does not
                    // rely on the converter's flag mapping.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Each deleted user is also marked with ThreeWayFunctionSetting = true, the
                    // same as the device-level flag set at the end of the method.
                    Temp_Data.ThreeWayFunctionSetting = true;
                    // Kept users are appended in source order.
                    target.Authentication.UserCollection.Add(Temp_Data);
                }
            }

            #endregion



			#region Authentication.TrackCollection

            // The track collection is rebuilt empty before the loop, so nothing from the
            // constructor survives.
            target.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Tracks are walked by index, and the source collection is only read.
            for (int i = 0; i < source.Authentication.TrackCollection.Count; i++)
            {
                // The same Delete-only test used for users decides which tracks are kept.
                if (source.Authentication.TrackCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV521.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The V521 track converter builds each kept entry.
                    DataObjectV30B.Device.UserAuth.CTrackInfo Temp_Data = CTrackConvert.V521ToV30B(source.Authentication.TrackCollection[i]);
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Track entries get the same Delete flag and ThreeWayFunctionSetting marking
                    // that users get.
                    Temp_Data.ThreeWayFunctionSetting = true;

                    // Kept tracks are appended in source order.
                    target.Authentication.TrackCollection.Add(Temp_Data);
                }
            }


			#endregion

            // Licence settings are converted whole, with no filter on EditFlag.
            target.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V521ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

			#region EnableFuction
            // The device-level ThreeWayFunctionSetting is set to true on every conversion,
            // whatever the source holds.
            target.Authentication.ThreeWayFunctionSetting = true;
			#endregion
            // Every section above runs on each call, and the method returns only here. FromV521 is
            // the only one of the three methods that fills DeviceAdminSetting and the licence
            // setting from the source.
            return target;
		}





        /// <summary>
        /// バージョンv521.11.1からV30Bへの変換
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData Fromv52111(DRADEVIO.bt.psa.v4.DataObjectv52111.Device.CDeviceData source)
        {
            // Fromv52111 starts from a fresh V30B object too. Everything it does not assign keeps
            // the constructor default, including all DeviceAdminSetting values.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData target = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

			#region Address.AbbrCollection

            // The abbreviation list is replaced, so an empty source gives an empty, non-null
            // collection.
            target.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // The index loop reads the v52111 source in order, and a null collection throws when
            // Count is read.
            for (int i = 0; i < source.Address.AbbrCollection.Count; i++)
            {
                // Only Delete-flagged entries of the v52111 source are carried over.
                if (source.Address.AbbrCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The v52111 overload of the abbreviation converter is used here. It is a
                    // separate method from the V521 one.
                    DataObjectV30B.Device.Address.CAbbr Temp_Data =CAbbrConvert.v52111ToV30B(source.Address.AbbrCollection[i]);
                    // Forcing Delete after conversion keeps the target flag independent of the
                    // converter.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept entries are appended in source order.
                    target.Address.AbbrCollection.Add(Temp_Data);
                }
            }

			#endregion



			#region Address.GroupAbbrCollection
            // Group abbreviations follow the same replace-then-filter pattern.
            target.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            for (int i = 0; i < source.Address.GroupAbbrCollection.Count; i++)
            {

                // The test compares against the v52111 enum's Delete value, not the V521 one.
                if (source.Address.GroupAbbrCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // Each kept group abbreviation goes through the v52111 converter.
                    DataObjectV30B.Device.Address.CGroupAbbr Temp_Data = CGroupAbbrConvert.v52111ToV30B(source.Address.GroupAbbrCollection[i]);
                    // The converted item is flagged Delete in the V30B enum.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Order among the kept entries follows the source.
                    target.Address.GroupAbbrCollection.Add(Temp_Data);

                }
            }

			#endregion


			#region Address.ProgramKeyCollection
            // The program key collection is rebuilt empty before filtering.
            target.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Every source program key is visited once.
            for (int i = 0; i < source.Address.ProgramKeyCollection.Count; i++)
            {
                // Only Delete-flagged v52111 program keys pass.
                if (source.Address.ProgramKeyCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The v52111 program key converter builds each target item.
                    DataObjectV30B.Device.Address.CProgramKey Temp_Data = CProgramKeyConvert.v52111ToV30B(source.Address.ProgramKeyCollection[i]);
                    // The Delete flag is reapplied after conversion.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept program keys are appended in source order.
                    target.Address.ProgramKeyCollection.Add(Temp_Data);
                }
            }
			#endregion
			#region Authentication.AuthSetting

            // The converted auth setting is always flagged Delete, overriding the converter's
            // flag.
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV52111(source.Authentication.AuthSetting);
            // This runs right after the conversion, so the flag the converter produced is
            // overwritten.
            target.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;

            // This method never copies DeviceAuthMethod or CardType from the source, so these
            // tests only see the values set by the V30B constructor. No card or biometric
            // attributes are copied in either branch.
            if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // In this branch nothing is assigned to the target, so its biometric settings keep
                // their defaults.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometricAuthSet = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
            }
            else if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The branch reads the target's card type, which this method leaves at the
                // constructor value.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authDeviceSetting = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // Whichever case matches, no field of the target changes here.
                switch (authDeviceSetting.CardAuthSetting.CardType)
                {
                    // Unlike FromV521, the Ssfc case here copies no attributes and adds no
                    // discrimination codes.
                    case "Ssfc":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            break;
                        }
                    // No LegicPid values are copied from the source.
                    case "LegicPid":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicPidSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            break;
                        }
                    // No Mifare keys or block numbers are copied from the source.
                    case "MifarePid":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePidSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            break;
                        }
                    // No HidIClass values are copied from the source.
                    case "HidIClass":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIClassSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                            break;
                        }
                    // The default case does nothing, the same as the named cases in this method.
                    default:
                        {
                            break;
                        }
                }
            }
            #endregion



			#region Authentication.UserCollection

            // The user collection is replaced before filtering.
            target.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Users are read in source order.
            for (int i = 0; i < source.Authentication.UserCollection.Count; i++)
            {
                // Only users flagged Delete are kept, and each is marked with
                // ThreeWayFunctionSetting = true.
                if (source.Authentication.UserCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The v52111 user converter builds each kept entry.
                    DataObjectV30B.Device.UserAuth.CUserInfo Temp_Data = CUserConvert.v52111ToV30B(source.Authentication.UserCollection[i]);
                    // The V30B Delete flag is forced on each kept user.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // The per-user flag matches the device-level flag set at the end.
                    Temp_Data.ThreeWayFunctionSetting = true;
                    // Kept users keep their source order.
                    target.Authentication.UserCollection.Add(Temp_Data);
                }
            }

			#endregion



			#region Authentication.TrackCollection

            // The track collection is rebuilt from scratch.
            target.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Each source track is checked once.
            for (int i = 0; i < source.Authentication.TrackCollection.Count; i++)
            {
                // Track entries follow the same Delete-only filter and marking as users.
                if (source.Authentication.TrackCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectv52111.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The v52111 track converter is used here.
                    DataObjectV30B.Device.UserAuth.CTrackInfo Temp_Data = CTrackConvert.v52111ToV30B(source.Authentication.TrackCollection[i]);
                    // The flag is forced to Delete after conversion.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept tracks are marked the same way as kept users.
                    Temp_Data.ThreeWayFunctionSetting = true;

                    // Tracks are appended in source order.
                    target.Authentication.TrackCollection.Add(Temp_Data);
                }
            }


			#endregion

			#region EnableFuction
            // The device-level ThreeWayFunctionSetting is always true in the result.
            target.Authentication.ThreeWayFunctionSetting = true;
			#endregion
            // Unlike FromV521, this result has no licence setting converted from the source and no
            // authentication device fields copied from it.
            return target;
		}




		/// <summary>
        /// バージョンV5211からV30Bへの変換
		/// </summary>
		/// <param name="source"></param>
		/// <returns></returns>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV5211(DRADEVIO.bt.psa.v4.DataObjectV5211.Device.CDeviceData source)  
        {
            // FromV5211 builds its result on a fresh V30B object in the same way as Fromv52111.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData target = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

			#region Address.AbbrCollection

            // The abbreviation list is replaced, so only entries added below remain.
            target.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // The source is walked by index, and a null collection throws when Count is read.
            for (int i = 0; i < source.Address.AbbrCollection.Count; i++)
            {
                // Only Delete-flagged V5211 entries are converted, and everything else is dropped.
                if (source.Address.AbbrCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The V5211 overload of the abbreviation converter is a separate method from
                    // the v52111 one.
                    DataObjectV30B.Device.Address.CAbbr Temp_Data =CAbbrConvert.V5211ToV30B(source.Address.AbbrCollection[i]);
                    // Delete is reapplied after conversion.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept abbreviations are appended in source order.
                    target.Address.AbbrCollection.Add(Temp_Data);
                }
            }

			#endregion



			#region Address.GroupAbbrCollection
            // Group abbreviations are filtered with the same pattern.
            target.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            for (int i = 0; i < source.Address.GroupAbbrCollection.Count; i++)
            {

                // The comparison uses the V5211 enum's Delete value.
                if (source.Address.GroupAbbrCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // Each kept item goes through the V5211 group converter.
                    DataObjectV30B.Device.Address.CGroupAbbr Temp_Data = CGroupAbbrConvert.V5211ToV30B(source.Address.GroupAbbrCollection[i]);
                    // The V30B flag is forced to Delete.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept entries keep their source order.
                    target.Address.GroupAbbrCollection.Add(Temp_Data);

                }
            }

			#endregion


			#region Address.ProgramKeyCollection
            // Program keys are rebuilt into a new collection.
            target.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Each source program key is visited once.
            for (int i = 0; i < source.Address.ProgramKeyCollection.Count; i++)
            {
                // Only Delete-flagged V5211 program keys are converted.
                if (source.Address.ProgramKeyCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The V5211 program key converter builds the target item.
                    DataObjectV30B.Device.Address.CProgramKey Temp_Data = CProgramKeyConvert.V5211ToV30B(source.Address.ProgramKeyCollection[i]);
                    // Delete is reapplied after conversion.
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    // Kept program keys are appended in order.
                    target.Address.ProgramKeyCollection.Add(Temp_Data);
                }
            }
			#endregion
			#region Authentication.AuthSetting

            // The converted auth setting always ends with EditFlag set to Delete.
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV5211(source.Authentication.AuthSetting);
            // This overrides whatever EditFlag ConvertItemFromV5211 returned.
            target.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;

            // As in Fromv52111, the authentication method and card type are not copied here, so
            // these branches test only the target's defaults.
            if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // No biometric values are written in this branch.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometricAuthSet = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
            }
            else if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The card type tested below is the target's constructor value.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authDeviceSetting = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // No case in this switch changes the target.
                switch (authDeviceSetting.CardAuthSetting.CardType)
                {
                    // No Ssfc values or discrimination codes are copied in this method.
                    case "Ssfc":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            break;
                        }
                    case "LegicPid":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicPidSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            break;
                        }
                    case "MifarePid":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePidSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            break;
                        }
                    case "HidIClass":
                        {
                            DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIClassSetting = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                            break;
                        }
                    // Unmatched card types also leave everything as it was.
                    default:
                        {
                            break;
                        }
                }
            }
            #endregion



			#region Authentication.UserCollection

            // The user collection is replaced before filtering.
            target.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Users are read in source order.
            for (int i = 0; i < source.Authentication.UserCollection.Count; i++)
            {
                // Users flagged Delete are kept and marked with ThreeWayFunctionSetting = true.
                if (source.Authentication.UserCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The V5211 user converter builds each kept entry.
                    DataObjectV30B.Device.UserAuth.CUserInfo Temp_Data = CUserConvert.V5211ToV30B(source.Authentication.UserCollection[i]);
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    Temp_Data.ThreeWayFunctionSetting = true;
                    target.Authentication.UserCollection.Add(Temp_Data);
                }
            }

			#endregion



			#region Authentication.TrackCollection

            target.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            for (int i = 0; i < source.Authentication.TrackCollection.Count; i++)
            {
                // Deleted track entries get the same marking as deleted users.
                if (source.Authentication.TrackCollection[i].EditFlag == DRADEVIO.bt.psa.v4.DataObjectV5211.Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The V5211 track converter builds each kept entry.
                    DataObjectV30B.Device.UserAuth.CTrackInfo Temp_Data = CTrackConvert.V5211ToV30B(source.Authentication.TrackCollection[i]);
                    Temp_Data.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete;
                    Temp_Data.ThreeWayFunctionSetting = true;

                    target.Authentication.TrackCollection.Add(Temp_Data);
                }
            }


			#endregion

			#region EnableFuction
            // The device-level ThreeWayFunctionSetting is always true in the result.
            target.Authentication.ThreeWayFunctionSetting = true;
			#endregion
            // As in Fromv52111, no licence setting or authentication device fields from the source
            // reach this result.
            return target;
		}

               

    }
}
