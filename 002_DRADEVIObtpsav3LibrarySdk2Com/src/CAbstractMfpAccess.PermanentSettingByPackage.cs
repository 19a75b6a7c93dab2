/*
 * Pushes permanent device settings to the device as package requests: S/MIME program keys in
 * batches, scan settings, authentication and auth-device settings, deletion of authentication
 * servers, and date/time with NTP. It also tests a system OID against a pattern table. Each
 * request builder fills a CAppReqSetPackageData with the auth key, lock key, request item and
 * operation, and takes the next value of the shared m_FileID counter. It serializes that object to
 * XML under the AppReqSyncSetPackageData name, has a CMessageUtility builder write the attachment
 * to a temporary file, and sends both through m_Req. The response is kept in m_Response; a refusal
 * also fills m_Fault and logs each error entry that is not a success. Failures inside each try
 * block are logged and returned as false, and the temporary attachment is deleted in a finally
 * block.
 */
using System;
using System.Text.RegularExpressions;
using System.Xml.Serialization;

using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// Genral class of MFP access method
	/// </summary>
	public abstract partial class CAbstractMfpAccess
	{
		/// <summary>
		/// Sends only the entries whose send mode is S/MIME and that carry non-empty certification
		/// data. They go out in batches of at most PACKAGEDATA_COUNT, each batch as its own request
		/// through Fnc_WriteProgramSmime_byPackage. With a limit of N, 2N+1 qualifying entries give
		/// two full sends inside the loop and one send of a single entry after it. Entries that
		/// fail the filter are skipped without being counted. A null list throws inside the try and
		/// ends as false.
		/// </summary>
		public bool WriteProgramSmime_byPackage(CProgramKeyCollection SMimeList)
		{
			CProgramKeyCollection oWork = null;
			// oCount always equals oWork.Count; the two are reset together after every send.
			int oCount = 0;
			bool ret = true;

			try
			{
				oWork = new CProgramKeyCollection();

				for (int i = 0; i < SMimeList.Count; i++)
				{
					// The null check must come before the Length test; && short-circuits, so an
					// entry without certification data never reaches Length.
					if (SMimeList[i].WhatIsMySendMode() == CEnumDefine.SendModeType.SMime &&
						SMimeList[i].SendConfiguration.AddressInfo.CertificationData != null &&
						SMimeList[i].SendConfiguration.AddressInfo.CertificationData.Length != 0)
					{
						oWork.Add(SMimeList[i]);
						oCount ++;

						// A full batch is flushed at once, so no single attachment holds more than
						// PACKAGEDATA_COUNT entries.
						if (oCount >= PACKAGEDATA_COUNT)
						{
							// A failed batch does not stop the loop; later batches are still sent,
							// so a false result can mean that some entries were written and others
							// were not.
							if (Fnc_WriteProgramSmime_byPackage(oWork) == false)
							{
								ret = false;
								// Both branches reset the counter and empty the collection, so
								// each batch is rebuilt from zero in the same reused object.
								oCount = 0;
								oWork.Clear();
							}
							else
							{
								oCount = 0;
								oWork.Clear();
							}
						}
					}
				}
				
				//残りを書き込み
				if (oWork.Count > 0)
				{
					// A failed batch, including this final partial one, sets ret to false. The
					// method also returns false when an exception escapes the loop.
					if (Fnc_WriteProgramSmime_byPackage(oWork) == false)
						ret = false;
				}
			}
			catch (Exception)
			{
				return false;
			}

			return ret;
		}

		/// <summary>
		/// Builds and sends one S/MIME program-key package. It returns true without sending when
		/// isSupportAbbr() reports no support, or when the list is null or empty, so a skipped send
		/// looks the same as a successful one. These checks sit before the try block, so an
		/// exception from isSupportAbbr() reaches the caller.
		/// </summary>
		public bool Fnc_WriteProgramSmime_byPackage(CProgramKeyCollection SMimeList)
		{
			if (isSupportAbbr() == false)
				return true;
			if (SMimeList == null)
				return true;
			if (SMimeList.Count == 0)
				return true;

			string oRequest = null;
			string oResponse = null;
			int oService = 0;
			// oService 0 and cMethod 1000 go unchanged to m_Req.Request; every sender in this
			// class uses the same pair.
			int cMethod = 1000;
			bool oIsAttach = true;
			CAppReqSetPackageData oCAppReqSetData = new CAppReqSetPackageData();
			// The file name is fixed before the try block so the finally clause can delete
			// whatever the builder wrote, whether the send succeeds, is refused or throws.
			string oAttachFileName = getAttachFileName("tmppkgssp0");

			try
			{
				//AppReqSyncSetPackageData対応の認証Key
				oCAppReqSetData.OperatorInfo.AuthKey = this.m_AuthKey;

				//Address帳排他Key
				oCAppReqSetData.LockKey = this.m_LockKey;

				//リクエストタイプ
				oCAppReqSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.ProgramSmime;

				//オペレーション
				oCAppReqSetData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				oCAppReqSetData.ReportInfo.Address = this.m_MyAddress;
				oCAppReqSetData.ReportInfo.PortNo = this.m_CurrentCallbackPort;

				//高速プログラム登録処理開始指示フラグ
				oCAppReqSetData.Operation = CAppReqSetPackageData.OperationEnum.Add;
				oCAppReqSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oCAppReqSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;

				// Replacing the report object with null means the Enable, Address and PortNo
				// values set above never reach the serialized request; the scan and date/time
				// senders do the same.
				oCAppReqSetData.ReportInfo = null;

				//重複しないユニークな数字（シリアル）
				this.m_FileID++;
				// m_FileID is shared by all senders here and is bumped before each request. Each
				// package gets a new ID even after an earlier send failed, and the increment stays
				// in place if this send fails.
				oCAppReqSetData.FileID = this.m_FileID;

				//メッセージを作成する。
				oRequest = CXmlSerializeUtility.GetSerializedXml(oCAppReqSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				// Replace renames every occurrence of the serialized element name to the
				// synchronous request name, which is also the name passed to m_Req.Request.
				oRequest = oRequest.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();

				// Writes the attachment for this batch; the file has to exist before
				// m_Req.Request, which receives both the XML body and this file path.
				CMessageUtility.MakeProgramKeySmimePackageData_Citirn(
					this.m_OapVersion.Major.ToString(),
					this.m_OapVersion.Minor.ToString(),
					this.m_ProductName,
					oAttachFileName,
					SMimeList
				);

				//メッセージをログに吐く
				myLogger.XmlLog("WriteProgramSmime_In", MaskAuthKeyForLog(oRequest));
				//リクエストを出してレスポンスを待つ
				oResponse = m_Req.Request("AppReqSyncSetPackageData", oService, cMethod, oRequest, oAttachFileName, oIsAttach);

				// Only the outgoing request passes through MaskAuthKeyForLog, because it carries
				// the auth key set on OperatorInfo; the response is logged as received.
				myLogger.XmlLog("WriteProgramSmime_Out", oResponse);

				//返答を格納する。
				this.m_Response = oResponse;
				// Logs the attachment path, not its contents; the file itself is removed in the
				// finally block.
				myLogger.log(oAttachFileName, "WriteProgramSmime_AttachFileName", "");

				//結果を返す。
				if(CMessageUtility.IsAck(oResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(
						string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")),
						"I");
				}
				else
				{
					//障害情報を格納する。
					this.m_Fault = CMessageUtility.GetFault(oResponse, this.m_MessageNamespace);
					myLogger.UserLog(
						string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")),
						"E");

					// ErrorList can be null or empty on a refusal; in that case only the general
					// error line above is logged.
					if (this.m_Fault.ErrorList != null && this.m_Fault.ErrorList.Count > 0)
					{
						for (int i = 0; i <= this.m_Fault.ErrorList.Count - 1; i++)
						{
							// Both sides are upper-cased before comparing, so codes such as
							// success and SUCCESS are treated alike and skipped; only failing IDs
							// are listed.
							if (!(this.m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
							{
								myLogger.UserLog("ID=" + this.m_Fault.ErrorList[i].ID + ": Code=" + this.m_Fault.ErrorList[i].SetErrorCode, "E");
							}
						}
					}

					// m_Fault is assigned only on this path, so after a successful send it still
					// holds whatever an earlier call left there.
					return false;
				}

				return true;
			}
			catch (Exception)
			{
				//call failed system log
				myLogger.UserLog(
					string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")),
					"E");

				// Exceptions from serialization, the builder, the request or response parsing all
				// end here. If the failure came before a response arrived, m_Response still holds
				// the value from an earlier call.
				return false;
			}
			finally
			{
				//一時ファイルを消しておく
				if (System.IO.File.Exists(oAttachFileName)) System.IO.File.Delete(oAttachFileName);
			}
		}

		/// <summary>
		/// Sends the stored scan settings as a Change package. The null check runs before the try
		/// block, so a null m_Device or intermediate object throws to the caller instead of
		/// returning false.
		/// </summary>
		public bool WriteAbbrScanSetting_byPackage()
		{
			//サポート外の場合はなにもしない
			if (this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan == null)
				return true;

			string oRequest = null;
			string oResponse = null;
			int oService = 0;
			int cMethod = 1000;
			bool oIsAttach = true;
			CAppReqSetPackageData oCAppReqSetData = new CAppReqSetPackageData();
			// Each sender uses its own prefix for the temporary attachment name.
			string oAttachFileName = getAttachFileName("tmppkgss0");

			try
			{
				//AppReqSyncSetPackageData対応の認証Key
				oCAppReqSetData.OperatorInfo.AuthKey = this.m_AuthKey;

				//Address帳排他Key
				oCAppReqSetData.LockKey = this.m_LockKey;

				//リクエストタイプ
				oCAppReqSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.ScanSetting;

				//オペレーション
				oCAppReqSetData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				oCAppReqSetData.ReportInfo.Address = this.m_MyAddress;
				oCAppReqSetData.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				// Uses Change, unlike the Add used for S/MIME program keys.
				oCAppReqSetData.Operation = CAppReqSetPackageData.OperationEnum.Change;
				oCAppReqSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oCAppReqSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;

				oCAppReqSetData.ReportInfo = null;

				//重複しないユニークな数字（シリアル）
				this.m_FileID++;
				oCAppReqSetData.FileID = this.m_FileID;


				//メッセージを作成する。
				oRequest = CXmlSerializeUtility.GetSerializedXml(oCAppReqSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				oRequest = oRequest.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
				
				SetHDDStatusInMessageHeader();

				// The builder reads the same Scan object tested at the top, so the values sent are
				// those held in m_Device at call time.
				CMessageUtility.MakeScanSettingPackageData(
					this.m_OapVersion.Major.ToString(),
					this.m_OapVersion.Minor.ToString(),
					this.m_ProductName,
					oAttachFileName,
					this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
				);

				//メッセージをログに吐く
				myLogger.XmlLog("WriteAbbrScanSetting_In", MaskAuthKeyForLog(oRequest));
				//リクエストを出してレスポンスを待つ
				oResponse = m_Req.Request("AppReqSyncSetPackageData", oService, cMethod, oRequest, oAttachFileName, oIsAttach);

				myLogger.XmlLog("WriteAbbrScanSetting_Out", oResponse);

				//返答を格納する。
				this.m_Response = oResponse;
				myLogger.log(oAttachFileName, "WriteAbbrScanSetting_AttachFileName", "");

				//結果を返す。
				if(CMessageUtility.IsAck(oResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("WriteScanSetting"), "I");
				}
				else
				{
					//障害情報を格納する。
					this.m_Fault = CMessageUtility.GetFault(oResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("WriteScanSetting"), "E");
					if (this.m_Fault.ErrorList != null && this.m_Fault.ErrorList.Count > 0)
					{
						for (int i = 0; i <= this.m_Fault.ErrorList.Count - 1; i++)
						{
							if (!(this.m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
							{
								myLogger.UserLog("ID=" + this.m_Fault.ErrorList[i].ID + ": Code=" + this.m_Fault.ErrorList[i].SetErrorCode, "E");
							}
						}
					}

					return false;
				}

				return true;
			}
			catch (Exception)
			{
				//call failed system log
				myLogger.UserLog(GetMessageResource("WriteScanSetting"), "E");
				return false;
			}
			finally
			{
				//一時ファイルを消しておく
				if (System.IO.File.Exists(oAttachFileName)) System.IO.File.Delete(oAttachFileName);
			}
		}

		/// <summary>
		/// Sends the device's authentication settings as a Change package. Unlike the scan and
		/// date/time senders, it never fills ReportInfo before clearing it, and it logs the
		/// attachment path before the request rather than after.
		/// </summary>
		public bool WriteDevicePermanentSetting_Authentication_byPackage()
		{
			string oRequest = null;
			string oResponse = null;
			int oService = 0;
			int cMethod = 1000;
			bool oIsAttach = true;
			CAppReqSetPackageData oCAppReqSetData = new CAppReqSetPackageData();
			string oAttachFileName = getAttachFileName("tmppkgsas0");


			try
			{
				//AppReqSyncSetPackageData対応の認証Key
				oCAppReqSetData.OperatorInfo.AuthKey = this.m_AuthKey;

				//Address帳排他Key
				oCAppReqSetData.LockKey = this.m_LockKey;

				//リクエストタイプ
				oCAppReqSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.AuthenticationSetting;

				oCAppReqSetData.Operation = CAppReqSetPackageData.OperationEnum.Change;
				oCAppReqSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oCAppReqSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;

				oCAppReqSetData.ReportInfo = null;

				//重複しないユニークな数字（シリアル）
				this.m_FileID++;
				oCAppReqSetData.FileID = this.m_FileID;


				//メッセージを作成する。
				oRequest = CXmlSerializeUtility.GetSerializedXml(oCAppReqSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				oRequest = oRequest.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");
							   
				// Here the old-machine flag and the settings object come from m_Device, and the
				// last argument is false.
				// DeleteDevicePermanentSetting_AuthenticationServer_byPackage calls the same
				// builder with caller-supplied values and true.
				SetHDDStatusInMessageHeader();

				// コントローラ情報取得変更 IsTaigaを引数から削除し内部で取得
				CMessageUtility.MakeAuthSettingPackageData(
					this.m_Device.IsCtrTYOldMachine,
					this.m_OapVersion.Major.ToString(),
					this.m_OapVersion.Minor.ToString(),
					this.m_ProductName,
					oAttachFileName,
					this.m_Device.DeviceData.Authentication.AuthSetting,
					this.SysOID,
					false
				);

				//メッセージをログに吐く
				myLogger.XmlLog("WriteDevicePermanentSetting_Authentication_In", MaskAuthKeyForLog(oRequest));


				// Logged while the file still exists; it is removed only in the finally block.
				myLogger.log(oAttachFileName, "WriteDevicePermanentSetting_Authentication_AttachmentFile", "");

				//リクエストを出してレスポンスを待つ
				oResponse = m_Req.Request("AppReqSyncSetPackageData", oService, cMethod, oRequest, oAttachFileName, oIsAttach);

				myLogger.XmlLog("WriteDevicePermanentSetting_Authentication_Out", oResponse);
				//返答を格納する。
				this.m_Response = oResponse;

				//結果を返す。
				if(CMessageUtility.IsAck(oResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "I");
				}
				else
				{
					//障害情報を格納する。
					this.m_Fault = CMessageUtility.GetFault(oResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
					if (this.m_Fault.ErrorList != null && this.m_Fault.ErrorList.Count > 0)
					{
						for (int i = 0; i <= this.m_Fault.ErrorList.Count - 1; i++)
						{
							if (!(this.m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
							{
								myLogger.UserLog("ID=" + this.m_Fault.ErrorList[i].ID + ": Code=" + this.m_Fault.ErrorList[i].SetErrorCode, "E");
							}
						}
					}

					return false;
				}

				return true;
			}
			catch (Exception)
			{
				//call failed system log
				myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
				return false;
			}
			finally
			{
				//一時ファイルを消しておく
				if (System.IO.File.Exists(oAttachFileName)) System.IO.File.Delete(oAttachFileName);
			}

		}

		/// <summary>
		/// Sends the auth-device settings from PermanentSetting as a Change package, following the
		/// same steps as the authentication sender with its own attachment prefix and message
		/// resource.
		/// </summary>
		public bool WriteDevicePermanentSetting_AuthDevice_byPackage()
		{
			string oRequest = null;
			string oResponse = null;
			int oService = 0;
			int cMethod = 1000;
			bool oIsAttach = true;
			CAppReqSetPackageData oCAppReqSetData = new CAppReqSetPackageData();
			string oAttachFileName = getAttachFileName("tmppkgsAD0");


			try
			{
				//AppReqSyncSetPackageData対応の認証Key
				oCAppReqSetData.OperatorInfo.AuthKey = this.m_AuthKey;

				//Address帳排他Key
				oCAppReqSetData.LockKey = this.m_LockKey;

				//リクエストタイプ
				oCAppReqSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.AuthDeviceSetting;

				oCAppReqSetData.Operation = CAppReqSetPackageData.OperationEnum.Change;
				oCAppReqSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oCAppReqSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;

				oCAppReqSetData.ReportInfo = null;

				//重複しないユニークな数字（シリアル）
				this.m_FileID++;
				oCAppReqSetData.FileID = this.m_FileID;


				//メッセージを作成する。
				oRequest = CXmlSerializeUtility.GetSerializedXml(oCAppReqSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				oRequest = oRequest.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();

				CMessageUtility.MakeAuthDeviceSettingPackageData_Citrin(
					this.m_OapVersion.Major.ToString(),
					this.m_OapVersion.Minor.ToString(),
					this.m_ProductName,
					oAttachFileName,
					this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
				);

				//メッセージをログに吐く
				myLogger.XmlLog("WriteDevicePermanentSetting_AuthDevice_In", MaskAuthKeyForLog(oRequest));


				myLogger.log(oAttachFileName, "WriteDevicePermanentSetting_AuthDevice_AttachmentFile", "");

				//リクエストを出してレスポンスを待つ
				oResponse = m_Req.Request("AppReqSyncSetPackageData", oService, cMethod, oRequest, oAttachFileName, oIsAttach);

				myLogger.XmlLog("WriteDevicePermanentSetting_AuthDevice_Out", oResponse);
				//返答を格納する。
				this.m_Response = oResponse;

				//結果を返す。
				if(CMessageUtility.IsAck(oResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("WriteAuthDeviceSetting"), "I");
				}
				else
				{
					//障害情報を格納する。
					this.m_Fault = CMessageUtility.GetFault(oResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("WriteAuthDeviceSetting"), "E");
					if (this.m_Fault.ErrorList != null && this.m_Fault.ErrorList.Count > 0)
					{
						for (int i = 0; i <= this.m_Fault.ErrorList.Count - 1; i++)
						{
							if (!(this.m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
							{
								myLogger.UserLog("ID=" + this.m_Fault.ErrorList[i].ID + ": Code=" + this.m_Fault.ErrorList[i].SetErrorCode, "E");
							}
						}
					}

					return false;
				}

				return true;
			}
			catch (Exception)
			{
				//call failed system log
				myLogger.UserLog(GetMessageResource("WriteAuthDeviceSetting"), "E");
				return false;
			}
			finally
			{
				//一時ファイルを消しておく
				if (System.IO.File.Exists(oAttachFileName)) System.IO.File.Delete(oAttachFileName);
			}

		}

		/// <summary>
		/// Sends a Delete package for the authentication servers in the given settings, but only
		/// when the server list holds at least one entry whose IsEntry() is true. An empty list, or
		/// one without such entries, returns true with nothing sent. These checks sit inside the
		/// try, so the finally block still runs, and a null argument is caught and reported as
		/// false.
		/// </summary>
		public bool DeleteDevicePermanentSetting_AuthenticationServer_byPackage(CAuthSetting oAuthSetting, bool IsOldMachine)
		{
			string oRequest = null;
			string oResponse = null;
			int oService = 0;
			int cMethod = 1000;
			bool oIsAttach = true;
			CAppReqSetPackageData oCAppReqSetData = new CAppReqSetPackageData();
			string oAttachFileName = getAttachFileName("tmppkgsasd0");


			try
			{
				if (oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Count == 0)
					return true;

				bool oHasEntry = false;
				// Stops at the first entry that reports IsEntry(); one qualifying server is enough
				// to send the whole setting.
				for (int i = 0; i < oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Count; i++)
				{
					if (oAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList[i].IsEntry())
					{
						oHasEntry = true;
						break;
					}
				}
				if (oHasEntry == false)
					return true;

				//AppReqSyncSetPackageData対応の認証Key
				oCAppReqSetData.OperatorInfo.AuthKey = this.m_AuthKey;

				//Address帳排他Key
				oCAppReqSetData.LockKey = this.m_LockKey;

				//リクエストタイプ
				oCAppReqSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.AuthenticationSetting;

				oCAppReqSetData.Operation = CAppReqSetPackageData.OperationEnum.Delete;
				oCAppReqSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oCAppReqSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				oCAppReqSetData.ReportInfo = null;

				//重複しないユニークな数字（シリアル）
				this.m_FileID++;
				oCAppReqSetData.FileID = this.m_FileID;


				//メッセージを作成する。
				oRequest = CXmlSerializeUtility.GetSerializedXml(oCAppReqSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				oRequest = oRequest.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();

				// Takes IsOldMachine and oAuthSetting from the caller instead of from m_Device,
				// and passes true as the last argument.
				CMessageUtility.MakeAuthSettingPackageData(
					IsOldMachine,
					this.m_OapVersion.Major.ToString(),
					this.m_OapVersion.Minor.ToString(),
					this.m_ProductName,
					oAttachFileName,
					oAuthSetting,
					this.SysOID,
					true
				);

				//メッセージをログに吐く
				myLogger.XmlLog("DeleteDevicePermanentSetting_AuthenticationServer_In", MaskAuthKeyForLog(oRequest));


				// This first attachment log reuses the label of the authentication write method; a
				// second entry with the delete label follows after the response.
				myLogger.log(oAttachFileName, "WriteDevicePermanentSetting_Authentication_AttachmentFile", "");

				//リクエストを出してレスポンスを待つ
				oResponse = m_Req.Request("AppReqSyncSetPackageData", oService, cMethod, oRequest, oAttachFileName, oIsAttach);

				myLogger.XmlLog("DeleteDevicePermanentSetting_AuthenticationServer_Out", oResponse);
				//返答を格納する。
				this.m_Response = oResponse;
				myLogger.log(oAttachFileName, "DeleteDevicePermanentSetting_AuthenticationServer_AttachFileName", "");

				//結果を返す。
				if(CMessageUtility.IsAck(oResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "I");
				}
				else
				{
					//障害情報を格納する。
					this.m_Fault = CMessageUtility.GetFault(oResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
					if (this.m_Fault.ErrorList != null && this.m_Fault.ErrorList.Count > 0)
					{
						for (int i = 0; i <= this.m_Fault.ErrorList.Count - 1; i++)
						{
							if (!(this.m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
							{
								myLogger.UserLog("ID=" + this.m_Fault.ErrorList[i].ID + ": Code=" + this.m_Fault.ErrorList[i].SetErrorCode, "E");
							}
						}
					}

					return false;
				}

				return true;
			}
			catch (Exception)
			{
				//call failed system log
				myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
				return false;
			}
			finally
			{
				//一時ファイルを消しておく
				if (System.IO.File.Exists(oAttachFileName)) System.IO.File.Delete(oAttachFileName);
			}
		}
		/// <summary>
		/// Sends the date/time settings together with the NTP network settings as one Change
		/// package; IsNtp is handed to the builder unchanged.
		/// </summary>
		public bool WriteDevicePermanentSetting_DateTime_byPackage(bool IsNtp)
		{
			string oRequest = null;
			string oResponse = null;
			int oService = 0;
			int cMethod = 1000;
			bool oIsAttach = true;
			CAppReqSetPackageData oCAppReqSetData = new CAppReqSetPackageData();
			string oAttachFileName = getAttachFileName("tmppkgsdt0");


			try
			{
				//AppReqSyncSetPackageData対応の認証Key
				oCAppReqSetData.OperatorInfo.AuthKey = this.m_AuthKey;

				//Address帳排他Key
				oCAppReqSetData.LockKey = this.m_LockKey;

				//リクエストタイプ
				oCAppReqSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.DateTimeSetting;

				//オペレーション
				oCAppReqSetData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				oCAppReqSetData.ReportInfo.Address = this.m_MyAddress;
				oCAppReqSetData.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				oCAppReqSetData.Operation = CAppReqSetPackageData.OperationEnum.Change;
				oCAppReqSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oCAppReqSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;

				oCAppReqSetData.ReportInfo = null;

				//重複しないユニークな数字（シリアル）
				this.m_FileID++;
				oCAppReqSetData.FileID = this.m_FileID;


				//メッセージを作成する。
				oRequest = CXmlSerializeUtility.GetSerializedXml(oCAppReqSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);
				oRequest = oRequest.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

				SetHDDStatusInMessageHeader();

				// Both DateTimeSetting and Ntp are read from m_Device at call time and written
				// into the same attachment.
				CMessageUtility.MakeDayTimePackageData(
					this.m_OapVersion.Major.ToString(),
					this.m_OapVersion.Minor.ToString(),
					this.m_ProductName,
					oAttachFileName,
					this.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting.DateTimeSetting,
					this.m_Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp,
					IsNtp		// 再起動不要化対応
				);

				//メッセージをログに吐く
				myLogger.XmlLog("WriteDevicePermanentSetting_DateTime_byPackage_In", MaskAuthKeyForLog(oRequest));


				//リクエストを出してレスポンスを待つ
				oResponse = m_Req.Request("AppReqSyncSetPackageData", oService, cMethod, oRequest, oAttachFileName, oIsAttach);

				myLogger.XmlLog("WriteDevicePermanentSetting_DateTime_byPackage_Out", oResponse);
				//返答を格納する。
				this.m_Response = oResponse;
				myLogger.log(oAttachFileName, "WriteDevicePermanentSetting_DateTime_byPackage_AttachFileName", "");

				//結果を返す。
				if(CMessageUtility.IsAck(oResponse, this.m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("WriteDateTimeSetting"), "I");
				}
				else
				{
					//障害情報を格納する。
					this.m_Fault = CMessageUtility.GetFault(oResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("WriteDateTimeSetting"), "E");
					if (this.m_Fault.ErrorList != null && this.m_Fault.ErrorList.Count > 0)
					{
						for (int i = 0; i <= this.m_Fault.ErrorList.Count - 1; i++)
						{
							if (!(this.m_Fault.ErrorList[i].SetErrorCode.ToUpper().Equals("Success".ToUpper())))
							{
								myLogger.UserLog("ID=" + this.m_Fault.ErrorList[i].ID + ": Code=" + this.m_Fault.ErrorList[i].SetErrorCode, "E");
							}
						}
					}

					return false;
				}

				return true;
			}
			catch (Exception)
			{
				//call failed system log
				myLogger.UserLog(GetMessageResource("WriteDateTimeSetting"), "E");
				return false;
			}
			finally
			{
				//一時ファイルを消しておく
				if (System.IO.File.Exists(oAttachFileName)) System.IO.File.Delete(oAttachFileName);
			}
		}
		// Mono-Citrine判定対応
		public bool IsMonochromeCitrine(string strOid)
		{
			// Returns true when strOid fully matches any entry of mySysOidTblIsTaigaY. Each entry
			// is used as a regular expression wrapped in ^ and $, so characters like '.' act as
			// wildcards: an entry 1.2 matches 1.2 and 1x2, but not 1.2.3.
			bool flg = false;
			try
			{
				for (int i = 0; i < mySysOidTblIsTaigaY.Length; i++)
				{
					// The anchors stop a pattern from matching only part of a longer OID.
					if (Regex.IsMatch(strOid, "^" + mySysOidTblIsTaigaY[i] + "$"))
					{
						flg = true;
					}
					// The loop ends at the first match, so later entries are never tried.
					if (flg == true)
					{
						break;
					}
				}
			}
			catch (Exception)
			{
			}
			// A null strOid or an entry that is not a valid pattern throws, and the catch swallows
			// it. The result is then false, because a match would already have ended the loop.
			return flg;
		}
	}
}
