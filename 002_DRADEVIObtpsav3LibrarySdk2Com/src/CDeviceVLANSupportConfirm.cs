/*
 * Checks a device for VLAN support: it logs in, then calls the single queued request
 * GetDeviceInfoDetail_SupportVLAN through reflection, and writes a success or failure footer.
 * m_Result becomes true only when that request returns true or cannot be found. m_CurrentApiName
 * is updated before each step, so an exception records the step where it happened.
 */
using System;
using System.Collections.Specialized;
using System.Reflection;

using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// VLAN対応検出コマンド実行用コントロールクラス
	/// </summary>
	public class CDeviceVLANSupportConfirm : CAbstractMfpAccess
    {
		private string m_CurrentApiName;
		public CDeviceVLANSupportConfirm(string logFolder) : base(logFolder)
        {
			m_Result = false;
			m_LastErrorApi = "";
		}


        public override void Execute()
        {
            // Never set to true here, so ExitDeviceLock in the finally block does not run; Logout
            // always does.
            bool blnIsLogined = false;

			m_LogFileName = CLogUtility.GetLogfileName(this.HostAddress, "Load");

			try
			{
				m_CurrentApiName = nameof(CFileLogger);
				myLogger = new CFileLogger(m_LogFolder, m_LogFileName, m_Device.HostAddress);
				myLogger.LogHeader(CAbstractMfpAccess.GetMessageResource("BulkCopy"), m_Device.HostAddress, m_RegisteredMfpName);

				m_CurrentApiName = nameof(GetOpenApiVersionByHttp);
				if (!this.GetOpenApiVersionByHttp())
				{
					m_LastErrorApi = nameof(GetOpenApiVersionByHttp);
					return;
				}

				m_CurrentApiName = nameof(InitAppReq);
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

						
						{
							var withBlock = new StringCollection();
							withBlock.Add("GetDeviceInfoDetail_SupportVLAN");

							Type myType = this.GetType();
							MethodInfo objMethodInfo = null;
							object returnobj = null;
							bool blnResult = false;
							// If GetMethod finds no such public method, the loop skips it and
							// m_Result is still set to true.
							for (int i = 0, loopTo = withBlock.Count - 1; i <= loopTo; i++)
							{
								m_CurrentApiName = withBlock[i];
								objMethodInfo = myType.GetMethod(m_CurrentApiName);
								if (!(objMethodInfo is null))
								{
									returnobj = objMethodInfo.Invoke(this, null);
									// A null return leaves blnResult false, so the run counts as
									// failed.
									if (returnobj is object)
										blnResult = Convert.ToBoolean(returnobj);
									if (!blnResult)
									{
										m_LastErrorApi = this.m_CurrentApiName;
										return;
									}
								}
							}
						}

						m_Result = true;
                    }
					catch (Exception ex)
					{
						m_LastErrorApi = this.m_CurrentApiName;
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
					return;
				}
			}
			catch (Exception ex)
			{
				m_LastErrorApi = this.m_CurrentApiName;
				return;
			}
			finally
			{

				if (!(myLogger is null))
				{
					try
					{

						// Reports m_Result only; this class does not set m_ResultVLAN.
						if (m_Result)
						{
							myLogger.LogFooter(m_SuccessMessage);
						}
						else
						{
							myLogger.LogFooter(m_FailureMessage);
						}

						

						myLogger.Close();
					}
					catch (Exception ex)
					{
						
					}

				}

			}
		}	// Excute()
    }
}
