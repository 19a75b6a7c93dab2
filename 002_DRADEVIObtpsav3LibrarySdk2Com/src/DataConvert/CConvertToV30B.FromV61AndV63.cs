/*
 * Builds a new V3.0B device-data object from a V61 or V63 device-data object, with one static
 * method per source format and the same sequence of steps in each. Each method rebuilds the
 * address collections, and later the user and track collections, keeping only source items whose
 * EditFlag is Eddit, passing each to a per-item converter and marking the result as Eddit. In
 * between, it converts the authentication settings, copies the device-authentication, card and
 * biometric fields, and fills the attributes of only the card type selected in the result. The two
 * methods mirror each other, so a change to one normally needs the same change in the other.
 */
using System;
using DataObjectV61 = DRADEVIO.bt.psa.v4.DataObjectV61;
using DataObjectV63 = DRADEVIO.bt.psa.v4.DataObjectV63;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V3.0B形式へのデータ変換クラス
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// デバイスデータ変換（V61形式→V3.0B形式変換）
        /// </summary>
        /// <param name="source">変換元</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static DataObjectV30B.Device.CDeviceData FromV61(DataObjectV61.Device.CDeviceData source)
        {
            // The result starts as a fresh CDeviceData. Every later step writes into nested
            // objects such as result.Address and
            // result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting without creating them.
            // The code therefore depends on this constructor having built that whole tree; if it
            // has not, those writes throw NullReferenceException.
            DataObjectV30B.Device.CDeviceData result = new DataObjectV30B.Device.CDeviceData();

            // 短縮設定をコピー
            result.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // The AbbrCollection assigned just above is new and empty, so the result holds only
            // the items this loop adds. The abbr variable is reused on each pass.
            DataObjectV30B.Device.Address.CAbbr abbr = null;

            // Items whose EditFlag is anything other than Eddit are skipped entirely. For example,
            // a source with three entries, one of them marked Eddit, yields a one-entry
            // AbbrCollection, and an empty source yields an empty collection.
            foreach (DataObjectV61.Device.Address.CAbbr srcAbbr in source.Address.AbbrCollection)
            {
                if (srcAbbr.EditFlag == DataObjectV61.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    abbr = CAbbrConvert.V61ToV30B(srcAbbr);
                    // EditFlag is set explicitly after the per-item conversion, so the added item
                    // is marked Eddit in the V3.0B enum whatever value the converter left on it.
                    abbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    result.Address.AbbrCollection.Add(abbr);
                }
            }

            // グループ短縮設定をコピー
            result.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            // Uses the same filter, convert and mark pattern as the AbbrCollection loop, applied
            // to group entries through CGroupAbbrConvert.V61ToV30B.
            DataObjectV30B.Device.Address.CGroupAbbr groupAbbr = null;

            foreach (DataObjectV61.Device.Address.CGroupAbbr srcGroupAbbr in source.Address.GroupAbbrCollection)
            {
                if (srcGroupAbbr.EditFlag == DataObjectV61.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    groupAbbr = CGroupAbbrConvert.V61ToV30B(srcGroupAbbr);
                    groupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    result.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }

            // プログラムキー設定をコピー
            result.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Uses the same pattern again for ProgramKeyCollection, converted by
            // CProgramKeyConvert.V61ToV30B.
            DataObjectV30B.Device.Address.CProgramKey key = null;

            foreach (DataObjectV61.Device.Address.CProgramKey srcKey in source.Address.ProgramKeyCollection)
            {
                if (srcKey.EditFlag == DataObjectV61.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    key = CProgramKeyConvert.V61ToV30B(srcKey);
                    key.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    result.Address.ProgramKeyCollection.Add(key);
                }
            }

            // 認証共通機能設定ページをコピー
            result.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV61(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The source's IsAllowIPFilterSetting is passed to ConvertItemFromV61 on the line
            // above and is also copied onto the result here. The converted AuthSetting and the
            // result's SupportFunction flag therefore come from the same value.
            result.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;

            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // Marking AuthSetting as Eddit requires ConvertItemFromV61 to have returned an object.
            // A null return would throw NullReferenceException on this assignment.
            result.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;

            //デバイス認証方式
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            //カード認証設定
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // CardType, copied on the line above, is the value the card-type switch further down
            // reads from the result, so that copy must stay before the switch. CardType2 and
            // CardActionSetting are copied unchanged and do not choose a branch.
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            //バイオ認証設定
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            // These biometric fields are copied whatever DeviceAuthMethod is. AlarmSound is a
            // separate field from IsAlarmSound and is copied only in the BiometricAuth branch
            // below.
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // PrinterJobStoreMode, copied earlier, and IsPrinterJobStoreMode are both carried over
            // from the source without change.
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //デバイス認証方式
            if (result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // The branch is chosen from the result's DeviceAuthMethod, which was copied from
                // the source above. string.Equals is an ordinal, case-sensitive comparison, so a
                // value such as "biometricauth" matches neither branch, and a null
                // DeviceAuthMethod throws NullReferenceException. For any value other than the two
                // names tested, this whole block is skipped.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting BioSetting
                    = result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;

                // BioSetting refers to the result's own BiometricAuthSetting object, so these
                // assignments change the result directly. Three of them repeat values already
                // copied unconditionally above; AlarmSound is the one field this branch adds.
                BioSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                BioSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                BioSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                BioSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // CardAuth refers to the result's whole AuthDeviceSetting, not just its card
                // settings. Each attribute local below is assigned only in the case that matches
                // CardType.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting CardAuth
                    = result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc Ssfc;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid LegicPid;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePid;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass HidIClass;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeinf;
                string strCardType = CardAuth.CardAuthSetting.CardType;
                // The switch matches CardType exactly. A null or unlisted value falls to default,
                // which leaves every card attribute object in the result as the constructor made
                // it. Only the attribute object of the matching card type is filled. For example,
                // with CardType "LegicPid", the Ssfc, MifarePid and HidIClass attributes keep
                // their constructed values.
                switch (strCardType)
                {
                    case "Ssfc":
                        Ssfc = CardAuth.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        // Ssfc refers to the result's attribute object, and these scalar fields
                        // are copied one by one from the source's Ssfc.
                        Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // DiscriminationCodeList is appended to, not replaced, so new entries
                        // follow any the constructor created. An empty source list adds ten
                        // entries, each holding the fixed code literal below. A non-empty list is
                        // copied entry by entry, so three source codes give three entries.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int cnt = 0; cnt < 10; cnt++)
                            {
                                // A new CDiscriminationCodeinf is built on each pass, and the list
                                // receives the object returned by its Copy().
                                DiscriminationCodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                DiscriminationCodeinf.DiscriminationCode = "00000000000000000000";
                                Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinf.Copy());
                            }
                        }
                        else
                        {
                            // The bound cnt <= Count - 1 visits the same indexes as cnt < Count,
                            // that is, 0 through Count - 1. Only DiscriminationCode is read from
                            // each source entry.
                            for (int cnt = 0; cnt <= (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1); cnt++)
                            {
                                DiscriminationCodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();

                                DiscriminationCodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[cnt].DiscriminationCode;
                                Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinf.Copy());
                            }
                        }
                        // CompanyCode is copied after the list is built, and only when the card
                        // type is Ssfc.
                        Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // For LegicPid, only IdStamp and PidLength are copied from the source
                        // attributes.
                        LegicPid = CardAuth.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // For MifarePid, MifareKey1, MifareKey2, BlockNo and KeyNo are copied as
                        // they are.
                        MifarePid = CardAuth.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // For HidIClass, IdBlockNumber, IdByteAddress and IdLength are copied as
                        // they are.
                        HidIClass = CardAuth.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    default:
                        break;
                }
            }

            // ローカルユーザー認証をコピー
            result.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // UserCollection was replaced with an empty collection just above. Each source user
            // marked Eddit is converted by CUserConvert.V61ToV30B, marked Eddit, and given
            // ThreeWayFunctionSetting = true. Every user in the result therefore carries true,
            // whatever the converter produced.
            DataObjectV30B.Device.UserAuth.CUserInfo user =null;
            foreach (DataObjectV61.Device.UserAuth.CUserInfo srcUser in source.Authentication.UserCollection)
            {
                if (srcUser.EditFlag == DataObjectV61.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    user = CUserConvert.V61ToV30B(srcUser);
                    user.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    user.ThreeWayFunctionSetting = true;
                    result.Authentication.UserCollection.Add(user);
                }
            }

            //3WAYトラック情報認証をコピー
            result.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Tracks are filtered and marked the same way as users, and each added track also gets
            // ThreeWayFunctionSetting = true.
            DataObjectV30B.Device.UserAuth.CTrackInfo track =null;

            foreach (DataObjectV61.Device.UserAuth.CTrackInfo srcTrack in source.Authentication.TrackCollection)
            {
                if (srcTrack.EditFlag == DataObjectV61.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    track = CTrackConvert.V61ToV30B(srcTrack);
                    track.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    track.ThreeWayFunctionSetting = true;
                    result.Authentication.TrackCollection.Add(track);
                }
            }

            // 参照機能ライセンスをコピー
            result.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting =
                CReferLicenceConvert.V61ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // ReferLicenceSetting, converted just above, is handled as a whole with no EditFlag
            // check. The authentication-level ThreeWayFunctionSetting is set to true on every
            // call, in line with the per-user and per-track flags.
            result.Authentication.ThreeWayFunctionSetting = true;
            
            // Each call returns a separate, newly built object; the only reads from source here
            // are property gets.
            return result;
        }

        /// <summary>
        /// デバイスデータ変換（V63形式→V3.0B形式変換）
        /// </summary>
        /// <param name="source">変換元</param>
        /// <returns>変換結果</returns>
        [CLSCompliant(false)]
        public static DataObjectV30B.Device.CDeviceData FromV63(DataObjectV63.Device.CDeviceData source)
        {
            // Follows the same steps as FromV61, but reads V63 types and calls the V63ToV30B
            // converters and ConvertItemFromV63. The result again depends on the CDeviceData
            // constructor having created every nested object written below.
            DataObjectV30B.Device.CDeviceData result = new DataObjectV30B.Device.CDeviceData();

            // 短縮設定をコピー
            result.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // AbbrCollection was just replaced with an empty one, so the result holds only the V63
            // items added by the loop below.
            DataObjectV30B.Device.Address.CAbbr abbr = null;

            foreach (DataObjectV63.Device.Address.CAbbr srcAbbr in source.Address.AbbrCollection)
            {
                // The filter compares against the V63 EEditFlag enum, while the added item is
                // marked with the V3.0B enum. The two are separate types, so each must be named
                // explicitly on its side.
                if (srcAbbr.EditFlag == DataObjectV63.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    abbr = CAbbrConvert.V63ToV30B(srcAbbr);
                    abbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    result.Address.AbbrCollection.Add(abbr);
                }
            }

            // グループ短縮設定をコピー
            result.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            // Group entries follow the same filter and mark pattern, converted through
            // CGroupAbbrConvert.V63ToV30B.
            DataObjectV30B.Device.Address.CGroupAbbr groupAbbr = null;

            foreach (DataObjectV63.Device.Address.CGroupAbbr srcGroupAbbr in source.Address.GroupAbbrCollection)
            {
                if (srcGroupAbbr.EditFlag == DataObjectV63.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    groupAbbr = CGroupAbbrConvert.V63ToV30B(srcGroupAbbr);
                    groupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    result.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }

            // プログラムキー設定をコピー
            result.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Program keys follow the same pattern, through CProgramKeyConvert.V63ToV30B. Items
            // not marked Eddit are dropped.
            DataObjectV30B.Device.Address.CProgramKey key = null;

            foreach (DataObjectV63.Device.Address.CProgramKey srcKey in source.Address.ProgramKeyCollection)
            {
                if (srcKey.EditFlag == DataObjectV63.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    key = CProgramKeyConvert.V63ToV30B(srcKey);
                    key.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    result.Address.ProgramKeyCollection.Add(key);
                }
            }

            // 認証共通機能設定ページをコピー
            result.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV63(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // As in the V61 path, the IP-filter flag is used both as an input to
            // ConvertItemFromV63 and as a value copied onto the result's SupportFunction.
            result.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;

            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This assignment throws NullReferenceException if ConvertItemFromV63 returns null.
            result.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;

            //デバイス認証方式
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            //カード認証設定
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // The result's CardType, set on the line above, decides the switch below. CardType2
            // and CardActionSetting are copied but do not affect which attributes are filled.
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            //バイオ認証設定
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            // These four biometric fields are copied for every DeviceAuthMethod. AlarmSound is
            // copied only when the method is "BiometricAuth".
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // The job-store flag is copied unchanged, alongside PrinterJobStoreMode above.
            result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //デバイス認証方式
            if (result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // The test reads the result's DeviceAuthMethod, so the copy above must come first.
                // The match is exact and case-sensitive, and a null value throws
                // NullReferenceException.
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting BioSetting
                    = result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;

                BioSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is the only field this branch adds. The other three lines reassign
                // the same source values already copied above.
                BioSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                BioSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                BioSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // CardAuth is the result's AuthDeviceSetting. Changes made through it and through
                // the attribute locals below land directly in the result.
                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting CardAuth
                    = result.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc Ssfc;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid LegicPid;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid MifarePid;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass HidIClass;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf DiscriminationCodeinf;
                string strCardType = CardAuth.CardAuthSetting.CardType;
                // Only the attribute object of the card type named exactly by CardType is filled.
                // A null or unlisted type leaves every card attribute object as constructed.
                switch (strCardType)
                {
                    case "Ssfc":
                        Ssfc = CardAuth.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source DiscriminationCodeList adds ten entries holding the
                        // fixed code literal. Otherwise one entry is added per source entry, so
                        // five source codes give five. Either way, the entries are appended to the
                        // result's list.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int cnt = 0; cnt < 10; cnt++)
                            {
                                DiscriminationCodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                DiscriminationCodeinf.DiscriminationCode = "00000000000000000000";
                                Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinf.Copy());
                            }
                        }
                        else
                        {
                            // Walks indexes 0 through Count - 1, building a fresh
                            // CDiscriminationCodeinf for each one and adding its Copy().
                            for (int cnt = 0; cnt <= (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1); cnt++)
                            {
                                DiscriminationCodeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();

                                DiscriminationCodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[cnt].DiscriminationCode;
                                Ssfc.DiscriminationCodeList.Add(DiscriminationCodeinf.Copy());
                            }
                        }
                        // CompanyCode is copied only in the Ssfc case, after the discrimination
                        // codes.
                        Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        LegicPid = CardAuth.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        // For LegicPid, only IdStamp and PidLength are carried over.
                        LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        MifarePid = CardAuth.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // For MifarePid, both keys, BlockNo and KeyNo are carried over.
                        MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        HidIClass = CardAuth.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // For HidIClass, IdBlockNumber, IdByteAddress and IdLength are carried
                        // over.
                        HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    default:
                        break;
                }
            }

            // ローカルユーザー認証をコピー
            result.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Each V63 user marked Eddit is converted, marked Eddit and set to
            // ThreeWayFunctionSetting = true. Users with any other EditFlag are left out of the
            // result.
            DataObjectV30B.Device.UserAuth.CUserInfo user =null;
            foreach (DataObjectV63.Device.UserAuth.CUserInfo srcUser in source.Authentication.UserCollection)
            {
                if (srcUser.EditFlag == DataObjectV63.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    user = CUserConvert.V63ToV30B(srcUser);
                    user.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    user.ThreeWayFunctionSetting = true;
                    result.Authentication.UserCollection.Add(user);
                }
            }

            //3WAYトラック情報認証をコピー
            result.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // V63 tracks are filtered and marked like users, and every added track has
            // ThreeWayFunctionSetting set to true.
            DataObjectV30B.Device.UserAuth.CTrackInfo track =null;

            foreach (DataObjectV63.Device.UserAuth.CTrackInfo srcTrack in source.Authentication.TrackCollection)
            {
                if (srcTrack.EditFlag == DataObjectV63.Device.Common.CEnumDefine.EEditFlag.Eddit)
                {
                    track = CTrackConvert.V63ToV30B(srcTrack);
                    track.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Eddit;
                    track.ThreeWayFunctionSetting = true;
                    result.Authentication.TrackCollection.Add(track);
                }
            }

            // 参照機能ライセンスをコピー
            result.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting =
                CReferLicenceConvert.V63ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // ReferLicenceSetting, converted just above, passes through whole without an EditFlag
            // check. The authentication-level three-way flag is then set to true on every call.
            result.Authentication.ThreeWayFunctionSetting = true;
            
            // The caller receives a newly built V3.0B object.
            return result;
        }
    }
}
