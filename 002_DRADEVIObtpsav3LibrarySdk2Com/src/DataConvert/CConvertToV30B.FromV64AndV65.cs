/*
 * Builds a new V30B device-data object from a V64 or a V65 one, copying address entries,
 * authentication settings, users, tracks and the licence reference. Both methods run the same
 * steps in the same order; they differ only in the source types and in which per-item converters
 * (V64ToV30B/ConvertItemFromV64 or V65ToV30B/ConvertItemFromV65) they call. For every collection,
 * only source items whose EditFlag is Remake are converted, and each converted item is marked
 * Remake again. The copied authentication method string and card type string then decide which
 * detailed card or biometric settings are also filled in. Every converted user and track, and the
 * authentication block itself, get ThreeWayFunctionSetting set to true.
 */
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    public partial class CConvertToV30B
    {
        #region Public Methods

        /// <summary>
        /// V64 → V30B 変換
        /// </summary>
        /// <param name="source">Fromデータ</param>
        /// <returns>Toデータ</returns>
        [System.CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV64(DRADEVIO.bt.psa.v4.DataObjectV64.Device.CDeviceData source)
        {
            // The steps below write into deviceData.Address, .Authentication and
            // .DeviceAdminSetting without creating those objects, so they rely on the CDeviceData
            // constructor having set up those nested objects.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData deviceData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            #region 宛名情報 

            // The collection is replaced with a new empty one, so the result holds only the
            // entries this loop converts.
            deviceData.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            // Holder reused on each matching iteration; it stays null if no item is flagged Remake
            // and is not read after the loop.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr saveItemAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV64.Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                // Only items flagged Remake are kept, in source order; for example, flags Remake,
                // other, Remake give two V30B entries, and an empty source collection gives an
                // empty result collection.
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveItemAbbr = CAbbrConvert.V64ToV30B(item);
                    // The flag is set after conversion, so the V30B entry is Remake whatever value
                    // the converter itself assigned.
                    saveItemAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    deviceData.Address.AbbrCollection.Add(saveItemAbbr);
                }
            }

            // Group abbreviations follow the same filter, convert and re-flag pattern as the
            // abbreviations above.
            deviceData.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr saveItemGroupabbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV64.Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveItemGroupabbr = CGroupAbbrConvert.V64ToV30B(item);
                    saveItemGroupabbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    deviceData.Address.GroupAbbrCollection.Add(saveItemGroupabbr);
                }
            }

            // Program keys follow the same pattern again, each into a freshly created collection.
            deviceData.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey saveItemProgramKey = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV64.Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveItemProgramKey = CProgramKeyConvert.V64ToV30B(item);
                    saveItemProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    deviceData.Address.ProgramKeyCollection.Add(saveItemProgramKey);
                }
            }
            #endregion

            #region 認証情報

            // The converter receives the source's IP-filter support flag together with the auth
            // setting, and the next line copies the same flag into the result's device detail
            // info, so both places hold one value.
            deviceData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV64(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            deviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // Set after the converter returns, so it overrides whatever flag the converter put on
            // the new auth setting.
            deviceData.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
            // Copied before the branch below, which reads DeviceAuthMethod from the destination;
            // moving this after the branch would change which branch runs.
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // The switch further down reads CardType from the destination, so this copy decides
            // which card-attribute block gets filled.
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            // IsAlarmSound is copied for every auth method, while AlarmSound is copied only in the
            // BiometricAuth branch below.
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // Exact, case-sensitive string comparison called on DeviceAuthMethod, so that value
            // must not be null; any method other than "BiometricAuth" or "CardAuth" gets no
            // further detail copied.
            if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {  
                // work refers to the destination's own nested object, so each assignment through
                // it changes deviceData directly.
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting work = deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                work.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // The other three fields in this branch were already assigned above; AlarmSound is
                // the field this branch adds.
                work.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                work.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                work.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Alias for the destination's auth-device settings; the card attribute objects
                // below are reached through it and edited in place.
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting cardAuthWork = deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                string cardType = cardAuthWork.CardAuthSetting.CardType;
                // A switch on a string sends null or any unmatched value to default without
                // throwing.
                switch (cardType)
                {
                    case "Ssfc":
                        // ssfcWork is the destination's existing Ssfc object; its fields are
                        // overwritten from the source one by one.
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfcWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        ssfcWork.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfcWork.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        ssfcWork.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        ssfcWork.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        ssfcWork.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list is not carried over as empty; the result gets a
                        // fixed set of placeholder entries instead.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // i runs 0 through 9 inclusive, giving ten entries, each with a
                            // DiscriminationCode of twenty '0' characters.
                            for (int i = 0; i <= 9; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf work = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf(); 
                                work.DiscriminationCode = "00000000000000000000"; 
                                // The list receives work.Copy() rather than work itself.
                                ssfcWork.DiscriminationCodeList.Add(work.Copy());  
                            }
                        }
                        else
                        {
                            // Upper bound is Count - 1 inclusive, so a source list of four entries
                            // gives indices 0 to 3 and four new entries, in the same order.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf work = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf(); 
                                // Only DiscriminationCode is carried from each source entry; any
                                // other field of the new V30B entry keeps what its constructor
                                // set.
                                work.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode; 
                                ssfcWork.DiscriminationCodeList.Add(work.Copy());  
                            }
                        }
                        // CompanyCode is copied after the list, independent of which list branch
                        // ran.
                        ssfcWork.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // For LegicPid cards only IdStamp and PidLength are copied into the
                        // destination's existing LegicPid object.
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legicWork.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legicWork.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // For MifarePid cards the two keys, the block number and the key number
                        // are copied field by field.
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mifareWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mifareWork.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifareWork.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifareWork.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifareWork.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // For HidIClass cards the block number, byte address and length of the ID
                        // are copied.
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIClassWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hidIClassWork.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hidIClassWork.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hidIClassWork.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    // Any other card type, including an empty or null one, leaves every
                    // card-attribute object as the destination constructor made it.
                    default:
                        break;
                }
            }    
               
            // Users are rebuilt from scratch with the same Remake-only filter used for the address
            // collections.
            deviceData.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo saveUserInfo = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection) 
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveUserInfo = CUserConvert.V64ToV30B(item);
                    saveUserInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    // Every kept user gets ThreeWayFunctionSetting set to true regardless of the
                    // source value.
                    saveUserInfo.ThreeWayFunctionSetting = true;
                    deviceData.Authentication.UserCollection.Add(saveUserInfo); 
                }
            }
            // Tracks follow the user pattern: Remake-only filter, re-flag as Remake and
            // ThreeWayFunctionSetting set to true.
            deviceData.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo saveTrackInfo = null; 
            foreach (DRADEVIO.bt.psa.v4.DataObjectV64.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV64.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveTrackInfo = CTrackConvert.V64ToV30B(item);
                    saveTrackInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    saveTrackInfo.ThreeWayFunctionSetting = true;
                    deviceData.Authentication.TrackCollection.Add(saveTrackInfo);  
                }
            }
            // The licence reference is converted unconditionally; it does not depend on the auth
            // method or any edit flag.
            deviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V64ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            // Set to true on every conversion, matching the per-user and per-track setting above.
            deviceData.Authentication.ThreeWayFunctionSetting = true;
            #endregion

            // The returned object holds only Remake-flagged collection items plus the settings
            // copied above.
            return deviceData;
        }

        /// <summary>
        /// V65 → V30B 変換
        /// </summary>
        /// <param name="source">Fromデータ</param>
        /// <returns>Toデータ</returns>
        [System.CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV65(DRADEVIO.bt.psa.v4.DataObjectV65.Device.CDeviceData source)
        {
            // Same sequence as FromV64, step for step, with V65 source types and converters; a
            // change to one method normally needs the same change in the other to keep both
            // outputs alike.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData deviceData = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            #region 宛名情報 

            deviceData.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr saveItemAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV65.Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                // The comparison uses the V65 namespace's EEditFlag enum, while the flag written
                // to the result is the V30B enum.
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    // Each address entry is converted by the V65-specific converter; the result is
                    // re-flagged and appended in source order.
                    saveItemAbbr = CAbbrConvert.V65ToV30B(item);
                    saveItemAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    deviceData.Address.AbbrCollection.Add(saveItemAbbr);
                }
            }

            // Group abbreviations: new collection, Remake-only filter, V65 converter, re-flag.
            deviceData.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr saveItemGroupabbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV65.Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveItemGroupabbr = CGroupAbbrConvert.V65ToV30B(item);
                    saveItemGroupabbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    deviceData.Address.GroupAbbrCollection.Add(saveItemGroupabbr);
                }
            }

            // Program keys: the same filter and re-flag, with the V65 program key converter.
            deviceData.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey saveItemProgramKey = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV65.Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveItemProgramKey = CProgramKeyConvert.V65ToV30B(item);
                    saveItemProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    deviceData.Address.ProgramKeyCollection.Add(saveItemProgramKey);
                }
            }
            #endregion

            #region 認証情報

            // The V65 auth converter also receives the source's IP-filter support flag, which is
            // then copied into the result's detail info on the next line.
            deviceData.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV65(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            deviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // Assigned after ConvertItemFromV65 returns, overriding the flag it produced.
            deviceData.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
            // Must stay before the branch below, which tests the destination's copy of this value.
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // This copied value selects the card-attribute case in the switch below.
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // Requires a non-null DeviceAuthMethod; values other than the two tested strings copy
            // nothing further.
            if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting work = deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                work.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // Only here is AlarmSound copied; the neighbouring assignments repeat values
                // already set above.
                work.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                work.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                work.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting cardAuthWork = deviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                string cardType = cardAuthWork.CardAuthSetting.CardType;
                // null or unmatched card types fall through to default with no exception.
                switch (cardType)
                {
                    case "Ssfc":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfcWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        ssfcWork.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfcWork.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        ssfcWork.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        ssfcWork.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        ssfcWork.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty V65 list yields ten placeholder entries in the result rather
                        // than an empty list.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // Ten iterations, i = 0 to 9, each adding a copy of an entry whose
                            // code is twenty '0' characters.
                            for (int i = 0; i <= 9; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf work = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                work.DiscriminationCode = "00000000000000000000";
                                ssfcWork.DiscriminationCodeList.Add(work.Copy());
                            }
                        }
                        else
                        {
                            // One new V30B entry per source entry; for example, two source codes
                            // give exactly two result entries, in the same order.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf work = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                work.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                ssfcWork.DiscriminationCodeList.Add(work.Copy());
                            }
                        }
                        // CompanyCode is copied once, after whichever list branch ran.
                        ssfcWork.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legicWork.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legicWork.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    // MifarePid copies four fields into the destination's existing Mifare object.
                    case "MifarePid":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mifareWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mifareWork.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifareWork.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifareWork.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifareWork.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    // HidIClass copies three ID-location fields.
                    case "HidIClass":
                        DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hidIClassWork = cardAuthWork.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hidIClassWork.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hidIClassWork.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hidIClassWork.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    // No card-attribute data is copied for an unlisted card type.
                    default:
                        break;
                }
            }

            // Users: new collection, Remake-only filter, V65 user converter.
            deviceData.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo saveUserInfo = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveUserInfo = CUserConvert.V65ToV30B(item);
                    saveUserInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    // Forced to true for every kept user, whatever the V65 value was.
                    saveUserInfo.ThreeWayFunctionSetting = true;
                    deviceData.Authentication.UserCollection.Add(saveUserInfo);
                }
            }
            // Tracks use the same filter, re-flag and ThreeWayFunctionSetting steps as users.
            deviceData.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo saveTrackInfo = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV65.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV65.Device.Common.CEnumDefine.EEditFlag.Remake)
                {
                    saveTrackInfo = CTrackConvert.V65ToV30B(item);
                    saveTrackInfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Remake;
                    saveTrackInfo.ThreeWayFunctionSetting = true;
                    deviceData.Authentication.TrackCollection.Add(saveTrackInfo);
                }
            }
            // Licence reference converted by the V65 converter with no condition.
            deviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V65ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            // The authentication block's ThreeWayFunctionSetting is always true in the result.
            deviceData.Authentication.ThreeWayFunctionSetting = true;
            #endregion

            // Result holds only Remake-flagged collection items plus the copied settings.
            return deviceData;
        }

        #endregion
    }
}
