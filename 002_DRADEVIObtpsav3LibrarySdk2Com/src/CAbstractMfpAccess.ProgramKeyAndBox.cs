/*
 * Writes address-book data to a device over request messages sent through m_Req, and reads the
 * device's user box lists back. The data covers group addresses, program keys and public boxes for
 * abbreviations. Package writes serialize a CAppReqSetPackageData, build a CSV attachment in a
 * per-call temporary file, send both in one request and delete the file in a finally block.
 * Per-item writes walk a collection and send one hand-built XML request for each entry whose
 * EditFlag matches. Every request stores its raw reply in m_Response, and a negative reply is
 * parsed into m_Fault. Package writes number their files with an incremented m_FileID, while
 * WriteStartByPackage sends FILEID_LAST with StartFlag On and no group data.
 */
using System;
using System.IO;
using System.Threading;
using System.Windows.Forms;
using System.Net;
using System.Net.Sockets;
using System.Management;

using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using EEditFlag = DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common.CEnumDefine.EEditFlag;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// MFPAccessクラス同士の共通部分
	/// </summary>
	public abstract partial class CAbstractMfpAccess
	{
		/// <summary>
		/// グループアドレスをパッケージ方法で機器に書込む
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool WriteGroupAbbrByPackage(bool bActiveJobChk)
		{
			// A device without group address support counts as success, so a caller's write
			// sequence continues instead of stopping.
			if (!isSupportGroupAbbr())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			// A connection timeout of 0 and an execution timeout of 1000 ms are handed unchanged
			// to m_Req.Request; the same pair is used by every request in this file.
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;
			bool isIndirectConnection = true;
			CAppReqSetPackageData appSetData = new CAppReqSetPackageData();

			// アプリ要求メッセージをファイル添付として送信するのでファイル名を生成
			var attachFile = getAttachFileName("tmppkgg0");

			// The finally block deletes the attachment whether the request is accepted, refused or
			// throws, so a call leaves no temporary file behind even when it returns false.
			try
			{
				appSetData.OperatorInfo.AuthKey = this.m_AuthKey;
				// With the active-job check on, the request carries a null LockKey and
				// ActiveJobCheck true; otherwise it carries the session's m_LockKey and
				// ActiveJobCheck false.
				if (bActiveJobChk)
				{
					appSetData.LockKey = null;
					appSetData.ActiveJobCheck = true;
				}
				else
				{
					appSetData.LockKey = this.m_LockKey;
					appSetData.ActiveJobCheck = false;
				}
				appSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.GroupAbbr;
				appSetData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				appSetData.ReportInfo.Address = this.m_MyAddress;
				appSetData.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				appSetData.Operation = CAppReqSetPackageData.OperationEnum.Add;
				appSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				appSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				// m_FileID is incremented before it is used, so each data package gets a new ID;
				// e.g. if it is 3 on entry, this request carries 4 and the field stays at 4
				// afterwards.
				++m_FileID;
				appSetData.FileID = m_FileID;
				sendMessage = CXmlSerializeUtility.GetSerializedXml(appSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);

				// Header部のHDDStatusを追加
				SetHDDStatusInMessageHeader();

				// 添付ファイル作成
				CMessageUtility.MakeGroupAbbrPackageData(
					m_OapVersion.Major.ToString(),	// 引数: Major
					m_OapVersion.Minor.ToString(),	// 引数: Minor
					this.m_ProductName,				// 引数: 名称
					attachFile,						// 引数: ファイル名
					this.m_Device.DeviceData.Address.GroupAbbrCollection);	// すべてのグループアドレス情報
					// この処理でファイルの生成は完了している
					// postメソッドでは添付ファイルを渡している

				myLogger.XmlLog("WriteGroupAbbrByPackage_In", sendMessage);
				// The attachment path is passed along with the XML; its file was filled just above
				// from the whole GroupAbbrCollection, whatever each entry's EditFlag is.
				response = this.m_Req.Request("AppReqSetPackageData", connectionTimeoutMS, executionTimeoutMS, sendMessage, attachFile, isIndirectConnection);
				// m_Response keeps the raw reply of the latest request so callers can inspect it
				// after the method returns.
				m_Response = response;
				myLogger.XmlLog("WriteGroupAbbrByPackage_Out", response);
				myLogger.log(attachFile, "WriteGroupAbbrByPackage_AttachmentFile", "");

				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("GroupAbbr")), "I");
				}
				else
				{
					// GetFault is not guarded here, so if parsing the fault throws, the outer
					// catch returns false and m_Fault keeps its previous value.
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("GroupAbbr")), "E");
					return false;
				}
				return true;
			}
			catch (System.Exception ex)
			{
				// Any exception, from building the attachment, serializing or the transport,
				// becomes false without setting m_Fault.
				return false;
			}
			finally
			{
				if (File.Exists(attachFile))
				{
					File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// グループアドレス登録終了通知をパッケージ方法で機器に書込む
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool WriteStartByPackage(bool bActiveJobChk)
		{
			// Like the data write, this returns success at once when the device has no group
			// address support.
			if (!isSupportGroupAbbr())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;
			bool isIndirectConnection = true;
			CAppReqSetPackageData appSetData = new CAppReqSetPackageData();

			// アプリ要求メッセージをファイル添付として送信するのでファイル名を生成
			var attachFile = getAttachFileName("tmppkgs0");

			try
			{
				appSetData.OperatorInfo.AuthKey = this.m_AuthKey;
				if (bActiveJobChk)
				{
					appSetData.LockKey = null;
					appSetData.ActiveJobCheck = true;
				}
				else
				{
					appSetData.LockKey = this.m_LockKey;
					appSetData.ActiveJobCheck = false;
				}
				appSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.GroupAbbr;
				appSetData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				appSetData.ReportInfo.Address = this.m_MyAddress;
				appSetData.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				appSetData.Operation = CAppReqSetPackageData.OperationEnum.Add;
				appSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				// StartFlag On and the fixed FILEID_LAST set this request apart from the numbered
				// data packages, and m_FileID is not incremented here.
				appSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.On;
				appSetData.FileID = CAbstractMfpAccess.FILEID_LAST;
				sendMessage = CXmlSerializeUtility.GetSerializedXml(appSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);

				// Header部のHDDStatusを追加
				SetHDDStatusInMessageHeader();

				// 添付ファイル作成
				// ここで空のアドレス帳を作成する
				// そうしないとパッケージ上存在しているデータもデータベース上消されることになる
				CMessageUtility.MakeGroupAbbrPackageData(
					m_OapVersion.Major.ToString(),	// 引数: Major
					m_OapVersion.Minor.ToString(),	// 引数: Minor
					this.m_ProductName,				// 引数: 名称
					attachFile,						// 引数: ファイル名
					new DataObjectV30B.Device.Address.CGroupAbbrCollection());	// すべてのグループアドレス情報
					// この処理でファイルの生成は完了している
					// postメソッドでは添付ファイルを渡している

				myLogger.XmlLog("WriteStartByPackage_In", sendMessage);
				// The attachment sent here is built from a new, empty CGroupAbbrCollection, so
				// this request carries the start flag and no group entries.
				response = this.m_Req.Request("AppReqSetPackageData", connectionTimeoutMS, executionTimeoutMS, sendMessage, attachFile, isIndirectConnection);
				m_Response = response;
				myLogger.XmlLog("WriteStartByPackage_Out", response);
				myLogger.log(attachFile, "WriteStartByPackage_AttachmentFile", "");

				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("SetPackageDataStartWrite"), "I");
				}
				else
				{
					// On a refused reply the fault is parsed, the start-write message is logged
					// with level E and false is returned.
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("SetPackageDataStartWrite"), "E");
					return false;
				}
				return true;
			}
			catch (System.Exception ex)
			{
				return false;
			}
			finally
			{
				if (File.Exists(attachFile))
				{
					File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// プログラム登録（追記）
		/// </summary>
		/// <returns>結果</returns>
		public bool WriteProgramKeyForAppend(ref int executedCount, double dProgressValue = 0.0)
		{
			// A device without program key support returns true before executedCount is touched,
			// so the caller's variable keeps its incoming value.
			if (!isSupportProgramKey())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;
			bool overWrite = false;
			bool auto = true;
			CProgramKey programInfo = null;

			string programInfoXmlString = null;

			int execCount = 0;
			int isTargetCount = 0;
			int count = 0;

			try
			{
				// count is the last index, so an empty collection gives -1 and the loop never
				// runs; the method then returns true with executedCount 0.
				count = m_Device.DeviceData.Address.ProgramKeyCollection.Count - 1;

				for ( int i = 0; i <= count; ++i )
				{
					programInfo = (CProgramKey)m_Device.DeviceData.Address.ProgramKeyCollection[ i ];
					// Only entries flagged Add are sent; every other entry is skipped without
					// affecting progress.
					if ( programInfo.EditFlag == ( EEditFlag.Add ) )
					{
						// Progress grows by twice dProgressValue for each Add entry, e.g. 0.5
						// gives +1.0, and the event fires before the entry is sent or skipped.
						m_ProgressValue += dProgressValue;
						m_ProgressValue += dProgressValue;
						RaiseProgressEvent( m_ProgressValue );
						isTargetCount++;
						// KeyNo is set to "0" on the collection item itself before it is
						// serialized, and the request below sends Auto true and OverWrite false.
						programInfo.KeyNo = "0";

						// 既存VerのとV7.11以降でチェック
						if ( IsOverVersionCommon(7 , 11) )
						{
							// On version 7.11 or later, a MixedOrigin special original mode is
							// replaced by None in the shared item, so the change stays after this
							// call.
							if ( programInfo.ScanConfiguration != null )
							{
								 // ファクス送信でV7.11以降、V7.10の機器に任意原稿モードを指定する場合に残す
								if ( programInfo.ScanConfiguration.SpecialOriginModeType == "MixedOrigin" )
								{
									programInfo.ScanConfiguration.SpecialOriginModeType = "None";
								}
							}
						}

						// Box-mode keys are skipped when IsSparrow_2_AIO_Device holds and the
						// version is 7.7 or later; they have already advanced progress but are
						// neither sent nor counted.
						if ( programInfo.WhatIsMySendMode().ToString().Equals( "Box" ) && m_Device.IsSparrow_2_AIO_Device() && IsOverVersionCommon(7 , 7) )
						{
							// OpenAPI_SDK1.0では WriteToAbbr 動作を取らせない。
							continue;
						}

						programInfoXmlString = CMessageUtility.GetProgramKeyMessage( programInfo , this.m_MessageNamespace );

						// The request is built by string formatting: the booleans are lowercased
						// to true/false, and the serialized key XML is inserted after LockKey
						// unchanged.
						sendMessage = string.Format(
							"<AppReqSetProgramKey>" +
							"<OperatorInfo>" +
							"<AuthKey>{0}</AuthKey>" +
							"</OperatorInfo>" +
							"<CreateCondition>" +
							"<Auto>{1}</Auto>" +
							"<OverWrite>{2}</OverWrite>" +
							"</CreateCondition>" +
							"<LockKey>{3}</LockKey>" +
							"{4}" +
							"</AppReqSetProgramKey>",
							this.m_AuthKey ,
							auto.ToString().ToLower() ,
							overWrite.ToString().ToLower() ,
							this.m_LockKey ,
							programInfoXmlString);

						myLogger.XmlLog( "WriteProgramKeyForAppend_In" , sendMessage );
						response = this.m_Req.Request( "AppReqSetProgramKey" , connectionTimeoutMS , executionTimeoutMS , sendMessage );
						m_Response = response;
						myLogger.XmlLog( "WriteProgramKeyForAppend_Out" , response );

						if ( CMessageUtility.IsAck( response , this.m_MessageNamespace ) )
						{
							// execCount counts only accepted entries and is copied to
							// executedCount in finally, on every exit path.
							execCount++;
							myLogger.UserLog( string.Format( GetMessageResource( "RegistProgramKey" ) , programInfo.Name ) , "I" );
						}
						else
						{
							// Fault parsing is guarded here, so an unparseable reply leaves
							// m_Fault null and the logged error shows empty details.
							try
							{
								this.m_Fault = CMessageUtility.GetFault( response , this.m_MessageNamespace );
							}
							catch ( System.Exception ex )
							{
								this.m_Fault = null;
							}

							string strErrorDetails = "";
							if ( this.m_Fault != null )
							{
								strErrorDetails = this.m_Fault.detail.Result.ErrorDetails;
							}

							// "({1})" is appended to the resource text, so the format receives the
							// program name as {0} and the error details as {1}.
							myLogger.UserLog( string.Format( GetMessageResource( "RegistProgramKey" ) + "({1})" , programInfo.Name , strErrorDetails ) , "E" );
							// The first refused entry ends the loop with false; later entries are
							// not sent, and executedCount reports the ones already accepted.
							return false;
						}
					}
				}
				return true;
			}
			catch ( System.Exception ex )
			{
				return false;
			}
			finally
			{
				// 0件の場合は処理を実行しなくても実行件数に0を返します
				executedCount = execCount;
			}
		}

		/// <summary>
		/// プログラム登録（更新登録）
		/// </summary>
		/// <returns>結果</returns>
		public bool WriteProgramKeyForUpdate(ref int executedCount , bool bActiveJobChk , double dProgressValue = 0.0)
		{
			// Without program key support the method returns true and leaves executedCount
			// unchanged.
			if (!isSupportProgramKey())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;

			bool overWrite = true;
			bool auto = false;
			CProgramKey programInfo = null;

			string programInfoXmlString = null;

			int execCount = 0;
			int isTargetCount = 0;
			int count = 0;

			try
			{
				count = m_Device.DeviceData.Address.ProgramKeyCollection.Count - 1;
				for (int i = 0; i <= count; ++i)
				{
					programInfo = (CProgramKey)m_Device.DeviceData.Address.ProgramKeyCollection[i];
					// Only Update entries are handled here, and progress advances once per entry,
					// unlike the append path.
					if (programInfo.EditFlag == (EEditFlag.Update))
					{
						m_ProgressValue += dProgressValue;
						RaiseProgressEvent(m_ProgressValue);
						isTargetCount++;

						// For IP-address fax keys on version 7.4 or later, a Host that contains
						// '@' is rewritten by EmailToHost in the collection item before
						// serialization.
						if ( programInfo.WhatIsMySendMode().ToString().Equals( "IPAddressFax" )
							& IsOverVersionCommon( 7 , 4 ) && programInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host.Contains( "@" ) )
						{
							programInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host
								  = CMessageUtility.EmailToHost(programInfo.SendConfiguration.AddressInfo.IPAddressFaxMode.Host);
						}

						// 既存VerのとV7.11以降でチェック
						if (IsOverVersionCommon(7, 11))
						{
							if (programInfo.ScanConfiguration != null)
							{
								// ファクス送信でV7.11以降、V7.10の機器に任意原稿モードを指定する場合に残す
								if (programInfo.ScanConfiguration.SpecialOriginModeType == "MixedOrigin")
								{
									programInfo.ScanConfiguration.SpecialOriginModeType = "None";
								}
							}
						}

						// The same Box-mode skip as in the append path: progress has already
						// advanced, but nothing is sent or counted.
						if ( programInfo.WhatIsMySendMode().ToString().Equals( "Box" ) && m_Device.IsSparrow_2_AIO_Device() && IsOverVersionCommon(7 , 7) )
						{
							// OpenAPI_SDK1.0では WriteToAbbr 動作を取らせない。
							continue;
						}

						programInfoXmlString = CMessageUtility.GetProgramKeyMessage(programInfo, this.m_MessageNamespace);

						// With the active-job check on, the request carries ActiveJobCheck true
						// and no LockKey; otherwise it carries LockKey. Both variants name
						// RequestItem ProgramKey and send Auto false with OverWrite true.
						if(bActiveJobChk)
						{
							sendMessage = string.Format(
								"<AppReqSetProgramKey>" +
								"<RequestItem>ProgramKey</RequestItem>" +
								"<OperatorInfo>" +
								"<AuthKey>{0}</AuthKey>" +
								"</OperatorInfo>" +
								"<CreateCondition>" +
								"<Auto>{1}</Auto>" +
								"<OverWrite>{2}</OverWrite>" +
								"</CreateCondition>" +
								"<ActiveJobCheck>true</ActiveJobCheck>" +
								"{3}" +
								"</AppReqSetProgramKey>",
								this.m_AuthKey,
								auto.ToString().ToLower(),
								overWrite.ToString().ToLower(),
								programInfoXmlString);
						}
						else
						{
							sendMessage = string.Format(
								"<AppReqSetProgramKey>" +
								"<RequestItem>ProgramKey</RequestItem>" +
								"<OperatorInfo>" +
								"<AuthKey>{0}</AuthKey>" +
								"</OperatorInfo>" +
								"<CreateCondition>" +
								"<Auto>{1}</Auto>" +
								"<OverWrite>{2}</OverWrite>" +
								"</CreateCondition>" +
								"<LockKey>{3}</LockKey>" +
								"{4}" +
								"</AppReqSetProgramKey>",
								this.m_AuthKey,
								auto.ToString().ToLower(),
								overWrite.ToString().ToLower(),
								this.m_LockKey,
								programInfoXmlString);
						}

						myLogger.XmlLog("WriteProgramKeyForUpdate_In", sendMessage);
						response = this.m_Req.Request("AppReqSetProgramKey", connectionTimeoutMS, executionTimeoutMS, sendMessage);
						m_Response = response;
						myLogger.XmlLog("WriteProgramKeyForUpdate_Out", response);

						if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
						{
							execCount++;
							myLogger.UserLog(string.Format(GetMessageResource("RegistProgramKey"), programInfo.Name), "I");
						}
						else
						{
							try
							{
								this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
							}
							catch (System.Exception ex)
							{
								this.m_Fault = null;
							}

							string strErrorDetails = "";
							if (this.m_Fault != null)
							{
								strErrorDetails = this.m_Fault.detail.Result.ErrorDetails;
							}

							// A refused update is only logged; the loop goes on and the method
							// still returns true, so a caller can spot failures only by comparing
							// executedCount with the number of Update entries.
							myLogger.UserLog(string.Format(GetMessageResource("RegistProgramKey") + "({1})", programInfo.Name, strErrorDetails), "E");
						}
					}
				}
				return true;
			}
			catch (System.Exception ex)
			{
				// Only an exception gives false here; executedCount still receives the count
				// reached before it.
				return false;
			}
			finally
			{
				// 0件の場合は処理を実行しなくても実行件数に0を返します
				executedCount = execCount;
			}
		}

		/// <summary>
		/// プログラムキーをパッケージ方法で機器に書込む
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool WriteProgramKeyByPackage(bool bActiveJobChk)
		{
			if (!isSupportProgramKey())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;
			bool isIndirectConnection = true;
			CAppReqSetPackageData appSetData = new CAppReqSetPackageData();

			// アプリ要求メッセージをファイル添付として送信するのでファイル名を生成
			var attachFile = getAttachFileName("tmppkgp0");

			try
			{
				appSetData.OperatorInfo.AuthKey = this.m_AuthKey;
				if (bActiveJobChk)
				{
					appSetData.LockKey = null;
					appSetData.ActiveJobCheck = true;
				}
				else
				{
					appSetData.LockKey = this.m_LockKey;
					appSetData.ActiveJobCheck = false;
				}
				// This differs from the group package write only in RequestItem ProgramKey and the
				// builder used; it shares the same m_FileID sequence, so the two kinds of package
				// get interleaved IDs.
				appSetData.RequestItem = CAppReqSetPackageData.RequestItemEnum.ProgramKey;
				appSetData.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				appSetData.ReportInfo.Address = this.m_MyAddress;
				appSetData.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				appSetData.Operation = CAppReqSetPackageData.OperationEnum.Add;
				appSetData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				appSetData.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
				++this.m_FileID;
				appSetData.FileID = m_FileID;
				sendMessage = CXmlSerializeUtility.GetSerializedXml(appSetData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);

				// Header部のHDDStatusを追加
				SetHDDStatusInMessageHeader();

				// 添付ファイル作成
				CMessageUtility.MakeProgramPackageData(
					m_OapVersion.Major.ToString(),	// 引数: Major
					m_OapVersion.Minor.ToString(),	// 引数: Minor
					this.m_ProductName,				// 引数: 名称
					attachFile,						// 引数: ファイル名
					this.m_Device.DeviceData.Address.ProgramKeyCollection);	// すべてのプログラムキー情報
					// この処理でファイルの生成は完了している
					// postメソッドでは添付ファイルを渡している

				myLogger.XmlLog("WriteProgramKeyByPackage_In", sendMessage);
				// The attachment holds the whole ProgramKeyCollection as passed to
				// MakeProgramPackageData, not only the edited entries.
				response = this.m_Req.Request("AppReqSetPackageData", connectionTimeoutMS, executionTimeoutMS, sendMessage, attachFile, isIndirectConnection);
				m_Response = response;
				myLogger.XmlLog("WriteProgramKeyByPackage_Out", response);
				myLogger.log(attachFile, "WriteProgramKeyByPackage_AttachmentFile", "");

				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "I");
				}
				else
				{
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKey")), "E");
					return false;
				}
				return true;
			}
			catch (System.Exception ex)
			{
				return false;
			}
			finally
			{
				if (File.Exists(attachFile))
				{
					File.Delete(attachFile);
				}
			}
		}

		/// <summary>
		/// ユーザーボックスリスト一覧取得
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool GetUserBoxList()
		{
			// A device without box support returns true without touching UserBoxList.
			if (!isSupportBox())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;

			// maxBoxOnce is the page size: each pass asks for that many boxes starting at
			// (count-1)*size+1; e.g. with a size of 100, the third pass asks for boxes 201 to 300.
			var maxBoxOnce = CERT_IN_HDD;

			try
			{
				// At most PACKAGEDATA_COUNT pages are requested; a page with fewer boxes than
				// requested is taken as the last one and ends the loop early.
				for (int count = 1; count <= PACKAGEDATA_COUNT; count++)
				{
					sendMessage = string.Format(
						"<AppReqGetUserBoxList>" +
						"<OperatorInfo>" +
						"<AuthKey>{0}</AuthKey>" +
						"</OperatorInfo>" +
						"<BoxListCondition>" +
						"<SearchKey>None</SearchKey>" +
						"<WellUse>false</WellUse>" +
						"<BoxAttribute>" +
						"<Category>Functional</Category>" +
						"<Type>User</Type>" +
						"<Attribute>PrivateAndPublic</Attribute>" +
						"</BoxAttribute>" +
						"<ObtainCondition>" +
						"<Type>OffsetList</Type>" +
						"<OffsetRange>" +
						"<Start>{1}</Start>" +
						"<Length>{2}</Length>" +
						"</OffsetRange>" +
						"</ObtainCondition>" +
						"</BoxListCondition>" +
						"</AppReqGetUserBoxList>",
						this.m_AuthKey,
						((count - 1) * maxBoxOnce) + 1,
						maxBoxOnce);

					myLogger.XmlLog("GetUserBoxList_In", sendMessage);
					response = this.m_Req.Request("AppReqGetUserBoxList", connectionTimeoutMS, executionTimeoutMS, sendMessage);
					m_Response = response;
					myLogger.XmlLog("GetUserBoxList_Out", response);

					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						// SetBoxList stores the page's boxes into UserBoxList and returns how many
						// it read; this method never clears the list first.
						var boxCount = CMessageUtility.SetBoxList(response, this.m_MessageNamespace, m_Device.DeviceDataB02.DeviceBox.UserBoxList);
						if (boxCount < maxBoxOnce)
						{
							break;
						}
					}
					else
					{
						// A refused page returns false with m_Fault set; boxes stored from earlier
						// pages stay in the list.
						this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
						return false;
					}
				}

				return true;
			}
			catch (System.Exception ex)
			{
				// Any exception also returns false, again without clearing boxes already stored.
				return false;
			}

		}

		/// <summary>
		/// ユーザーボックスリスト一覧(システムBOX)取得
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool GetGroupBoxList()
		{
			if (!isSupportBox())
			{
				return true;
			}

			// GroupAndPublic is requested by default and replaced below for older devices.
			string boxAttribute="GroupAndPublic";

			string response = null;
			string sendMessage = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;

			var maxBoxOnce = CERT_IN_HDD;

			try
			{
				//ＢＯＸ属性「GroupAndPublic」がバージョンV3より対応のため判定を行いリクエストを変更する
				if (!IsOverVersionThree())
				{
					// Below version 3 the attribute falls back to PrivateAndPublic, which makes
					// this request identical to GetUserBoxList's.
					boxAttribute = "PrivateAndPublic";
				}

				for (int count = 1; count <= PACKAGEDATA_COUNT; count++)
				{
					// The message is built by concatenation, with the page start computed the same
					// way as in GetUserBoxList.
					sendMessage =
						"<AppReqGetUserBoxList>" +
						"<OperatorInfo>" +
						"<AuthKey>" + m_AuthKey + "</AuthKey>" +
						"</OperatorInfo>" +
						"<BoxListCondition>" +
						"<SearchKey>None</SearchKey>" +
						"<WellUse>false</WellUse>" +
						"<BoxAttribute>" +
						"<Category>Functional</Category>" +
						"<Type>User</Type>" +
						"<Attribute>" + boxAttribute + "</Attribute>" +
						"</BoxAttribute>" +
						"<ObtainCondition>" +
						"<Type>OffsetList</Type>" +
						"<OffsetRange>" +
						"<Start>" + ((count - 1) * maxBoxOnce + 1) + "</Start>" +
						"<Length>" + maxBoxOnce + "</Length>" +
						"</OffsetRange>" +
						"</ObtainCondition>" +
						"</BoxListCondition>" +
						"</AppReqGetUserBoxList>";

					myLogger.XmlLog("GetGroupBoxList_In", sendMessage);
					response = this.m_Req.Request("AppReqGetUserBoxList", connectionTimeoutMS, executionTimeoutMS, sendMessage);
					m_Response = response;
					myLogger.XmlLog("GetGroupBoxList_Out", response);

					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						// Results go into the same UserBoxList as GetUserBoxList, so calling both
						// gathers boxes of both kinds in one list.
						var boxCount = CMessageUtility.SetBoxList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.DeviceBox.UserBoxList);
						if (boxCount < maxBoxOnce)
						{
							break;
						}
					}
					else
					{
						this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
						return false;
					}
				}

				return true;
			}
			catch (System.Exception ex)
			{
				return false;
			}
		}

		/// <summary>
		/// グループボックスを作成
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool CreatePublicBoxForAbbr(ref int executedCount, double dProgressValue = 0.0)
		{
			// Hospitalityは処理しない
			if (m_Device.IsSparrow_1_2_SFP_Device() | m_Device.IsSparrow_2_AIO_Device())
			{
				// These device kinds return true before the abbreviation and box support checks
				// run, and executedCount is left unchanged.
				return true;
			}
			if (!isSupportAbbr())
			{
				return true;
			}
			if (!isSupportBox())
			{
				return true;
			}

			string sendMessage = null;
			string response = null;
			int connectionTimeoutMS = 0;
			int executionTimeoutMS = 1000;
			CAbbr target = null;

			int execCount = 0;

			string boxID = null;

			try
			{
				// count is the last index of AbbrCollection; only entries flagged Add whose send
				// mode is Box lead to a request.
				var count = m_Device.DeviceData.Address.AbbrCollection.Count - 1;
				for (int i = 0; i <= count; ++i)
				{
					target = (CAbbr)m_Device.DeviceData.Address.AbbrCollection[i];
					if (target.EditFlag == (EEditFlag.Add))
					{
						// Boxでなければ処理対象ではない
						if (!(target.IsSendModeTypeBox()))
							continue;

						// Progress advances only for Box entries, once per entry, before the
						// request is sent.
						m_ProgressValue += dProgressValue;
						RaiseProgressEvent(m_ProgressValue);

						// Auto=trueにしているにも関わらず、既施策でOverWrite=falseにしているのは理由がある
						// ↓の事象が発生するため。必ずfalseとする
						// V71ではbox名の重複登録が可能であり、SDKで登録しようとするとErrorになる
						// 上記ケースが発生し、bo名に重複がある場合、box名末尾が_nとなっている
						// terminalのquerysvrは、V71以前、V7.4~7.5の場合、500件程度の登録で発生する不具合
						// V7.6 MPの場合、7000件程度まで、V7.7 MLの場合、10000件程度の登録まで機能している
						string name = target.SendConfiguration.AddressInfo.BoxMode.Name;
						// The box name goes through ToSafeHtml because the request below is joined
						// as a string rather than serialized.
						name = CMessageUtility.ToSafeHtml(name);
						// The box is created as Public with Auto true and OverWrite false, and the
						// session's LockKey is always sent; there is no active-job variant here.
						sendMessage =
							"<AppReqCreateUserBox>" +
							"<OperatorInfo>" +
							"<AuthKey>" + this.m_AuthKey + "</AuthKey>" +
							"</OperatorInfo>" +
							"<LockKey>" + this.m_LockKey + "</LockKey>" +
							"<OwnerInfo>" +
							"<UserType>Public</UserType>" +
							"</OwnerInfo>" +
							"<CreateCondition>" +
							"<Auto>true</Auto>" +
							"<OverWrite>false</OverWrite>" +
							"</CreateCondition>" +
							"<BoxInfo>" +
							"<BoxAttribute>" +
							"<Category>Functional</Category>" +
							"<Type>User</Type>" +
							"<Attribute>Public</Attribute>" +
							"</BoxAttribute>" +
							"<Name>" + name + "</Name>" +
							"</BoxInfo>" +
							"</AppReqCreateUserBox>";

						myLogger.XmlLog("CreatePublicBoxForAbbr_In", sendMessage);
						response = this.m_Req.Request("AppReqCreateUserBox", connectionTimeoutMS, executionTimeoutMS, sendMessage);
						m_Response = response;
						myLogger.XmlLog("CreatePublicBoxForAbbr_Out", response);

						if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
						{
							++execCount;
							// The new box's ID is taken from the reply and written into the
							// entry's BoxMode.BoxID, so the in-memory abbreviation refers to the
							// created box.
							boxID = CMessageUtility.ExtractBoxID(response, this.m_MessageNamespace);
							target.SendConfiguration.AddressInfo.BoxMode.BoxID = boxID;

							myLogger.UserLog(string.Format(GetMessageResource("CreatePublicBox"), target.SendConfiguration.AddressInfo.BoxMode.Name), "I");
						}
						else
						{
							try
							{
								this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
							}
							catch (System.Exception ex)
							{
								this.m_Fault = null;
							}

							string strErrorDetails = "";
							if (this.m_Fault != null)
							{
								strErrorDetails = this.m_Fault.detail.Result.ErrorDetails;
							}

							myLogger.UserLog(string.Format(GetMessageResource("CreatePublicBox") + "({1})", target.SendConfiguration.AddressInfo.BoxMode.Name, strErrorDetails), "E");
							// The first refused box ends the method with false, and executedCount
							// receives the number created so far.
							return false;
						}
						// 特定台数以上(たぶん5000台以上)の登録だと、600件処理するとエラーになる？
						if ((i % 20) == 0)
						{
							// The pause depends on the collection index i, not on the number of
							// boxes created, so it happens whenever a created Box entry sits at
							// index 0, 20, 40 and so on, for 500 ms each.
							Thread.Sleep(500);
						}

					}
				}

				return true;
			}
			catch (System.Exception ex)
			{
				return false;
			}
			finally
			{
				executedCount = execCount;
			}
		}

		/// <summary>
		/// TSI/転送情報同期
		/// </summary>
		/// <returns>成功したらTrue</returns>
		public bool UpdateAbbrTsiForwardLinkInfo()
		{
			CTsi tsi = null;
			CForwarding forwarding = null;
			try
			{
				// TSI and forwarding settings come from DeviceDataB02, and the loop below walks
				// DeviceDataB02.Address rather than DeviceData.Address.
				tsi = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Tsi;
				forwarding = m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.Forwarding;

				// アドレス情報
				foreach (CAbbr abbr in m_Device.DeviceDataB02.Address.AbbrCollection)
				{
					// 登録済みデータの場合
					if (abbr.EditFlag == EEditFlag.Registered)
					{
						// TSIからの連携です
						if (tsi.IsLinkedToAbbr(abbr.AbbrNo))
						{
							// Link flags are only ever set to true here and never cleared, so an
							// entry flagged by an earlier call stays flagged.
							abbr.IsLinkedToTsi = true;
						}
						else if (tsi.TsiConfiguration2.Enable.ToUpper().Equals("ON") &&
							tsi.TsiConfiguration2.IsLinkedToAbbr(abbr.AbbrNo))
						{
							// The second TSI configuration counts only when its Enable text is
							// "ON" in any letter case, since it is upper-cased before the
							// comparison.
							abbr.IsLinkedToTsi = true;
						}

						// 転送情報とパブリックボックスの連携を行う
						if (forwarding.IsLinkedToAbbr(abbr.AbbrNo))
						{
							// Forwarding links are checked on their own, so a registered entry can
							// end up flagged for both TSI and forwarding.
							abbr.IsLinkedToForward = true;
						}
					}
				}

				return true;
			}
			catch (System.Exception ex)
			{
				// An exception, for example from a null settings object, returns false, and flags
				// already set by then are kept.
				return false;
			}
		}

		/// <summary>
		/// UA制限とジョブモードの競合チェック
		/// </summary>
		/// <returns>true:競合あり</returns>
		protected bool IsConflictPrinterJobModeAndTrackMode()
		{
			// TrackModeが設定できない状態なら競合は起きない
			if (m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode != CAuthSetting.EAuthModeSimple.Track)
			{
				// A conflict needs all four conditions at once: Track simple auth mode, no user
				// authentication in track mode, auth device support and printer job store mode;
				// the first one that fails returns false.
				return false;
			}
			// プリント要求ユーザーが設定できないのなら競合は起きない
			if (m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication)
			{
				return false;
			}
			// 認証デバイスがサポートされていないのなら競合は起きない
			if (!isSupportAuthDevice())
			{
				return false;
			}
			// PrinterJobStoreModeでなければ競合は起きない
			if (!m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsPrinterJobStoreMode)
			{
				return false;
			}

			return true;
		}

		/// <summary>
		/// Hostに[.][:]が存在する場合②へ変換する
		/// </summary>
		/// <param name="sHost">IPアドレス</param>
		/// <returns>②のhost</returns>
		private string ConvHost(string sHost)
		{

			// Null or empty input gives an empty string; otherwise every ':' and '.' becomes '_',
			// e.g. "fe80::1" gives "fe80__1".
			string ret = string.Empty;
			if (sHost != null && sHost.Length > 0)
			{
				ret = sHost.Replace(":", "_");
				ret = ret.Replace(".", "_");
			}

			return ret;
		}

		/// <summary>
		/// 添付ファイル名を作る
		/// </summary>
		/// <returns>添付ファイル名</returns>
		private string getAttachFileName(string coreName)
		{
			// The base folder is LocalApplicationData plus a fixed two-level subfolder, and the
			// file goes into Systemdata\data below it; this method does not create that folder.
			var specialFolder = System.Convert.ToString(Path.DirectorySeparatorChar) + "DRADEVIO" + System.Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
			var appPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
			appPath += specialFolder;

			var attachFile = "";
			// IPv6 literals have ':' replaced and everything else has '.' replaced, so a host name
			// with dots becomes e.g. tmppkgg0_host_example_12345.txt; m_rnd adds a random suffix
			// so repeated calls get distinct names.
			if(IsV6Address(m_HostAddress))
			{
				attachFile = string.Format(appPath + "\\Systemdata\\data\\{0}_{1}_{2}.txt", coreName, m_HostAddress.Replace(":", "_"), m_rnd.Next());
			}
			else
			{
				attachFile = string.Format(appPath + "\\Systemdata\\data\\{0}_{1}_{2}.txt", coreName, m_HostAddress.Replace(".", "_"), m_rnd.Next());
			}
			return attachFile;
		}

		/// <summary>
		/// IPv6のアドレス判定
		/// </summary>
		/// <param name="source">IPアドレス文字列</param>
		/// <returns> true :IPv6  /  false :IPv4</returns>
		protected static bool IsV6Address(string source)
		{
			try
			{
				// Returns true only for text that parses as an IP address in the InterNetworkV6
				// family; host names and unparseable text give false.
				IPAddress address = IPAddress.None;
				if (IPAddress.TryParse(source, out address))
				{
					if (address.AddressFamily == System.Net.Sockets.AddressFamily.InterNetworkV6)
					{
						return true;
					}

					return false;
				}

				return false;
			}
			catch (Exception ex)
			{
				return false;
			}
		}

		/// <summary>
		/// Resolves the name through DNS and returns the first address in the order given; an IP
		/// literal resolves to itself, and an empty result or any exception returns the input
		/// unchanged.
		/// </summary>
		protected static string toIpAddress(string source)
		{
			try
			{
				IPAddress[] addrs = Dns.GetHostAddresses(source);
				if (addrs == null || addrs.Length == 0)
				{
					// DNS名解決に失敗した場合はそのまま返す
					return source;
				}
				return addrs[0].ToString();
			}
			catch (Exception ex)
			{
				return source;
			}
		}

    }
}
