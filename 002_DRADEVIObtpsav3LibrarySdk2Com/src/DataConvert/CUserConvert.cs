/*
 * Converts user-authentication records from many versioned data-object namespaces into the v30B
 * CUserInfo and CUserInfoCollection types, so later code can work with one shape whatever the
 * source version. Most single-record converters build an empty v30B CUserInfo, copy matching
 * members into it with CTransferByReflection.Transfer, map the Delete edit flag by enum member,
 * and then append one new v30B refer-group entry per source entry. The v30 converter instead
 * copies each member by hand and sets a card type, and the v52111 and V5211 converters stop after
 * the edit flag. Collection overloads exist for only some versions and run the single-record
 * converter on each element in order. Eleven converters, from V77 to V751 in file order, pass
 * FieldToField to Transfer where the rest pass PropToField. Every method is static and keeps no
 * state between calls.
 */
#region using ディレクティブ

using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using v30B = DRADEVIO.bt.psa.v3.DataObjectV30B;
using v34 = DRADEVIO.bt.psa.v4.DataObjectV34;
using v40 = DRADEVIO.bt.psa.v4.DataObjectV40;
using v30 = DRADEVIO.bt.psa.v3.DataObjectV30;
using v32 = DRADEVIO.bt.psa.v3.DataObjectV32;
using v41 = DRADEVIO.bt.psa.v4.DataObjectV41;
using v42 = DRADEVIO.bt.psa.v4.DataObjectV42;
using v401 = DRADEVIO.bt.psa.v4.DataObjectV401;
using v345 = DRADEVIO.bt.psa.v4.DataObjectV345;
using v421 = DRADEVIO.bt.psa.v4.DataObjectV421;
using v422 = DRADEVIO.bt.psa.v4.DataObjectV422;

using v50 = DRADEVIO.bt.psa.v4.DataObjectV50;
using v51 = DRADEVIO.bt.psa.v4.DataObjectV51;
using v52 = DRADEVIO.bt.psa.v4.DataObjectV52;
using v521 = DRADEVIO.bt.psa.v4.DataObjectV521;
using v52111 = DRADEVIO.bt.psa.v4.DataObjectv52111;
using v5211 = DRADEVIO.bt.psa.v4.DataObjectV5211;
using v53 = DRADEVIO.bt.psa.v4.DataObjectV53;
using v54 = DRADEVIO.bt.psa.v4.DataObjectV54;
using v55 = DRADEVIO.bt.psa.v4.DataObjectV55;

using v60 = DRADEVIO.bt.psa.v4.DataObjectV60;
using v61 = DRADEVIO.bt.psa.v4.DataObjectV61;
using v62 = DRADEVIO.bt.psa.v4.DataObjectV62;
using v63 = DRADEVIO.bt.psa.v4.DataObjectV63;
using v64 = DRADEVIO.bt.psa.v4.DataObjectV64;
using v65 = DRADEVIO.bt.psa.v4.DataObjectV65;
using v66 = DRADEVIO.bt.psa.v4.DataObjectV66;
using v66s = DRADEVIO.bt.psa.v4.DataObjectV66s;
using v67 = DRADEVIO.bt.psa.v4.DataObjectV67;

using v70 = DRADEVIO.bt.psa.v4.DataObjectV70;
using v71 = DRADEVIO.bt.psa.v4.DataObjectV71;
using v74 = DRADEVIO.bt.psa.v4.DataObjectV74;
using v77 = DRADEVIO.bt.psa.v4.DataObjectV77;
using v79 = DRADEVIO.bt.psa.v4.DataObjectV79;
using v513s = DRADEVIO.bt.psa.v4.DataObjectV513s;
using v511s = DRADEVIO.bt.psa.v4.DataObjectV511s;
using v512s = DRADEVIO.bt.psa.v4.DataObjectV512s;
using v515s = DRADEVIO.bt.psa.v4.DataObjectV515s;
using v611 = DRADEVIO.bt.psa.v4.DataObjectV611;
using v612 = DRADEVIO.bt.psa.v4.DataObjectV612;
using v613 = DRADEVIO.bt.psa.v4.DataObjectV613;
using v711 = DRADEVIO.bt.psa.v4.DataObjectV711;
using v716 = DRADEVIO.bt.psa.v4.DataObjectV716;
using v719 = DRADEVIO.bt.psa.v4.DataObjectV719;
using v722 = DRADEVIO.bt.psa.v4.DataObjectV722;
using v727 = DRADEVIO.bt.psa.v4.DataObjectV727;
using v734 = DRADEVIO.bt.psa.v4.DataObjectV734;
using v742 = DRADEVIO.bt.psa.v4.DataObjectV742;
using v745 = DRADEVIO.bt.psa.v4.DataObjectV745;
using v751 = DRADEVIO.bt.psa.v4.DataObjectV751;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;

#endregion

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.DataConvert
{
    /// <summary>
    /// CUserInfoのdataConvert用クラス
    /// ユーザー認証・ユーザー管理関連で使用
    /// </summary>
    public class CUserConvert
    {
        /// <summary>
        /// v345 to v30B
        /// </summary>
        /// <param name="v345UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v345ToV30B(v345.Device.UserAuth.CUserInfoCollection v345UserList)
        {

            // The output collection starts empty, so an empty source list returns an empty v30B
            // collection rather than null; a null source list throws NullReferenceException as
            // soon as the foreach asks it for an enumerator.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v345.Device.UserAuth.CUserInfo v345User in v345UserList)
            {
                // Overload resolution picks the single-record v345ToV30B because the element is
                // typed as the v345 CUserInfo; converted users are added in the order the source
                // enumerates them, so users A, B, C are handed to Add as converted A, B, C.
                v30BUserList.Add(v345ToV30B(v345User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v345 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v345ToV30B(v345.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field
            object destination = ret;
            // Transfer receives the target as a ref object, which is why the object local exists;
            // the method then keeps using ret, so only changes made to that instance, not a
            // different object assigned to destination, reach the returned value. PropToField
            // selects how members are matched between the two types, and any member it leaves
            // untouched keeps the value the CUserInfo constructor gave it.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v345.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // The two EEditFlag enums live in different namespaces and are separate types, so
                // Delete is set by name here instead of depending on the reflection copy; any
                // other source flag leaves ret.EditFlag as it stood after Transfer.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Holder reused on every pass; each pass creates a new group object, so no two
            // appended entries share an instance. The foreach walks
            // source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList, so every link
            // of that chain must be non-null or it throws.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v345.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Only Enable and ReferGroupNo travel across. Two source groups (true, 1) and
                // (false, 4) become two v30B entries with those same pairs, added in that order to
                // whatever ReferGroupList ret holds after Transfer.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }
            return ret;
        }

        /// <summary>
        /// v401 to v30B
        /// </summary>
        /// <param name="v401UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v401ToV30B(v401.Device.UserAuth.CUserInfoCollection v401UserList)
        {

            // One v30B user is produced per v401 user in enumeration order; an empty list gives an
            // empty result and a null list throws when enumeration begins.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v401.Device.UserAuth.CUserInfo v401User in v401UserList)
            {
                // Binds to the v401 single-record overload below through the element's static
                // type, so every element gets the full copy, flag and group steps.
                v30BUserList.Add(v401ToV30B(v401User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v401 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v401ToV30B(v401.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field
            object destination = ret;
            // Same PropToField reflection copy as the v345 converter; members Transfer matches
            // overwrite the defaults of the freshly constructed ret before the explicit steps run.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v401.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Delete is the only edit-flag value mapped by name; a v401 record whose flag is
                // Delete is given the v30B Delete here, whatever Transfer wrote into EditFlag
                // before.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group entries are rebuilt value by value below; the loop fails with
            // NullReferenceException if any object on the ReferGroupList path of source is null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v401.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                // Enable and ReferGroupNo are the two values carried per group; any other member
                // the v401 group type may have is not copied by this loop.
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }
            return ret;
        }


        /// <summary>
        /// v34 to v30B
        /// </summary>
        /// <param name="v34UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v34ToV30B(v34.Device.UserAuth.CUserInfoCollection v34UserList)
        {

            // Converts each v34 user in turn with no filtering, so users flagged Delete are kept
            // in the result and carry the v30B Delete flag.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v34.Device.UserAuth.CUserInfo v34User in v34UserList)
            {
                // Calls the v34 single-record overload; an exception from any one element
                // propagates out of this method and no partial collection is returned.
                v30BUserList.Add(v34ToV30B(v34User));
            }
            return v30BUserList;
 
        }

        /// <summary>
        /// v34 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v34ToV30B(v34.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field
            object destination = ret;
            // The reflection copy runs before the edit-flag step, so for Delete records that step
            // has the final word on EditFlag.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v34.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Only the Delete case is mapped: a v34 user flagged Delete becomes a v30B user
                // flagged Delete, while other flags stay as the copy left them.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One new v30B group is built per v34 group, in source order; an empty source group
            // list adds nothing.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v34.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Each entry goes through the target collection's Add after the Transfer step, in
                // the same order as the v34 list.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }
            return ret;
        }


        /// <summary>
        /// v40 to v30B
        /// </summary>
        /// <param name="v40UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v40ToV30B(v40.Device.UserAuth.CUserInfoCollection v40UserList)
        {
            // Result collection for the v40 users; it is returned even when the source holds no
            // users and nothing is added.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v40.Device.UserAuth.CUserInfo v40User in v40UserList)
            {
                // Each v40 user goes through the v40 single-record overload; this outer loop adds
                // no conversion of its own.
                v30BUserList.Add(v40ToV30B(v40User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v40 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v40ToV30B(v40.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field
            object destination = ret;
            // Copies v40 members into ret with PropToField before any explicit mapping, so the
            // steps below see and adjust the copied state.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v40.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // The v40 and v30B EEditFlag types differ, so Delete is matched and assigned by
                // member; no other flag value gets explicit treatment.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Starts the group rebuild; the loop needs the whole ReferGroupList chain on source to
            // be non-null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v40.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                // ReferGroupNo is copied unchanged, so a source group numbered 7 yields a v30B
                // group numbered 7.
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }
            return ret;
        }

        /// <summary>
        /// v32 to v30B
        /// </summary>
        /// <param name="v30UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v32ToV30B(v32.Device.UserAuth.CUserInfoCollection v30UserList)
        {
            // Takes a v32 collection and returns a new v30B collection with one converted user per
            // element, in enumeration order.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v32.Device.UserAuth.CUserInfo v30User in v30UserList)
            {
                // The loop variable is typed as the v32 CUserInfo, which selects the v32
                // single-record converter for each element.
                v30BUserList.Add(v32ToV30B(v30User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v32 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v32ToV30B(v32.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field
            object destination = ret;
            // Reflection copy with PropToField from the v32 record; any exception Transfer raises
            // leaves this method before ret is returned.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v32.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the v32 Delete flag to the v30B Delete flag; records with any other flag
                // keep what Transfer produced.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // The loop below reads v32 group entries under the name v30Group; each one yields one
            // new v30B entry.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v32.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Adds the converted group to ret's ReferGroupList; with an empty v32 group list
                // this line never runs.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }
            return ret;
        }



        /// <summary>
        /// v30 to v30B
        /// </summary>
        /// <param name="v30UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v30ToV30B(v30.Device.UserAuth.CUserInfoCollection v30UserList)
        {
            // Collects the v30 users converted by the hand-written overload below; an empty list
            // yields an empty collection.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v30.Device.UserAuth.CUserInfo v30User in v30UserList)
            {
                // Each v30 user is converted member by member rather than by reflection, so the
                // element's static type decides which overload runs.
                v30BUserList.Add(v30ToV30B(v30User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v30 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="v30User"></param>
        /// <returns></returns>
        public static CUserInfo v30ToV30B(v30.Device.UserAuth.CUserInfo v30User)
        {
            // Unlike the reflection-based converters, this one names every member it copies, so a
            // member left out below keeps the v30B constructor's value. The nested objects written
            // to, such as BoxNumberLimit, BwPrint and ReferLicence.ReferLevelSetting, must already
            // exist on the new user, since nothing here creates them.
            CUserInfo v30BUser = new CUserInfo();

            // UserSettingInfo
            v30BUser.AuthUserSetting.Address = v30User.AuthUserSetting.Address;
            // AuthNo appears twice in the record, here under AuthUserSetting and again under
            // UserAuthData further down; the two are copied separately.
            v30BUser.AuthUserSetting.AuthNo = v30User.AuthUserSetting.AuthNo;
            v30BUser.AuthUserSetting.Password = v30User.AuthUserSetting.Password;
            v30BUser.AuthUserSetting.ServerName = v30User.AuthUserSetting.ServerName;
            v30BUser.AuthUserSetting.UserName = v30User.AuthUserSetting.UserName;
            v30BUser.AuthUserSetting.UserType = v30User.AuthUserSetting.UserType;

            // BiometricAuthData
            v30BUser.AuthUserSetting.BiometricAuthData = v30User.AuthUserSetting.BiometricAuthData;

            // CardAuthData
            v30BUser.AuthUserSetting.CardAuthData = v30User.AuthUserSetting.CardAuthData;

            // BoxNumberLimit
            v30BUser.AuthUserSetting.BoxNumberLimit.LimitOn = v30User.AuthUserSetting.BoxNumberLimit.LimitOn;
            // Limit is copied even when LimitOn is false, so a switched-off limit still keeps its
            // stored number on the v30B side.
            v30BUser.AuthUserSetting.BoxNumberLimit.Limit = v30User.AuthUserSetting.BoxNumberLimit.Limit;

            // BwPrint
            v30BUser.AuthUserSetting.BwPrint.Print = v30User.AuthUserSetting.BwPrint.Print;
            v30BUser.AuthUserSetting.BwPrint.LimitOn = v30User.AuthUserSetting.BwPrint.LimitOn;
            // Print, LimitOn and Limit of the black-and-white entry are carried as three
            // independent values.
            v30BUser.AuthUserSetting.BwPrint.Limit = v30User.AuthUserSetting.BwPrint.Limit;

            // ColorPrint
            v30BUser.AuthUserSetting.ColorPrint.Print = v30User.AuthUserSetting.ColorPrint.Print;
            v30BUser.AuthUserSetting.ColorPrint.LimitOn = v30User.AuthUserSetting.ColorPrint.LimitOn;
            // The color entry is copied with the same three values as the black-and-white one.
            v30BUser.AuthUserSetting.ColorPrint.Limit = v30User.AuthUserSetting.ColorPrint.Limit;

            // TotalPrint
            v30BUser.AuthUserSetting.TotalPrint.Limit = v30User.AuthUserSetting.TotalPrint.Limit;
            // The total entry carries only Limit and LimitOn; no Print value is copied for it.
            v30BUser.AuthUserSetting.TotalPrint.LimitOn = v30User.AuthUserSetting.TotalPrint.LimitOn;

            // FunctionLimit
            v30BUser.AuthUserSetting.FunctionLimit.EnableBox = v30User.AuthUserSetting.FunctionLimit.EnableBox;
            // The six function switches are copied one by one. EditFlag is never touched by this
            // converter, so the result keeps whatever EditFlag the v30B constructor sets.
            v30BUser.AuthUserSetting.FunctionLimit.EnableCopy = v30User.AuthUserSetting.FunctionLimit.EnableCopy;
            v30BUser.AuthUserSetting.FunctionLimit.EnableFaxSend = v30User.AuthUserSetting.FunctionLimit.EnableFaxSend;
            v30BUser.AuthUserSetting.FunctionLimit.EnablePrint = v30User.AuthUserSetting.FunctionLimit.EnablePrint;
            v30BUser.AuthUserSetting.FunctionLimit.EnablePrintSend = v30User.AuthUserSetting.FunctionLimit.EnablePrintSend;
            v30BUser.AuthUserSetting.FunctionLimit.EnableScan = v30User.AuthUserSetting.FunctionLimit.EnableScan;

            // ColorSend
            v30BUser.AuthUserSetting.ColorSend.Send = v30User.AuthUserSetting.ColorSend.Send;

            // TargetTrackType
            v30BUser.AuthUserSetting.TargetTrackType = v30User.AuthUserSetting.TargetTrackType;
            // TrackID
            v30BUser.AuthUserSetting.TrackID = v30User.AuthUserSetting.TrackID;
            // TrackName
            v30BUser.AuthUserSetting.TrackName = v30User.AuthUserSetting.TrackName;

            // ReferLicence
            v30BUser.AuthUserSetting.ReferLicence.ReferLevelSetting.EnableReferLevel = v30User.AuthUserSetting.ReferLicence.ReferLevelSetting.EnableReferLevel;
            // ReferLevelSetting
            v30BUser.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = v30User.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel;
            // ReferGroupSetting
            v30BUser.AuthUserSetting.ReferLicence.ReferGroupSetting.EnableReferGroup = v30User.AuthUserSetting.ReferLicence.ReferGroupSetting.EnableReferGroup;

            // ReferGroupListゼロクリア
            v30BUser.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList = new CUserReferGroupCollection();

            // The list was replaced with a new empty collection just above, so the result holds
            // exactly the source's groups in source order: three v30 groups give three v30B
            // entries and nothing is left from the constructor.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v30.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in v30User.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                // Enable and ReferGroupNo are the two values taken per group, as in the
                // reflection-based converters.
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Entries land in the fresh collection created above; a v30 user with no groups
                // ends with an empty, non-null list.
                v30BUser.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            //UserAuthData
            v30BUser.UserAuthData.DeviceAuthMethod = v30User.UserAuthData.DeviceAuthMethod;
            // The UserAuthData members are assigned straight across: method, number, size and
            // data.
            v30BUser.UserAuthData.AuthNo = v30User.UserAuthData.AuthNo;
            v30BUser.UserAuthData.AuthDataSize = v30User.UserAuthData.AuthDataSize;
            // AuthDataSize and AuthData are copied as separate values, so the pair stays exactly
            // as the source had it.
            v30BUser.UserAuthData.AuthData = v30User.UserAuthData.AuthData;

            // CardTypeの初期値を設定する (本来は非対応端末ではnullだが初期値を設定する)
            v30BUser.UserAuthData.CardType = "Felica";

            // Every user returned here carries the fixed card type set just above, regardless of
            // anything in the v30 record.
            return v30BUser;
        }

        /// <summary>
        /// v41 to v30B
        /// </summary>
        /// <param name="v41UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v41ToV30B(v41.Device.UserAuth.CUserInfoCollection v41UserList)
        {
            // One v30B user per v41 user, in enumeration order; a null list throws when the
            // foreach starts.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v41.Device.UserAuth.CUserInfo v41User in v41UserList)
            {
                // Delegates to the v41 single-record overload for each element.
                v30BUserList.Add(v41ToV30B(v41User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v41 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v41ToV30B(v41.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // PropToField reflection copy from the v41 record into ret.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v41.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Only a Delete flag is translated explicitly; other v41 flag values stay as
                // Transfer left them.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            // The group holder is reused; a new group is created on each pass so appended entries
            // stay distinct.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v41.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Enable and ReferGroupNo of each v41 group are added to ret's list in source
                // order.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }
            return ret;
        }


        /// <summary>
        /// v42 to v30B
        /// </summary>
        /// <param name="v42UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v42ToV30B(v42.Device.UserAuth.CUserInfoCollection v42UserList)
        {
            // Result collection for v42 users; returned empty when the source holds none.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v42.Device.UserAuth.CUserInfo v42User in v42UserList)
            {
                // Each v42 user is converted by the v42 single-record overload and added in
                // enumeration order.
                v30BUserList.Add(v42ToV30B(v42User));
            }
            return v30BUserList;
 
        }

        /// <summary>
        /// v42 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v42ToV30B(v42.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // Reflection copy with PropToField from the v42 record, done before the edit-flag and
            // group steps.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v42.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // v42 Delete becomes v30B Delete by member name, since the two enum types are
                // unrelated.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild; requires the whole ReferGroupList path on the v42 source to be
            // non-null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v42.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Two v42 groups give two v30B entries carrying the same Enable and ReferGroupNo
                // pairs, in the same order.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            // ret now holds the reflected members, the mapped flag and the rebuilt groups.
            return ret;
        }


        /// <summary>
        /// v421 to v30B
        /// </summary>
        /// <param name="v421UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v421ToV30B(v421.Device.UserAuth.CUserInfoCollection v421UserList)
        {
            // One v30B user per v421 user; an empty source gives an empty v30B collection.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v421.Device.UserAuth.CUserInfo v421User in v421UserList)
            {
                // Uses the v421 single-record overload for every element.
                v30BUserList.Add(v421ToV30B(v421User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v421 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v421ToV30B(v421.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // PropToField copy from the v421 record; members it cannot match keep ret's
            // constructor values.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v421.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps only the Delete edit flag from the v421 enum to the v30B enum.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Holder for the group entries built below, one per v421 group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v421.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Each v421 group contributes its Enable and ReferGroupNo to a new v30B entry.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// v511s to v30B
        /// </summary>
        /// <param name="v511sUserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v511sToV30B(v511s.Device.UserAuth.CUserInfoCollection v511sUserList)
        {
            // Converts a v511s list into a new v30B list of the same length and order.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v511s.Device.UserAuth.CUserInfo v511sUser in v511sUserList)
            {
                // The v511s single-record overload does the per-user work.
                v30BUserList.Add(v511sToV30B(v511sUser));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v511s CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v511sToV30B(v511s.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // PropToField reflection copy from the v511s record into ret.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v511s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // The v511s Delete flag is restated as the v30B Delete flag; other values are left
                // alone.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            
            // The loop below requires source.AuthUserSetting and every object under it on the
            // ReferGroupList path to be non-null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v511s.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // New entries follow the v511s group order; an empty v511s list adds none.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// v512s to v30B
        /// </summary>
        /// <param name="V512sUserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection V512sToV30B(v512s.Device.UserAuth.CUserInfoCollection V512sUserList)
        {
            // Converts a v512s list into a new v30B list; each element maps to exactly one output
            // user.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v512s.Device.UserAuth.CUserInfo v512sUser in V512sUserList)
            {
                // Calls the single-record V512sToV30B for each v512s user.
                v30BUserList.Add(V512sToV30B(v512sUser));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v512s CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo V512sToV30B(v512s.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // Reflection copy with PropToField, as for the other v5-series converters above it.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v512s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // A v512s user flagged Delete is flagged Delete on the v30B side too.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            
            // Group holder reused; the objects it refers to are never shared between entries.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v512s.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Adds the group built from one v512s entry's Enable and ReferGroupNo.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// v422 to v30B
        /// </summary>
        /// <param name="v422UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection v422ToV30B(v422.Device.UserAuth.CUserInfoCollection v422UserList)
        {
            // One v30B user per v422 user, in enumeration order.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v422.Device.UserAuth.CUserInfo v422User in v422UserList)
            {
                // Each element is converted by the v422 single-record overload.
                v30BUserList.Add(v422ToV30B(v422User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v422 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo v422ToV30B(v422.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // PropToField reflection copy from the v422 record.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v422.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Delete is matched on the v422 enum and set on the v30B enum; no other flag is
                // mapped.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for v422; throws if any link of the ReferGroupList path is null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v422.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Carries each v422 group's Enable and ReferGroupNo into a new v30B entry.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// v50 to v30B
        /// </summary>
        /// <param name="V50UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection V50ToV30B(v50.Device.UserAuth.CUserInfoCollection V50UserList)
        {
            // Converts a v50 list; an empty list returns an empty collection and a null list
            // throws on enumeration.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v50.Device.UserAuth.CUserInfo v50User in V50UserList)
            {
                // Each v50 user goes through V50ToV30B, so all elements get identical treatment.
                v30BUserList.Add(V50ToV30B(v50User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v50 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo V50ToV30B(v50.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // PropToField reflection copy from the v50 record into ret.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v50.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the v50 Delete flag; for example a user queued for deletion stays queued
                // for deletion after conversion.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Holder for v30B group entries created one per v50 group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v50.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Adds the entry built from Enable and ReferGroupNo, preserving the v50 group
                // order.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// v51 to v30B
        /// </summary>
        /// <param name="V51UserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection V51ToV30B(v51.Device.UserAuth.CUserInfoCollection V51UserList)
        {
            // Converts a v51 list into a new v30B list of the same size.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v51.Device.UserAuth.CUserInfo v51User in V51UserList)
            {
                // Calls V51ToV30B for each v51 user.
                v30BUserList.Add(V51ToV30B(v51User));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v51 CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo V51ToV30B(v51.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // from field to field.
            object destination = ret;
            // PropToField reflection copy from the v51 record.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v51.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // v51 Delete becomes v30B Delete; any other flag stays as copied.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild; every object on the v51 ReferGroupList path must be non-null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v51.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Each v51 group becomes one v30B group with the same Enable and ReferGroupNo.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// v52 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V52ToV30B(v52.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // No collection overload exists for v52 in this class, so a list of v52 users has to
            // be converted one element at a time by the caller. The method is marked
            // CLSCompliant(false), so the compiler does not hold this public signature to CLS
            // rules.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v52.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the v52 Delete flag to the v30B Delete flag by member.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for v52; an empty group list leaves the groups untouched.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v52.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                // Adds one v30B entry per v52 group with its Enable and ReferGroupNo.
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// v521 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V521ToV30B(v521.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // Single-record only, like V52ToV30B; the PropToField copy below fills ret from the
            // v521 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v521.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // v521 Delete is restated as v30B Delete; other flags keep the copied value.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each v521 group yields one new v30B entry carrying Enable and ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v521.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// v515s to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo V515sToV30B(v515s.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // Single-record converter for v515s without a CLSCompliant mark; a PropToField copy
            // fills ret first.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v515s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the v515s Delete flag to v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for v515s; needs the ReferGroupList path on source to be non-null.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v515s.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// v513s to v30B
        /// </summary>
        /// <param name="V513sUserList"></param>
        /// <returns></returns>
        public static CUserInfoCollection V513sToV30B(v513s.Device.UserAuth.CUserInfoCollection V513sUserList)
        {
            // Unlike v515s, v513s has a list overload; it returns a new v30B list with one entry
            // per v513s user.
            CUserInfoCollection v30BUserList = new CUserInfoCollection();
            foreach (v513s.Device.UserAuth.CUserInfo v513sUser in V513sUserList)
            {
                // Each v513s user is converted by the single-record V513sToV30B.
                v30BUserList.Add(V513sToV30B(v513sUser));
            }
            return v30BUserList;

        }

        /// <summary>
        /// v513s CUserInfo to v30B CUserInfo
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        public static CUserInfo V513sToV30B(v513s.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the v513s record into ret.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v513s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // v513s Delete becomes v30B Delete; no other flag is mapped.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per v513s group, in source order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v513s.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// v52111 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo v52111ToV30B(v52111.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField copy from the v52111 record; for this version the copy and the flag
            // mapping are the whole conversion.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v52111.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the v52111 Delete flag to v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            // No refer-group loop runs here, unlike most converters, so ret's ReferGroupList holds
            // only what Transfer and the CUserInfo constructor put there.
            return ret;
        }
        /// <summary>
        /// v5211 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V5211ToV30B(v5211.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField copy from the v5211 record; as with v52111, no group rebuild follows.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v5211.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the v5211 Delete flag to v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            // The groups are not rebuilt for v5211, so ret's ReferGroupList is whatever the copy
            // and the constructor produced.
            return ret;
        }
        /// <summary>
        /// v53 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V53ToV30B(v53.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // Single-record only for v53; the PropToField copy runs before the flag and group
            // steps.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v53.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // v53 Delete becomes v30B Delete by member.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            // Group rebuild for v53; an exception here propagates and no converted user is
            // returned.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v53.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V54 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V54ToV30B(v54.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V54 record into ret.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v54.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps only the V54 Delete flag.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }
            // One v30B group per V54 group, carrying Enable and ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v54.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V55 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V55ToV30B(v55.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V55 record into ret.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v55.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V55 Delete becomes v30B Delete; other flags stay as copied.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V55; requires a non-null ReferGroupList path on source.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v55.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V60 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V60ToV30B(v60.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V60 record into ret.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v60.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V60 Delete flag by member name.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V60 group gives one new v30B group in the same order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v60.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V61 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V61ToV30B(v61.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V61 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v61.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V61 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V61; two source groups produce two entries.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v61.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V62 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V62ToV30B(v62.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V62 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v62.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V62 Delete flag; any other flag keeps the copied value.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per V62 group with its Enable and ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v62.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V63 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V63ToV30B(v63.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V63 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v63.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V63 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V63; an empty group list adds nothing.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v63.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V64 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V64ToV30B(v64.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V64 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v64.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V64 Delete flag by member.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V64 group becomes one v30B group in source order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v64.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V65 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V65ToV30B(v65.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V65 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v65.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V65 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V65; needs non-null objects along the ReferGroupList path.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v65.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V66 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V66ToV30B(v66.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V66 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v66.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V66 Delete flag; other values stay as copied.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per V66 group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v66.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V66s to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V66sToV30B(v66s.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // V66s has its own converter separate from V66, with the same PropToField copy.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v66s.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V66s Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V66s, carrying Enable and ReferGroupNo per entry.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v66s.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V67 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V67ToV30B(v67.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V67 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v67.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V67 Delete flag by member name.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V67 group yields one new v30B group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v67.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V611 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V611ToV30B(v611.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V611 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v611.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V611 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V611, one entry per source group in order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v611.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V612 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V612ToV30B(v612.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V612 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v612.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V612 Delete flag.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per V612 group with its Enable and ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v612.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// v613 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V613ToV30B(v613.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the v613 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v613.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // v613 Delete becomes v30B Delete; other flags stay as copied.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for v613; requires a non-null ReferGroupList path on source.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v613.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V71 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V71ToV30B(v71.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V71 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v71.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V71 Delete flag by member.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V71 group becomes one v30B group in source order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v71.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V70 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V70ToV30B(v70.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V70 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v70.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V70 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V70; an empty list leaves nothing added.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v70.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V74 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V74ToV30B(v74.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // PropToField reflection copy from the V74 record; this is the last converter in file
            // order to use PropToField.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.PropToField);

            // 削除
            if (source.EditFlag == v74.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V74 Delete flag.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per V74 group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v74.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V77 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V77ToV30B(v77.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // From here to the end of the class, Transfer is called with FieldToField instead of
            // PropToField, so members are matched differently from the earlier converters; the
            // edit-flag and group steps that follow are unchanged.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v77.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V77 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V77, done after the FieldToField copy.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v77.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }

        /// <summary>
        /// V79 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V79ToV30B(v79.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V79 record into ret.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v79.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V79 Delete flag by member name.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V79 group yields one v30B group carrying Enable and ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v79.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V711 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V711ToV30B(v711.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V711 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v711.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V711 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V711, one entry per source group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v711.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V716 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V716ToV30B(v716.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V716 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v716.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V716 Delete flag; other flags keep the copied value.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per V716 group in source order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v716.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V719 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V719ToV30B(v719.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V719 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v719.Device.Common.CEnumDefine.EEditFlag.DELETE)
            {
                // The V719 enum names this member DELETE, so the comparison uses that spelling
                // while the target still takes the v30B member Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V719; needs a non-null ReferGroupList path on source.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v719.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V722 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V722ToV30B(v722.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V722 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v722.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V722 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V722 group becomes one v30B group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v722.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V727 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V727ToV30B(v727.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V727 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v727.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V727 Delete flag by member.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V727, carrying Enable and ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v727.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V734 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V734ToV30B(v734.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V734 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v734.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V734 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // One v30B group per V734 group in source order.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v734.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V742 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V742ToV30B(v742.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V742 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v742.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V742 Delete flag; any other value stays as copied.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V742; an empty list adds nothing.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v742.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V745 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V745ToV30B(v745.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V745 record.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v745.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // V745 Delete becomes v30B Delete.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Each V745 group yields one new v30B group.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v745.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
        /// <summary>
        /// V751 to v30B
        /// </summary>
        /// <param name="source"></param>
        /// <returns></returns>
        [CLSCompliant(false)]
        public static CUserInfo V751ToV30B(v751.Device.UserAuth.CUserInfo source)
        {
            // definition for returned object
            CUserInfo ret = new CUserInfo();

            // FieldToField reflection copy from the V751 record, the last converter in the class.
            object destination = ret;
            // Traduire depuis le champ > vers le champ.
            CTransferByReflection.Transfer(source, ref destination, CTransferByReflection.CopyMethod.FieldToField);

            // 削除
            if (source.EditFlag == v751.Device.Common.CEnumDefine.EEditFlag.Delete)
            {
                // Maps the V751 Delete flag by member name.
                ret.EditFlag = v30B.Device.Common.CEnumDefine.EEditFlag.Delete;
            }

            // Group rebuild for V751; each source group adds one entry with its Enable and
            // ReferGroupNo.
            CUserReferLicenceGroup v30BGroup = null;

            // group data
            foreach (v751.Device.UserAuth.Parameter.CUserReferLicenceGroup v30Group in source.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList)
            {
                v30BGroup = new CUserReferLicenceGroup();
                v30BGroup.Enable = v30Group.Enable;
                v30BGroup.ReferGroupNo = v30Group.ReferGroupNo;
                ret.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Add(v30BGroup);
            }

            return ret;
        }
    }
}
