/*
 * Converts a V611 or V612 device data object into a new V30B CDeviceData. The address-book short,
 * group and program-key entries pass through per-item converter classes, as do authentication
 * users and tracks, and only entries flagged update are kept. Each kept entry is re-flagged update
 * in the V30B enum. The authentication setting and licence setting are converted as whole objects.
 * Authentication-device values are copied field by field, then biometric or card-specific values
 * are copied according to the authentication method and card type. The two methods share no state,
 * and each returns its own newly built object with the top-level three-way function flag set.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;



namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V30B再定義--->500 
    /// </summary>
    public partial class CConvertToV30B
    {

        #region FromV611
        /// <summary>
        /// 611からの変換
        /// </summary>
        [CLSCompliant(false)]
        public static CDeviceData FromV611(DRADEVIO.bt.psa.v4.DataObjectV611.Device.CDeviceData source)
        {
            // Each call starts from a fresh destination, so nothing carries over between
            // conversions; this method reads from source and writes only into destination.
            CDeviceData destination = new CDeviceData();


            // アドレス帳(短縮タブ)
            #region Address - AbbrCollection
            destination.Address.AbbrCollection = new CAbbrCollection();
            // Declared outside the loop and overwritten on every matching item; nothing reads it
            // after the loop ends.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr destAbbr = null;
            // Entries whose EditFlag is not update are dropped, and the source order of the kept
            // ones is preserved. Example: three entries flagged update, something else, update
            // give a destination collection of two, first and third. An empty source gives an
            // empty but non-null collection.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CAbbr ab in source.Address.AbbrCollection)
            {
                if (ab.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destAbbr = CAbbrConvert.V611ToV30B(ab);
                    // The converter's output gets its flag set here, after the call, so this
                    // overrides whatever flag the converter assigned; the V611 and V30B EEditFlag
                    // enums are distinct types, so the value is set by name rather than carried
                    // across.
                    destAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destination.Address.AbbrCollection.Add(destAbbr);
                }
            }
            #endregion

            // アドレス帳(グループタブ)
            #region Address - GroupAbbrCollection
            destination.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr destGroupAbbr = null;
            // Group entries use the same rule as short entries: only update-flagged items are
            // converted and added, in source order.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CGroupAbbr ga in source.Address.GroupAbbrCollection)
            {
                if (ga.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    // The group converter is given one source item at a time; the resulting object
                    // is then re-flagged and appended.
                    destGroupAbbr = CGroupAbbrConvert.V611ToV30B(ga);
                    destGroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destination.Address.GroupAbbrCollection.Add(destGroupAbbr);
                }
            }
            #endregion

            // アドレス帳(プログラムタブ)
            #region Address - ProgramKeyCollection
            destination.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey destProgramKey = null;
            // Program keys follow the same filter, conversion, re-flag and append sequence as the
            // two address collections above.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV611.Device.Address.CProgramKey pk in source.Address.ProgramKeyCollection)
            {
                if (pk.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destProgramKey = CProgramKeyConvert.V611ToV30B(pk);
                    // Without this assignment the converted key would keep whatever flag
                    // CProgramKeyConvert gave it, not necessarily update.
                    destProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destination.Address.ProgramKeyCollection.Add(destProgramKey);
                }
            }
            #endregion



            // ユーザー認証

            #region Authentication - AuthSetting
            destination.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV611(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The IP-filter support flag is both passed into the authentication converter above
            // and copied here into the device detail info, so both places in the destination carry
            // the source value.
            destination.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // PrinterJobStoreMode is copied unchanged; it does not depend on the authentication
            // method tested below.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // Set after the converter returns, so the authentication setting is always marked
            // update; unlike the collection items, it passes through no EditFlag filter.
            destination.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
            // 認証デバイスID
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // The card type and card settings are copied whatever the authentication method is.
            // The card branch below reads CardType back from destination, so this copy must stay
            // before that branch.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // The biometric values in this block are copied unconditionally, so the destination
            // holds both card and biometric settings even when only one method is in use.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // IsPrinterJobStoreMode is copied alongside PrinterJobStoreMode set earlier; the two
            // are separate members and both are taken from source.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // The method is read from destination, which was filled from source a few lines above,
            // so those copies must precede this test. String.Equals compares ordinally and
            // case-sensitively. Any value other than the two literals skips both branches and
            // leaves only the unconditional copies.
            if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // 生体認証所期値
                CBiometricAuthSetting destBioSetting = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // Three of the four biometric assignments here repeat values already copied above,
                // so in this branch they give the same result.
                destBioSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is set only in this branch; the unconditional block above copies
                // IsAlarmSound, a different member. A non-biometric method therefore leaves
                // AlarmSound as the destination already had it.
                destBioSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                destBioSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                destBioSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // カード認証所期値
                CAuthDeviceSetting destAuthSetting = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                // カード属性値
                string cardType = destAuthSetting.CardAuthSetting.CardType;
                // Only the attribute group for the selected card type is copied, and the others
                // are left untouched. Matching is exact on the string, so a card type outside
                // these four cases copies no card attribute values at all.
                switch (cardType)
                {
                    // SSFC設定
                    case "Ssfc":
                        // The assignments below go through this local, which is taken from the
                        // destination's card attribute settings.
                        CSsfc destSsfc = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        destSsfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        destSsfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        destSsfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        destSsfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        destSsfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list yields ten default entries, with i running 0
                        // through 9, each holding the same fixed default code. A non-empty list is
                        // copied one entry per source entry. Example: three source codes give
                        // three destination codes, and zero give ten. Entries are appended without
                        // clearing, so anything the destination list already held stays in front.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int i = 0; i <= 9; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf destDiscriminationCodeInfo = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                destDiscriminationCodeInfo.DiscriminationCode = "00000000000000000000";//V40以降のV4.0の初期値
                                // A Copy of the freshly built item is added, not the item itself;
                                // the local is discarded at the end of each iteration.
                                destSsfc.DiscriminationCodeList.Add(destDiscriminationCodeInfo.Copy());

                            }
                        }
                        else
                        {
                            // Runs from 0 to Count - 1 inclusive, so it runs once per source entry
                            // in index order. Only DiscriminationCode is taken from each entry.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf destDiscriminationCodeInfo = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                destDiscriminationCodeInfo.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                destSsfc.DiscriminationCodeList.Add(destDiscriminationCodeInfo.Copy());

                            }
                        }
                        // CompanyCode is copied after the list whichever list branch ran.
                        destSsfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;

                    // LEGIC/PID 設定
                    case "LegicPid":
                        // Only IdStamp and PidLength make up this card type's attributes; both are
                        // copied unchanged.
                        CLegicPid destLegic = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        destLegic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        destLegic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;

                    // Mifare/PID 設定
                    case "MifarePid":
                        CMifarePid destMifare = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // Both key values plus the block and key numbers are passed through as is,
                        // with no conversion between the two formats.
                        destMifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        destMifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        destMifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        destMifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;

                    // HID iCLASS 設定
                    case "HidIClass":
                        CHidIClass destHid = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // The block number, byte address and length are copied unchanged, which
                        // ends the card-specific branch.
                        destHid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        destHid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        destHid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }



            #endregion


            #region Authentication - UserCollection
            // The user collection is rebuilt from scratch, and only update-flagged users are
            // converted and appended.
            destination.Authentication.UserCollection = new CUserInfoCollection();
            CUserInfo destUser = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CUserInfo user in source.Authentication.UserCollection)
            {
                if (user.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destUser = CUserConvert.V611ToV30B(user);
                    destUser.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    // Set true on every carried-over user regardless of the source data, and
                    // matches the collection-level flag set just before returning.
                    destUser.ThreeWayFunctionSetting = true;
                    destination.Authentication.UserCollection.Add(destUser);
                }
            }
            #endregion





            #region Authentication - TrackCollection
            // Tracks use the same filter and re-flag sequence as users, including forcing
            // ThreeWayFunctionSetting.
            destination.Authentication.TrackCollection = new CTrackInfoCollection();
            CTrackInfo destTrack = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV611.Device.UserAuth.CTrackInfo track in source.Authentication.TrackCollection)
            {
                if (track.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV611.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destTrack = CTrackConvert.V611ToV30B(track);
                    destTrack.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    // Forced true here as for users, so each track in the result carries the flag
                    // whatever the source held.
                    destTrack.ThreeWayFunctionSetting = true;
                    destination.Authentication.TrackCollection.Add(destTrack);
                }
            }
            #endregion

            #region DeviceAdminSetting - ReferLicenceSetting
            // The licence setting is replaced wholesale by the converter's result; no EditFlag
            // check applies to it.
            destination.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V611ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            #endregion

            // V3.0B仕様対応
            destination.Authentication.ThreeWayFunctionSetting = true;
            // Any destination member not assigned above keeps the value it had after the
            // CDeviceData constructor ran.
            return destination;
        }
        #endregion



        #region FromV612
        /// <summary>
        /// 612からの変換
        /// </summary>
        [CLSCompliant(false)]
        public static CDeviceData FromV612(DRADEVIO.bt.psa.v4.DataObjectV612.Device.CDeviceData source)
        {
            // Follows the same steps in the same order as FromV611, but reads V612 source types
            // and calls the V612ToV30B converters and ConvertItemFromV612. The field mappings are
            // otherwise identical.
            CDeviceData destination = new CDeviceData();


            // アドレス帳(短縮タブ)
            #region Address - AbbrCollection
            destination.Address.AbbrCollection = new CAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr destAbbr = null;
            // Only update-flagged short entries are converted and added, in source order; an empty
            // source gives an empty collection.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV612.Device.Address.CAbbr ab in source.Address.AbbrCollection)
            {
                if (ab.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destAbbr = CAbbrConvert.V612ToV30B(ab);
                    // Overrides whatever flag CAbbrConvert.V612ToV30B set, since the V612 and V30B
                    // flag enums are separate types.
                    destAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destination.Address.AbbrCollection.Add(destAbbr);
                }
            }
            #endregion

            // アドレス帳(グループタブ)
            #region Address - GroupAbbrCollection
            destination.Address.GroupAbbrCollection = new CGroupAbbrCollection();
            CGroupAbbr destGroupAbbr = null;
            // Group entries are filtered and re-flagged exactly like the short entries above.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV612.Device.Address.CGroupAbbr ga in source.Address.GroupAbbrCollection)
            {
                if (ga.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destGroupAbbr = CGroupAbbrConvert.V612ToV30B(ga);
                    destGroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destination.Address.GroupAbbrCollection.Add(destGroupAbbr);
                }
            }
            #endregion

            // アドレス帳(プログラムタブ)
            #region Address - ProgramKeyCollection
            destination.Address.ProgramKeyCollection = new CProgramKeyCollection();
            CProgramKey destProgramKey = null;
            // Program keys pass through the same update filter before
            // CProgramKeyConvert.V612ToV30B converts them.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV612.Device.Address.CProgramKey pk in source.Address.ProgramKeyCollection)
            {
                if (pk.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destProgramKey = CProgramKeyConvert.V612ToV30B(pk);
                    destProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destination.Address.ProgramKeyCollection.Add(destProgramKey);
                }
            }
            #endregion

            // ユーザー認証

            #region Authentication - AuthSetting
            destination.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV612(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // Copied as well as passed to ConvertItemFromV612 above, so both places in the
            // destination agree with the source flag.
            destination.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // The authentication setting is always marked update, with no filter, after
            // conversion.
            destination.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
            // 認証デバイスID
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // Must come before the CardAuth branch, which reads CardType from destination rather
            // than from source.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // Biometric values are copied here unconditionally; the BiometricAuth branch below
            // adds AlarmSound.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // The test is an exact, case-sensitive match on the method just copied from source;
            // other values skip both branches.
            if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // 生体認証所期値
                CBiometricAuthSetting destBioSetting = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                destBioSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is assigned only when the method is BiometricAuth; the block above
                // copies IsAlarmSound, a separate member.
                destBioSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                destBioSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                destBioSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // カード認証所期値
                CAuthDeviceSetting destAuthSetting = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                
                // カード属性値
                string cardType = destAuthSetting.CardAuthSetting.CardType;
                // The switch selects one of four attribute groups by exact card-type string; the
                // rest are not written.
                switch (cardType)
                {
                    // SSFC設定
                    case "Ssfc":
                        CSsfc destSsfc = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        destSsfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        destSsfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        destSsfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        destSsfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        destSsfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // Example: an empty source list gives ten entries with the fixed default
                        // code (0 through 9), and five source codes give five copied codes.
                        // Entries are appended, not replacing existing ones.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int i = 0; i <= 9; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf destDiscriminationCodeInfo = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                destDiscriminationCodeInfo.DiscriminationCode = "00000000000000000000";//V40以降のV4.0の初期値
                                // The added element is a Copy, so the list does not hold the local
                                // that is reused on the next iteration.
                                destSsfc.DiscriminationCodeList.Add(destDiscriminationCodeInfo.Copy());

                            }
                        }
                        else
                        {
                            // The inclusive bound Count - 1 gives exactly Count iterations in
                            // source order.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf destDiscriminationCodeInfo = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                destDiscriminationCodeInfo.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                destSsfc.DiscriminationCodeList.Add(destDiscriminationCodeInfo.Copy());
                                

                            }
                        }
                        // CompanyCode is copied after the discrimination codes in both list cases.
                        destSsfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;

                    // LEGIC/PID 設定
                    case "LegicPid":
                        CLegicPid destLegic = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        // This card type's two attribute values are copied unchanged.
                        destLegic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        destLegic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    
                    // Mifare/PID 設定
                    case "MifarePid":
                        CMifarePid destMifare = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // Key, block and key-number values pass through with no conversion.
                        destMifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        destMifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        destMifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        destMifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    
                    // HID iCLASS 設定
                    case "HidIClass":
                        CHidIClass destHid = destAuthSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // The three ID location values are copied as is, which ends the
                        // card-specific branch.
                        destHid.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        destHid.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        destHid.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }



            #endregion


            #region Authentication - UserCollection
            destination.Authentication.UserCollection = new CUserInfoCollection();
            CUserInfo destUser = null;
            // Only update-flagged users are converted with CUserConvert.V612ToV30B and appended.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CUserInfo user in source.Authentication.UserCollection)
            {
                if (user.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destUser = CUserConvert.V612ToV30B(user);
                    destUser.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    // Forced true on every carried-over user, as in FromV611.
                    destUser.ThreeWayFunctionSetting = true;
                    destination.Authentication.UserCollection.Add(destUser);
                }
            }
            #endregion





            #region Authentication - TrackCollection
            destination.Authentication.TrackCollection = new CTrackInfoCollection();
            CTrackInfo destTrack = null;
            // Tracks follow the same filter and re-flag sequence, including the forced
            // ThreeWayFunctionSetting.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV612.Device.UserAuth.CTrackInfo track in source.Authentication.TrackCollection)
            {
                if (track.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV612.Device.Common.CEnumDefine.EEditFlag.update)
                {
                    destTrack = CTrackConvert.V612ToV30B(track);
                    destTrack.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.update;
                    destTrack.ThreeWayFunctionSetting = true;
                    destination.Authentication.TrackCollection.Add(destTrack);
                }
            }
            #endregion

            #region DeviceAdminSetting - ReferLicenceSetting
            // Replaced wholesale by the V612 licence converter's result, with no EditFlag check.
            destination.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V612ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            #endregion

            // V3.0B仕様対応
            destination.Authentication.ThreeWayFunctionSetting = true;
            // Returns the newly built object; members not assigned in this method keep their
            // constructor values.
            return destination;
        }
        #endregion
    }
}
