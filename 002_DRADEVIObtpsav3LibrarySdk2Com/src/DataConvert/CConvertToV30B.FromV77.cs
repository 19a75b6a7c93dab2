/*
 * Builds a V30B device data object from a V77 one for a delete pass. Address, group, one-touch
 * key, user and track entries are carried over only when their V77 edit flag is Delete; each is
 * converted by its own helper converter and then re-flagged Delete. Authentication and card or
 * biometric device settings are copied field by field. The card attribute block that gets filled
 * is picked by the card type string. The licence setting is converted last, and the result is
 * returned with ThreeWayFunctionSetting set to true.
 */
using System;
using v30BDevice = DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using v4Device = DRADEVIO.bt.psa.v4.DataObjectV77.Device;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// 按照V30B版的设备数据规格，对设备数据进行相应转换的功能提供类
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// 按照V30B版的设备数据规格，对设备数据进行相应转换的功能提供类
        /// </summary>
        /// <param name="source">代表机系统中最新的设备数据</param>
        /// <returns>与V30B版规格相对应的数据类型</returns>
        [CLSCompliant(false)]
        public static v30BDevice.CDeviceData FromV77(DRADEVIO.bt.psa.v4.DataObjectV77.Device.CDeviceData source)
        {
            // A new target is created on every call, and every later step writes into its nested
            // Address, Authentication and DeviceAdminSetting members. Those members are
            // dereferenced without null checks, so they must exist once the object is constructed.
            // Only the collections below are replaced here.
            v30BDevice.CDeviceData device = new v30BDevice.CDeviceData();
            #region 地址簿

            #region 个人地址簿

            // The collection is replaced rather than appended to, so the output holds only the
            // entries added by the loop below. If the source collection is empty, this collection
            // stays empty.
            device.Address.AbbrCollection = new v30BDevice.Address.CAbbrCollection();
            v30BDevice.Address.CAbbr addressInfo = null;

            // Only entries marked Delete pass the filter, and entries with any other flag are
            // dropped. For example, three source entries of which one is flagged Delete yield one
            // converted entry.
            foreach (v4Device.Address.CAbbr item in source.Address.AbbrCollection)
            {
                if (item.EditFlag == v4Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    addressInfo = CAbbrConvert.V77ToV30B(item);
                    // The flag is set explicitly after conversion, so the result carries Delete
                    // whatever V77ToV30B assigned.
                    addressInfo.EditFlag = v30BDevice.Common.CEnumDefine.EEditFlag.Delete;
                    device.Address.AbbrCollection.Add(addressInfo);
                }
            }

            #endregion

            #region 工作组簿

            // This is the same delete-only pattern as the personal list, applied to group entries.
            // The collection is rebuilt, so it contains nothing but converted Delete entries.
            device.Address.GroupAbbrCollection = new v30BDevice.Address.CGroupAbbrCollection();
            v30BDevice.Address.CGroupAbbr groupAddressInfo = null;

            foreach (v4Device.Address.CGroupAbbr item in source.Address.GroupAbbrCollection)
            {
                // Group entries whose flag is anything other than Delete are not carried into the
                // output at all.
                if (item.EditFlag == v4Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    groupAddressInfo = CGroupAbbrConvert.V77ToV30B(item);
                    groupAddressInfo.EditFlag = v30BDevice.Common.CEnumDefine.EEditFlag.Delete;
                    device.Address.GroupAbbrCollection.Add(groupAddressInfo);
                }
            }

            #endregion

            #region 单触簿

            // One-touch key entries follow the same pattern. A fresh collection is filled only
            // from source entries flagged Delete.
            device.Address.ProgramKeyCollection = new v30BDevice.Address.CProgramKeyCollection();
            v30BDevice.Address.CProgramKey addessKeyInfo = null;

            foreach (v4Device.Address.CProgramKey item in source.Address.ProgramKeyCollection)
            {
                if (item.EditFlag == v4Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The helper converts the entry, and the next line then forces the flag to
                    // Delete regardless of its output.
                    addessKeyInfo = CProgramKeyConvert.V77ToV30B(item);
                    addessKeyInfo.EditFlag = v30BDevice.Common.CEnumDefine.EEditFlag.Delete;
                    device.Address.ProgramKeyCollection.Add(addessKeyInfo);
                }
            }


            #endregion

            #endregion

            #region 用户认证

            // The helper also receives the IP filter support flag from the source's device detail
            // info, so its result can depend on whether the source reports that capability.
            device.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV77(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);

            //SDK2.0 在v40版本 有支持这个AllowIPFilterSetting此变量，其他没有支持（B50无，V32有支持）
            device.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            //SDK2.0 在v42版本 有支持这个PrinterJobStoreMode此变量，其他没有支持（
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // The flag is set after the helper returns, so the converted auth setting is always
            // marked Delete, like the collection entries.
            device.Authentication.AuthSetting.EditFlag = v30BDevice.Common.CEnumDefine.EEditFlag.Delete;
            //V50 后新增 III检 要求V40以外也追加
            //V50 后新增 III检 认证安装模式
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            //v50 支持卡认证
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // Both card type fields are copied here unconditionally. The later switch reads
            // CardType from the target, which makes it the value just copied.
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            
            // The action settings and the biometric fields are copied whatever DeviceAuthMethod
            // holds. The branch below only adds to them.
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            //v7.1.1
            device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            #region V70之前

            // The branch is chosen by the DeviceAuthMethod string copied above, using a
            // case-sensitive Equals. Any other value skips both branches and leaves the card and
            // biometric attribute blocks as already set. A null value makes this call throw.
            if (device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                //生物认证
                v30BDevice.AdminSetting.Permanent.Parameter.CBiometricAuthSetting bio = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                bio.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is copied only on this branch. BioActionSetting, SecurityLevel and
                // BiometricAuthDeviceType were already copied above, so here they are only
                // assigned again.
                bio.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                bio.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                bio.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                //卡认证              
                v30BDevice.AdminSetting.Permanent.CAuthDeviceSetting cardAuth = device.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;
                
                // An unmatched card type string falls to default, which leaves every attribute
                // block as constructed. The setting still keeps the copied CardType and CardType2.
                switch (cardAuth.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        //索尼FelicaA                          
                        v30BDevice.AdminSetting.Permanent.Parameter.CSsfc ssfc = cardAuth.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        // The fields are written into the Ssfc object the target already holds,
                        // not into a new one. That object must therefore exist in the target's
                        // CardAuthAttributeSetting.
                        ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list yields ten identical entries holding a fixed code,
                        // since i runs from 0 to 9. A non-empty list is copied entry by entry, so
                        // its count is kept: three source codes give three target codes.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int i = 0; i <= 9; i++)
                            {
                                v30BDevice.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCodeList = new v30BDevice.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                discriminationCodeList.DiscriminationCode = @"00000000000000000000";
                                // Entries are appended to the target's existing list, which is not
                                // cleared first. Anything already in it stays ahead of the added
                                // entries.
                                ssfc.DiscriminationCodeList.Add(discriminationCodeList.Copy());
                            }
                        }
                        else
                        {
                            // The bound Count - 1 is inclusive, so every source entry is visited
                            // once, in order. Each new object takes only the DiscriminationCode
                            // string from its source entry.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++)
                            {
                                v30BDevice.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCodeList = new v30BDevice.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                discriminationCodeList.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                ssfc.DiscriminationCodeList.Add(discriminationCodeList.Copy());
                            }
                        }
                        // CompanyCode is copied after the list on both paths, whether the list was
                        // filled with placeholders or copied.
                        ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        //DESFire                        
                        v30BDevice.AdminSetting.Permanent.Parameter.CLegicPid legic = cardAuth.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        // Only IdStamp and PidLength are copied for this card type. The other
                        // attribute blocks of the target are left unchanged.
                        legic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;                       
                        break;
                    case "MifarePid":
                        //MifarePidDesFire
                        v30BDevice.AdminSetting.Permanent.Parameter.CMifarePid mifare = cardAuth.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        // The four key and block fields are copied into the target's existing
                        // MifarePid object.
                        mifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        //DESFire_SR->HidIClass
                        v30BDevice.AdminSetting.Permanent.Parameter.CHidIClass hidi = cardAuth.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        // Three ID location fields are copied, namely block number, byte address
                        // and length. Nothing else in the block changes.
                        hidi.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hidi.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hidi.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;

                    // For this and the next two card types, the source attribute block is checked
                    // for null first. If it is null, the target block keeps its constructed values
                    // and the switch simply breaks. The target block itself is not checked.
                    case "ExtraCardType_120":
                        //Mifare-e  by V80  为了V40时候不报NULL错误 增加判断
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null)
                        {
                            // Besides the four fields MifarePid also has, this block copies
                            // Offset, IdFormat, IdExtensionFlags and Length.
                            v30BDevice.AdminSetting.Permanent.Parameter.CMiFareE MiFareE = cardAuth.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            MiFareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            MiFareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            MiFareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            MiFareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            MiFareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            MiFareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            MiFareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            MiFareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                           
                        }
                        
                        break;
                    case "ExtraCardType_121":
                        //HidIClassE  by V80  为了V40时候不报NULL错误 增加判断
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null)
                        {
                            // The same five slice, format and length fields are copied here as in
                            // the ExtraCardType_122 case below. The difference is the source and
                            // target block each case uses.
                            v30BDevice.AdminSetting.Permanent.Parameter.CHidIClassE HidIClassE = cardAuth.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            HidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            HidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            HidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            HidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            HidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }
                        break;
                    case "ExtraCardType_122":
                        //HidiClassSeo  by V80  为了V40时候不报NULL错误 增加判断
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                        {
                            // The fields are written into the target's existing HidiClassSeos
                            // object. They come from the matching source block that was checked
                            // for null above.
                            v30BDevice.AdminSetting.Permanent.Parameter.CHidiClassSeos hidic = cardAuth.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                            hidic.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            hidic.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            hidic.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            hidic.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            hidic.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;
                    // Card types with no case get no attribute copying at all.
                    default:
                        break;
                }
            }

            #endregion


            // The user list follows the same delete-only pattern: a fresh collection filled only
            // from entries flagged Delete.
            device.Authentication.UserCollection = new v30BDevice.UserAuth.CUserInfoCollection();
            v30BDevice.UserAuth.CUserInfo userInfo = null;

            foreach (DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CUserInfo item in source.Authentication.UserCollection)
            {
                if (item.EditFlag == v4Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // The converted user is re-flagged Delete and has ThreeWayFunctionSetting
                    // forced to true, whatever the helper produced.
                    userInfo = CUserConvert.V77ToV30B(item);
                    userInfo.EditFlag = v30BDevice.Common.CEnumDefine.EEditFlag.Delete;
                    userInfo.ThreeWayFunctionSetting = true;//V34 增加用户认证时吗，设置标志位
                    device.Authentication.UserCollection.Add(userInfo);
                }
            }

            // Track entries are filtered the same way as users and receive the same two overrides.
            device.Authentication.TrackCollection = new v30BDevice.UserAuth.CTrackInfoCollection();
            v30BDevice.UserAuth.CTrackInfo trackInfo = null;

            foreach (DRADEVIO.bt.psa.v4.DataObjectV77.Device.UserAuth.CTrackInfo item in source.Authentication.TrackCollection)
            {
                if (item.EditFlag == v4Device.Common.CEnumDefine.EEditFlag.Delete)
                {
                    // Each converted track gets Delete and ThreeWayFunctionSetting = true before
                    // it is added to the new collection.
                    trackInfo = CTrackConvert.V77ToV30B(item);
                    trackInfo.EditFlag = v30BDevice.Common.CEnumDefine.EEditFlag.Delete;
                    trackInfo.ThreeWayFunctionSetting = true;//V34 增加用户认证时吗，设置标志位
                    device.Authentication.TrackCollection.Add(trackInfo);

                }
            }

            #endregion

            #region 证书

            // Unlike the collections, the licence setting is converted without any edit-flag
            // filter. The helper's result replaces whatever the target held.
            device.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V77ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            #endregion

            // The same flag is set on the authentication container as well as on each user and
            // track entry. It is set even when both collections end up empty.
            device.Authentication.ThreeWayFunctionSetting = true;//V34 增加用户认证时吗，设置标志位 
            // The caller gets the fully assembled object. No validation is done here beyond the
            // null checks on the three extended card blocks.
            return device;
        }


    }
}
