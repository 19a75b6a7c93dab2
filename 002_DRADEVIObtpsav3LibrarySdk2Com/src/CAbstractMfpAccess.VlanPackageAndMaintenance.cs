/*
 * Partial class members that push address-book S/MIME data, program-key S/MIME data and user
 * authentication data to the device as CSV package files, send a start request, and read the
 * address book and its certificates back for the VLAN variant. Each writer fills a
 * CAppReqSetPackageData request and serializes it. It then writes a temporary package file through
 * CMessageUtility, sends both through m_Req as AppReqSetPackageData and deletes the file in a
 * finally block. The data writers share m_FileID and increment it before sending, while
 * WriteStartByPackageVLAN sends FILEID_LAST with StartFlag On. The readers page the address book
 * into DeviceDataB02.Address.AbbrCollectionVLAN and then fetch a certificate for each entry there
 * that has one, so GetAbbrMaintenanceVLAN must fill the collection before
 * GetAbbrSmimeMaintenanceVLAN has anything to read.
 */
using System;
using System.IO;
using System.Windows.Forms;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// CAbstractMfpAccess の概要の説明です。
	/// </summary>
	/// <remarks>
	/// CAppMfpAccess,CAppAppMfpAccess共通のメソッド群です。
	/// </remarks>
	public abstract partial class CAbstractMfpAccess
	{
		#region Vlan系


		#region WriteAbbrSmimeByPackageVLAN
		/// <summary>
		/// SetPackageData要求(AbbrSmime)の作成＆要求
		/// </summary>
		/// <param name="bActiveJobChk">ジョブチェック判定</param>
		/// <returns>処理結果 true:正常 false:異常</returns>
		/// <remarks>
		/// PackageData 送信Sizeから判断して不正送信回避
		/// </remarks>
		public bool WriteAbbrSmimeByPackageVLAN(bool bActiveJobChk)
		{
			// A device without address-book or S/MIME setting support is treated as success, so a
			// caller's write chain goes on without anything being sent.
			if (!isSupportAbbr()) { return true; }
			if (!isSupportSetSmime()) { return true; }

			// With no entry carrying S/MIME data there is nothing to package, and true is returned
			// before a temporary file name is taken or m_FileID is touched.
			if (m_Device.DeviceData.Address.AbbrCollection.GetSmimeDataCount() == 0) { return true; }

			string XmlBuf = null;
			string xmlResponse = null;
			int Timeout = 0;
			// Timeout 0 and body timeout 1000 are passed unchanged to m_Req.Request; every request
			// in this file uses the same pair.
			int BodyResponseTimeout = 1000;
			bool attachFilebuild = true;

			CAppReqSetPackageData req = new CAppReqSetPackageData();
			// The temporary package file name is built from this prefix, and the finally block
			// deletes that file whether the send succeeds, is rejected or throws.
			string strPackageDataFileName = getAttachFileName("tmppkgsa0"); // File名変更 RQ-007 1G+ PackageData

			try
			{
				// --------------------------------
				// 始めにmfpにAppReqSetPackageData要求を出し、
				// 次に、AppReqPackageData要求を
				// 始めの要求で受けたCallback用Portに対して行なう。
				// --------------------------------
				req.OperatorInfo.AuthKey = this.m_AuthKey;
				// With the job check on, no lock key is sent and the device is asked to check
				// active jobs instead; otherwise the lock key held in m_LockKey is sent and the
				// check is off.
				if (bActiveJobChk)
				{
					req.LockKey = null;
					req.ActiveJobCheck = true;

				}
				else
				{
					req.LockKey = this.m_LockKey;
					req.ActiveJobCheck = false;
				}
				req.RequestItem = CAppReqSetPackageData.RequestItemEnum.AbbrSmime;
				req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				req.ReportInfo.Address = m_MyAddress;
				req.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				req.Operation = CAppReqSetPackageData.OperationEnum.Add;
				req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                //RF-002 FileID扱い変更した為_ST
				this.m_FileID++;
                req.FileID = this.m_FileID;
                //RF-002 FileID扱い変更した為_ED
				XmlBuf = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
				// ヘッダー部に自己状態通知フラグを付与
				SetHDDStatusInMessageHeader();

				// The CSV attachment is written only after the request XML is serialized, from the
				// version's major and minor numbers, the product name and the address-book
				// collection, and it must be on disk before Request is called with its path.
				CMessageUtility.MakeAbbrSmimePackageDataVLAN(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strPackageDataFileName, this.m_Device.DeviceData.Address.AbbrCollection);

				myLogger.XmlLog("WriteAbbrSmimeByPackageVLAN_In", XmlBuf);
				// The request XML and the package file are sent together, with attachFilebuild
				// true passed alongside the file name.
				xmlResponse = this.m_Req.Request("AppReqSetPackageData", Timeout, BodyResponseTimeout, XmlBuf, strPackageDataFileName, attachFilebuild);
				m_Response = xmlResponse;
				myLogger.XmlLog("WriteAbbrSmimeByPackageVLAN_Out", xmlResponse);

				myLogger.log(strPackageDataFileName, "WriteAbbrSmimeByPackageVLAN_AttachmentFile", string.Empty);

				// Only an exception makes this method return false; a rejected reply is logged as
				// an error and its fault kept in m_Fault, yet true is still returned, so callers
				// must look at m_Fault to see a rejection.
				if (CMessageUtility.IsAck(xmlResponse, m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"),
									GetMessageResource("AbbrSmime")), LogLevel.INFORMATION);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(xmlResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"),
									GetMessageResource("AbbrSmime")), LogLevel.ERROR);
				}
				return true;

			}
			catch (Exception)
			{
				// Any exception from serializing, building the file or sending ends in false, with
				// no log entry and no stored fault.
				return false;
			}
			finally
			{
				// File.Exists guards the case where the call failed before the package file was
				// created.
				if (File.Exists(strPackageDataFileName))
				{
					File.Delete(strPackageDataFileName);
				}
			}
		}
		#endregion


		#region WriteProgramKeySmimeByPackageVLAN
		/// <summary>
		/// SetPackageData要求(ProgramKeySmime)の作成＆要求 （Vlan-PackageData）
		/// </summary>
		/// <param name="bActiveJobChk">ジョブチェック判定</param>
		/// <returns>処理結果 true:正常 false:異常</returns>
		public bool WriteProgramKeySmimeByPackageVLAN(bool bActiveJobChk)
		{
            // Support is checked in the same order as in the address-book writer, but with the
            // program-key S/MIME check; either missing feature counts as success.
            if (!isSupportAbbr()) { return true; }

            if (!isSupportSetSmimeForProramKey()) { return true; }

            // Returns before any file name or FileID is used when no program key has S/MIME data.
            if (m_Device.DeviceData.Address.ProgramKeyCollection.GetSmimeDataCount() == 0) { return true; }

            string strXml = null;
            string strResponse = null;
            int intTimeout = 0;
            int intBodyRespTimeout = 1000;
            bool attachFile = true;

            CAppReqSetPackageData req = new CAppReqSetPackageData();
            // Its own prefix keeps this package file apart from the address-book one.
            string strPackageDataFileName = getAttachFileName("tmppkgsp0");

            try
            {
                req.OperatorInfo.AuthKey = this.m_AuthKey;
                if (bActiveJobChk)
                {
                    req.LockKey = null;
                    req.ActiveJobCheck = true;

                }
                else
                {
                    req.LockKey = this.m_LockKey;
                    req.ActiveJobCheck = false;
                }
                // Apart from the item, the file prefix and the collection, the request is filled
                // just as in WriteAbbrSmimeByPackageVLAN, including the increment of the shared
                // m_FileID.
                req.RequestItem = CAppReqSetPackageData.RequestItemEnum.ProgramSmime;
                req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
                req.ReportInfo.Address = m_MyAddress;
                req.ReportInfo.PortNo = this.m_CurrentCallbackPort;
                req.Operation = CAppReqSetPackageData.OperationEnum.Add;
                req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
                req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                this.m_FileID++;
                req.FileID = this.m_FileID;
                strXml = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);

                // ヘッダー部に自己状態通知フラグを付与
                SetHDDStatusInMessageHeader();

                CMessageUtility.MakeProgramKeySmimePackageDataVLAN(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strPackageDataFileName, this.m_Device.DeviceData.Address.ProgramKeyCollection);

                myLogger.XmlLog("WriteProgramKeySmimeByPackageVLAN_In", strXml);

                strResponse = this.m_Req.Request("AppReqSetPackageData", intTimeout, intBodyRespTimeout, strXml, strPackageDataFileName, attachFile);
                m_Response = strResponse;
                myLogger.XmlLog("WriteProgramKeySmimeByPackageVLAN_Out", strResponse);
                myLogger.log(strPackageDataFileName, "WriteProgramKeySmimeByPackageVLAN_AttachmentFile", string.Empty);

                // As with the address-book writer, a rejected reply still leaves true as the
                // result and shows only in m_Fault and the error log.
                if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
                {
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")), LogLevel.INFORMATION);
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
                    myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("ProgramKeySmime")), LogLevel.ERROR);
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
            finally
            {
                if (File.Exists(strPackageDataFileName))
                {
                    File.Delete(strPackageDataFileName);
                }
            }  
        }
		#endregion

		
		#region WriteUserAuthDataByPackageVLAN
		/// <summary>
		/// WriteUserAuthDataByPackageVLAN
		/// </summary>
		/// <returns>戻り値</returns>
		/// <remarks>
		/// 戻り値 true:成功 false:失敗
		/// </remarks>
		public bool WriteUserAuthDataByPackageVLAN()
		{
			// Both user management and an authentication device must be supported; otherwise
			// nothing is sent and true is returned.
			if (!isSupportUser()) { return true; }
			if (!isSupportAuthDevice()) { return true; }

			// The primary and secondary auth data types and the card settings are read before the
			// try block, so an exception from these getters reaches the caller instead of becoming
			// false.
			CAuthDeviceSetting.AuthDataTypeEnum AuthType =	GetAuthDataType();
			CAuthDeviceSetting.AuthDataTypeEnum AuthType2 =	GetAuthDataType2();
			CCardAuthSetting cas = GetCardAuthSetting();

			string strXml = null;
			string strResponse = null;
			int intTimeout = 0;
			int intBodyRespTimeout = 1000;
			bool attachFile = true;

			CAppReqSetPackageData req = new CAppReqSetPackageData();
            string strPackageDataFileName = getAttachFileName("tmppkgz0");
			
			try
			{
				req.OperatorInfo.AuthKey = this.m_AuthKey;
				// Unlike the S/MIME writers, the lock key is always sent and ActiveJobCheck is
				// left as constructed.
				req.LockKey = this.m_LockKey;
				// Int maps to BiometricAuthData and every other listed type maps to CardAuthData;
				// a type not listed leaves RequestItem as the constructor set it.
				switch (AuthType)
				{
					case CAuthDeviceSetting.AuthDataTypeEnum.Int:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.BiometricAuthData ;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.ICCard:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.ExIDm:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.Number:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.NumberDash:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.DPred:		//RQ-029
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.KocData:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.NFC:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.SecureData:		//RQ-029
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.Snc:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.MyKonicaData:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
					case CAuthDeviceSetting.AuthDataTypeEnum.Splendid_Place:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
						//RQ-028
					case CAuthDeviceSetting.AuthDataTypeEnum.Wizpin_Secure:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
						//RQ-028
					case CAuthDeviceSetting.AuthDataTypeEnum.SecureSD3:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.CardAuthData;
						break;
				}
				
				req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				req.ReportInfo.Address = m_MyAddress;
				req.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				req.Operation = CAppReqSetPackageData.OperationEnum.Add;
				req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                //RF-002 FileID扱い変更した為_ST
				this.m_FileID++;
                req.FileID = this.m_FileID;
                //RF-002 FileID扱い変更した為_ED
				strXml = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
				// ヘッダー部に自己状態通知フラグを付与
				SetHDDStatusInMessageHeader();

				// The package is built from the whole user collection, with the primary type, the
				// biometric type, the card settings and the secondary type passed to the file
				// builder.
				CMessageUtility.MakeAuthDataPackageDataVLAN(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strPackageDataFileName, this.m_Device.DeviceData.Authentication.UserCollection, AuthType, GetBioType(), cas,AuthType2);

				myLogger.XmlLog("WriteUserAuthDataByPackageVLAN_In", strXml);

				strResponse = this.m_Req.Request("AppReqSetPackageData", intTimeout, intBodyRespTimeout, strXml, strPackageDataFileName, attachFile);
				m_Response = strResponse;
				myLogger.XmlLog("WriteUserAuthDataByPackageVLAN_Out", strResponse);

				myLogger.log(strPackageDataFileName, "WriteUserAuthDataByPackageVLAN_AttachmentFile", string.Empty);
				if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), LogLevel.INFORMATION);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"),	GetMessageResource("UserAuthData")), LogLevel.ERROR);
					// Unlike the S/MIME writers, a rejected reply returns false here.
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
				if (File.Exists(strPackageDataFileName))
				{
					File.Delete(strPackageDataFileName);
				}
			}

		}
		#endregion

		#region WriteUserAuthDataByPackageWithAuthData2VLAN
		/// <summary>
		/// WriteUserAuthDataByPackageWithAuthData2VLAN
		/// </summary>
		/// <returns>戻り値</returns>
		/// <remarks>
		/// 戻り値 true:成功 false:失敗
		/// ユーザ認証管理情報でauthdata2が生体認証のみを対象
		/// </remarks>
		public bool WriteUserAuthDataByPackageWithAuthData2VLAN()
		{
			if (!isSupportUser()) { return true; }
			if (!isSupportAuthDevice()) { return true; }

			// Only the primary type is read here; GetAuthDataType2 and the card settings are not
			// used.
			CAuthDeviceSetting.AuthDataTypeEnum AuthType =	GetAuthDataType();

			string strXml = null;
			string strResponse = null;
			int intTimeout = 0;
			int intBodyRespTimeout = 1000;
			bool attachFile = true;

			CAppReqSetPackageData req = new CAppReqSetPackageData();
            // Uses the same file prefix as WriteUserAuthDataByPackageVLAN.
            string strPackageDataFileName = getAttachFileName("tmppkgz0");

			try
			{
				req.OperatorInfo.AuthKey = this.m_AuthKey;
				req.LockKey = this.m_LockKey;
				// Only the Int type is sent. For any other type the method returns true before
				// m_FileID is incremented or a file is built, though the finally block still runs
				// and deletes a file at that name if one exists.
				switch (AuthType)
				{
					case CAuthDeviceSetting.AuthDataTypeEnum.Int:
						req.RequestItem = CAppReqSetPackageData.RequestItemEnum.BiometricAuthData ;
						break;
					default:
						return true;
				}
				
				req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				req.ReportInfo.Address = m_MyAddress;
				req.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				req.Operation = CAppReqSetPackageData.OperationEnum.Add;
				req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				req.StartFlag = CAppReqSetPackageData.StartFlagEnum.Off;
                //RF-002 FileID扱い変更した為_ST
				this.m_FileID++;
                req.FileID = this.m_FileID;
                //RF-002 FileID扱い変更した為_ED
				strXml = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
				// ヘッダー部に自己状態通知フラグを付与
				SetHDDStatusInMessageHeader();

				// The file builder gets the user collection with only the primary and biometric
				// types.
				CMessageUtility.MakeAuthDataPackageDataWithAuthData2VLAN(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strPackageDataFileName, this.m_Device.DeviceData.Authentication.UserCollection, AuthType, GetBioType());

				// The log tags are the same as in WriteUserAuthDataByPackageVLAN, so both methods'
				// sends appear under one name in the XML log.
				myLogger.XmlLog("WriteUserAuthDataByPackageVLAN_In", strXml);

				strResponse = this.m_Req.Request("AppReqSetPackageData", intTimeout, intBodyRespTimeout, strXml, strPackageDataFileName, attachFile);
				m_Response = strResponse;
				myLogger.XmlLog("WriteUserAuthDataByPackageVLAN_Out", strResponse);

				myLogger.log(strPackageDataFileName, "WriteUserAuthDataByPackageVLAN_AttachmentFile", string.Empty);
				if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"), GetMessageResource("UserAuthData")), LogLevel.INFORMATION);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(string.Format(GetMessageResource("SetPackageData"),	GetMessageResource("UserAuthData")), LogLevel.ERROR);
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
				if (File.Exists(strPackageDataFileName))
				{
					File.Delete(strPackageDataFileName);
				}
			}

		}
		#endregion



		#region WriteStartByPackageVLAN
		/// <summary>
		/// WriteStartByPackageVLAN
		/// </summary>
		/// <param name="bActiveJobChk">ジョブチェック判定</param>
		/// <returns>処理結果 true :成功 false :失敗</returns>
		public bool WriteStartByPackageVLAN(bool bActiveJobChk)
		{
			// Only group address-book support is checked; without it no start request is sent and
			// true is returned.
			if (!isSupportGroupAbbr()) { return true; }

			
			string strXml = null;
			string strResponse = null;
			int intTimeout = 0;
			int intBodyRespTimeout = 1000;
			bool attachFile = true;

			CAppReqSetPackageData req = new CAppReqSetPackageData();
            string strPackageDataFileName = getAttachFileName("tmppkgs0");
			try
			{
				req.OperatorInfo.AuthKey = this.m_AuthKey;
				if (bActiveJobChk)
				{
					req.LockKey = null;
					req.ActiveJobCheck = true;

				}
				else
				{
					req.LockKey = this.m_LockKey;
					req.ActiveJobCheck = false;
				}
				// The request uses the GroupAbbr item with StartFlag On, while the data writers
				// send StartFlag Off.
				req.RequestItem = CAppReqSetPackageData.RequestItemEnum.GroupAbbr ;
				req.ReportInfo.Enable = CReportInfo.EnableEnum.On;
				req.ReportInfo.Address = m_MyAddress;
				req.ReportInfo.PortNo = this.m_CurrentCallbackPort;
				req.Operation = CAppReqSetPackageData.OperationEnum.Add;
				req.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				req.StartFlag = CAppReqSetPackageData.StartFlagEnum.On;
				// FILEID_LAST is sent in place of the counter, and m_FileID is not incremented
				// here.
				req.FileID = CAbstractMfpAccess.FILEID_LAST; //RF-002 FileID扱い変更した為
				strXml = CXmlSerializeUtility.GetSerializedXml(req, typeof(CAppReqSetPackageData), m_MessageNamespace);
				// ヘッダー部に自己状態通知フラグを付与
				SetHDDStatusInMessageHeader();

				// An empty group collection is passed, so the attachment is built from no group
				// entries.
				CMessageUtility.MakeGroupAbbrPackageDataVLAN(m_OapVersion.Major.ToString(), m_OapVersion.Minor.ToString(), m_ProductName, strPackageDataFileName, new CGroupAbbrCollection());

				myLogger.XmlLog("WriteStartByPackageVLAN_In", strXml);

				strResponse = this.m_Req.Request("AppReqSetPackageData", intTimeout, intBodyRespTimeout, strXml, strPackageDataFileName, attachFile);
				m_Response = strResponse;
				myLogger.XmlLog("WriteStartByPackageVLAN_Out", strResponse);

				myLogger.log(strPackageDataFileName, "WriteStartByPackageVLAN_AttachmentFile", string.Empty);
				if (CMessageUtility.IsAck(strResponse, m_MessageNamespace))
				{
					myLogger.UserLog(GetMessageResource("SetPackageDataStartWrite"), LogLevel.INFORMATION);
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(strResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("SetPackageDataStartWrite"), LogLevel.ERROR);
					// A rejected start request returns false, with the fault kept in m_Fault.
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
				if (File.Exists(strPackageDataFileName))
				{
					File.Delete(strPackageDataFileName);
				}
			}
		}
		#endregion


		#region GetAbbrMaintenanceVLAN
		/// <summary>
		/// 宛先登録情報のみ取得 VLAN
		/// </summary>
		/// <returns>処理結果 true:正常 false:異常</returns>
		/// <remarks>
		/// 宛先登録情報のみを取得するため使用の際は確認すること。
		/// </remarks>

		public bool GetAbbrMaintenanceVLAN()
		{
            if (!isSupportAbbr()) { return true; }

			// The list is requested with SearchKey None and WellUse false, paged by offset.
			string Searchkey = "None";
	        string WellUse = "false";
            string xmlResponse = null;
			string XmlBuf = null;
			int intTimeout = 0;
            int intBodyRespTimeout = 1000;
			// NUM is both the page length and the step between page starts.
			const int NUM = 100; //自機のアドレス番号の取得調整数 //RF_002 Upd

			try
			{   
                // At most 20 pages are requested, so at most 2000 entries are read; page num
                // starts at ((num - 1) * 100) + 1, so num 3 asks for entries 201 to 300.
                for (int num = 1; num <= 20; num++)
                {
				// The request XML is built by string concatenation, so m_AuthKey and m_NetworkType
				// are inserted as they are.
				XmlBuf
					= "<AppReqGetAbbr>"
					+ "<OperatorInfo>"
					+ "<AuthKey>" + m_AuthKey + "</AuthKey>"
					+ "</OperatorInfo>"
					+ "<AbbrListCondition>" 
					+ "<SearchKey>"+ Searchkey +"</SearchKey>" 
					+ "<WellUse>"+ WellUse +"</WellUse>"
					+ "<ObtainCondition>"       
					+ "<Type>OffsetList</Type>" 
					+ "<OffsetRange>"          
					+ "<Start>" + (((num - 1) * NUM) + 1).ToString() + "</Start>"             
					+ "<Length>" + NUM + "</Length>"             
					+ "</OffsetRange>"          
					+ "</ObtainCondition>"       
					+ "<BackUp>true</BackUp>" 
					+ "<BackUpPassword>" + "BACKUP_PASSWORD_PLACEHOLDER" + "</BackUpPassword>" 
					+ "</AbbrListCondition>"
					+ "<NetworkType>" + m_NetworkType + "</NetworkType>" 
					+ "</AppReqGetAbbr>";   						
						
				myLogger.XmlLog("GetAbbrMaintenanceVLAN_In", XmlBuf);

                xmlResponse = this.m_Req.Request("AppReqGetAbbr", intTimeout, intBodyRespTimeout, XmlBuf);
				m_Response = xmlResponse;
				myLogger.XmlLog("GetAbbrMaintenanceVLAN_Out", xmlResponse);
				if (CMessageUtility.IsAck(xmlResponse, m_MessageNamespace))
				{
					// SetAbbrListVLAN fills AbbrCollectionVLAN from the reply and returns a count,
					// which is compared with NUM to decide whether another page is requested.
					int intMaxCount = CMessageUtility.SetAbbrListVLAN(xmlResponse,
						this.m_MessageNamespace,
						this.m_Device.DeviceDataB02.Address.AbbrCollectionVLAN);
                    myLogger.UserLog(GetMessageResource("Get_Abbr"), LogLevel.INFORMATION);
                    // A full page (count of at least 100) leads to the next request and a shorter
                    // page ends the loop; for example, pages of 100 and then 37 mean two requests.
                    if (intMaxCount >= NUM)
                    {
                        continue;
                    }
                    else
                    {
                        break;
                    }
				}
				else
				{
					// A rejected page stops paging and returns false; entries from earlier pages
					// stay in the collection and box names are not set.
					m_Fault = CMessageUtility.GetFault(xmlResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("Get_Abbr"), LogLevel.ERROR);
					return false;
				}
                }

				// Box names are copied into the address book only when a user box list is already
				// present.
				if (this.m_Device.DeviceDataB02.DeviceBox.UserBoxList != null)
				{
					// アドレス帳にボックス名を設定する
					CMessageUtility.SetBoxNameToAbbr(
						this.m_Device.DeviceDataB02.Address.AbbrCollectionVLAN,
						this.m_Device.DeviceDataB02.DeviceBox.UserBoxList);
				}
				return true;
			}
			catch(Exception)
			{
				// Unlike the write methods, an exception here is logged as an error before false
				// is returned.
				myLogger.UserLog(GetMessageResource("Get_Abbr"), LogLevel.ERROR);
				return false;
			}

		}
		#endregion

			
		#region GetAbbrSmimeMaintenanceVLAN
		/// <summary>
		/// アドレス帳証明書情報取得 VLAN
		/// </summary>
		/// <returns>処理結果 true:正常 false:異常</returns>
		public bool GetAbbrSmimeMaintenanceVLAN()
		{
			// Both address-book and S/MIME retrieval support are needed; otherwise true is
			// returned without reading anything.
			if (!isSupportAbbr()) { return true; }
            if (!isSupportGetSmime()) { return true; }

		    string xmlResponse = null;
			string XmlBuf = null;
			int intTimeout = 0;
			int intBodyRespTimeout = 1000;
			CAbbr _abbr = null;
			// attachfilebuild false is passed with the file name, while the package writers pass
			// true.
			bool attachfilebuild = false;
            string attachfilenamestr = "";

			// HD状態情報取得(フォルダパス)(２重起動対応)
			string delcertpath = System.Convert.ToString(Path.DirectorySeparatorChar) + "DRADEVIO" + System.Convert.ToString(Path.DirectorySeparatorChar) + "PSDA";
			// Temporary certificate files go under the local application data folder in
			// DRADEVIO\PSDA\Systemdata\Data.
			string pathname = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
			pathname += delcertpath;	// 証明書保存フォルダを含む物理パス名

			try
			{
				// Each entry of AbbrCollectionVLAN is visited in order; an empty collection
				// returns true at once.
				for (int i = 0; i <= (this.m_Device.DeviceDataB02.Address.AbbrCollectionVLAN.Count - 1); i++)
				{
					// The number is shifted on the copy returned by Copy, and the reply is written
					// back to the entry at index i.
					_abbr = this.m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i].Copy();
					
					// Only entries with S/MIME data are requested, using the entry number plus
					// 2000; for example, entry 15 is requested as 2015. A non-numeric number
					// throws outside the inner try and ends the whole method with false.
					if (_abbr.SendConfiguration.AddressInfo.IsSmimeExist())
					{
						// 特殊アドレス帳を証明書取得する時は認証固有の認証情報を設定する
						_abbr.AbbrNo = (Convert.ToInt32(_abbr.AbbrNo) + 2000).ToString();

						// ２重起動対応 (ファイルIOエラー処理のしくみ変更)
                        try
                        {
                            // The file name holds the shifted number and a value from m_rnd, and
                            // any existing file with that name is deleted before the request.
                            attachfilenamestr = string.Format(pathname + "\\Systemdata\\Data\\abbrsmimetemp_{0}_{1}.bin", _abbr.AbbrNo, this.m_rnd.Next());
							if (File.Exists(attachfilenamestr))
							{
								File.Delete(attachfilenamestr);
							}

							//デーモン(AbbrSMime)からのファイル取得
                            XmlBuf = string.Format(
								"<AppReqGetSMime>"
								+ "<OperatorInfo>"
								+ "<AuthKey>{0}</AuthKey>"
								+ "</OperatorInfo>"
								+ "<AddressType>Abbr</AddressType>"
								+ "<AddressNo>{1}</AddressNo>"
								+ "<NetworkType>{2}</NetworkType>"
								+ "</AppReqGetSMime>", 
								this.m_AuthKey,
								_abbr.AbbrNo,
								this.m_NetworkType);

						myLogger.XmlLog("GetAbbrSmimeMaintenanceVLAN_In", XmlBuf);
                        // The path is handed to the request and, on an ack, to SetAbbrSmime, which
                        // fills the original entry at index i.
                        xmlResponse = this.m_Req.Request("AppReqGetSMime", intTimeout, intBodyRespTimeout, XmlBuf, attachfilenamestr, attachfilebuild);
						m_Response = xmlResponse;
						myLogger.XmlLog("GetAbbrSmimeMaintenanceVLAN_Out", xmlResponse);
                        myLogger.log(attachfilenamestr, "GetAbbrSmime_AttachmentFile", string.Empty);
						if (CMessageUtility.IsAck(xmlResponse, m_MessageNamespace))
						{
							myLogger.UserLog(string.Format(GetMessageResource("GetAbbrSmime") + "({0})", _abbr.AbbrNo), LogLevel.INFORMATION);
							CMessageUtility.SetAbbrSmime(xmlResponse,this.m_MessageNamespace ,attachfilenamestr ,this.m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i]);
						}
						else
						{
							// A rejected reply stops the loop and returns false, leaving later
							// entries without certificates; the finally block still deletes the
							// temporary file.
							myLogger.UserLog(GetMessageResource("GetAbbrSmime"), LogLevel.ERROR);
							this.m_Fault = CMessageUtility.GetFault(xmlResponse, this.m_MessageNamespace);
							return false;
						}
                        }
                        catch (Exception)
                        {
							// An exception for one entry is logged and the loop goes on with the
							// next entry, so the method can still return true.
							myLogger.UserLog(string.Format(GetMessageResource("GetAbbrSmime") + "({0})", _abbr.AbbrNo), LogLevel.ERROR);
							// ダミー証明書セット
							string strPath = Application.StartupPath + "\\DER.cer";

							// When DER.cer exists in the application's startup folder, its
							// contents become the entry's certificate data; otherwise the entry is
							// left as it was.
							if (File.Exists(strPath))
							{
								this.m_Device.DeviceDataB02.Address.AbbrCollectionVLAN[i].SendConfiguration.AddressInfo.CertificationData = CMessageUtility.GetDummySmime(strPath);
							}
                        }
                        finally
                        {
                            // The temporary file is removed after every attempt, whether it was
                            // acked, rejected or failed.
                            if (File.Exists(attachfilenamestr))
                            {
                                File.Delete(attachfilenamestr);
                            }
                        }
					}
				}
				return true;
			}
			catch(Exception)
			{
				return false;
			}
		}

		#endregion

		#endregion
    }
}
