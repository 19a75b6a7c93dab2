using System;
using System.IO;
using System.Resources;
using System.Xml.Schema;
using System.Xml.Serialization;
using System.Reflection; // add V2.4.0.0 #A-7

using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Message;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl;
using DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.CryptoController;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// MFP操作クラス
	/// </summary>
	public abstract partial class CAbstractMfpAccess
	{
		/// <summary>
		/// パブリックユーザー設定をパッケージで書込む
		/// </summary>
		/// <returns></returns>
		public bool WritePublicUser_byPackage()
		{
			string szResponse = null;
			string reqxml = null;
			int nRet = 0;
			int nRetryWait = 1000;
			bool bSyncFlag = true;
			CAppReqSetPackageData oAppReqSetPackageData = new CAppReqSetPackageData();

            // 添付ファイルのフルパスを生成
            string AttachFileFullPath = getAttachFileName("tmppkgrpu0");

            /** リクエストデータの生成 * */

            // RequestItemがUserAuth時の作成
            //※V3パッケージはV3の書式で作成
            // 共通リソースからパッケージ書込みメッセージを取得
            string strMessageResource = CResourceUtility.GetResourceMessage("RegistUserAuthSettingMsg");
            string strMessagePap = "/" + Convert.ToString(1);

            try
			{
				oAppReqSetPackageData.OperatorInfo.AuthKey = m_AuthKey;
				oAppReqSetPackageData.LockKey = m_LockKey;
				oAppReqSetPackageData.RequestItem = CAppReqSetPackageData.RequestItemEnum.UserAuth;
				oAppReqSetPackageData.ReportInfo = null;
				oAppReqSetPackageData.Operation = CAppReqSetPackageData.OperationEnum.Add;
				oAppReqSetPackageData.FileFormat = CAppReqSetPackageData.FileFormatEnum.Csv;
				oAppReqSetPackageData.StartFlag = CAppReqSetPackageData.StartFlagEnum.On;

				// Each package upload takes the next file ID, so repeated uploads never reuse one.
				m_FileID++;
				oAppReqSetPackageData.FileID = m_FileID;

				reqxml = CXmlSerializeUtility.GetSerializedXml(oAppReqSetPackageData, typeof(CAppReqSetPackageData), this.m_MessageNamespace);

                //パッケージ書込みはAppReqSyncSetPackageDataを発行
                reqxml = reqxml.Replace("AppReqSetPackageData", "AppReqSyncSetPackageData");

                SetHDDStatusInMessageHeader();

                // ファイルを作成
                CMessageUtility.MakePublicUserPackageData( m_OapVersion.Major.ToString(),   // Version情報
                                                        m_OapVersion.Minor.ToString(),   // Version情報
														m_ProductName,									// Version情報
                                                        AttachFileFullPath,									// 作成先のパス
														m_Device.DeviceData.Authentication.AuthSetting.PublicUserSetting);


                myLogger.XmlLog("WritePublicUser_byPackage_In", reqxml);
				szResponse = m_Req.Request("AppReqSyncSetPackageData", nRet, nRetryWait, reqxml, AttachFileFullPath, bSyncFlag);
				myLogger.XmlLog("WritePublicUser_byPackage_Out", szResponse);
				m_Response = szResponse;
                //ファイルログ
                myLogger.log(AttachFileFullPath, "WritePublicUser_byPackage_AttachmentFile", "");

				// 結果判定
				if (!CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
				{
					m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
					return false;
				}

				return true;
			}
			catch (Exception exc)
			{
				return false;
			}
			finally
			{
				// ファイルを消す
				if (System.IO.File.Exists(AttachFileFullPath))
				{
					System.IO.File.Delete(AttachFileFullPath);
				}
			}
		}


        /// <summary>
		/// AppReqGetPanelPatternSettingを実行
		/// </summary>
		/// <returns></returns>
		public bool GetPanelPatternSetting()
		{
			// A device without panel-pattern support is reported as success, so callers can run
			// this step unconditionally.
			if (!IsSupportPanelPattern())							// #A-175 非対応機はtrue返却
				return true;

			string szResponse = null;
			// パネルパターン操作設定取得デスパッチ
			string reqxml = string.Format(
				"<AppReqGetPanelPatternSetting>" +
				"<OperatorInfo>" +
				"<AuthKey>{0}</AuthKey>" +
				"</OperatorInfo>" +
				"</AppReqGetPanelPatternSetting>",
				this.m_AuthKey);

			int nRet = 0;
			int nRetryWait = 0;
            try
            {
                myLogger.XmlLog("GetPanelPatternSetting_In", reqxml);
                // リクエスト応答
                szResponse = m_Req.Request("AppReqGetPanelPatternSetting", nRet, nRetryWait, reqxml);
                this.m_Response = szResponse;
                myLogger.XmlLog("GetPanelPatternSetting_Out", szResponse);
                // 結果判定
                if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
                {
                    CMessageUtility.SetPanelPatternSetting(szResponse, this.m_MessageNamespace, ref m_Device.DeviceDataB02.Authentication.AuthCustomPatternSetting);
                }
                else
                {
                    // A fault that cannot be parsed is ignored. A NACK still returns true; only an
                    // exception in the request itself returns false.
                    try
                    {
                        m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
                    }
                    catch (Exception)
                    {
                    }
                }
                return true;
            }
            catch (Exception exc)
			{
				return false;
			}
		}

		/// <summary>
		/// AppReqGetPanelPatternInfoを全パターンの明細情報を取得
		/// </summary>
		/// <returns></returns>
		public bool GetPanelPatternInfo_ALL()
		{
			if (!IsSupportPanelPattern())							// #A-175 非対応機はtrue返却
                return true;
			try
			{
				// カスタムパターンファイル情報
				CAuthCustomPatternSetting orginalCustomPatternSetting = m_Device.DeviceDataB02.Authentication.AuthCustomPatternSetting;

				// パネルパターン設定 コピー
				if (orginalCustomPatternSetting.CopyCustomPattern.Custom1.IsEnable == true)
				{
					// The first failing pattern aborts the rest. Details already filled for
					// earlier patterns are kept.
					if (!GetPanelPatternInfo(E_PattanType.Copy, "Custom1", ref orginalCustomPatternSetting.CopyCustomPattern.Custom1))
						return false; 
				}
				if (orginalCustomPatternSetting.CopyCustomPattern.Custom2.IsEnable == true)
				{
					if (!GetPanelPatternInfo(E_PattanType.Copy, "Custom2", ref orginalCustomPatternSetting.CopyCustomPattern.Custom2))
						return false;
				}
				if (orginalCustomPatternSetting.CopyCustomPattern.Custom3.IsEnable == true)
				{
					if (!GetPanelPatternInfo(E_PattanType.Copy, "Custom3", ref orginalCustomPatternSetting.CopyCustomPattern.Custom3))
						return false;
				}
				// パネルパターン設定 スキャン
				if (orginalCustomPatternSetting.ScanCustomPattern.Custom1.IsEnable == true)
				{
					if (!GetPanelPatternInfo(E_PattanType.Scan, "Custom1", ref orginalCustomPatternSetting.ScanCustomPattern.Custom1))
						return false;
				}
				if (orginalCustomPatternSetting.ScanCustomPattern.Custom2.IsEnable == true)
				{
					if (!GetPanelPatternInfo(E_PattanType.Scan, "Custom2", ref orginalCustomPatternSetting.ScanCustomPattern.Custom2))
						return false;
				}
				if (orginalCustomPatternSetting.ScanCustomPattern.Custom3.IsEnable == true)
				{
					if (!GetPanelPatternInfo(E_PattanType.Scan, "Custom3", ref orginalCustomPatternSetting.ScanCustomPattern.Custom3))
						return false;
				}
			}
			catch (Exception exc)
			{
				return false;
			}
			return true;
		}

		/// <summary>
		/// AppReqGetPanelPatternInfoを実行
		/// </summary>
		/// <returns></returns>
		private bool GetPanelPatternInfo(E_PattanType eType, string sPattarnType, ref CCustomPatternSettingDetail oCustumPatternDetail)
		{
			if (!IsSupportPanelPattern())							// #A-175 非対応機はtrue返却
				return true;

			string functionTypeName = string.Empty;
			// Any other type leaves Function empty in the request.
			if (eType == E_PattanType.Copy)
			{
				functionTypeName = "Copy";
			}
			else if (eType == E_PattanType.Scan)
			{
				functionTypeName = "Scan";
			}

			string szResponse = null;
			// パネルパターン操作設定取得デスパッチ
			string reqxml = string.Format(
				"<AppReqGetPanelPatternInfo>" +
				"<OperatorInfo>" +
				"<AuthKey>{0}</AuthKey>" +
				"</OperatorInfo>" +
				"<Function>{1}</Function>" +
				"<CustomPattern>{2}</CustomPattern>" +
				"</AppReqGetPanelPatternInfo>",
				this.m_AuthKey, functionTypeName, sPattarnType);

			int nRet = 0;
			int nRetryWait = 0;
            try
            {
                myLogger.XmlLog("GetPanelPatternInfo_In", reqxml);
                // リクエスト応答
                szResponse = m_Req.Request("AppReqGetPanelPatternInfo", nRet, nRetryWait, reqxml);
				m_Response = szResponse;
                myLogger.XmlLog("GetPanelPatternInfo_Out", szResponse);
                // 結果判定
                if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
                {
                    CMessageUtility.SetPanelPatternInfoSetting(szResponse, this.m_MessageNamespace, ref oCustumPatternDetail);
                }
                else
                {
                    // As with the setting read, a NACK is not a failure here; only an exception
                    // from the request returns false.
                    try
                    {
                        m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
                    }
                    catch (Exception)
                    {
                    }
                }
                return true;
            }
            catch (Exception exc)
			{
				return false;
			}
		}

		public bool SetConfigFile()
		{
			if (!IsSupportPanelPattern())							// #A-175 非対応機はtrue返却
                return true;

			string AttachFile = "";
			//v2.1.0.1 App Path start
			string value = System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "DRADEVIO" + System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "PSDA";
			// Temporary config files live under the per-user local application data folder.
			string specialFolder = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
			specialFolder += value;

			//v2.1.0.1 App Path end

			string attachmentFile = null;
			string reqxml = null;
			int nRet = 0;
			int nRetryWait = 0;
			try
			{
				int iSize = 0;
				//Update 2011/08/17 Config.bin暗号化対応 ---------->>>>>
				AttachFile = string.Format("{0}\\Systemdata\\data\\configtemp_{1}{2}.bin", specialFolder, 0, m_rnd.Next());
				// The size sent in FileSize comes from the attachment file MakeAttachDataFile
				// produces, not from m_ConfigFileName directly.
				CMessageUtility.MakeAttachDataFile(AttachFile, m_ConfigFileName, ref iSize);

				reqxml = string.Format("<AppReqSetConfigFile><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo><LockKey>{1}</LockKey><FileSize>{2}</FileSize></AppReqSetConfigFile>",
					this.m_AuthKey, m_LockKey, iSize);

				//Update 2011/08/17 Config.bin暗号化対応 ----------<<<<<

				myLogger.XmlLog("SetConfigFile_In", reqxml);
				attachmentFile = m_Req.Request("AppReqSetConfigFile", nRet, nRetryWait, reqxml, AttachFile, true);
				m_Response = attachmentFile;
                myLogger.XmlLog("SetConfigFile_Out", attachmentFile);
                //ファイルログ
                myLogger.log(AttachFile, "SetConfigFile_AttachmentFile", "");
				if (CMessageUtility.IsAck(attachmentFile, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("SetConfigFile"), "I"), "I");
					return true;
				}
				else
				{
					myLogger.UserLog(GetMessageResource("SetConfigFile"), "E");
					m_Fault = CMessageUtility.GetFault(attachmentFile, this.m_MessageNamespace);
					// A NACK is logged with its fault code and detail before returning false.
					myLogger.UserLog("faultcode=" + m_Fault.faultcode + ": faultstring=" + m_Fault.faultstring, "E");
					myLogger.UserLog("ErrorDescription=" + m_Fault.detail.Result.ErrorDescription + ": ErrorDetails=" + m_Fault.detail.Result.ErrorDetails, "E");
					return false;
				}

			}
			catch (Exception exc)
			{
				return false;
			}
			finally
			{
				//Update 2011/08/17 Config.bin暗号化対応 ---------->>>>>
				// 一時ファイルを消す
				if (System.IO.File.Exists(AttachFile))
				{
					System.IO.File.Delete(AttachFile);
				}
				//Update 2011/08/17 Config.bin暗号化対応 ----------<<<<<
			}
		}

		public bool GetConfigFile()
		{
			if (!IsSupportPanelPattern())							// #A-175 非対応機はtrue返却
                return true;

			// Only devices with card authentication have a config file worth reading; others count
			// as success.
			if (!isSupportAuthDeviceCard())
				return true;

			// カードタイプ／カード詳細情報の 取得成功直後に申請されると、HDD内の認証バイナリからDBへの反映が間に合わないため、3秒間待機
			System.Threading.Thread.Sleep(3000);       

            string AttachFile = "";
            //v2.1.0.1 App Path start
            string value = System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "DRADEVIO" + System.Convert.ToString(System.IO.Path.DirectorySeparatorChar) + "PSDA";
            string specialFolder = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData);
            specialFolder += value;

            //v2.1.0.1 App Path end

            string reqxml = null;
			string response = null;
			int nRet = 0;
			int nRetryWait = 0;
			bool bSyncFlag = false;
			try
			{
				// 添付ファイルのフルパスを生成
				AttachFile = string.Format("{0}\\Systemdata\\data\\configtemp_{1}.bin", specialFolder, m_rnd.Next());
                // ファイル存在確認
                if (System.IO.File.Exists(AttachFile))
				{
					// ファイルを消す
					System.IO.File.Delete(AttachFile);
				}
				reqxml = string.Format("<AppReqGetConfigFile><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetConfigFile>", this.m_AuthKey);
				myLogger.XmlLog("GetConfigFile_In", reqxml);
				response = m_Req.Request("AppReqGetConfigFile", nRet, nRetryWait, reqxml, AttachFile, bSyncFlag);
				m_Response = response;
                myLogger.XmlLog("GetConfigFile_Out", response);
                //ファイルログ
                myLogger.log(AttachFile, "GetConfigFile_AttachmentFile", "");
                if (CMessageUtility.IsAck(response, this.m_MessageNamespace))
				{
					myLogger.UserLog(string.Format(GetMessageResource("GetConfigFile"), "I"), "I");
					try
					{
						byte[] byConfigFile = System.IO.File.ReadAllBytes(AttachFile);
						byte[] byConfigData = null;

						// 暗号化されたconfigデータを復号して、認証ファイルの管理メソッドを呼び出す
						CCryptoController _crypCtrl = new CCryptoController();
						// If the file cannot be decrypted or checked with the admin password, the
						// card settings are left unchanged and the read still counts as success.
						if (!_crypCtrl.DecryptoAndCheckMfpConfigFile(byConfigFile, this.m_AdminPassword, ref byConfigData))
						{
							return true;
						}

						// config文字列型から、各認証IDの名称を取得する。
						CMessageUtility.SetConfigString(byConfigData, this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting);

						// ここからカード設定情報ファイルの解析処理
						CAuthDevicePlugin _authCtrl = null;
						// No plugin means the card format is not handled; the settings keep only
						// the names set above.
						_authCtrl = CAuthDeviceController.GetAuthDevicePlugin(false, byConfigData);

						if (_authCtrl != null)
						{
							CMessageUtility.SetConfigToCardAuthAttributeSetting(_authCtrl.AnalyzeConfigData(byConfigData), this.m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting);
						}
						else
						{
							return true;
						}
					}
					catch (System.Exception ex)
					{
					}
					// Failures while parsing the downloaded file are swallowed, so an acknowledged
					// download always returns true.
					return true;
				}
				else
				{
					myLogger.UserLog(GetMessageResource("GetConfigFile"), "E");
					m_Fault = CMessageUtility.GetFault(response, this.m_MessageNamespace);
					// A NACK is logged and recorded, but it does not fail the overall read.
					return true;
				}
			}
			catch (Exception ex)
			{
			}
			finally
			{
				// 一時ファイルを消す
				if (System.IO.File.Exists(AttachFile))
				{
					System.IO.File.Delete(AttachFile);
				}
			}

			// This is reached only when the request itself throws.
			return false;
		}

		/// <summary>
		/// AppReqGetDeviceInfoDetailを実行
		/// </summary>
		/// <returns></returns>
		public bool GetDeviceInfoDetail_SupportVLAN()
		{
			string szResponse = null;
			string reqxml = string.Format("<AppReqGetDeviceInfoDetail><RequestItem>VLAN</RequestItem>" +
				"<OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo></AppReqGetDeviceInfoDetail>", this.m_AuthKey);

			int nRet = 0;
			int nRetryWait = 0;
			try
			{
				myLogger.XmlLog("GetDeviceInfoDetail_VLAN_In", reqxml);
				szResponse = m_Req.Request("AppReqGetDeviceInfoDetail", nRet, nRetryWait, reqxml);
				myLogger.XmlLog("GetDeviceInfoDetail_VLAN_Out", szResponse);
				m_Response = szResponse;
				// 結果判定
				if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
				{
					if( CMessageUtility.CheckVLANEnable(szResponse, this.m_MessageNamespace) == true )
					{
						m_Device.IsVLANEnable = true;
						isDeviceVLANEnabled = true;
						// The host is appended on every successful check, so calling this twice
						// for one device adds it twice.
						VLANEnabledDeviceList.Add(m_HostAddress);
					}
					else
					{
						m_Device.IsVLANEnable = false;
						isDeviceVLANEnabled = false;
					}
					return true;
				}
				else
				{
					// VLAN非対応検知
					m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
					// A fault is taken to mean the device has no VLAN support. The call still
					// succeeds and the VLAN flags keep their previous values.
					return true;
				}
			}
			catch (Exception exc)
			{
			}

			return false;
		}

		//FIX_20101216 [E10-106] 複合機内部にあるVLAN以外のアカウント情報も取得するようにVer.1.2.0.0で改良し、(VLANの場合はVLANのみの情報取得するように）
		//変更部分はDevice→MFPクラスのGetUserAuthDataSelectを参照。

		/// <summary>
		/// ユーザー認証データを取得(VLAN)
		/// </summary>
		/// <returns></returns>
		public bool GetUserAuthDataSelectVLAN()
		{
			// PKI-mode devices skip the user list read and report success.
			if (IsPKIModeDev())
			{
				return true;
			}

			// バージョン個別機能に置き換え
			if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
			{
				return GetPackageUserAuthDataVLAN();
			}
			else
			{
				return GetUserAuthDataVLAN();   //FIX_20101216 [E10-106] 変更はここまで
			}
		}

		//FIX_20101216 [E10-106] 複合機内部にあるVLAN以外の認証2タイプのアカウント情報も取得するようにVer.1.2.0.0で改良し、(VLANの場合はVLANのみの情報取得するように）
		//変更部分はDevice→MFPクラスのGetUserAuthDataSelectForCardType2を参照

		/// <summary>
		///　認証2　
		/// </summary>
		/// <returns></returns>
		public bool GetUserAuthDataSelectForCardType2VLAN()
		{
			// As above, PKI-mode devices skip the user list read.
			if (IsPKIModeDev())
			{
				return true;
			}

			// バージョン個別機能に置き換え
			if (m_SupportApiList.Contains("AppReqGetPackageUserAuthData"))
			{
				return GetPackageUserAuthDataForCardType2VLAN();
			}
			else
			{
				return GetUserAuthDataForCardType2VLAN();   //FIX_20101216 [E10-106] 変更はここまで
			}
		}

		/// <summary>
		/// AppReqGetAuthCapabilityを実行
		/// </summary>
		/// <returns></returns>
		public bool GetAuthCapabilityVLAN()
		{
			string szResponse = null;
			string reqxml = string.Format("<AppReqGetAuthCapability><OperatorInfo><AuthKey>{0}</AuthKey>" +
				"</OperatorInfo><NetworkType>{1}</NetworkType></AppReqGetAuthCapability>",
				this.m_AuthKey, m_NetworkType);

			int nRet = 0;
			int nRetryWait = 0;
			try
			{
				myLogger.XmlLog("GetAuthCapabilityVLAN_In", reqxml);
				szResponse = m_Req.Request("AppReqGetAuthCapability", nRet, nRetryWait, reqxml);
				m_Response = szResponse;
				myLogger.XmlLog("GetAuthCapabilityVLAN_Out", szResponse);
				// 結果判定
				if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
				{
					// Unlike the destination-confirm variant, a reported maximum of "0" is kept as
					// is.
					if( CMessageUtility.SetAuthCapabilityVLAN(szResponse, this.m_MessageNamespace, m_Device.DeviceDataB02.Authentication.AuthCapability) == false )
					{
						return false;
					}
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
					return false;
				}
				return true;
			}
			catch (Exception exc)
			{
			}

			return false;
		}

		public bool GetAuthCapabilityVLANDestinationConfirm()
		{
			string szResponse = null;
			string reqxml = string.Format("<AppReqGetAuthCapability><OperatorInfo><AuthKey>{0}</AuthKey>" +
				"</OperatorInfo><NetworkType>{1}</NetworkType></AppReqGetAuthCapability>",
				this.m_AuthKey, m_NetworkType);

			int nRet = 0;
			int nRetryWait = 0;
			try
			{
				myLogger.XmlLog("GetAuthCapabilityVLAN_In", reqxml);
				szResponse = m_Req.Request("AppReqGetAuthCapability", nRet, nRetryWait, reqxml);
				m_Response = szResponse;
				myLogger.XmlLog("GetAuthCapabilityVLAN_Out", szResponse);
				// 結果判定
				if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
				{
					if( CMessageUtility.SetAuthCapabilityVLAN(szResponse, this.m_MessageNamespace, m_Device.DeviceDataB02.Authentication.AuthCapability) == false )
					{
						return false;
					}
					// A reported maximum of "0" is replaced by a derived value. With an HDD it is
					// 1000 in both simple-auth modes and 500 otherwise; without an HDD it is 100
					// and 50. The value stays a string, matching how it is compared.
					if (m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN.Equals("0"))
					{
						// This reloads the authentication permanent settings, so the
						// SimpleAuthenticateMode read below is current. If that load fails, the
						// whole capability read fails.
						if (GetDevicePermanentSetting_Authentication())
						{
							if (m_Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
							{
								if (CAuthSetting.EAuthModeSimple.SimpleAuth.Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode))
								{
									m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN = "1000";
								}
								else if (CAuthSetting.EAuthModeSimple.SimpleAuthExternal.Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode))
								{
									m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN = "1000";
								}
								else
								{
									m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN = "500";
								}
							}
							else
							{
								if (CAuthSetting.EAuthModeSimple.SimpleAuth.Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode))
								{
									m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN = "100";
								}
								else if (CAuthSetting.EAuthModeSimple.SimpleAuthExternal.Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode))
								{
									m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN = "100";
								}
								else
								{
									m_Device.DeviceDataB02.Authentication.AuthCapability.MaxEntryVLAN = "50";
								}
							}
						}
						else
						{
							return false;
						}
					}
				}
				else
				{
					m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
					return false;
				}
				return true;
			}
			catch (Exception exc)
			{
			}

			return false;
		}

		/// <summary>
		/// AppReqGetDevicePermanentSettingを実行(Authentication)
		/// </summary>
		public bool GetDevicePermanentSetting_AuthenticationVLAN()
		{
			string szResponse = null;
			string reqxml = string.Format("<AppReqGetDevicePermanentSetting>" +
				"<OperatorInfo>" +
				"<AuthKey>{0}</AuthKey>" +
				"</OperatorInfo>" +
				"<RequestItem>Authentication</RequestItem><NetworkType>{1}</NetworkType></AppReqGetDevicePermanentSetting>",
				this.m_AuthKey, m_NetworkType);

			int nRet = 0;
			int nRetryWait = 0;
            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_AuthenticationVLAN_In", reqxml);
                szResponse = m_Req.Request("AppReqGetDevicePermanentSetting", nRet, nRetryWait, reqxml);
                m_Response = szResponse;
                myLogger.XmlLog("GetDevicePermanentSetting_AuthenticationVLAN_Out", szResponse);
                // 結果判定
                if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("GetAuthPermanentSetting"), "I");
                    if (CMessageUtility.SetAuthenticationVLAN(szResponse, this.m_MessageNamespace, ref m_Device.DeviceDataB02.Authentication.AuthSetting) == false)
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("GetAuthPermanentSetting"), "E");
                    return false;
                }

				// TrackTypeを初期化
				this.m_Device.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType = "None";

				return true;
            }
            catch (Exception exc)
			{
				return false;
			}
		}

		/// <summary>
		/// AppReqGetDevicePermanentSettingを実行(Authentication)
		/// </summary>
		/// <returns></returns>
		public bool GetDevicePermanentSetting_AuthenticationVLANDestinationCheck()
		{
			string szResponse = null;
			string reqxml = string.Format("<AppReqGetDevicePermanentSetting>" +
				"<OperatorInfo>" +
				"<AuthKey>{0}</AuthKey>" +
				"</OperatorInfo>" +
				"<RequestItem>Authentication</RequestItem>" +
				"<NetworkType>{1}</NetworkType>" +
				"</AppReqGetDevicePermanentSetting>",
				this.m_AuthKey, m_NetworkType);

			int nRet = 0;
			int nRetryWait = 0;
            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_AuthenticationVLAN_In", reqxml);
                szResponse = m_Req.Request("AppReqGetDevicePermanentSetting", nRet, nRetryWait, reqxml);
                m_Response = szResponse;
                myLogger.XmlLog("GetDevicePermanentSetting_AuthenticationVLAN_Out", szResponse);
                // 結果判定
                if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("GetAuthPermanentSetting"), "I");
                    // This variant fills AuthSettingVLAN rather than AuthSetting, so both sets can
                    // be held at once.
                    if (CMessageUtility.SetAuthenticationVLAN(szResponse, this.m_MessageNamespace, ref m_Device.DeviceDataB02.Authentication.AuthSettingVLAN) == false)
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("GetAuthPermanentSetting"), "E");
                    return false;
                }

				// TrackTypeを初期化
				this.m_Device.DeviceDataB02.Authentication.AuthSettingVLAN.TrackMode.TrackType = "None";

				return true;
            }
            catch (Exception exc)
			{
				return false;
			}
		}

        /// <summary>
        /// AppReqGetDevicePermanentSettingを実行(AuthDevice)
        /// </summary>
        /// <returns></returns>
        public bool GetDevicePermanentSetting_AuthDeviceVLAN()
        {
            // Devices below major version 3 skip this request and report success.
            if (this.m_OapVersion.Major < 3)
            {
                return true;
            }
            string szResponse = null;
            string reqxml = string.Format("<AppReqGetDevicePermanentSetting>" +
                "<OperatorInfo>" +
                "<AuthKey>{0}</AuthKey>" +
                "</OperatorInfo>" +
                "<RequestItem>AuthDevice</RequestItem>" +
                "<NetworkType>{1}</NetworkType>" +
                "</AppReqGetDevicePermanentSetting>",
                this.m_AuthKey, m_NetworkType);

            int nRet = 0;
            int nRetryWait = 0;
            try
            {
                myLogger.XmlLog("GetDevicePermanentSetting_AuthDeviceVLAN_In", reqxml);
                szResponse = m_Req.Request("AppReqGetDevicePermanentSetting", nRet, nRetryWait, reqxml);
                m_Response = szResponse;
                myLogger.XmlLog("GetDevicePermanentSetting_AuthDeviceVLAN_Out", szResponse);
                // 結果判定
                if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
                {
                    myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "I");
                    if (CMessageUtility.SetAuthDevice(szResponse, this.m_MessageNamespace, ref m_Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) == false)
                    {
                        return false;
                    }
                }
                else
                {
                    m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
					myLogger.UserLog(GetMessageResource("GetAuthDeviceSetting"), "E");
					// A NACK for the AuthDevice item does not fail the read; only an exception
					// does.
					return true;
				}
			}
			catch (Exception exc)
			{
				return false;
			}

			return true;
		}

		/// <summary>
        /// AppReqGetUserAuthSettingを実行
        /// </summary>
        public bool GetUserAuthSettingVLAN()
        {
            if (this.isSupportUser() == false)
            {
                return true;
            }

            string szResponse = null;
            string reqxml = null;
            int nRet = 0;
            // Each page request waits 1000 ms between retries.
            int nRetryWait = 1000; // 1000ミリ秒待つ #A-140
            int unitCount = CERT_IN_HDD; // 1回あたりの取得件数
            int offset = 0;

			bool flagV53v510s = false;

			try
			{
				// 外部サーバー併用認証の場合は、取得開始位置をずらす
				if ("DeviceAndExtServer".Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType) &&
					(!IsOverVersionCommon(6, 0) || IsOverVersionCommon(51, 0)))
				{
					offset = 30000;
				}

				// The flag is set only for versions from 7.19 up to but not including 51.0, and is
				// passed to SetUserList to select its parsing variant.
				if (IsOverVersionCommon(7, 19) && !IsOverVersionCommon(51, 0))
				{
					flagV53v510s = true;
				}

                for (int i = 1; i <= PACKAGEDATA_COUNT; i++)
                {
					//ユーザー情報取得時のネットワーク種別指示
					reqxml = string.Format("<AppReqGetUserAuthSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
						"<UserListCondition><UserType>User</UserType><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>{1}</Start><Length>{2}</Length></OffsetRange></ObtainCondition>" +
						"<BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword>" +
						"</UserListCondition><NetworkType>{3}</NetworkType></AppReqGetUserAuthSetting>",
						this.m_AuthKey, (i - 1) * unitCount + 1 + offset, unitCount, m_NetworkType);

					myLogger.XmlLog("GetUserAuthSettingVLAN_In", reqxml);
					szResponse = m_Req.Request("AppReqGetUserAuthSetting", nRet, nRetryWait, reqxml);
					m_Response = szResponse;
					myLogger.XmlLog("GetUserAuthSettingVLAN_Out", szResponse);
					// 結果判定
					if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
					{
						//ユーザー情報セット
						int nCount;

						//統合アカウントを取得してDevice情報にセット
						nCount = CMessageUtility.SetUserList(szResponse, this.m_MessageNamespace, m_Device.DeviceDataB02.Authentication.UserCollection, IsOverVersionCommon(5, 0), this.m_AppOption, flagV53v510s);

						myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "I");

						//取得件数が1回あたりの取得件数未満の場合は、全件取得済みのため終了
						if (nCount < unitCount)
						{
							break;
						}
					}
					else
					{
						// #
						m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
						myLogger.UserLog(GetMessageResource("GetUserAuthSetting"), "E");
						// In DeviceAndExtServer mode, a fault on a page ends the read as success
						// with whatever pages were already collected.
						if ("DeviceAndExtServer".Equals(m_Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType))
						{
							//統合アカウントモードの場合、統合アカウントは存在しないためこれ以上、例外エラーは上げない。
							return true;
						}

						return false;
					}
				}
				return true;
			}
			catch (Exception exc)
			{
				return false;
			}
		}

        /// <summary>
        /// AppReqGetUserAuthSettingを実行
        /// 6.2.3 ユーザー情報取得
        /// </summary>
        public bool GetPublicUserAuthSettingVLAN()
        {
            if (this.isSupportPublicUser() == false)
            {
                return true;
            }

            string szResponse = null;
            string reqxml = null;
            int nRet = 0;
            int nRetryWait = 1000;
			bool flagV53v510s = false;
            try
            {
				// The public-user flag follows a different rule from the user list: any major
				// version of 5 or more except 51.
				if (m_OapVersion.Major >= 5 && m_OapVersion.Major != 51)
				{
					flagV53v510s = true;
				}
				else
				{
					flagV53v510s = false;
				}

				//ユーザー情報取得時のネットワーク種別指示
				reqxml = string.Format("<AppReqGetUserAuthSetting><OperatorInfo><AuthKey>{0}</AuthKey></OperatorInfo>" +
					"<UserListCondition><UserType>Public</UserType><ObtainCondition><Type>OffsetList</Type><OffsetRange><Start>1</Start><Length>1</Length></OffsetRange></ObtainCondition><BackUp>true</BackUp><BackUpPassword>BACKUP_PASSWORD_PLACEHOLDER</BackUpPassword></UserListCondition><NetworkType>{1}</NetworkType></AppReqGetUserAuthSetting>",
					this.m_AuthKey, m_NetworkType);

                myLogger.XmlLog("GetPublicUserAuthSettingVLAN_In", reqxml);

				szResponse = m_Req.Request("AppReqGetUserAuthSetting", nRet, nRetryWait, reqxml);
				m_Response = szResponse;
				myLogger.XmlLog("GetPublicUserAuthSettingVLAN_Out", szResponse);
                // 結果判定
                if (CMessageUtility.IsAck(szResponse, this.m_MessageNamespace))
                {
                    //個人アカウントの読み込み実行 V1.0.1.0引数追加 2013/11/07 オプション#5対応
                    CMessageUtility.SetPublicUser(szResponse, this.m_MessageNamespace, ref m_Device.DeviceDataB02.Authentication.AuthSetting, this.m_AppOption, flagV53v510s); 

                    myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "I");
                }
                else
                {
                    // #A-1 Start
                    m_Fault = CMessageUtility.GetFault(szResponse, this.m_MessageNamespace);
                    myLogger.UserLog(GetMessageResource("GetPublicUserAuthSetting"), "E");
                    // #

                    return false;
                }

            }
            catch (Exception exc)
            {
                return false;
            }

            return true;
        }

	}
}
