/*
 * Builds a new version 3.0B device data object from a V719 one. Address-book entries, users and
 * tracks are carried over only when their edit flag is ADD. Each kept entry goes through its own
 * per-type converter and is marked Add in the result. Authentication and licence settings are
 * copied field by field or through helper converters. A branch on the device authentication method
 * then copies the biometric or card-type-specific attributes. The method keeps no state between
 * calls; each call fills a freshly constructed target.
 */
using System;

using DV30B = DRADEVIO.bt.psa.v3.DataObjectV30B;

using DRADEVIO.bt.psa.v4.DataObjectV719.Device;
using DV719 = DRADEVIO.bt.psa.v4.DataObjectV719;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V3.0 -> 3.0C 簡易設定ファイル変換クラス
    /// </summary>
    public partial class CConvertToV30B
    {
        # region パブリック変換メソッド

        #region V719コンバート処理
        /// <summary>
        /// Converts one V719 device data object into a new V30B one and returns it. The source is
        /// only read. Nested source objects along every path read here must exist, because the
        /// method dereferences them without checks. Steps run in a fixed order: address book,
        /// authentication, authentication device settings, users, tracks, then licence.
        /// </summary>
        [CLSCompliant(false)]
        public static DV30B.Device.CDeviceData FromV719(DV719.Device.CDeviceData source)
        {
            //ターゲットの型を作成
            DV30B.Device.CDeviceData target = new DV30B.Device.CDeviceData();


            #region アドレス帳情報変換1個人短縮
            // Replaces the abbreviation collection with an empty one, so the result holds only
            // entries converted below. Anything the target constructor put there is dropped.
            target.Address.AbbrCollection = new DV30B.Device.Address.CAbbrCollection();

            // Holds the most recently converted entry and is reassigned on each matching pass. It
            // is not read after the loop.
            DV30B.Device.Address.CAbbr abbr = null;

            foreach (DV719.Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                // Only entries flagged ADD survive; any other flag drops the entry silently. For
                // example, with three source entries of which one is ADD, the target gets exactly
                // one entry. The two sides use different enum types, spelled ADD and Add.
                if (item.EditFlag == DV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    //個人短縮情報へ変換
                    abbr = CAbbrConvert.V719ToV30B(item);
                    // The flag is set after conversion, so the result is Add whatever flag the
                    // converter assigned.
                    abbr.EditFlag = DV30B.Device.Common.CEnumDefine.EEditFlag.Add;

                    // Entries are appended in source order, so the target keeps the relative order
                    // of the kept entries.
                    target.Address.AbbrCollection.Add(abbr);
                }
            }
            #endregion

            #region アドレス帳情報変換2グループ短縮
            // Group abbreviations follow the same rule as personal abbreviations: start from an
            // empty collection and append only converted ADD entries.
            target.Address.GroupAbbrCollection = new DV30B.Device.Address.CGroupAbbrCollection();

            DV30B.Device.Address.CGroupAbbr group = null;

            foreach (DV719.Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                // Group entries not flagged ADD are skipped and never reach the target.
                if (item.EditFlag == DV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    //グループ短縮情報へ変換
                    group = CGroupAbbrConvert.V719ToV30B(item);
                    // Forces the Add flag on each converted group, whatever the converter set.
                    group.EditFlag = DV30B.Device.Common.CEnumDefine.EEditFlag.Add;

                    target.Address.GroupAbbrCollection.Add(group);
                }
            }
            #endregion

            #region アドレス帳情報変換3プログラムキー
            // Program keys are handled the same way, starting from a new empty collection.
            target.Address.ProgramKeyCollection = new DV30B.Device.Address.CProgramKeyCollection();

            DV30B.Device.Address.CProgramKey programKey = null;

            foreach (DV719.Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                // Only program keys flagged ADD are converted; all others are left out.
                if (item.EditFlag == DV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    //プログラムキー情報へ変換
                    programKey = CProgramKeyConvert.V719ToV30B(item);
                    // Marks each converted program key as Add before it is appended.
                    programKey.EditFlag = DV30B.Device.Common.CEnumDefine.EEditFlag.Add;

                    target.Address.ProgramKeyCollection.Add(programKey);
                }
            }
            #endregion

            #region 本体認証詳細情報
            target.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV719(source.Authentication.AuthSetting,
                source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The same IP-filter flag is also stored in the target's support-function data, so
            // both places agree.
            target.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            target.Authentication.AuthSetting.EditFlag = DV30B.Device.Common.CEnumDefine.EEditFlag.Add;
            #endregion

            #region 本体認証関連情報
            // The method is copied onto the target first, because the biometric/card branch below
            // reads it from the target, not from the source.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // CardType decides, through the switch further down, which card-attribute block is
            // copied, so it must be set before that switch runs.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            // CardType2 and CardActionSetting are copied for every authentication method, not only
            // for card authentication.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // These biometric fields are copied whatever the authentication method, so the target
            // carries them even when biometrics are not in use.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // The printer job-store flag is copied at this level alongside the card and biometric
            // settings.
            target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;



            //生体認証
            if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // Runs only when the method equals "BiometricAuth" exactly, as a case-sensitive
                // string comparison. DeviceAuthMethod must not be null here, because Equals is
                // called on it. The local variable is an alias for the target's biometric object,
                // so writes through it change the target.
                DV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometricAuthSetting = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                biometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                biometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                biometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;  // リンク
                biometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;  // リンク
            }
            //カード認証
            else if (target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                DV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authDeviceSetting = target.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                // カード種別  S3.0     S3.4       説明
                switch (authDeviceSetting.CardAuthSetting.CardType)
                    {
                    /* カードID(SSFC)方式       Ssfc      Ssfc       施設形式*/
                    case "Ssfc":
                        {
                            //S3.4
                            DV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            // The SSFC attribute fields are copied one by one into the SSFC object
                            // the target already holds. The target object must exist, because it
                            // is not created here.
                            ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.RoomNo;
                            ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.FloorNo;
                            ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.AreaNo;
                            ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.SecurityLevel;

                            // When the source has no discrimination codes, the target gets
                            // defaults instead of an empty list. The codes are appended, not
                            // substituted, so any entries already in the target list stay ahead of
                            // the new ones.
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                //デフォルト値設定
                                for (int i = 0; i <= 9; i++)
                                {
                                    // The loop runs for i from 0 to 9 inclusive, which yields ten
                                    // default entries. Each entry is a fresh object holding twenty
                                    // '0' characters.
                                    DV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf disCode =
                                        new DV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();

                                    disCode.DiscriminationCode = "00000000000000000000";

                                    // The list receives the result of Copy(), not the local object
                                    // itself.
                                    ssfc.DiscriminationCodeList.Add(disCode.Copy());
                                }
                            }
                            else
                            {
                                // Goes from 0 to Count - 1, so every source code is taken over in
                                // order. For example, three source codes give three appended
                                // target entries. Only the DiscriminationCode text of each entry
                                // is carried over.
                                for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                    CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                                {
                                    //DiscriminationCodeinf
                                    DV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf destCode =
                                        new DV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();

                                    destCode.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                        CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;

                                    // Each new entry is added through Copy(), matching the default
                                    // path above.
                                    ssfc.DiscriminationCodeList.Add(destCode.Copy());
                                }
                            }
                            // CompanyCode is copied after the list in both cases, whether or not
                            // defaults were used.
                            ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.Ssfc.CompanyCode;
                        }
                        break;
                    /* Legic Prime/MIM Only     LegicPid  LegicPid   ユーザーID*/
                    case "LegicPid":
                        {
                            //S3.4
                            DV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicPid = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;

                            // LegicPid copies only IdStamp and PidLength into the target's
                            // existing LegicPid object.
                            legicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                        CardAuthAttributeSetting.LegicPid.IdStamp;
                            legicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.LegicPid.PidLength;
                        }
                        break;
                    /* Mifare Pid               MifarePid MifarePid  ユーザーID*/
                    case "MifarePid":
                        {
                            //S3.4
                            DV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mifarePid = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;

                            // MifarePid copies its two keys, the block number and the key number.
                            // The target object must already exist.
                            mifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MifarePid.MifareKey1;
                            mifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MifarePid.MifareKey2;
                            mifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MifarePid.BlockNo;
                            mifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MifarePid.KeyNo;
                        }
                        break;
                    /* HID Prox ID（HID Prox)   HidIClass HidIClass  ユーザーID*/
                    case "HidIClass":
                        {
                            //S3.4
                            DV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIClass = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;

                            // HidIClass copies the block number, the byte address and the ID
                            // length.
                            hidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            hidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            hidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClass.IdLength;
                        }
                        break;
                    /* カスタムタイプ120        -         MiFareE   -*/
                    case "ExtraCardType_120":
                        // The MiFareE attributes are copied only when the source block exists.
                        // When it is null, the target's MiFareE is left untouched. The target
                        // block itself is not null-checked.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                        {
                            //S3.4
                            DV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE mifareE = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            // MiFareE carries more fields than MifarePid: besides keys and
                            // block/key numbers it has offset, ID format, extension flags and
                            // length.
                            mifareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.MifareKey1;
                            mifareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.MifareKey2;
                            mifareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.BlockNo;
                            mifareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.KeyNo;
                            mifareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.Offset;
                            mifareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.IdFormat;
                            mifareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            mifareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.MiFareE.Length;
                        }
                        break;
                    /* カスタムタイプ121        -         HidIClassE-*/
                    case "ExtraCardType_121":
                        // The HidIClassE block is also guarded on the source side only. A null
                        // source block leaves the target's settings as they were.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                        {
                            //S3.4
                            DV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE hidIClassE = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            // The five slice, format and length fields are copied as they are,
                            // with no conversion.
                            hidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            hidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClassE.IdFormat;
                            hidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            hidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            hidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }

                        break;
                    /* カスタムタイプ122        HidiClassSeos HidiClassSeos   PKI CSN*/
                    case "ExtraCardType_122":
                        // HidiClassSeos follows the same null guard as the other extra card types.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                        {
                            DV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos hidiClassSeos = authDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                            // HidiClassSeos copies the same five members as HidIClassE, but from
                            // and into its own object.
                            hidiClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            hidiClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            hidiClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            hidiClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            hidiClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.
                                CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;

                    // Any other card type string, including unknown ones, copies no attribute
                    // block. Only CardType, CardType2 and CardActionSetting from the earlier lines
                    // reach the target.
                    default:
                        break;
                }
            }
            #endregion

            #region 個人認証情報変換
            // The user collection starts out empty, so only converted ADD users appear in the
            // result.
            target.Authentication.UserCollection = new DV30B.Device.UserAuth.CUserInfoCollection();

            DV30B.Device.UserAuth.CUserInfo user = null;

            foreach (DV719.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                // Users whose flag is not ADD are skipped.
                if (item.EditFlag == DV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    //個人認証情報へ変換
                    user = CUserConvert.V719ToV30B(item);
                    // Forces the Add flag, and the next statement turns ThreeWayFunctionSetting on
                    // for every kept user, whatever the source said.
                    user.EditFlag = DV30B.Device.Common.CEnumDefine.EEditFlag.Add;
                    //KOBs2.3.1対応
                    user.ThreeWayFunctionSetting = true;

                    // Users are appended in source order.
                    target.Authentication.UserCollection.Add(user);
                }
            }


            #endregion

            #region トラック認証情報変換
            // The track collection is rebuilt from empty, the same way as users.
            target.Authentication.TrackCollection = new DV30B.Device.UserAuth.CTrackInfoCollection();

            foreach (DV719.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                // Only tracks flagged ADD are converted.
                if (item.EditFlag == DV719.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    //トラック認証情報へ変換
                    DV30B.Device.UserAuth.CTrackInfo trackInfo = CTrackConvert.V719ToV30B(item);
                    // Each kept track is marked Add and, like users, gets ThreeWayFunctionSetting
                    // set to true.
                    trackInfo.EditFlag = DV30B.Device.Common.CEnumDefine.EEditFlag.Add;
                    //KOBs2.3.1対応
                    trackInfo.ThreeWayFunctionSetting = true;

                    // Tracks are appended in the order of the source collection.
                    target.Authentication.TrackCollection.Add(trackInfo);
                }
            }
            #endregion

            #region 本体参照系ライセンス情報
            // The licence object is replaced as a whole by the converter's result, not merged
            // field by field.
            target.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V719ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            #endregion
            //KOBs2.3.1対応
            target.Authentication.ThreeWayFunctionSetting = true;

            // Before returning, ThreeWayFunctionSetting has also been turned on at the
            // authentication level, matching the per-user and per-track settings.
            return target;
        }
        #endregion

        #endregion
    }
}
