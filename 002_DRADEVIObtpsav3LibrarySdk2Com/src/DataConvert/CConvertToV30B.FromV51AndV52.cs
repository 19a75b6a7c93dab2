/*
 * Builds a new V30B device data object from either a V51 or a V52 one. Each of the two routines
 * follows the same steps in the same order. Address entries, group entries, program keys, users
 * and tracks go through per-item converters only when their source EditFlag is ADD, and every item
 * that goes through is then flagged ADD again. Authentication settings are converted as a whole,
 * and then chosen device authentication fields are copied, with extra card or biometric attributes
 * picked by the copied method and card type. Both routines set the destination's
 * ThreeWayFunctionSetting to true just before returning it.
 */
using System;


namespace  DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// 変換クラス
    /// </summary>
    public partial class CConvertToV30B
    {
        /// <summary>
        /// V51形式のオブジェクトをV30B形式にむりやり変換します。
        /// </summary>
        /// <param name="source">変換元オブジェクト</param>
        /// <returns>変換先オブジェクト</returns>
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV51(DRADEVIO.bt.psa.v4.DataObjectV51.Device.CDeviceData source)
        {
            // The result starts as a freshly constructed V30B object. Only the parts assigned
            // below come from the source, and any member not touched here keeps whatever the V30B
            // constructor gives it.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData dest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            // アドレス帳
            dest.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            // Holds one converted entry at a time and is reassigned on each matching pass. After
            // the loop it holds the last entry added, or null if no source entry was flagged ADD.
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr tmpAbbr = null;
            // Only ADD entries come through. For example, a source collection flagged ADD, ADD and
            // some other flag gives two V30B entries, in source order. An empty source collection
            // leaves the new destination collection empty.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address.CAbbr abbr in source.Address.AbbrCollection)
            {
                if (abbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    // Per-item conversion is left to CAbbrConvert. This method only filters the
                    // entries and sets their flag.
                    tmpAbbr = CAbbrConvert.V51ToV30B(abbr);
                    // The flag is written with the V30B enum after conversion, so every entry in
                    // the result is marked ADD whatever the converter set. The V51 and V30B
                    // EEditFlag enums are separate types, so the value is not carried across by
                    // plain assignment.
                    tmpAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    dest.Address.AbbrCollection.Add(tmpAbbr);
                }
            }

            // Group entries follow the same rule as the address entries. A new collection replaces
            // the destination's, and only ADD entries are converted and flagged ADD again.
            dest.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr tmpGroupAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address.CGroupAbbr groupAbbr in source.Address.GroupAbbrCollection)
            {
                if (groupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpGroupAbbr = CGroupAbbrConvert.V51ToV30B(groupAbbr);
                    tmpGroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    dest.Address.GroupAbbrCollection.Add(tmpGroupAbbr);
                }
            }

            // Program keys follow the same ADD-only filter, with conversion left to
            // CProgramKeyConvert.
            dest.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey tmpProgramKey = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV51.Device.Address.CProgramKey programKey in source.Address.ProgramKeyCollection)
            {
                if (programKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpProgramKey = CProgramKeyConvert.V51ToV30B(programKey);
                    tmpProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    dest.Address.ProgramKeyCollection.Add(tmpProgramKey);
                }
            }

            //認証基本情報
            dest.Authentication.AuthSetting = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CAuthConvert.ConvertItemFromV51(source.Authentication.AuthSetting);
            // AuthSetting has just been replaced by the object CAuthConvert builds from the
            // source's authentication settings. The printer job store mode is copied directly from
            // the source admin settings.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This flag must be set after the AuthSetting assignment above. That assignment
            // replaces the object, so setting the flag earlier would mark an object the result no
            // longer holds.
            dest.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
            // DeviceAuthMethod is copied before the branch below, which reads it from the
            // destination and not from the source. If this copy were moved later, the branch would
            // test the destination's initial value.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            // CardType is copied before the switch that chooses which card attribute block to
            // transfer. CardType2 and CardActionSetting are copied as well but play no part in
            // that choice.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;

            // These biometric fields are copied whatever the authentication method is.
            // IsAlarmSound is carried here, while AlarmSound is carried only inside the biometric
            // branch.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;

            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;
            // The branch is chosen by exact equality with the copied method value. BiometricAuth
            // copies more biometric fields, CardAuth copies the attributes of one card type, and
            // any other value copies nothing more, so those destination attributes keep their
            // initial values.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                // AlarmSound is the only field set solely in this branch. The other three
                // assignments here write the same source values already copied above, so the
                // result is the same for them on either path.
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // A string switch is case-sensitive. Only the four listed card types copy
                // attributes. An unlisted type, a differently cased one or null matches no case
                // and leaves every card attribute block untouched.
                switch (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        // For Ssfc, the location and level fields are copied first, then the
                        // discrimination code list, then the company code.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                        // An empty source list is not copied as empty. The destination instead
                        // gets ten placeholder entries that all hold the same zero-filled code.
                        // Together with the else branch, this means the destination list always
                        // gains at least one entry here.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            // jdCode runs from 0 to 9 inclusive, which gives ten entries. The
                            // counter itself is not stored in any entry.
                            for (int jdCode = 0; jdCode <= 9; jdCode++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCode = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                discriminationCode.DiscriminationCode = "00000000000000000000";
                                // The value of Copy() is added, not the local object, so each list
                                // entry is whatever Copy returns. Entries are appended to the list
                                // the new destination starts with.
                                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(discriminationCode.Copy());
                            }
                        }
                        else
                        {
                            // The bound count <= Count - 1 visits indexes 0 to Count - 1. For
                            // example, a list of 3 codes visits 0, 1 and 2 and gives three
                            // destination entries in the same order. The empty case never reaches
                            // this loop because of the test above.
                            for (int count = 0; count <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; count++)
                            {
                                DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf discriminationCode = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                // Only the DiscriminationCode string moves from each source entry
                                // into a new V30B entry. No other member of the source entry is
                                // transferred.
                                discriminationCode.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[count].DiscriminationCode;
                                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(discriminationCode.Copy());
                            }
                        }
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // LegicPid carries only its ID stamp and PID length.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // MifarePid carries both keys and the block and key numbers exactly as
                        // held in the source.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // HidIClass carries the ID block number, byte address and length.
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }


            //認証ユーザ情報
            dest.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo tmpUser = null;
            // Users follow the same ADD-only rule as the address loops.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CUserInfo user in source.Authentication.UserCollection)
            {
                if (user.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpUser = CUserConvert.V51ToV30B(user);
                    tmpUser.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    // Each converted user is also given ThreeWayFunctionSetting = true, whatever
                    // CUserConvert produced.
                    tmpUser.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(tmpUser);
                }
            }

            //認証トラック情報
            dest.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo tmpTrack = null;
            // Tracks are handled like users: ADD-only, flagged ADD, and given
            // ThreeWayFunctionSetting = true after CTrackConvert returns.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV51.Device.UserAuth.CTrackInfo track in source.Authentication.TrackCollection)
            {
                if (track.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV51.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpTrack = CTrackConvert.V51ToV30B(track);
                    tmpTrack.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    tmpTrack.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(tmpTrack);
                }
            }

            // 参照ライセンス情報
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V51ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // 外部からの機器設定を常に受け入れる
            dest.Authentication.ThreeWayFunctionSetting = true;

            // Each call builds and returns a new object. The collections it holds are the new
            // instances created in this method.
            return dest;
        }

        /// <summary>
        /// V52形式のオブジェクトをV30B形式にむりやり変換します。
        /// </summary>
        /// <param name="source">変換元オブジェクト</param>
        /// <returns>変換先オブジェクト</returns>
        [System.CLSCompliant(false)]
        public static DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData FromV52(DRADEVIO.bt.psa.v4.DataObjectV52.Device.CDeviceData source)
        {
            // Same sequence as FromV51, step for step, but it reads V52 types and calls the V52
            // version of each converter. A change to one routine's field list or filtering
            // normally has to be made in the other too, so that both source formats produce the
            // same V30B shape.
            var dest = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.CDeviceData();

            // アドレス帳
            dest.Address.AbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr tmpAbbr = null;
            // The filter compares against the V52 EEditFlag enum, which is a different type from
            // the V51 one, so each routine needs its own comparison. Only ADD entries are
            // converted, and they are flagged ADD again.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address.CAbbr abbr in source.Address.AbbrCollection)
            {
                if (abbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpAbbr = CAbbrConvert.V52ToV30B(abbr);
                    tmpAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    dest.Address.AbbrCollection.Add(tmpAbbr);
                }
            }

            // Group entries: a new collection, ADD-only, converted by CGroupAbbrConvert and
            // flagged ADD.
            dest.Address.GroupAbbrCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbrCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CGroupAbbr tmpGroupAbbr = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address.CGroupAbbr groupAbbr in source.Address.GroupAbbrCollection)
            {
                if (groupAbbr.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpGroupAbbr = CGroupAbbrConvert.V52ToV30B(groupAbbr);
                    tmpGroupAbbr.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    dest.Address.GroupAbbrCollection.Add(tmpGroupAbbr);
                }
            }

            // Program keys: a new collection, ADD-only, converted by CProgramKeyConvert and
            // flagged ADD.
            dest.Address.ProgramKeyCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKeyCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey tmpProgramKey = null;
            foreach (DRADEVIO.bt.psa.v4.DataObjectV52.Device.Address.CProgramKey programKey in source.Address.ProgramKeyCollection)
            {
                if (programKey.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpProgramKey = CProgramKeyConvert.V52ToV30B(programKey);
                    tmpProgramKey.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    dest.Address.ProgramKeyCollection.Add(tmpProgramKey);
                }
            }

            //認証基本情報
            dest.Authentication.AuthSetting = DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert.CAuthConvert.ConvertItemFromV52(source.Authentication.AuthSetting);
            // AuthSetting has just been rebuilt by CAuthConvert.ConvertItemFromV52. The job store
            // mode is copied directly from the V52 admin settings.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode;
            // This must follow the AuthSetting assignment above, because that assignment replaces
            // the object this flag is set on.
            dest.Authentication.AuthSetting.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
            // This copy must come before the branch below, which tests the destination's
            // DeviceAuthMethod and not the source's.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.IsAlarmSound;
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
            // Each of these unconditional copies writes a distinct field, so their order among
            // themselves does not change the result.
            dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode;

            // As in FromV51: BiometricAuth adds AlarmSound, CardAuth transfers one card type's
            // attributes, and any other method copies nothing further.
            if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
            {
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.AlarmSound;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel;
                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType;
            }
            else if (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("CardAuth"))
            {
                // Case-sensitive match on the copied CardType. A type outside the four cases,
                // including null, transfers no card attributes.
                switch (dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType)
                {
                    case "Ssfc":
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo;
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel;

                        // An empty source list gives ten identical zero-filled placeholder
                        // entries, and a non-empty one is copied entry by entry in order.
                        if (source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count == 0)
                        {
                            for (int jdCode = 0; jdCode <= 9; jdCode++)
                            {
                                var discriminationCode = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                discriminationCode.DiscriminationCode = "00000000000000000000";
                                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(discriminationCode.Copy());
                            }
                        }
                        else
                        {
                            // Visits indexes 0 to Count - 1. Each destination entry is a Copy() of
                            // a new V30B object that carries only the source's DiscriminationCode
                            // string.
                            for (int count = 0; count <= source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1; count++)
                            {
                                var discriminationCode = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter.CDiscriminationCodeinf();
                                discriminationCode.DiscriminationCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList[count].DiscriminationCode;
                                dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Add(discriminationCode.Copy());
                            }
                        }
                        dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode;
                        break;
                    case "LegicPid":
                        // The local is read once from the destination, and the two writes below go
                        // through it. They reach the result only because they use that same
                        // reference, so this relies on LegicPid being a class.
                        var legicPid = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid;
                        legicPid.IdStamp = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp;
                        legicPid.PidLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength;
                        break;
                    case "MifarePid":
                        // Same pattern as LegicPid: the writes go through the destination's
                        // MifarePid reference and copy both keys, the block number and the key
                        // number.
                        var mifarePid = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid;
                        mifarePid.MifareKey1 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1;
                        mifarePid.MifareKey2 = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2;
                        mifarePid.BlockNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo;
                        mifarePid.KeyNo = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo;
                        break;
                    case "HidIClass":
                        // Same pattern again, for the HidIClass ID block number, byte address and
                        // length.
                        var hidIClass = dest.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass;
                        hidIClass.IdBlockNumber = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdBlockNumber;
                        hidIClass.IdByteAddress = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdByteAddress;
                        hidIClass.IdLength = source.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength;
                        break;
                }
            }

            //認証ユーザ情報
            dest.Authentication.UserCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CUserInfo tmpUser = null;
            // Users: ADD-only, converted by CUserConvert.V52ToV30B.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CUserInfo user in source.Authentication.UserCollection)
            {
                if (user.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpUser = CUserConvert.V52ToV30B(user);
                    tmpUser.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    // Each converted user is given ThreeWayFunctionSetting = true, matching the
                    // V51 routine.
                    tmpUser.ThreeWayFunctionSetting = true;
                    dest.Authentication.UserCollection.Add(tmpUser);
                }
            }

            //認証トラック情報
            dest.Authentication.TrackCollection = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfoCollection();
            DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.CTrackInfo tmpTrack = null;
            // Tracks: ADD-only, converted by CTrackConvert.V52ToV30B.
            foreach (DRADEVIO.bt.psa.v4.DataObjectV52.Device.UserAuth.CTrackInfo track in source.Authentication.TrackCollection)
            {
                if (track.EditFlag == DRADEVIO.bt.psa.v4.DataObjectV52.Device.Common.CEnumDefine.EEditFlag.ADD)
                {
                    tmpTrack = CTrackConvert.V52ToV30B(track);
                    tmpTrack.EditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.ADD;
                    // Each track is given ThreeWayFunctionSetting = true whatever the converter
                    // set.
                    tmpTrack.ThreeWayFunctionSetting = true;
                    dest.Authentication.TrackCollection.Add(tmpTrack);
                }
            }

            // 参照ライセンス情報
            dest.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = CReferLicenceConvert.V52ToV30B(source.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting);

            // 外部からの機器設定を常に受け入れる
            dest.Authentication.ThreeWayFunctionSetting = true;

            // Returns the newly built object, and its collections are the instances created in
            // this call.
            return dest;
        }
    }
}
