/*
 * Maintains abbreviated-address link flags and user-authentication records on a device, and
 * classifies device models by matching a system OID against pattern tables. Each user-auth method
 * builds an XML request string and sends it through m_Req.Request. It stores the raw reply in
 * m_Response, logs both sides, and on a non-ACK reply parses the fault into m_Fault. The read
 * method pages users into DeviceDataB02's UserCollection; the update method looks passwords up in
 * that same collection, so it relies on the read having filled it. The write and delete methods
 * walk DeviceData's UserCollection, act on entries by EditFlag, stop at the first failed reply,
 * and report their success count through a ref parameter assigned in finally. The model checks
 * return true on the first anchored regex match; IsCitrineS also records its result in
 * m_IsCitrineS, which IsCitrineSMachine returns.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using System.Text.RegularExpressions;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        //================================================================================================================
        // 短縮宛先のTSI振り分け・転送先との連携情報を更新する。
        //================================================================================================================
        public bool UpdateAbbrTsiForwardLinkInfoMaintenanceVLAN()
        {
            CTsi TsiWork = null;
            CForwarding ForwardingWork = null;
            CAbbr AbbrWork = null;

            try
            {
                // The TSI and fax forwarding settings are fetched once and reused for every entry
                // in the VLAN abbreviated collection.
                TsiWork = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi;
                ForwardingWork = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.Forwarding;

                for (int i = 0; i < m_Device.DeviceDataB02.Address.AbbrCollectionVLAN.Count; i++)
                {
                    // The shifted number is applied to the object returned by Copy(), while the
                    // link flags below are written through the collection indexer at index i.
                    AbbrWork = m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i].Copy();
                    // Convert.ToInt32 throws FormatException on non-numeric text, and the outer
                    // catch then ends the whole method with false. For example, entry 5 is looked
                    // up as 2005 in the TSI and forwarding settings.
                    AbbrWork.AbbrNo = (System.Convert.ToInt32(AbbrWork.AbbrNo) + 2000).ToString();   // 2000番御滝AbbrNoは特殊属性転送先

                    // Only entries whose EditFlag is NONE are examined; entries flagged for
                    // insert, update or delete keep their link flags as they are.
                    if (AbbrWork.EditFlag == CEnumDefine.EEditFlag.NONE)
                    {
                        // The primary TSI table is checked first. TsiConfiguration2 is consulted
                        // only when the primary table has no link and its Enable value,
                        // upper-cased, equals "ON", so "on" and "On" also qualify.
                        if (TsiWork.IsLinkedToAbbr(AbbrWork.AbbrNo))
                        {
                            // The flag is only ever set to true here; an entry with no link is not
                            // written to, so a true value from earlier stays.
                            m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i].IsLinkedToTsi = true;
                        }
                        else if (TsiWork.TsiConfiguration2.Enable.ToUpper().Equals("ON"))
                        {
                            if (TsiWork.TsiConfiguration2.IsLinkedToAbbr(AbbrWork.AbbrNo))
                            {
                                m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i].IsLinkedToTsi = true;
                            }
                        }

                        // The forwarding check runs regardless of the TSI outcome, so one entry
                        // can end up with both IsLinkedToTsi and IsLinkedToForward set.
                        if (ForwardingWork.IsLinkedToAbbr(AbbrWork.AbbrNo))
                        {
                            m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i].IsLinkedToForward = true;
                        }
                    }
                }
                // Reached once every entry has been visited.
                return true;
            }
            catch (System.Exception eEx)
            {
                // Any exception, such as a null settings object, returns false; flags already set
                // on earlier entries are not rolled back.
                return false;
            }
        }

        //========================================================================================
        // ＵＰＤＡＴＥ、ＤＥＬＥＴＥ ユーザー認証設定一括登録／削除むけのAPIが有るか判別する
        //========================================================================================
        protected bool isSupportUserBulkMaintenance()
        {
            // The four accepted values are compared with string.Equals, which is ordinal and
            // case-sensitive, so "device" or "server" in lower case would fall through to false.
            string sAuthType = m_Device.DeviceDataB02.Authentication.AuthSettingVLAN.AuthMode.AuthType;

            if (sAuthType.Equals("Device")) return true;   // ローカル認証
            if (sAuthType.Equals("Server")) return true;   // サーバー認証
            if (sAuthType.Equals("DeviceAndServer")) return true;   // ローカルサーバー認証
            if (sAuthType.Equals("DeviceAndExtServer")) return true;   // 外部サーバー・ローカル認証

            // 以下は 不可なので、ユーザー認証設定一括登録／削除むけは 未実施が返る事となる
            return false;
        }

        //========================================================================================
        // ＵＰＤＡＴＥ、ＤＥＬＥＴＥ向けに ユーザー認証設定を参照します。
        //========================================================================================
        public bool GetUserAuthSettingBulkMaintenanceVLAN()
        {
            // An unsupported auth mode counts as success with nothing requested, so the caller
            // carries on without any user data loaded.
            if (!isSupportUserBulkMaintenance())
            {
                return true;
            }

            string sResponse = null;
            string sRequest;
            int iTimeOut = 0;
            int iTmpCount = 1000;
            // The page size is used both as the Length of each request and as the threshold that
            // detects the last page.
            int iPackageCount = CERT_IN_HDD;
            int iPackageStart = 0;
            bool bPackageEnable = false;
            try
            {
                // The start offset is raised by 30000 only for DeviceAndExtServer, and only when
                // IsOverVersionCommon(6, 0) is false or IsOverVersionCommon(51, 0) is true. Both
                // version calls are evaluated because of the single |, but the result is the same
                // as with ||.
                if (("DeviceAndExtServer".Equals(m_Device.DeviceDataB02.Authentication.AuthSettingVLAN.AuthMode.AuthType) && (!IsOverVersionCommon(6, 0) | IsOverVersionCommon(51, 0))))
                {
                    iPackageStart = 30000;
                }
                // bPackageEnable is true only in the range where IsOverVersionCommon(7, 19) holds
                // and IsOverVersionCommon(51, 0) does not; it is passed on to SetUserList.
                if (IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0))
                {
                    bPackageEnable = true;
                }

                // At most PACKAGEDATA_COUNT pages are requested. The Start of page iLoop is (iLoop
                // - 1) * pageSize + 1 + offset. With a page size of 100 and no offset, page 3
                // starts at 201; with the 30000 offset, page 1 starts at 30001.
                for (int iLoop = 1; iLoop <= PACKAGEDATA_COUNT; iLoop++)
                {
                    sRequest = String.Format(
                        "<AppReqGetUserAuthSetting>"
                        + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>"
                        + "<UserListCondition>"
                        + "<UserType>User</UserType>"
                        + "<ObtainCondition>"
                        + "<Type>OffsetList</Type>"
                        + "<OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange>"
                        + "</ObtainCondition>"
                        + "<BackUp>true</BackUp>"
                        + "<BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>"
                        + "</UserListCondition>"
                        + "<NetworkType>{3}</NetworkType>"
                        + "</AppReqGetUserAuthSetting>"
                        , m_AuthKey
                        , (((iLoop - 1) * iPackageCount) + 1 + iPackageStart)
                        , iPackageCount, m_NetworkType
                        );

                    myLogger.XmlLog("GetUserAuthSettingVLAN_In", sRequest);
                    sResponse = m_Req.Request("AppReqGetUserAuthSetting", iTimeOut, iTmpCount, sRequest);
                    // m_Response holds only the latest reply, so after the loop it contains the
                    // last page fetched.
                    m_Response = sResponse;
                    myLogger.XmlLog("GetUserAuthSettingVLAN_Out", sResponse);

                    // On ACK, SetUserList adds the parsed users to DeviceDataB02's UserCollection
                    // and returns how many this page held; IsOverVersionCommon(5, 0) and
                    // bPackageEnable shape how it reads them.
                    if (CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                    {
                        // XMLパース処理の実行
                        int iGotUserCount = CMessageUtility.SetUserList(sResponse, m_MessageNamespace,
                            m_Device.DeviceDataB02.Authentication.UserCollection,
                            IsOverVersionCommon(5, 0), m_AppOption, bPackageEnable);
                        myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "I");

                        // A page shorter than the page size ends paging. If the total is an exact
                        // multiple of the page size, one more request is made and its empty page
                        // of 0 users ends the loop.
                        if (iGotUserCount < iPackageCount) break;
                    }
                    else
                    {
                        // Users added from earlier pages remain in the collection whichever value
                        // is returned below.
                        m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                        myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");
                        // 外部サーバー・ローカルの場合は当該機能のインストールされていない場合の検索も含む
                        if ("DeviceAndExtServer".Equals(m_Device.DeviceDataB02.Authentication.AuthSettingVLAN.AuthMode.AuthType))
                            return true;
                        else
                            return false;
                    }
                }

                // Returned both when a short page ended the loop and when PACKAGEDATA_COUNT pages
                // were all full.
                return true;
            }
            catch (System.Exception ex)
            {
                // The exception goes only to debug output; the caller sees false, with m_Fault and
                // m_Response left as they were last set.
                System.Diagnostics.Debug.WriteLine(ex);
                return false;
            }
        }

        //========================================================================================
        // ＵＰＤＡＴＥ、ＤＥＬＥＴＥ向けに ユーザー認証設定情報＝以下、「ユーザー認証情報」を削除します。
        //========================================================================================
        public bool DeleteUserAuthSettingVLAN(ref int executedCount, double dProgressValue = 0d)
        {
            // -----------------------------------------------------------------------------------
            // ユーザー認証設定を削除
            // -----------------------------------------------------------------------------------
            if (!isSupportUser())
            {
                // This gate returns before the try block, so the finally never runs and the
                // caller's executedCount is left unchanged.
                return true;
            }

            string sResponse = null;
            string sRequest;
            int iTimeOut = 0;
            int iTmpCount = 1000;
            CUserInfo UserInfoWork;

            // Successful deletions are counted here and copied to executedCount in finally, so
            // partial progress is reported even after a failure or exception.
            int iExecutedCount = 0;
            try
            {
                // The loop walks DeviceData's collection, the edited working set, not the
                // DeviceDataB02 list filled by the read method.
                for (int i = 0; i < m_Device.DeviceData.Authentication.UserCollection.Count; i++) // 件数分ループ
                {
                    UserInfoWork = m_Device.DeviceData.Authentication.UserCollection[i];     // ユーザー認証設定情報インスタンスを取得

                    if (UserInfoWork.EditFlag == CEnumDefine.EEditFlag.DELETE)    // 編集フラグチェック
                    {
                        // Progress advances before the request is sent, so a user whose delete
                        // fails has still moved the bar. With the default step of 0 the event is
                        // still raised, at an unchanged value.
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // One request is sent per user: AllItem is false and AuthNo names the
                        // single record to remove.
                        sRequest = String.Format(
                            "<AppReqDeleteUserAuthSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>"
                            + "<LockKey>{1}</LockKey>"
                            + "<AllItem>false</AllItem>"
                            + "<AuthNo>{2}</AuthNo>"
                            + "<NetworkType>{3}</NetworkType>"
                            + "</AppReqDeleteUserAuthSetting>", m_AuthKey, m_LockKey, UserInfoWork.AuthUserSetting.AuthNo, m_NetworkType);  // 2014/06/19 m_NetworkType追加

                        myLogger.XmlLog("DeleteUserAuthSetting_In", sRequest);
                        sResponse = m_Req.Request("AppReqDeleteUserAuthSetting", iTimeOut, iTmpCount, sRequest);
                        m_Response = sResponse;
                        myLogger.XmlLog("DeleteUserAuthSetting_Out", sResponse);

                        // Only an ACK counts. The first non-ACK reply returns false, so the users
                        // after it are not attempted, while deletions already done stay done.
                        if (CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                        {
                            iExecutedCount++;

                            myLogger.UserLog(string.Format(GetMessageResource("DeleteUser"), UserInfoWork.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);

                            myLogger.UserLog(string.Format(GetMessageResource("DeleteUser"), UserInfoWork.AuthUserSetting.UserName), "E");
                            return false;
                        }

                    }
                }
            }
            catch (System.Exception ex)
            {
                System.Diagnostics.Debug.WriteLine(ex);
                return false;
            }
            finally
            {
                //ユーザー認証設定削除完了数記録セット()
                executedCount = iExecutedCount;
            }

            // Reached when every DELETE-flagged user succeeded, or when none were flagged, in
            // which case the count is 0.
            return true;
        }

        //========================================================================================
        // ＵＰＤＡＴＥ向け、ユーザー認証設定を登録します。
        //========================================================================================
        public bool WriteUserAuthSettingForUpdateVLAN(ref int executedCount, double dProgressValue = 0d)
        {
            // As in the delete method, this early return leaves executedCount untouched because it
            // sits outside the try/finally.
            if (!isSupportUser())
            {
                return true;
            }

            string sResponse = null;
            string sRequest;
            int iTimeOut = 0;
            int iTmpCount = 1000;
            // Auto false and OverWrite true go into CreateCondition; the append method sends the
            // reverse pair.
            bool bAuto = false;
            bool bOverWrite = true;
            CUserInfo UserInfoWork;
            string sUserInfoXml;

            int iExecutedCount = 0;
            // TrackName情報をClearする場合のチェックで使用する
            CTrackInfo TrackInfoWork;
            // This is reloaded from the device's IsTrackWithAuthentication at the top of every
            // iteration, so turning it off for one user does not carry over to the next.
            bool bEditTrackWithAuth = false;
            // OapVersionに設定されているVersionの判定設定で使用する
            bool bEditValidLinkFunc = false;

            try
            {
                for (int i = 0; i < m_Device.DeviceData.Authentication.UserCollection.Count; i++) // 件数分ループ
                {
                    // TrackName情報をClearする場合のチェックで使用する
                    bEditTrackWithAuth = m_Device.DeviceDataB02.Authentication.AuthSetting.IsTrackWithAuthentication;

                    UserInfoWork = m_Device.DeviceData.Authentication.UserCollection[i];     // ユーザー認証設定情報インスタンスを取得

                    if (UserInfoWork.EditFlag == CEnumDefine.EEditFlag.UPDATE)    // 編集フラグチェック
                    {
                        // A user rejected by isSupportedLatin is skipped before progress advances
                        // and is not counted; m_DispWarning lets the caller know that some users
                        // were left out.
                        if (!isSupportedLatin(UserInfoWork))
                        {
                            m_DispWarning = true;
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAuth"), UserInfoWork.AuthUserSetting.UserName), "I");
                            continue;
                        }
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // 追加 2006/01/26 --> 同一機を操作する場合にパスワード情報の変更・削除を要因とする登録エラーを回避する
                        int iAuthorNo;
                        // When AuthNo parses as an integer, the matching record in DeviceDataB02's
                        // collection is looked up. If its password equals the edited one, Password
                        // is set to null before the message is built, so an unchanged password is
                        // not resent. A non-numeric AuthNo or a missing record leaves Password as
                        // it is.
                        if (int.TryParse(UserInfoWork.AuthUserSetting.AuthNo, out iAuthorNo))
                        {
                            CUserInfo WorkUserInfo = m_Device.DeviceDataB02.Authentication.UserCollection.ItemByAuthNo(iAuthorNo);
                            if (WorkUserInfo != null && WorkUserInfo.AuthUserSetting.Password.Equals(UserInfoWork.AuthUserSetting.Password))
                            {
                                UserInfoWork.AuthUserSetting.Password = null;
                            }
                        }
                        // 追加ここまで <--
						
						// 追加修正(2007/10/10)：存在しないTrack指定が要因とするバックアップデータへの適応時の問題解消
                        if(UserInfoWork.AuthUserSetting.TrackName == null || UserInfoWork.AuthUserSetting.TrackName.Length == 0)
                        {
                            bEditTrackWithAuth = false;
                        }
                        else
                        {
                            TrackInfoWork = m_Device.DeviceDataB02.Authentication.TrackCollection.ItemByTrackName(UserInfoWork.AuthUserSetting.TrackName);
                            if (bEditTrackWithAuth && (TrackInfoWork == null))
                            {
                                bEditTrackWithAuth = false;
                            }
                        }
                        // 追加修正ここまで
						
                        // OapVersionに設定されているVersionの判定設定を実施する
                        if (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major < 4)
                        {
                            // Oldな v1.1 環境の判定を行う
                            bEditValidLinkFunc = true;
                        }
                        else if ((((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major == 4) && (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Minor < 2))
                        {
                            // Oldな v4.1 環境の判定を行う
                            bEditValidLinkFunc = true;
                        }

                        // OapVersionに設定されているVersionの判定設定により、属性を再設定する
                        if(bEditValidLinkFunc &&
                            UserInfoWork.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                        {
                            // Ver1.1、v4.1環境の判定にてFaxOnlyでは登録できないため「Off」扱いとして登録する
                            UserInfoWork.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                        }
                        // Outside the range where IsOverVersionCommon(7, 19) is true and
                        // IsOverVersionCommon(51, 0) is false, the admin type is collapsed into
                        // the single IsAdmin flag and the AdminEx fields are cleared. Inside that
                        // range, one of the two forms is cleared, depending on IsEditAdminType.
                        if (!IsOverVersionCommon(7, 19) || IsOverVersionCommon(51, 0))
                        {
                            if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                            {
                                // AdminAll always yields IsAdmin true. AdminIndividual yields true
                                // only when the Authentication, Security and Network detail modes
                                // are all on, so AdminIndividual with Security off becomes false.
                                // Any other value yields false.
                                if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.Equals((object)"AdminAll"))
                                {
                                    UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                }
                                else if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.Equals((object)"AdminIndividual"))
                                {
                                    if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication &&
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity &&
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                                    {
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                    }
                                    else
                                    {
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                    }
                                }
                                else
                                {
                                    UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                }
                            }
                            // These AdminEx fields are nulled whether or not IsEditAdminType was
                            // set, so in this version range only the IsAdmin form is left on the
                            // setting.
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                        }
                        else
                        {
                            // When IsEditAdminType is set, the plain Admin value is dropped and
                            // AdminEx is kept; otherwise AdminEx is dropped and Admin is kept.
                            if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                            {
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.Admin = null;
                            }
                            else
                            {
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                            }
                        }

                        // ユーザー認証設定登録用XMLを作成
                        sUserInfoXml = CMessageUtility.GetAuthUserSettingMessage(UserInfoWork.AuthUserSetting, m_MessageNamespace, (bEditTrackWithAuth));

                        // リクエストXML作成
                        sRequest =
                                    "<AppReqSetUserAuthSetting>"
                                        + "<OperatorInfo>"
                                            + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                                        + "</OperatorInfo>"
                                        + "<CreateCondition>"
                                            + "<Auto>" + bAuto.ToString().ToLower() + "</Auto>"
                                            + "<OverWrite>" + bOverWrite.ToString().ToLower() + "</OverWrite>"
                                        + "</CreateCondition>"
                                    + "<LockKey>" + m_LockKey + "</LockKey>"
                                    + sUserInfoXml
                                    + "<NetworkType>"+ m_NetworkType +"</NetworkType>"     // 2013/10/10
                                    + "</AppReqSetUserAuthSetting>";

                        myLogger.XmlLog("WriteUserAuthSettingForUpdate_In", sRequest);
                        // The same operation name, AppReqSetUserAuthSetting, is used for update
                        // and append; the two differ only in the CreateCondition values and in how
                        // AuthNo is handled.
                        sResponse = m_Req.Request("AppReqSetUserAuthSetting", iTimeOut, iTmpCount, sRequest);
                        m_Response = sResponse;
                        myLogger.XmlLog("WriteUserAuthSettingForUpdate_Out", sResponse);

                        //+++ 修正(2009/03/05)：登録結果の考慮：ロジック修正
                        if (CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                        {
                            iExecutedCount++;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting"), UserInfoWork.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            //登録エラー時にバッチ動作を継続させるためExceptionをTryCatchでくくり

                            try
                            {
                                // Fault parsing gets its own try/catch so that a reply which
                                // cannot be parsed still reaches the error log and the false
                                // return below, instead of the outer catch.
                                m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                            }
                            catch (System.Exception ex)
                            {
                                System.Diagnostics.Debug.WriteLine(ex);
                            }
                            string sUserName = "";
                            // ErrorDetails fills the {1} slot appended after the resource text,
                            // while {0} is the user name; a null m_Fault leaves the parentheses
                            // empty.
                            if (m_Fault != null)
                            {
                                sUserName = m_Fault.detail.Result.ErrorDetails;
                            }
                            myLogger.UserLog(
                                string.Format(GetMessageResource("RegistUserAuthSetting") + "({1})", UserInfoWork.AuthUserSetting.UserName, sUserName), "E");
                            // The first rejected user ends the batch; users later in the
                            // collection are not sent.
                            return false;
                        }
                        //--- 修正(2009/03/05) ここまで
                    }
                }
                // Reached when every UPDATE-flagged user was either sent successfully or skipped
                // by the Latin check.
                return true;
            }
            catch (System.Exception ex)
            {
                System.Diagnostics.Debug.WriteLine(ex);
                return false;
            }
            finally
            {
                //ユーザー認証設定登録完了数記録セット()
                executedCount = iExecutedCount;
            }
        }

        //========================================================================================
        // ＡＰＰＥＮＤ向け、ユーザー認証設定を登録します。
        //========================================================================================
        public bool WriteUserAuthSettingForAppendVLAN(ref int executedCount, double dProgressValue = 0d)
        {
            if (!isSupportUser())
            {
                return true;
            }

            string sResponse = null;
            string sRequest;
            int iTimeOut = 0;
            int iTmpCount = 1000;
            // Auto true and OverWrite false are the reverse of the update method's CreateCondition
            // pair.
            bool bAuto = true;
            bool bOverWrite = false;
            CUserInfo UserInfoWork;
            string sUserInfoXml;

            int iExecutedCount = 0;
            // TrackName情報をClearする場合のチェックで使用する
            CTrackInfo TrackInfoWork;
            bool bEditTrackWithAuth = false;
            // OapVersionに設定されているVersionの判定設定で使用する
            bool bEditValidLinkFunc = false;

            try
            {
                for (int i = 0; i < m_Device.DeviceData.Authentication.UserCollection.Count; i++) // 件数分ループ
                {
                    // TrackName情報をClearする場合のチェックで使用する
                    bEditTrackWithAuth = m_Device.DeviceDataB02.Authentication.AuthSetting.IsTrackWithAuthentication;
                    UserInfoWork = m_Device.DeviceData.Authentication.UserCollection[i];     // ユーザー認証設定情報インスタンスを取得

                    if (UserInfoWork.EditFlag == CEnumDefine.EEditFlag.INSERT)    // 編集フラグチェック
                    {
                        // As in the update path, a user rejected here is skipped without progress
                        // or count, and m_DispWarning is raised.
                        if (!isSupportedLatin(UserInfoWork))
                        {
                            m_DispWarning = true;
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAuth"), UserInfoWork.AuthUserSetting.UserName), "I");
                            continue;
                        }
                        m_ProgressValue += dProgressValue;
                        RaiseProgressEvent(m_ProgressValue);

                        // +++ 修正(2009/03/05)：OfflineRecordのAuthNo情報を付与
                        UserInfoWork.AuthUserSetting.AuthNo = "0";
                        // --- 修正 ここまで
						
                        // 追加修正(2007/10/10)：存在しないTrack指定が要因とするバックアップデータの適応時の問題解消
                        if(UserInfoWork.AuthUserSetting.TrackName == null || UserInfoWork.AuthUserSetting.TrackName.Length == 0)
                        {
                            bEditTrackWithAuth = false;
                        }
                        else
                        {
                            TrackInfoWork = m_Device.DeviceDataB02.Authentication.TrackCollection.ItemByTrackName(UserInfoWork.AuthUserSetting.TrackName);
                            if (bEditTrackWithAuth && (TrackInfoWork == null))
                            {
                                bEditTrackWithAuth = false;
                            }
                            else if (m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.IsUserSelect())
                            {
                                UserInfoWork.AuthUserSetting.IsSynchronizedTrack = true;
                            }
                        }
                        // 追加修正ここまで
						
                        // OapVersionに設定されているVersionの判定設定を実施する
                        if (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major < 4)
                        {
                            // Oldな v1.1 環境の判定を行う
                            bEditValidLinkFunc = true;
                        }
                        else if ((((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major == 4) && (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Minor < 2))
                        {
                            // Oldな v4.1 環境の判定を行う
                            bEditValidLinkFunc = true;
                        }

                        // OapVersionに設定されているVersionの判定設定により、属性を再設定する
                        if(bEditValidLinkFunc &&
                            UserInfoWork.AuthUserSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
                        {
                            // Ver1.1、v4.1環境の判定にてFaxOnlyでは登録できないため「Off」扱いとして登録する
                            UserInfoWork.AuthUserSetting.FunctionLimit.EnableAddressManualInput = "Off";
                        }
                        // The admin-type handling that follows matches the update method: the
                        // version range decides whether AdminEx or Admin is cleared.
                        if (!IsOverVersionCommon(7, 19) || IsOverVersionCommon(51, 0))
                        {
                            if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                            {
                                if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.Equals((object)"AdminAll"))
                                {
                                    UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                }
                                else if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.Equals((object)"AdminIndividual"))
                                {
                                    if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsAuthentication &&
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsSecurity &&
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.IsNetwork)
                                    {
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = true;
                                    }
                                    else
                                    {
                                        UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                    }
                                }
                                else
                                {
                                    UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsAdmin = false;
                                }
                            }
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                            UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                        }
                        else
                        {
                            if (UserInfoWork.AuthUserSetting.EmpowermentAuthority.IsEditAdminType)
                            {
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.Admin = null;
                            }
                            else
                            {
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.AdminType = null;
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Security = null;
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Network = null;
                                UserInfoWork.AuthUserSetting.EmpowermentAuthority.AdminEx.DetailMode.Authentication = null;
                            }
                        }
                        // ユーザー認証設定登録用XMLを作成
                        sUserInfoXml = CMessageUtility.GetAuthUserSettingMessage(UserInfoWork.AuthUserSetting, m_MessageNamespace, (bEditTrackWithAuth));

                        // リクエストXML作成
                        sRequest =
                                    "<AppReqSetUserAuthSetting>"
                                        + "<OperatorInfo>"
                                            + "<AuthKey>" + m_AuthKey + "</AuthKey>"
                                        + "</OperatorInfo>"
                                        + "<CreateCondition>"
                                            + "<Auto>" + bAuto.ToString().ToLower() + "</Auto>"
                                            + "<OverWrite>" + bOverWrite.ToString().ToLower() + "</OverWrite>"
                                        + "</CreateCondition>"
                                    + "<LockKey>" + m_LockKey + "</LockKey>"
                                    + sUserInfoXml
                                    + "<NetworkType>"+ m_NetworkType +"</NetworkType>"     // 2013/10/10
                                    + "</AppReqSetUserAuthSetting>";

                        myLogger.XmlLog("WriteUserAuthSettingForAppend_In", sRequest);
                        sResponse = m_Req.Request("AppReqSetUserAuthSetting", iTimeOut, iTmpCount, sRequest);
                        m_Response = sResponse;
                        myLogger.XmlLog("WriteUserAuthSettingForAppend_Out", sResponse);

                        //+++ 修正(2009/03/05)：登録結果の考慮＆OfflineRecordのAuthNo情報を付与：ロジック修正
                        if (CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                        {
                            // The AuthNo from the reply overwrites the "0" sent, so code that
                            // later reads AuthNo from this entry, as DeleteUserAuthDataVLAN does,
                            // addresses the number the device assigned.
                            UserInfoWork.AuthUserSetting.AuthNo = CMessageUtility.GetAuthNo(sResponse, m_MessageNamespace);

                            iExecutedCount++;
                            myLogger.UserLog(string.Format(GetMessageResource("RegistUserAuthSetting"), UserInfoWork.AuthUserSetting.UserName), "I");
                        }
                        else
                        {
                            //登録エラー時にバッチ動作を継続させるためExceptionをTryCatchでくくり

                            try
                            {
                                m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                            }
                            catch (System.Exception ex)
                            {
                                System.Diagnostics.Debug.WriteLine(ex);
                            }
                            string sUserName = "";
                            if (m_Fault != null)
                            {
                                sUserName = m_Fault.detail.Result.ErrorDetails;
                            }
                            myLogger.UserLog(
                                string.Format(GetMessageResource("RegistUserAuthSetting") + "({1})", UserInfoWork.AuthUserSetting.UserName, sUserName), "E");
                            // The first rejected user ends the batch with false; users registered
                            // before it keep the AuthNo values set from their replies.
                            return false;
                        }
                        //--- 修正(2009/03/05) ここまで
                    }
                }
                return true;
            }
            catch (System.Exception ex)
            {
                System.Diagnostics.Debug.WriteLine(ex);

                return false;
            }
            finally
            {
                //ユーザー認証設定登録完了数記録セット()
                executedCount = iExecutedCount;
            }
        }

        //========================================================================================
        // ＵＰＤＡＴＥ、ＤＥＬＥＴＥ、ＡＰＰＥＮＤ向けにユーザー認証情報を削除します。
        //========================================================================================
        public bool DeleteUserAuthDataVLAN(CAppOption.BioOptionEnum bioAuthDataArea, ref int executedCount, double dProgressValue = 0d)
        {
            // Both the user and the auth-device gates must pass; either failing returns true
            // before the try, leaving executedCount unchanged.
            if (!isSupportUser()) { return true; }
            if (!isSupportAuthDevice()) { return true; }

            // 使用デバイスIDを取得します。
            CAuthDeviceSetting.AuthDataTypeEnum enumAuthDataArea = GetAuthDataType();

            string sResponse = null;
            string sRequest = null;
            int iTmpTimeout = 0;
            int iTmpCount = 1000;
            CUserInfo UserInfoWork;
            string strDeviceAuthMethod;

            int iExecutedCount = 0;
            try
            {
                for (int i = 0; i < m_Device.DeviceData.Authentication.UserCollection.Count; i++) // 件数分ループ
                {
                    UserInfoWork = m_Device.DeviceData.Authentication.UserCollection[i];     // ユーザー認証設定情報インスタンスを取得

                    //ユーザー認証設定が削除されるものとUpdate時のみ実行
                    if (UserInfoWork.EditFlag != CEnumDefine.EEditFlag.DELETE
                        && UserInfoWork.UserAuthData.EditFlag == CEnumDefine.EEditFlag.DELETE)
                    {
                        //Register(CardID/FPData)が「NoExit」の場合処理をスキップ
                        if (!UserInfoWork.AuthUserSetting.BiometricAuthData.Equals("NoExist")
                            || !UserInfoWork.AuthUserSetting.CardAuthData.Equals("NoExist"))
                        {
                            strDeviceAuthMethod = "";
                            // PhysicalArea1 maps to BiometricAuth; PhysicalArea2, PhysicalArea3
                            // and each listed card type map to CardAuth. Any other value leaves
                            // the string empty, and no request is sent for it.
                            switch (enumAuthDataArea)
                            {
                                case CAuthDeviceSetting.AuthDataTypeEnum.PhysicalArea1:
                                    strDeviceAuthMethod = "BiometricAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.PhysicalArea2:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Felica:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Mifare:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.EM:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HIDiCLASS:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HIDProx:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HIDFormatAutoDetect:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HIDEngine:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HIDSEOS:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.HIDMobile:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.MifarePrimaryBlock:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.PhysicalArea3:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                case CAuthDeviceSetting.AuthDataTypeEnum.Legic:
                                    strDeviceAuthMethod = "CardAuth";
                                    break;
                                default:
                                    break;
                            }

                            //外部から受け取った生体認証データエリア指定に従って生体認証データの削除情報を持っているかどうか判定する
                            string strAuthDataArea = "";
                            // From protocol major version 5, an AuthDataArea element is added:
                            // SecondArea only when the caller passed use_auth_area_2nd, FirstArea
                            // for any other option. Below 5 the {4} slot stays empty.
                            if (((DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion).Major >= 5)
                            {
                                if (bioAuthDataArea == CAppOption.BioOptionEnum.use_auth_area_2nd)
                                {
                                    strAuthDataArea = "<AuthDataArea>SecondArea</AuthDataArea>";
                                }
                                else
                                {
                                    strAuthDataArea = "<AuthDataArea>FirstArea</AuthDataArea>";
                                }
                            }

                            //生体認証データの削除情報を持っている場合のみ、ユーザー認証情報を削除
                            if (!strDeviceAuthMethod.Equals(""))
                            {
                                sRequest =
                                    String.Format(
                                    "<AppReqDeleteUserAuthData>"
                                        + "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>"
                                        + "<LockKey>{1}</LockKey>"
                                        + "<AuthNo>{2}</AuthNo>"
                                        + "<DeviceAuthMethod>{3}</DeviceAuthMethod>"
                                        + "{4}<NetworkType>{5}</NetworkType></AppReqDeleteUserAuthData>"
                                        , m_AuthKey
                                        , m_LockKey
                                        , UserInfoWork.AuthUserSetting.AuthNo
                                        , strDeviceAuthMethod
                                        , strAuthDataArea
                                        , m_NetworkType
                                        );

                                myLogger.XmlLog("DeleteUserAuthData_In", sRequest);
                                sResponse = m_Req.Request("AppReqDeleteUserAuthData", iTmpTimeout, iTmpCount, sRequest);
                                m_Response = sResponse;
                                myLogger.XmlLog("DeleteUserAuthData_Out", sResponse);

                                //削除成功時のみ指定件数にカウント
                                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace))
                                {
                                    iExecutedCount++;
                                    myLogger.UserLog(string.Format(GetMessageResource("DeleteUserAuthData") + "({0})", UserInfoWork.AuthUserSetting.UserName), "I");
                                }
                                else
                                {
                                    //ユーザー認証データ削除エラー時にバッチ動作を継続させるためExceptionをTryCatchでくくり
                                    try
                                    {
                                        // The nested try keeps a fault-parsing exception from
                                        // skipping the error log that follows.
                                        m_Fault = CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                                    }
                                    catch (System.Exception ex)
                                    {
                                        System.Diagnostics.Debug.WriteLine(ex);
                                    }
                                    string sUserName = "";
                                    if (m_Fault != null)
                                    {
                                        sUserName = m_Fault.detail.Result.ErrorDetails;
                                    }
                                    // The log line appends the user name and the fault's
                                    // ErrorDetails; a null m_Fault leaves the text after the colon
                                    // empty.
                                    myLogger.UserLog(string.Format(GetMessageResource("DeleteUserAuthData") + "({0}:{1})", UserInfoWork.AuthUserSetting.UserName, sUserName), "E");
                                    // The first rejected deletion ends the batch with false; users
                                    // after it keep their auth data.
                                    return false;
                                }
                            }
                        }
                    }
                }
                // Reached when every qualifying user's auth data was deleted, or when no user
                // qualified.
                return true;
            }
            catch (System.Exception ex)
            {
                System.Diagnostics.Debug.WriteLine(ex);
                return false;
            }
            finally
            {
                //ユーザー認証設定登録完了数記録セット()
                executedCount = iExecutedCount;
            }
        }

        //バイオ登録のため追加(2007/06/07)：PKI利用状態に対して指紋認証の利用ができないことを表明する。
        protected bool IsPKIModeDev()
        {
            // The result is simply the device's Security.IsPkiMode flag.
            if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)
            {
                return true;
            }
            return false;
        }

        // 対がＭＦＰの型式の判別
        public bool IsCitrineSMachine
        {
            // The value reflects the most recent IsCitrineS call on this instance, since that
            // method writes m_IsCitrineS on every call.
            get { return m_IsCitrineS; }
        }

        /// <summary>
        /// Check for citrine-S (non AIO machine)
        /// </summary>
        public bool IsCitrineS(string strOid)
        {
            bool bRet = false;
            try
            {
                // Each table entry is wrapped in ^ and $, so the whole OID must match, not just a
                // substring. Entries are regex patterns: an entry "1.2.3" matches "1.2.3" but not
                // "1.2.34", and its dots match any character.
                for (int i = 0; i < mySysOidTblIsCitrineS.Length; i++)
                {
                    if (Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrineS[i] + "$"))
                    {
                        bRet = true;
                    }
                    if (bRet)
                    {
                        break;
                    }
                }
                // The generic table is searched only when no entry in the specific table matched.
                if (bRet == false)
                {
                    for (int i = 0; i < mySysOidTblIsCitrineSGeneric.Length; i++)
                    {
                        if (Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrineSGeneric[i] + "$"))
                        {
                            bRet = true;
                        }
                        if (bRet)
                        {
                            break;
                        }
                    }
                }
            }
            catch (System.Exception ex)
            {
                // An exception, such as Regex.IsMatch rejecting a null OID or an invalid pattern,
                // is written to debug output, and bRet keeps the value reached so far.
                System.Diagnostics.Debug.WriteLine(ex);
            }
            // The cached value is written even after an exception, so IsCitrineSMachine then
            // reports that same result.
            this.m_IsCitrineS = bRet;
            return bRet;
        }

        /// <summary>
        /// Check for Citrine-S AIO
        /// </summary>
        public bool IsCitrineSAIO(string strOid)
        {
            bool bRet = false;
            try
            {
                // This uses the same anchored matching against the AIO table; unlike IsCitrineS,
                // it does not update m_IsCitrineS.
                for (int i = 0; i < mySysOidTblIsCitrineSAIO.Length; i++)
                {
                    if (Regex.IsMatch(strOid, "^" + mySysOidTblIsCitrineSAIO[i] + "$"))
                    {
                        bRet = true;
                    }
                    if (bRet)
                    {
                        break;
                    }
                }
            }
            catch (System.Exception ex)
            {
                // A null OID or an invalid pattern lands here, and the method returns false unless
                // a match was found before the exception.
                System.Diagnostics.Debug.WriteLine(ex);
            }
            return bRet;
        }

        /// <summary>
        /// Check for Zeus5 machine 2nd type
        /// </summary>
        public bool IsZeus5_2nd(string strOid)
        {
            bool bRet = false;
            try
            {
                // This uses the same anchored, first-match-wins search over the Zeus5 second-type
                // table, with no cached state.
                for (int i = 0; i < mySysOidTblIsZeus5_2nd.Length; i++)
                {
                    if (Regex.IsMatch(strOid, "^" + mySysOidTblIsZeus5_2nd[i] + "$"))
                    {
                        bRet = true;
                    }
                    if (bRet)
                    {
                        break;
                    }
                }
            }
            catch (System.Exception ex)
            {
                // The exception is only written to debug output; a match found before it is still
                // returned.
                System.Diagnostics.Debug.WriteLine(ex);
            }
            return bRet;
        }

        /// <summary>
        /// Check for Zeus5 machine 1st type
        /// </summary>
        public bool IsZeus5_1st(string strOid)
        {
            bool bRet = false;
            try
            {
                // This uses the same anchored, first-match-wins search over the Zeus5 first-type
                // table; it is independent of IsZeus5_2nd, so both can return true for one OID if
                // both tables match.
                for (int i = 0; i < mySysOidTblIsZeus5_1st.Length; i++)
                {
                    if (Regex.IsMatch(strOid, "^" + mySysOidTblIsZeus5_1st[i] + "$"))
                    {
                        bRet = true;
                    }
                    if (bRet)
                    {
                        break;
                    }
                }
            }
            catch (System.Exception ex)
            {
                // The exception is only written to debug output; the method returns false unless a
                // match was found first.
                System.Diagnostics.Debug.WriteLine(ex);
            }
            return bRet;
        }
    }
}
