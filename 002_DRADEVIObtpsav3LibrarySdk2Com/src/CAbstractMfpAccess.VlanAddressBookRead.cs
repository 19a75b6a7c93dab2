/*
 * Reads a device's address book over XML request/reply messages into m_Device: abbreviated
 * addresses, group addresses, program keys and their S/MIME certificates. It also writes
 * abbreviated-address certificates back and deletes all program keys. Each method builds its
 * request from m_AuthKey and m_NetworkType, sends it through m_Req.Request, and keeps the raw
 * reply in m_Response. An ack reply is parsed by CMessageUtility into the device collections; any
 * other reply is stored in m_Fault. List reads page through the device with Start/Length offsets
 * until a short page comes back. The certificate reads only visit entries already in the
 * collections, so the list reads must run first.
 */
using System;
using System.IO;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	public abstract partial class CAbstractMfpAccess
	{
		/// <summary>
		/// 宛先表一括取得情報
		/// </summary>
		public bool GetAbbrVLAN()
		{
			// When the device lacks the feature, the method returns true without sending anything,
			// so callers treat an unsupported feature as success; every public method here opens
			// with a check of this kind.
			if (!(isSupportAbbr()))
			{
				return true;
			}

			string searchKey = "None";
			string wellUse = "false";

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			// pkgSize is both the Length sent in each request and the threshold below which paging
			// stops.
			int pkgSize = CERT_IN_HDD;

			try
			{
				// Page n starts at (n-1)*pkgSize+1, so pages begin at 1, 1+pkgSize, 1+2*pkgSize
				// and so on. Reading stops after 20 pages even if the last one was full, so
				// entries beyond 20*pkgSize are not requested.
				for (int timesCnt = 1; timesCnt <= 20; timesCnt++)
				{

					rXml = @"<AppReqGetAbbr>" +
							@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
							@"<AbbrListCondition><SearchKey>" + searchKey + @"</SearchKey><WellUse>" + wellUse + @"</WellUse>" +
							@"<ObtainCondition>" +
							@"<Type>OffsetList</Type><OffsetRange><Start>" + ((timesCnt - 1) * pkgSize + 1) + @"</Start>" +
							@"<Length>" + pkgSize + @"</Length></OffsetRange>" +
							@"</ObtainCondition><BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>" +
							@"</AbbrListCondition>" +
							@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
						 "</AppReqGetAbbr>";
					myLogger.XmlLog("GetAbbrVLAN_In", rXml);
					aXml = m_Req.Request("AppReqGetAbbr", delay, timeout, rXml);
					// m_Response always holds the latest raw reply, including a failing one, so
					// callers can inspect it after a false return.
					m_Response = aXml;
					myLogger.XmlLog("GetAbbrVLAN_Out", aXml);

					if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
					{
						// SetAbbrListVLAN parses the reply into AbbrCollectionVLAN and returns the
						// number of entries it found; that count alone decides whether another
						// page is requested.
						int count = CMessageUtility.SetAbbrListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.AbbrCollectionVLAN);
						myLogger.UserLog(GetMessageResource("Get_Abbr"), "I");
						// A page shorter than pkgSize marks the end of the list. A page that is
						// exactly full triggers one more request, which may come back empty.
						if(count < pkgSize)
						{
							break;
						}
					}
					else
					{
						// A non-ack reply ends the whole read with false. Pages parsed earlier
						// stay in the collection, so the collection can be partly filled after a
						// failure.
						m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
						myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
						return false;
					}
				}

				//BoxNameをセットする
				if (m_Device.DeviceDataB02.DeviceBox.UserBoxList != null)
				{
					// Box names are matched only after all pages are in, and only when the user
					// box list has already been loaded; otherwise this step is skipped silently.
					CMessageUtility.SetBoxNameToAbbr(m_Device.DeviceDataB02.Address.AbbrCollectionVLAN, m_Device.DeviceDataB02.DeviceBox.UserBoxList);
				}

				return true;

			}
			catch (Exception)
			{
				// Any exception, including one thrown while parsing, gives false without updating
				// m_Fault, so m_Fault may still hold a fault from an earlier call.
				myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
				return false;
			}
		}

		/// <summary>
		/// グループ宛先一括取得情報
		/// </summary>
		public bool GetGroupAbbrVLAN()
		{
			if (!(isSupportGroupAbbr()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			// With 20 per page and at most 5 pages, each send group yields at most 100 group
			// entries, with starts at 1, 21, 41, 61 and 81.
			int pkgSize = 20;
			try
			{
				// The first loop pages through the Scan send group, and the second loop does the
				// same for Fax; both add to the same GroupAbbrCollection.
				for (int timesCnt = 1; timesCnt <= 5; timesCnt++)
				{
					rXml = @"<AppReqGetGroupAbbr>" +
							@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
							@"<GroupAbbrListCondition><SendGroup>" + "Scan" + @"</SendGroup><SearchKey>None</SearchKey>" +
							@"<WellUse>Off</WellUse><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((timesCnt - 1) * pkgSize + 1) + @"</Start><Length>" + pkgSize + @"</Length></OffsetRange></ObtainCondition></GroupAbbrListCondition>" +
							@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
						  "</AppReqGetGroupAbbr>";

					myLogger.XmlLog("GetGroupAbbrVLAN_In", rXml);

					aXml = m_Req.Request("AppReqGetGroupAbbr", delay, timeout, rXml);
					m_Response = aXml;

					myLogger.XmlLog("GetGroupAbbrVLAN_Out", aXml);

					if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
					{
						int count = CMessageUtility.SetGroupAbbrListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.GroupAbbrCollection);
						myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "I");
						if(count < pkgSize)
						{
							break;
						}
					}
					else
					{
						m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
						myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
						return false;
					}
				}

				// The Fax loop runs only if the Scan loop ended without a fault. Its requests and
				// replies are not written to the XML log.
				for (int timesCnt = 1; timesCnt <= 5; timesCnt++)
				{
					rXml = @"<AppReqGetGroupAbbr>" +
							@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
							@"<GroupAbbrListCondition><SendGroup>" + "Fax" + @"</SendGroup><SearchKey>None</SearchKey>" +
							@"<WellUse>Off</WellUse><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + ((timesCnt - 1) * pkgSize + 1) + @"</Start><Length>" + pkgSize + @"</Length></OffsetRange></ObtainCondition></GroupAbbrListCondition>" +
							@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
						  "</AppReqGetGroupAbbr>";

					aXml = m_Req.Request("AppReqGetGroupAbbr", delay, timeout, rXml);
					m_Response = aXml;

					if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
					{
						int count = CMessageUtility.SetGroupAbbrListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.GroupAbbrCollection);
						myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "I");
						if (count < pkgSize)
						{
							break;
						}
					}
					else
					{
						m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
						myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
						return false;
					}
				}

				return true;

			}
			catch (Exception)
			{
				myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
				return false;
			}
		}

		/// <summary>
		/// プログラムキー取得情報
		/// </summary>
		public bool GetProgramKeyVLAN()
		{
			if (!(isSupportProgramKey()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			// Program keys are read in at most 4 pages per send group, Scan first and then Fax,
			// into the one ProgramKeyCollection.
			int pkgSize = CERT_IN_HDD;

			try
			{
				for (int timesCnt = 1; timesCnt <= 4; timesCnt++)
				{
					rXml = @"<AppReqGetProgramKey>" +
						@"<RequestItem>ProgramKey</RequestItem>" +
							@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
							@"<ProgramKeyListCondition><ObtainCondition><Type>OffsetList</Type><OffsetRange>" +
							@"<Start>" + ((timesCnt - 1) * pkgSize + 1) + @"</Start>" +
							@"<Length>" + pkgSize + @"</Length>" +
							@"</OffsetRange></ObtainCondition><SendGroup>" + "Scan" + @"</SendGroup>" +
							@"<BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>" +
							@"</ProgramKeyListCondition>" +
							@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
						 "</AppReqGetProgramKey>";

					myLogger.XmlLog("GetProgramKeyVLAN_In", rXml);
					aXml = m_Req.Request("AppReqProgramKey", delay, timeout, rXml);
					m_Response = aXml;
					myLogger.XmlLog("GetProgramKeyVLAN_Out", aXml);

					// The ack, count and fault handling follow the same pattern as the
					// abbreviated-address paging.
					if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
					{
						int count = CMessageUtility.SetProgramKeyListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.ProgramKeyCollection);
						myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "I");
						if(count < pkgSize)
						{
							break;
						}
					}
					else
					{
						m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
						myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
						return false;
					}
				}


				for (int timesCnt = 1; timesCnt <= 4; timesCnt++)
				{
					rXml = @"<AppReqGetProgramKey>" +
						@"<RequestItem>ProgramKey</RequestItem>" +
							@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
							@"<ProgramKeyListCondition><ObtainCondition><Type>OffsetList</Type><OffsetRange>" +
							@"<Start>" + ((timesCnt - 1) * pkgSize + 1) + @"</Start>" +
							@"<Length>" + pkgSize + @"</Length>" +
							@"</OffsetRange></ObtainCondition><SendGroup>" + "Fax" + @"</SendGroup>" +
							@"<BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>" +
							@"</ProgramKeyListCondition>" +
							@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
						 "</AppReqGetProgramKey>";

					myLogger.XmlLog("GetProgramKeyVLAN_In", rXml);
					aXml = m_Req.Request("AppReqProgramKey", delay, timeout, rXml);
					m_Response = aXml;
					myLogger.XmlLog("GetProgramKeyVLAN_Out", aXml);

					if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
					{
						int count = CMessageUtility.SetProgramKeyListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.ProgramKeyCollection);
						myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "I");
						if (count < pkgSize)
						{
							break;
						}
					}
					else
					{
						m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
						myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
						return false;
					}
				}

				return true;

			}
			catch (Exception)
			{
				myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
				return false;
			}
		}

		/// <summary>
		/// 宛先あて先証明書取得情報
		/// </summary>
		public bool GetAbbrSmimeVLAN()
		{
			if (!(isSupportAbbr()))
			{
				return true;
			}

			// Certificates are fetched only when both the address book and certificate reading are
			// supported; either check failing returns true.
			if (!(isSupportGetSmime()))
			{
				return true;
			}
			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			CAbbr oAbbr;
			bool IsAttahFile = false;
			string receiveFilePath = "";
			// Temporary files go under LocalApplicationData, then a DRADEVIO and a PSDA folder
			// joined with SpecialFolder, and then \Systemdata\Data.
			string appFolderPath = System.String.Concat(CAbstractMfpAccess.SpecialFolder + "DRADEVIO" +
					CAbstractMfpAccess.SpecialFolder + "PSDA");
			string tempfilePath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
			tempfilePath += appFolderPath;

			try
			{
				// Only entries already present in AbbrCollectionVLAN are visited, so GetAbbrVLAN
				// has to fill it first; an empty collection returns true at once.
				for (int abbrCnt = 0; abbrCnt < ((CAbbrCollection)m_Device.DeviceDataB02.Address.AbbrCollectionVLAN).Count; abbrCnt++)
				{
					// The entry is copied so that the renumbering below changes only the copy, not
					// the stored entry.
					oAbbr = m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[abbrCnt].Copy();
					if (oAbbr.SendConfiguration.AddressInfo.IsSmimeExist())
					{
						// The request uses the stored number plus 2000, so AbbrNo "5" is sent as
						// "2005". A non-numeric number throws here and is handled by the inner
						// catch.
						oAbbr.AbbrNo = (System.Convert.ToInt32(oAbbr.AbbrNo) + 2000).ToString();

						try
						{
							// A random suffix from m_rnd keeps repeated fetches for the same
							// number from sharing a file name; a leftover file with the same name
							// is removed first.
							receiveFilePath = string.Format((tempfilePath + @"\Systemdata\Data\abbrsmimetemp_{0}_{1}.bin"), oAbbr.AbbrNo, m_rnd.Next());
							if (File.Exists(receiveFilePath))
							{
								File.Delete(receiveFilePath);
							}
							rXml = @"<AppReqGetSMime>" +
									@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
									@"<AddressType>Abbr</AddressType>" +
									@"<AddressNo>" + oAbbr.AbbrNo + @"</AddressNo>" +
									@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
								 "</AppReqGetSMime>";

							myLogger.XmlLog("GetAbbrSmimeVLAN_In", rXml);

							// The reply is sent to receiveFilePath, and SetAbbrSmime reads that
							// file together with the XML reply.
							aXml = m_Req.Request("AppReqGetSMime", delay, timeout, rXml, receiveFilePath, IsAttahFile);
							m_Response = aXml;

							myLogger.XmlLog("GetAbbrSmimeVLAN_Out", aXml);

							myLogger.log(receiveFilePath, "GetAbbrSmime_AttachmentFile", "");

							if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
							{
								myLogger.UserLog(string.Format(GetMessageResource("GetAbbrSmime") + "({0})", oAbbr.AbbrNo), "I");

								// The certificate is stored into the collection entry at abbrCnt
								// itself, not into the renumbered copy.
								CMessageUtility.SetAbbrSmime(aXml, m_MessageNamespace
										, receiveFilePath, m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[abbrCnt]);
							}
							else
							{
								myLogger.UserLog(GetMessageResource("GetAbbrSmime"), "E");

								m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
								// A fault reply stops all remaining entries and returns false; the
								// finally block below still removes the temporary file.
								return false;
							}
						}
						catch (Exception)
						{
							//証明書を取得できない場合でも取得したことにするため
							//MFPシミュレーターの仕様上存在しない証明書が格納されている場合の対処として
							//ダミー証明書を格納する
							String receiveFilePath2 = System.Windows.Forms.Application.StartupPath + @"\DER.cer";
							// When DER.cer is missing from the startup folder, nothing is stored
							// and the loop moves on to the next entry without an error.
							if (File.Exists(receiveFilePath2))
							{
								oAbbr.SendConfiguration.AddressInfo.CertificationData = CMessageUtility.GetDummySmime(receiveFilePath2);
							}

						}
						finally
						{
							# region 中間ファイルを削除
							// This cleanup runs on every path, including the early return false
							// and the swallowed exception.
							if (File.Exists(receiveFilePath))
							{
								File.Delete(receiveFilePath);
							}
							# endregion

						}
					}
				}

				return true;

			}
			catch (Exception)
			{
				// An exception outside the per-entry block, such as one while reading the
				// collection, returns false without any log entry.
				return false;
			}
		}

		/// <summary>
		/// プログラム宛先証明書取得情報
		/// </summary>
		public bool GetProgramKeySmimeVLAN()
		{
			if (!(isSupportAbbr()))
			{
				return true;
			}

			// This method mirrors GetAbbrSmimeVLAN for program keys, with its own support check
			// for program-key certificates.
			if (!(isSupportGetSmimeForProramKey()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			CProgramKey oProgramKey;
			bool IsAttahFile = false;
			string receiveFilePath = "";
			string appFolderPath = System.String.Concat(CAbstractMfpAccess.SpecialFolder + "DRADEVIO" +
					CAbstractMfpAccess.SpecialFolder + "PSDA");
			string tempfilePath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
			tempfilePath += appFolderPath;

			try
			{
				for (int prgCnt = 0; prgCnt < ((CProgramKeyCollection)m_Device.DeviceDataB02.Address.ProgramKeyCollection).Count; prgCnt++)
				{
					oProgramKey = m_Device.DeviceDataB02.Address.ProgramKeyCollection[prgCnt].Copy();
					if (oProgramKey.SendConfiguration.AddressInfo.IsSmimeExist())
					{
						// Program keys are offset by 400 instead of 2000, so KeyNo "3" is
						// requested as "403".
						oProgramKey.KeyNo = (System.Convert.ToInt32(oProgramKey.KeyNo) + 400).ToString();

						try
						{
							receiveFilePath = string.Format((tempfilePath + @"\Systemdata\Data\progsmimetemp_{0}_{1}.bin"), oProgramKey.KeyNo, m_rnd.Next());
							if (File.Exists(receiveFilePath))
							{
								File.Delete(receiveFilePath);
							}
							rXml = @"<AppReqGetSMime>" +
									@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
									@"<AddressType>ProgramKey</AddressType>" +
									@"<AddressNo>" + oProgramKey.KeyNo + @"</AddressNo>" +//有効なキー番号
									@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
								 "</AppReqGetSMime>";

							myLogger.XmlLog("GetProgramKeySmimeVLAN_In", rXml);
							aXml = m_Req.Request("AppReqGetSMime", delay, timeout, rXml, receiveFilePath, IsAttahFile);
							m_Response = aXml;

							myLogger.XmlLog("GetProgramKeySmimeVLAN_Out", aXml);

							myLogger.log(receiveFilePath, "GetProgramKeySmime_AttachmentFile", "");

							if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
							{
								myLogger.UserLog(string.Format(GetMessageResource("GetProgramKeySmime") + "({0})", oProgramKey.KeyNo), "I");

								// The parsed certificate goes into the collection entry at prgCnt,
								// not the renumbered copy.
								CMessageUtility.SetProgramKeySmime(aXml, m_MessageNamespace,
										receiveFilePath, m_Device.DeviceDataB02.Address.ProgramKeyCollection[prgCnt]);
							}
							else
							{
								myLogger.UserLog(GetMessageResource("GetProgramKeySmime"), "E");

								m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
								return false;
							}
						}
						catch (Exception)
						{
							//証明書を取得できない場合でも取得したことにするため
							//MFPシミュレーターの仕様上存在しない証明書が格納されている場合の対処として
							//ダミー証明書を格納する
							String receiveFilePath2 = System.Windows.Forms.Application.StartupPath + @"\DER.cer";
							if (File.Exists(receiveFilePath2))
							{
								oProgramKey.SendConfiguration.AddressInfo.CertificationData = CMessageUtility.GetDummySmime(receiveFilePath2);
							}

						}
						finally
						{
							# region 中間ファイルを削除
							if (File.Exists(receiveFilePath))
							{
								File.Delete(receiveFilePath);
							}
							# endregion
						}
					}
				}

				return true;

			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// 確認画面項目エリア存在情報（宛先）
		/// </summary>
		public bool GetAbbrForEntryConfirmVLAN()
		{
			if (!(isSupportAbbr()))
			{
				return true;
			}


			string searchKey = "None";
			string wellUse = "false";
			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			// A single request with Start 1 and Length 1 reads at most the first entry, with no
			// paging and no user-log message on either outcome.
			int pkgSize = 1;
			try
			{

				rXml = @"<AppReqGetAbbr>" +
						@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
						@"<AbbrListCondition><SearchKey>" + searchKey + @"</SearchKey><WellUse>" + wellUse + @"</WellUse>" +
						@"<ObtainCondition>" +
						@"<Type>OffsetList</Type><OffsetRange><Start>" + 1 + @"</Start>" +
						@"<Length>" + pkgSize + @"</Length></OffsetRange>" +
						@"</ObtainCondition><BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>" +
						@"</AbbrListCondition>" +
						@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
					 "</AppReqGetAbbr>";

				myLogger.XmlLog("GetAbbrForEntryConfirmVLAN_In", rXml);

				aXml = m_Req.Request("AppReqGetAbbr", delay, timeout, rXml);
				m_Response = aXml;
				myLogger.XmlLog("GetAbbrForEntryConfirmVLAN_Out", aXml);

				if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
				{
					// The returned count is ignored, because no further page is requested.
					CMessageUtility.SetAbbrListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.AbbrCollectionVLAN);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
					return false;
				}

				return true;

			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// 確認画面項目エリア存在情報（グループ宛先）
		/// </summary>
		public bool GetGroupAbbrForEntryConfirmVLAN()
		{
			if (!(isSupportGroupAbbr()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			int pkgSize = 1;
			try
			{
				// Only the Scan send group is queried here; Fax group entries are not read.
				rXml = @"<AppReqGetGroupAbbr>" +
						@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
						@"<GroupAbbrListCondition><SendGroup>" + "Scan" + @"</SendGroup><SearchKey>None</SearchKey>" +
						@"<WellUse>Off</WellUse><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>" + 1 + @"</Start><Length>" + pkgSize + @"</Length></OffsetRange></ObtainCondition></GroupAbbrListCondition>" +
						@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
					  "</AppReqGetGroupAbbr>";

				myLogger.XmlLog("GetGroupAbbrForEntryConfirmVLAN_In", rXml);

				aXml = m_Req.Request("AppReqGetGroupAbbr", delay, timeout, rXml);
				m_Response = aXml;

				myLogger.XmlLog("GetGroupAbbrForEntryConfirmVLAN_Out", aXml);

				if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
				{
					CMessageUtility.SetGroupAbbrListVLAN(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.GroupAbbrCollection);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
					return false;
				}

				return true;

			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// 確認画面項目エリア存在情報（プログラムキー）
		/// </summary>
		public bool GetProgramKeyForEntryConfirmVLAN()
		{
			if (!(isSupportProgramKey()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			int pkgSize = 1;
			try
			{
				// Only the first Scan program key is requested.
				rXml = @"<AppReqGetProgramKey>" +
											@"<RequestItem>ProgramKey</RequestItem>" +
						@"<OperatorInfo><AuthKey>" + m_AuthKey + @"</AuthKey></OperatorInfo>" +
						@"<ProgramKeyListCondition><ObtainCondition><Type>OffsetList</Type><OffsetRange>" +
						@"<Start>" + 1 + @"</Start>" +
						@"<Length>" + pkgSize + @"</Length>" +
						@"</OffsetRange></ObtainCondition><SendGroup>" + "Scan" + @"</SendGroup>" +
						@"<BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>" +
						@"</ProgramKeyListCondition>" +
						@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
					 "</AppReqGetProgramKey>";

				myLogger.XmlLog("GetProgramKeyForEntryConfirmVLAN_In", rXml);

				aXml = m_Req.Request("AppReqProgramKey", delay, timeout, rXml);
				m_Response = aXml;

				myLogger.XmlLog("GetProgramKeyForEntryConfirmVLAN_Out", aXml);

				if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
				{
					CMessageUtility.SetProgramKeyList(aXml, m_MessageNamespace, m_Device.DeviceDataB02.Address.ProgramKeyCollection);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
					return false;
				}

				return true;

			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// 宛先あて先証明書書き込み
		/// </summary>
		/// <param name="executedCount">処理済み件数</param>
		/// <param name="bActiveJobChk">実行中ジョブ確認・削除フラグ（true：実行中ジョブ確認(=アドレス帳ロック識別を省略します))</param>
		public bool WriteAbbrSmimeVLAN(ref int executedCount, bool bActiveJobChk, double dProgressValue = 0)
		{
			// Writing needs both address-book support and certificate-write support; otherwise
			// nothing is sent and true is returned.
			if (!(isSupportAbbr()))
			{
				return true;
			}

			if (!(isSupportSetSmime()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			CAbbr oAbbr = null;
			string attachFile = null;
			bool IsAttahFile = false;

			//添付ファイル設定サイズ加算用取得
			int iSize = 0;
			int iCnt = 0;

			string cert;

			string appFolderPath = System.String.Concat(CAbstractMfpAccess.SpecialFolder + "DRADEVIO" +
					CAbstractMfpAccess.SpecialFolder + "PSDA");
			string tempfilePath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
			tempfilePath += appFolderPath;

			try
			{
				// Entries come from m_Device.DeviceData, not from the DeviceDataB02 set that the
				// read methods fill.
				for (int abbrCnt = 0; abbrCnt < ((CAbbrCollection)m_Device.DeviceData.Address.AbbrCollectionVLAN).Count; abbrCnt++)
				{
					oAbbr = m_Device.DeviceData.Address.AbbrCollectionVLAN[abbrCnt].Copy();

					// An entry is written when it is marked Modified, or when neither the entry
					// nor its certificate is marked as edited; entries with any other edit flag
					// are skipped.
					if (oAbbr.EditFlag == CEnumDefine.EEditFlag.Modified || (oAbbr.EditFlag == CEnumDefine.EEditFlag.IsNotEdit && oAbbr.SendConfiguration.AddressInfo.CertEditFlag == CEnumDefine.EEditFlag.IsNotEdit))
					{
						cert = oAbbr.SendConfiguration.AddressInfo.CertificationData;
						// Entries with a null or empty certificate string send no request and are
						// not counted.
						if (cert != null && cert.Length > 0)
						{
							// The same +2000 numbering as the read is used, so entry "12" is
							// written as "2005"… no: entry "12" is written as "2012".
							oAbbr.AbbrNo = (System.Convert.ToInt32(oAbbr.AbbrNo) + 2000).ToString();

							// This name has no separator between the number and the random suffix;
							// for example 2012 and 345 give abbrcerttemp_2012345.bin.
							attachFile = string.Format((tempfilePath + @"\Systemdata\data\abbrcerttemp_{0}{1}.bin"), oAbbr.AbbrNo, m_rnd.Next());

							// MakeAttachDataFile writes the certificate into attachFile and
							// returns its size through iSize, which becomes the CertSize element.
							CMessageUtility.MakeAttachDataFile(attachFile, cert, ref iSize);

							//証明書が設定されているアドレスのみAppReqSetSMimeを行う
							//追加機能独自の箇所。
							if (bActiveJobChk)
							{
								// With bActiveJobChk true, the request carries ActiveJobCheck
								// instead of a lock key, so no address-book lock is needed.
								rXml = @"<AppReqSetSMime>" +
										"<OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo>" +
										"<ActiveJobCheck>" + "true" + "</ActiveJobCheck>" +
										@"<AddressType>Abbr</AddressType>" +
										@"<AddressNo>" + oAbbr.AbbrNo + @"</AddressNo>" +
										@"<CertSize>" + iSize + @"</CertSize>" +
										@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
									 "</AppReqSetSMime>";
							}
							else
							{
								// Without the active-job check, the request relies on m_LockKey,
								// which must already hold the address-book lock key.
								rXml = @"<AppReqSetSMime>" +
										"<OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo>" +
										"<LockKey>" + m_LockKey + "</LockKey>" +
										@"<AddressType>Abbr</AddressType>" +
										@"<AddressNo>" + oAbbr.AbbrNo + @"</AddressNo>" +
										@"<CertSize>" + iSize + @"</CertSize>" +
										@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
									 "</AppReqSetSMime>";
							}

							// Setting IsAttahFile makes Request send attachFile together with the
							// XML.
							IsAttahFile = true;

							myLogger.XmlLog("WriteAbbrSmimeVLAN_In", rXml);

							aXml = m_Req.Request("AppReqSetSMime", delay, timeout, rXml, attachFile, IsAttahFile);

							m_Response = aXml;

							myLogger.XmlLog("WriteAbbrSmimeVLAN_Out", aXml);

							myLogger.log(attachFile, "WriteAbbrSmimeVLAN_AttachmentFile", "");

							// The attachment is deleted right after the request, and deletion
							// errors are swallowed so that cleanup cannot fail the write.
							try
							{
								if (File.Exists(attachFile))
								{
									File.Delete(attachFile);
								}
							}
							catch (Exception)
							{
							}

							// A failed entry is logged and the loop continues, so the method can
							// return true with some certificates unwritten; executedCount tells
							// the caller how many succeeded.
							if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
							{
								iCnt++;
								myLogger.UserLog(string.Format(GetMessageResource("WriteAbbrSmime"), oAbbr.AbbrNo), "I");
							}
							else
							{
								try
								{
									// If parsing the fault throws, m_Fault keeps whatever it held
									// before, so the logged details may belong to an earlier
									// fault.
									m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
								}
								catch(System.Exception)
								{

								}
								string mes = "";
								if (m_Fault != null)
								{
									mes = m_Fault.detail.Result.ErrorDetails;
								}

								// The fault's ErrorDetails text is appended in parentheses as
								// argument {1}, or empty when no fault is held.
								myLogger.UserLog(string.Format(GetMessageResource("WriteAbbrSmime") + "({1})", oAbbr.AbbrNo, mes), "E");
							}
						}
					}
				}

				return true;

			}
			catch (Exception e)
			{
				string ErrMessage = e.Message;
				// An unexpected exception stops the remaining entries, logs its message with the
				// current entry number, and returns false.
				myLogger.UserLog(string.Format(GetMessageResource("WriteAbbrSmime") + "({1})", oAbbr.AbbrNo, ErrMessage), "E");
				return false;
			}
			finally
			{
				// executedCount is assigned on every exit. For example, 3 entries with
				// certificates where 2 are acked and 1 faults return true with executedCount 2.
				executedCount = iCnt;
			}
		}

		/// <summary>
		/// プログラム全削除
		/// </summary>
		/// <param name="bActiveJobChk">実行中ジョブ確認・削除フラグ（true：実行中ジョブ確認(=アドレス帳ロック識別を省略します))</param>
		public bool DeleteProgramKeyAllVLAN(bool bActiveJobChk)
		{
			if (!(isSupportProgramKey()))
			{
				return true;
			}

			string aXml = null;
			string rXml = null;
			int delay = 0;
			int timeout = 1000;
			try
			{
				// AllItem true asks the device to delete every program key in one request, with no
				// per-key numbers.
				if (bActiveJobChk)
				{
					// As in the certificate write, ActiveJobCheck replaces the lock key when
					// bActiveJobChk is true.
					rXml = @"<AppReqDeleteProgramKey>" +
										@"<RequestItem>ProgramKey</RequestItem>" +
									"<OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo>" +
									"<ActiveJobCheck>" + "true" + "</ActiveJobCheck>" +
									@"<AllItem>" + "true" + @"</AllItem>" +
									@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
								 "</AppReqDeleteProgramKey>";
				}
				else
				{
					// This variant needs a valid m_LockKey.
					rXml = @"<AppReqDeleteProgramKey>" +
											@"<RequestItem>ProgramKey</RequestItem>" +
									"<OperatorInfo><AuthKey>" + m_AuthKey + "</AuthKey></OperatorInfo>" +
									"<LockKey>" + m_LockKey + "</LockKey>" +
									@"<AllItem>" + "true" + @"</AllItem>" +
									@"<NetworkType>" + m_NetworkType + @"</NetworkType>" +
								 "</AppReqDeleteProgramKey>";
				}
				myLogger.XmlLog("DeleteProgramKeyAllVLAN_In", rXml);

				aXml = m_Req.Request("AppReqDeleteProgramKey", delay, timeout, rXml);

				m_Response = aXml;

				myLogger.XmlLog("DeleteProgramKeyAllVLAN_Out", aXml);

				if (CMessageUtility.IsAck(aXml, m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("DeleteProgramKeyAll"), "I");
				}
				else
				{
					// A fault reply is stored in m_Fault and logged, and the method returns false.
					m_Fault = CMessageUtility.GetFault(aXml, m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("DeleteProgramKeyAll"), "E");
					return false;
				}

				return true;

			}
			catch (Exception)
			{
				// An exception returns false without a user-log entry and leaves m_Fault
				// unchanged.
				return false;
			}
		}

	}
}
