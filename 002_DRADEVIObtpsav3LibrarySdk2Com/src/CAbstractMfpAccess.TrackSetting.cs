/*
 * These methods exchange XML requests with a device through m_Req.Request. They cover five jobs:
 * clearing all user authentication settings, reading department track settings page by page,
 * writing track entries selected by their EditFlag, sending all tracks as one package file, and
 * writing address (Abbr) entries flagged Update. Each method returns true without sending anything
 * when its feature check fails. Otherwise it logs the request and response, keeps the raw response
 * in the shared m_Response, and treats a non-ack reply as failure after storing the parsed fault
 * in m_Fault. The per-entry methods add dProgressValue to the shared m_ProgressValue for each
 * entry they send, and report their number of acknowledged entries through executedCount.
 */
using System;
using System.IO;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    public abstract partial class CAbstractMfpAccess
    {
        /// <summary>
        /// ユーザ認証情報を全消去する
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool DeleteUserAuthSettingAll()
        {
            // An unsupported feature counts as success, and neither m_Response nor m_Fault is
            // changed.
            if (!isSupportUser())
            {
                return true;
            }
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;

            try
            {
                // With AllItem set to true, no entry is named, so the request targets every user
                // authentication entry and carries the current lock key.
                sRequest = string.Format("<AppReqDeleteUserAuthSetting><OperatorInfo>" +
                    "<AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey>" +
                    "<AllItem>true</AllItem></AppReqDeleteUserAuthSetting>",
                    m_AuthKey, m_LockKey);
                
                //--- ログの追記(ユーザ認証情報全消去のリクエストデータ)
                myLogger.XmlLog("DeleteUserAuthSettingAll_In", sRequest);
                
                sResponse = m_Req.Request("AppReqDeleteUserAuthSetting", sOption, sId, sRequest);
                // m_Response is overwritten by every request in this class, so it only holds the
                // reply to the latest call.
                m_Response = sResponse;
                
                myLogger.XmlLog("DeleteUserAuthSettingAll_Out", sResponse);

                // Only an ack reply counts as success; anything else is parsed for a fault below.
                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    myLogger.UserLog(GetMessageResource("DeleteUserAll"), "I");
                }
                else
                {
                    //--- レスポンス受信時のエラーチェックの退避
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteUserAll"), "E");
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // An exception from the request or from parsing the reply ends in false without a
                // user log, and m_Fault keeps whatever value it had before.
                return false;
            }
        }

        /// <summary>
        /// 部門管理情報を取得する
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool GetTrackSetting()
        {
            if (!isSupportTrack())
            {
                return true;
            }
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;

            // This is the page size. Each request asks for this many entries, and a page that
            // comes back full is taken as a sign that more may follow.
            int recvAtOnceCount = 100;

            try
            {
                // The loop requests at most PACKAGEDATA_COUNT pages. Page n starts at offset
                // (n-1)*100+1, so fileId 1 asks for 1..100 and fileId 3 asks for 201..300.
                for (int fileId = 1; fileId <= PACKAGEDATA_COUNT; fileId++)
                {
                    sRequest = string.Format("<AppReqGetTrackSetting><OperatorInfo>" +
                        "<AuthKey>{0}</AuthKey></OperatorInfo><TrackListCondition><TrackType>Private</TrackType>" +
                        "<ObtainCondition><Type>OffsetList</Type><OffsetRange>" +
                        "<Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition>" +
                        "<BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD</BackUpPassword></TrackListCondition></AppReqGetTrackSetting>",
                        m_AuthKey, (fileId - 1) * recvAtOnceCount + 1, recvAtOnceCount);

                    //--- ログの追記(部門管理情報取得のリクエストデータ)
                    myLogger.XmlLog("GetTrackSetting_In", sRequest);

                    sResponse = m_Req.Request("AppReqGetTrackSetting", sOption, sId, sRequest);
                    m_Response = sResponse;

                    myLogger.XmlLog("GetTrackSetting_Out", sResponse);

                    if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                    {

                        // SetTrackList parses the reply into the DeviceDataB02 track collection
                        // and returns the number of entries it read. It gets two flags: whether
                        // the version passes the 5.0 check, and whether the device is monochrome.
                        var count = CMessageUtility.SetTrackList(sResponse, m_MessageNamespace, m_Device.DeviceDataB02.Authentication.TrackCollection,
                            IsOverVersionCommon(5, 0), CVersionConvertUtility.IsMonochrome(m_OapVersion, m_Device.IsZusMnrvMonoMachine));

                        myLogger.UserLog(GetMessageResource("GetTrackSetting"), "I");

                        // A page of 100 or more moves on to the next offset, while a shorter page
                        // ends the loop. For example, 100 entries continues and 37 entries breaks.
                        // If every page up to PACKAGEDATA_COUNT comes back full, the loop simply
                        // ends and still returns true.
                        if(count >= recvAtOnceCount)
                        {
                            continue;
                        }
                        break;
                    }
                    else
                    {
                        //--- レスポンス受信時のエラーチェックの退避
                        m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                        // A rejected page stops the loop at once, and no later pages are
                        // requested.
                        myLogger.UserLog(GetMessageResource("GetTrackSetting"), "E");
                        return false;
                    }
                }
                return true;
            }
            catch (Exception)
            {
                // Unlike the delete methods, this catch writes an error user log before returning
                // false.
                myLogger.UserLog(GetMessageResource("GetTrackSetting"), "E");
                return false;
            }
        }
        
        /// <summary>
        /// 部門管理情報を書き出す（インデックスアップで使用する／単体のみ）
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool WriteTrackSettingForUpdate(ref int executedCount, double dProgressValue = 0)
        {
            if (!isSupportTrack())
            {
                return true;
            }

            // This is read once, before the loop. When it is true, the success and error logs show
            // a mask in place of the track name.
            bool bIsPasswordOnly = isTrackTypePasswordOnly();
            
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;
            // Auto false with OverWrite true is the reverse of WriteTrackSettingForAppend, which
            // sends Auto true, OverWrite false and a TrackID of "0".
            bool sAuto = false;
            bool sOverWrite = true;
            CTrackInfo trackInfo = null;
            string TrackSetting = null;
            int counter = 0;
            CTrackInfo getTrackInfo = null;
            
            try
            {
                // The loop walks the locally edited DeviceData collection. Passwords are compared
                // against the DeviceDataB02 collection, which GetTrackSetting fills through
                // SetTrackList.
                var collection = m_Device.DeviceData.Authentication.TrackCollection;
                for (int i = 0; i < collection.Count; i++)
                {
                    trackInfo = collection[i];

                    // Only entries flagged Update are sent in the update pass. Edit entries go
                    // through WriteTrackSettingForAppend and Delete entries through
                    // DeleteTrackSetting.
                    if (trackInfo.EditFlag != DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update)
                    {
                        continue;
                    }

                    // An entry with unsupported characters is skipped and the warning flag is set.
                    // It adds no progress and is not counted in executedCount.
                    if (!isSupportedLatin(trackInfo))
                    {
                        //--- 警告画面の表示フラグを立てる
                        m_DispWarning = true;

                        //--- ログの追記/警告ログ(非対応文字を含んでおり、データが登録できなかった)
                        myLogger.UserLog(string.Format(GetMessageResource("NotSupportTrack"),
                            trackInfo.TrackSetting.TrackID), "I");

                        continue;
                    }

                    // Progress grows only for entries that pass both filters and are about to be
                    // sent.
                    m_ProgressValue += dProgressValue;
                    RaiseProgressEvent(m_ProgressValue);

                    int data = 0;
                    //同一のパスワードが登録された状態であれば、パスワードを空に上書きし、情報の更新を行わない
                    if (int.TryParse(trackInfo.TrackSetting.TrackID, out data)) {
                        getTrackInfo = m_Device.DeviceDataB02.Authentication.TrackCollection.ItemByTrackID(data);
                        if (getTrackInfo != null)
                        {
                            // When the device already has the same password for this TrackID, the
                            // password is cleared to null before the message is built, so the
                            // request carries no password. This changes the local entry itself,
                            // and the cleared value stays after the call. A null password on
                            // either side is compared without throwing.
                            if (string.Equals(getTrackInfo.TrackSetting.TrackPassword, trackInfo.TrackSetting.TrackPassword))
                            {
                                trackInfo.TrackSetting.TrackPassword = null;
                            }
                        }
                    }
                    
                    // The message is built after the possible password clearing, so a cleared
                    // password does not appear in it.
                    TrackSetting = CMessageUtility.GetTrackSettingMessage(trackInfo.TrackSetting, m_MessageNamespace);

                    sRequest = string.Format("<AppReqSetTrackSetting>" +
                        "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                        "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                        "<LockKey>{3}</LockKey>{4}</AppReqSetTrackSetting>",
                        m_AuthKey, sAuto.ToString().ToLower(), sOverWrite.ToString().ToLower(), m_LockKey, TrackSetting);
                    
                    //--- ログの追記(部門管理情報書込みのリクエストデータ)
                    myLogger.XmlLog("WriteTrackSettingForUpdate_In", sRequest);
                    
                    sResponse = m_Req.Request("AppReqSetTrackSetting", sOption, sId, sRequest);
                    m_Response = sResponse;
                    
                    myLogger.XmlLog("WriteTrackSettingForUpdate_Out", sResponse);

                    // counter counts only acknowledged entries, and that count becomes
                    // executedCount.
                    if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                    {
                        counter += 1;
                        //--- ログの追記(書込み成功)
                        if (bIsPasswordOnly)
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                "********"), "I");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                trackInfo.TrackSetting.TrackName), "I");
                        }
                    }
                    else
                    {
                        // Parsing errors are swallowed so the error log below is still written.
                        // m_Fault is not reset here, so it can still hold a fault from an earlier
                        // call.
                        try {
                            //--- レスポンス受信時のエラーチェックの退避
                            m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                        }
                        catch(System.Exception) { }

                        //--- 失敗時に処理を抜ける
                        if (m_Fault != null)
                        {
                            string erDetail = m_Fault.detail.Result.ErrorDetails;
                        }

                        //--- ログの追記
                        if (bIsPasswordOnly)
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                "********"), "E");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                trackInfo.TrackSetting.TrackName), "E");
                        }
                        // The first rejected entry ends the pass, and later Update entries are not
                        // sent. executedCount then tells how many went through before it.
                        return false;
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // The finally block sets executedCount on every exit, including the exception
                // path.
                executedCount = counter;
            }
        }
        
        /// <summary>
        /// 部門管理情報を書き出す（インデックスアップで使用する）
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool WriteTrackSettingForAppend(ref int executedCount, double dProgressValue = 0)
        {
            if (!isSupportTrack())
            {
                return true;
            }

            bool bIsPasswordOnly = isTrackTypePasswordOnly();
            
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;
            // With Auto true and OverWrite false, existing entries are not replaced. This is the
            // reverse of the update pass.
            bool sAuto = true;
            bool sOverWrite = false;
            CTrackInfo trackInfo = null;
            string TrackSetting = null;
            int counter = 0;

            try
            {
                var collection = m_Device.DeviceData.Authentication.TrackCollection;
                for (int i = 0; i < collection.Count; i++)
                {
                    trackInfo = collection[i];

                    // Only entries flagged Edit are sent here.
                    if (trackInfo.EditFlag != DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit)
                    {
                        continue;
                    }

                    if (!isSupportedLatin(trackInfo))
                    {
                        //--- 警告画面の表示フラグを立てる
                        m_DispWarning = true;
                        //--- ログの追記/警告ログ(非対応文字を含んでおり、データが登録できなかった)
                        if ("Password".Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType))
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportTrack"),
                                trackInfo.TrackSetting.TrackInfo), "I");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportTrack"),
                                trackInfo.TrackSetting.TrackName), "I");
                        }
                        continue;
                    }

                    // Progress grows only for entries that will actually be sent.
                    m_ProgressValue += dProgressValue;
                    RaiseProgressEvent(m_ProgressValue);

                    // TrackID is set to "0" on the collection item itself before the message is
                    // built. The item keeps that value after this call returns.
                    trackInfo.TrackSetting.TrackID = "0";

                    TrackSetting = CMessageUtility.GetTrackSettingMessage(trackInfo.TrackSetting, m_MessageNamespace);

                    sRequest = string.Format("<AppReqSetTrackSetting>" +
                        "<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                        "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                        "<LockKey>{3}</LockKey>{4}</AppReqSetTrackSetting>",
                        m_AuthKey, sAuto.ToString().ToLower(), sOverWrite.ToString().ToLower(), m_LockKey, TrackSetting);
                    
                    //--- ログの追記(部門管理情報書込みのリクエストデータ)
                    myLogger.XmlLog("WriteTrackSettingForAppend_In", sRequest);
                    
                    sResponse = m_Req.Request("AppReqSetTrackSetting", sOption, sId, sRequest);
                    m_Response = sResponse;
                    
                    myLogger.XmlLog("WriteTrackSettingForAppend_Out", sResponse);

                    if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                    {
                        counter += 1;
                        //--- ログの追記(書込み成功)
                        if (bIsPasswordOnly)
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                "********"), "I");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                trackInfo.TrackSetting.TrackName), "I");
                        }
                    }
                    else
                    {
                        try {
                            //--- レスポンス受信時のエラーチェックの退避
                            m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                        }
                        catch(System.Exception) {}

                        //--- 失敗時に処理を抜ける
                        if (m_Fault != null)
                        {
                            string erDetail = m_Fault.detail.Result.ErrorDetails;
                        }

                        //--- ログの追記
                        if (bIsPasswordOnly)
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                "********"), "E");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("RegistTrackSetting"),
                                trackInfo.TrackSetting.TrackName), "E");
                        }
                        // The first rejected entry stops the append pass, and later Edit entries
                        // are not sent.
                        return false;
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // The finally block reports the number of acknowledged entries on every exit path.
                executedCount = counter;
            }
        }
        
        /// <summary>
        /// 部門管理情報を書き出す（パッケージ転送）
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool WriteTrackByPackage(ref int executedCount, double dProgressValue=0)
        {
            if (!isSupportTrack())
            {
                return true;
            }
            
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;
            int counter = 0;
            bool sSecure = true;
            CAppReqSetPackageData reqSetPackageData = new CAppReqSetPackageData();
            // This is a temporary attachment path. The finally block deletes the file whether the
            // call succeeds, fails or throws.
            string attachFileName = getAttachFileName("tmppkgt0");
            try
            {
                reqSetPackageData.OperatorInfo.AuthKey = m_AuthKey;
                reqSetPackageData.LockKey = m_LockKey;
                reqSetPackageData.RequestItem = CAppReqSetPackageData.RequestItemEnum.Track;
                // Reporting is switched on with this host's address and current callback port, so
                // the device is given somewhere to send its report.
                reqSetPackageData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                reqSetPackageData.ReportInfo.Address = m_MyAddress;
                reqSetPackageData.ReportInfo.PortNo = m_CurrentCallbackPort;
                reqSetPackageData.Operation = CAppReqSetPackageData.OperationEnum.Add;
                reqSetPackageData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                reqSetPackageData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                // m_FileID is shared across calls and is incremented before the request is sent. A
                // failed call therefore still uses up an ID.
                m_FileID++;
                reqSetPackageData.FileID = m_FileID;

                // The request XML is serialized before the attachment file is built, and it does
                // not depend on the file's contents.
                sRequest = CXmlSerializeUtility.GetSerializedXml(reqSetPackageData, typeof(CAppReqSetPackageData), m_MessageNamespace);

                // The HDD status header is set before the request that carries the attachment is
                // sent.
                SetHDDStatusInMessageHeader();

                // The whole DeviceData track collection is passed in. This method itself filters
                // no entries by EditFlag or by supported characters.
                CMessageUtility.MakeTrackPackageData(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, attachFileName, m_Device.DeviceData.Authentication.TrackCollection);

                //--- ログの追記(部門管理情報登録のリクエストデータ)
                myLogger.XmlLog("WriteTrackByPackage_In", sRequest);

                // This overload sends the attachment file along with the request, and the secure
                // flag is set to true.
                sResponse = m_Req.Request("AppReqSetPackageData", sOption, sId, sRequest, attachFileName, sSecure);
                m_Response = sResponse;

                myLogger.XmlLog("WriteTrackByPackage_Out", sResponse);
                // The attachment is logged before the finally block deletes it.
                myLogger.log(attachFileName, "WriteTrackByPackage_AttachmentFile", "");


                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "I");
                }
                else
                {
                    //--- レスポンス受信時のエラーチェックの退避
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "E");
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                executedCount = counter;
                // The existence check keeps the delete from running when the attachment file was
                // never created, for example after an early exception.
                if (File.Exists(attachFileName))
                {
                    File.Delete(attachFileName);
                }
            }
        }

        /// <summary>
        /// 部門管理情報を削除する（インデックスアップで使用する）
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool DeleteTrackSetting(ref int executedCount, double dProgressValue = 0)
        {
            if (!isSupportTrack())
            {
                return true;
            }
            
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;
            CTrackInfo trackInfo = null;
            int counter = 0;

            try
            {
                var collection = m_Device.DeviceData.Authentication.TrackCollection;
                for (int i = 0; i < collection.Count; i++)
                {
                    trackInfo = collection[i];

                    // Only entries flagged Delete are sent. No character check applies here, so
                    // every Delete entry adds progress.
                    if (trackInfo.EditFlag != DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete)
                    {
                        continue;
                    }

                    m_ProgressValue += dProgressValue;
                    RaiseProgressEvent(m_ProgressValue);

                    // AllItem false with a single TrackID removes one entry. TrackID is inserted
                    // as it stands, without being parsed.
                    sRequest = string.Format("<AppReqDeleteTrack><OperatorInfo>" +
                        "<AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey>" +
                        "<AllItem>false</AllItem><TrackID>{2}</TrackID></AppReqDeleteTrack>",
                        m_AuthKey, m_LockKey, trackInfo.TrackSetting.TrackID);

                    //--- ログの追記(部門管理情報削除のリクエストデータ)
                    myLogger.XmlLog("DeleteTrackSetting_In", sRequest);
                    
                    sResponse = m_Req.Request("AppReqDeleteTrack", sOption, sId, sRequest);
                    m_Response = sResponse;
                    
                    myLogger.XmlLog("DeleteTrackSetting_Out", sResponse);
                    
                    if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                    {
                        counter += 1;
                        //--- ログの追記(削除した部門名)
                        myLogger.UserLog(string.Format(GetMessageResource("DeleteTrack"),
                            trackInfo.TrackSetting.TrackName), "I");
                    }
                    else
                    {
                        //--- レスポンス受信時のエラーチェックの退避
                        m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);

                        //--- ログの追記(削除できなかった部門名)
                        myLogger.UserLog(string.Format(GetMessageResource("DeleteTrack"),
                            trackInfo.TrackSetting.TrackName), "E");
                        // The first rejected delete ends the pass, and later Delete entries stay
                        // on the device.
                        return false;
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                executedCount = counter;
            }
        }

        /// <summary>
        /// 部門管理情報を全消去する
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool DeleteTrackSettingAll()
        {
            if (!isSupportTrack())
            {
                return true;
            }
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;

            try
            {
                // This uses the same request type as DeleteTrackSetting, but with AllItem true and
                // no TrackID.
                sRequest = string.Format("<AppReqDeleteTrack><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><AllItem>true</AllItem></AppReqDeleteTrack>", m_AuthKey, m_LockKey);

                //--- ログの追記(部門管理情報全消去のリクエストデータ)
                myLogger.XmlLog("DeleteTrackSettingAll_In", sRequest);

                sResponse = m_Req.Request("AppReqDeleteTrack", sOption, sId, sRequest);
                m_Response = sResponse;

                myLogger.XmlLog("DeleteTrackSettingAll_Out", sResponse);

                if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                {
                    myLogger.UserLog(GetMessageResource("DeleteTrackAll"), "I");
                }
                else
                {
                    //--- レスポンス受信時のエラーチェックの退避
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("DeleteTrackAll"), "E");
                    return false;
                }

                return true;
            }
            catch (Exception)
            {
                // An exception returns false without a user log.
                return false;
            }
        }
        
        /// <summary>
        /// 宛先情報を書き出す（インデックスアップで使用する／単体のみ）
        /// </summary>
        /// <returns>エラーが無いなら true</returns>
        public bool WriteAbbrForUpdate(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
        {
            if (!isSupportAbbr())
            {
                return true;
            }
            
            string sResponse = null;
            string sRequest = null;
            int sOption = 0;
            int sId = 1000;
            bool sAuto = false;
            bool sOverWrite = true;

            CAbbr Wk_Abbr = null;
            string AbbrMessage = null;
            // cnt counts acknowledged entries for executedCount. premInc counts entries that pass
            // the filters, and is used for throttling.
            int cnt = 0;
            int premInc = 0;
            var sendmode = ESupportedSendMode.NOTSUPPORT;
            try
            {
                var abbrCollection = m_Device.DeviceData.Address.AbbrCollection;
                for (int i = 0; i < abbrCollection.Count; i++)
                {
                    Wk_Abbr = abbrCollection[i];

                    // An IPFaxT38 entry is skipped unless three things hold:
                    // IsOverVersionCommon(7,4) is true, IsOverVersionCommon(51,0) is false, and
                    // the device matches one of the three device checks.
                    if (Wk_Abbr.WhatIsMySendMode().Equals("IPFaxT38") &&
                        (!(IsOverVersionCommon(7, 4) && !IsOverVersionCommon(51, 0) && (m_Device.IsSparrow_2_AIO_Device() || m_Device.IsDenebDevice() || m_Device.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()))))
                    {
                        continue;
                    }

                    //実行中ジョブチェック
                    if (Wk_Abbr.IsWriteFailDuringJobExecution == true)
                    {
                        // The resource string has "({1})" appended. {0} becomes the entry name,
                        // and {1} becomes the literal text "GeneralDuringJobExist".
                        myLogger.UserLog(string.Format(
                            GetMessageResource("RegistAbbr") + "({1})", Wk_Abbr.Name, "GeneralDuringJobExist"), "E");

                        continue;
                    }

                    if (Wk_Abbr.EditFlag != DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Update)
                    {
                        continue;
                    }
                    
                    // 送信モードの対応可否取得
                    sendmode = isSupportedSendMode(Wk_Abbr);
                    
                    // A non-OK mode sets the warning flag. Latin-character failures are logged at
                    // level "I", and any other unsupported mode logs NotSupportAbbrNonNum at level
                    // "W".
                    if(sendmode != ESupportedSendMode.OK)
                    {
                        //--- 警告画面の表示フラグを立てる
                        m_DispWarning = true;
                        //--- ログの追記/警告ログ(非対応文字を含んでおり、データが登録できなかった)
                        if (sendmode == ESupportedSendMode.NOTSUPPORT_LATINCHAR)
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportLatinAbbr"),
                                Wk_Abbr.Name), "I");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("NotSupportAbbrNonNum"),
                                Wk_Abbr.Name), "W");
                        }

                        continue;
                    }

                    m_ProgressValue += dProgressValue;
                    RaiseProgressEvent(m_ProgressValue);
                    // premInc increases before the Box check at the next steps, so Box entries
                    // that are skipped later still count toward throttling and progress.
                    premInc++;

                    // Every 20th counted entry pauses the thread for 700 ms before its request;
                    // for example, the 20th and the 40th entries.
                    if(premInc % 20 == 0)
                    {
                        System.Threading.Thread.Sleep(700);
                    }

                    //7.4以降
                    if (Wk_Abbr.WhatIsMySendMode().Equals("IPAddressFax") &&
                        IsOverVersionCommon(7, 4) &&
                        Wk_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host.Contains("@"))
                    {
                        // A host containing "@" is converted by EmailToHost for 7.4 and later. The
                        // change is written back into the entry itself and stays after the call.
                        Wk_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host = CMessageUtility.EmailToHost(Wk_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host);
                    }

                    // Box entries on Sparrow_2_AIO devices at 7.7 or later are skipped at this
                    // point, after progress has already been raised for them.
                    if (Wk_Abbr.WhatIsMySendMode().ToString().Equals("Box") &&
                        m_Device.IsSparrow_2_AIO_Device() &&
                        IsOverVersionCommon(7,7))
                    {
                        continue;
                    }
                    AbbrMessage = CMessageUtility.GetAbbrMessage(Wk_Abbr, m_MessageNamespace, m_IncludePKIDevice, m_Device.SysObjectId, m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea);

                    // Versions passing the 5.0 check wrap the single entry in an AbbrList with
                    // ArraySize 1. Older versions send a plain AppReqSetAbbr.
                    if (IsOverVersionCommon(5, 0))
                    {
                        // When bActiveJobChk is true, the request carries ActiveJobCheck true in
                        // place of the LockKey element.
                        if (bActiveJobChk)
                        {
                            sRequest = string.Format("<AppReqSetAbbrList><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                                "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                                "<ActiveJobCheck>{3}</ActiveJobCheck>" +
                                                "<AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList></AppReqSetAbbrList>",
                                                    m_AuthKey, sAuto.ToString().ToLower(), sOverWrite.ToString().ToLower(),
                                                    "true",
                                                    1, AbbrMessage);
                        }
                        else
                        {
                            sRequest = string.Format("<AppReqSetAbbrList><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                                "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                                "<LockKey>{3}</LockKey>" +
                                                "<AbbrList><ArraySize>{4}</ArraySize>{5}</AbbrList></AppReqSetAbbrList>",
                                                    m_AuthKey, sAuto.ToString().ToLower(), sOverWrite.ToString().ToLower(),
                                                    m_LockKey,
                                                    1, AbbrMessage);
                        }
                    }
                    else
                    {
                        if (bActiveJobChk)
                        {
                            sRequest = string.Format("<AppReqSetAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                                    "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                                    "<ActiveJobCheck>{3}</ActiveJobCheck>{4}</AppReqSetAbbr>",
                                                    m_AuthKey, sAuto.ToString().ToLower(), sOverWrite.ToString().ToLower(),
                                                    "true",
                                                    AbbrMessage);
                        }
                        else
                        {
                            sRequest = string.Format("<AppReqSetAbbr><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
                                                    "<CreateCondition><Auto>{1}</Auto><OverWrite>{2}</OverWrite></CreateCondition>" +
                                                    "<LockKey>{3}</LockKey>{4}</AppReqSetAbbr>",
                                                    m_AuthKey, sAuto.ToString().ToLower(), sOverWrite.ToString().ToLower(),
                                                    m_LockKey,
                                                    AbbrMessage);
                        }
                    }

                    //--- ログの追記(宛先情報書込みのリクエストデータ)
                    myLogger.XmlLog("WriteAbbrForUpdate_In", sRequest);

                    // The request type given here must match the root element chosen above, so the
                    // same 5.0 check is repeated.
                    if (IsOverVersionCommon(5, 0))
                    {
                        sResponse = m_Req.Request("AppReqSetAbbrList", sOption, sId, sRequest);
                    }
                    else
                    {
                        sResponse = m_Req.Request("AppReqSetAbbr", sOption, sId, sRequest);
                    }

                    m_Response = sResponse;

                    myLogger.XmlLog("WriteAbbrForUpdate_Out", sResponse);

                    if (CMessageUtility.IsAck(sResponse, m_MessageNamespace) == true)
                    {
                        // An ack can still report that this AbbrNo was refused because of an
                        // active job. Such an entry is logged as an error and not counted, but the
                        // loop goes on.
                        if (CMessageUtility.CheckFailedAbbrForActiveJob(sResponse, m_MessageNamespace, Wk_Abbr.AbbrNo))
                        {
                            myLogger.UserLog(string.Format(
                                GetMessageResource("RegistAbbr") + "({1})", Wk_Abbr.Name, "GeneralDuringJobExist"), "E");
                        }
                        else
                        {
                            cnt += 1;
                            //--- ログの追記(宛先情報の登録成功)
                            myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr"),
                                Wk_Abbr.Name), "I");
                        }
                    }
                    else
                    {
                        // m_Fault is cleared first, so that a fault left over from an earlier call
                        // cannot supply the error detail.
                        m_Fault = null;
                        try {
                            //--- レスポンス受信時のエラーチェックの退避
                            m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(sResponse, m_MessageNamespace);
                        }
                        catch(System.Exception) { }

                        //--- 失敗時に処理を抜ける
                        string erDetail = "";
                        // erDetail stays empty when no fault could be parsed, and the log then
                        // shows empty parentheses.
                        if (m_Fault != null)
                        {
                            erDetail = m_Fault.detail.Result.ErrorDetails;
                        }

                        //--- ログの追記
                        myLogger.UserLog(string.Format(GetMessageResource("RegistAbbr") + "({1})", Wk_Abbr.Name, erDetail), "E");
                        // A rejected entry ends the pass, and later Update entries are not sent.
                        return false;
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                // executedCount receives cnt on every exit path, including the exception path.
                executedCount = cnt;
            }
        }
    }
}
