/*
 * Converts a whole device-content object from the V42 or V421 data model into a new V3.0B
 * CDeviceData. The two static methods follow the same sequence step for step, differing only in
 * the source types, the per-item converter overloads and the AuthSetting converter they call. Each
 * method builds an empty target and carries over only the address-book, user and track entries
 * whose edit flag is New, converting them item by item and re-flagging the copies New. It then
 * converts the authentication settings and copies the device-admin authentication fields, and a
 * switch on the copied authentication method and card type decides which method-specific
 * parameters follow. The licence reference setting is converted last and the target is returned.
 */
using v42Device = DRADEVIO.bt.psa.v4.DataObjectV42.Device;
using v42Address = DRADEVIO.bt.psa.v4.DataObjectV42.Device.Address;
using v42AdminSetteng = DRADEVIO.bt.psa.v4.DataObjectV42.Device.AdminSetting;
using v42Common = DRADEVIO.bt.psa.v4.DataObjectV42.Device.Common;
using v42UserAuth = DRADEVIO.bt.psa.v4.DataObjectV42.Device.UserAuth;

using v421Device = DRADEVIO.bt.psa.v4.DataObjectV421.Device;
using v421Address = DRADEVIO.bt.psa.v4.DataObjectV421.Device.Address;
using v421AdminSetteng = DRADEVIO.bt.psa.v4.DataObjectV421.Device.AdminSetting;
using v421Common = DRADEVIO.bt.psa.v4.DataObjectV421.Device.Common;
using v421UserAuth = DRADEVIO.bt.psa.v4.DataObjectV421.Device.UserAuth;

using v30BDevice = DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using v30BAddress = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using v30BAdminSetteng = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting;
using v30BCommon = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using v30BUserAuth = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// @~english
    /// @~japanese 装置内容物をV42から現行のV3.0Bに変換を行う
    /// </summary>
    public partial class CConvertToV30B
    {

        #region メソッド

        /// <summary>
        /// @~english
        /// @~japanese V42形式の装置内容物からV3.0B形式の装置内容物に変換する。
        /// </summary>
        /// <param name="source">変換元(V42)</param>
        /// <returns>変換先(V30B)</returns>
        static public v30BDevice.CDeviceData FromV42(v42Device.CDeviceData source)
        {

            // The target's Address, Authentication and DeviceAdminSetting members are dereferenced
            // below without any null check, so this method depends on the CDeviceData constructor
            // creating them. The five collections (abbreviations, groups, program keys, users and
            // tracks) are each replaced with a fresh empty collection before filling, so anything
            // the constructor placed in them is discarded.
            v30BDevice.CDeviceData target = new v30BDevice.CDeviceData();

            // アドレス帳
            target.Address.AbbrCollection = new v30BAddress.CAbbrCollection();
            // Holds the entry converted on the current matching pass. It is reassigned each time
            // an entry qualifies and is not read after the loop.
            v30BAddress.CAbbr abbr = null;
            // Only source entries whose EditFlag equals New are carried over; entries with any
            // other flag are skipped. For example, three source entries flagged New, something
            // else, New give two target entries, in source order. An empty source collection
            // leaves the target collection empty.
            foreach (v42Address.CAbbr abbr42 in source.Address.AbbrCollection)
            {
                if (abbr42.EditFlag == v42Common.CEnumDefine.EEditFlag.New)
                {
                    abbr = CAbbrConvert.v42ToV30B(abbr42);
                    // The V3.0B flag is set to New after conversion whatever the converter
                    // produced, so every entry added to the target collection is flagged New.
                    abbr.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Address.AbbrCollection.Add(abbr);
                }
            }

            // Group entries follow the same rule as the abbreviations above: only New ones are
            // converted through CGroupAbbrConvert, re-flagged New in the V3.0B enum and appended
            // in source order.
            target.Address.GroupAbbrCollection = new v30BAddress.CGroupAbbrCollection();
            v30BAddress.CGroupAbbr groupAbbr = null;
            foreach (v42Address.CGroupAbbr group42 in source.Address.GroupAbbrCollection)
            {
                if (group42.EditFlag == v42Common.CEnumDefine.EEditFlag.New)
                {
                    groupAbbr = CGroupAbbrConvert.v42ToV30B(group42);
                    groupAbbr.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }

            // Program keys are filtered and re-flagged the same way, through CProgramKeyConvert.
            target.Address.ProgramKeyCollection = new v30BAddress.CProgramKeyCollection();
            v30BAddress.CProgramKey programKey = null;
            foreach (v42Address.CProgramKey program42 in source.Address.ProgramKeyCollection)
            {
                if (program42.EditFlag == v42Common.CEnumDefine.EEditFlag.New)
                {
                    programKey = CProgramKeyConvert.v42ToV30B(program42);
                    programKey.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Address.ProgramKeyCollection.Add(programKey);
                }
            }

            //認証動作設定
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV42(source.Authentication.AuthSetting);

            //本体管理者
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            //編集フラグをNewに
            target.Authentication.AuthSetting.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;

            //認証方式
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            //カード種別
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            //カード種別2
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            //カード動作設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            //生体動作設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            //生体認証器種別
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            //警告音
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            //セキュリティーレベル
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            
            //一時保存ジョブ認証
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // The switch reads the target's DeviceAuthMethod, which was copied from the source
            // just above, so that copy must stay ahead of it. The comparison is exact and
            // case-sensitive; null or any other value goes to default and leaves the
            // method-specific parameters as the constructor set them. Above, AuthSetting.EditFlag
            // is set to New only after the converted AuthSetting is assigned, because that
            // assignment replaces the object the flag belongs to.
            switch (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod)
            {
                // On the biometric path, BioActionSetting, SecurityLevel and
                // BiometricAuthDeviceType are written again with the same source values as the
                // unconditional copies above. AlarmSound, as distinct from IsAlarmSound, is copied
                // only on this path.
                case "BiometricAuth":
                    v30BAdminSetteng.Permanent.Parameter.CBiometricAuthSetting instance
                        = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                    instance.BioActionSetting =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                    instance.AlarmSound =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                    instance.SecurityLevel =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                    instance.BiometricAuthDeviceType =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
                    break;
                // For card authentication the attributes copied depend on CardType, already copied
                // from the source. Only the attribute set matching that type is written; the
                // attribute sets for the other card types keep whatever the target held.
                case "CardAuth":
                    v30BAdminSetteng.Permanent.CAuthDeviceSetting instance1
                        = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                    // This is an exact string match as well. An unrecognised, differently cased or
                    // null CardType reaches default, so no card attribute set is copied, although
                    // CardType, CardType2 and CardActionSetting were already copied above.
                    switch (instance1.CardAuthSetting.CardType)
                    {
                        // The Ssfc branch copies the room, floor, building and area numbers,
                        // security level and company code field by field, and builds the
                        // discrimination code list separately below.
                        case "Ssfc":
                            v30BAdminSetteng.Permanent.Parameter.CSsfc ssfc;
                            ssfc = instance1.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                            // With an empty source list the target still gets entries: ten are
                            // appended, each holding a 20-character string of zeros. With a
                            // non-empty source the codes are copied one for one instead, so three
                            // source codes give three target entries, with no padding to ten. In
                            // both cases entries are appended after anything the target list
                            // already holds.
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                // Inclusive bounds 0 and 9 give exactly ten iterations, i = 0, 1,
                                // …, 9.
                                for (int i = 0; i <= 9; i++)
                                {
                                    // A new CDiscriminationCodeinf is built on each iteration, and
                                    // the list receives the result of its Copy() call rather than
                                    // the local object itself.
                                    v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf objDisc20 = new v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf();
                                    objDisc20.DiscriminationCode = "00000000000000000000";
                                    ssfc.DiscriminationCodeList.Add(objDisc20.Copy());
                                }
                            }
                            else
                            {
                                // Using <= with Count - 1 visits every index from 0 to Count - 1,
                                // so the target order matches the source order. Only the
                                // DiscriminationCode value of each source entry is carried into
                                // the new element.
                                for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                                {
                                    v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf objDisc20 = new v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf();
                                    objDisc20.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                    ssfc.DiscriminationCodeList.Add(objDisc20.Copy());
                                }
                            }
                            // CompanyCode is copied after the list, whichever of the two list
                            // branches ran.
                            ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                            break;
                        // For LegicPid only IdStamp and PidLength are carried over; the Ssfc,
                        // MifarePid and HidIClass sets are not touched.
                        case "LegicPid":
                            v30BAdminSetteng.Permanent.Parameter.CLegicPid legic;
                            legic = instance1.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                            break;
                        // For MifarePid both keys, the block number and the key number are carried
                        // over, and no other card attribute set is written.
                        case "MifarePid":
                            v30BAdminSetteng.Permanent.Parameter.CMifarePid mifare;
                            mifare = instance1.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                            break;
                        // For HidIClass the block number, byte address and length of the ID are
                        // carried over.
                        case "HidIClass":
                            v30BAdminSetteng.Permanent.Parameter.CHidIClass hid;
                            hid = instance1.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                            hid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            hid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            hid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                            break;
                        // Any other card type copies no attributes.
                        default:
                            break;
                    }
                    break;
                // Any authentication method other than the two above, including null, copies
                // neither biometric nor card parameters beyond the unconditional copies made
                // before the switch.
                default:
                    break;
            }

            // Users are handled after the authentication settings. Only New users are converted
            // through CUserConvert and flagged New; the others are left out of the target.
            target.Authentication.UserCollection = new v30BUserAuth.CUserInfoCollection();
            v30BUserAuth.CUserInfo userInfo = null;
            foreach (v42UserAuth.CUserInfo user42 in source.Authentication.UserCollection)
            {
                if (user42.EditFlag == v42Common.CEnumDefine.EEditFlag.New)
                {
                    userInfo = CUserConvert.v42ToV30B(user42);
                    userInfo.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Authentication.UserCollection.Add(userInfo);
                }
            }

            // Track entries are filtered the same way, through CTrackConvert, and appended in
            // source order.
            target.Authentication.TrackCollection = new v30BUserAuth.CTrackInfoCollection();
            v30BUserAuth.CTrackInfo track = null;
            foreach (v42UserAuth.CTrackInfo track42 in source.Authentication.TrackCollection)
            {
                if (track42.EditFlag == v42Common.CEnumDefine.EEditFlag.New)
                {
                    track = CTrackConvert.v42ToV30B(track42);
                    track.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Authentication.TrackCollection.Add(track);
                }
            }
            // The licence reference setting is converted whole and assigned, replacing whatever
            // the target held. It does not depend on edit flags or on the authentication method.
            target.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v42ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // Each call returns the newly built target.
            return (target);

        }

        /// <summary>
        /// @~english
        /// @~japanese V421形式の装置内容物からV3.0B形式の装置内容物に変換する。
        /// </summary>
        /// <param name="source">変換元(V421)</param>
        /// <returns>変換先(V30B)</returns>
        static public v30BDevice.CDeviceData FromV421(v421Device.CDeviceData source)
        {

            // Same sequence as FromV42. The target's sub-objects are used directly and its
            // collections are replaced with empty ones before filling.
            v30BDevice.CDeviceData target = new v30BDevice.CDeviceData();

            // アドレス帳
            target.Address.AbbrCollection = new v30BAddress.CAbbrCollection();
            v30BAddress.CAbbr abbr = null;
            // The loop variable is named abbr42 but holds V421 entries. It is compared against the
            // V421 enum and passed to the v421ToV30B overload.
            foreach (v421Address.CAbbr abbr42 in source.Address.AbbrCollection)
            {
                // Only entries whose V421 EditFlag is New pass. With no New entries, the target
                // collection stays empty.
                if (abbr42.EditFlag == v421Common.CEnumDefine.EEditFlag.New)
                {
                    abbr = CAbbrConvert.v421ToV30B(abbr42);
                    // The New flag is set on the converted item regardless of the converter's
                    // output.
                    abbr.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Address.AbbrCollection.Add(abbr);
                }
            }

            // Group entries are filtered on the V421 New flag, converted and re-flagged as above.
            target.Address.GroupAbbrCollection = new v30BAddress.CGroupAbbrCollection();
            v30BAddress.CGroupAbbr groupAbbr = null;
            foreach (v421Address.CGroupAbbr group42 in source.Address.GroupAbbrCollection)
            {
                if (group42.EditFlag == v421Common.CEnumDefine.EEditFlag.New)
                {
                    groupAbbr = CGroupAbbrConvert.v421ToV30B(group42);
                    groupAbbr.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }

            // Program keys are handled in the same way, through the V421 overload of
            // CProgramKeyConvert.
            target.Address.ProgramKeyCollection = new v30BAddress.CProgramKeyCollection();
            v30BAddress.CProgramKey programKey = null;
            foreach (v421Address.CProgramKey program42 in source.Address.ProgramKeyCollection)
            {
                if (program42.EditFlag == v421Common.CEnumDefine.EEditFlag.New)
                {
                    programKey = CProgramKeyConvert.v421ToV30B(program42);
                    programKey.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Address.ProgramKeyCollection.Add(programKey);
                }
            }

            //認証動作設定
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV421(source.Authentication.AuthSetting);

            //本体管理者
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            //編集フラグをNewに
            target.Authentication.AuthSetting.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;

            //認証方式
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            //カード種別
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            //カード種別2
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            //カード動作設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            //生体動作設定
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            //生体認証器種別
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            //警告音
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            //セキュリティーレベル
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            //一時保存ジョブ認証
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // The switch reads the DeviceAuthMethod copied just above, so that copy must precede
            // it. AuthSetting.EditFlag is set only after the converted AuthSetting has been
            // assigned, because the assignment replaces the object the flag is set on.
            switch (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod)
            {
                // AlarmSound reaches the target only on this path; the other three biometric
                // fields repeat the earlier unconditional copies.
                case "BiometricAuth":
                    v30BAdminSetteng.Permanent.Parameter.CBiometricAuthSetting instance
                        = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                    instance.BioActionSetting =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                    instance.AlarmSound =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                    instance.SecurityLevel =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                    instance.BiometricAuthDeviceType =
                        source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
                    break;
                // The card branch depends on the CardType copied earlier. Only the attribute set
                // matching it is written.
                case "CardAuth":
                    v30BAdminSetteng.Permanent.CAuthDeviceSetting instance1
                        = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                    // The match is exact and case-sensitive; null or unknown types fall to default
                    // and copy no card attributes.
                    switch (instance1.CardAuthSetting.CardType)
                    {
                        case "Ssfc":
                            v30BAdminSetteng.Permanent.Parameter.CSsfc ssfc;
                            ssfc = instance1.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                            // An empty source discrimination list produces ten all-zero entries; a
                            // non-empty one is copied entry for entry with no padding. For
                            // example, one source code gives one target entry.
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                // Bounds 0 through 9 inclusive mean ten appended entries.
                                for (int i = 0; i <= 9; i++)
                                {
                                    v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf objDisc20 = new v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf();
                                    objDisc20.DiscriminationCode = "00000000000000000000";
                                    ssfc.DiscriminationCodeList.Add(objDisc20.Copy());
                                }
                            }
                            else
                            {
                                // Indices run from 0 to Count - 1 in order, keeping the source
                                // order. Each element receives only the source entry's
                                // DiscriminationCode.
                                for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                                {
                                    v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf objDisc20 = new v30BAdminSetteng.Permanent.Parameter.CDiscriminationCodeinf();
                                    objDisc20.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                    ssfc.DiscriminationCodeList.Add(objDisc20.Copy());
                                }
                            }
                            // CompanyCode is set after either list branch.
                            ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                            break;
                        case "LegicPid":
                            v30BAdminSetteng.Permanent.Parameter.CLegicPid legic;
                            legic = instance1.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                            break;
                        case "MifarePid":
                            v30BAdminSetteng.Permanent.Parameter.CMifarePid mifare;
                            mifare = instance1.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                            break;
                        case "HidIClass":
                            v30BAdminSetteng.Permanent.Parameter.CHidIClass hid;
                            hid = instance1.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                            hid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            hid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            hid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                            break;
                        // Other card types copy nothing.
                        default:
                            break;
                    }
                    break;
                // Other or null authentication methods skip all method-specific copying.
                default:
                    break;
            }

            // Users are filtered on the V421 New flag, converted with CUserConvert.v421ToV30B and
            // flagged New.
            target.Authentication.UserCollection = new v30BUserAuth.CUserInfoCollection();
            v30BUserAuth.CUserInfo userInfo = null;
            foreach (v421UserAuth.CUserInfo user42 in source.Authentication.UserCollection)
            {
                if (user42.EditFlag == v421Common.CEnumDefine.EEditFlag.New)
                {
                    userInfo = CUserConvert.v421ToV30B(user42);
                    userInfo.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Authentication.UserCollection.Add(userInfo);
                }
            }

            // Track entries follow the same rule, through CTrackConvert.v421ToV30B.
            target.Authentication.TrackCollection = new v30BUserAuth.CTrackInfoCollection();
            v30BUserAuth.CTrackInfo track = null;
            foreach (v421UserAuth.CTrackInfo track42 in source.Authentication.TrackCollection)
            {
                if (track42.EditFlag == v421Common.CEnumDefine.EEditFlag.New)
                {
                    track = CTrackConvert.v421ToV30B(track42);
                    track.EditFlag = v30BCommon.CEnumDefine.EEditFlag.New;
                    target.Authentication.TrackCollection.Add(track);
                }
            }

            // The V421 licence reference setting is converted last and replaces the target's
            // setting, independent of edit flags.
            target.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v421ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            // Returns the newly built V3.0B object.
            return (target);

        }

        #endregion

    }
}
