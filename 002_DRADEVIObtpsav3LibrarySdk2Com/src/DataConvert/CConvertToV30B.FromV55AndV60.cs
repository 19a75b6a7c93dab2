/*
 * Builds a new V3.0B device data object from V5.5 or V6.0 device data, carrying over only the list
 * entries that the source marks as edited. Each method converts address, group address and program
 * key entries, and later user and track entries, through per-item converter classes. It keeps an
 * entry only when its EditFlag is FlagOn, and it sets FlagOn again on the converted result.
 * Between those steps it copies the server authentication settings and the authentication device
 * settings, including card attribute data only for the card type in use. FromV55 and FromV60 run
 * the same steps in the same order and differ only in source types and converter methods, so a
 * change made to one path must be repeated in the other to keep them matching.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using v55Dev = DRADEVIO.bt.psa.v4.DataObjectV55.Device;
using v60Dev = DRADEVIO.bt.psa.v4.DataObjectV60.Device;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V4.0 SDKで使用しているV3.0Bデータのコンバート関連の処理クラス
    /// </summary>
    public partial class CConvertToV30B
    {
        #region V5.5 → V3.0B 変換処理

        /// <summary>
        /// V5.5形式からV3.0形式へ変換を行う
        /// </summary>
        /// <param name="source">V5.5形式のデバイスデータ</param>
        /// <returns>V3.0Bのデバイスデータ</returns>
        [CLSCompliant(false)]
        public static CDeviceData FromV55(v55Dev.CDeviceData source)
        {
            // The result starts as a fresh CDeviceData, and this method only reads from source.
            // Source and its Address, Authentication and DeviceAdminSetting parts must be
            // non-null, because each one is dereferenced without a check.
            CDeviceData ret = new CDeviceData();

            // 宛先情報の変換
            ret.Address.AbbrCollection = new CAbbrCollection();
            // Declared once and overwritten for each matching entry. Every use is preceded by a
            // new assignment, so nothing carries over between iterations.
            CAbbr setAbbr = null;
            // Entries whose EditFlag is anything other than FlagOn are dropped. For example, three
            // source entries with only one marked FlagOn give a result collection with one
            // converted entry.
            foreach (v55Dev.Address.CAbbr globalData in source.Address.AbbrCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v55Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setAbbr = CAbbrConvert.V55ToV30B(globalData);
                    // The flag is set after conversion, so the outgoing entry is FlagOn whatever
                    // EditFlag CAbbrConvert leaves on it. Without this line the result flag would
                    // depend on the converter.
                    setAbbr.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    // Kept entries are appended in source iteration order, so their relative order
                    // is preserved.
                    ret.Address.AbbrCollection.Add(setAbbr);
                }
            }

            // グループ宛先情報の変換
            ret.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            // Same filter, convert and re-flag pattern as the abbreviations, applied to group
            // entries through CGroupAbbrConvert.
            CGroupAbbr setGroupAbbr = null;
            foreach (v55Dev.Address.CGroupAbbr globalData in source.Address.GroupAbbrCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v55Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setGroupAbbr = CGroupAbbrConvert.V55ToV30B(globalData);
                    // Forces FlagOn on the converted group entry regardless of what the converter
                    // set.
                    setGroupAbbr.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    ret.Address.GroupAbbrCollection.Add(setGroupAbbr);
                }
            }

            // プログラムキー情報の変換
            ret.Address.ProgramKeyCollection = new CProgramKeyCollection();
            // Program keys follow the same FlagOn-only pattern, using CProgramKeyConvert.
            CProgramKey setProgramKey = null;
            foreach (v55Dev.Address.CProgramKey globalData in source.Address.ProgramKeyCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v55Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setProgramKey = CProgramKeyConvert.V55ToV30B(globalData);
                    // Forces FlagOn on the converted program key regardless of what the converter
                    // set.
                    setProgramKey.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    ret.Address.ProgramKeyCollection.Add(setProgramKey);
                }
            }

            #region V3.0形式には存在しない、認証の内容をStoreAddressに記憶しているプロパティのため
            //                                V3.5以降のダウングレード処理を正常動作させるためにここで格納しておく
            // サーバ認証情報
            ret.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV55(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The IP filter permission is passed into the authentication conversion above and is
            // also copied into the result, so both take the same source value. The later FlagOn
            // assignment on AuthSetting must stay after the conversion call, because that call
            // replaces the AuthSetting object and would discard a flag set earlier.
            ret.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // 保留印刷データ許可設定情報
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // 各管理単位の設定情報がサーバ認証から変更されたものだと見なすので、
            // EditFlagの値をFlagOnにしておく
            ret.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.FlagOn;

            // 認証デバイス側のプロパティをセット
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod =                   source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // These card and biometric fields are copied whatever the authentication method is.
            // The branch below then adds method-specific data. CardType must be copied before the
            // switch below, because the switch reads it from ret rather than from source.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =           source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 =          source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =  source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =           source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound =               source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =              source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =                           source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // DeviceAuthMethod must be non-null, since Equals is called on it. The comparison is
            // ordinal and case-sensitive. Any value other than "BiometricAuth" or "CardAuth" skips
            // both branches and keeps only the unconditional copies above.
            if (ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // This local refers to the settings object inside ret, so assignments through it
                // change the result directly.
                CBiometricAuthSetting authBiometricAuthSetting = ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                authBiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is copied only in this branch. The other three assignments here
                // repeat values already copied above, so for other methods AlarmSound keeps
                // whatever the new CDeviceData holds.
                authBiometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                authBiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                authBiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Local reference into ret, used to reach the card attribute blocks of the result.
                CAuthDeviceSetting authDeviceSetting = ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // A card type that matches no case, including null, copies no attribute data.
                // CardType2 does not select an attribute block.
                switch (authDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // Only the attribute block for the selected card type is filled. Blocks
                        // for the other card types in ret stay as constructed.
                        CSsfc ssfc = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        CDiscriminationCodeinf disinf;
                        // An empty source list produces ten entries with the fixed zero code,
                        // since numCount runs from 0 through 9 inclusive. Otherwise each source
                        // code is carried over one for one.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int numCount = 0; numCount <= 9; numCount++)
                            {
                                disinf = new CDiscriminationCodeinf();
                                disinf.DiscriminationCode = "00000000000000000000";
                                // A fresh CDiscriminationCodeinf is built on each pass, and the
                                // result of Copy() is added rather than disinf itself.
                                ssfc.DiscriminationCodeList.Add(disinf.Copy());
                            }
                        }
                        else
                        {
                            // The bound Count - 1 with <= visits every index once; a list of 3
                            // gives indices 0, 1 and 2. Entries are appended after anything ssfc's
                            // list already holds.
                            for (int numCount = 0; numCount <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; numCount++)
                            {
                                disinf = new CDiscriminationCodeinf();
                                disinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[numCount].DiscriminationCode;
                                ssfc.DiscriminationCodeList.Add(disinf.Copy());
                            }
                        }
                        // CompanyCode is copied after the list is filled and does not depend on
                        // which list path ran.
                        ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // For LegicPid only IdStamp and PidLength are carried over.
                        CLegicPid legic = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // For MifarePid the two keys, block number and key number are carried over
                        // as-is.
                        CMifarePid mifare = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // For HidIClass the block number, byte address and length of the ID are
                        // carried over.
                        CHidIClass hid = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }
            #endregion

            // User認証情報の変換
            ret.Authentication.UserCollection = new CUserInfoCollection();
            // User entries use the same FlagOn-only conversion, through CUserConvert.
            CUserInfo setUserInfo = null;
            foreach (v55Dev.UserAuth.CUserInfo globalData in source.Authentication.UserCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v55Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setUserInfo = CUserConvert.V55ToV30B(globalData);
                    // Both EditFlag and ThreeWayFunctionSetting are forced on each converted user,
                    // so neither depends on what CUserConvert returns.
                    setUserInfo.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    // 強制的にTRUEにする
                    setUserInfo.ThreeWayFunctionSetting = true;
                    ret.Authentication.UserCollection.Add(setUserInfo);
                }
            }

            // Track認証情報の変換
            ret.Authentication.TrackCollection = new CTrackInfoCollection();
            CTrackInfo setTrackInfo = null;
            // Track entries use the same FlagOn-only conversion, through CTrackConvert.
            foreach (v55Dev.UserAuth.CTrackInfo globalData in source.Authentication.TrackCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v55Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setTrackInfo = CTrackConvert.V55ToV30B(globalData);
                    // As with users, the flag and ThreeWayFunctionSetting are forced on each
                    // converted track.
                    setTrackInfo.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    // 強制的にTRUEにする
                    setTrackInfo.ThreeWayFunctionSetting = true;
                    ret.Authentication.TrackCollection.Add(setTrackInfo);
                }
            }

            // 参照元スキャンライセンス
            ret.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V55ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);


            // 取得データの認証方式は旧形式であることから、
            // 認証方式の連携を三者で行う形式にしておく
            ret.Authentication.ThreeWayFunctionSetting = true;

            // The reference licence setting above is converted without any EditFlag filter. The
            // Authentication block's three-way flag is set to true, matching the per-user and
            // per-track values.
            return (ret);
        }

        #endregion

        #region V6.0 → V3.0B 変換処理

        /// <summary>
        /// V6.0形式からV3.0形式へ変換を行う
        /// </summary>
        /// <param name="source">V6.0形式のデバイスデータ</param>
        /// <returns>V3.0Bのデバイスデータ</returns>
        [CLSCompliant(false)]
        public static CDeviceData FromV60(v60Dev.CDeviceData source)
        {
            // Mirrors FromV55 step for step. The only differences are the v60 source types, the
            // V60ToV30B converters and CAuthConvert.ConvertItemFromV60. As before, source and its
            // nested parts must be non-null.
            CDeviceData ret = new CDeviceData();

            // 宛先情報の変換
            ret.Address.AbbrCollection = new CAbbrCollection();
            CAbbr setAbbr = null;
            // Only FlagOn entries are converted. Others are dropped without any trace in the
            // result.
            foreach (v60Dev.Address.CAbbr globalData in source.Address.AbbrCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v60Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setAbbr = CAbbrConvert.V60ToV30B(globalData);
                    // Forces FlagOn on the result whatever CAbbrConvert.V60ToV30B sets.
                    setAbbr.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    ret.Address.AbbrCollection.Add(setAbbr);
                }
            }

            // グループ宛先情報の変換
            ret.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr setGroupAbbr = null;
            // Group entries follow the same filter, convert and re-flag pattern.
            foreach (v60Dev.Address.CGroupAbbr globalData in source.Address.GroupAbbrCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v60Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setGroupAbbr = CGroupAbbrConvert.V60ToV30B(globalData);
                    setGroupAbbr.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    ret.Address.GroupAbbrCollection.Add(setGroupAbbr);
                }
            }

            // プログラムキー情報の変換
            ret.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey setProgramKey = null;
            // Program key entries follow the same filter, convert and re-flag pattern.
            foreach (v60Dev.Address.CProgramKey globalData in source.Address.ProgramKeyCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v60Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setProgramKey = CProgramKeyConvert.V60ToV30B(globalData);
                    setProgramKey.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    ret.Address.ProgramKeyCollection.Add(setProgramKey);
                }
            }

            #region V3.0形式には存在しない、StoreAddressに記憶するプロパティのため
            //                                V3.5以降のダウングレード処理を正常動作させるためにここで格納しておく
            // サーバ認証情報
            ret.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV60(
                                    source.Authentication.AuthSetting,
                                    source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The same source flag feeds both the authentication conversion and this copy. The
            // FlagOn set on AuthSetting below must follow the conversion, which replaces the
            // object.
            ret.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting
                        = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // 保留印刷データ許可設定情報
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // 各管理単位の設定情報がサーバ認証から変更されたものだと見なすので、
            // EditFlagの値をFlagOnにしておく
            ret.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.FlagOn;

            // 認証デバイス側のプロパティをセット
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // These copies run for every authentication method, and CardType has to be in ret
            // before the switch below reads it.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode =
                source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // DeviceAuthMethod must be non-null for Equals. Unmatched values fall through both
            // branches.
            if (ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                CBiometricAuthSetting authBiometricAuthSetting =
                    ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                authBiometricAuthSetting.BioActionSetting =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is set only here, and the other three fields repeat the earlier
                // copies.
                authBiometricAuthSetting.AlarmSound =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                authBiometricAuthSetting.SecurityLevel =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                authBiometricAuthSetting.BiometricAuthDeviceType =
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                CAuthDeviceSetting authDeviceSetting =
                    ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // The switch selects on ret's copy of CardType. An unmatched or null type fills no
                // attribute block.
                switch (authDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        CSsfc ssfc = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        CDiscriminationCodeinf disinf;
                        // An empty source list yields ten entries with the fixed zero code,
                        // numCount 0 to 9. A non-empty list is copied entry by entry in order.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int numCount = 0; numCount <= 9; numCount++)
                            {
                                disinf = new CDiscriminationCodeinf();
                                disinf.DiscriminationCode = "00000000000000000000";
                                ssfc.DiscriminationCodeList.Add(disinf.Copy());
                            }
                        }
                        else
                        {
                            // Visits indices 0 through Count - 1 and appends to ssfc's existing
                            // list.
                            for (int numCount = 0; numCount <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; numCount++)
                            {
                                disinf = new CDiscriminationCodeinf();
                                disinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[numCount].DiscriminationCode;
                                ssfc.DiscriminationCodeList.Add(disinf.Copy());
                            }
                        }
                        ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // LegicPid carries over IdStamp and PidLength only.
                        CLegicPid legic = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // MifarePid carries over both keys, the block number and the key number.
                        CMifarePid mifare = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // HidIClass carries over the ID block number, byte address and length.
                        CHidIClass hid = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }
            #endregion

            // User認証情報の変換
            ret.Authentication.UserCollection = new CUserInfoCollection();
            CUserInfo setUserInfo = null;
            // User entries are filtered on FlagOn and converted through CUserConvert.V60ToV30B.
            foreach (v60Dev.UserAuth.CUserInfo globalData in source.Authentication.UserCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v60Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setUserInfo = CUserConvert.V60ToV30B(globalData);
                    // EditFlag and ThreeWayFunctionSetting are forced on each converted user.
                    setUserInfo.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    // 強制的にTRUEにする
                    setUserInfo.ThreeWayFunctionSetting = true;
                    ret.Authentication.UserCollection.Add(setUserInfo);
                }
            }

            // Track認証情報の変換
            ret.Authentication.TrackCollection = new CTrackInfoCollection();
            CTrackInfo setTrackInfo = null;
            // Track entries are filtered on FlagOn and converted through CTrackConvert.V60ToV30B.
            foreach (v60Dev.UserAuth.CTrackInfo globalData in source.Authentication.TrackCollection)
            {
                // 更新フラグがFlagOnのデータのみ対象とする
                if (globalData.EditFlag == v60Dev.Common.CEnumDefine.EEditFlag.FlagOn)
                {
                    setTrackInfo = CTrackConvert.V60ToV30B(globalData);
                    // EditFlag and ThreeWayFunctionSetting are forced on each converted track.
                    setTrackInfo.EditFlag = CEnumDefine.EEditFlag.FlagOn;
                    // 強制的にTRUEにする
                    setTrackInfo.ThreeWayFunctionSetting = true;
                    ret.Authentication.TrackCollection.Add(setTrackInfo);
                }
            }

            // 参照元スキャンライセンス
            ret.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting =
                CReferLicenceConvert.V60ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // 取得データの認証方式は旧形式であることから、
            // 認証方式の連携を三者で行う形式にしておく
            ret.Authentication.ThreeWayFunctionSetting = true;

            // As in FromV55, the reference licence setting is converted unfiltered and the
            // Authentication three-way flag is set to true before returning.
            return (ret);
        }

        #endregion
    }
}
