/*
 * Sends batches of device settings as synchronous SetPackageData requests, each with a CSV
 * attachment. Tracking settings are appended, while e-mail abbreviations, their S/MIME data,
 * program keys, their S/MIME data and group abbreviations are deleted. The public wrappers pick
 * items from a caller's collection, copy them into a working list, and hand full batches of
 * PACKAGEDATA_COUNT to a matching Fnc_ worker; the track append sends everything in one request.
 * Each worker checks a device support flag, fills the request from instance state (auth key, lock
 * key, the shared m_FileID counter), serializes it, builds the attachment, and sends it through
 * m_Req. It then stores the reply in m_Response and, on refusal, in m_Fault, and deletes the
 * attachment in a finally block.
 */
using System;
using System.IO;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com {
    /// <summary>
    /// Access to MFP (abstract).
    /// </summary>
    public abstract partial class CAbstractMfpAccess {
        /// <summary>
        /// Write the Tracking Settings by using SetPackageData.(Append).
        /// </summary>
        /// <param name="executedCount">Count of the processed data.</param>
        /// <param name="_TrackInfoCollection">Target TrackInformation.</param>
        /// <param name="IsAll">Flag of the target data. true:All, false:Difference.</param>
        /// <returns>True:Success, False:Failure.</returns>
        public bool Fnc_WriteTrack_byPackageForAppend(ref int executedCount, CTrackInfoCollection _TrackInfoCollection, bool IsAll = false)
        {
            // Sends every selected tracking entry in one request, with no batching. When the
            // device lacks tracking support it returns true here, before any attachment path is
            // chosen, so no file is made or deleted and executedCount keeps whatever the caller
            // passed in.
            if (!isSupportTrack())
            {
                return true;
            }

            string rawMessage = null;
            string statusResponse = null;
            // currentProgress and waitTime are not changed anywhere below; they are handed to
            // m_Req.Request as they stand.
            int currentProgress = 0;
            int waitTime = 1000;
            // Holds the count returned by the package builder. It reaches executedCount only after
            // an acknowledged reply, and only when it is greater than zero.
            int executedCountForCnacel = 0;
            // Passed to m_Req.Request together with attachFilePath, so the attachment file travels
            // with the request.
            bool IsAttachOutput = true;

            const string SECTIONNAME = "SetTrackSettingAppendMsg";
            const string FLAG_INT_0 = "0";
            const string PREFIX_TRACKPACKAGE = "tmppkgutA";
            // The field writes below go straight through OperatorInfo and ReportInfo. They rely on
            // the constructor creating those objects; if either were null, the write would throw
            // and end in the catch block, which returns false.
            DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData setPackageDataMessage = new DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData();
            // The path is worked out before the try block so that the finally block can always
            // find and delete the file, whichever way the method leaves the try.
            string attachFilePath = getAttachFileName(PREFIX_TRACKPACKAGE + FLAG_INT_0);
            CResourceUtility.GetResourceMessage(SECTIONNAME);
            CTrackInfoCollection _targetDataList = null;

            try
            {
                //ファイル出力データ作成
                _targetDataList = new CTrackInfoCollection();
                // Builds the working list from copies, so the list given to the builder holds new
                // objects rather than the caller's entries. With IsAll false and five entries of
                // which two are ADD_OR_EDIT, only those two copies are kept. Entries with any
                // other flag are never sent by this method.
                for (int index = 0; index < _TrackInfoCollection.Count; index++)
                {
                    if (!IsAll)
                    {
                        if (_TrackInfoCollection[index].EditFlag == CEnumDefine.EEditFlag.ADD_OR_EDIT)
                        {
                            _targetDataList.Add(_TrackInfoCollection[index].Copy());
                        }
                    }
                    else
                    {
                        _targetDataList.Add(_TrackInfoCollection[index].Copy());
                    }
                }
                // If nothing was selected, no request is made and executedCount is left as it came
                // in. The finally block still runs but finds no file to delete.
                if (_targetDataList.Count == 0)
                {
                    return true;
                }

                // セットパッケージデータ生成ズ -->
                setPackageDataMessage.OperatorInfo.AuthKey = this.m_AuthKey;
                // The lock key and auth key come from instance fields, so this method assumes the
                // caller has already set them up for the current session.
                setPackageDataMessage.LockKey = this.m_LockKey;
                setPackageDataMessage.RequestItem = CAppReqSetPackageData.RequestItemEnum.Track;
                setPackageDataMessage.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                setPackageDataMessage.ReportInfo.Address = this.m_MyAddress;
                setPackageDataMessage.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                // Operation Add with RequestItem Track is what marks this request as a tracking
                // append, unlike the Delete operations in the other workers of this file.
                setPackageDataMessage.Operation = CAppReqSetPackageData.OperationEnum.Add;
                setPackageDataMessage.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                setPackageDataMessage.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                setPackageDataMessage.ReportInfo = null;
                // m_FileID is one counter shared by every worker in this file. It is increased
                // before use, so each request from this instance carries a new id: if it was 7,
                // this request sends 8 and leaves the field at 8.
                this.m_FileID++;
                setPackageDataMessage.FileID = this.m_FileID;


                // SOAPメッセージ作成
                rawMessage = CXmlSerializeUtility.GetSerializedXml(setPackageDataMessage, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
                // Replace renames every occurrence of the serialized element name, opening and
                // closing tags alike. The XML then names the synchronous request, which matches
                // the action string later passed to m_Req.Request.
                rawMessage = rawMessage.Replace("AppReqSetPackageData","AppReqSyncSetPackageData");

                // Runs after serialization and just before the attachment is built and the request
                // is sent, in the same place as in every other worker here.
                SetHDDStatusInMessageHeader();

                // Writes the attachment for the selected copies at attachFilePath and returns a
                // count, which is kept for the success path. The file must exist before
                // m_Req.Request is called, because that call is given the path.
                executedCountForCnacel = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.MakeTrackPackageData_Citrin(
                    m_OapVersion.Major.ToString()
                    , m_OapVersion.Minor.ToString()
                    , this.m_ProductName
                    , attachFilePath
                    , _targetDataList);

                // The outgoing XML is logged before sending and the reply after it, under names
                // tied to this operation, so a log reader can pair the two.
                myLogger.XmlLog("WriteTrackSettingForAppend_In", rawMessage);
                statusResponse = m_Req.Request(
                    "AppReqSyncSetPackageData",
                    currentProgress,
                    waitTime,
                    rawMessage,
                    attachFilePath,
                    IsAttachOutput);
                myLogger.XmlLog("WriteTrackSettingForAppend_Out", statusResponse);
                // The last raw reply is stored in the instance, so other members can read it after
                // this call returns, whether it succeeded or failed.
                m_Response = statusResponse;
                myLogger.log(attachFilePath, "WriteTrackSettingForAppend_AttachmentFile", "");
                // An acknowledged reply means the whole request succeeded. m_Fault is only
                // replaced on the refusal path, so after a success it still holds the fault from
                // an earlier call, if there was one.
                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(statusResponse, m_MessageNamespace))
                {
                    // A zero count from the builder leaves executedCount as the caller passed it,
                    // instead of setting it to zero.
                    if (executedCountForCnacel > 0)
                    {
                        executedCount = executedCountForCnacel;
                    }
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "I");
                }
                else
                {
                    // On refusal, executedCount is reset and then rebuilt from the fault's error
                    // list. For example, three entries with codes "success", "E1" and "E2" give
                    // executedCount 1 and two error lines in the user log.
                    executedCount = 0;
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(
                                statusResponse,
                                m_MessageNamespace);
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "E");
                    // A fault with no error list leaves executedCount at 0 and only the general
                    // error line is logged.
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int index = 0; index < m_Fault.ErrorList.Count; index++)
                        {
                            // Both sides are upper-cased, so "Success", "SUCCESS" and "success"
                            // all count as success. A null SetErrorCode would throw here and fall
                            // into the catch, which sets executedCount back to 0.
                            if (!m_Fault.ErrorList[index].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[index].ID + ": Code=" + m_Fault.ErrorList[index].SetErrorCode, "E");
                            }
                            else
                            {
                                executedCount = executedCount + 1;
                            }
                        }
                    }
                    // The method returns false on any refusal, even when every entry in the error
                    // list reported success and executedCount equals the list length.
                    return false;
                }

                return true;
            }
            catch (Exception ex)
            {
                // Any exception, from serialization, file building, sending or fault parsing,
                // zeroes the count and logs only the general error line. The exception object
                // itself is not logged.
                executedCount = 0;
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "E");
                return false;
            }
            finally
            {
                // システムで使用した一時ファイルの削除
                if (File.Exists(attachFilePath))
                {
                    // The attachment only exists for the length of one call. The finally block
                    // removes it after success, refusal, exception, or the early return for an
                    // empty selection.
                    File.Delete(attachFilePath);
                }
            }
        }

        /// <summary>
        /// Deletes the abbreviations of e-mail by SetPackageData.
        /// </summary>
        /// <param name="SMimeList">Collection of deleted data.</param>
        /// <returns>Return true if successful.Else false.</returns>
        public bool DeleteAbbrSmime_byPackage(CAbbrCollection SMimeList)
        {
            // Deletes every item of SMimeList, with no EditFlag filter, in batches of
            // PACKAGEDATA_COUNT through Fnc_DeleteAbbrSmime_byPackage. A null SMimeList throws on
            // Count and the catch turns that into false. An empty list sends nothing and returns
            // true.
            CAbbrCollection _targetDataList = null;
            int iCnt = 0;
            bool IsAllSuccess = true;

            try
            {
                //ファイル出力データ作成
                _targetDataList = new CAbbrCollection();
                // Each item is copied into the batch. For a batch size of 100 and 250 items, full
                // batches are sent after items 100 and 200, and the last 50 are sent after the
                // loop.
                for (int index = 0; index < SMimeList.Count; index++)
                {
                    _targetDataList.Add(SMimeList[index].Copy());
                    iCnt++;
                    // After a full batch is sent, the counter and list are reset whether it
                    // succeeded or failed. A failing batch therefore does not stop later ones; it
                    // only clears IsAllSuccess.
                    if (iCnt >= PACKAGEDATA_COUNT)
                    {
                        if (!Fnc_DeleteAbbrSmime_byPackage(_targetDataList))
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                            IsAllSuccess = false;
                        }
                        else
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                        }
                    }
                }

                // The leftover batch is sent after the loop. If it fails, the method returns false
                // right away. Batches already accepted by the device are not undone.
                if ((_targetDataList.Count > 0))
                {
                    //ファイル出力データ作成
                    if (!Fnc_DeleteAbbrSmime_byPackage(_targetDataList))
                    {
                        return false;
                    }
                }

            }
            catch (Exception ex)
            {
                // An exception ends the loop. Batches sent before it stay applied on the device
                // and are not reported to the caller.
                return false;
            }

            // True only when every full batch and the final partial batch were accepted, or when
            // there was nothing to send.
            return IsAllSuccess;
        }



        /// <summary>
        /// Deletes the abbreviations of e-mail by SetPackageData.
        /// </summary>
        /// <param name="smimeDataList">Collection of deleted data.</param>
        /// <returns>Return true if successful.Else false.</returns>
        public bool Fnc_DeleteAbbrSmime_byPackage(CAbbrCollection smimeDataList)
        {
            // Returns true without any request when abbreviation support is missing or the list is
            // null or empty. These checks come before the attachment path is chosen, so no file is
            // made or deleted.
            if (!isSupportAbbr())
            {
                return true;
            }

            if (smimeDataList == null)
            {
                return true;
            }

            if (smimeDataList.Count == 0)
            {
                return true;
            }

            string rawMessage = null;
            string statusResponse = null;
            int currentProgress = 0;
            int waitTime = 1000;
            bool IsAttachOutput = true;

            // Only the S/MIME parts differ from the other workers: the resource section, the file
            // prefix, the request item and the builder call.
            const string SECTIONNAME = "DeleteSMimeMsg";
            const string FLAG_INT_0 = "0";
            const string PREFIX_ABBRPACKAGE = "tmppkgdas";

            DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData setPackageDataMessage = new DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData();
            // Worked out before the try block so the finally block can remove the file on every
            // path out of it.
            string attachFilePath = getAttachFileName(PREFIX_ABBRPACKAGE + FLAG_INT_0);
            CResourceUtility.GetResourceMessage(SECTIONNAME);

            try
            {
                // セットパッケージデータ生成
                setPackageDataMessage.OperatorInfo.AuthKey = this.m_AuthKey;
                setPackageDataMessage.LockKey = this.m_LockKey;
                // RequestItem AbbrSmime together with Operation Delete is what tells the device to
                // delete S/MIME data of abbreviations. The rest of the request is filled the same
                // way as in the other workers.
                setPackageDataMessage.RequestItem = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.RequestItemEnum.AbbrSmime;
                setPackageDataMessage.ReportInfo.Enable = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CReportInfo.EnableEnum.On;
                setPackageDataMessage.ReportInfo.Address = this.m_MyAddress;
                setPackageDataMessage.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                setPackageDataMessage.Operation = CAppReqSetPackageData.OperationEnum.Delete;
                setPackageDataMessage.FileFormat = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.FileFormatEnum.Csv;
                setPackageDataMessage.StartFlag = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.StartFlagEnum.Off;
                setPackageDataMessage.ReportInfo = null;
                // The shared counter is increased before use, so this request gets an id that no
                // earlier request from this instance used.
                this.m_FileID++;
                setPackageDataMessage.FileID = this.m_FileID;


                // SOAPメッセージ作成
                rawMessage = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CXmlSerializeUtility.GetSerializedXml(setPackageDataMessage, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
                // Turns the serialized element into the synchronous request name, which matches
                // the action string sent below.
                rawMessage = rawMessage.Replace("AppReqSetPackageData","AppReqSyncSetPackageData");

                SetHDDStatusInMessageHeader();

                // Writes the CSV attachment at attachFilePath. Unlike the track and program-key
                // workers, this one does not use a count from the builder, so the method reports
                // only true or false.
                DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.MakeAbbrSmimePackageData_Citrin(
                    m_OapVersion.Major.ToString()
                    , m_OapVersion.Minor.ToString()
                    , this.m_ProductName
                    , attachFilePath
                    , smimeDataList);

                myLogger.XmlLog("DeleteAbbrSmime_In", rawMessage);
                statusResponse = m_Req.Request(
                    "AppReqSyncSetPackageData",
                    currentProgress,
                    waitTime,
                    rawMessage,
                    attachFilePath,
                    IsAttachOutput);
                myLogger.XmlLog("DeleteAbbrSmime_Out", statusResponse);
                // Saved in the instance so callers can look at the raw reply after the method
                // returns.
                m_Response = statusResponse;
                myLogger.log(attachFilePath, "DeleteAbbrSmime_AttachFileName", "");
                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(statusResponse, m_MessageNamespace))
                {
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime") + ":" + GetMessageResource("Delete")), "I");
                }
                else
                {
                    // On refusal, the parsed fault replaces m_Fault, and every error entry whose
                    // code is not "Success", compared ignoring case, is written to the user log.
                    // Entries that succeeded are not counted here.
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(
                                statusResponse,
                                m_MessageNamespace);
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime") + ":" + GetMessageResource("Delete")), "E");
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int index = 0; index < m_Fault.ErrorList.Count; index++)
                        {
                            if (!m_Fault.ErrorList[index].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[index].ID + ": Code=" + m_Fault.ErrorList[index].SetErrorCode, "E");
                            }
                        }
                    }
                    // Any refusal gives false, and the batching wrapper then marks the whole run
                    // as not fully successful.
                    return false;
                }

                return true;
            }
            catch (Exception ex)
            {
                // Exceptions are turned into one general error line and false. A null SetErrorCode
                // in the fault list also ends up here.
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime") + ":" + GetMessageResource("Delete")), "E");
                return false;
            }
            finally
            {
                // システムで使用した一時ファイルの削除
                if (File.Exists(attachFilePath))
                {
                    // Removes the attachment whether the request was acknowledged, refused, or
                    // ended in an exception.
                    File.Delete(attachFilePath);
                }
            }
        }

        /// <summary>
        /// Deletes the S/MIME data of program keys by SetPackageData.
        /// </summary>
        /// <param name="SMimeList">Collection of deleted data.</param>
        /// <returns>Return true if successful.Else false.</returns>
        public bool DeleteProgramSmime_byPackage(CProgramKeyCollection SMimeList)
        {
            // Mirrors DeleteAbbrSmime_byPackage for a program-key collection: every item is copied
            // and sent in batches of PACKAGEDATA_COUNT through Fnc_DeleteProgramSmime_byPackage,
            // with no EditFlag filter.
            CProgramKeyCollection _targetDataList = null;
            int iCnt = 0;
            bool IsAllSuccess = true;

            try
            {
                //ファイル出力データ作成
                _targetDataList = new CProgramKeyCollection();
                for (int index = 0; index < SMimeList.Count; index++)
                {
                    _targetDataList.Add(SMimeList[index].Copy());
                    iCnt++;
                    // A full batch is sent as soon as it fills. The counter and list are reset
                    // after success or failure, and IsAllSuccess remembers any failure.
                    if (iCnt >= PACKAGEDATA_COUNT)
                    {
                        if (!Fnc_DeleteProgramSmime_byPackage(_targetDataList))
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                            IsAllSuccess = false;
                        }
                        else
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                        }
                    }
                }

                // The leftover items are sent last. If that fails, the method returns false
                // straight away, while full batches already accepted stay applied.
                if ((_targetDataList.Count > 0))
                {
                    //ファイル出力データ作成
                    if (!Fnc_DeleteProgramSmime_byPackage(_targetDataList))
                    {
                        return false;
                    }
                }

            }
            catch (Exception ex)
            {
                // A null list or any exception from a batch gives false. Earlier batches are not
                // rolled back.
                return false;
            }

            // An empty input list sends nothing and gives true.
            return IsAllSuccess;
        }
        /// <summary>
        /// Gated on program-key support, and returns true without any request for a null or empty
        /// list. It uses the same resource section and file prefix as the abbreviation S/MIME
        /// worker; it differs only in RequestItem ProgramSmime and the builder it calls.
        /// </summary>
        public bool Fnc_DeleteProgramSmime_byPackage(CProgramKeyCollection smimeDataList)
        {
            if (!isSupportProgramKey())
            {
                return true;
            }

            if (smimeDataList == null)
            {
                return true;
            }

            if (smimeDataList.Count == 0)
            {
                return true;
            }

            string rawMessage = null;
            string statusResponse = null;
            int currentProgress = 0;
            int waitTime = 1000;
            bool IsAttachOutput = true;

            const string SECTIONNAME = "DeleteSMimeMsg";
            const string FLAG_INT_0 = "0";
            const string PREFIX_ABBRPACKAGE = "tmppkgdas";

            DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData setPackageDataMessage = new DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData();
            // Chosen before the try block so the finally block can always delete it.
            string attachFilePath = getAttachFileName(PREFIX_ABBRPACKAGE + FLAG_INT_0);
            CResourceUtility.GetResourceMessage(SECTIONNAME);

            try
            {
                // セットパッケージデータ生成
                setPackageDataMessage.OperatorInfo.AuthKey = this.m_AuthKey;
                setPackageDataMessage.LockKey = this.m_LockKey;
                // This request item, together with Operation Delete, selects deletion of
                // program-key S/MIME data on the device.
                setPackageDataMessage.RequestItem = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.RequestItemEnum.ProgramSmime;
                setPackageDataMessage.ReportInfo.Enable = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CReportInfo.EnableEnum.On;
                setPackageDataMessage.ReportInfo.Address = this.m_MyAddress;
                setPackageDataMessage.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                setPackageDataMessage.Operation = CAppReqSetPackageData.OperationEnum.Delete;
                setPackageDataMessage.FileFormat = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.FileFormatEnum.Csv;
                setPackageDataMessage.StartFlag = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.StartFlagEnum.Off;
                setPackageDataMessage.ReportInfo = null;
                // Same shared id counter as the other workers, so ids keep rising across every
                // kind of request this instance sends.
                this.m_FileID++;
                setPackageDataMessage.FileID = this.m_FileID;


                // SOAPメッセージ作成
                rawMessage = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CXmlSerializeUtility.GetSerializedXml(setPackageDataMessage, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
                // Renames the element to the synchronous form expected by the action string passed
                // to m_Req.Request.
                rawMessage = rawMessage.Replace("AppReqSetPackageData","AppReqSyncSetPackageData");

                SetHDDStatusInMessageHeader();

                // Builds the attachment at attachFilePath from the given list. No count is taken
                // from it.
                DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.MakeProgramKeySmimePackageData_Citirn(
                    m_OapVersion.Major.ToString()
                    , m_OapVersion.Minor.ToString()
                    , this.m_ProductName
                    , attachFilePath
                    , smimeDataList);

                myLogger.XmlLog("DeleteProgramSmime_In", rawMessage);
                statusResponse = m_Req.Request(
                    "AppReqSyncSetPackageData",
                    currentProgress,
                    waitTime,
                    rawMessage,
                    attachFilePath,
                    IsAttachOutput);
                myLogger.XmlLog("DeleteProgramSmime_Out", statusResponse);
                // Keeps the raw reply for later reads by other members.
                m_Response = statusResponse;
                myLogger.log(attachFilePath, "DeleteProgramSmime_AttachFileName", "");
                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(statusResponse, m_MessageNamespace))
                {
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime") + ":" + GetMessageResource("Delete")), "I");
                }
                else
                {
                    // The fault is parsed only when the reply is not an acknowledgement. Each
                    // entry with a non-success code gets its own line in the user log.
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(
                                statusResponse,
                                m_MessageNamespace);
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime") + ":" + GetMessageResource("Delete")), "E");
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int index = 0; index < m_Fault.ErrorList.Count; index++)
                        {
                            if (!m_Fault.ErrorList[index].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[index].ID + ": Code=" + m_Fault.ErrorList[index].SetErrorCode, "E");
                            }
                        }
                    }
                    // Returns false on refusal, even if some entries in the error list reported
                    // success.
                    return false;
                }

                return true;
            }
            catch (Exception ex)
            {
                // Any exception, including a null error code in the fault list, is logged as one
                // general error and gives false.
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime") + ":" + GetMessageResource("Delete")), "E");
                return false;
            }
            finally
            {
                // システムで使用した一時ファイルの削除
                if (File.Exists(attachFilePath))
                {
                    // Deletes the attachment on every path out of the try block.
                    File.Delete(attachFilePath);
                }
            }
        }

        /// <summary>
        /// Deletes the program keys by SetPackageData.
        /// </summary>
        /// <param name="pgList">Collection of target data.</param>
        /// <param name="nExcuteCount">Count of the processed data.</param>
        /// <param name="IsAll">Flag of the target data. true:All, false:Deleted only.</param>
        /// <returns>Return true if successful.Else false.</returns>
        public bool DeleteProgramKey_byPackage(CProgramKeyCollection pgList, ref int nExcuteCount, bool IsAll = false)
        {
            // Picks all items (IsAll true) or only DELETE-flagged ones (IsAll false). It sends
            // them in batches of PACKAGEDATA_COUNT through Fnc_DeleteProgramKey_byPackage, adds up
            // the count each batch returns, and writes the total back to nExcuteCount at the end.
            CProgramKeyCollection _targetDataList = null;
            int iCnt = 0;
            int iExcuteCount = 0;
            bool IsAllSuccess = true;

            try
            {
                //ファイル出力データ作成
                _targetDataList = new CProgramKeyCollection();
                // A null pgList throws on Count and is turned into false by the catch, with
                // nExcuteCount left as the caller passed it.
                for (int index = 0; index < pgList.Count; index++)
                {
                    if (IsAll)
                    {
                        _targetDataList.Add(pgList[index].Copy());
                        iCnt++;
                    }
                    else
                    {
                        // With IsAll false and four items of which three are DELETE, only those
                        // three copies go into batches. Items with other flags are skipped.
                        if (pgList[index].EditFlag == CEnumDefine.EEditFlag.DELETE)
                        {
                            _targetDataList.Add(pgList[index].Copy());
                            iCnt++;
                        }
                    }
                    // This check runs on every pass, even when the item was skipped. Since iCnt
                    // only changes when an item is added, a batch is sent right after the add that
                    // fills it.
                    if (iCnt >= PACKAGEDATA_COUNT)
                    {
                        // nExcuteCount is used here to receive each batch's count, because the
                        // worker overwrites it through ref. The caller's incoming value is
                        // replaced by the total at the end.
                        if (!Fnc_DeleteProgramKey_byPackage(_targetDataList, ref nExcuteCount))
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                            // The batch count is added even when the batch failed, because the
                            // worker sets nExcuteCount from the builder before the device replies.
                            iExcuteCount += nExcuteCount;
                            IsAllSuccess = false;
                        }
                        else
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                            iExcuteCount += nExcuteCount;
                        }
                    }
                }

                // Sends the leftover items. Unlike the S/MIME wrappers, a failure here does not
                // return early: its count is still added and only IsAllSuccess is cleared.
                if ((_targetDataList.Count > 0))
                {
                    //ファイル出力データ作成
                    if (!Fnc_DeleteProgramKey_byPackage(_targetDataList, ref nExcuteCount))
                    {
                        iExcuteCount += nExcuteCount;
                        IsAllSuccess = false;
                    }
                    else
                    {
                        iExcuteCount += nExcuteCount;
                    }
                }
                // The total replaces the caller's value. For a batch size of 100, 230 selected
                // items and a builder that returns each batch's size, this gives 100 + 100 + 30 =
                // 230.
                nExcuteCount = iExcuteCount;

            }
            catch (Exception ex)
            {
                // On an exception the method returns false before the total is written, so
                // nExcuteCount holds the last value a worker wrote, not the sum.
                return false;
            }

            return IsAllSuccess;
        }
        /// <summary>
        /// There is no null or empty check here. The wrapper above only calls it with a list that
        /// holds at least one item.
        /// </summary>
        public bool Fnc_DeleteProgramKey_byPackage(CProgramKeyCollection pgList, ref int nExcuteCount)
        {
            // Program-key deletion is gated on the program-key capability, and an unsupported
            // device reports success with nExcuteCount unchanged.
            if (!isSupportProgramKey())
            {
                return true;
            }

            string rawMessage = null;
            string statusResponse = null;
            int currentProgress = 0;
            int waitTime = 1000;
            bool IsAttachOutput = true;

            // These constants give this worker its own resource section and attachment prefix.
            const string SECTIONNAME = "DeleteProgramKeyMsg";
            const string FLAG_INT_0 = "0";
            const string PREFIX_ABBRPACKAGE = "tmppkgdp";

            DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData setPackageDataMessage = new DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData();
            // Computed before the try block so the finally block always has a path to check and
            // delete.
            string attachFilePath = getAttachFileName(PREFIX_ABBRPACKAGE + FLAG_INT_0);
            CResourceUtility.GetResourceMessage(SECTIONNAME);

            try
            {
                // セットパッケージデータ生成
                setPackageDataMessage.OperatorInfo.AuthKey = this.m_AuthKey;
                setPackageDataMessage.LockKey = this.m_LockKey;
                // RequestItem ProgramKey with Operation Delete selects program-key deletion. The
                // other request fields match the rest of the workers.
                setPackageDataMessage.RequestItem = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.RequestItemEnum.ProgramKey;
                setPackageDataMessage.ReportInfo.Enable = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CReportInfo.EnableEnum.On;
                setPackageDataMessage.ReportInfo.Address = this.m_MyAddress;
                setPackageDataMessage.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                setPackageDataMessage.Operation = CAppReqSetPackageData.OperationEnum.Delete;
                setPackageDataMessage.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                setPackageDataMessage.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                setPackageDataMessage.ReportInfo = null;
                // Increases the shared id counter so this request is told apart from every earlier
                // one sent by this instance.
                this.m_FileID++;
                setPackageDataMessage.FileID = this.m_FileID;


                // SOAPメッセージ作成
                rawMessage = CXmlSerializeUtility.GetSerializedXml(setPackageDataMessage, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
                // Renames the element so it matches the synchronous action name passed to
                // m_Req.Request.
                rawMessage = rawMessage.Replace("AppReqSetPackageData","AppReqSyncSetPackageData");

                SetHDDStatusInMessageHeader();

                // The builder writes the attachment and returns a count, which goes straight into
                // nExcuteCount. The caller therefore sees this count whether the device accepts or
                // refuses the request, but not if this call throws.
                nExcuteCount = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.MakeProgramPackageData_CitrinForAll(
                    m_OapVersion.Major.ToString()
                    , m_OapVersion.Minor.ToString()
                    , this.m_ProductName
                    , attachFilePath
                    , pgList);

                myLogger.XmlLog("DeleteProgramKey_In", rawMessage);
                statusResponse = m_Req.Request(
                    "AppReqSyncSetPackageData",
                    currentProgress,
                    waitTime,
                    rawMessage,
                    attachFilePath,
                    IsAttachOutput);
                myLogger.XmlLog("DeleteProgramKey_Out", statusResponse);
                // Saved in the instance so callers can read the raw reply afterwards.
                m_Response = statusResponse;
                myLogger.log(attachFilePath, "DeleteProgramKey_AttachFileName", "");
                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(statusResponse, m_MessageNamespace))
                {
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey") + ":" + GetMessageResource("Delete")), "I");
                }
                else
                {
                    // The fault is parsed and each entry with a non-success code is logged.
                    // nExcuteCount is not changed on this path.
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(
                                statusResponse,
                                m_MessageNamespace);
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey") + ":" + GetMessageResource("Delete")), "E");
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int index = 0; index < m_Fault.ErrorList.Count; index++)
                        {
                            if (!m_Fault.ErrorList[index].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[index].ID + ": Code=" + m_Fault.ErrorList[index].SetErrorCode, "E");
                            }
                        }
                    }
                    // Refusal gives false. The wrapper still adds nExcuteCount to its running
                    // total.
                    return false;
                }

                return true;
            }
            catch (Exception ex)
            {
                // On an exception, nExcuteCount keeps the builder's count if the builder had
                // already run, otherwise the value it came in with.
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey") + ":" + GetMessageResource("Delete")), "E");
                return false;
            }
            finally
            {
                // システムで使用した一時ファイルの削除
                if (File.Exists(attachFilePath))
                {
                    // Removes the attachment file on every path out of the try block.
                    File.Delete(attachFilePath);
                }
            }
        }



        /// <summary>
        /// Deletes the group abbreviations by SetPackageData.
        /// </summary>
        /// <param name="grpList">Collection of target data.</param>
        /// <param name="nExcuteCount">Count of the processed data.</param>
        /// <param name="IsAll">Flag of the target data. true:All, false:Deleted only.</param>
        /// <returns>Return true if successful.Else false.</returns>
        public bool DeleteGroupAbbr_byPackage(CGroupAbbrCollection grpList, ref int nExcuteCount, bool IsAll = false)
        {
            // Same selection, batching and counting as DeleteProgramKey_byPackage, applied to
            // group abbreviations: all items or only DELETE-flagged ones, sent through
            // Fnc_DeleteGroupAbbr_byPackage, with per-batch counts added into the returned total.
            CGroupAbbrCollection _targetDataList = null;
            int iCnt = 0;
            int iExcuteCount = 0;
            bool IsAllSuccess = true;

            try
            {
                //ファイル出力データ作成
                _targetDataList = new CGroupAbbrCollection();
                // A null grpList throws on Count, and the catch turns that into false.
                for (int index = 0; index < grpList.Count; index++)
                {
                    if (IsAll)
                    {
                        _targetDataList.Add(grpList[index].Copy());
                        iCnt++;
                    }
                    else
                    {
                        // With IsAll false, only DELETE-flagged entries are copied into the batch;
                        // every other flag is skipped.
                        if (grpList[index].EditFlag == CEnumDefine.EEditFlag.DELETE)
                        {
                            _targetDataList.Add(grpList[index].Copy());
                            iCnt++;
                        }
                    }
                    // A batch is sent as soon as it reaches PACKAGEDATA_COUNT. The list is then
                    // cleared whatever the result, so later items still get sent after a failed
                    // batch.
                    if (iCnt >= PACKAGEDATA_COUNT)
                    {
                        // nExcuteCount takes each batch's count through ref, and the count is
                        // added to the running total on both the success and the failure path.
                        if (!Fnc_DeleteGroupAbbr_byPackage(_targetDataList, ref nExcuteCount))
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                            iExcuteCount += nExcuteCount;
                            IsAllSuccess = false;
                        }
                        else
                        {
                            iCnt = 0;
                            _targetDataList.Clear();
                            iExcuteCount += nExcuteCount;
                        }
                    }
                }

                // The final partial batch is sent. A failure only clears IsAllSuccess; its count
                // is still added.
                if ((_targetDataList.Count > 0))
                {
                    //ファイル出力データ作成
                    if (!Fnc_DeleteGroupAbbr_byPackage(_targetDataList, ref nExcuteCount))
                    {
                        iExcuteCount += nExcuteCount;
                        IsAllSuccess = false;
                    }
                    else
                    {
                        iExcuteCount += nExcuteCount;
                    }
                }
                // The summed count replaces the caller's value only when no exception happened.
                nExcuteCount = iExcuteCount;
            }
            catch (Exception ex)
            {
                // An exception returns false with nExcuteCount holding whatever the last worker
                // call left in it.
                return false;
            }

            // False if any batch was refused, even though the count includes items from refused
            // batches.
            return IsAllSuccess;
        }
        /// <summary>
        /// Gated on the abbreviation support flag, the same one the abbreviation S/MIME worker
        /// uses. When that support is missing it returns true, with no request and nExcuteCount
        /// unchanged. There is no null or empty check; the wrapper only passes non-empty lists.
        /// </summary>
        public bool Fnc_DeleteGroupAbbr_byPackage(CGroupAbbrCollection grpList, ref int nExcuteCount)
        {
            if (!isSupportAbbr())
            {
                return true;
            }

            string rawMessage = null;
            string statusResponse = null;
            int currentProgress = 0;
            int waitTime = 1000;
            bool IsAttachOutput = true;

            // The resource section and file prefix belong to group abbreviation deletion.
            const string SECTIONNAME = "DeleteGroupAbbrMsg";
            const string FLAG_INT_0 = "0";
            const string PREFIX_ABBRPACKAGE = "tmppkgdg";

            DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData setPackageDataMessage = new DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData();
            // Chosen before the try block so the finally block can remove the file.
            string attachFilePath = getAttachFileName(PREFIX_ABBRPACKAGE + FLAG_INT_0);
            CResourceUtility.GetResourceMessage(SECTIONNAME);

            try
            {
                // セットパッケージデータ生成
                setPackageDataMessage.OperatorInfo.AuthKey = this.m_AuthKey;
                setPackageDataMessage.LockKey = this.m_LockKey;
                // RequestItem GroupAbbr with Operation Delete selects group abbreviation deletion
                // on the device.
                setPackageDataMessage.RequestItem = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.RequestItemEnum.GroupAbbr;
                setPackageDataMessage.ReportInfo.Enable = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CReportInfo.EnableEnum.On;
                setPackageDataMessage.ReportInfo.Address = this.m_MyAddress;
                setPackageDataMessage.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                setPackageDataMessage.Operation = CAppReqSetPackageData.OperationEnum.Delete;
                setPackageDataMessage.FileFormat = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.FileFormatEnum.Csv;
                setPackageDataMessage.StartFlag = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message.CAppReqSetPackageData.StartFlagEnum.Off;
                setPackageDataMessage.ReportInfo = null;
                // Shared id counter, increased before use like in every other worker here.
                this.m_FileID++;
                setPackageDataMessage.FileID = this.m_FileID;


                // SOAPメッセージ作成
                rawMessage = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CXmlSerializeUtility.GetSerializedXml(setPackageDataMessage, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
                // Renames the element to the synchronous form used in the action string below.
                rawMessage = rawMessage.Replace("AppReqSetPackageData","AppReqSyncSetPackageData");

                SetHDDStatusInMessageHeader();

                // Writes the attachment and sets nExcuteCount to the builder's count before
                // sending. The count is therefore reported even if the device refuses the request.
                nExcuteCount = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.MakeGroupAbbrPackageData_CitrinForAll(
                    m_OapVersion.Major.ToString()
                    , m_OapVersion.Minor.ToString()
                    , this.m_ProductName
                    , attachFilePath
                    , grpList);

                myLogger.XmlLog("DeleteGroupAbbr_In", rawMessage);
                statusResponse = m_Req.Request(
                    "AppReqSyncSetPackageData",
                    currentProgress,
                    waitTime,
                    rawMessage,
                    attachFilePath,
                    IsAttachOutput);
                myLogger.XmlLog("DeleteGroupAbbr_Out", statusResponse);
                // The raw reply is kept in the instance for later inspection.
                m_Response = statusResponse;
                myLogger.log(attachFilePath, "DeleteGroupAbbr_AttachFileName", "");
                if (DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.IsAck(statusResponse, m_MessageNamespace))
                {
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("GroupAbbr") + ":" + GetMessageResource("Delete")), "I");
                }
                else
                {
                    // On refusal, m_Fault is replaced and each entry with a non-success code,
                    // compared ignoring case, is written to the user log.
                    m_Fault = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.CMessageUtility.GetFault(
                                statusResponse,
                                m_MessageNamespace);
                    // Write log
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("GroupAbbr") + ":" + GetMessageResource("Delete")), "E");
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int index = 0; index < m_Fault.ErrorList.Count; index++)
                        {
                            if (!m_Fault.ErrorList[index].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[index].ID + ": Code=" + m_Fault.ErrorList[index].SetErrorCode, "E");
                            }
                        }
                    }
                    // Returns false; the wrapper adds nExcuteCount to its total anyway.
                    return false;
                }

                return true;
            }
            catch (Exception ex)
            {
                // Exceptions, including a null error code, are logged as one general error and
                // give false.
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("GroupAbbr") + ":" + GetMessageResource("Delete")), "E");
                return false;
            }
            finally
            {
                // システムで使用した一時ファイルの削除
                if (File.Exists(attachFilePath))
                {
                    // The attachment is removed after success, refusal or exception, so no file
                    // from this call is left behind.
                    File.Delete(attachFilePath);
                }
            }
        }
    }
}
