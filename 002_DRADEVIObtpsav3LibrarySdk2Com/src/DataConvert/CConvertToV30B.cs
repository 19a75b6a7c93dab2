/*
 * Converts device-data objects from several older and newer schema versions (V20, V23, V30, V32,
 * V40) into the V30B device-data shape. V20 and V23 input is first converted to V30 by
 * CConvertToV30 and then passed through FromV30, while FromV30, FromV32 and FromV40 each build a
 * fresh result the same way. Each of those three keeps only address, user and track entries whose
 * EditFlag is NoUpdate, converts them with per-item converter classes, and marks every result
 * NoUpdate. Authentication and device-admin settings are then assigned field by field. Users that
 * carry auth data get card or biometric markers based on the device auth method, so the device
 * settings must be filled before the user loop runs.
 */
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using v30 = DRADEVIO.bt.psa.v3.DataObjectV30;
using v32 = DRADEVIO.bt.psa.v3.DataObjectV32;
using v40 = DRADEVIO.bt.psa.v4.DataObjectV40;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// Provider-Connector (V3.0) differential set.
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>Conversion routine from V20 to V30B</summary>
        /// <param name="sourceV20Device"> 変換対象のデバイスオブジェクト(V20)</param>
        /// <returns>変換後のデバイスオブジェクト(V30B)</returns>
        public static CDeviceData FromV20(v2.DataObject.Device.CDeviceData sourceV20Device)
        {
            // Two-step chain: CConvertToV30 produces a V30 object, and FromV30 applies the
            // V30-to-V30B rules to it, so any change to FromV30 also changes the result for V20
            // input.
            return FromV30(CConvertToV30.FromV20(sourceV20Device));
        }

        /// <summary>Conversion routine from V23 to V30B</summary>
        /// <param name="sourceV23Device">変換対象のデバイスオブジェクト(V23)</param>
        /// <returns>変換後のデバイスオブジェクト(V30B)</returns>
        public static CDeviceData FromV23(v2.DataObjectV23.Device.CDeviceData sourceV23Device)
        {
            // Same two-step chain as FromV20, with V23 input going through CConvertToV30.FromV23
            // before the V30B rules in FromV30 are applied.
            return FromV30(CConvertToV30.FromV23(sourceV23Device));
        }

        /// <summary> 
        /// Conversion routine from V30 to V30B
        /// Add "BiometricAuthDeviceType" on DeviceInfo.
        /// Add "BiometricAuthData" & "CardAuthData" on UserInfo. 
        /// </summary> 
        /// <param name="oDeviceDataV30">変換対象のデバイスオブジェクト(V30)</param> 
        /// <returns>変換後のデバイスオブジェクト(V30B)</returns> 
        public static CDeviceData FromV30(v3.DataObjectV30.Device.CDeviceData oDeviceDataV30)
        {
            // The code below writes into Address, Authentication and
            // DeviceAdminSetting.PermanentSetting.AuthDeviceSetting and its card and biometric
            // sub-settings right after construction, so it relies on the new CDeviceData already
            // holding non-null instances of all of them; only the collections are replaced here.
            CDeviceData oDeviceDataV30B = new CDeviceData();

            // Update AbbrCollection.
            oDeviceDataV30B.Address.AbbrCollection = new CAbbrCollection();

            // 個人短縮先設定
            CAbbr v30bAbbr = null;
            // Only entries flagged NoUpdate survive; any other flag value is skipped and the entry
            // is dropped from the result. For example, source entries flagged NoUpdate, some other
            // value, NoUpdate give a result holding two converted entries, added in the order the
            // source enumerates them.
            foreach (v30.Device.Address.CAbbr v30Abbr in oDeviceDataV30.Address.AbbrCollection)
            {
                // Compared against the V30 enum, because the source item's flag belongs to the V30
                // type, not to the V30B CEnumDefine used for the results.
                if (v30Abbr.EditFlag != v30.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bAbbr = CAbbrConvert.v30ToV30B(v30Abbr);
                // The converted item gets the V30B NoUpdate flag explicitly, so the result never
                // carries whatever flag value CAbbrConvert set.
                v30bAbbr.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                oDeviceDataV30B.Address.AbbrCollection.Add(v30bAbbr);
            }

            // グループ短縮設定
            oDeviceDataV30B.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr v30bGroupAbbr = null;
            // Same filter-convert-flag pattern as the personal abbreviation loop, applied to group
            // entries through CGroupAbbrConvert.
            foreach (v30.Device.Address.CGroupAbbr v30Address in oDeviceDataV30.Address.GroupAbbrCollection)
            {
                if (v30Address.EditFlag != v30.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bGroupAbbr = CGroupAbbrConvert.v30ToV30B(v30Address);
                v30bGroupAbbr.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                oDeviceDataV30B.Address.GroupAbbrCollection.Add(v30bGroupAbbr);
            }

            // プログラム短縮設定
            oDeviceDataV30B.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey v30bAddress = null;
            // Same pattern again for program key entries, through CProgramKeyConvert.
            foreach (v30.Device.Address.CProgramKey v30Address in oDeviceDataV30.Address.ProgramKeyCollection)
            {
                if (v30Address.EditFlag != v30.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bAddress = CProgramKeyConvert.v30ToV30B(v30Address);
                v30bAddress.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                oDeviceDataV30B.Address.ProgramKeyCollection.Add(v30bAddress);
            }

            // 認証設定
            oDeviceDataV30B.Authentication.AuthSetting = CAuthConvert.ConvertItem(
                oDeviceDataV30.Authentication.AuthSetting);
            // Like the collection entries, the converted auth setting is marked NoUpdate whatever
            // flag CAuthConvert.ConvertItem gave it.
            oDeviceDataV30B.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
            // DeviceAuthMethod must be set on the result before the user loop, which reads it from
            // the result, not from the source, to decide between the biometric and card branches.
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = 
                oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // カード認証設定
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // The card and biometric settings below are assigned directly from the source without
            // a converter; CardType assigned here is later written into each card-auth user's
            // UserAuthData.
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // 生体認証設定
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                BioActionSetting = oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                .BiometricAuthSetting.BioActionSetting;
            // Along with BioActionSetting and SecurityLevel, these biometric fields are assigned
            // as-is. The following check against "BiometricAuth" uses a case-sensitive ordinal
            // string comparison and throws NullReferenceException if DeviceAuthMethod is null.
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                IsAlarmSound = oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                .BiometricAuthSetting.IsAlarmSound;
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                SecurityLevel = oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                                    .BiometricAuthSetting.SecurityLevel;

            // プリンタジョブ保存設定 
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Bioversion setting
            if (oDeviceDataV30.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                .Equals("BiometricAuth"))
            {
                // Fix value.
                oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                    .BiometricAuthSetting.BiometricAuthDeviceType = "Au101";
            }

            // Update UserCollection.
            oDeviceDataV30B.Authentication.UserCollection = new CUserInfoCollection();

            // ユーザー管理テーブル
            CUserInfo v30bUser = null;
            // By this point BiometricAuthDeviceType has been given its fixed value when the method
            // is "BiometricAuth", which matters because biometric users below copy it from the
            // device setting. Users not flagged NoUpdate are dropped, as in the address loops.
            foreach (v30.Device.UserAuth.CUserInfo v30User in oDeviceDataV30.Authentication.UserCollection)
            {
                if (v30User.EditFlag != v30.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }

                // convert
                v30bUser = CUserConvert.v30ToV30B(v30User);
                // The user is flagged NoUpdate before the auth-data check, so the flag is set
                // whether or not the card or biometric branch changes the user afterwards.
                v30bUser.EditFlag = CEnumDefine.EEditFlag.NoUpdate;

                // Judge Auth data existing.
                if (v30bUser.UserAuthData.AuthData != null && v30bUser.UserAuthData.AuthData.Length > 0)
                {
                    // Card/Biometric auth user
                    if (oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                        .DeviceAuthMethod.Equals("BiometricAuth"))
                    {
                        // Reached only when the user's converted AuthData is neither null nor
                        // empty and the device method is exactly "BiometricAuth". The user then
                        // gets a "Exist" marker, and UserAuthData takes its AuthNo from
                        // AuthUserSetting and the device-wide biometric device type.
                        v30bUser.AuthUserSetting.BiometricAuthData = "Exist";
                        // AuthNo is copied from AuthUserSetting into UserAuthData so both parts of
                        // the converted user hold the same number; for example, an
                        // AuthUserSetting.AuthNo of 7 makes UserAuthData.AuthNo 7.
                        v30bUser.UserAuthData.AuthNo = v30bUser.AuthUserSetting.AuthNo;
                        v30bUser.UserAuthData.DeviceAuthMethod = "BiometricAuth";

                        // Fix value.
                        v30bUser.UserAuthData.BiometricAuthDeviceType =
                            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                            .BiometricAuthSetting.BiometricAuthDeviceType;

                    }
                    else if (oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                        .Equals("CardAuth"))
                    {
                        // Card branch, reached when AuthData is non-empty and the device method is
                        // exactly "CardAuth". It mirrors the biometric branch but sets
                        // CardAuthData and copies the device's CardType instead of a device type.
                        v30bUser.AuthUserSetting.CardAuthData = "Exist";
                        v30bUser.UserAuthData.AuthNo = v30bUser.AuthUserSetting.AuthNo;
                        v30bUser.UserAuthData.DeviceAuthMethod = "CardAuth";
                        // Takes CardType from the result's device card setting, which was assigned
                        // from the source earlier, so every card user gets the same device-wide
                        // card type.
                        v30bUser.UserAuthData.CardType = oDeviceDataV30B.DeviceAdminSetting.PermanentSetting
                            .AuthDeviceSetting.CardAuthSetting.CardType;
                    }
                }

                // Every NoUpdate user is added, including users with empty AuthData and users
                // under any other device method; those are left as CUserConvert returned them
                // except for the flag.
                oDeviceDataV30B.Authentication.UserCollection.Add(v30bUser);
            }

            // Update TrackCollection.
            oDeviceDataV30B.Authentication.TrackCollection = new CTrackInfoCollection();

            // トラック情報テーブル
            CTrackInfo v30bTrack = null;
            // Track entries follow the same NoUpdate filter and flag reset as the address
            // collections, converted through CTrackConvert.
            foreach (v30.Device.UserAuth.CTrackInfo v30Track in oDeviceDataV30.Authentication.TrackCollection)
            {
                if (v30Track.EditFlag != v30.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bTrack = CTrackConvert.v30ToV30B(v30Track);
                v30bTrack.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                oDeviceDataV30B.Authentication.TrackCollection.Add(v30bTrack);
            }

            // The licence setting goes through its own converter and, unlike the auth setting,
            // gets no EditFlag assignment here.
            oDeviceDataV30B.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting =
                CReferLicenceConvert.v30ToV30B(
                    oDeviceDataV30.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // Any entries skipped by the NoUpdate filters are absent from the returned object, so
            // callers get only the entries that were unchanged in the source.
            return oDeviceDataV30B;
        }

        /// <summary>Conversion routine from V32 to V30B</summary>
        /// <param name="source">変換対象のデバイスオブジェクト(V32)</param>
        /// <returns>変換後のデバイスオブジェクト(V30B)</returns>
        public static CDeviceData FromV32(v3.DataObjectV32.Device.CDeviceData source)
        {
            // Mirrors FromV30 step for step, but reads V32 types and calls the v32ToV30B
            // converters and CAuthConvert.ConvertItemFromV32; changes to one method usually need
            // the same change in the other two.
            CDeviceData dest = new CDeviceData();

            // Update AbbrCollection.
            dest.Address.AbbrCollection = new CAbbrCollection();

            // 個人短縮先設定
            CAbbr destAbbr = null;
            // Filter uses the V32 enum's NoUpdate, the flag type of the source item, and only
            // matching entries are converted and kept.
            foreach (v32.Device.Address.CAbbr view in source.Address.AbbrCollection)
            {
                if (view.EditFlag != v32.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                destAbbr = CAbbrConvert.v32ToV30B(view);
                destAbbr.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Address.AbbrCollection.Add(destAbbr);
            }

            // グループ短縮設定
            dest.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr v30bGroupAbbr = null;
            foreach (v32.Device.Address.CGroupAbbr view in source.Address.GroupAbbrCollection)
            {
                if (view.EditFlag != v32.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bGroupAbbr = CGroupAbbrConvert.v32ToV30B(view);
                v30bGroupAbbr.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Address.GroupAbbrCollection.Add(v30bGroupAbbr);
            }

            // プログラム短縮設定
            dest.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey v30bAddress = null;
            foreach (v32.Device.Address.CProgramKey view in source.Address.ProgramKeyCollection)
            {
                if (view.EditFlag != v32.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bAddress = CProgramKeyConvert.v32ToV30B(view);
                v30bAddress.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Address.ProgramKeyCollection.Add(v30bAddress);
            }

            // 認証設定
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV32(
                source.Authentication.AuthSetting);
            dest.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
            // Assigned before the user loop, which checks dest rather than source; both hold the
            // same value once this line runs, so the earlier source check and the later dest
            // checks agree.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // カード認証設定
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // 生体認証設定
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                .BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                .BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // プリンタジョブ保存設定 
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Bioversion setting
            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                .Equals("BiometricAuth"))
            {
                // 固定値設定
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                    .BiometricAuthSetting.BiometricAuthDeviceType = "Au101";
            }

            // Update UserCollection.
            dest.Authentication.UserCollection = new CUserInfoCollection();

            // ユーザー管理テーブル
            CUserInfo v30bUser = null;
            // Biometric users depend on BiometricAuthDeviceType having been given its fixed value
            // above, so that step must stay ahead of this loop.
            foreach (v32.Device.UserAuth.CUserInfo v30User in source.Authentication.UserCollection)
            {
                if (v30User.EditFlag != v32.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }

                // convert
                v30bUser = CUserConvert.v32ToV30B(v30User);
                v30bUser.EditFlag = CEnumDefine.EEditFlag.NoUpdate;

                // Judge Auth data existing.
                if (v30bUser.UserAuthData.AuthData != null && v30bUser.UserAuthData.AuthData.Length > 0)
                {
                    // Card/Biometric auth user
                    if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                               .DeviceAuthMethod.Equals("BiometricAuth"))
                    {
                        // Same biometric marking as in FromV30: "Exist" marker, AuthNo copied from
                        // AuthUserSetting, method name, and the device-wide biometric device type.
                        v30bUser.AuthUserSetting.BiometricAuthData = "Exist";
                        v30bUser.UserAuthData.AuthNo = v30bUser.AuthUserSetting.AuthNo;
                        v30bUser.UserAuthData.DeviceAuthMethod = "BiometricAuth";

                        // Fix value.
                        v30bUser.UserAuthData.BiometricAuthDeviceType =
                            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                            .BiometricAuthSetting.BiometricAuthDeviceType;

                    }
                    else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                        .Equals("CardAuth"))
                    {
                        // Same card marking as in FromV30, with CardType taken from the result's
                        // device card setting.
                        v30bUser.AuthUserSetting.CardAuthData = "Exist";
                        v30bUser.UserAuthData.AuthNo = v30bUser.AuthUserSetting.AuthNo;
                        v30bUser.UserAuthData.DeviceAuthMethod = "CardAuth";
                        v30bUser.UserAuthData.CardType = dest.DeviceAdminSetting.PermanentSetting
                            .AuthDeviceSetting.CardAuthSetting.CardType;
                    }
                }

                // Users with empty or null AuthData, or whose device method matches neither string
                // exactly, are still added with only the NoUpdate flag applied.
                dest.Authentication.UserCollection.Add(v30bUser);
            }

            // Update TrackCollection.
            dest.Authentication.TrackCollection = new CTrackInfoCollection();

            // トラック情報テーブル
            CTrackInfo trackInfo = null;
            // Track entries are filtered on the V32 NoUpdate flag and converted with
            // CTrackConvert.v32ToV30B.
            foreach (v32.Device.UserAuth.CTrackInfo view in source.Authentication.TrackCollection)
            {
                if (view.EditFlag != v32.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                trackInfo = CTrackConvert.v32ToV30B(view);
                trackInfo.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Authentication.TrackCollection.Add(trackInfo);
            }

            // Licence setting converted through the V32-specific converter; no EditFlag is
            // assigned to it.
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting =
                CReferLicenceConvert.v32ToV30B(
                    source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            return dest;
        }

        /// <summary>Conversion routine from V40 to V30B</summary>
        /// <param name="source">変換対象のデバイスオブジェクト(V40)</param>
        /// <returns>変換後のデバイスオブジェクト(V30B)</returns>
        public static CDeviceData FromV40(v4.DataObjectV40.Device.CDeviceData source)
        {
            // Third copy of the same pipeline, reading V40 types and calling the v40ToV30B
            // converters and CAuthConvert.ConvertItemFromV40; the result shape and the filtering
            // rules match FromV30 and FromV32.
            CDeviceData dest = new CDeviceData();

            // Update AbbrCollection.
            dest.Address.AbbrCollection = new CAbbrCollection();

            // 個人短縮先設定
            CAbbr destAbbr = null;
            // Only V40 entries flagged NoUpdate are converted; others are dropped from the result.
            foreach (v40.Device.Address.CAbbr view in source.Address.AbbrCollection)
            {
                if (view.EditFlag != v40.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                destAbbr = CAbbrConvert.v40ToV30B(view);
                destAbbr.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Address.AbbrCollection.Add(destAbbr);
            }

            // グループ短縮設定
            dest.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr v30bGroupAbbr = null;
            foreach (v40.Device.Address.CGroupAbbr view in source.Address.GroupAbbrCollection)
            {
                if (view.EditFlag != v40.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bGroupAbbr = CGroupAbbrConvert.v40ToV30B(view);
                v30bGroupAbbr.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Address.GroupAbbrCollection.Add(v30bGroupAbbr);
            }

            // プログラム短縮設定
            dest.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey v30bAddress = null;
            foreach (v40.Device.Address.CProgramKey view in source.Address.ProgramKeyCollection)
            {
                if (view.EditFlag != v40.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                v30bAddress = CProgramKeyConvert.v40ToV30B(view);
                v30bAddress.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Address.ProgramKeyCollection.Add(v30bAddress);
            }

            // 認証設定
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV40(
                source.Authentication.AuthSetting);
            dest.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
            // Must precede the user loop, whose biometric and card branches compare dest's
            // DeviceAuthMethod against exact, case-sensitive strings; a null value here makes
            // those Equals calls throw.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // カード認証設定
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // 生体認証設定
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                .BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                .BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.
                SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            // プリンタジョブ保存設定 
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // Bioversion setting
            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                .Equals("BiometricAuth"))
            {
                // 固定値設定
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                    .BiometricAuthSetting.BiometricAuthDeviceType = "Au101";
            }

            // Update UserCollection.
            dest.Authentication.UserCollection = new CUserInfoCollection();

            // ユーザー管理テーブル
            CUserInfo v30bUser = null;
            // The fixed biometric device type has to be set before this loop runs, because
            // biometric users copy it from the device setting.
            foreach (v40.Device.UserAuth.CUserInfo v30User in source.Authentication.UserCollection)
            {
                if (v30User.EditFlag != v40.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }

                // convert
                v30bUser = CUserConvert.v40ToV30B(v30User);
                v30bUser.EditFlag = CEnumDefine.EEditFlag.NoUpdate;

                // Judge Auth data existing.
                if (v30bUser.UserAuthData.AuthData != null && v30bUser.UserAuthData.AuthData.Length > 0)
                {
                    // Card/Biometric auth user
                    if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                               .DeviceAuthMethod.Equals("BiometricAuth"))
                    {
                        // Biometric marking for V40-derived users, identical to the V30 and V32
                        // versions.
                        v30bUser.AuthUserSetting.BiometricAuthData = "Exist";
                        v30bUser.UserAuthData.AuthNo = v30bUser.AuthUserSetting.AuthNo;
                        v30bUser.UserAuthData.DeviceAuthMethod = "BiometricAuth";

                        // Fix value.
                        v30bUser.UserAuthData.BiometricAuthDeviceType =
                            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                            .BiometricAuthSetting.BiometricAuthDeviceType;

                    }
                    else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                        .Equals("CardAuth"))
                    {
                        // Card marking for V40-derived users, copying the device card type set
                        // earlier in this method.
                        v30bUser.AuthUserSetting.CardAuthData = "Exist";
                        v30bUser.UserAuthData.AuthNo = v30bUser.AuthUserSetting.AuthNo;
                        v30bUser.UserAuthData.DeviceAuthMethod = "CardAuth";
                        v30bUser.UserAuthData.CardType = dest.DeviceAdminSetting.PermanentSetting
                            .AuthDeviceSetting.CardAuthSetting.CardType;
                    }
                }

                // Added whether or not a branch matched, so the result's user count equals the
                // number of NoUpdate users in the source.
                dest.Authentication.UserCollection.Add(v30bUser);
            }

            // Update TrackCollection.
            dest.Authentication.TrackCollection = new CTrackInfoCollection();

            // トラック情報テーブル
            CTrackInfo trackInfo = null;
            // Track entries are filtered on the V40 NoUpdate flag and converted with
            // CTrackConvert.v40ToV30B.
            foreach (v40.Device.UserAuth.CTrackInfo view in source.Authentication.TrackCollection)
            {
                if (view.EditFlag != v40.Device.Common.CEnumDefine.EEditFlag.NoUpdate)
                {
                    continue;
                }
                // convert
                trackInfo = CTrackConvert.v40ToV30B(view);
                trackInfo.EditFlag = CEnumDefine.EEditFlag.NoUpdate;
                dest.Authentication.TrackCollection.Add(trackInfo);
            }

            // Licence setting converted through the V40-specific converter, like the V30 and V32
            // paths.
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting =
                CReferLicenceConvert.v40ToV30B(
                    source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The returned object holds freshly built collections, so entries the filters skipped
            // leave no trace in it.
            return dest;
        }
    }
}
