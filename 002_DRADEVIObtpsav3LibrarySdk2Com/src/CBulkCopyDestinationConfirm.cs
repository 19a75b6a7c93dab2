/*
 * Reads settings from one device: it queues the names of request methods, calls each through
 * reflection and logs the overall result. Execute gets the OpenAPI version, initialises the app
 * request and logs in. From version 51.1 (per IsOverVersionCommon) it takes a device lock and
 * queues package requests; below that it queues separate common, authentication and address
 * requests, chosen by the operation kind. In VLANBoth a second list of VLAN requests runs only
 * after the main list has succeeded. m_Result and m_ResultVLAN carry the outcomes to the log
 * footer, and m_LastErrorApi names the step that failed.
 */
using System;
using System.Collections.Specialized;
using System.Reflection;

using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	public class CBulkCopyDestinationConfirm : CAbstractMfpAccess
	{
		/// <summary>
		/// Names of public methods that Execute calls in order through Type.GetMethod; a name that
		/// does not resolve is skipped without error.
		/// </summary>
		private StringCollection m_AppNameList = new StringCollection();
		/// <summary>
		/// Used only in VLANBoth, and run only when every entry in m_AppNameList has succeeded.
		/// </summary>
		private StringCollection m_VLANRequestsList = new StringCollection();
		private bool m_CheckAuthentication;
		private bool m_CheckAddress;
		/// <summary>
		/// Decides which requests get queued, how a failure is handled and which result flags the
		/// footer reports.
		/// </summary>
		private CDevice.VLANCase m_eTypeOfOperation;
		/// <summary>
		/// Holds the name of the request being run, so a failure or exception can be recorded in
		/// m_LastErrorApi.
		/// </summary>
		private string m_CurrentApiName;
		private CDeviceManagementInfo m_objDeviceManagementInfo;

		/// <summary>
		/// 一括設定・宛先確認コマンド実行用コントロールクラス
		/// </summary>
		/// <param name="logFolder">ログファイル格納フォルダ</param>
		/// <param name="checkAuthentication">認証情報チェック指示（true：認証情報チェック及び取得する、false：チェックしない）</param>
		/// <param name="checkAddress">アドレス情報チェック指示（true：アドレス情報チェック及び取得する、false：チェックしない）</param>
		public CBulkCopyDestinationConfirm(string logFolder
										, bool checkAuthentication
										, bool checkAddress
										, CDevice.VLANCase TypeOfOperation
										, ref CDeviceManagementInfo objDeviceManagementInfo) : base(logFolder)
		{
			this.m_CheckAuthentication = checkAuthentication;
			this.m_CheckAddress = checkAddress;
			// Starts as failure; only the return values of the invoked requests can set it to
			// true.
			m_Result = false;
			m_LastErrorApi = "";
			this.m_eTypeOfOperation = TypeOfOperation;
			this.m_objDeviceManagementInfo = objDeviceManagementInfo;
		}


		/// <summary>
		/// 指定のデバイスからの情報を取り込む
		/// </summary>
		public override void Execute()
		{
			// Set only after the device lock is taken, so the finally block releases the lock only
			// when it is held; Logout runs in either case.
			bool blnIsLogined = false;

            m_LogFileName = CLogUtility.GetLogfileName(this.HostAddress, "Load");

			MethodInfo objMethodInfo;
			object returnobj;
			double progressIncrement;
			bool blnVLANBothFailed = false;

			try
			{
				// Created inside the try block, so the footer in the finally block is skipped if
				// construction throws.
				myLogger = new CFileLogger(m_LogFolder, m_LogFileName,this.m_Device.HostAddress);
				myLogger.LogHeader(CAbstractMfpAccess.GetMessageResource("BulkCopy"), m_Device.HostAddress, m_RegisteredMfpName);

				m_ProgressValue = 0;
				this.RaiseProgressEvent(m_ProgressValue);

				// Returning here skips Login, so neither Logout nor the lock release runs; the
				// footer still records the failure.
				if (!this.GetOpenApiVersionByHttp())
				{
					m_LastErrorApi = nameof(GetOpenApiVersionByHttp);
					return;
				}

				if (!this.InitAppReq())
				{
					m_LastErrorApi = nameof(InitAppReq);
					return;
				}

				try
				{
					if (!this.Login())
					{
						m_LastErrorApi = nameof(Login);
						return;
					}

					try
					{
						if (this.IsOverVersionCommon(51, 1))
						{
							// If the lock fails, the inner finally still calls Logout, but
							// ExitDeviceLock is skipped because blnIsLogined is still false.
							if (!this.EnterDeviceLock())
							{
								m_LastErrorApi = "DeviceLock";
								return;
							}

							blnIsLogined = true;
							// Every case queues the same package requests, so on this path
							// m_VLANRequestsList stays empty.
							switch (m_eTypeOfOperation)
							{
								case CDevice.VLANCase.BulkCopy:
								case CDevice.VLANCase.None:
									GetDataByPacket();      //一括設定と宛先設定確認を同時に行う場合
									break;
								case CDevice.VLANCase.VLAN:
								case CDevice.VLANCase.VLANBoth:
									GetDataByPacket();  //VLAN対応有無検出時の処理
									break;
							}
						}
						else
						{

							this.GetCommonData();       //一括設定と宛先設定確認を同時に行う場合とVLAN対応判定時に行う場合


							switch (m_eTypeOfOperation)
							{
								case CDevice.VLANCase.BulkCopy:
								case CDevice.VLANCase.None:
									this.GetAuthAndAddressData();       //一括設定と宛先設定確認を同時に行う場合
									break;
								case CDevice.VLANCase.VLAN:
									this.GetAuthAndAddressDataVLAN();   //VLAN対応有無検出時の処理
									break;
								// Regular requests go to the main list and VLAN requests go to the
								// second list, so the VLAN checks run only after the regular ones.
								case CDevice.VLANCase.VLANBoth:
									GetAuthAndAddressData();            //一括設定と宛先設定確認を行い、かつ対応有無検出も行う場合
									GetAuthAndAddressDataVLANBoth();
									break;
							}
						}
					

						{
							// Uses the runtime type, so GetMethod also finds public methods
							// declared in derived classes.
							var withBlock = GetType();
							objMethodInfo = null;
							returnobj = null;

							// This spreads the remaining range up to 98 across the queued
							// requests. For example, starting at 0 with 10
							// requests, each step adds 9.8.
							progressIncrement = (98d - m_ProgressValue) / m_AppNameList.Count;
							for (int i = 0, loopTo = m_AppNameList.Count - 1; i <= loopTo; i++)
							{
								m_ProgressValue += progressIncrement;
								RaiseProgressEvent(m_ProgressValue);
								m_CurrentApiName = m_AppNameList[i];
								objMethodInfo = withBlock.GetMethod(m_CurrentApiName);
								if (!(objMethodInfo == null))
								{
									returnobj = objMethodInfo.Invoke(this, null);
									// A null return, as from a void method, leaves m_Result at its
									// value from the previous request.
									if (returnobj is object)
										m_Result = Convert.ToBoolean(returnobj);
									if (!m_Result)
									{
										switch (m_eTypeOfOperation)
										{
											case CDevice.VLANCase.BulkCopy:
											case CDevice.VLANCase.None:
												m_LastErrorApi = m_CurrentApiName;
												return;
											
											case CDevice.VLANCase.VLAN:
												m_LastErrorApi = m_CurrentApiName;
												m_ResultVLAN = false;
												return;
			
											// This break only leaves the switch, so the remaining
											// requests still run, and a later success can
											// overwrite m_Result; blnVLANBothFailed keeps the
											// failure.
											case CDevice.VLANCase.VLANBoth:
												m_LastErrorApi = m_CurrentApiName;
												blnVLANBothFailed = true;
												break;
										}
									}
								}
							}
						}

						if (blnVLANBothFailed)
							m_Result = false;

						if (m_Result)
						{
							if (m_eTypeOfOperation.Equals(CDevice.VLANCase.VLANBoth))
							{
								// Reuses the same step as the main list. For example, 10 main
								// requests end at 98, and 5 more steps of 9.8 bring the value to
								// 147.
								for (int i = 0, loopTo1 = m_VLANRequestsList.Count - 1; i <= loopTo1; i++)
								{
									m_ProgressValue += progressIncrement;
									this.RaiseProgressEvent(m_ProgressValue);
									m_CurrentApiName = m_VLANRequestsList[i];
									objMethodInfo = this.GetType().GetMethod(m_CurrentApiName);
									if (!(objMethodInfo is null))
									{
										returnobj = objMethodInfo.Invoke(this, null);
										if (returnobj is object)
											m_ResultVLAN = Convert.ToBoolean(returnobj);
										if (!m_ResultVLAN)
										{
											m_LastErrorApi = this.m_CurrentApiName;
											return;
										
										}
									}
								}
							}
						}
						else
						{
							return;
						}

						// Reaching this point means every request succeeded, and this is the only
						// place where the VLAN modes set m_ResultVLAN to true.
						switch (m_eTypeOfOperation)
						{
							case CDevice.VLANCase.VLAN:
								m_ResultVLAN = true;
								break;

							case CDevice.VLANCase.VLANBoth:
								m_ResultVLAN = true;
								break;
						}

						// Raises the value to at least 98; this method never reports 100.
						if (m_ProgressValue < 98d)
							m_ProgressValue = 98d;
						RaiseProgressEvent(m_ProgressValue);
					}
					catch (Exception ex)
					{
						// Exceptions end the run as a failure. The cause is not
						// logged here; m_LastErrorApi names the current request if not already set.
						m_Result = false;
						m_ResultVLAN = false;
						if (string.IsNullOrEmpty(m_LastErrorApi))
							m_LastErrorApi = m_CurrentApiName ?? nameof(Execute);
						return;
					}
					finally
					{
						if (blnIsLogined)
							ExitDeviceLock();
						Logout();
					}
				}
				catch (Exception ex)
				{
					m_Result = false;
					if (string.IsNullOrEmpty(m_LastErrorApi))
						m_LastErrorApi = nameof(Login);
					return;
				}
			}
			catch (Exception ex)
			{
				m_Result = false;
				if (string.IsNullOrEmpty(m_LastErrorApi))
					m_LastErrorApi = nameof(Execute);
				return;
			}
			finally
			{

				if (!(myLogger is null))
				{
					try
					{
                        // VLANBoth writes two footers: the first for the general result and the
                        // second for the VLAN result.
                        switch (m_eTypeOfOperation)
                        {
                            case CDevice.VLANCase.BulkCopy:
                            case CDevice.VLANCase.None:
								if (m_Result)
								{
									myLogger.LogFooter(m_SuccessMessage);
								}
								else
								{
									myLogger.LogFooter(m_FailureMessage);
								}
								break;
							case CDevice.VLANCase.VLAN:
								if (m_ResultVLAN)
								{
									myLogger.LogFooter(m_SuccessMessage);
								}
								else
								{
									myLogger.LogFooter(m_FailureMessage);
								}
								break;
							
							case CDevice.VLANCase.VLANBoth:
								if (m_Result)
								{
									myLogger.LogFooter(m_SuccessMessage);
								}
								else
								{
									myLogger.LogFooter(m_FailureMessage);
								}
								if (m_ResultVLAN)
								{
									myLogger.LogFooter(m_SuccessMessage);
								}
								else
								{
									myLogger.LogFooter(m_FailureMessage);
								}
								break;
						}
						
						myLogger.Close();
					}
					catch (Exception ex)
					{
						
					}

				}

			}
		}	// Excute()

		/// <summary>
		/// Always queues four requests, adds authentication requests (plus device settings from
		/// version 51.2) and then three address requests, according to the flags.
		/// </summary>
		private void GetDataByPacket()
		{
			m_AppNameList.Add("GetDataByPackage_DeviceInfo");
			m_AppNameList.Add("GetDataByPackage_LogStatus");
			m_AppNameList.Add("GetDataByPackage_ReferLicenceSetting");
			m_AppNameList.Add("GetAuthCapability");
			if (m_CheckAuthentication)
			{
				m_AppNameList.Add("GetDataByPackage_AuthenticationSetting");
				if (this.IsOverVersionCommon(51, 2))
				{
					m_AppNameList.Add("GetDataByPackage_AuthDevieSetting");
				}
			}

			if (m_CheckAddress)
			{
				m_AppNameList.Add("GetDataByPackage_ScanSetting");
				m_AppNameList.Add("GetDataByPackage_AddressConfiguration");
				m_AppNameList.Add("GetDataByPackage_ProgramKeyConfiguration");
			}

		}

		private void GetCommonData()
		{
			m_AppNameList.Add("GetSupportMessage");
            m_AppNameList.Add("GetDeviceInfo_SupportFunction");
            m_AppNameList.Add("GetDeviceInfo_Option");
			m_AppNameList.Add("GetDeviceInfoDetail_MarketArea");
			m_AppNameList.Add("GetDevicePermanentSetting_Security");
			m_AppNameList.Add("GetDevicePermanentSetting_ReferLicence");
			{
				// The cast throws if m_OapVersion holds another type; the inner catch then ends
				// the run as a failure.
				var withBlock = (DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version)m_OapVersion;
				if (!(withBlock.Major == 5 && withBlock.Minor == 211))	// Versionが5.211 以外の時にWSDL解析
				{
					m_AppNameList.Add("GetUserBoxList");
				}
			}
		}


		private void GetAuthAndAddressData()
		{
			if (m_CheckAuthentication)
			{
				m_AppNameList.Add("GetAuthCapability");
				m_AppNameList.Add("GetDevicePermanentSetting_Authentication");
				m_AppNameList.Add("GetDevicePermanentSetting_AuthDevice");
			}

			if (m_CheckAddress)
			{
				m_AppNameList.Add("GetAbbrConfiguration");
				m_AppNameList.Add("GetProgramKeyConfiguration");
				m_AppNameList.Add("GetAbbrForEntryConfirm");
				m_AppNameList.Add("GetGroupAbbrForEntryConfirm");
				m_AppNameList.Add("GetProgramKeyForEntryConfirm");
			}
		}
		/// <summary>
		/// Used only in VLAN mode; it queues VLAN-specific authentication and group/program-key
		/// checks in place of the regular ones.
		/// </summary>
		private void GetAuthAndAddressDataVLAN()
		{
			if (m_CheckAuthentication)
			{
				m_AppNameList.Add("GetAuthCapabilityVLANDestinationConfirm");
				m_AppNameList.Add("GetDevicePermanentSetting_AuthenticationVLANDestinationCheck");
				m_AppNameList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");
			}

			if (m_CheckAddress)
			{
				m_AppNameList.Add("GetGroupAbbrForEntryConfirmVLAN");
				m_AppNameList.Add("GetProgramKeyForEntryConfirmVLAN");
			}
		}
		/// <summary>
		/// Differs from the VLAN-mode list by its capability request name, and it writes to
		/// m_VLANRequestsList, not to m_AppNameList.
		/// </summary>
		private void GetAuthAndAddressDataVLANBoth()
		{
			if (m_CheckAuthentication)
			{
				m_VLANRequestsList.Add("GetAuthCapabilityVLAN");
				m_VLANRequestsList.Add("GetDevicePermanentSetting_AuthenticationVLANDestinationCheck");
				m_VLANRequestsList.Add("GetDevicePermanentSetting_AuthDeviceVLAN");
			}

            if (m_CheckAddress)
			{
				m_VLANRequestsList.Add("GetGroupAbbrForEntryConfirmVLAN");
				m_VLANRequestsList.Add("GetProgramKeyForEntryConfirmVLAN");
			}
		}
    }
}
