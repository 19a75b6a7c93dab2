/*
 * Converts device data from the V66s or V67 object model into a new V30B CDeviceData. The result
 * covers address book entries, group entries, program keys, authentication settings, authenticated
 * users, track entries and the reference licence setting. Both methods follow the same sequence.
 * Each collection is rebuilt from only the source items flagged Set, with field mapping handed to
 * helper converter classes and each result re-flagged Set. Device authentication fields are copied
 * directly, and then extra fields are copied for the biometric method or for the chosen card type.
 * At the end the authentication block and every copied user and track entry get
 * ThreeWayFunctionSetting true.
 */
using DataObjectV66s = DRADEVIO.bt.psa.v4.DataObjectV66s;
using DataObjectV67 = DRADEVIO.bt.psa.v4.DataObjectV67;
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
	/// <summary>
	/// パラメータ変換クラス
	/// </summary>
	public partial class CConvertToV30B
	{
        /// <summary>
        /// バージョン30B 形式へ変換する。
        /// </summary>
        /// <param name="source">変換前データ</param>
        /// <returns>変換後データ</returns>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV66s(DRADEVIO.bt.psa.v4.DataObjectV66s.Device.CDeviceData source)
        {
            // A fresh V30B object is the target. Every statement in this method writes to dest and
            // only reads from source, so the caller receives a separate result object.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData dest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            //アドレス帳／グループ
            dest.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            // Reused across iterations. It only carries the latest converter result to the Add
            // call and is never read after the loop.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr abbr = null;
            // Entries are filtered on EditFlag, and only Set items go forward. An entry with any
            // other flag is dropped rather than carried over with that flag. For example, three
            // source entries of which one is Set give a V30B collection with exactly one entry. A
            // null source collection would make the foreach throw.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Address.CAbbr key in source.Address.AbbrCollection)
            {
                if (key.EditFlag == DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    abbr = CAbbrConvert.V66sToV30B(key);
                    // The flag is forced to Set after conversion, so the output flag does not
                    // depend on what CAbbrConvert assigned.
                    abbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.AbbrCollection.Add(abbr);
                }
            }

            // Group entries use the same Set-only filter and re-flagging as the address entries
            // above, with CGroupAbbrConvert doing the field mapping. The collection is newly
            // created, so it holds only these converted groups.
            dest.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr group = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Address.CGroupAbbr group_org in source.Address.GroupAbbrCollection)
            {
                if (group_org.EditFlag == DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    group = CGroupAbbrConvert.V66sToV30B(group_org);
                    group.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.GroupAbbrCollection.Add(group);
                }
            }

            // Program keys follow the same Set-only filter and re-flagging, with
            // CProgramKeyConvert producing each V30B key.
            dest.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey keyemail = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV66s.Device.Address.CProgramKey key in source.Address.ProgramKeyCollection)
            {
                if (key.EditFlag == DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    keyemail = CProgramKeyConvert.V66sToV30B(key);
                    keyemail.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.ProgramKeyCollection.Add(keyemail);
                }
            }


            //認証
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV66s(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The auth setting was just replaced by the converter result, and the converter also
            // received the source IP filter support flag. That same flag is copied here into the
            // device detail info, so both places carry the source value.
            dest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // EditFlag must be set after the converter's object is assigned. Setting it before
            // that assignment would be lost when the property is replaced.
            dest.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
            // DeviceAuthMethod and CardType are copied before the branches below because both
            // branches read them back from dest, not from source.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //認証方式がBiometricAuthの場合
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                //生体認証
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting dest2 = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // Reached only when the method string equals "BiometricAuth" exactly, which is an
                // ordinal, case-sensitive match. A null method string would make the Equals call
                // throw. AlarmSound is copied only in this branch, while IsAlarmSound above is
                // copied for every method.
                dest2.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                dest2.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                dest2.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                dest2.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            //認証方式がCardAuthの場合
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                //カード認証

                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting dest2 = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                // The card type read back from dest picks which attribute block is filled. Methods
                // other than BiometricAuth and CardAuth skip both branches, so their card
                // attribute blocks keep whatever the new V30B object started with.
                string strCardType = dest2.CardAuthSetting.CardType;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc dest3;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf codeinf;
                // Matching is ordinal and case-sensitive. A card type that matches none of the
                // four cases, including null, runs no case and leaves every card attribute block
                // untouched.
                switch (strCardType)
                {
                    case "Ssfc":
                        //SSFC
                        dest3 = dest2.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        // SSFC location and security fields are written one by one into the Ssfc
                        // object that already hangs off dest, rather than replacing that object.
                        dest3.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest3.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest3.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest3.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest3.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                        int i;
                        // A non-empty source list of discrimination codes is copied entry by
                        // entry. Otherwise ten default entries are appended instead. For example,
                        // a source list of 3 codes gives 3 appended entries, while an empty source
                        // list gives 10 entries, one for each i from 0 through 9.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count != 0)
                        {
                            //区分コードをコピーする
                            for (i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                            {
                                // A new holder is built for each code, and only its
                                // DiscriminationCode is taken from the source element. The value
                                // returned by Copy() on that holder is what gets appended to the
                                // dest list.
                                codeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                codeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                dest3.DiscriminationCodeList.Add(codeinf.Copy());
                            }
                        }
                        else
                        {
                            //既定の区分コードを10個設定する
                            for (i = 0; i <= 9; i++)
                            {
                                codeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Each default entry carries a string of twenty zero characters.
                                codeinf.DiscriminationCode = "00000000000000000000";
                                dest3.DiscriminationCodeList.Add(codeinf.Copy());
                            }
                        }

                        // CompanyCode is copied after the list on both paths, so it is set whether
                        // or not the defaults were used.
                        dest3.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        //PIDコード
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid dest4 = dest2.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        // LegicPid takes only IdStamp and PidLength, and no other card attribute
                        // block is touched in this case.
                        dest4.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        dest4.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        //PIDコード
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid dest5 = dest2.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // Both Mifare keys, the block number and the key number are assigned as
                        // they stand, with no format or range checks in this method.
                        dest5.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        dest5.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        dest5.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        dest5.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        //HIDICLASS
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass dest6 = dest2.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // The HidIClass block number, byte address and ID length are copied
                        // directly, with no checks on their values.
                        dest6.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        dest6.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        dest6.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }

            //ユーザ認証

            // ユーザー情報リスト生成
            dest.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();

            // ユーザー情報部位のみ
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo userinfo = null;
            // Users are filtered like the address entries. Only Set items are converted by
            // CUserConvert and added to the newly created collection.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CUserInfo user in source.Authentication.UserCollection)
            {
                if (user.EditFlag == DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    userinfo = CUserConvert.V66sToV30B(user);
                    userinfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    // Every user added here gets ThreeWayFunctionSetting true whatever the source
                    // held, alongside the forced Set flag.
                    userinfo.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(userinfo);
                }
            }

            // 非認証ユーザー情報リスト生成
            dest.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();

            // 非認証ユーザー情報部位のみ
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo trackinfo = null;
            // Track entries go through the same Set filter, with CTrackConvert producing each V30B
            // entry.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV66s.Device.UserAuth.CTrackInfo user in source.Authentication.TrackCollection)
            {
                if (user.EditFlag == DataObjectV66s.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    trackinfo = CTrackConvert.V66sToV30B(user);
                    trackinfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    // As with users, each added track entry is marked with ThreeWayFunctionSetting
                    // true.
                    trackinfo.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(trackinfo);
                }
            }


            //参照ライセンス
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V66sToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The whole authentication block is marked ThreeWayFunctionSetting true after the user
            // and track collections are built, matching the per-entry flags set in both loops.
            dest.Authentication.ThreeWayFunctionSetting = true;

            // The address, user and track collections returned here are the ones created in this
            // method, so they hold only converted entries that were flagged Set.
            return dest;
        }

        /// <summary>
        /// バージョン30B 形式へ変換する。
        /// </summary>
        /// <param name="source">変換前データ</param>
        /// <returns>変換後データ</returns>
        [CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV67(DRADEVIO.bt.psa.v4.DataObjectV67.Device.CDeviceData source)
        {
            // Follows FromV66s step for step but reads the V67 model and calls the V67ToV30B and
            // ConvertItemFromV67 helpers. The two bodies differ only in source types and helper
            // names, so they stay aligned only if they are edited together.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData dest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            //アドレス帳／グループ
            dest.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr abbr = null;
            // Only V67 address entries flagged Set are converted. Entries with other flags are
            // dropped, not copied with their flag.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CAbbr key in source.Address.AbbrCollection)
            {
                if (key.EditFlag == DataObjectV67.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    abbr = CAbbrConvert.V67ToV30B(key);
                    // The flag is forced to Set whatever CAbbrConvert.V67ToV30B returned.
                    abbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.AbbrCollection.Add(abbr);
                }
            }

            dest.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr group = null;
            // Group entries use the same Set-only filter and forced Set flag, mapped by
            // CGroupAbbrConvert.V67ToV30B.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CGroupAbbr group_org in source.Address.GroupAbbrCollection)
            {
                if (group_org.EditFlag == DataObjectV67.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    group = CGroupAbbrConvert.V67ToV30B(group_org);
                    group.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.GroupAbbrCollection.Add(group);
                }
            }

            dest.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey keyemail = null;
            // Program keys use the same filter and re-flagging through
            // CProgramKeyConvert.V67ToV30B.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV67.Device.Address.CProgramKey key in source.Address.ProgramKeyCollection)
            {
                if (key.EditFlag == DataObjectV67.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    keyemail = CProgramKeyConvert.V67ToV30B(key);
                    keyemail.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    dest.Address.ProgramKeyCollection.Add(keyemail);
                }
            }


            //認証
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV67(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The IP filter support flag is copied here and is also passed to the converter above,
            // so the auth setting and the device detail info see the same source value.
            dest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This must come after the converter result is assigned, or the Set flag would sit on
            // an object that has already been replaced.
            dest.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
            // The method and card type copied here drive the branches below, which read them back
            // from dest.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            //認証方式がBiometricAuthの場合
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                //生体認証
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting dest2 = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // Runs only for an exact "BiometricAuth" match, and a null method string would
                // make Equals throw. AlarmSound is copied only on this path.
                dest2.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                dest2.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                dest2.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                dest2.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            //認証方式がCardAuthの場合
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                //カード認証

                DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting dest2 = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                // A card type outside the four cases, or null, leaves all card attribute blocks as
                // they were created, with no error.
                string strCardType = dest2.CardAuthSetting.CardType;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc dest3;
                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf codeinf;
                switch (strCardType)
                {
                    case "Ssfc":
                        //SSFC
                        dest3 = dest2.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        dest3.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest3.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest3.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest3.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest3.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                        int i;
                        // Same rule as in FromV66s. For example, a single source code gives one
                        // entry, while an empty list gives ten default entries.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count != 0)
                        {
                            //区分コードをコピーする
                            for (i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                            {
                                codeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                codeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                // Only the code string crosses over from the source element, and
                                // the value returned by Copy() on the holder is appended.
                                dest3.DiscriminationCodeList.Add(codeinf.Copy());
                            }
                        }
                        else
                        {
                            //既定の区分コードを10個設定する
                            for (i = 0; i <= 9; i++)
                            {
                                codeinf = new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Each default entry carries a string of twenty zero characters.
                                codeinf.DiscriminationCode = "00000000000000000000";
                                dest3.DiscriminationCodeList.Add(codeinf.Copy());
                            }
                        }
                        // Assigned on both the copied and the default path.
                        dest3.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        //PIDコード
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid dest4 = dest2.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        // Only IdStamp and PidLength are carried over for LegicPid.
                        dest4.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        dest4.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        //PIDコード
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid dest5 = dest2.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // The Mifare keys and the block and key numbers are copied without checks.
                        dest5.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        dest5.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        dest5.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        dest5.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        //HIDICLASS
                        DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass dest6 = dest2.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // The HidIClass ID location and length are copied directly.
                        dest6.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        dest6.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        dest6.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }

            //ユーザ認証

            // ユーザー情報リスト生成
            dest.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();

            // ユーザー情報部位のみ
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo userinfo = null;
            // Only V67 users flagged Set are converted and added to the newly created collection.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CUserInfo user in source.Authentication.UserCollection)
            {
                if (user.EditFlag == DataObjectV67.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    userinfo = CUserConvert.V67ToV30B(user);
                    userinfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    // Forced to true on every added user, independent of the source.
                    userinfo.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(userinfo);
                }
            }

            // 非認証ユーザー情報リスト生成
            dest.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();

            // 非認証ユーザー情報部位のみ
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo trackinfo = null;
            // Track entries use the same Set filter, converted by CTrackConvert.V67ToV30B.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV67.Device.UserAuth.CTrackInfo user in source.Authentication.TrackCollection)
            {
                if (user.EditFlag == DataObjectV67.Device.Common.CEnumDefine.EEditFlag.Set)
                {
                    trackinfo = CTrackConvert.V67ToV30B(user);
                    trackinfo.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Set;
                    // Each added track entry is also marked with ThreeWayFunctionSetting true.
                    trackinfo.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(trackinfo);
                }
            }


            //参照ライセンス
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V67ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // Set after both collections are built, matching the per-entry flags set in the loops.
            dest.Authentication.ThreeWayFunctionSetting = true;

            // The returned collections hold only converted entries that were flagged Set in the
            // V67 source.
            return dest;
        }
    }
}
