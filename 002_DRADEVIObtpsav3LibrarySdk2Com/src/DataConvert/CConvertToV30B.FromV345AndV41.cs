/*
 * Builds a new v3.0B device data object from either a v345 or a v41 source device, and both
 * methods follow the same path. The address book entries (abbreviations, group abbreviations,
 * program keys) and the users and tracks are copied one by one through per-item converters,
 * keeping only items whose edit flag is Nochange. The authentication setting and the licence
 * setting go through their own converters. The unit authentication settings are copied field by
 * field, then a branch on the authentication method and card type fills in only the attribute
 * block of the selected card type. The v41 path adds a biometric branch and a HID iClass card case
 * that the v345 path does not have.
 */
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    // using v4 DataObject
    // using v3.0B DataObject
    using v4Address = DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address;
    using v4Device = DRADEVIO.bt.psa.v4.DataObjectV345.Device;
    using v4UserAuth = DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth;
    using v4Enum = DRADEVIO.bt.psa.v4.DataObjectV345.Device.Common.CEnumDefine;
    using v4DataObjectV41 = DRADEVIO.bt.psa.v4.DataObjectV41;
    using v30BAddress = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
    using v30BDevice = DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
    using v30BParameterSetting = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
    using v30BUserAuth = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
    using v30BEnum = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine;


    /// <summary>
    /// 変換用クラス
    /// </summary>
    public partial class CConvertToV30B
    {

        #region V345VersionChange
        /// <summary>
        /// v4.DataObject → v3.DataObject
        /// </summary>
        /// <param name="source">変換元</param>
        /// <returns>変換後</returns>
        public static v30BDevice.CDeviceData FromV345(v4Device.CDeviceData source)
        {
            // The constructor must already create Address, Authentication and DeviceAdminSetting
            // with their nested settings, because the code below writes into them without null
            // checks.
            v30BDevice.CDeviceData device = new v30BDevice.CDeviceData();

            // Any collection the constructor made is replaced here, so the target ends up holding
            // only the entries that pass the filter below.
            device.Address.AbbrCollection = new v30BAddress.CAbbrCollection();
            v30BAddress.CAbbr userAbbr = null;
            // One variable is reused across iterations; each pass adds the object the converter
            // returned, so entries do not alias each other through this variable.
            foreach (v4Address.CAbbr abbr in source.Address.AbbrCollection)
            {
                // Only unchanged entries are carried over and all others are dropped. For example,
                // three source abbreviations flagged Nochange, another value, and Nochange give
                // two target entries.
                if (abbr.EditFlag == v4Enum.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    userAbbr = CAbbrConvert.v345ToV30B(abbr);
                    // The cast maps by underlying numeric value, and because of the filter above
                    // the value being cast is always v4 Nochange; the result equals v3.0B Nochange
                    // only if the two enums give that member the same number.
                    userAbbr.EditFlag = (v30BEnum.EEditFlag)abbr.EditFlag;
                    // Entries are added in source order, so the target keeps the source ordering
                    // minus the skipped items.
                    device.Address.AbbrCollection.Add(userAbbr);
                }
            }

            // Group abbreviations follow the same replace, filter, convert and flag-copy steps as
            // the abbreviations above.
            device.Address.GroupAbbrCollection = new v30BAddress.CGroupAbbrCollection();
            v30BAddress.CGroupAbbr groupAbbr = null;
            foreach (v4Address.CGroupAbbr abbr in source.Address.GroupAbbrCollection)
            {
                // An entry with any flag other than Nochange is left out of the v3.0B result
                // entirely.
                if (abbr.EditFlag == v4Enum.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    groupAbbr = CGroupAbbrConvert.v345ToV30B(abbr);
                    groupAbbr.EditFlag = (v30BEnum.EEditFlag)abbr.EditFlag;
                    device.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }
            // Program keys follow the same replace, filter, convert and flag-copy pattern; their
            // converter is CProgramKeyConvert.
            device.Address.ProgramKeyCollection = new v30BAddress.CProgramKeyCollection();
            v30BAddress.CProgramKey programKey = null;
            foreach (v4Address.CProgramKey userProgramKey in source.Address.ProgramKeyCollection)
            {
                // The same Nochange-only filter applies, so edited or other-flagged program keys
                // do not reach the target.
                if (userProgramKey.EditFlag == v4Enum.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    programKey = CProgramKeyConvert.v345ToV30B(userProgramKey);
                    programKey.EditFlag = (v30BEnum.EEditFlag)userProgramKey.EditFlag;
                    device.Address.ProgramKeyCollection.Add(programKey);
                }
            }

            // V41.16対応 「ユーザ認証機能」の、設定を移行する
            device.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV345(source.Authentication.AuthSetting);
            // Whatever flag the converter set on the authentication setting is overwritten, so the
            // result is always marked Nochange.
            device.Authentication.AuthSetting.EditFlag = v30BEnum.EEditFlag.Nochange;


            // ユニット基本設定値取得
            // DeviceAdminSetting->PermanentSetting->AuthDeviceSetting
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // These unit settings are copied straight across with no conversion, so the v345 and
            // v3.0B members must have compatible types for the assignments to compile.
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;

			// IsAlarmSound, SecurityLevel and IsPrinterJobStoreMode are copied unconditionally,
			// whatever authentication method is set.
			device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
			device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
			device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // カード認証
            if (device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The card type is read back from the target after the copy above, so it equals
                // the source card type; the branch check likewise reads DeviceAuthMethod from the
                // target, and calling Equals on it throws NullReferenceException if it is null.
                string cardType = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
                // A card type that matches none of the cases, including null, copies no attribute
                // block and leaves all three at whatever the constructor gave them.
                switch (cardType)
                {
                    // カード認証設定(SSFC方式)
                    case "Ssfc":
                        {
                            // Only the attribute block for the selected card type is filled; the
                            // blocks of the other card types stay as the new device created them.
                            var v30BCardSetting = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            v30BCardSetting.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            v30BCardSetting.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            v30BCardSetting.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            v30BCardSetting.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            v30BCardSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                            // ディスクリプションコードリストのクリア
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                // An empty source list yields exactly ten entries, each holding
                                // the same fixed code string, so the target list is never left
                                // empty on this path.
                                for (int i = 0; i < 10; i++)
                                {
                                    v30BParameterSetting.CDiscriminationCodeinf dCode = new v30BParameterSetting.CDiscriminationCodeinf();
                                    dCode.DiscriminationCode = "00000000000000000000";
                                    // The copy is added rather than the local instance; the
                                    // entries are appended to the list the constructor created,
                                    // not to a new list.
                                    v30BCardSetting.DiscriminationCodeList.Add(dCode.Copy());
                                }
                            }
                            else
                            {
                                // 入力値で補完
                                for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                                {
                                    // A non-empty source list is copied one-for-one and is not
                                    // padded to ten. For example, three source codes give three
                                    // target entries, in the same order.
                                    v30BParameterSetting.CDiscriminationCodeinf discriminationCodeinf = new v30BParameterSetting.CDiscriminationCodeinf();
                                    discriminationCodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                    v30BCardSetting.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
                                }
                            }
                            // The company code is copied whichever way the list was filled.
                            v30BCardSetting.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        }
                        break;

                    // カード認証設定(LegicPID方式)
                    case "LegicPid":
                        {
                            // For LegicPid only the ID stamp and PID length are carried over.
                            var v30BCardSetting = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            v30BCardSetting.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            v30BCardSetting.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        }
                        break;

                    // カード認証設定(Mifare方式)
                    case "MifarePid":
                        {
                            // For MifarePid the two keys, block number and key number are copied
                            // as they are.
                            var v30BCardSetting = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            v30BCardSetting.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            v30BCardSetting.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            v30BCardSetting.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            v30BCardSetting.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        }
                        break;
                }
            }

            //  Authentication
            device.Authentication.UserCollection = new v30BUserAuth.CUserInfoCollection();
            // Users are filtered and converted the same way as the address entries, and only
            // Nochange users reach the target collection.
            v30BUserAuth.CUserInfo user = null;
            foreach (v4UserAuth.CUserInfo userInfo in source.Authentication.UserCollection)
            {
                // An unchanged user is converted by CUserConvert and keeps its flag through the
                // numeric cast below.
                if (userInfo.EditFlag == v4Enum.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    user = CUserConvert.v345ToV30B(userInfo);
                    user.EditFlag = (v30BEnum.EEditFlag)userInfo.EditFlag;
                    device.Authentication.UserCollection.Add(user);
                }
            }
            // Tracks follow the same replace, filter, convert and flag-copy pattern, with
            // CTrackConvert as the converter.
            device.Authentication.TrackCollection = new v30BUserAuth.CTrackInfoCollection();
            v30BUserAuth.CTrackInfo trackInfo = null;
            foreach (v4UserAuth.CTrackInfo track in source.Authentication.TrackCollection)
            {
                if (track.EditFlag == v4Enum.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    trackInfo = CTrackConvert.v345ToV30B(track);
                    trackInfo.EditFlag = (v30BEnum.EEditFlag)track.EditFlag;
                    device.Authentication.TrackCollection.Add(trackInfo);
                }
            }

            // v3.76対応 オプション契約情報
            device.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v345ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The returned object is newly created on each call; the source is only read and is
            // never modified.
            return device;
        }
        #endregion

        #region V41VersionChange
        /// <summary>
        /// v4.DataObject → v3.DataObject
        /// </summary>
        /// <param name="source">変換元</param>
        /// <returns>変換後</returns>
        public static v30BDevice.CDeviceData FromV41(v4DataObjectV41.Device.CDeviceData source)
        {
            // The v41 path repeats the v345 steps with the v41 converters and source types, and
            // adds a biometric branch and a HID iClass card case.
            v30BDevice.CDeviceData device = new v30BDevice.CDeviceData();
            #region Address

            // Replacing the collection discards anything the constructor put there, so only the
            // filtered v41 entries remain.
            device.Address.AbbrCollection = new v30BAddress.CAbbrCollection();
            v30BAddress.CAbbr userAbbr = null;
            foreach (v4DataObjectV41.Device.Address.CAbbr abbr in source.Address.AbbrCollection)
            {
                // The filter compares against the v41 enum; entries with any other flag are
                // dropped, as in the v345 path.
                if (abbr.EditFlag == v4DataObjectV41.Device.Common.CEnumDefine.EEditFlag.Nochange)
                {
                    // The v41 overload of the converter is used; the flag is then set from the
                    // source, which the filter has already fixed at Nochange.
                    userAbbr = CAbbrConvert.v41ToV30B(abbr);
                    // V41.16対応 編集フラグは現状のまま変換する
                    userAbbr.EditFlag = (v30BEnum.EEditFlag)abbr.EditFlag;
                    device.Address.AbbrCollection.Add(userAbbr);
                }
            }

            // Group abbreviations are rebuilt with the same Nochange filter and numeric flag cast.
            device.Address.GroupAbbrCollection = new v30BAddress.CGroupAbbrCollection();
            v30BAddress.CGroupAbbr groupAbbr = null;
            foreach (v4DataObjectV41.Device.Address.CGroupAbbr abbr in source.Address.GroupAbbrCollection)
            {
                if (abbr.EditFlag == v4DataObjectV41.Device.Common.CEnumDefine.EEditFlag.Nochange)
                {
                    groupAbbr = CGroupAbbrConvert.v41ToV30B(abbr);
                    // V41.16対応 編集フラグは現状のまま変換する
                    groupAbbr.EditFlag = (v30BEnum.EEditFlag)abbr.EditFlag;
                    device.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }
            // Program keys are rebuilt the same way, through CProgramKeyConvert.v41ToV30B.
            device.Address.ProgramKeyCollection = new v30BAddress.CProgramKeyCollection();
            v30BAddress.CProgramKey programKey = null;
            foreach (v4DataObjectV41.Device.Address.CProgramKey userProgramKey in source.Address.ProgramKeyCollection)
            {
                if (userProgramKey.EditFlag == v4DataObjectV41.Device.Common.CEnumDefine.EEditFlag.Nochange)
                {
                    programKey = CProgramKeyConvert.v41ToV30B(userProgramKey);
                    // V41.16対応 編集フラグは現状のまま変換する
                    programKey.EditFlag = (v30BEnum.EEditFlag)userProgramKey.EditFlag;
                    device.Address.ProgramKeyCollection.Add(programKey);
                }
            }
            #endregion

            #region Authentication
            // The v41 authentication setting goes through its own converter method; the flag is
            // then forced to Nochange as in the v345 path.
            device.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV41(source.Authentication.AuthSetting);
            device.Authentication.AuthSetting.EditFlag = v30BEnum.EEditFlag.Nochange;

            
            // ユニット基本設定値取得
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            // Unlike the v345 path, the v41 path also copies the biometric device type here, for
            // every authentication method.
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            //生体認証
            if (device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // The biometric branch reads the method from the target after the copy above; a
                // null method throws on Equals before either branch can run.
                var v30BBioSetting = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                var v41BioSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                v30BBioSetting.BioActionSetting = v41BioSetting.BioActionSetting;
                // AlarmSound is copied only in this branch, while IsAlarmSound was copied above
                // for every method, so both members carry source values when the method is
                // BiometricAuth.
                v30BBioSetting.AlarmSound = v41BioSetting.AlarmSound;
                v30BBioSetting.SecurityLevel = v41BioSetting.SecurityLevel;
                v30BBioSetting.BiometricAuthDeviceType = v41BioSetting.BiometricAuthDeviceType;
            }
            // カード認証
            else if (device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // The card branch runs only when the method is not BiometricAuth, because it is an
                // else-if; at most one of the two branches runs.
                var v30BAuthSet = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                string cardType = v30BAuthSet.CardAuthSetting.CardType;
                switch (cardType)
                {
                    // カード認証設定(SSFC方式)
                    case "Ssfc":
                        {
                            // The SSFC handling matches the v345 path: location numbers, security
                            // level, the discrimination code list and the company code.
                            var v30BCardSetting = v30BAuthSet.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                            v30BCardSetting.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            v30BCardSetting.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            v30BCardSetting.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            v30BCardSetting.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            v30BCardSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                            // ディスクリプションコードリストのクリア
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                // An empty source list gives ten entries with the same fixed code
                                // string, so the target list always has ten entries in this case.
                                for (int i = 0; i < 10; i++)
                                {
                                    v30BParameterSetting.CDiscriminationCodeinf dCode = new v30BParameterSetting.CDiscriminationCodeinf();
                                    dCode.DiscriminationCode = "00000000000000000000";
                                    v30BCardSetting.DiscriminationCodeList.Add(dCode.Copy());
                                }
                            }
                            else
                            {
                                // 入力値で補完
                                for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                                {
                                    // A non-empty list is copied entry by entry with no padding.
                                    // For example, twelve source codes give twelve target entries.
                                    v30BParameterSetting.CDiscriminationCodeinf discriminationCodeinf = new v30BParameterSetting.CDiscriminationCodeinf();
                                    discriminationCodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                    v30BCardSetting.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
                                }
                            }

                            // The company code is set after the list, whichever branch filled the
                            // list.
                            v30BCardSetting.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        }
                        break;

                    // カード認証設定(LegicPID方式)
                    case "LegicPid":
                        {
                            // For LegicPid only the ID stamp and PID length move across.
                            var v30BCardSetting = v30BAuthSet.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                            v30BCardSetting.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            v30BCardSetting.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        }
                        break;

                    // カード認証設定(Mifare方式)
                    case "MifarePid":
                        {
                            // For MifarePid the keys, block number and key number are copied
                            // unchanged.
                            var v30BCardSetting = v30BAuthSet.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                            v30BCardSetting.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            v30BCardSetting.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            v30BCardSetting.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            v30BCardSetting.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        }
                        break;

                    // カード認証設定(HID iClass方式)
                    case "HidIClass":
                        {
                            // The HID iClass case exists only in the v41 path; it copies the block
                            // number, byte address and length of the ID.
                            var v30BCardSetting = v30BAuthSet.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                            v30BCardSetting.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            v30BCardSetting.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            v30BCardSetting.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        }
                        break;
                }
            }
            #endregion

            //  Authentication
            device.Authentication.UserCollection = new v30BUserAuth.CUserInfoCollection();
            // Users are filtered to Nochange and converted with the v41 user converter; the flag
            // is then copied through the numeric cast.
            v30BUserAuth.CUserInfo user = null;
            foreach (v4DataObjectV41.Device.UserAuth.CUserInfo userInfo in source.Authentication.UserCollection)
            {
                if (userInfo.EditFlag == v4DataObjectV41.Device.Common.CEnumDefine.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    user = CUserConvert.v41ToV30B(userInfo);
                    user.EditFlag = (v30BEnum.EEditFlag)userInfo.EditFlag;
                    device.Authentication.UserCollection.Add(user);
                }
            }
            // Tracks use the same pattern as users, with CTrackConvert.v41ToV30B.
            device.Authentication.TrackCollection = new v30BUserAuth.CTrackInfoCollection();
            v30BUserAuth.CTrackInfo trackInfo = null;
            foreach (v4DataObjectV41.Device.UserAuth.CTrackInfo track in source.Authentication.TrackCollection)
            {
                if (track.EditFlag == v4DataObjectV41.Device.Common.CEnumDefine.EEditFlag.Nochange)
                {
                    // V41.16対応 編集フラグは現状のまま変換する
                    trackInfo = CTrackConvert.v41ToV30B(track);
                    trackInfo.EditFlag = (v30BEnum.EEditFlag)track.EditFlag;
                    device.Authentication.TrackCollection.Add(trackInfo);
                }
            }
            // v3.76対応 オプション契約情報
            device.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.v41ToV30B(
                    source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            // The licence setting is converted last by the v41 overload, and the object is
            // returned with no further checks.
            return device;
        }
        #endregion
    }
}
