/*
 * Builds a V30B device-settings object from a V61.3 one, section by section. The address-book,
 * destination group name, destination registration key, user and track collections are each
 * rebuilt from only the source items whose edit flag is Edit. Each kept item goes through its own
 * per-item converter, and the copy has its edit flag set to Edit again. Authentication and licence
 * reference settings go through their own converters. Device authentication fields are copied
 * property by property, with card attributes chosen by card type, and the result is marked for
 * three-way function setting before it is returned.
 */
using System;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    ///Sdk2.0バージョンのデータからV30Bバージョンのデータに変換するクラス
    ///</summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// V61.3の形式からV30の形式へ変換処理を実施する
        /// </summary>
        /// <param name="source">V61.3の形式の設定情報</param>
        /// <returns>V30の形式の設定情報</returns>
        [System.CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV613(DRADEVIO.bt.psa.v4.DataObjectV613.Device.CDeviceData source)
        {
            // The destination starts as a new object and each section below is written onto it, so
            // any V30B field that is not assigned here keeps the value the V30B constructor gives
            // it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData dest = new DataObjectV30B.Device.CDeviceData();

            //ｱﾄﾞﾚｽ帳
            dest.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            // This variable is declared once and reused on each pass. It is reassigned to the
            // converter's result before each Add, so every added entry is the object returned for
            // that pass.
            DataObjectV30B.Device.Address.CAbbr outAbbrItem = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CAbbr srcAbbrItem in source.Address.AbbrCollection)
            {
                // Only entries flagged Edit are carried over and all others are dropped. An empty
                // or fully unedited source therefore yields an empty collection, not a null one.
                if (srcAbbrItem.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    outAbbrItem = CAbbrConvert.V613ToV30B(srcAbbrItem);
                    // The flag is set explicitly in the V30B enum on the converted item, so the
                    // stored item is Edit whatever the converter left in that field.
                    outAbbrItem.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    dest.Address.AbbrCollection.Add(outAbbrItem);
                }
            }

            // 宛先グループ名称
            dest.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            // Same pattern as the address book: a fresh collection holding only the group names
            // flagged Edit.
            DataObjectV30B.Device.Address.CGroupAbbr outGroupItem = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CGroupAbbr srcGroupItem in source.Address.GroupAbbrCollection)
            {
                if (srcGroupItem.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    // Each group name kept is converted on its own and then has Edit set on the
                    // V30B side.
                    outGroupItem = CGroupAbbrConvert.V613ToV30B(srcGroupItem);
                    outGroupItem.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    dest.Address.GroupAbbrCollection.Add(outGroupItem);
                }
            }

            // 宛先登録キー
            dest.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Same pattern again, here for destination registration keys.
            DataObjectV30B.Device.Address.CProgramKey outProgKeyItem = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV613.Device.Address.CProgramKey srcProgKeyItem in source.Address.ProgramKeyCollection)
            {
                // Keys with any flag other than Edit are left out of the destination.
                if (srcProgKeyItem.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    outProgKeyItem = CProgramKeyConvert.V613ToV30B(srcProgKeyItem);
                    outProgKeyItem.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    dest.Address.ProgramKeyCollection.Add(outProgKeyItem);
                }
            }
            // The source's IP-filter support flag is passed in along with the authentication
            // settings. The converter's returned object is then assigned over AuthSetting, so the
            // EditFlag assignment below must stay after this call or it would be lost.
            dest.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV613(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The same IP-filter support flag is stored in the destination's device details, so it
            // matches the value handed to the authentication converter.
            dest.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting
                = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // Both PrinterJobStoreMode here and IsPrinterJobStoreMode a few lines down are copied
            // across.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            //EditFlag
            dest.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit;
            // The method and card types copied here are read back from dest by the branch and
            // switch below, so these copies must come before them.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            // These biometric fields are copied whatever the authentication method is.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // The job-store flag is copied regardless of which authentication method is set.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // The comparison is an exact, case-sensitive string match. For BiometricAuth the
            // biometric fields are copied again and AlarmSound, which the unconditional copies
            // above leave out, is added. Any method other than BiometricAuth or CardAuth copies no
            // further attributes.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Only the four listed card types have their attribute block copied. Any other
                // value, including null, matches no case because there is no default, and nothing
                // more is copied.
                switch (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // For Ssfc the room, floor, building, area and security level values are
                        // copied field by field.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list produces ten entries, for i from 0 to 9 inclusive,
                        // each holding a 20-character string of zeros. The destination list is
                        // only appended to and is not cleared first.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int i = 0; i <= 9; i++)
                            {
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf codeItem =
                                    new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                codeItem.DiscriminationCode = "00000000000000000000";
                                // The list receives a Copy of the item, not codeItem itself.
                                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(codeItem.Copy());
                            }
                        }
                        else
                        {
                            // Otherwise codes are copied one-for-one in source order, with no
                            // padding to ten. For example, a source list of 3 codes gives 3
                            // destination entries with the same strings.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf codeItem =
                                    new DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Only the code string is taken from the source entry. The
                                // destination entry is a newly built V30B object.
                                codeItem.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(codeItem.Copy());
                            }
                        }
                        // The company code is copied after the discrimination list, in both the
                        // empty and non-empty cases.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // For LegicPid only the ID stamp and PID length are copied.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // For MifarePid both keys plus the block and key numbers are copied.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // For HidIClass the ID block number, byte address and length are copied.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }

            //Setting.UserSetting.UserSetting
            dest.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // This is reused per pass like the address-book variable, and each Add receives the
            // converter's result for that user.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo srDevUserInfo = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CUserInfo e in source.Authentication.UserCollection)
            {
                // Only users flagged Edit reach the destination collection.
                if (e.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    srDevUserInfo = CUserConvert.V613ToV30B(e);
                    srDevUserInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    // Each kept user is marked for three-way function setting in addition to the
                    // Edit flag.
                    srDevUserInfo.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(srDevUserInfo);
                }
            }

            //Setting.UserSetting.TrackInfo(TrackInfo)
            dest.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // The track collection follows the same filter-and-convert pattern as the users.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo srDevTrackInfo = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV613.Device.UserAuth.CTrackInfo e in source.Authentication.TrackCollection)
            {
                if (e.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV613.Device.Common.CEnumDefine.EEditFlag.Edit)
                {
                    // Each track record flagged Edit is converted on its own.
                    srDevTrackInfo = CTrackConvert.V613ToV30B(e);
                    srDevTrackInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit;
                    // As with users, each kept track record is marked for three-way function
                    // setting.
                    srDevTrackInfo.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(srDevTrackInfo);
                }
            }
            
            // The licence reference settings are replaced wholesale by the converter's result
            // rather than copied field by field.
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V613ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);
            // The three-way function flag is also set on the authentication section as a whole,
            // matching the per-user and per-track flags set above.
            dest.Authentication.ThreeWayFunctionSetting = true;
            //戻り値をセットする
            return dest;
        }
    }
}
