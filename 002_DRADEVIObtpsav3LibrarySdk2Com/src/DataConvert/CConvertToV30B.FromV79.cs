/*
 * Builds a new V30B device data object from a V79 one, as a single static conversion step. The
 * address book entries, groups, program keys, users and password tracks each get a fresh
 * destination collection. Only source items whose EditFlag is Edited are passed to the matching
 * converter class and added. Authentication and device admin settings are copied field by field.
 * The card or biometric attribute block is picked from DeviceAuthMethod and CardType, which are
 * read back from the destination once they have been copied. The licence reference setting has its
 * own converter, and the ThreeWayFunctionSetting flag is set true on the authentication object, on
 * each converted user and on each converted track.
 */
using System;
using ConvertAbbr = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CAbbrConvert;
using ConvertAuth = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CAuthConvert;
using ConvertGroupAbbr = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CGroupAbbrConvert;
using ConvertProgKey = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CProgramKeyConvert;
using ConvertReferLicence = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CReferLicenceConvert;
using ConvertTrack = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CTrackConvert;
using ConvertUser = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CUserConvert;
using V30BDeviceData = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData;
using V30BDiscriminationCodeinf = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf;
using V30BHidiClassSeos = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidiClassSeos;
using V30BHidIClass = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClass;
using V30BHidIClassE = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CHidIClassE;
using V30BLegicPid = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CLegicPid;
using V30BMifarePid = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMifarePid;
using V30BMiFareE = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CMiFareE;
using V30BSsfc = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CSsfc;
using V30BUserInfo = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo;
using V79Device = DRADEVIO.bt.psa.v4.DataObjectV79.Device.CDeviceData;
using DataObjectV79 = DRADEVIO.bt.psa.v4.DataObjectV79;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert {
    ///<summary>
    ///データ変換クラス ver3.0Bへのダウングレード
    ///</summary>
    public partial class CConvertToV30B {
        /// <summary>
        /// The attribute tells the compiler not to check this public method for CLS compliance.
        /// </summary>
        [CLSCompliant(false)]
        public static V30BDeviceData FromV79(V79Device source) {
            // Every field that is not written below keeps the value this constructor gives it.
            // That includes the attribute blocks for card types that are not selected.
            V30BDeviceData destination = new V30BDeviceData();
            //アドレス帳
            destination.Address.AbbrCollection = new DataObjectV30B.Device.Address.CAbbrCollection();
            // Declared outside the loop and reassigned on each edited entry. After the loop it
            // still holds the last entry added, or null if none was added.
            DataObjectV30B.Device.Address.CAbbr cAbbrGetV30b = null;
            // The source is enumerated in order, so the destination keeps the source order of the
            // entries that pass the filter. For example, source entries [A Edited, B not edited, C
            // Edited] give the destination [A, C].
            foreach (DataObjectV79.Device.Address.CAbbr a in source.Address.AbbrCollection) {
                // Any other EditFlag value skips the entry entirely. It is not converted, so an
                // unedited entry never reaches the V30B data, and a source with no edited entries
                // leaves an empty collection.
                if (a.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.Edited) {
                    // The converter's own EditFlag is overridden on the next line, so every entry
                    // added here is marked Edited.
                    cAbbrGetV30b = ConvertAbbr.V79ToV30B(a);
                    cAbbrGetV30b.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited;
                    destination.Address.AbbrCollection.Add(cAbbrGetV30b);
                }
            }

            // Groups follow the same rule: only Edited groups are converted and added.
            destination.Address.GroupAbbrCollection = new DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DataObjectV30B.Device.Address.CGroupAbbr cGropuAbbrGetV30b = null;
            // Enumeration order and filtering work as in the address loop above. A source with
            // three groups, one of them Edited, gives a destination collection of one group.
            foreach (DataObjectV79.Device.Address.CGroupAbbr group in source.Address.GroupAbbrCollection) {
                if (group.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.Edited) {
                    cGropuAbbrGetV30b = ConvertGroupAbbr.V79ToV30B(group);
                    cGropuAbbrGetV30b.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited;
                    destination.Address.GroupAbbrCollection.Add(cGropuAbbrGetV30b);
                }
            }

            // Program keys follow the same rule: only Edited keys are converted and added.
            destination.Address.ProgramKeyCollection = new DataObjectV30B.Device.Address.CProgramKeyCollection();
            DataObjectV30B.Device.Address.CProgramKey cProgKeyGetV30b = null;
            // Program keys that are not Edited are neither converted nor counted, so destination
            // indices need not match source indices.
            foreach (DataObjectV79.Device.Address.CProgramKey programKey in source.Address.ProgramKeyCollection) {
                if (programKey.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.Edited) {
                    cProgKeyGetV30b = ConvertProgKey.V79ToV30B(programKey);
                    cProgKeyGetV30b.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited;
                    destination.Address.ProgramKeyCollection.Add(cProgKeyGetV30b);
                }
            }

            //認証機能設定
            destination.Authentication.AuthSetting = ConvertAuth.ConvertItemFromV79(source.Authentication.AuthSetting, source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting);
            destination.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = source.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting;
            // PrinterJobStoreMode is copied here and IsPrinterJobStoreMode further down. They are
            // separate fields and both are carried over unchanged.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // The auth setting is always marked Edited, whether or not it changed in the source.
            destination.Authentication.AuthSetting.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited;

            //認証方式設定
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // CardType must be copied before the switch below, because the switch reads it from
            // the destination. If this copy were moved after the switch, the switch would see the
            // V30B default and could pick no block or the wrong one.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            // CardType2 is copied here, but it does not pick any attribute block below.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            // IsAlarmSound is copied for every auth method. AlarmSound is copied only inside the
            // biometric branch further down.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // This copy does not depend on the chosen auth method.
            destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // This block runs after the unconditional copies above, so for biometric
            // authentication it rewrites BioActionSetting, SecurityLevel and
            // BiometricAuthDeviceType with the same values. The one field it adds is AlarmSound,
            // which the block above does not set (that block copies IsAlarmSound). A method string
            // that matches neither "BiometricAuth" nor "CardAuth" leaves every card attribute
            // setting at its V30B default. Equals is called on the destination value, so
            // DeviceAuthMethod must not be null here.
            if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth")) {
                destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            } else if (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth")) {
                // The card type strings are matched exactly and are case-sensitive. Only the
                // attribute block for the selected CardType is copied. The blocks for the other
                // card types keep whatever the new V30B object starts with, and so does an
                // unmatched CardType. CardType2 plays no part in choosing the block.
                switch (destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType) {
                    case "Ssfc":
                        // The Ssfc fields are written through this local, which is fetched from
                        // the destination's card attribute setting.
                        V30BSsfc destinationssfc = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc;
                        destinationssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        destinationssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        destinationssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        destinationssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        // The Ssfc SecurityLevel is a separate field from the biometric
                        // SecurityLevel copied earlier.
                        destinationssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;
                        // An empty source list is replaced by ten placeholder entries (i runs from
                        // 0 to 9) of twenty zero characters each. A non-empty list is copied entry
                        // for entry, so three source codes give exactly three destination codes
                        // and no padding. Either way the entries are appended to the list already
                        // on the destination Ssfc object.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0) {
                            for (int i = 0; i <= 9; i++) {
                                // A new instance is made on each pass. Every placeholder entry
                                // therefore starts from its own object before Copy() is added.
                                V30BDiscriminationCodeinf discriminationcodeinf = new V30BDiscriminationCodeinf();
                                discriminationcodeinf.DiscriminationCode = "00000000000000000000";
                                // Copy() adds a separate object rather than the local instance.
                                destinationssfc.DiscriminationCodeList.Add(discriminationcodeinf.Copy());
                            }
                        } else {
                            // The bound is Count - 1 with <=, so every index from 0 to Count - 1
                            // is visited once.
                            for (int i = 0; i <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; i++) {
                                V30BDiscriminationCodeinf discriminationcodeinf = new V30BDiscriminationCodeinf();
                                // Only the DiscriminationCode string of each source entry is
                                // carried over. No other member of the source entries is read.
                                discriminationcodeinf.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[i].DiscriminationCode;
                                destinationssfc.DiscriminationCodeList.Add(discriminationcodeinf.Copy());
                            }
                        }
                        // CompanyCode is copied after the list is built. The two are independent,
                        // so swapping their order changes nothing.
                        destinationssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // Only IdStamp and PidLength exist on the LegicPid block, and both are
                        // copied.
                        V30BLegicPid destinationlegic = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        destinationlegic.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        destinationlegic.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // Four fields are copied: both keys, the block number and the key number.
                        V30BMifarePid destinationmifare = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        destinationmifare.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        destinationmifare.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        destinationmifare.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        destinationmifare.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // Three fields are copied: the ID block number, the byte address and the
                        // length.
                        V30BHidIClass destinationhidiclass = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        destinationhidiclass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        destinationhidiclass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        destinationhidiclass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                    case "ExtraCardType_120":
                        // The three ExtraCardType cases check the source attribute object for null
                        // before using it. When it is null the destination block keeps its
                        // defaults. The Ssfc, LegicPid, MifarePid and HidIClass cases do no such
                        // check and read the source object directly.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE != null) {
                            // Only the source is null-checked. The destination's MiFareE is
                            // dereferenced directly, so the new V30B object must already hold one.
                            V30BMiFareE destinationMiFareE = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE;
                            destinationMiFareE.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1;
                            destinationMiFareE.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2;
                            destinationMiFareE.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo;
                            destinationMiFareE.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo;
                            // Offset, IdFormat, IdExtensionFlags and Length are copied as well,
                            // eight fields in all for this block.
                            destinationMiFareE.Offset = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset;
                            destinationMiFareE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat;
                            destinationMiFareE.IdExtensionFlags = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdExtensionFlags;
                            destinationMiFareE.Length = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length;
                        }
                        break;
                    // Works like ExtraCardType_120, but it fills the HidIClassE block with five
                    // bit-level fields.
                    case "ExtraCardType_121":
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE != null) {
                            V30BHidIClassE destinationHidIClassE = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE;
                            destinationHidIClassE.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit;
                            destinationHidIClassE.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat;
                            destinationHidIClassE.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag;
                            destinationHidIClassE.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit;
                            destinationHidIClassE.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit;
                        }
                        break;
                    // Works like ExtraCardType_121 and uses the same five field names, but it
                    // reads and writes the HidiClassSeos block.
                    case "ExtraCardType_122":
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos != null) {
                            V30BHidiClassSeos destinationHideClassSeos = destination.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos;
                            destinationHideClassSeos.SliceOffsetBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit;
                            destinationHideClassSeos.IdFormat = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat;
                            destinationHideClassSeos.IdExtensionFlag = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag;
                            destinationHideClassSeos.PacsLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit;
                            destinationHideClassSeos.SliceLengthBit = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit;
                        }
                        break;
                }
            }

            //ユーザー認証情報        
            destination.Authentication.UserCollection = new DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            // Reused across loop passes in the same way as the address loop variables. It is null
            // when no source user is Edited.
            V30BUserInfo userInfo = null;
            // The loop variable reuses the name a from the address loop. Each foreach has its own
            // scope, so the two do not interfere.
            foreach (DataObjectV79.Device.UserAuth.CUserInfo a in source.Authentication.UserCollection) {
                if (a.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.Edited) {
                    // The user converter builds the V30B user. The two assignments that follow run
                    // after it returns, so their values replace whatever the converter set for
                    // those fields.
                    userInfo = ConvertUser.V79ToV30B(a);
                    userInfo.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited;
                    // Set only on users that pass the Edited filter. Unedited source users never
                    // reach this line and do not appear in the output at all.
                    userInfo.ThreeWayFunctionSetting = true;
                    destination.Authentication.UserCollection.Add(userInfo);
                }
            }

            //パスワード保持情報
            destination.Authentication.TrackCollection = new DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DataObjectV30B.Device.UserAuth.CTrackInfo cTrackGetV30b = null;
            // Password tracks use the same filter, with the same ordering and empty-result
            // behaviour as the user loop above.
            foreach (DataObjectV79.Device.UserAuth.CTrackInfo trackInfo in source.Authentication.TrackCollection) {
                if (trackInfo.EditFlag == DataObjectV79.Device.Common.CEnumDefine.EEditFlag.Edited) {
                    cTrackGetV30b = ConvertTrack.V79ToV30B(trackInfo);
                    cTrackGetV30b.EditFlag = DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edited;
                    // Set after conversion, so it is true on every added track whatever the
                    // converter produced.
                    cTrackGetV30b.ThreeWayFunctionSetting = true;
                    destination.Authentication.TrackCollection.Add(cTrackGetV30b);
                }
            }

            // The licence reference setting is converted regardless of any edit state.
            destination.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ConvertReferLicence.V79ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // The flag is set on Authentication as a whole as well as on each user and track
            // record added above.
            destination.Authentication.ThreeWayFunctionSetting = true;
            // The returned object holds only the edited collection items, the copied settings and,
            // for fields that were never written, the defaults from the V30B constructor.
            return destination;
        }
    }
}
