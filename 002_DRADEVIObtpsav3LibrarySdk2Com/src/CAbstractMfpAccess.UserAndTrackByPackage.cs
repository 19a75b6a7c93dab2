/*
 * Sends user-authentication and track records to a device in batches, as CSV attachments to
 * synchronous set-package requests. The public wrappers pick records by EditFlag, or take all of
 * them when IsAll is set, and copy them into batches of PACKAGEDATA_COUNT. Each batch goes to the
 * matching Fnc_ method, which builds one request and writes the attachment file. It then sends the
 * request through m_Req and reports through the ref counter how many records the device accepted.
 * Every request reads m_AuthKey, m_LockKey and m_OapVersion and writes m_FileID, m_Response and
 * m_Fault on the instance. Fnc_RegistUserAuthSetting_byPackage and
 * Fnc_UpDataUserAuthSetting_byPackage send their collection as given, without filtering or
 * batching.
 */
using System;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	public abstract partial class CAbstractMfpAccess
	{
		/// <summary>
		/// Sends the collection as one Add package of user-auth records. On acknowledgement,
		/// executedCount becomes the number of records written to the attachment, if that number is
		/// positive. On a fault it becomes the number of error-list entries marked Success. On an
		/// exception it becomes 0. A device without user support returns true and leaves
		/// executedCount untouched.
		/// </summary>
		public bool Fnc_RegistUserAuthSetting_byPackage(ref int executedCount, CUserInfoCollection _UserInfoCollection, bool IsAll = false)
		{
			// Unsupported devices count as success, so a batching caller records no failure and
			// adds 0 for this batch.
			if (!isSupportUser())
			{
				return true;
			}
			string strReqMsg = null;
			string strResMsg = null;
			int timeout = 0;
			int waitTime = 1000;
			bool IsAttachOutput = true;
			CAppReqSetPackageData cAppReqSetPackageData = new CAppReqSetPackageData();
			// Temporary attachment path. The finally block deletes the file if it exists, whether
			// the call succeeds, faults or throws.
			string attachFile = getAttachFileName("tmppkgru0");
			try
			{
				cAppReqSetPackageData.OperatorInfo.AuthKey = m_AuthKey;
				cAppReqSetPackageData.LockKey = m_LockKey;
				cAppReqSetPackageData.RequestItem = CAppReqSetPackageData.RequestItemEnum.UserAuth;
				cAppReqSetPackageData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				cAppReqSetPackageData.ReportInfo.Address = m_MyAddress;
				cAppReqSetPackageData.ReportInfo.PortNo = m_CurrentCallbackPort;
				// Add marks these records as new. The update and delete senders differ from this
				// method mainly in this Operation value, the RequestItem and the attachment
				// prefix.
				cAppReqSetPackageData.Operation = CAppReqSetPackageData.OperationEnum.Add;
				cAppReqSetPackageData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				cAppReqSetPackageData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				cAppReqSetPackageData.ReportInfo = null;
				// m_FileID is incremented before serializing, so each request on this instance
				// carries a new FileID.
				m_FileID++;
				cAppReqSetPackageData.FileID = m_FileID;
				strReqMsg = CXmlSerializeUtility.GetSerializedXml(cAppReqSetPackageData, typeof(CAppReqSetPackageData), m_MessageNamespace);
				// The request is serialized under the asynchronous message name and then renamed
				// by string replacement. Replace rewrites every occurrence in the XML, including
				// the closing tag.
				strReqMsg = strReqMsg.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
				SetHDDStatusInMessageHeader();
				// Writes the CSV attachment from the collection and returns how many records it
				// packaged. This must happen before Request, which sends the file found at
				// attachFile.
				int packagedCount = CMessageUtility.MakeUserPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, attachFile, _UserInfoCollection);
				// The request is logged with the auth key masked. The response is logged as
				// received.
				myLogger.XmlLog("RegistUserAuthSetting_In", MaskAuthKeyForLog(strReqMsg));
				strResMsg = m_Req.Request("AppReqSyncSetPackageData", timeout, waitTime, strReqMsg, attachFile, IsAttachOutput);
				myLogger.XmlLog("RegistUserAuthSetting_Out", strResMsg);
				// The raw response replaces the previous one in m_Response.
				m_Response = strResMsg;
				myLogger.log(attachFile, "RegistUserAuthSetting_AttachmentFile", "");
				if (CMessageUtility.IsAck(strResMsg, m_MessageNamespace))
				{
					// A packaged count of zero or less leaves executedCount at its incoming value.
					if (packagedCount > 0)
					{
						executedCount = packagedCount;
					}
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "I");
				}
				else
				{
					// A fault discards the packaged count. The tally restarts from 0 and is
					// rebuilt from the fault's error list below.
					executedCount = 0;
					m_Fault = CMessageUtility.GetFault(strResMsg, m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "E");
					if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
					{
						// Entries whose SetErrorCode equals Success, compared case-insensitively
						// via ToUpper, add to the count. Every other entry is logged with its ID
						// and code. Example: entries Success, ERR, success give executedCount 2
						// and a false return.
						int count = m_Fault.ErrorList.Count - 1;
						for (int i = 0; i <= count; i++)
						{
							if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
							{
								myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
							}
							else
							{
								executedCount++;
							}
						}
					}
					return false;
				}
				return true;
			}
			catch (Exception)
			{
				// Any exception from serializing, packaging or the request zeroes the count and
				// returns false instead of propagating.
				executedCount = 0;
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "E");
				return false;
			}
			finally
			{
				if (System.IO.File.Exists(attachFile))
				{
					System.IO.File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// Copies user records marked Edit, or all records when IsAll is set, into batches and
		/// updates each batch through Fnc_UpDataUserAuthSetting_byPackage. A failed batch sets the
		/// result to false but does not stop later batches, and its partial count still joins the
		/// total. Example: with PACKAGEDATA_COUNT 100 and 250 edited records, requests go out with
		/// 100, 100 and 50 records, and executedCount ends as the sum of the three counts.
		/// </summary>
		public bool UpDataUserAuthSetting_byPackage(ref int executedCount, CUserInfoCollection _UserInfoCollection, bool IsAll = false)
		{
			try
			{
				CUserInfoCollection cUserInfoCollection = new CUserInfoCollection();
				int batchCount = 0;
				int totalCount = 0;
				bool result = true;
				int count = _UserInfoCollection.Count - 1;
				for (int i = 0; i <= count; i++)
				{
					if (IsAll)
					{
						cUserInfoCollection.Add(_UserInfoCollection[i].Copy());
						batchCount++;
					}
					else if (_UserInfoCollection[i].EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit)
					{
						cUserInfoCollection.Add(_UserInfoCollection[i].Copy());
						batchCount++;
					}
					// The check runs after every record, so a batch is sent as soon as it reaches
					// PACKAGEDATA_COUNT, before the next record is examined.
					if (batchCount >= PACKAGEDATA_COUNT)
					{
						// Reset so that an acknowledged batch without a positive packaged count
						// adds 0 instead of the previous batch's count.
						executedCount = 0;
						if (!Fnc_UpDataUserAuthSetting_byPackage(ref executedCount, cUserInfoCollection, IsAll))
						{
							batchCount = 0;
							cUserInfoCollection.Clear();
							totalCount += executedCount;
							result = false;
							// The branch has already done the batch reset, so continue moves
							// straight to the next record.
							continue;
						}
						batchCount = 0;
						cUserInfoCollection.Clear();
						totalCount += executedCount;
					}
				}
				// Sends the last, partial batch. If no record matches, nothing is sent and the
				// method returns true with executedCount 0.
				if (cUserInfoCollection.Count > 0)
				{
					executedCount = 0;
					if (!Fnc_UpDataUserAuthSetting_byPackage(ref executedCount, cUserInfoCollection, IsAll))
					{
						totalCount += executedCount;
						result = false;
					}
					else
					{
						totalCount += executedCount;
					}
				}
				// Until this point executedCount served as each batch's output. Only here does it
				// become the caller's total.
				executedCount = totalCount;
				return result;
			}
			catch (Exception)
			{
				// An exception returns false and leaves executedCount as it was when the failure
				// happened, not the accumulated total.
				return false;
			}
		}

		/// <summary>
		/// Same request as Fnc_RegistUserAuthSetting_byPackage, but with operation Change instead
		/// of Add. The collection is sent as given, so the caller does any filtering.
		/// </summary>
		public bool Fnc_UpDataUserAuthSetting_byPackage(ref int executedCount, CUserInfoCollection _UserInfoCollection, bool IsAll = false)
		{
			if (!isSupportUser())
			{
				return true;
			}
			string strReqMsg = null;
			string strResMsg = null;
			int timeout = 0;
			int waitTime = 1000;
			bool IsAttachOutput = true;
			CAppReqSetPackageData cAppReqSetPackageData = new CAppReqSetPackageData();
			string attachFile = getAttachFileName("tmppkguu0");
			try
			{
				cAppReqSetPackageData.OperatorInfo.AuthKey = m_AuthKey;
				cAppReqSetPackageData.LockKey = m_LockKey;
				cAppReqSetPackageData.RequestItem = CAppReqSetPackageData.RequestItemEnum.UserAuth;
				cAppReqSetPackageData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				cAppReqSetPackageData.ReportInfo.Address = m_MyAddress;
				cAppReqSetPackageData.ReportInfo.PortNo = m_CurrentCallbackPort;
				cAppReqSetPackageData.Operation = CAppReqSetPackageData.OperationEnum.Change;
				cAppReqSetPackageData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				cAppReqSetPackageData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				cAppReqSetPackageData.ReportInfo = null;
				m_FileID++;
				cAppReqSetPackageData.FileID = m_FileID;
				strReqMsg = CXmlSerializeUtility.GetSerializedXml(cAppReqSetPackageData, typeof(CAppReqSetPackageData), m_MessageNamespace);
				strReqMsg = strReqMsg.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
				SetHDDStatusInMessageHeader();
				int packagedCount = CMessageUtility.MakeUserPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, attachFile, _UserInfoCollection);
				myLogger.XmlLog("RegistUserAuthSetting_In", MaskAuthKeyForLog(strReqMsg));
				strResMsg = m_Req.Request("AppReqSyncSetPackageData", timeout, waitTime, strReqMsg, attachFile, IsAttachOutput);
				myLogger.XmlLog("RegistUserAuthSetting_Out", strResMsg);
				m_Response = strResMsg;
				myLogger.log(attachFile, "RegistUserAuthSetting_AttachmentFile", "");
				if (CMessageUtility.IsAck(strResMsg, m_MessageNamespace))
				{
					if (packagedCount > 0)
					{
						executedCount = packagedCount;
					}
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "I");
				}
				else
				{
					executedCount = 0;
					m_Fault = CMessageUtility.GetFault(strResMsg, m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "E");
					if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
					{
						int count = m_Fault.ErrorList.Count - 1;
						for (int i = 0; i <= count; i++)
						{
							if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
							{
								myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
							}
							else
							{
								executedCount++;
							}
						}
					}
					return false;
				}
				return true;
			}
			catch (Exception)
			{
				executedCount = 0;
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserSetting")), "E");
				return false;
			}
			finally
			{
				if (System.IO.File.Exists(attachFile))
				{
					System.IO.File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// Copies track records marked Delete, or all records when IsAll is set, into batches of
		/// PACKAGEDATA_COUNT and sends each through Fnc_DeleteTrack_byPackage. Batching, summing of
		/// counts and carrying on after a failed batch follow UpDataUserAuthSetting_byPackage.
		/// </summary>
		public bool DeleteTrack_byPackage(ref int executedCount, CTrackInfoCollection _TrackInfoCollection, bool IsAll = false)
		{
			try
			{
				CTrackInfoCollection cTrackInfoCollection = new CTrackInfoCollection();
				int batchCount = 0;
				int totalCount = 0;
				bool result = true;
				int count = _TrackInfoCollection.Count - 1;
				for (int i = 0; i <= count; i++)
				{
					if (IsAll)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						batchCount++;
					}
					else if (_TrackInfoCollection[i].EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Delete)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						batchCount++;
					}
					if (batchCount >= PACKAGEDATA_COUNT)
					{
						executedCount = 0;
						if (!Fnc_DeleteTrack_byPackage(ref executedCount, cTrackInfoCollection, IsAll))
						{
							batchCount = 0;
							cTrackInfoCollection.Clear();
							totalCount += executedCount;
							result = false;
							continue;
						}
						batchCount = 0;
						cTrackInfoCollection.Clear();
						totalCount += executedCount;
					}
				}
				if (cTrackInfoCollection.Count > 0)
				{
					executedCount = 0;
					if (!Fnc_DeleteTrack_byPackage(ref executedCount, cTrackInfoCollection, IsAll))
					{
						totalCount += executedCount;
						result = false;
					}
					else
					{
						totalCount += executedCount;
					}
				}
				executedCount = totalCount;
				return result;
			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// Sends one Track package with the Delete operation. It is gated on isSupportTrack instead
		/// of user support, and its counting and fault handling match the user-auth senders.
		/// </summary>
		public bool Fnc_DeleteTrack_byPackage(ref int executedCount, CTrackInfoCollection _TrackInfoCollection, bool IsAll = false)
		{
			if (!isSupportTrack())
			{
				return true;
			}
			string strReqMsg = null;
			string strResMsg = null;
			int timeout = 0;
			int waitTime = 1000;
			bool IsAttachOutput = true;
			CAppReqSetPackageData cAppReqSetPackageData = new CAppReqSetPackageData();
			string attachFile = getAttachFileName("tmppkgdt0");
			try
			{
				cAppReqSetPackageData.OperatorInfo.AuthKey = m_AuthKey;
				cAppReqSetPackageData.LockKey = m_LockKey;
				cAppReqSetPackageData.RequestItem = CAppReqSetPackageData.RequestItemEnum.Track;
				cAppReqSetPackageData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				cAppReqSetPackageData.ReportInfo.Address = m_MyAddress;
				cAppReqSetPackageData.ReportInfo.PortNo = m_CurrentCallbackPort;
				cAppReqSetPackageData.Operation = CAppReqSetPackageData.OperationEnum.Delete;
				cAppReqSetPackageData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				cAppReqSetPackageData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				cAppReqSetPackageData.ReportInfo = null;
				m_FileID++;
				cAppReqSetPackageData.FileID = m_FileID;
				strReqMsg = CXmlSerializeUtility.GetSerializedXml(cAppReqSetPackageData, typeof(CAppReqSetPackageData), m_MessageNamespace);
				strReqMsg = strReqMsg.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
				SetHDDStatusInMessageHeader();
				// Track records go through the track CSV writer, which returns the packaged record
				// count just as the user writer does.
				int packagedCount = CMessageUtility.MakeTrackPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, attachFile, _TrackInfoCollection);
				myLogger.XmlLog("DeleteTrack_In", MaskAuthKeyForLog(strReqMsg));
				strResMsg = m_Req.Request("AppReqSyncSetPackageData", timeout, waitTime, strReqMsg, attachFile, IsAttachOutput);
				myLogger.XmlLog("DeleteTrack_Out", strResMsg);
				m_Response = strResMsg;
				myLogger.log(attachFile, "DeleteTrack_AttachmentFile", "");
				if (CMessageUtility.IsAck(strResMsg, m_MessageNamespace))
				{
					if (packagedCount > 0)
					{
						executedCount = packagedCount;
					}
					// The log text adds the Delete label to the track setting name, so deletes can
					// be told apart from track writes.
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting") + ":" + GetMessageResource("Delete")), "I");
				}
				else
				{
					executedCount = 0;
					m_Fault = CMessageUtility.GetFault(strResMsg, m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting") + ":" + GetMessageResource("Delete")), "E");
					if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
					{
						int count = m_Fault.ErrorList.Count - 1;
						for (int i = 0; i <= count; i++)
						{
							if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
							{
								myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
							}
							else
							{
								executedCount++;
							}
						}
					}
					return false;
				}
				return true;
			}
			catch (Exception)
			{
				executedCount = 0;
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting") + ":" + GetMessageResource("Delete")), "E");
				return false;
			}
			finally
			{
				if (System.IO.File.Exists(attachFile))
				{
					System.IO.File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// Copies track records marked Edit, or all records when IsAll is set, into batches of
		/// PACKAGEDATA_COUNT for Fnc_WriteTrack_byPackageForUpdate. Each batch's count is added to
		/// the total, and any failed batch turns the result false while the remaining batches are
		/// still sent.
		/// </summary>
		public bool WriteTrack_byPackageForUpdate(ref int executedCount, CTrackInfoCollection _TrackInfoCollection, bool IsAll = false)
		{
			try
			{
				CTrackInfoCollection cTrackInfoCollection = new CTrackInfoCollection();
				int batchCount = 0;
				int totalCount = 0;
				bool result = true;
				int count = _TrackInfoCollection.Count - 1;
				for (int i = 0; i <= count; i++)
				{
					if (IsAll)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						batchCount++;
					}
					else if (_TrackInfoCollection[i].EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						batchCount++;
					}
					if (batchCount >= PACKAGEDATA_COUNT)
					{
						if (!Fnc_WriteTrack_byPackageForUpdate(ref executedCount, cTrackInfoCollection, IsAll))
						{
							batchCount = 0;
							cTrackInfoCollection.Clear();
							totalCount += executedCount;
							result = false;
							continue;
						}
						batchCount = 0;
						cTrackInfoCollection.Clear();
						totalCount += executedCount;
					}
				}
				if (cTrackInfoCollection.Count > 0)
				{
					if (!Fnc_WriteTrack_byPackageForUpdate(ref executedCount, cTrackInfoCollection, IsAll))
					{
						totalCount += executedCount;
						result = false;
					}
					else
					{
						totalCount += executedCount;
					}
				}
				executedCount = totalCount;
				return result;
			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// Sends one Track package with the Change operation. It filters its input again by the
		/// Edit flag, or takes all records when IsAll is set, so it can also be given a mixed
		/// collection directly. If nothing qualifies, it returns true without a request and without
		/// changing m_FileID or executedCount.
		/// </summary>
		public bool Fnc_WriteTrack_byPackageForUpdate(ref int executedCount, CTrackInfoCollection _TrackInfoCollection, bool IsAll = false)
		{
			if (!isSupportTrack())
			{
				return true;
			}
			string strReqMsg = null;
			string strResMsg = null;
			int timeout = 0;
			int waitTime = 1000;
			bool IsAttachOutput = true;
			CAppReqSetPackageData cAppReqSetPackageData = new CAppReqSetPackageData();
			string attachFile = getAttachFileName("tmppkgutU0");
			CTrackInfoCollection cTrackInfoCollection = null;
			try
			{
				cTrackInfoCollection = new CTrackInfoCollection();
				int count = _TrackInfoCollection.Count - 1;
				for (int i = 0; i <= count; i++)
				{
					if (IsAll)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						// With IsAll, continue skips the Edit test, so every record is copied
						// exactly once.
						continue;
					}
					if (_TrackInfoCollection[i].EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Edit)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
					}
				}
				// The early return inside try still runs the finally block, which finds no
				// attachment to delete.
				if (cTrackInfoCollection.Count == 0)
				{
					return true;
				}
				cAppReqSetPackageData.OperatorInfo.AuthKey = m_AuthKey;
				cAppReqSetPackageData.LockKey = m_LockKey;
				cAppReqSetPackageData.RequestItem = CAppReqSetPackageData.RequestItemEnum.Track;
				cAppReqSetPackageData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				cAppReqSetPackageData.ReportInfo.Address = m_MyAddress;
				cAppReqSetPackageData.ReportInfo.PortNo = m_CurrentCallbackPort;
				cAppReqSetPackageData.Operation = CAppReqSetPackageData.OperationEnum.Change;
				cAppReqSetPackageData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				cAppReqSetPackageData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				cAppReqSetPackageData.ReportInfo = null;
				m_FileID++;
				cAppReqSetPackageData.FileID = m_FileID;
				strReqMsg = CXmlSerializeUtility.GetSerializedXml(cAppReqSetPackageData, typeof(CAppReqSetPackageData), m_MessageNamespace);
				strReqMsg = strReqMsg.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
				SetHDDStatusInMessageHeader();
				// The filtered copy is packaged, not the caller's collection.
				int packagedCount = CMessageUtility.MakeTrackPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, attachFile, cTrackInfoCollection);
				myLogger.XmlLog("WriteTrackSettingForUpdate_In", MaskAuthKeyForLog(strReqMsg));
				strResMsg = m_Req.Request("AppReqSyncSetPackageData", timeout, waitTime, strReqMsg, attachFile, IsAttachOutput);
				myLogger.XmlLog("WriteTrackSettingForUpdate_Out", strResMsg);
				m_Response = strResMsg;
				myLogger.log(attachFile, "WriteTrackSettingForUpdate_AttachmentFile", "");
				if (CMessageUtility.IsAck(strResMsg, m_MessageNamespace))
				{
					if (packagedCount > 0)
					{
						executedCount = packagedCount;
					}
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "I");
				}
				else
				{
					executedCount = 0;
					m_Fault = CMessageUtility.GetFault(strResMsg, m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "E");
					if (m_Fault.ErrorList != null && m_Fault.ErrorList.Count > 0)
					{
						// Named faultCount because count already holds the record loop bound in
						// this method.
						int faultCount = m_Fault.ErrorList.Count - 1;
						for (int i = 0; i <= faultCount; i++)
						{
							if (!m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper()))
							{
								myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
							}
							else
							{
								executedCount++;
							}
						}
					}
					return false;
				}
				return true;
			}
			catch (Exception)
			{
				executedCount = 0;
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("TrackSetting")), "E");
				return false;
			}
			finally
			{
				if (System.IO.File.Exists(attachFile))
				{
					System.IO.File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// Copies track records marked Add, or all records when IsAll is set, into batches of
		/// PACKAGEDATA_COUNT for Fnc_WriteTrack_byPackageForAppend. Each batch's count is summed
		/// into executedCount, and a failed batch does not stop the later ones.
		/// </summary>
		public bool WriteTrack_byPackageForAppend(ref int executedCount, CTrackInfoCollection _TrackInfoCollection, bool IsAll = false)
		{
			try
			{
				CTrackInfoCollection cTrackInfoCollection = new CTrackInfoCollection();
				int batchCount = 0;
				int totalCount = 0;
				bool result = true;
				int count = _TrackInfoCollection.Count - 1;
				for (int i = 0; i <= count; i++)
				{
					if (IsAll)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						batchCount++;
					}
					else if (_TrackInfoCollection[i].EditFlag == DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag.Add)
					{
						cTrackInfoCollection.Add(_TrackInfoCollection[i].Copy());
						batchCount++;
					}
					if (batchCount >= PACKAGEDATA_COUNT)
					{
						if (!Fnc_WriteTrack_byPackageForAppend(ref executedCount, cTrackInfoCollection, IsAll))
						{
							batchCount = 0;
							cTrackInfoCollection.Clear();
							totalCount += executedCount;
							result = false;
							continue;
						}
						batchCount = 0;
						cTrackInfoCollection.Clear();
						totalCount += executedCount;
					}
				}
				if (cTrackInfoCollection.Count > 0)
				{
					if (!Fnc_WriteTrack_byPackageForAppend(ref executedCount, cTrackInfoCollection, IsAll))
					{
						totalCount += executedCount;
						result = false;
					}
					else
					{
						totalCount += executedCount;
					}
				}
				executedCount = totalCount;
				// With IsAll set, the method reports success even if some batches failed. In that
				// mode a partial failure shows only as a lower executedCount.
				if (IsAll)
				{
					result = true;
				}
				return result;
			}
			catch (Exception)
			{
				// An exception returns false no matter how IsAll is set, because the override
				// above is skipped.
				return false;
			}
		}
	}
}
