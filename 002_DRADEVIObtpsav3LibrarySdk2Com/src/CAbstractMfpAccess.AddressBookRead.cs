/*
 * Reads a device's address data (personal entries, group entries, program keys, their S/MIME
 * certificates and the program-key configuration) and its authentication and internal web server
 * settings, and writes the authentication setting back. Each method builds an XML request that
 * carries m_AuthKey and sends it through m_Req.Request. It then stores the raw reply in
 * m_Response. On an acknowledgement it hands the reply to a CMessageUtility setter that fills
 * m_Device. On a non-ack most paths record the fault in m_Fault and return false. List reads page
 * through results with Start/Length offsets until a short page comes back or a page cap is
 * reached. The S/MIME reads walk the address and program-key collections that the list reads fill.
 * The write step edits m_Device.DeviceData in place by API version before it builds its message.
 */
using System;
using System.Windows.Forms;
using System.IO;

using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// SDK接続時の基底クラス
	/// </summary>
	public abstract partial class CAbstractMfpAccess
	{
		#region 通信処理

		#region AddressBook
		/// <summary>
		/// プログラムキー設定取得(AppReqGetProgramKeyConfiguration)
		/// </summary>
		/// <returns></returns>
		public bool GetProgramKeyConfiguration()
		{
			string response = null;
			// The request carries only the operator's auth key, so the device returns its whole
			// program-key configuration in one reply.
			string request = 
				"<AppReqGetProgramKeyConfiguration>" + 
				"<OperatorInfo>" +
				"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
				"</OperatorInfo>" +
				"</AppReqGetProgramKeyConfiguration>";

			// Both values go to m_Req.Request unchanged. This single request uses 0 for the delay
			// step, while the paged reads below use 1000.
			int timeout = 0;
			int delayStep = 0;

			try
			{
				this.myLogger.XmlLog("GetProgramKeyConfiguration_In", request);
				// The first argument names the operation, and the return value is the reply XML as
				// a string. Any exception thrown here is handled by the catch below.
				response = this.m_Req.Request("AppReqGetProgramKeyConfiguration", timeout, delayStep, request);
				// m_Response is overwritten by every exchange, so after any method in this class
				// returns it holds only the last reply received.
				this.m_Response = response;
				this.myLogger.XmlLog("GetProgramKeyConfiguration_Out", response);
				// IsAck checks the reply against m_MessageNamespace. Only an acknowledged reply is
				// parsed; anything else takes the fault branch.
				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					// The device can acknowledge and the parse can still fail. A false return from
					// SetAddressConfiguration is logged as an error and makes the method return
					// false, even though m_Fault is not set on this path.
					if (!CMessageUtility.SetAddressConfiguration(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address, this.m_Device.IsVLANEnable))
					{
						this.myLogger.UserLog(GetMessageResource("GetProgramKeyConfiguration"), "E");
						return false;
					}
					this.myLogger.UserLog(GetMessageResource("GetProgramKeyConfiguration"), "I");
				}
				else
				{
					// m_Fault receives the fault parsed from this reply, so a caller that gets
					// false can inspect why the device refused.
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					this.myLogger.UserLog(GetMessageResource("GetProgramKeyConfiguration"), "E");
					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				// Any exception, including one from the transport, is logged with "E" and turned
				// into false. m_Fault is not touched here, so it keeps whatever value it had
				// before.
				this.myLogger.UserLog(GetMessageResource("GetProgramKeyConfiguration"), "E");
				return false;
			}
		}

		/// <summary>
		/// アドレス帳(個人)取得(AppReqGetAbbr)
		/// </summary>
		/// <returns></returns>
		public bool GetAbbr()
		{
			// ファクスAPI使用不可機種の場合は個人アドレス帳の取得は行わない
			if (!this.isSupportAbbr())
				return true;

			//SearchKey     None=指定しない機器番号   Order=番号順　指定しない場合はNoneを選択（追記する必要なし)
			string searchKey = "None";
			// WellUse is sent as the literal text "false" on every page.
			string wellUse = "false";
			string response = null;
			string request = null;
			int timeout = 0;
			// The paged reads pass 1000 as the delay step, where the single-shot reads above pass
			// 0.
			int delayStep = 1000;

			// chunk_size is the Length of each page and also the threshold that decides whether
			// another page is requested.
			int chunk_size = CERT_IN_HDD;
			// The loop runs at most 20 times, so no more than 20 × chunk_size entries are ever
			// requested. Entries beyond that are not read, even if the last page is full.
			int count = 20; // 最大値としてここで処理する宛先数
			try
			{
				// i is 1-based, and Start is (i - 1) × chunk_size + 1. If chunk_size were 50, the
				// pages would start at 1, 51, 101 and so on, each asking for 50 entries.
				for (int i = 1; i <= count; i++)
				{
					// The request is rebuilt for every page, and only the Start value differs
					// between iterations.
					request = "<AppReqGetAbbr>" + //
						"<OperatorInfo>" +
						"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
						"</OperatorInfo>" +
						"<AbbrListCondition>" +
						"<SearchKey>" + searchKey + "</SearchKey>" +
						"<WellUse>" + wellUse + "</WellUse>" +
						"<ObtainCondition>" +
						"<Type>OffsetList</Type>" +
						"<OffsetRange>" +
						"<Start>" + string.Format("{0}", ((i - 1) * chunk_size) + 1) + "</Start>" +
						"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
						"</OffsetRange>" +
						"</ObtainCondition>" +
						"<BackUp>true</BackUp>" +
						"<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>" +
						"</AbbrListCondition>" +
						"</AppReqGetAbbr>";

					this.myLogger.XmlLog("GetAbbr_In", request);
					response = this.m_Req.Request("AppReqGetAbbr", timeout, delayStep, request);
					this.m_Response = response;
					this.myLogger.XmlLog("GetAbbr_Out", response);
					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						// The return value of SetAbbrList is used as the number of entries this
						// page contained, and it is compared against chunk_size below.
						int response_size = CMessageUtility.SetAbbrList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.AbbrCollection);
						this.myLogger.UserLog(GetMessageResource("Get_Abbr"), "I");
						// A short page ends the paging. With chunk_size 50, a reply of 37 entries
						// breaks out of the loop, while a reply of 50 asks for the next page. When
						// the total is an exact multiple of the page size, one extra request
						// returns fewer entries and ends the loop.
						if (response_size < chunk_size)
						{
							//返却の数が増える余地がないので抜ける
							break;
						}
						else
						{
							//チャンクサイズの分データを取得するために、もう１回やってみる。
							continue;
						}
					}
					else
					{
						// A failed page stops the whole read with false. Entries parsed from
						// earlier pages are not removed from AbbrCollection.
						this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
						this.myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
						return false;
					}
				}
				// Box names are attached only when UserBoxList has already been loaded. If it is
				// null, this step is skipped and the method still returns true.
				if (this.m_Device.DeviceDataB02.DeviceBox.UserBoxList != null)
				{
					CMessageUtility.SetBoxNameToAbbr(this.m_Device.DeviceDataB02.Address.AbbrCollection, this.m_Device.DeviceDataB02.DeviceBox.UserBoxList);
				}
				// This point is also reached when all 20 pages came back full.
				return true;
			}
			catch (Exception ex)
			{
				// An exception on any page is logged and returns false, leaving the entries from
				// pages already parsed in place.
				this.myLogger.UserLog(GetMessageResource("Get_Abbr"), "E");
				return false;
			}
		}

		/// <summary>
		/// アドレス帳(個人)に登録されているSmime証明書を取得（削除を再現するためempty証明書を含む）
		/// </summary>
		/// <returns></returns>
		public bool GetAbbrSmime()
		{
			// ファクスAPI使用不可機種の場合は個人アドレス帳の取得は行わない
			if (!isSupportAbbr())
				return true;

			// A model that cannot supply S/MIME data skips the read with true, so a caller running
			// a sequence of steps is not stopped.
			if (!isSupportGetSmime())
				return true;

			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;
			// cAbbr is declared outside the loop so that the catch block can attach the substitute
			// certificate to the entry that failed.
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CAbbr cAbbr = null;
			// The value is false on every call; it is only passed through to the file-taking
			// Request overload.
			bool isIPAddressFAX = false;
			string fileName = "";

			//アプリケーションデータディレクトリを取得
			string appData = Convert.ToString(Path.DirectorySeparatorChar) + "SYVOZA JALNEVO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
			// The temporary files live under the per-user local application data folder, extended
			// by the appData segment built with the platform separator.
			string specialFolder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
			specialFolder += appData;

			try
			{
				// The loop walks AbbrCollection as it stands, so entries must already have been
				// loaded, for example by GetAbbr. An empty collection sends no requests and
				// returns true.
				for (int i = 0; i < this.m_Device.DeviceDataB02.Address.AbbrCollection.Count; i++)
				{
					cAbbr = this.m_Device.DeviceDataB02.Address.AbbrCollection[i];

					//AddressInfoの宛先情報で電子証明書情報をチェックし、情報が存在する場合のみ
					//機器から個人アドレス帳のSmime情報を取得する。
					//Smimeデータが存在しない場合は宛先作成更新で、Certification要素を付与しない。
					if (cAbbr.SendConfiguration.AddressInfo.IsSmimeExist())
					{
						try
						{
							// The name combines the entry's AbbrNo with a random int from m_rnd.
							// For entry 12 that gives abbrsmimetemp_12_<n>.bin under
							// Systemdata\Data.
							fileName = String.Format(specialFolder + "\\Systemdata\\Data\\abbrsmimetemp_{0}_{1}.bin", cAbbr.AbbrNo, m_rnd.Next());
							if (File.Exists(fileName))
							{
								File.Delete(fileName);//データ取得で上書き語録するとファイルサイズが大きくなるケースが有るため取得前に削除しておく。
							}

							// AddressType Abbr with the entry's AbbrNo selects the single personal
							// entry whose certificate is being fetched.
							request = "<AppReqGetSMime>" +
							"<OperatorInfo>" +
							"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
							"</OperatorInfo>" +
							"<AddressType>" + "Abbr" + "</AddressType>" +
							"<AddressNo>" + string.Format("{0}", cAbbr.AbbrNo) + "</AddressNo>" +
							"</AppReqGetSMime>";

							this.myLogger.XmlLog("GetAbbrSmime_In", request);

							// This overload also receives fileName. SetAbbrSmime later reads the
							// same path together with the reply.
							response = this.m_Req.Request("AppReqGetSMime", timeout, delayStep, request, fileName, isIPAddressFAX);
							this.m_Response = response;
							this.myLogger.XmlLog("GetAbbrSmime_Out", response);

							//証明書ログのみ取得
							this.myLogger.log(fileName, "GetAbbrSmime_AttachmentFile", "");

							// On an ack, SetAbbrSmime stores the certificate data from the reply
							// and the file into cAbbr.
							if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
							{
								this.myLogger.UserLog(string.Format(GetMessageResource("GetAbbrSmime") + "({0})", cAbbr.AbbrNo), "I");
								CMessageUtility.SetAbbrSmime(response, this.m_MessageNamespace, fileName, cAbbr);
							}
							else
							{
								// A non-ack stops the whole loop with false. The finally block
								// still runs first and removes the temporary file.
								this.myLogger.UserLog(GetMessageResource("GetAbbrSmime"), "E");
								this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
								return false;
							}
						}
						catch (Exception ex)
						{
							// Exchangeに依存しない証明書がDLL導入ディレクトリに存在する場合、ダミーの証明書情報と差し替える
							// １件のADRで証明書取得に失敗した場合でも全体としては成功とする。
							string dummyCertFile = Application.StartupPath + "\\DER.cer";
							// An exception for one entry is swallowed and the loop moves on to the
							// next entry. If DER.cer is absent from the startup folder, the
							// entry's CertificationData is left unchanged.
							if (File.Exists(dummyCertFile))
							{
								cAbbr.SendConfiguration.AddressInfo.CertificationData = CMessageUtility.GetDummySmime(dummyCertFile);
							}
						}
						finally
						{
							//取得した一時ファイルは削除
							if (File.Exists(fileName))
							{
								// The finally block runs after success, after the non-ack return
								// and after a caught exception alike, so no temporary file
								// outlives its entry.
								File.Delete(fileName);
							}
						}
					}
				}
				return true;

			}
			catch (Exception ex)
			{
				// Only exceptions raised outside the per-entry try reach this point, such as one
				// from reading the collection or from IsSmimeExist. They end the method with false
				// and no user log.
				return false;
			}
		}

		/// <summary>
		/// プログラムキー設定Smime情報取得 （削除を再現するため、emptyを含む）
		/// </summary>
		/// <returns></returns>
		public bool GetProgramKeySmime()
		{
			// ファクスAPI使用不可機種の場合は個人アドレス帳の取得は行わない
			if (!isSupportAbbr())
				return true;

			//プログラムキー取得はsmime1.12m以降対応
			if (!isSupportGetSmimeForProramKey())
				return true;

			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;
			DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.CProgramKey cPregramKey = null;
			bool isIPAddressFAX = false;
			string fileName = "";

			//アプリケーションデータディレクトリを取得
			string appData = Convert.ToString(Path.DirectorySeparatorChar) + "SYVOZA JALNEVO" + Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
			string specialFolder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
			specialFolder += appData;

			try
			{
				// The loop walks ProgramKeyCollection as filled by GetProgramKey. An empty
				// collection sends no requests and returns true.
				for (int i = 0; i < this.m_Device.DeviceDataB02.Address.ProgramKeyCollection.Count; i++)
				{
					cPregramKey = this.m_Device.DeviceDataB02.Address.ProgramKeyCollection[i];

					//AddressInfoの宛先情報で電子証明書情報をチェックし、情報が存在する場合のみ
					//機器からプログラムキーのSmime情報を取得する。
					//Smimeデータが存在しない場合は宛先作成更新で、Certification要素を付与しない。
					if (cPregramKey.SendConfiguration.AddressInfo.IsSmimeExist())
					{
						try
						{
							// The name follows the same scheme as in GetAbbrSmime but with the
							// progsmimetemp prefix and KeyNo, e.g. progsmimetemp_3_<n>.bin.
							fileName = String.Format(specialFolder + "\\Systemdata\\Data\\progsmimetemp_{0}_{1}.bin", cPregramKey.KeyNo, m_rnd.Next());
							if (File.Exists(fileName))
							{
								File.Delete(fileName);//データ取得で上書き語録するとファイルサイズが大きくなるケースが有るため取得前に削除しておく。
							}

							// AddressType ProgramKey with KeyNo asks for the certificate of one
							// program key instead of a personal entry.
							request = "<AppReqGetSMime>" +
							"<OperatorInfo>" +
							"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
							"</OperatorInfo>" +
							"<AddressType>" + "ProgramKey" + "</AddressType>" +
							"<AddressNo>" + string.Format("{0}", cPregramKey.KeyNo) + "</AddressNo>" +
							"</AppReqGetSMime>";

							this.myLogger.XmlLog("GetProgramKeySmime_In", request);

							response = this.m_Req.Request("AppReqGetSMime", timeout, delayStep, request, fileName, isIPAddressFAX);
							this.m_Response = response;
							this.myLogger.XmlLog("GetProgramKeySmime_Out", response);

							//証明書ログのみ取得
							this.myLogger.log(fileName, "GetProgramKeySmime_AttachmentFile", "");

							// On an ack, SetProgramKeySmime writes the certificate data from the
							// reply and the file into cPregramKey.
							if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
							{
								this.myLogger.UserLog(string.Format(GetMessageResource("GetProgramKeySmime") + "({0})", cPregramKey.KeyNo), "I");
								CMessageUtility.SetProgramKeySmime(response, this.m_MessageNamespace, fileName, cPregramKey);
							}
							else
							{
								this.myLogger.UserLog(GetMessageResource("GetProgramKeySmime"), "E");
								this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
								// As in GetAbbrSmime, a non-ack ends the loop with false after the
								// finally block has deleted the temporary file.
								return false;
							}
						}
						catch (Exception ex)
						{
							// Exchangeに依存しない証明書がDLL導入ディレクトリに存在する場合、ダミーの証明書情報と差し替える
							// １件のADRで証明書取得に失敗した場合でも全体としては成功とする。
							string dummyCertFile = Application.StartupPath + "\\DER.cer";
							// The exception for one key is swallowed. A substitute certificate is
							// attached only if DER.cer exists, and the loop continues.
							if (File.Exists(dummyCertFile))
							{
								cPregramKey.SendConfiguration.AddressInfo.CertificationData = CMessageUtility.GetDummySmime(dummyCertFile);
							}
						}
						finally
						{
							//取得した一時ファイルは削除
							if (File.Exists(fileName))
							{
								File.Delete(fileName);
							}
						}
					}
				}
				return true;

			}
			catch (Exception ex)
			{
				// Exceptions outside the per-key try end the method with false without a user log.
				return false;
			}
		}

		/// <summary>
		/// エントリチェック用アドレス帳(個人)取得
		/// アドレス帳取得(AppReqGetAbbr) ※Offset要素が違うので注意
		/// </summary>
		/// <returns>エントリーチェック用ログでは、証明書を除くため、Smimeを含まない</returns>
		public bool GetAbbrForEntryConfirm()
		{
			// ファクスAPI使用不可機種の場合は個人アドレス帳の取得は行わない
			if (!isSupportAbbr())
				return true;

			string searchKey = "None";
			string wellUse = "false";
			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;

			// chunk_size 1 and start_num 1 request only the first entry in a single exchange, with
			// no paging loop.
			int chunk_size = 1;
			int start_num = 1;

			try
			{
				// The XML matches GetAbbr's request except that Start and Length are fixed, so
				// only one entry comes back.
				request = "<AppReqGetAbbr>" + //
					"<OperatorInfo>" +
					"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
					"</OperatorInfo>" +
					"<AbbrListCondition>" +
					"<SearchKey>" + searchKey + "</SearchKey>" +
					"<WellUse>" + wellUse + "</WellUse>" +
					"<ObtainCondition>" +
					"<Type>OffsetList</Type>" +
					"<OffsetRange>" +
					"<Start>" + string.Format("{0}", start_num) + "</Start>" +
					"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
					"</OffsetRange>" +
					"</ObtainCondition>" +
					"<BackUp>true</BackUp>" +
					"<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>" +
					"</AbbrListCondition>" +
					"</AppReqGetAbbr>";

				this.myLogger.XmlLog("GetAbbrForEntryConfirm_In", request);
				response = this.m_Req.Request("AppReqGetAbbr", timeout, delayStep, request);
				this.m_Response = response;
				this.myLogger.XmlLog("GetAbbrForEntryConfirm_Out", response);
				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					// The count that SetAbbrList returns is ignored here. The parsed entry goes
					// into the same AbbrCollection that GetAbbr uses.
					CMessageUtility.SetAbbrList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.AbbrCollection);
				}
				else
				{
					// Unlike GetAbbr, neither the fault path nor the exception path writes a user
					// log; only m_Fault records the refusal.
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					return false;
				}
			}
			catch (Exception ex)
			{
				return false;
			}
			// Reached only when the single request was acknowledged and parsed without an
			// exception.
			return true;
		}



		/// <summary>
		/// アドレス帳(グループ)取得
		/// (AppReqGetGroupAbbr)
		/// </summary>
		/// <returns></returns>
		public bool GetGroupAbbr()
		{
			// ファクスAPI使用不可機種の場合はグループアドレス帳の取得は行わない
			if (!isSupportGroupAbbr())
				return true;

			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;

			// With 20 per page and 5 pages, each group type yields at most 100 entries, with pages
			// starting at 1, 21, 41, 61 and 81.
			int chunk_size = 20;

			try
			{
				//Scanのグループアドレス帳登録が出来なくなっている問題が解消できなかったので、
				//SendGroupでScan、Faxに分けて取得する。
				for (int i = 1; i <= 5; i++)
				{
					// The first pass asks for Scan groups only. The Fax groups are read in a
					// second pass below.
					request = "<AppReqGetGroupAbbr>" +
						"<OperatorInfo>" +
						"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
						"</OperatorInfo>" +
						"<GroupAbbrListCondition>" +
						"<SendGroup>" + "Scan" + "</SendGroup>" +
						"<SearchKey>None</SearchKey>" +
						"<WellUse>Off</WellUse>" +
						"<ObtainCondition>" +
						"<Type>OffsetList</Type>" +
						"<OffsetRange>" +
						"<Start>" + string.Format("{0}", ((i - 1) * chunk_size) + 1) + "</Start>" +
						"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
						"</OffsetRange>" +
						"</ObtainCondition>" +
						"</GroupAbbrListCondition>" +
						"</AppReqGetGroupAbbr>";

					this.myLogger.XmlLog("GetGroupAbbr_In", request);
					response = this.m_Req.Request("AppReqGetGroupAbbr", timeout, delayStep, request);
					this.m_Response = response;
					this.myLogger.XmlLog("GetGroupAbbr_Out", response);
					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						// Both passes write into the same GroupAbbrCollection, so Scan groups are
						// added first and Fax groups after them.
						int response_size = CMessageUtility.SetGroupAbbrList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.GroupAbbrCollection);
						this.myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "I");
						// A page of 20 asks for the next page, while a page of, say, 7 ends the
						// Scan pass and moves on to the Fax pass.
						if (response_size < chunk_size)
						{
							//返却の数が増える余地がないので抜ける
							break;
						}
						else
						{
							//チャンクサイズの分データを取得するために、もう１回やってみる。
							continue;
						}
					}
					else
					{
						// A Scan failure returns false before any Fax request is sent.
						this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
						this.myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
						return false;
					}
				}

				// The Fax pass starts only after the Scan pass has finished without a fault, and
				// its offsets restart at Start 1.
				for (int i = 1; i <= 5; i++)
				{
					request = "<AppReqGetGroupAbbr>" +
						"<OperatorInfo>" +
						"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
						"</OperatorInfo>" +
						"<GroupAbbrListCondition>" +
						"<SendGroup>" + "Fax" + "</SendGroup>" +
						"<SearchKey>None</SearchKey>" +
						"<WellUse>Off</WellUse>" +
						"<ObtainCondition>" +
						"<Type>OffsetList</Type>" +
						"<OffsetRange>" +
						"<Start>" + string.Format("{0}", ((i - 1) * chunk_size) + 1) + "</Start>" +
						"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
						"</OffsetRange>" +
						"</ObtainCondition>" +
						"</GroupAbbrListCondition>" +
						"</AppReqGetGroupAbbr>";

					// This pass sends and parses without writing the request or reply to the XML
					// log.
					response = this.m_Req.Request("AppReqGetGroupAbbr", timeout, delayStep, request);
					this.m_Response = response;

					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						int response_size = CMessageUtility.SetGroupAbbrList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.GroupAbbrCollection);
						this.myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "I");
						if (response_size < chunk_size)
						{
							//返却の数が増える余地がないので抜ける
							break;
						}
						else
						{
							//チャンクサイズの分データを取得するために、もう１回やってみる。
							continue;
						}
					}
					else
					{
						// Unlike the Scan pass, a non-ack here returns false without writing
						// m_Fault, which keeps any earlier value.
						this.myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
						return false;
					}
				}

				// Reached when both passes ended by a short page or by the five-page limit.
				return true;
			}
			catch (Exception ex)
			{
				// An exception in either pass is logged and returns false, leaving any groups
				// already parsed in the collection.
				this.myLogger.UserLog(GetMessageResource("Get_GroupAbbr"), "E");
				return false;
			}
		}


		/// <summary>
		/// グループアドレス帳登録(AppReqGetGroupAbbr) エントリチェック時はOffset指定が異なる。
		/// </summary>
		/// <returns></returns>
		public bool GetGroupAbbrForEntryConfirm()
		{
			// Uses the same group support gate as GetGroupAbbr, so unsupported models return true
			// with no request.
			if (!isSupportGroupAbbr())
				return true;

			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;

			// Length 1 with Start 1 asks for only the first group.
			int chunk_size = 1;

			try
			{
				{
					// Only the Scan group type is queried here; Fax groups are not read by this
					// method.
					request = "<AppReqGetGroupAbbr>" +
						"<OperatorInfo>" +
						"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
						"</OperatorInfo>" +
						"<GroupAbbrListCondition>" +
						"<SendGroup>" + "Scan" + "</SendGroup>" +
						"<SearchKey>None</SearchKey>" +
						"<WellUse>Off</WellUse>" +
						"<ObtainCondition>" +
						"<Type>OffsetList</Type>" +
						"<OffsetRange>" +
						"<Start>" + string.Format("{0}", 1) + "</Start>" +
						"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
						"</OffsetRange>" +
						"</ObtainCondition>" +
						"</GroupAbbrListCondition>" +
						"</AppReqGetGroupAbbr>";

					this.myLogger.XmlLog("GetGroupAbbrForEntryConfirm_In", request);
					response = this.m_Req.Request("AppReqGetGroupAbbr", timeout, delayStep, request);
					this.m_Response = response;
					this.myLogger.XmlLog("GetGroupAbbrForEntryConfirm_Out", response);
					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						// The parsed group goes into the same GroupAbbrCollection as GetGroupAbbr,
						// and the returned count is ignored.
						CMessageUtility.SetGroupAbbrList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.GroupAbbrCollection);
					}
					else
					{
						// The fault is stored but not written to the user log.
						this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
						return false;
					}
				}

				return true;
			}
			catch (Exception ex)
			{
				// An exception returns false without a log entry.
				return false;
			}
		}

		/// <summary>
		/// プログラムキー設定取得(AppReqGetProgramKey)
		/// </summary>
		/// <returns></returns>
		public bool GetProgramKey()
		{
			// ファクスAPI使用不可機種の場合はプログラムキー設定の取得は行わない
			if (!isSupportProgramKey())
				return true;

			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;
			// Pages use CERT_IN_HDD entries, and each of the two passes below runs at most 4
			// pages, so at most 4 × CERT_IN_HDD keys are read per send group.
			int chunk_size = CERT_IN_HDD;

			try
			{
				//15Bまでの新規登録時はスキャンのみだったが17以降はFAXも。旧バージョン対応で両方とる
				for (int i = 1; i <= 4; i++)
				{
					// The first pass asks for Scan program keys; the second pass repeats the same
					// paging for Fax.
					request = "<AppReqGetProgramKey>" +
					"<RequestItem>ProgramKey</RequestItem>" +
					"<OperatorInfo>" +
					"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
					"</OperatorInfo>" +
					"<ProgramKeyListCondition>" +
					"<ObtainCondition>" +
					"<Type>OffsetList</Type>" +
					"<OffsetRange>" +
					"<Start>" + string.Format("{0}", ((i - 1) * chunk_size) + 1) + "</Start>" +
					"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
					"</OffsetRange>" +
					"</ObtainCondition>" +
					"<SendGroup>" + "Scan" + "</SendGroup>" +
					"<BackUp>true</BackUp>" +
					"<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>" +
					"</ProgramKeyListCondition>" +
					"</AppReqGetProgramKey>";

					this.myLogger.XmlLog("GetProgramKey_In", request);
					response = this.m_Req.Request("AppReqProgramKey", timeout, delayStep, request);
					this.m_Response = response;
					this.myLogger.XmlLog("GetProgramKey_Out", response);
					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						// SetProgramKeyList adds this page to ProgramKeyCollection and returns the
						// entry count used for the short-page test.
						int response_size = CMessageUtility.SetProgramKeyList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.ProgramKeyCollection);
						this.myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "I");
						// The same rule applies as in the other paged reads: fewer than chunk_size
						// entries ends this pass, and exactly chunk_size requests the next page.
						if (response_size < chunk_size)
						{
							//返却の数が増える余地がないので抜ける
							break;
						}
						else
						{
							//チャンクサイズの分データを取得するために、もう１回やってみる。
							continue;
						}
					}
					else
					{
						// A Scan failure stops the method before the Fax pass begins.
						this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
						this.myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
						return false;
					}
				}

				// The Fax pass restarts at Start 1 and writes into the same ProgramKeyCollection
				// after the Scan keys.
				for (int i = 1; i <= 4; i++)
				{
					request = "<AppReqGetProgramKey>" +
					"<RequestItem>ProgramKey</RequestItem>" +
					"<OperatorInfo>" +
					"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
					"</OperatorInfo>" +
					"<ProgramKeyListCondition>" +
					"<ObtainCondition>" +
					"<Type>OffsetList</Type>" +
					"<OffsetRange>" +
					"<Start>" + string.Format("{0}", ((i - 1) * chunk_size) + 1) + "</Start>" +
					"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
					"</OffsetRange>" +
					"</ObtainCondition>" +
					"<SendGroup>" + "Fax" + "</SendGroup>" +
					"<BackUp>true</BackUp>" +
					"<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>" +
					"</ProgramKeyListCondition>" +
					"</AppReqGetProgramKey>";

					// The log tags are the same as in the Scan pass, so the two passes differ in
					// the log only by the SendGroup value inside the XML.
					this.myLogger.XmlLog("GetProgramKey_In", request);
					response = this.m_Req.Request("AppReqProgramKey", timeout, delayStep, request);
					this.m_Response = response;
					this.myLogger.XmlLog("GetProgramKey_Out", response);
					if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
					{
						int response_size = CMessageUtility.SetProgramKeyList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.ProgramKeyCollection);
						this.myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "I");
						if (response_size < chunk_size)
						{
							//返却の数が増える余地がないので抜ける
							break;
						}
						else
						{
							//チャンクサイズの分データを取得するために、もう１回やってみる。
							continue;
						}
					}
					else
					{
						// A Fax non-ack returns false without updating m_Fault.
						this.myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
						return false;
					}
				}
				// Reached when both passes ended by a short page or by the four-page limit.
				return true;
			}
			catch (Exception ex)
			{
				// An exception in either pass is logged and returns false.
				this.myLogger.UserLog(GetMessageResource("Get_ProgramKey"), "E");
				return false;
			}
		}


		/// <summary>
		/// プログラムキー設定取得(AppReqGetProgramKey)
		/// </summary>
		/// <returns></returns>
		public bool GetProgramKeyForEntryConfirm()
		{
			// ファクスAPI使用不可機種の場合はプログラムキー設定の取得は行わない
			if (!isSupportProgramKey())
				return true;

			string response = null;
			string request = null;
			int timeout = 0;
			int delayStep = 1000;
			// Length 1 from Start 1 requests only the first Scan program key in one exchange.
			int chunk_size = 1;

			try
			{
				// The request matches GetProgramKey's Scan request except for the fixed offsets;
				// no Fax request is made.
				request = "<AppReqGetProgramKey>" +
				"<RequestItem>ProgramKey</RequestItem>" +
				"<OperatorInfo>" +
				"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
				"</OperatorInfo>" +
				"<ProgramKeyListCondition>" +
				"<ObtainCondition>" +
				"<Type>OffsetList</Type>" +
				"<OffsetRange>" +
				"<Start>" + string.Format("{0}", 1) + "</Start>" +
				"<Length>" + string.Format("{0}", chunk_size) + "</Length>" +
				"</OffsetRange>" +
				"</ObtainCondition>" +
				"<SendGroup>" + "Scan" + "</SendGroup>" +
				"<BackUp>true</BackUp>" +
				"<BackUpPassword>BACKUP_PASSWORD</BackUpPassword>" +
				"</ProgramKeyListCondition>" +
				"</AppReqGetProgramKey>";

				this.myLogger.XmlLog("GetProgramKeyForEntryConfirm_In", request);
				response = this.m_Req.Request("AppReqProgramKey", timeout, delayStep, request);
				this.m_Response = response;
				this.myLogger.XmlLog("GetProgramKeyForEntryConfirm_Out", response);
				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					// The parsed key joins ProgramKeyCollection, and the returned count is not
					// used.
					CMessageUtility.SetProgramKeyList(response, this.m_MessageNamespace, this.m_Device.DeviceDataB02.Address.ProgramKeyCollection);
				}
				else
				{
					// The fault is kept in m_Fault and no user log is written.
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				// An exception returns false with no log entry.
				return false;
			}
		}
		#endregion

		#region 認証設定
		/// <summary>
		/// 本体設定情報取得（本体認証設定）(AppReqGetDevicePermanentSetting)
		/// </summary>
		/// <returns></returns>
		public bool GetDevicePermanentSetting_Authentication()
		{
			string response = null;
			// RequestItem Authentication limits the reply to the authentication part of the device
			// settings.
			string request =
			"<AppReqGetDevicePermanentSetting>" +
			"<OperatorInfo>" +
			"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
			"</OperatorInfo>" +
			"<RequestItem>Authentication</RequestItem>" +
			"</AppReqGetDevicePermanentSetting>";

			int timeout = 0;
			// The single-shot read uses 0 for both values, like GetProgramKeyConfiguration.
			int delayStep = 0;

			try
			{
				this.myLogger.XmlLog("GetDevicePermanentSetting_Authentication_In", request);
				response = this.m_Req.Request("AppReqGetDevicePermanentSetting", timeout, delayStep, request);
				this.m_Response = response;
				this.myLogger.XmlLog("GetDevicePermanentSetting_Authentication_Out", response);

				// The success message is logged before parsing, so an "I" entry can appear even
				// when SetAuthentication then fails.
				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					this.myLogger.UserLog(GetMessageResource("GetAuthPermanentSetting"), "I");
					// AuthSetting is passed by ref, so SetAuthentication may replace the object
					// itself. A false return ends the method with false and no error log.
					if (!CMessageUtility.SetAuthentication(response, this.m_MessageNamespace, ref this.m_Device.DeviceDataB02.Authentication.AuthSetting))
					{
						return false;
					}
				}
				else
				{
					// A non-ack stores the fault and logs "E".
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					this.myLogger.UserLog(GetMessageResource("GetAuthPermanentSetting"), "E");
					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				// An exception returns false without a log entry or a change to m_Fault.
				return false;
			}
		}


		/// <summary>
		/// 本体設定情報取得（本体設定）(AppReqGetDevicePermanentSetting)
		/// </summary>
		/// <returns></returns>
		public bool GetDevicePermanentSetting_InternalWebServer()
		{
			string response = null;
			string request =
			"<AppReqGetDevicePermanentSetting>" +
			"<OperatorInfo>" +
			"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
			"</OperatorInfo>" +
			"<RequestItem>InternalWebServer</RequestItem>" +
			"</AppReqGetDevicePermanentSetting>";

			int timeout = 0;
			int delayStep = 0;
			// The device is contacted only when IsOverVersionCommon(7, 19) is true and
			// IsOverVersionCommon(51, 0) is false. Otherwise the method returns true and
			// InternalWebServer keeps its current value, even though the request string was
			// already built.
			if (!IsOverVersionCommon(7, 19) || IsOverVersionCommon(51, 0))
				return true;
			try
			{
				this.myLogger.XmlLog("GetDevicePermanentSetting_InternalWebServer_In", request);
				response = this.m_Req.Request("AppReqGetDevicePermanentSetting", timeout, delayStep, request);
				this.myLogger.XmlLog("GetDevicePermanentSetting_InternalWebServer_Out", response);
				this.m_Response = response;

				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					this.myLogger.UserLog(GetMessageResource("GetInternalWebServerPermanentSetting"), "I");
					// The parsed InternalWebServer object later supplies the IsEnable value passed
					// to GetAuthSettingMessage by WriteDevicePermanentSetting_Authentication.
					if (!CMessageUtility.SetInternalWebServer(response, this.m_MessageNamespace, ref this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.InternalWebServer))
					{
						return false;
					}
				}
				else
				{
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					this.myLogger.UserLog(GetMessageResource("GetInternalWebServerPermanentSetting"), "E");
					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				// An exception returns false with no user log.
				return false;
			}
		}


		/// <summary>
		/// 本体設定情報登録（本体認証設定）(AppReqSetDevicePermanentSetting)
		/// </summary>
		/// <returns></returns>
		public bool WriteDevicePermanentSetting_Authentication()
		{
			string response = null;
			string request = null;
			int timeout = 0;
			// The write uses 0 for both values, like the single-shot reads.
			int delayStep = 0;

			//エクスポートする認証設定
			string AuthSetting = null;

			//本体の認証機能はOAPIのバージョンに依存する
			//User.AuthMode.Typeが必須になるのは 4.2から
			//UserSMBIniAuthTicketReuseTimeの入力値が60を超えられないのは 4.3Aから 6.4
			//2in1認証機能が実装されたのは5　
			//UserInternalWebCounterが実装されたのは6.4 6.9
			//PwManageが何らかのタイミングで実装された ７．１９
			bool isOlderApi = false;

			try
			{
				// The edits below change m_Device.DeviceData directly before the message is built,
				// and they stay even if the send then fails. At this point, API 3.x gives true,
				// 4.1 gives true, and 4.2 or 4.5 leave isOlderApi false.
				if (this.m_OapVersion.Major < 4)
				{
					//４．0未満は変更しない
					isOlderApi = true;
				}
				else if (this.m_OapVersion.Major == 4 && this.m_OapVersion.Minor < 2)
				{
					//４．0以上
					isOlderApi = true;
				}

				// isOlderApi is set here only for API versions below 4.2. The manual-address value
				// "FaxOnly" is then downgraded to "Off" before it is sent.
				if (isOlderApi && this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput == "FaxOnly")
				{
					this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput = "Off";
				}

				// isOlderApi is never reset to false. From here on it is true for every major
				// version below 5, which includes the sub-4.2 case above. Later checks on
				// isOlderApi therefore mean "below 5.0".
				if (this.m_OapVersion.Major < 5)
				{
					isOlderApi = true;
				}

				// For a device below 5.0, for example 4.5, DeviceAndServer is changed to Device,
				// while 5.0 keeps it. Because the else branch is skipped in that case,
				// DefaultAuthType is not cleared for the changed entry.
				if (this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndServer")
				{
					// 5.0未満はDeviceAndServerは指定できない
					if (isOlderApi)
					{
						this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device";
					}
				}
				else
				{
					// For every AuthType other than DeviceAndServer, DefaultAuthType is set to
					// null before the message is built.
					this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = null;
				}


				// Below 5.0, a non-empty ReusableTime is limited to 60. "90" becomes "60", "45"
				// stays, and a value that does not parse as an int is left as it is.
				if (isOlderApi && !String.IsNullOrEmpty(this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime))
				{
					int reusableTime = 0;
					if (Int32.TryParse(this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime, out reusableTime) && reusableTime > 60)
					{
						this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime = "60";
					}
				}

				//プロジェクト要望 AuthTypeの制限（5.2.1.1のみControlはTelnet、それ以外はWebブラウザから操作しかさせない）
				//バージョンが5.2.1.1の場合のみに適用。
				//Deviceはユーザの管理上認証方式が一時的に切り替わるため、そのまま通す。
				if (this.m_OapVersion.Major == 5 && this.m_OapVersion.Minor == 211)
				{
					// Only for Major 5 with Minor 211, the three server-based types become Device.
					// A DeviceAndServer entry changed here keeps the DefaultAuthType preserved
					// above.
					if (this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndServer" ||
						this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "DeviceAndExtServer" ||
						this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType == "Server")
					{
						this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device";
					}
				}

				// Each flag is true only when IsOverVersionCommon reports the named threshold and
				// does not report 51.0. The flags decide which optional sections
				// GetAuthSettingMessage includes.
				bool BillingCounter = (this.IsOverVersionCommon(6, 4) && !this.IsOverVersionCommon(51, 0));
				bool CloudConnection = (this.IsOverVersionCommon(6, 9) & !this.IsOverVersionCommon(51, 0));
				bool InternalWebServer = (this.IsOverVersionCommon(7, 19) && !this.IsOverVersionCommon(51, 0));
				bool IdpSetting = (this.IsOverVersionCommon(7, 34) && !this.IsOverVersionCommon(51, 0));

				// When IdP is in use and the type is neither DeviceAndServer nor Server,
				// CloudNotification is cleared so that it is left out of the message.
				if (IdpSetting)
				{
					// サーバ系認証方式、内部カウンタ合わせ印刷以外指定されている場合はBillingCounter.CloudNotificationは送信しない
					if (this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting
						&& !this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer")
						&& !this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server"))
					{
						this.m_Device.DeviceData.Authentication.AuthSetting.AuthMode.BillingCounter.CloudNotification = null;
					}
				}

				// The message is built from the edited DeviceData settings, while the IP filter
				// support flag and InternalWebServer.IsEnable come from DeviceDataB02. If the
				// internal web server read was skipped, IsEnable is whatever value that object
				// already held.
				AuthSetting = CMessageUtility.GetAuthSettingMessage(
					this.m_Device.DeviceData.Authentication.AuthSetting,
					this.m_MessageNamespace,
					this.IsSupportNdsoverTcpip(),
					this.m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting,
					BillingCounter,
					CloudConnection,
					InternalWebServer,
					IdpSetting,
					this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.InternalWebServer.IsEnable
					);

				// This is the only request in this class that includes m_LockKey, together with
				// RequestItem Authentication and the built settings XML.
				request =
				"<AppReqSetDevicePermanentSetting>" +
				"<OperatorInfo>" +
				"<AuthKey>" + string.Format("{0}", this.m_AuthKey) + "</AuthKey>" +
				"</OperatorInfo>" +
				"<LockKey>" + this.m_LockKey + "</LockKey>" +
				"<RequestItem>Authentication</RequestItem>" +
				AuthSetting +
				"</AppReqSetDevicePermanentSetting>";

				this.myLogger.XmlLog("WriteDevicePermanentSetting_Authentication_In", request);
				response = this.m_Req.Request("AppReqSetDevicePermanentSetting", timeout, delayStep, request);
				this.m_Response = response;
				this.myLogger.XmlLog("WriteDevicePermanentSetting_Authentication_Out", response);

				// Only the acknowledgement is checked, and nothing from the reply is parsed into
				// m_Device.
				if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					this.myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "I");
				}
				else
				{
					// A refused write stores the fault and logs "E". The local edits made to
					// DeviceData above are not reverted.
					this.m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					this.myLogger.UserLog(GetMessageResource("SetAuthPermanentSetting"), "E");
					return false;
				}

				return true;
			}
			catch (Exception ex)
			{
				// An exception, including one raised during the version adjustments, returns false
				// without a log entry, and any edits already made stay in DeviceData.
				return false;
			}
		}
		#endregion
		#endregion

	}
}
