/*
 * Sends address-book abbreviations, group abbreviations and program keys to the device in batches
 * through the synchronous package-data request. Each public *_byPackage method picks entries from
 * a collection by edit flag or send mode and buffers them. It hands every full buffer of
 * PACKAGEDATA_COUNT entries, then any remainder, to a matching Fnc_ method. Fnc_DeleteAbbr,
 * Fnc_RegistAbbr, Fnc_RegistGroupAbbr and Fnc_RegistProgramKey each serialize a
 * CAppReqSetPackageData header, build the entries into a temporary attach file, post both through
 * m_Req and delete the file afterwards. These methods share instance state: each batch increments
 * m_FileID, m_Response keeps the last reply, and m_Fault is set when a non-ack reply is logged.
 */
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
using System;
using System.IO;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.BaseLayer;

	public abstract partial class CAbstractMfpAccess
	{

		/// <summary>
		/// Deletes entries in batches: with IsAll every entry is selected, otherwise only those
		/// flagged Delete. A failing batch makes the result false, but later batches are still
		/// sent. nExcuteCount ends as the sum of the counts the batches reported. If an exception
		/// escapes here it is not set to that total.
		/// </summary>
		public bool DeleteAbbr_byPackage(CAbbrCollection abbrList, ref int nExcuteCount, bool IsAll = false)
		{
			CAbbrCollection colSetAbbr = null;

			int nExcuteCount_Reg = 0;
			int nExcuteCount_Total = 0;
			bool bRet = true;

			try
			{
				colSetAbbr = new CAbbrCollection();

				for (int i = 0; i < abbrList.Count; i++)
				{

					if (IsAll)
					{
						colSetAbbr.Add(abbrList[i].Copy());
						nExcuteCount_Reg++;
					}
					else
					{
						if (abbrList[i].EditFlag == CEnumDefine.EEditFlag.Delete)
						{
							colSetAbbr.Add(abbrList[i].Copy());
							nExcuteCount_Reg++;
						}
					}
					// Flushing exactly when the buffer reaches PACKAGEDATA_COUNT keeps each
					// request at or below that size. For example, with a limit of 100, 250
					// selected entries go out as 100, 100 and then 50 after the loop.
					if (nExcuteCount_Reg >= PACKAGEDATA_COUNT)
					{
						// nExcuteCount is reused as each batch's own result. It is added to the
						// running total whether or not the batch succeeded.
						if (!Fnc_DeleteAbbr_byPackage(colSetAbbr, ref nExcuteCount))
						{
							nExcuteCount_Reg = 0; ;
							colSetAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
							bRet = false;
						}
						else
						{
							nExcuteCount_Reg = 0; ;
							colSetAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						}
					}
				}

				// Sends the remainder that never reached the limit. When nothing was selected this
				// is skipped and the total stays 0.
				if (colSetAbbr.Count > 0)
				{
					if (!Fnc_DeleteAbbr_byPackage(colSetAbbr, ref nExcuteCount))
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						bRet = false;
					}
					else
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
					}
				}
				nExcuteCount = nExcuteCount_Total;
			}
			catch (Exception)
			{

				return false;
			}
			return bRet;
		}

		/// <summary>
		/// Sends one batch as a delete package and returns whether the device acknowledged it. When
		/// isSupportAbbr() is false it returns true at once without sending anything. nExcuteCount
		/// becomes the count returned by the package builder and is not lowered for errors in a
		/// fault reply.
		/// </summary>
		public bool Fnc_DeleteAbbr_byPackage(CAbbrCollection abbrList, ref int nExcuteCount)
		{
			if (isSupportAbbr() == false)
			{
				return true;
			}

			string strBody = null;
			string strResponse = null;
			int nTimeout = 0;
			int nTransaction = 1000;
			bool bIsBypass = true;
			CAppReqSetPackageData reqSetAbbr = new CAppReqSetPackageData();
			// Name of the temporary attach file for this batch; the finally block removes the file
			// whatever the outcome.
			string strAFName = getAttachFileName("tmppkgda0");

			string strMsg = CResourceUtility.GetResourceMessage("DeleteAbbrMsg");
			string strData = "";
			strData += "/" + Convert.ToString(abbrList.Count);
			try
			{
				reqSetAbbr.OperatorInfo.AuthKey = m_AuthKey;
				reqSetAbbr.LockKey = m_LockKey;
				reqSetAbbr.RequestItem = CAppReqSetPackageData.RequestItemEnum.Abbr;
				reqSetAbbr.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				reqSetAbbr.ReportInfo.Address = m_MyAddress;
				reqSetAbbr.ReportInfo.PortNo = m_CurrentCallbackPort;
				reqSetAbbr.Operation = CAppReqSetPackageData.OperationEnum.Delete;
				reqSetAbbr.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				reqSetAbbr.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				// Nulled before serialization, so the report settings assigned above do not reach
				// the serialized object.
				reqSetAbbr.ReportInfo = null;

				// m_FileID is shared by all Fnc_ methods, so every batch of any kind carries a
				// FileID one above the previous one.
				m_FileID = m_FileID + 1;
				reqSetAbbr.FileID = m_FileID;

				strBody = CXmlSerializeUtility.GetSerializedXml(reqSetAbbr, typeof(CAppReqSetPackageData), this.m_MessageNamespace);

				// Replaces every occurrence of the element name so the body matches the
				// synchronous action name passed to m_Req.Request below.
				strBody = strBody.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();
				// Builds the batch into the attach file named strAFName before the request that
				// carries it. The returned count becomes this batch's nExcuteCount.
				nExcuteCount = CMessageUtility.MakeAbbrPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strAFName, abbrList, CCommon.eOperation.Delete);

				myLogger.XmlLog("DeleteAbbr_In", strBody);
				// nTimeout and nTransaction are passed as set above; the raw reply is stored in
				// m_Response so callers can inspect it after the call.
				strResponse = m_Req.Request("AppReqSyncSetPackageData", nTimeout, nTransaction, strBody, strAFName, bIsBypass);
				myLogger.XmlLog("DeleteAbbr_Out", strResponse);
				m_Response = strResponse;
				myLogger.log(strAFName, "DeleteAbbr_AttachFileName", "");
				if (CMessageUtility.IsAck(strResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("Abbr") + ":" + GetMessageResource("Delete"))), "I");
				}
				else
				{
					// The parsed fault stays in m_Fault after returning, so a caller can read its
					// ErrorList.
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("Abbr") + ":" + GetMessageResource("Delete"))), "E");
					if (!(m_Fault.ErrorList == null))
					{
						if (m_Fault.ErrorList.Count > 0)
						{
							for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
							{
								// Compares case-insensitively against "Success", so only real
								// failures are logged with their ID. A null SetErrorCode would
								// throw here and end in the catch, which also returns false.
								if (!(m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
								{
									myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
								}
							}
						}
					}

					return false;

				}

				return true;
			}
			catch (Exception ex)
			{
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("Abbr") + ":" + GetMessageResource("Delete"))), "E");
				return false;
			}
			finally
			{
				// Runs after every return inside the try, including the failure paths, so no
				// attach file is left behind.
				if ((File.Exists(strAFName)))
				{
					File.Delete(strAFName);
				}
			}
		}
		/// <summary>
		/// Copy selects every entry, Modifi only those flagged Change, and Append only those
		/// flagged New. Any other operation selects nothing, so no request is sent. Batching and
		/// count summing work as in DeleteAbbr_byPackage, with the same eOperation passed to every
		/// batch.
		/// </summary>
		public bool RegistAbbr_byPackage(CAbbrCollection abbrList, ref int nExcuteCount, E_WRITE_OPERATION eOperation = E_WRITE_OPERATION.Copy)
		{
			CAbbrCollection colSetAbbr = null;

			int nExcuteCount_Reg = 0;
			int nExcuteCount_Total = 0;
			bool bRet = true;

			try
			{
				colSetAbbr = new CAbbrCollection();

				for (int i = 0; i < abbrList.Count; i++)
				{

					if (eOperation == E_WRITE_OPERATION.Copy)
					{
						colSetAbbr.Add(abbrList[i].Copy());
						nExcuteCount_Reg++;
					}
					else if (eOperation == E_WRITE_OPERATION.Modifi)
					{
						//IDあるものは更新のみ行う。（倫理上処理しなくてもいいものは処理しない）
						if (abbrList[i].EditFlag == CEnumDefine.EEditFlag.Change)
						{
							colSetAbbr.Add(abbrList[i].Copy());
							nExcuteCount_Reg++;
						}
					}
					else if (eOperation == E_WRITE_OPERATION.Append)
					{
						if (abbrList[i].EditFlag == CEnumDefine.EEditFlag.New)
						{
							colSetAbbr.Add(abbrList[i].Copy());
							nExcuteCount_Reg++;
						}

					}
					if (nExcuteCount_Reg >= PACKAGEDATA_COUNT)
					{
						if (!Fnc_RegistAbbr_byPackage(colSetAbbr, ref nExcuteCount, eOperation))
						{
							nExcuteCount_Reg = 0; ;
							colSetAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
							bRet = false;
						}
						else
						{
							nExcuteCount_Reg = 0; ;
							colSetAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						}
					}
				}

				if (colSetAbbr.Count > 0)
				{
					if (!Fnc_RegistAbbr_byPackage(colSetAbbr, ref nExcuteCount, eOperation))
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						bRet = false;
					}
					else
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
					}
				}
				nExcuteCount = nExcuteCount_Total;
			}
			catch (Exception)
			{
				return false;
			}
			// With Copy the method reports success even if a batch failed. For any other operation
			// it returns false if at least one batch failed.
			if (eOperation == E_WRITE_OPERATION.Copy)
			{
				return true;
			}
			else
			{
				return bRet;
			}
		}
		/// <summary>
		/// Sends one batch of abbreviations. Like the delete method, it returns true without
		/// sending anything when isSupportAbbr() is false.
		/// </summary>
		public bool Fnc_RegistAbbr_byPackage(CAbbrCollection abbrList, ref int nExcuteCount, E_WRITE_OPERATION eOperation = E_WRITE_OPERATION.Copy)
		{
			if (isSupportAbbr() == false)
			{
				return true;
			}

			string strBody = null;
			string strResponse = null;
			int nTimeout = 0;
			int nTransaction = 1000;
			bool bIsBypass = true;
			CAppReqSetPackageData reqSetAbbr = new CAppReqSetPackageData();
			string strAFName = getAttachFileName("tmppkgsa0");

			string strMsg = CResourceUtility.GetResourceMessage("SetAbbrMsg");
			string strData = "";
			strData += "/" + Convert.ToString(abbrList.Count);

			bool bOperationCopy = false;
			if (eOperation == E_WRITE_OPERATION.Copy)
			{
				bOperationCopy = true;
			}

			bool bOperationChange = false;
			if (eOperation == E_WRITE_OPERATION.Modifi)
			{
				bOperationChange = true;
			}

			try
			{
				reqSetAbbr.OperatorInfo.AuthKey = m_AuthKey;
				reqSetAbbr.LockKey = m_LockKey;
				reqSetAbbr.RequestItem = CAppReqSetPackageData.RequestItemEnum.Abbr;
				reqSetAbbr.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				reqSetAbbr.ReportInfo.Address = m_MyAddress;
				reqSetAbbr.ReportInfo.PortNo = m_CurrentCallbackPort;
				// The request's Operation is Change only for Modifi; Copy and Append both send
				// Add.
				if (bOperationChange)
				{
					reqSetAbbr.Operation = CAppReqSetPackageData.OperationEnum.Change;
				}
				else
				{
					reqSetAbbr.Operation = CAppReqSetPackageData.OperationEnum.Add;
				}
				reqSetAbbr.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				reqSetAbbr.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				reqSetAbbr.ReportInfo = null;

				m_FileID = m_FileID + 1;
				reqSetAbbr.FileID = m_FileID;

				strBody = CXmlSerializeUtility.GetSerializedXml(reqSetAbbr, typeof(CAppReqSetPackageData), this.m_MessageNamespace);

				strBody = strBody.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();
				// The package file's operation is chosen separately from the request: Copy builds
				// it with CCommon.eOperation.Delete, Modifi with Change, and every other value
				// with Add.
				if (bOperationCopy)
				{
					nExcuteCount = CMessageUtility.MakeAbbrPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strAFName, abbrList, CCommon.eOperation.Delete);
				}
				else if (bOperationChange)
				{
					nExcuteCount = CMessageUtility.MakeAbbrPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strAFName, abbrList, CCommon.eOperation.Change);
				}
				else
				{
					nExcuteCount = CMessageUtility.MakeAbbrPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strAFName, abbrList, CCommon.eOperation.Add);
				}

				myLogger.XmlLog("RegistAbbr_In", strBody);
				strResponse = m_Req.Request("AppReqSyncSetPackageData", nTimeout, nTransaction, strBody, strAFName, bIsBypass);
				myLogger.XmlLog("RegistAbbr_Out", strResponse);
				m_Response = strResponse;
				myLogger.log(strAFName, "RegistAbbr_AttachFileName", "");
				if (CMessageUtility.IsAck(strResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("Abbr"))), "I");
				}
				else
				{
					// When the reply lets per-entry failure status be recorded on abbrList, the
					// batch counts as done. True is returned without filling m_Fault or lowering
					// nExcuteCount.
					if (CMessageUtility.SetWriteFailedStatusForAbbrForPackage(strResponse, this.m_MessageNamespace, ref abbrList))
					{
						return true;
					}
					else
					{
					
					
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("Abbr"))), "E");
					if (!(m_Fault.ErrorList == null))
					{
						if (m_Fault.ErrorList.Count > 0)
						{
							for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
							{
								if (!(m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
								{
									myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
									// Each non-success error lowers the count. For example, 50
									// entries built with 3 failed errors leaves nExcuteCount at
									// 47, and the caller adds 47 to its total.
									nExcuteCount = nExcuteCount - 1;
								}
							}
						}
					}

					return false;
					}
				}

				return true;
			}
			catch (Exception ex)
			{
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("Abbr"))), "E");
				return false;
			}
			finally
			{
				if ((File.Exists(strAFName)))
				{
					File.Delete(strAFName);
				}
			}
		}

		/// <summary>
		/// Selects groups flagged New or Change and sends them in batches, summing the counts each
		/// batch reports. bRet is never set to false here, so the result is true unless an
		/// exception escapes. Failed batches show only in the logs and in the lowered counts.
		/// </summary>
		public bool RegistGroupAbbr_byPackage(CGroupAbbrCollection grpList, ref int nExcuteCount)
		{
			CGroupAbbrCollection colgrpAbbr = null;

			int nExcuteCount_Reg = 0;
			int nExcuteCount_Total = 0;
			bool bRet = true;

			try
			{
				colgrpAbbr = new CGroupAbbrCollection();

				for (int i = 0; i < grpList.Count; i++)
				{
					// Entries with any other flag are skipped but still pass the limit check
					// below. That check cannot fire twice in a row, because the count resets after
					// each flush.
					if (grpList[i].EditFlag == CEnumDefine.EEditFlag.New || grpList[i].EditFlag == CEnumDefine.EEditFlag.Change)
					{
						colgrpAbbr.Add(grpList[i].Copy());
						nExcuteCount_Reg++;
					}
					if (nExcuteCount_Reg >= PACKAGEDATA_COUNT)
					{
						if (!Fnc_RegistGroupAbbr_byPackage(colgrpAbbr, ref nExcuteCount))
						{
							nExcuteCount_Reg = 0; ;
							colgrpAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						}
						else
						{
							nExcuteCount_Reg = 0; ;
							colgrpAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						}
					}
				}

				if (colgrpAbbr.Count > 0)
				{
					if (!Fnc_RegistGroupAbbr_byPackage(colgrpAbbr, ref nExcuteCount))
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
					}
					else
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
					}
				}
				nExcuteCount = nExcuteCount_Total;
			}
			catch (Exception)
			{
				return false;
			}
			return bRet;
		}

		/// <summary>
		/// Sends one batch of group abbreviations as an Add package. It is gated by
		/// isSupportAbbr(), like the abbreviation methods, and returns true without sending when
		/// that is false.
		/// </summary>
		public bool Fnc_RegistGroupAbbr_byPackage(CGroupAbbrCollection grpList, ref int nExcuteCount)
		{
			if (isSupportAbbr() == false)
			{
				return true;
			}

			string strBody = null;
			string strResponse = null;
			int nTimeout = 0;
			int nTransaction = 1000;
			bool bIsBypass = true;
			CAppReqSetPackageData reqSetGrpAbbr = new CAppReqSetPackageData();
			string strAFName = getAttachFileName("tmppkgsg0");

			string strMsg = CResourceUtility.GetResourceMessage("SetGroupAbbrMsg");
			string strData = "";
			strData += "/" + Convert.ToString(grpList.Count);
			try
			{
				reqSetGrpAbbr.OperatorInfo.AuthKey = m_AuthKey;
				reqSetGrpAbbr.LockKey = m_LockKey;
				reqSetGrpAbbr.RequestItem = CAppReqSetPackageData.RequestItemEnum.GroupAbbr;
				reqSetGrpAbbr.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				reqSetGrpAbbr.ReportInfo.Address = m_MyAddress;
				reqSetGrpAbbr.ReportInfo.PortNo = m_CurrentCallbackPort;
				reqSetGrpAbbr.Operation = CAppReqSetPackageData.OperationEnum.Add;
				reqSetGrpAbbr.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				reqSetGrpAbbr.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				reqSetGrpAbbr.ReportInfo = null;

				m_FileID = m_FileID + 1;
				reqSetGrpAbbr.FileID = m_FileID;

				strBody = CXmlSerializeUtility.GetSerializedXml(reqSetGrpAbbr, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				strBody = strBody.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();
				// This builder takes no operation argument, unlike the abbreviation builder. Its
				// returned count is the starting value that fault errors reduce below.
				nExcuteCount = CMessageUtility.MakeGroupAbbrPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strAFName, grpList);

				myLogger.XmlLog("RegistGroupAbbr_In", strBody);
				strResponse = m_Req.Request("AppReqSyncSetPackageData", nTimeout, nTransaction, strBody, strAFName, bIsBypass);
				myLogger.XmlLog("RegistGroupAbbr_Out", strResponse);
				m_Response = strResponse;
				myLogger.log(strAFName, "RegistGroupAbbr_AttachFileName", "");
				if (CMessageUtility.IsAck(strResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("GroupAbbr"))), "I");
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("GroupAbbr"))), "E");
					if (!(m_Fault.ErrorList == null))
					{
						if (m_Fault.ErrorList.Count > 0)
						{
							for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
							{
								if (!(m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
								{
									myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
									// Subtracts one for each failed entry, so the total the caller
									// sums drops by the number of non-success errors.
									nExcuteCount = nExcuteCount - 1;
								}
							}
						}
					}

					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("GroupAbbr"))), "E");
				return false;
			}
			finally
			{
				if ((File.Exists(strAFName)))
				{
					File.Delete(strAFName);
				}
			}
		}

		/// <summary>
		/// Uses the same batching and result rule as the group method. The result is true unless an
		/// exception escapes, and nExcuteCount is the sum of the per-batch counts.
		/// </summary>
		public bool RegistProgramKey_byPackage(CProgramKeyCollection pgList, ref int nExcuteCount)
		{
			CProgramKeyCollection colpgAbbr = null;

			int nExcuteCount_Reg = 0;
			int nExcuteCount_Total = 0;
			bool bRet = true;

			try
			{
				colpgAbbr = new CProgramKeyCollection();

				for (int i = 0; i < pgList.Count; i++)
				{

					if (pgList[i].EditFlag == CEnumDefine.EEditFlag.New || pgList[i].EditFlag == CEnumDefine.EEditFlag.Change)
					{
						// The original entry object is buffered rather than a Copy() of it, unlike
						// the other selection loops in this class.
						colpgAbbr.Add(pgList[i]);
						nExcuteCount_Reg++;
					}

					if (nExcuteCount_Reg >= PACKAGEDATA_COUNT)
					{
						if (!Fnc_RegistProgramKey_byPackage(colpgAbbr, ref nExcuteCount))
						{
							nExcuteCount_Reg = 0; ;
							colpgAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						}
						else
						{
							nExcuteCount_Reg = 0; ;
							colpgAbbr.Clear();
							nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
						}
					}
				}

				if (colpgAbbr.Count > 0)
				{
					if (!Fnc_RegistProgramKey_byPackage(colpgAbbr, ref nExcuteCount))
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
					}
					else
					{
						nExcuteCount_Total = nExcuteCount_Total + nExcuteCount;
					}
				}
				nExcuteCount = nExcuteCount_Total;
			}
			catch (Exception)
			{
				return false;
			}
			return bRet;
		}

		/// <summary>
		/// Sends one batch of program keys as an Add package. When isSupportProgramKey() is false
		/// it returns true without sending. For a fault reply, nExcuteCount drops by one for each
		/// non-success error before false is returned.
		/// </summary>
		public bool Fnc_RegistProgramKey_byPackage(CProgramKeyCollection pgList, ref int nExcuteCount)
		{
			if (isSupportProgramKey() == false)
			{
				return true;
			}

			string strBody = null;
			string strResponse = null;
			int nTimeout = 0;
			int nTransaction = 1000;
			bool bIsBypass = true;
			CAppReqSetPackageData reqSetProgramKey = new CAppReqSetPackageData();
			string strAFName = getAttachFileName("tmppkgsp0");

			string strMsg = CResourceUtility.GetResourceMessage("SetProgramKeyMsg");
			string strData = "";
			strData += "/" + Convert.ToString(pgList.Count);
			try
			{
				reqSetProgramKey.OperatorInfo.AuthKey = m_AuthKey;
				reqSetProgramKey.LockKey = m_LockKey;
				reqSetProgramKey.RequestItem = CAppReqSetPackageData.RequestItemEnum.ProgramKey;
				reqSetProgramKey.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				reqSetProgramKey.ReportInfo.Address = m_MyAddress;
				reqSetProgramKey.ReportInfo.PortNo = m_CurrentCallbackPort;
				reqSetProgramKey.Operation = CAppReqSetPackageData.OperationEnum.Add;
				reqSetProgramKey.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				reqSetProgramKey.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				reqSetProgramKey.ReportInfo = null;

				m_FileID = m_FileID + 1;
				reqSetProgramKey.FileID = m_FileID;

				strBody = CXmlSerializeUtility.GetSerializedXml(reqSetProgramKey, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				strBody = strBody.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();
				// Builds the program-key package into the attach file; the returned count is what
				// the error loop below reduces.
				nExcuteCount = CMessageUtility.MakeProgramPackageData_Citrin(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strAFName, pgList);

				myLogger.XmlLog("RegistProgramKey_In", strBody);
				strResponse = m_Req.Request("AppReqSyncSetPackageData", nTimeout, nTransaction, strBody, strAFName, bIsBypass);
				myLogger.XmlLog("RegistProgramKey_Out", strResponse);
				m_Response = strResponse;
				myLogger.log(strAFName, "RegistProgramKey_AttachFileName", "");
				if (CMessageUtility.IsAck(strResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("ProgramKey"))), "I");
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("ProgramKey"))), "E");
					if (!(m_Fault.ErrorList == null))
					{
						if (m_Fault.ErrorList.Count > 0)
						{
							for (int i = 0; i <= m_Fault.ErrorList.Count - 1; i++)
							{
								if (!(m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
								{
									nExcuteCount = nExcuteCount - 1;
									myLogger.UserLog("ID=" + m_Fault.ErrorList[i].ID + ": Code=" + m_Fault.ErrorList[i].SetErrorCode, "E");
								}
							}
						}
					}
					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), (GetMessageResource("ProgramKey"))), "E");
				return false;
			}
			finally
			{
				if ((File.Exists(strAFName)))
				{
					File.Delete(strAFName);
				}
			}
		}

		/// <summary>
		/// Sends, in batches, entries whose send mode is S_MIME and whose certificate data is
		/// present and non-empty. Fnc_WriteAbbrSmime_byPackage receives only the batch, with no
		/// count or operation. eOperation only shapes the result: Copy returns true after the loop,
		/// and any other value, including the Append default, returns false if a batch failed.
		/// </summary>
		public bool WriteAbbrSmime_byPackage(CAbbrCollection SMimeList, E_WRITE_OPERATION eOperation = E_WRITE_OPERATION.Append)
		{
			CAbbrCollection SMimeAbbrList = null;
			int nExcuteCount_Reg = 0;
			bool bRet = true;

			try
			{
				SMimeAbbrList = new CAbbrCollection();
				for (int i = 0; i < SMimeList.Count; i++)
				{
					if (SMimeList[i].WhatIsMySendMode() == CEnumDefine.SendModeType.S_MIME)
					{
						//公開鍵証明書がないものは設定ＮＧ
						if (SMimeList[i].SendConfiguration.AddressInfo.CertificationData != null && SMimeList[i].SendConfiguration.AddressInfo.CertificationData.Length > 0)
						{
							SMimeAbbrList.Add(SMimeList[i].Copy());
							nExcuteCount_Reg++;
							// The limit check sits inside the certificate branch, so it runs only
							// right after an entry has been added.
							if (nExcuteCount_Reg >= PACKAGEDATA_COUNT)
							{
								if (!Fnc_WriteAbbrSmime_byPackage(SMimeAbbrList))
								{
									nExcuteCount_Reg = 0; ;
									SMimeAbbrList.Clear();
									bRet = false;
								}
								else
								{
									nExcuteCount_Reg = 0; ;
									SMimeAbbrList.Clear();
								}
							}
						}
					}
				}

				// Sends the remaining entries below the limit. When no entry qualified, nothing is
				// sent and the result stays true.
				if (SMimeAbbrList.Count > 0)
				{
					if (!Fnc_WriteAbbrSmime_byPackage(SMimeAbbrList))
					{
						bRet = false;
					}
				}
			}
			catch (Exception)
			{
				return false;
			}
			if (eOperation == E_WRITE_OPERATION.Copy)
			{
				return true;
			}
			else
			{
				return bRet;
			}
		}


	}

}
