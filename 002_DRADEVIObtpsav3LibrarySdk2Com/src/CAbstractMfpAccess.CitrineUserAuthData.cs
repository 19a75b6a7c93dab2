/*
 * Pushes user card-authentication records and S/MIME address-book entries to a device through
 * synchronous package-data requests that carry a CSV file. The public wrappers split a user list
 * into batches of PACKAGEDATA_COUNT and hand each batch to a per-batch method. Each per-batch
 * method builds a CAppReqSetPackageData with Add, Change or Delete and serializes it. It renames
 * the message to AppReqSyncSetPackageData, writes the CSV to a temporary file, sends both through
 * m_Req and then deletes the file. Every request raises the shared m_FileID and stores the raw
 * reply in m_Response; a NAK also fills m_Fault.
 */
using System;
using System.IO;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using System.Windows.Forms;
using System.Management;



	/// <summary>
	/// Access for device 
	/// </summary>
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	public abstract partial class CAbstractMfpAccess {
     
        #region private Method

        #region User Valid Infomation

        /// <summary>
        /// User AuthData (CitrineS 対応用) 登録を行います
        /// ※ユーザー情報のレコード追加になる為フルアクセスでも行われる可能性があります。
        ///   アクセスレベルの制御は上位層で行います。
        /// </summary>
        /// <param name="_Users"></param>
        /// <returns></returns>
        public bool WriteUserAuthDataByPackage_Citrine(CUserInfoCollection _Users)
        {
            // Registers card auth data in batches. Any unmet precondition counts as success, and
            // only a thrown exception aborts with false. A null _Users throws at the loop below
            // and so yields false. An empty list sends nothing and returns true.
            CUserInfoCollection _localUsers = null;
            int icount = 0;

            bool ret = true;
            // Passed by ref to each batch call, which overwrites it with that batch's row count
            // less its failed entries. After the loop it describes only the last batch sent.
            int excute_count = 0;

            try
            {
                // With no user support or no auth device there is nothing to write, so these early
                // exits report true rather than an error.
                if (!isSupportUser())
                {
                    return true;
                }

                if (!isSupportAuthDevice())
                {
                    return true;
                }

                // Devices set to "BiometricAuth" are skipped entirely and the method still returns
                // true. A null DeviceAuthMethod would throw here, and the catch turns that into
                // false.
                if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
                {
                    return true;
                }

                _localUsers = new CUserInfoCollection();
                // Fills the batch and flushes it when it reaches PACKAGEDATA_COUNT. For example,
                // with a limit of 100 and 250 users that have AuthData, two full batches go out
                // inside the loop and the last 50 go out after it.
                for (int i = 0; i <= _Users.Count - 1; i++)
                {
                    // Users whose AuthData is null or empty are left out and do not count toward
                    // the batch size. Only this registering path applies the filter.
                    if (_Users[i].UserAuthData.AuthData == null || _Users[i].UserAuthData.AuthData.Length == 0)
                    {
                        continue;
                    }

                    _localUsers.Add(_Users[i].Copy());
                    icount += 1;

                    // icount tracks _localUsers.Count so the batch is sent exactly when it reaches
                    // the package limit.
                    if (icount >= PACKAGEDATA_COUNT)
                    {
                           if (!Fnc_RegistUserCardAuthDataByPackage_Citrine(_localUsers, ref excute_count)) {
                            // A failed batch is still cleared so later users start a fresh batch.
                            // The failure is kept in ret and the loop goes on, so one bad batch
                            // does not stop the rest being sent.
                            icount = 0;
                            _localUsers.Clear();
                            ret = false;
                        }
                           else {
                               icount = 0;
                               _localUsers.Clear();
                           }
                    }
                }
                // Sends the remainder that never reached a full batch, so the tail of the list is
                // not dropped.
                if (_localUsers.Count > 0)
                {
                    if (!Fnc_RegistUserCardAuthDataByPackage_Citrine(_localUsers, ref excute_count))
                    {
                        ret = false;
                    }
                } 
            }
            catch (Exception)
            {
				// undifined error
                return false;
            }
            return ret;
        }

        /// <summary>
        /// User AuthData 更新を行います。
        /// </summary>
        /// <returns></returns>
        public bool UpdataUserAuthDataByPackage_Citrine(CUserInfoCollection _Users)
        {
            // Same batching as the register wrapper, but every user is sent whether or not it has
            // AuthData, and each batch goes out as a Change operation.
            CUserInfoCollection _localUsers = null;
            int icount = 0;

            bool ret = true;
            int excute_count = 0;

            try
            {
                if (!isSupportUser())
                {
                    return true;
                }

                if (!isSupportAuthDevice())
                {
                    return true;
                }

                if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
                {
                    return true;
                }

                _localUsers = new CUserInfoCollection();
                for (int i = 0; i <= _Users.Count - 1; i++)
                {
                    // No AuthData filter here, so icount equals the number of users handed to the
                    // batch.
                    _localUsers.Add(_Users[i].Copy());
                    icount += 1;

                    if (icount >= PACKAGEDATA_COUNT)
                    {
                        // A false result only marks ret. The batch is cleared either way so the
                        // next users are not re-sent with it.
                        if (!Fnc_UpdataUserCardAuthDataByPackage_Citrine(_localUsers, ref excute_count))
                        {
                            icount = 0;
                            _localUsers.Clear();
                            ret = false;
                        }
                        else
                        {
                            icount = 0;
                            _localUsers.Clear();
                        }
                    }
                }
                if (_localUsers.Count > 0)
                {
                    if (!Fnc_UpdataUserCardAuthDataByPackage_Citrine(_localUsers, ref excute_count))
                    {
                        ret = false;
                    }
                }
            }
            catch (Exception)
            {
				// undifined error
                return false;
            }
            return ret;
        }

        /// <summary>
        /// User Authdata 削除を行います。
        /// </summary>
        /// <returns></returns>
        public bool DeleteUserAuthDataByPackage_Citrine(CUserInfoCollection _Users)
        {
            // Same batching as the other two wrappers, with each batch sent as a Delete operation.
            // Every user is included regardless of its AuthData.
            CUserInfoCollection _localUsers = null;
            int icount = 0;

            bool ret = true;
            int excute_count = 0;

            try
            {
                if (!isSupportUser())
                {
                    return true;
                }

                if (!isSupportAuthDevice())
                {
                    return true;
                }

                if (m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("BiometricAuth"))
                {
                    return true;
                }

                _localUsers = new CUserInfoCollection();
                for (int i = 0; i <= _Users.Count - 1; i++)
                {
                    _localUsers.Add(_Users[i].Copy());
                    icount += 1;

                    if (icount >= PACKAGEDATA_COUNT)
                    {
                        // On failure the batch is still cleared and later batches are still sent;
                        // only ret records the error.
                        if (!Fnc_DeleteUserCardAuthDataByPackage_Citrine(_localUsers, ref excute_count))
                        {
                            icount = 0;
                            _localUsers.Clear();
                            ret = false;
                        }
                        else
                        {
                            icount = 0;
                            _localUsers.Clear();
                        }
                    }
                }
                // Flushes the final partial batch; with an empty input nothing is sent and true is
                // returned.
                if (_localUsers.Count > 0)
                {
                    if (!Fnc_DeleteUserCardAuthDataByPackage_Citrine(_localUsers, ref excute_count))
                    {
                        ret = false;
                    }
                }
            }
            catch (Exception)
            {
                // undifined error
                return false;
            }
            return ret;
        }

        /// <summary>
        /// Set UserAuthData(Citrine 対応用)
        /// </summary>
        /// <param name="userList"></param>
        /// <param name="nExcuteCount"></param>
        /// <returns></returns>
        public bool Fnc_RegistUserCardAuthDataByPackage_Citrine(CUserInfoCollection userList, ref int nExcuteCount)
        {
            // Sends one batch of users as a CardAuthData Add request. nExcuteCount receives the
            // number of rows the file builder wrote, minus one for each non-"Success" entry in a
            // NAK. The return is true only on ACK.
            string reqStr = null;
            string resStr = null;
            int startIndex = 0;
            // Passed with startIndex 0 as the row window for the request call.
            int MAX_ROW_COUNT = 1000; // MFPに渡す最大件数

            bool ret = true;

            CAppReqSetPackageData req = new CAppReqSetPackageData();

            // The temporary CSV attachment path. The finally block deletes it on every exit,
            // including exceptions.
            string strFileName = getAttachFileName("tmppkgsCUD0");

            try
            {
                // make requestMsg
                req.OperatorInfo.AuthKey = m_AuthKey;
                // The auth key and lock key come from the shared session state set up elsewhere in
                // this class. They are copied into each request.
                req.LockKey = m_LockKey;
                req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                req.ReportInfo.Address = m_MyAddress;
                req.ReportInfo.PortNo = m_CurrentCallbackPort;
                req.Operation = CAppReqSetPackageData.OperationEnum.Add;

                req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;

                req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                // ReportInfo is nulled after being filled, so the serialized XML carries no report
                // element.
                req.ReportInfo = null;

                // file ID
                m_FileID += 1;
                // Each request raises the shared m_FileID before use, so consecutive package
                // requests from this instance get increasing IDs.
                req.FileID = m_FileID;

                // req -> xml
                reqStr = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
                // The request type is serialized as the asynchronous form and its element name is
                // rewritten to the synchronous one. This matches the operation name passed to
                // m_Req.Request below.
                reqStr = reqStr.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
                for (int i = 0; i <= userList.Count - 1; i++)
                {
                    // Every user in the batch is marked Add before the CSV file is built from the
                    // list.
                    userList[i].EditFlag = CEnumDefine.EEditFlag.Add;
                }

				// Check HDD status , empty or not 
				SetHDDStatusInMessageHeader();


                // File Make

                nExcuteCount = CMessageUtility.MakeUserAuthCardDataPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strFileName, userList);

                // By this point the message header holds the HDD status and the CSV file has been
                // written. The request XML is logged before sending and the reply after.
                myLogger.XmlLog("WriteUserAuthData_In", reqStr);
                // Sends the XML with strFileName as its attachment and blocks until the
                // synchronous reply arrives. ret is still true at this point.
                resStr = m_Req.Request("AppReqSyncSetPackageData", startIndex, MAX_ROW_COUNT, reqStr, strFileName, ret);
                myLogger.XmlLog("WriteUserAuthData_Out", resStr);

                // Keeps the raw reply on the instance so callers can inspect it after this method
                // returns.
                m_Response = resStr;

                myLogger.log(strFileName, "WriteUserAuthData_AttachmentFile", "");


                // ACK check
				if (CMessageUtility.IsAck(resStr, m_MessageNamespace))
                {
                        // On CitrineS devices the log names the data as "UserAuthData"; on other
                        // devices it uses the "ProgramKey" resource.
                        if (IsCitrineS(m_Device.SysObjectId))
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "I");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "I");
                        }
                }
                else
                {
                    // NAK fault type
                    m_Fault = CMessageUtility.GetFault(resStr, m_MessageNamespace);

                        if (IsCitrineS(m_Device.SysObjectId))
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "E");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");
                        }

                        // The comparison upper-cases both sides, so "success" in any case counts
                        // as success. For example, 10 rows with fault entries "SUCCESS", "E1" and
                        // "E2" leave nExcuteCount at 8.
                        if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                        {
                            for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
                            {
                                // Success以外はエラーとして扱う
                                if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                                {
                                    nExcuteCount -= 1;
                                    myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
                                }
                            }
                        }                   
                    // A NAK always returns false, even if every listed entry reported Success.
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                // Exceptions are always logged with the "ProgramKey" resource, whatever the device
                // type.
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");
                return false;
            }
            finally
            {
                    // Runs on ACK, NAK and exception alike, so no attachment file is left behind
                    // by this call.
                    if (File.Exists(strFileName))
                    {
                        File.Delete(strFileName);
                    }
            }

        }
        /// <summary>
        /// Update UserAuthData(Citrine 対応用)
        /// </summary>
        /// <param name="userList"></param>
        /// <param name="nExcuteCount"></param>
        /// <returns></returns>
        public bool Fnc_UpdataUserCardAuthDataByPackage_Citrine(CUserInfoCollection userList, ref int nExcuteCount)
        {
            // Sends one batch as a CardAuthData Change request. Unlike the Add path, it leaves
            // each user's EditFlag as it is before building the CSV. The row count and fault
            // handling follow the Add path.
            string reqStr = null;
            string resStr = null;
            int startIndex = 0;
            int MAX_ROW_COUNT = 1000; // MFPに渡す最大件数

            bool ret = true;

            CAppReqSetPackageData req = new CAppReqSetPackageData();

            string strFileName = getAttachFileName("tmppkgsCUD0");

            try
            {
                // make requestMsg
                req.OperatorInfo.AuthKey = m_AuthKey;
                req.LockKey = m_LockKey;
                req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                req.ReportInfo.Address = m_MyAddress;
                req.ReportInfo.PortNo = m_CurrentCallbackPort;
                // Change tells the device to update existing card auth records instead of adding
                // new ones.
                req.Operation = CAppReqSetPackageData.OperationEnum.Change;
                req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;

                req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                req.ReportInfo = null;

                // file ID
                m_FileID += 1;
                req.FileID = m_FileID;

                // req -> xml
                reqStr = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
                reqStr = reqStr.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				// Check HDD status , empty or not 
				SetHDDStatusInMessageHeader();

                // File Make
                nExcuteCount = CMessageUtility.MakeUserAuthCardDataPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strFileName, userList);

                // Logged under the same tags as the Add path, so the operation type can only be
                // told apart from the XML body.
                myLogger.XmlLog("WriteUserAuthData_In", reqStr);
                resStr = m_Req.Request("AppReqSyncSetPackageData", startIndex, MAX_ROW_COUNT, reqStr, strFileName, ret);
                myLogger.XmlLog("WriteUserAuthData_Out", resStr);

                m_Response = resStr;

                myLogger.log(strFileName, "WriteUserAuthData_AttachmentFile", "");


                // ACK check
				if (CMessageUtility.IsAck(resStr, m_MessageNamespace))
                {
                    // This path always logs with the "ProgramKey" resource; there is no CitrineS
                    // branch as in the Add and Delete paths.
                    myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "I");
                }
                else
                {
                    // NAK fault type
                    m_Fault = CMessageUtility.GetFault(resStr, m_MessageNamespace);

                    myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");

                        
                        if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                        {
                            for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
                            {
                                // Success以外はエラーとして扱う
                                if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                                {
                                    // Each non-"Success" fault entry lowers the count returned
                                    // through nExcuteCount by one.
                                    nExcuteCount -= 1;
                                    myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
                                }
                            }
                        }
                    // A NAK returns false, which makes the calling wrapper set its overall result
                    // to false.
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");
                return false;
            }
            finally
            {
                // Removes the temporary attachment whatever the outcome.
                if (File.Exists(strFileName))
                {
                    File.Delete(strFileName);
                }
            }
        }

        /// <summary>
        /// Delete UserAuthData(CITRINE 対応用)
        /// </summary>
        /// <param name="userList"></param>
        /// <param name="nExcuteCount"></param>
        /// <returns></returns>
        public bool Fnc_DeleteUserCardAuthDataByPackage_Citrine(CUserInfoCollection userList, ref int nExcuteCount)
        {
            // Sends one batch as a CardAuthData Delete request. It uses the same file builder and
            // the same temporary file prefix as Add and Change; only the Operation value differs.
            string reqStr = null;
            string resStr = null;
            int startIndex = 0;
            int MAX_ROW_COUNT = 1000; //MFP に渡す最大件数

            bool ret = true;

            CAppReqSetPackageData req = new CAppReqSetPackageData();

            string strFileName = getAttachFileName("tmppkgsCUD0");

            try
            {
                // make requestMsg
                req.OperatorInfo.AuthKey = m_AuthKey;
                req.LockKey = m_LockKey;
                req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
                req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                req.ReportInfo.Address = m_MyAddress;
                req.ReportInfo.PortNo = m_CurrentCallbackPort;
                // Delete asks the device to remove the records listed in the CSV. EditFlag is not
                // touched on this path.
                req.Operation = CAppReqSetPackageData.OperationEnum.Delete;
                req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                req.ReportInfo = null;

                // file ID
                m_FileID += 1;
                req.FileID = m_FileID;

                // req -> xml
                reqStr = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
                // The request is renamed to its synchronous form, as in the other package
                // requests.
                reqStr = reqStr.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				// Check HDD status , empty or not 
				SetHDDStatusInMessageHeader();

                // File Make

                nExcuteCount = CMessageUtility.MakeUserAuthCardDataPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strFileName, userList);

                myLogger.XmlLog("WriteUserAuthData_In", reqStr);
                resStr = m_Req.Request("AppReqSyncSetPackageData", startIndex, MAX_ROW_COUNT, reqStr, strFileName, ret);
                myLogger.XmlLog("WriteUserAuthData_Out", resStr);

                m_Response = resStr;

                myLogger.log(strFileName, "WriteUserAuthData_AttachmentFile", "");


                // ACK check
				if (CMessageUtility.IsAck(resStr, m_MessageNamespace))
                {
                        // On ACK the log resource is chosen by device type, as in the Add path.
                        if (IsCitrineS(m_Device.SysObjectId))
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "I");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "I");
                        }
                }
                else
                {
                    // NAK fault type
                    m_Fault = CMessageUtility.GetFault(resStr, m_MessageNamespace);

                        if (IsCitrineS(m_Device.SysObjectId))
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), "E");
                        }
                        else
                        {
                            myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");
                        }

                        if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                        {
                            for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
                            {
                                // Success以外はエラーとして扱う
                                if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                                {
                                    // Non-"Success" entries reduce the reported count and are
                                    // logged with their ID and code.
                                    nExcuteCount -= 1;
                                    myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
                                }
                            }
                        }

                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");
                return false;
            }
            finally
            {
                    // Cleanup of the attachment runs on every exit.
                    if (File.Exists(strFileName))
                    {
                        File.Delete(strFileName);
                    }
            }
        }
        #endregion


        /// <summary>
        ///アドレス帳の登録を行います。
        /// </summary>
        /// <returns></returns>
        public bool Fnc_WriteAbbrSmime_byPackage(CAbbrCollection SMimeList)
        {
            // Sends the whole S/MIME address list as one AbbrSmime Add request with no batching.
            // An unsupported device, a null list or an empty list returns true without contacting
            // the device.
            if (!isSupportAbbr())
            {
                return true;
            }
            if (SMimeList == null)
            {
                return true;
            }
            if (SMimeList.Count == 0)
            {
                return true;
            }

            string reqStr = null;
            string resStr = null;
            int startIndex = 0;
            // Passed with startIndex 0 as the row window for the request call.
            int MAX_ROW_COUNT = 1000;		// MFPに渡す最大件数

            bool ret = true;

            CAppReqSetPackageData req = new CAppReqSetPackageData();

            // Uses its own temporary file prefix, separate from the card auth paths, and deletes
            // the file in the finally block.
            string strFileName = getAttachFileName("tmppkgssa0");
            string strMsgAbbrAddress = CResourceUtility.GetResourceMessage("SetSMimeMsg");
            string strMsgCount = "/" + Convert.ToString(SMimeList.Count);

            try
            {
                // make requestMsg
                req.OperatorInfo.AuthKey = m_AuthKey;
                req.LockKey = m_LockKey;
                // AbbrSmime selects the address-book S/MIME data set instead of card auth data.
                req.RequestItem = CAppReqSetPackageData.RequestItemEnum.AbbrSmime;
                req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                req.ReportInfo.Address = m_MyAddress;
                req.ReportInfo.PortNo = m_CurrentCallbackPort;
                req.Operation = CAppReqSetPackageData.OperationEnum.Add;

                req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                req.ReportInfo = null;

                // file ID
                m_FileID += 1;
                // Raises the shared file ID, as every package request in this class does.
                req.FileID = m_FileID;

                // req -> xml
                reqStr = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
                reqStr = reqStr.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				// Check HDD status , empty or not 
				SetHDDStatusInMessageHeader();

                // File Make

                CMessageUtility.MakeAbbrSmimePackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strFileName, SMimeList);

                // The file builder's return value is not captured, so this path keeps no row
                // count.
                myLogger.XmlLog("WriteAbbrSmime_In", reqStr);
                resStr = m_Req.Request("AppReqSyncSetPackageData", startIndex, MAX_ROW_COUNT, reqStr, strFileName, ret);
                myLogger.XmlLog("WriteAbbrSmime_Out", resStr);

                m_Response = resStr;

                myLogger.log(strFileName, "WriteAbbrSmime_AttachFileName", "");


                // ACK check
				if (CMessageUtility.IsAck(resStr, m_MessageNamespace))
                {
                    myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "I");
                }
                else
                {
                    // add feature fault type
                    m_Fault = CMessageUtility.GetFault(resStr, m_MessageNamespace);

                    myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "E");

                    // Fault entries are only logged here; there is no count to adjust, and a NAK
                    // returns false.
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
                        {
                            // Success以外はエラーとして扱う
                            if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
                            }
                        }
                    }
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "E");
                return false;
            }
            finally
            {
                // Deletes the attachment on ACK, NAK or exception.
                if (File.Exists(strFileName))
                {
                    File.Delete(strFileName);
                }
            }
        }


        /// <summary>
        /// アドレス帳の更新を行います。
        /// </summary>
        /// <returns></returns>
        public bool UpdataAbbrSmime_byPackage(CAbbrCollection SMimeList)
        {
            // Sends address entries as Change requests in batches of PACKAGEDATA_COUNT. This
            // wrapper does not check isSupportAbbr itself; the batch method returns true when
            // abbreviations are unsupported. A null list throws in the loop and returns false.
            CAbbrCollection _localAbbr = null;
            int icount = 0;

            bool ret = true;


            try
            {
                _localAbbr = new CAbbrCollection();
                // With a limit of 100, 230 entries are sent as 100 and 100 inside the loop, then
                // 30 after it.
                for (int i = 0; i <= SMimeList.Count - 1; i++)
                {
                    _localAbbr.Add(SMimeList[i].Copy());
                    icount += 1;

                    if (icount >= PACKAGEDATA_COUNT)
                    {
                        // A failed full batch sets ret to false and is cleared, and the loop keeps
                        // sending the remaining entries.
                        if (!Fnc_UpdataAbbrSmime_byPackage(_localAbbr))
                        {
                            icount = 0;
                            _localAbbr.Clear();
                            ret = false;
                        }
                        else
                        {
                            icount = 0;
                            _localAbbr.Clear();
                        }
                    }
                }
                // The final partial batch is flushed here.
                if (_localAbbr.Count > 0)
                {
                    if (!Fnc_UpdataAbbrSmime_byPackage(_localAbbr))
                    {
                        // A failure of the final batch returns false at once, which gives the same
                        // result as setting ret.
                        return false;
                    }
                }
            }
            catch (Exception)
            {
				// undifined error
                return false;
            }
            return ret;

        }

        /// <summary>
        ///アドレス帳更新を行います。
        /// </summary>
        /// <returns></returns>
        public bool Fnc_UpdataAbbrSmime_byPackage(CAbbrCollection SMimeList)
        {
            // Null or empty input counts as success, so the wrapper's final flush of an empty
            // batch could never fail here.
            if (!isSupportAbbr())
            {
                return true;
            }
            if (SMimeList == null)
            {
                return true;
            }
            if (SMimeList.Count == 0)
            {
                return true;
            }

            string reqStr = null;
            string resStr = null;
            int startIndex = 0;
            int MAX_ROW_COUNT = 1000;		// MFPに渡す最大件数

            bool ret = true;

            CAppReqSetPackageData req = new CAppReqSetPackageData();

            string strFileName = getAttachFileName("tmppkgssa0");
            string strMsgAbbrAddress = CResourceUtility.GetResourceMessage("SetSMimeMsg");
            string strMsgCount = "/" + Convert.ToString(SMimeList.Count);

            try
            {
                // make requestMsg
                req.OperatorInfo.AuthKey = m_AuthKey;
                req.LockKey = m_LockKey;
                req.RequestItem = CAppReqSetPackageData.RequestItemEnum.AbbrSmime;
                req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                req.ReportInfo.Address = m_MyAddress;
                req.ReportInfo.PortNo = m_CurrentCallbackPort;
                // Change updates existing address entries with the rows in the CSV.
                req.Operation = CAppReqSetPackageData.OperationEnum.Change;

                req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                req.ReportInfo = null;

                // file ID
                m_FileID += 1;
                req.FileID = m_FileID;

                // req -> xml
                reqStr = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
                reqStr = reqStr.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				// Check HDD status , empty or not 
				SetHDDStatusInMessageHeader();

                // File Make

                CMessageUtility.MakeAbbrSmimePackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strFileName, SMimeList);

                myLogger.XmlLog("WriteAbbrSmime_In", reqStr);
                resStr = m_Req.Request("AppReqSyncSetPackageData", startIndex, MAX_ROW_COUNT, reqStr, strFileName, ret);
                myLogger.XmlLog("WriteAbbrSmime_Out", resStr);

                m_Response = resStr;

                myLogger.log(strFileName, "WriteAbbrSmime_AttachFileName", "");


                // ACK check
				if (CMessageUtility.IsAck(resStr, m_MessageNamespace))
                {
                    myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "I");
                }
                else
                {
                    // add feature fault type
                    m_Fault = CMessageUtility.GetFault(resStr, m_MessageNamespace);

                    myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "E");

                    // On NAK each non-"Success" entry is logged by ID and code before returning
                    // false.
                    if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
                    {
                        for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
                        {
                            // Success以外はエラーとして扱う
                            if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
                            {
                                myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
                            }
                        }
                    }
                    return false;
                }
                return true;
            }
            catch (Exception)
            {
                myLogger.UserLog(String.Format(GetMessageResource("SetPackageData"), GetMessageResource("AbbrSmime")), "E");
                return false;
            }
            finally
            {
                // Removes the temporary attachment regardless of the outcome.
                if (File.Exists(strFileName))
                {
                    File.Delete(strFileName);
                }
            }
        }

        #endregion

	}
}
