/*
 * Builds a new V30B device data object from a V751 one and returns it. Personal addresses, group
 * addresses, program keys, login users and card tracks are each filtered to entries whose edit
 * flag is Overwrite. Each kept entry is passed to its matching per-item converter, marked
 * Overwrite again and appended in source order. Authentication and licence settings go through
 * their own converters, while login-device settings are copied field by field. Further
 * card-attribute or biometric copying is then chosen by the auth method and card type already
 * written into the target. Every list on the target is replaced with a new collection before it is
 * filled, so an empty source list gives an empty target list.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DataObjectV751 = DRADEVIO.bt.psa.v4.DataObjectV751;
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// V30Bデータ変換用クラスです。
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// V751からV30Bのデータに変換します。
        /// </summary>
        /// <param name="source">V751のデータ</param>
        /// <returns>V30Bのデータ</returns>
        [CLSCompliant(false)]
        public static DataObjectV30B.Device.CDeviceData FromV751(DataObjectV751.Device.CDeviceData source)
        {
            //V30Bのデバイスデータを新規に生成する
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData ret = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            //<--アドレス帳-->
            //V30Bのアドレス帳の個人アドレスリストを新規に生成する
            ret.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            // Reused on every pass of the loop below; it only ever holds the latest converted
            // entry, and each entry is added to the collection before the next pass overwrites the
            // variable.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr abbr = null;

            // Entries whose flag is anything other than Overwrite are skipped and never reach the
            // target. Example: three source entries flagged Overwrite, some other value and
            // Overwrite produce a target list of two entries, in their source order.
            foreach (DataObjectV751.Device.Address.CAbbr abbrSource in source.Address.AbbrCollection)
            {
                // The test uses the V751 enum; the V30B enum is a separate type, so the target
                // flag is assigned explicitly below rather than carried over from the source.
                if (abbrSource.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Overwrite)
                {
                    //V751の個人アドレスのデータをV30Bの個人アドレスのデータに変換
                    abbr = CAbbrConvert.V751ToV30B(abbrSource);

                    //編集フラグをOverwrite(上書き)にする
                    abbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Overwrite;

                    //変換した個人アドレスデータをV30Bのアドレス帳の個人アドレスリストに追加する
                    ret.Address.AbbrCollection.Add(abbr);
                }
            }
            //V30Bのアドレス帳のグループアドレスリストを新規に生成する
            ret.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            // Group addresses follow the same filter, convert, mark and append sequence as
            // personal addresses, using the group converter and a freshly created collection.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr groupAbbr = null;

            // Only the source group collection is walked; group entries with any flag other than
            // Overwrite are left out of the target entirely.
            foreach (DataObjectV751.Device.Address.CGroupAbbr groupAbbrSource in source.Address.GroupAbbrCollection)
            {
                if (groupAbbrSource.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Overwrite)
                {
                    //V751のグループアドレスのデータをV30Bのグループアドレスのデータに変換
                    groupAbbr = CGroupAbbrConvert.V751ToV30B(groupAbbrSource);

                    //編集フラグをOverwrite(上書き)にする
                    groupAbbr.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Overwrite;

                    //変換したグループアドレスデータをV30Bのアドレス帳のグループアドレスリストに追加する
                    ret.Address.GroupAbbrCollection.Add(groupAbbr);
                }
            }
            //V30Bのアドレス帳のプログラムキーリストを新規に生成する
            ret.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            // Program keys repeat the same sequence a third time, with their own converter and a
            // new collection on the target address book.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey programKey = null;

            // As with the two address lists, an empty source collection leaves the new target
            // collection empty.
            foreach (DataObjectV751.Device.Address.CProgramKey programKeySource in source.Address.ProgramKeyCollection)
            {
                if (programKeySource.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Overwrite)
                {
                    //V751のプログラムキーのデータをV30Bのプログラムキーのデータに変換
                    programKey = CProgramKeyConvert.V751ToV30B(programKeySource);

                    //編集フラグをOverwrite(上書き)にする
                    programKey.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Overwrite;

                    //変換したプログラムキーデータをV30Bのアドレス帳のプログラムキーリストに追加する
                    ret.Address.ProgramKeyCollection.Add(programKey);
                }
            }
            //<--アドレス帳-->

            //<--認証設定情報-->
            ret.Authentication.AuthSetting = CAuthConvert.ConvertItemFromV751(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            // The IP-filter permission flag is read from the source twice: once as an input to
            // CAuthConvert in the statement above, and here as a direct copy. This keeps the
            // target's flag equal to the value the converter was given.
            ret.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // PrinterJobStoreMode is copied here and IsPrinterJobStoreMode further down; the two
            // are separate properties, and both are carried over.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode =
             source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;

            // The flag is set after the converter returns, so the auth setting is marked Overwrite
            // whatever the converter left in EditFlag. This relies on the converter handing back
            // an object to assign to.
            ret.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Overwrite;

            //<--ログイン認証装置設定情報-->
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;

            // The card type copied here is the value the CardAuth switch below reads back from the
            // target, so this copy has to stay ahead of that switch.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            // The card action setting is copied with a single assignment; the attribute details
            // specific to each card type are handled separately in the switch further down.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // These biometric fields are copied regardless of the auth method; the BiometricAuth
            // branch below assigns some of them again.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // IsPrinterJobStoreMode is the last unconditional copy; everything after it depends on
            // the auth method or card type.
            ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // 認証情報がＧＵＩに反映されない問題修正
            if (ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                // 生体認証

                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CBiometricAuthSetting biometricAuthSetting 
                    = ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting;
                // BioActionSetting, SecurityLevel and BiometricAuthDeviceType repeat assignments
                // made unconditionally above, through the local taken from the target. AlarmSound
                // is copied only in this branch, whereas the unconditional block copies
                // IsAlarmSound.
                biometricAuthSetting.BioActionSetting = 
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                biometricAuthSetting.AlarmSound = 
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                biometricAuthSetting.SecurityLevel = 
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                biometricAuthSetting.BiometricAuthDeviceType = 
                    source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;

            }
            else if (ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Card attributes are written into the attribute objects the new target already
                // holds. Only the block for the current card type is filled; the others keep
                // whatever values the target had when it was constructed.
                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.CAuthDeviceSetting authSetPermanent
                    = ret.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting;

                // A card type that matches none of the cases, including null, leaves the switch
                // without copying any card attributes.
                string cardType = authSetPermanent.CardAuthSetting.CardType;
                switch (cardType)
                {
                    case "Ssfc":
                        {
                            

                            // The Ssfc object is taken from the target and filled from the
                            // source's Ssfc attributes, starting with the scalar fields.
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc ssfc 
                                = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.Ssfc;

                            //属性値-----------
                            ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                            ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                            // BuildingrNo is the property name on both the source and target sides
                            // and is copied as it stands.
                            ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                            ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                            ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                            //v3のデータは0が来てももつように対応する
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                            {
                                //判別コードを0-9の10個作る
                                for (int i = 0; i <= 9; i++)
                                {
                                    // Reached when the source has no discrimination codes. The
                                    // loop runs for i = 0 through 9, so ten entries are appended,
                                    // each with the same fixed code value.
                                    DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCodeinf
                                        = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    discriminationCodeinf.DiscriminationCode = "00000000000000000000";
                                    // The result of Copy() is appended, not the entry built just
                                    // above. Entries go onto the list the target already holds,
                                    // which is not cleared first.
                                    ssfc.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
                                }
                            }
                            else
                            {
                                // Otherwise the source list is mirrored in order. With three
                                // source codes, i runs 0, 1, 2 and three entries are appended,
                                // each carrying only the DiscriminationCode of its counterpart.
                                for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count; i++)
                                {
                                    DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCodeinf
                                        = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                    discriminationCodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                    ssfc.DiscriminationCodeList.Add(discriminationCodeinf.Copy());
                                }
                            }


                            // The single CompanyCode is copied separately from CompanyCodeList,
                            // and both are kept on the target.
                            ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;

                            //v3のデータは1が来てももつように対応する
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList.Count == 0)
                            {
                                // With bounds 0 to 0 this loop runs exactly once, so an empty
                                // source company list gives a one-element target list.
                                for (int i = 0; i <= 0; i++)
                                {
                                    //会社コードを１つ作る
                                    DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf companyCodeinf
                                        = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf();
                                    companyCodeinf.CompanyCode = "";
                                    ssfc.CompanyCodeList.Add(companyCodeinf.Copy());
                                }
                            }
                            else
                            {
                                // A non-empty source list is copied entry by entry in order,
                                // carrying only CompanyCode. For two source entries, the target
                                // gets two.
                                for (int i = 0; i < source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList.Count; i++)
                                {
                                    DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf companyCodeinf
                                        = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CCompanyCodeinf();
                                    companyCodeinf.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCodeList[i].CompanyCode;
                                    ssfc.CompanyCodeList.Add(companyCodeinf.Copy());
                                }
                            }
                        }
                        break;
                    case "LegicPid":
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid legicPid
                                = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.LegicPid;

                            // For this card type, only IdStamp and PidLength are copied.
                            legicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                            legicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        }
                        break;
                    case "MifarePid":
                        {
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid mifarePid
                                = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.MifarePid;

                            // Both keys, the block number and the key number are copied from the
                            // source MifarePid attributes.
                            mifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                            mifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                            mifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                            mifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        }
                        break;
                    case "HidIClass":
                        {
                            // The local is named hiditClass as it stands; it refers to the
                            // target's HidIClass attribute object.
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass hiditClass
                                = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.HidIClass;

                            // Three fields are copied: block number, byte address and length.
                            hiditClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                            hiditClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                            hiditClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        }
                        break;
                    case "ExtraCardType_120":
                        {
                            //MiFareE   
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE == null)
                            {
                                // This break leaves the whole switch, not just the if. When the
                                // source has no MiFareE object, nothing is copied, the source null
                                // is not carried over, and the target's MiFareE keeps its
                                // constructed values.
                                break;
                            }
                            // Once the source object is known to exist, eight fields are copied:
                            // both keys, block and key numbers, offset, ID format, extension flags
                            // and length.
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE miFareE
                                = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            miFareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            miFareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            miFareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            miFareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            miFareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            miFareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            miFareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            miFareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }
                        break;
                    case "ExtraCardType_121":
                        {
                            //HidIClassE  
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE == null)
                            {
                                // Same early exit as the MiFareE case: a null source HidIClassE
                                // ends the switch with no fields copied.
                                break;
                            }
                            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE hidIClassE
                                = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            // Five slicing and format fields are copied; the HidiClassSeos case
                            // below copies the same five property names.
                            hidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            hidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            hidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            hidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            hidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;

                        }
                        break;
                    case "ExtraCardType_122":
                        {
                            //HidIClassSeos  
                            if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null)
                            {
                                // This case wraps the copy in a null check instead of breaking
                                // early. The result matches the two cases above: nothing is copied
                                // when the source HidiClassSeos is null.
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos hidIClassSeos
                                    = authSetPermanent.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                                hidIClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                                hidIClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                                hidIClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                                hidIClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                                hidIClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;

                            }
                        }
                        break;
                }


            }


            //ログイン認証ユーザ情報
            ret.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Same reused-variable pattern as the address lists; each converted user is added
            // before the next pass replaces it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo user = null;
            // Only users flagged Overwrite are converted. EditFlag and ThreeWayFunctionSetting are
            // both set after CUserConvert returns, so they override whatever the converter put in
            // those fields.
            foreach (DataObjectV751.Device.UserAuth.CUserInfo userSource in source.Authentication.UserCollection)
            {
                if (userSource.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Overwrite)
                {
                    //V751のログイン認証ユーザ情報のデータをV30Bのログイン認証ユーザ情報に変換
                    user = CUserConvert.V751ToV30B(userSource);

                    //編集フラグをOverwrite(上書き)にする
                    user.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Overwrite;

                    //3wayの機能を使用するかのフラグをTrueにする
                    user.ThreeWayFunctionSetting = true;

                    //V751のログイン認証ユーザ情報をV30Bのログイン認証ユーザに追加する
                    ret.Authentication.UserCollection.Add(user);
                }
            }
            //ログイン認証カード情報
            ret.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            // Card tracks use the same reused-variable pattern as users.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo track = null;
            // Tracks are filtered and marked exactly like users. Each kept track ends up with
            // EditFlag Overwrite and ThreeWayFunctionSetting true, whatever CTrackConvert
            // returned.
            foreach (DataObjectV751.Device.UserAuth.CTrackInfo trackSource in source.Authentication.TrackCollection)
            {
                if (trackSource.EditFlag == DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Overwrite)
                {
                    //V751のログイン認証カード情報のデータをV30Bのログイン認証カード情報に変換
                    track = CTrackConvert.V751ToV30B(trackSource);

                    //編集フラグをOverwrite(上書き)にする
                    track.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Overwrite;

                    //3wayの機能を使用するかのフラグをTrueにする
                    track.ThreeWayFunctionSetting = true;

                    //V751のログイン認証カード情報のデータをV30Bのログイン認証カード情報のデータに追加する        
                    ret.Authentication.TrackCollection.Add(track);
                }
            }
            //<--ログイン認証装置設定情報-->

            ///////////////////////////////////////////////////////
            // ライセンスモード
            ///////////////////////////////////////////////////////

            //ライセンス設定情報
            ret.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V751ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);



            //<--認証設定情報-->
            ret.Authentication.ThreeWayFunctionSetting = true;
            // The top-level ThreeWayFunctionSetting is set to true just before this return. Every
            // user and track added above also has its own flag set to true, so the returned object
            // carries the same setting at all three levels.
            return ret;
        }
    }
}
